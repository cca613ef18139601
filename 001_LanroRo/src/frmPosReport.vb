Imports Microsoft.Reporting.WinForms
Imports IDAutomation.Windows.Forms.LinearBarCode
Imports System.Xml
Imports System.IO
Imports System.Text
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Public Class frmPosReport
    ''' <summary>
    ''' Each field holds one report parameter whose name string must match a parameter declared in
    ''' the receipt's report definition, or SetParameters fails for that name.
    ''' </summary>
    Private invoicep, s_add, s_nm, param, custgstinp, custnamep, addrp, statep, grndtotp, subtotp, gstp, discp, shpnamep, shpgstinp, shpaddrp As ReportParameter
    Private rp As ReportParameter
    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportViewer1.Load

    End Sub
    Private Sub frmPosReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The barcode file must be written before the path below is handed to the report, since
        ' the report loads the image from disk.
        createImage()

        Dim dt As New dt_easysell.report_tableDataTable()
        ' Builds a file URI to the same file that createImage saved, with slashes in the invoice
        ' number swapped for underscores, so an invoice "A/7" points at "A_7.Jpeg" in the
        ' barcodes1 temp folder.
        Dim path As String = "file:///" + IO.Path.GetTempPath + "barcodes1\" + easysell_class.invc.Replace("/", "_") + ".Jpeg"
        ' Without this, the local report refuses to load images from external paths such as the
        ' file URI above.
        ReportViewer1.LocalReport.EnableExternalImages = True

        ' The sale's item rows come from a temporary XML file; it is deleted further down, so it
        ' must be written again before this form loads for another sale.
        dt.ReadXml(My.Settings.db_path + "/sal_temp.xml")

        report_tableBindingSource.DataSource = dt

        ' Empty shop settings are replaced with fixed defaults so the receipt never shows blank
        ' shop fields; the defaults are saved below and persist for later sales.
        If My.Settings.cur_symbol = "" Then
            My.Settings.cur_symbol = "Rs."
        End If
        If My.Settings.address = "" Then
            My.Settings.address = "Sample Town"
        End If
        If My.Settings.gst_no = "" Then
            My.Settings.gst_no = "N.A."
        End If
        If My.Settings.shop_name = "" Then
            My.Settings.shop_name = "BeltaRen Technologies Pvt. Ltd."
        End If

        ' Only the shared customer value is defaulted here; it is not passed to the report in this
        ' method.
        If easysell_class.gst_no = "" Then
            easysell_class.gst_no = "N.A."
        End If


        My.Settings.Save()
        rp = New ReportParameter("rp", My.Settings.cur_symbol)
        shpaddrp = New ReportParameter("shpaddrp", My.Settings.address)
        shpgstinp = New ReportParameter("shpgstinp", My.Settings.gst_no)
        shpnamep = New ReportParameter("shpnamep", My.Settings.shop_name)

        invoicep = New ReportParameter("invoicep", easysell_class.invc)
        custnamep = New ReportParameter("custnamep", easysell_class.c_nm)
        addrp = New ReportParameter("addrp", easysell_class.c_add)
        ' CStr formats the amounts with the current culture, so the decimal separator follows the
        ' machine's regional settings.
        grndtotp = New ReportParameter("grndtotp", CStr(easysell_class.grndsal))
        subtotp = New ReportParameter("subtotp", CStr(easysell_class.tot))
        gstp = New ReportParameter("gstp", CStr(easysell_class.tl_gst))
        discp = New ReportParameter("discp", CStr(easysell_class.disc))

        param = New ReportParameter("param", path)

        ' All twelve parameters are set before RefreshReport, so the first render already has
        ' every value.
        ReportViewer1.LocalReport.SetParameters(rp)
        ReportViewer1.LocalReport.SetParameters(invoicep)
        ReportViewer1.LocalReport.SetParameters(custnamep)
        ReportViewer1.LocalReport.SetParameters(addrp)
        ReportViewer1.LocalReport.SetParameters(grndtotp)
        ReportViewer1.LocalReport.SetParameters(subtotp)
        ReportViewer1.LocalReport.SetParameters(gstp)
        ReportViewer1.LocalReport.SetParameters(discp)
        ReportViewer1.LocalReport.SetParameters(shpnamep)
        ReportViewer1.LocalReport.SetParameters(shpaddrp)
        ReportViewer1.LocalReport.SetParameters(shpgstinp)
        ReportViewer1.LocalReport.SetParameters(param)

        ' The temporary sale file is removed once its rows are in the bound table.
        My.Computer.FileSystem.DeleteFile(My.Settings.db_path + "/sal_temp.xml")


        ReportViewer1.RefreshReport()

    End Sub
    Public Sub createImage()

        'create temp directory to store temp invoice barcode
        If (Directory.Exists(Path.GetTempPath + "barcodes1")) Then
            Dim di As New IO.DirectoryInfo(Path.GetTempPath + "barcodes1")
            For Each File As IO.FileInfo In di.GetFiles
                File.Delete()
            Next
        Else
            Directory.CreateDirectory(Path.GetTempPath + "barcodes1")

        End If

        Dim inv As String = easysell_class.invc.Replace("/", "_")

        Dim Barcode1 As IDAutomation.Windows.Forms.LinearBarCode.Barcode


        Barcode1 = New IDAutomation.Windows.Forms.LinearBarCode.Barcode()

        ' The barcode encodes the invoice number with its slashes intact; only the file name uses
        ' underscores.
        Barcode1.DataToEncode = easysell_class.invc
        Barcode1.SymbologyID = IDAutomation.Windows.Forms.LinearBarCode.Symbologies.Code128

        Barcode1.Code128Set = IDAutomation.Windows.Forms.LinearBarCode.Code128CharacterSets.ModeB
        Barcode1.RotationAngle = IDAutomation.Windows.Forms.LinearBarCode.RotationAngles.None

        Barcode1.RefreshImage()
        'export barcode to image file.
        Barcode1.Resolution = Resolutions.Custom
        Barcode1.ResolutionCustomDPI = 96
        Barcode1.RefreshImage()

        Barcode1.SaveImageAs(Path.GetTempPath + "barcodes1\" + inv + ".Jpeg", System.Drawing.Imaging.ImageFormat.Jpeg)
        Barcode1.Resolution = Resolutions.Printer
        Barcode1.Dispose()

    End Sub
    Private Sub renderReportPreview()
        ' The report definition is read from a path two folders above the startup directory, not
        ' from the embedded resource the viewer uses.
        Dim rpt As String = System.Windows.Forms.Application.StartupPath + "\..\..\rpt_posSales.rdlc"
        Dim img As Image = Image.FromFile(Path.GetTempPath + "barcodes1\" + easysell_class.invc.Replace("/", "_") + ".Jpeg")

        Dim height As String = img.Height.ToString()
        Dim width As String = img.Width.ToString()
        Dim base64 As String = ImageToBase64(img, ImageFormat.Jpeg)
        img.Dispose()
        img = Nothing

        Dim xDoc As New XmlDocument()
        xDoc.XmlResolver = Nothing

        'Load report definition into XmlDocument
        xDoc.Load(rpt)

        Dim nsmgr As XmlNamespaceManager = New XmlNamespaceManager(xDoc.NameTable)
        Dim ns As String = "http://schemas.microsoft.com/sqlserver/reporting/2008/01/reportdefinition"
        nsmgr.AddNamespace("df", ns)

        ' The fourth child of the Image1 element is set to "1in", and the embedded image's data is
        ' replaced with the barcode, so the barcode is stored inside the report definition.
        Dim nImage1 As XmlNode = xDoc.SelectSingleNode(String.Format("/df:Report/df:Body/df:ReportItems/df:Image[@Name='{0}']", "Image1"), nsmgr)
        nImage1.ChildNodes.Item(3).InnerText = "1in"
        Dim nImageData1 As XmlNode = xDoc.SelectSingleNode(String.Format("/df:Report/df:EmbeddedImages/df:EmbeddedImage[@Name='{0}']/df:ImageData", "BeltaRenEasySellGold"), nsmgr)
        nImageData1.InnerText = base64


        ReportViewer1.LocalReport.ReportPath = String.Empty
        ReportViewer1.LocalReport.DisplayName = "DetailReport"

        ' The edited XML is loaded from memory, since ReportPath was cleared above.
        Dim xmlStream As Stream = New MemoryStream(Encoding.UTF8.GetBytes(xDoc.OuterXml))
        ReportViewer1.LocalReport.LoadReportDefinition(xmlStream)

        ReportViewer1.RefreshReport()

        xDoc.RemoveAll()

    End Sub
    ''' <summary>
    ''' Saves the image into a memory stream in the given format and returns those bytes as a Base64
    ''' string.
    ''' </summary>
    Function ImageToBase64(ByVal image As Image, ByVal format As ImageFormat) As String

        Using memoryStream As MemoryStream = New MemoryStream()
            image.Save(memoryStream, format)

            Dim imageBytes As Byte() = memoryStream.ToArray()

            Dim base64String As String = Convert.ToBase64String(imageBytes)
            Return base64String
        End Using

    End Function
    Private Sub ReportViewer1_RenderingComplete(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer1.RenderingComplete
        ' Each time rendering completes and a default printer name is saved, the print dialog
        ' opens with that printer preselected; with an empty setting the receipt is only shown.
        If (My.Settings.defaultPrinter <> "") Then
            Dim prt As New PrinterSettings()
            prt.PrinterName = My.Settings.defaultPrinter
            ReportViewer1.PrintDialog(prt)
        End If

    End Sub
End Class
