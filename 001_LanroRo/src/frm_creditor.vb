Imports Microsoft.Reporting.WinForms

''' <summary>
''' Reads the creditor rows from a temporary XML file, passes header values to the embedded report
''' as parameters, shows it, then deletes the file.
''' </summary>
Public Class frm_creditor
    ''' <summary>
    ''' Plain text values collected on load that feed the report parameters.
    ''' </summary>
    Private shn As String
    Private sha As String
    Private shc As String
    Private dat As String
    Private city As String
    Private amt As String

    Private shnam As New ReportParameter
    Private shadr As New ReportParameter
    Private shcon As New ReportParameter
    Private datep As New ReportParameter
    Private cityp As New ReportParameter
    Private amtpp As New ReportParameter

    Private Sub frm_creditor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

            Dim creditorTable As dt_easysell.report_tableDataTable = New dt_easysell.report_tableDataTable()
            ' If this read fails, the catch shows the error and nothing after it runs, so
            ' the report is never refreshed.
            creditorTable.ReadXml(My.Settings.db_path & "/Deb_Creditor.xml")

            report_tableBindingSource.DataSource = creditorTable

            ' The time part is dropped, so the text holds only the date.
            dat = Date.Now.Date
            ' With no state selected this is Nothing, so the ToString call below throws and ends
            ' the load with a message.
            city = frmMain.Uc_creditordebrep1.cmbstate.SelectedItem
            shn = My.Settings.shop_name
            sha = My.Settings.address
            shc = My.Settings.contact
            amt = easysell_class.amtdeb

            ' Empty settings fall back to placeholder text so the report header never shows
            ' blanks.
            If shn = "" Then shn = "Shop Name"
            If sha = "" Then sha = "N.A."
            If shc = "" Then shc = "N.A."

            shnam = New ReportParameter("shnam", shn.ToString)
            shadr = New ReportParameter("shadr", sha.ToString)
            shcon = New ReportParameter("shcon", shc.ToString)
            datep = New ReportParameter("datep", dat.ToString)
            cityp = New ReportParameter("cityp", city.ToString)
            amtpp = New ReportParameter("amtpp", amt.ToString)

            Me.ReportViewer1.LocalReport.SetParameters(amtpp)
            Me.ReportViewer1.LocalReport.SetParameters(cityp)
            Me.ReportViewer1.LocalReport.SetParameters(datep)
            Me.ReportViewer1.LocalReport.SetParameters(shcon)
            Me.ReportViewer1.LocalReport.SetParameters(shadr)
            Me.ReportViewer1.LocalReport.SetParameters(shnam)

            Me.ReportViewer1.RefreshReport()

            ' The temporary file is deleted only after a successful setup; any earlier failure
            ' leaves it on disk.
            My.Computer.FileSystem.DeleteFile(My.Settings.db_path & "/Deb_Creditor.xml")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
