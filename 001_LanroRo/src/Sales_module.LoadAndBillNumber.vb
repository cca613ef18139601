Imports System.Management
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Linq
Imports LanroRo.globalModule
Imports Microsoft.VisualBasic
Imports Microsoft.Win32

Partial Module Sales_module

    Public Sub Default_Rpt_temp()
        If My.Settings.rpt_select = "" Then
            My.Settings.rpt_select = "5"
            My.Settings.Save()

        End If
    End Sub

    ''' <summary>
    ''' Rounds the grand total text to a whole number. Math.Round with no mode rounds halves to the
    ''' even neighbour, so 12.5 becomes 12 and 13.5 becomes 14. If the text is not a number, CDbl
    ''' throws, the exception is swallowed and the box keeps its old text.
    ''' </summary>
    Public Sub roundoffInGrandTotal()
        Try

            Dim s = frmmain.UcSales1.txtgrndtot.Text

            Dim num As Double = CDbl(s)

            Dim rnum As Double

            rnum = Math.Round(num)

            frmmain.UcSales1.txtgrndtot.Text = CStr(rnum)

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Resets the main window to the dashboard by hiding every other panel, including the sales
    ''' panel itself. It also presets the country and currency labels and the default combo
    ''' selections, then builds the next bill number.
    ''' </summary>
    Public Sub salesLoad()
        ucHide_inMain()


        frmmain.Uc_dashboard1.Show()
        frmmain.Uc_viewfeedback1.Hide()
        frmmain.btn_reg.Hide()
        frmmain.Uc_add_deadstock1.Hide()
        frmmain.Uc_pur_daybook1.Hide()
        frmmain.UcSales1.cmb_billno.Hide()
        frmmain.Uc_overall_report1.Hide()
        frmmain.UcSales1.cmbdel.Hide()

        frmmain.Uc_stockAdd1.Hide()
        frmmain.Uc_stockAdd1.Uc_customerGroupAdd1.Hide()
        frmmain.Uc_purchase1.Uc_customerGroupAdd1.Hide()
        frmmain.Uc_search_show_Stocks1.Hide()
        frmmain.Uc_PurchaseHistory1.Hide()
        frmmain.Uc_creditordebrep1.Hide()
        frmmain.Uc_gstr2_smry1.Hide()

        frmmain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.Hide()

        frmmain.Uc_credit_note1.Hide()
        frmmain.Uc_daybook1.Hide()
        frmmain.Uc_stockAdd1.rdb_no.Checked = True
        frmmain.Uc_item_exp1.Hide()
        frmmain.Uc_gst_return_summary1.Hide()
        frmmain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.Hide()
        frmmain.Uc_gen_ledger1.Hide()

        frmmain.Uc_settings1.cmbCountry.SelectedItem = "India"
        frmmain.Uc_settings1.lblcurnm.Text = "Rupee"
        frmmain.Uc_settings1.lblcursym.Text = "₹"

        frmmain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.Hide()
        frmmain.UcSales1.btnmod.Hide()
        frmmain.UcSales1.btndelete.Hide()
        frmmain.Uc_datewise_profit_rpt1.Hide()
        frmmain.Uc_datewise_sales_report1.Hide()
        frmmain.Uc_account1.Hide()
        frmmain.Uc_salesAnalysisvb1.Hide()
        frmmain.Uc_supplier_ledger1.Hide()
        frmmain.Uc_customer_ledger1.Hide()
        frmmain.Uc_trial_balance1.Hide()
        frmmain.UcSales1.Hide()
        frmmain.UcSales1.Uc_RTGS1.Hide()
        ' These SelectedIndex settings assume the combos already hold items. An index beyond their
        ' count throws, and nothing in this method catches it.
        frmmain.UcSales1.cmbpay.SelectedIndex = 1
        frmmain.Uc_gst_return1.Hide()
        frmmain.Uc_settings1.Hide()
        frmmain.Uc_salesHistory1.Hide()
        frmmain.Uc_supplier_adding1.Hide()
        frmmain.Uc_item_adding1.Hide()
        frmmain.Uc_customer_adding1.Hide()
        frmmain.UcSales1.cmbgrp.SelectedIndex = 0
        frmmain.UcSales1.cmb_billto.SelectedIndex = 0
        frmmain.Uc_purchase1.cmb_category.SelectedIndex = 0

        frmmain.Uc_expenses1.cmb_rcm.SelectedIndex = 0
        frmmain.Uc_Report_History1.Hide()
        frmmain.menu_dash.ForeColor = Color.Black

        ' Called last so the bill number is built for the company that is currently selected.
        gener_bill_no()
    End Sub
    ''' <summary>
    ''' Chooses a bill-number scheme from the plan text stored as Data4 under the registry key. The
    ''' key and value must exist, otherwise OpenSubKey returns Nothing or ToString fails and the
    ''' exception leaves this method uncaught. A plan other than gold, diamond or silver changes
    ''' nothing.
    ''' </summary>
    Public Sub gener_bill_no()


        Dim registry As Microsoft.Win32.RegistryKey
        registry = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim result_gb As Object = registry.GetValue("Data4")

        Dim splan As String = result_gb.ToString

        ' Each plan reveals its own extra control before the numbering step: gold shows btnnext
        ' and diamond shows the GST return button.
        If splan.Equals("gold") Then
            frm_Company_Master.Uc_Company_Master1.btnnext.Visible = True
        ElseIf splan.Equals("diamond") Then
            frmmain.btn_gstreturn.Show()

        End If


        ' Gold and diamond share one format: the abv prefix, then two characters of the company's
        ' fin_yr_from, then a counter.
        If splan.Equals("diamond") Or splan.Equals("gold") Then

            Dim cmpname As String = My.Settings.company_selected

            frmmain.lblshopname.Text = cmpname.ToUpper

            frmmain.menu_item.Visible = False

            Dim cid As String
            Dim bill_no As Integer

            Dim abv As String = My.Settings.abv
            Dim compy_name As String = My.Settings.company_selected

            Dim dtbill As List(Of DataRow) = frmmain.dtsaleinfo.Rows.Cast(Of DataRow).Select(Function(txt) txt) _
                               .Where(Function(txt) txt("cmpny_name") = My.Settings.company_selected).Distinct().ToList()

            Dim dtmr = frm_Company_Master.dtcom_info.Rows.Cast(Of DataRow).Select(Function(txt) txt) _
                   .Where(Function(txt) txt("cmpny_name") = My.Settings.company_selected).ToList()

            ' cid is left unassigned when the company has no master row. VB compares Nothing as
            ' equal to "", so the prefix-only format below is used.
            If dtmr.Count > 0 Then
                cid = dtmr(0)("fin_yr_from")
            End If

            If dtbill.Count = 0 Then
                bill_no = "1"
            Else

                ' Each pass overwrites bill_no, so only the last matching row in table order
                ' counts. For example, a last auto_id of 9 gives 11.
                For Each txt As DataRow In dtbill
                    bill_no = Val(txt("auto_id")) + 2
                Next
            End If

            If cid <> "" Then
                ' Takes the characters at positions 2 and 3 of fin_yr_from, so that text must be
                ' at least four characters long. For example, abv "SH", characters "15" and
                ' counter 42 give "SH1542".
                Dim bill As String = abv & (cid.Substring(2, 2)) & (bill_no)
                frmmain.UcSales1.txtbillno.Text = bill
            Else
                Dim billx As String = abv & bill_no
                frmmain.UcSales1.txtbillno.Text = billx
            End If

        ElseIf splan.Equals("silver") Then

            frmmain.lbl_name.Hide()
            Try
                Dim tmpstr As String
                tmpstr = "BL"
                frmmain.lblshopname.Visible = False

                ' Silver numbering counts the distinct auto_id values for the company rather than
                ' reading their values.
                Dim billlistycount As List(Of Object) = frmmain.dtsaleinfo.Rows.Cast(Of DataRow).Select(Function(txt) txt) _
                                .Where(Function(txt) txt("cmpny_name") = My.Settings.company_selected).Select(Function(txt) txt("auto_id")).Distinct().ToList()
                Dim bill As Integer
                ' Both branches give count + 1, and the loop only repeats the same assignment.
                ' Three distinct ids therefore give bill 4.
                If billlistycount.Count() = 0 Then
                    bill = (billlistycount.Count()) + 1
                Else
                    For Each txt As Object In billlistycount
                        bill = (billlistycount.Count()) + 1
                    Next
                End If
                Dim res As String = Now.ToString("yyyy")

                ' Produces "BL/<current four-digit year>/<count+1>". Any exception, such as a
                ' missing column, leaves txtbillno unchanged.
                res = tmpstr & "/" & res & "/" & bill
                frmmain.UcSales1.txtbillno.Text = res
            Catch ex As Exception
            End Try


        End If


    End Sub
    ''' <summary>
    ''' Applies only to the silver plan and depends on the same registry value as gener_bill_no. It
    ''' rebuilds the unit combo from the current company's distinct units.
    ''' </summary>
    Public Sub fillUnit()


        Dim registry As Microsoft.Win32.RegistryKey
        registry = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim result_gb As Object = registry.GetValue("Data4")

        Dim splan As String = result_gb.ToString
        If splan.Equals("silver") Then
            Try
                frmmain.UcSales1.cmb_unit.Items.Clear()

                ' The two fixed entries always occupy indexes 0 and 1, so real units start at
                ' index 2, and "-select-" is left selected.
                frmmain.UcSales1.cmb_unit.Items.Add("-select-")
                frmmain.UcSales1.cmb_unit.Items.Add("Add Unit")
                frmmain.UcSales1.cmb_unit.SelectedIndex = 0
                Dim unitlist = frmmain.dtunit.Rows.Cast(Of DataRow).Select(Function(txt) txt) _
                               .Where(Function(txt) txt("cmpny_name") = My.Settings.company_selected).Select(Function(txt) txt("unit")).Distinct().ToList()
                For Each txt As Object In unitlist
                    frmmain.UcSales1.cmb_unit.Items.Add(txt)
                Next
            Catch ex As Exception
            End Try
        Else

        End If

    End Sub
    ''' <summary>
    ''' Applies only to silver. It rebuilds the GST combo from the distinct gst values of the
    ''' current company's items, using the same two leading fixed entries and initial selection as
    ''' the unit list. Unlike fillUnit, errors here are not caught.
    ''' </summary>
    Public Sub fillgst()


        Dim registry As Microsoft.Win32.RegistryKey
        registry = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim result_gb As Object = registry.GetValue("Data4")

        Dim splan As String = result_gb.ToString
        If splan.Equals("silver") Then
            frmmain.UcSales1.cmbgst.Items.Clear()

            frmmain.UcSales1.cmbgst.Items.Add("-select-")
            frmmain.UcSales1.cmbgst.Items.Add("Add GST")
            frmmain.UcSales1.cmbgst.SelectedIndex = 0

            Dim gstlist = frmmain.dtitemdetail.Rows.Cast(Of DataRow).Select(Function(txt) txt) _
                           .Where(Function(txt) txt("cmpny_name") = My.Settings.company_selected).Select(Function(txt) txt("gst")).Distinct().ToList()
            For Each txt As Object In gstlist
                frmmain.UcSales1.cmbgst.Items.Add(txt)
            Next
        Else

        End If

    End Sub
    ''' <summary>
    ''' Builds the suggestion list for the customer box. Each entry has the form name, two spaces,
    ''' then the address in parentheses, and splitCustName relies on that layout to take the entry
    ''' apart again.
    ''' </summary>
    Public Sub FillSearchResult_CustName()
        Dim array As New AutoCompleteStringCollection
        For Each row As DataRow In frmmain.dtcust.Rows
            If row("cmpny_name") = My.Settings.company_selected Then
                array.Add(CStr(row("cust_name") & "  " & "(" & row("addr") & ")"))
            End If
        Next

        frmmain.UcSales1.txtcustname.AutoCompleteMode = AutoCompleteMode.Suggest
        frmmain.UcSales1.txtcustname.AutoCompleteSource = AutoCompleteSource.CustomSource
        ' Assigning a new collection replaces any earlier suggestions, so calling this again after
        ' switching company leaves only that company's customers.
        frmmain.UcSales1.txtcustname.AutoCompleteCustomSource = array
    End Sub
    ''' <summary>
    ''' Reverses the suggestion format when the text contains "(". For example, "Shop A  (Main
    ''' Road)" splits into the name "Shop A" and the address "Main Road". Only the text between the
    ''' first and second "(" becomes the address.
    ''' </summary>
    Public Sub splitCustName()


        If frmmain.UcSales1.txtcustname.Text.Contains("(") Then
            Dim res As String = frmmain.UcSales1.txtcustname.Text

            Dim custdet() As String
            custdet = res.Split("(")
            frmmain.UcSales1.txtcustname.Text = Trim(custdet(0))

            ' The address part normally starts just after "(", so TrimStart has nothing to remove.
            ' The trailing ")" is stripped by TrimEnd on the next line.
            frmmain.UcSales1.txtbilladr.Text = custdet(1).TrimStart(")")
            frmmain.UcSales1.txtbilladr.Text = frmmain.UcSales1.txtbilladr.Text.TrimEnd(")")

        End If

    End Sub
    ''' <summary>
    ''' Validates the customer fields in order: name first, then code. ErrorProvClear runs before
    ''' each check, so at most one field shows an error and focus moves to the first empty one.
    ''' </summary>
    Public Sub cust_detail()
        If frmmain.UcSales1.txtcustname.Text = "" Then
            ErrorProvClear()
            frmmain.UcSales1.ErrorProvider1.SetError(frmmain.UcSales1.txtcustname, "Enter Customer Name.")
            frmmain.UcSales1.txtcustname.Focus()
        ElseIf frmmain.UcSales1.txtcustcode.Text = "" Then
            ErrorProvClear()
            frmmain.UcSales1.ErrorProvider2.SetError(frmmain.UcSales1.txtcustcode, "Enter Customer Code.")
            frmmain.UcSales1.txtcustcode.Focus()
        Else
            ErrorProvClear()

        End If
        ' A name containing "(" is rejected because splitCustName would treat everything after it
        ' as an address. Only "(" is tested, and the method then returns with focus on the name
        ' box.
        If frmmain.UcSales1.txtcustname.Text <> "" And frmmain.UcSales1.txtcustcode.Text <> "" Then
            If frmmain.UcSales1.txtcustname.Text.Contains("(") Then

                MessageBox.Show("Do not use '(' and ')' symbols.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                frmmain.UcSales1.txtcustname.Focus()
                Exit Sub
            End If


        End If

    End Sub

End Module
