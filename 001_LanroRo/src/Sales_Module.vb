Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Data
Imports Microsoft.Win32
Imports System.Management
Imports IDAutomation.Windows.Forms.LinearBarcode

Partial Module Sales_module
    Private WithEvents pdPrint As PrintDocument
    Public sn As Integer = 0

    Private subunitvalue As Double = 0
    Private valuepersubunit As Double = 0
    Private valueperunit As Double = 0
    Private prcperunit As Double = 0
    Private notAvailInStock As Boolean = False
    Private repeatToPrintSaleRep As Boolean = True

    Public dtReport As New dt_easysell.report_tableDataTable
    Public checkStock As Boolean = True
    Private PrintDocType As String = " Sales Report"


    ''' <summary>
    ''' Moves the tax between the split form and the single form so the total rate stays the same.
    ''' For "Home", IGST 18 becomes CGST 9 and SGST 9, and IGST becomes 0. For "Away", CGST 9 plus
    ''' SGST 9 becomes IGST 18. Any other selection leaves the fields unchanged.
    ''' </summary>
    Public Sub gstTypeChange()
        If frmMain.UcSales1.cmb_billto.SelectedItem = "Home" Then
            Try
                frmMain.UcSales1.txtcgst.Text = frmMain.UcSales1.txtigst.Text / 2
                frmMain.UcSales1.txtsgst.Text = frmMain.UcSales1.txtigst.Text / 2
                frmMain.UcSales1.txtigst.Text = "0"

                frmMain.UcSales1.txtigst.Enabled = False
                frmMain.UcSales1.lbligst.Enabled = False

                frmMain.UcSales1.txtcgst.Enabled = True
                frmMain.UcSales1.lblcgst.Enabled = True
                frmMain.UcSales1.txtsgst.Enabled = True
                frmMain.UcSales1.lblsgst.Enabled = True

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        ElseIf frmMain.UcSales1.cmb_billto.SelectedItem = "Away" Then
            ' If the tax text is not numeric, the conversion throws before any field or enabled
            ' state changes, and the message is shown.
            Try
                frmMain.UcSales1.txtigst.Text = CDbl(frmMain.UcSales1.txtcgst.Text) + CDbl(frmMain.UcSales1.txtsgst.Text)
                frmMain.UcSales1.txtcgst.Text = "0"
                frmMain.UcSales1.txtsgst.Text = "0"

                frmMain.UcSales1.txtigst.Enabled = True
                frmMain.UcSales1.lbligst.Enabled = True

                frmMain.UcSales1.txtcgst.Enabled = False
                frmMain.UcSales1.lblcgst.Enabled = False
                frmMain.UcSales1.txtsgst.Enabled = False
                frmMain.UcSales1.lblsgst.Enabled = False
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If


    End Sub
    ''' <summary>
    ''' The billing name and address are copied only when this runs, so later billing edits reach
    ''' the shipping fields only on another call. Unchecking clears the shipping fields and makes
    ''' them editable again.
    ''' </summary>
    Public Sub checkShippingCust()
        If frmMain.UcSales1.chkship.Checked = True Then
            frmMain.UcSales1.txtship.Text = frmMain.UcSales1.txtbilladr.Text
            frmMain.UcSales1.txtshipname.Text = frmMain.UcSales1.txtcustname.Text
            frmMain.UcSales1.txtship.ReadOnly = True
            frmMain.UcSales1.txtshipname.ReadOnly = True
        Else
            frmMain.UcSales1.txtship.Text = ""
            frmMain.UcSales1.txtshipname.Text = ""
            frmMain.UcSales1.txtship.ReadOnly = False
            frmMain.UcSales1.txtshipname.ReadOnly = False
        End If
    End Sub
    Public Sub sal_info_dsply()

        Dim regKey As RegistryKey
        regKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim dataValue As Object
        dataValue = regKey.GetValue("Data4")
        ' The edition is compared case-sensitively, and only "silver" changes the screen.
        Dim edition As String = dataValue.ToString


        If edition.Equals("silver") Then
            ' The "silver" edition swaps the size combo and rack fields for the free-text size
            ' box, then fills the tax, unit and item-search lists.
            frmMain.UcSales1.cmbsize.Hide()
            frmMain.UcSales1.lbl_rack.Hide()
            frmMain.UcSales1.txt_rack.Hide()
            frmMain.UcSales1.txtsize.Show()
            fillgst()
            fillUnit()
            FillSearchResult_ItemName()
        End If
    End Sub

    ''' <summary>
    ''' add_gst and add_unit drive the same panel, so the combo changed last decides whether it
    ''' shows.
    ''' </summary>
    Public Sub add_gst()
        If frmMain.UcSales1.cmbgst.SelectedItem = "Add GST" Then
            frmMain.Uc_item_additional1.Show()

        Else
            frmMain.Uc_item_additional1.Hide()
        End If
    End Sub
    Public Sub add_unit()
        If frmMain.UcSales1.cmb_unit.SelectedItem = "Add Unit" Then
            frmMain.Uc_item_additional1.Show()

        Else
            frmMain.Uc_item_additional1.Hide()

        End If
    End Sub
End Module
