' Switches which panel of frmMain is visible in response to menu choices and function keys, and
' also holds an e-mail format check and a network clock read. Navigation methods call
' ucHide_inMain, which hides every panel and paints the main menus white. They then fill the
' lookups or grids the target panel needs, show that panel and paint its own menu black. Most of
' them are gated: they read the Data4 value from a registry key under HKEY_LOCAL_MACHINE\SOFTWARE
' and go on only for the plans "diamond" or "gold", opening frm_update modally otherwise. The
' sales screen is shared by normal and dead-stock sales, and easysell_class.dead_stock records
' which mode last used it, so switching modes clears its entries.
Imports System.Net.Sockets
Imports System.Windows.Forms
Imports System.IO
Imports Microsoft.Win32.Registry
Imports Microsoft.Win32
Imports System.Management
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports System.Drawing.Printing
Module globalModule

    ''' <summary>
    ''' Set by getCurDate to the UTC clock reading taken just after the TCP connection opens and
    ''' before the reply is read; it is private to this module.
    ''' </summary>
    Private LastSysTime As Date
    ''' <summary>
    ''' Returns True when the whole string matches the address pattern; a Nothing argument makes
    ''' Regex.Match throw ArgumentNullException rather than return False.
    ''' </summary>
    Public Function emailaddresscheck(ByVal emailaddress As String) As Boolean
        Dim pattern As String = "\A(?:[a-z0-9!#$%&'*+/=?^_`{|}~-]+(?:\.[a-z0-9!#$%&'*" & _
                                "+/=?^_`{|}~-]+)*@(?:[a-z0-9](?:[a-z0-9-]*[a-z0-9])?\.)" & _
                                "+[a-z0-9](?:[a-z0-9-]*[a-z0-9])?)\Z"
        Dim emailAddressMatch As Match = Regex.Match(emailaddress, pattern, RegexOptions.IgnoreCase)
        If emailAddressMatch.Success Then
            emailaddresscheck = True
        Else
            emailaddresscheck = False
        End If
    End Function

    ''' <summary>
    ''' Opens the purchase day book panel. The plan check here is the same one used by every gated
    ''' method below: the key and its Data4 value must exist, or the following lines throw instead
    ''' of falling to frm_update.
    ''' </summary>
    Public Sub mpurdaybook()
        ' Opened with write access although only read here; if the key is absent OpenSubKey
        ' returns Nothing and GetValue raises NullReferenceException.
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        ' A missing Data4 value gives Nothing, and calling ToString on it throws.
        Dim plan As String = bakk.ToString
        ' String.Equals is case-sensitive, so "Gold" or "DIAMOND" fall to the upgrade dialog; Or
        ' evaluates both comparisons.
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            ' Hiding first clears whichever panel was showing and resets all menu colours, so the
            ' panel shown below ends up the only visible one.
            Call ucHide_inMain()
            Call report_module.FillSearchResult_Cust()
            frmMain.Uc_pur_daybook1.Show()
            frmMain.menu_account.ForeColor = Color.Black
        Else
            ' Shown modally; on this path no panel is hidden, so the previous screen stays as it
            ' was.
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Opens the credit note report panel behind the plan check and refills the customer search
    ''' list used by the reports.
    ''' </summary>
    Public Sub mreportcrenote()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.Uc_credit_note1.Show()
            Call report_module.FillSearchResult_Cust()
            frmMain.menu_account.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Opens the creditor/debtor report panel, then refills the report customer search list.
    ''' </summary>
    Public Sub mreportcredeb()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.Uc_creditordebrep1.Show()
            Call report_module.FillSearchResult_Cust()
            frmMain.menu_account.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Opens the date-wise profit report panel, then refills the report customer search list.
    ''' </summary>
    Public Sub mreportprofit()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.Uc_datewise_profit_rpt1.Show()
            Call report_module.FillSearchResult_Cust()
            frmMain.menu_account.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Opens the date-wise sales report; the customer search list is filled before the panel is
    ''' shown.
    ''' </summary>
    Public Sub mreportsalesrep()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            Call report_module.FillSearchResult_Cust()
            frmMain.Uc_datewise_sales_report1.Show()
            frmMain.menu_account.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Opens the general ledger panel and refills the report customer search list.
    ''' </summary>
    Public Sub mreportgenled()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.Uc_gen_ledger1.Show()
            Call report_module.FillSearchResult_Cust()
            frmMain.menu_account.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Opens the overall report panel, which reuses the sales lookups; it marks the sales form as
    ''' being in dead-stock mode and clears its data.
    ''' </summary>
    Public Sub movrrep()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.Uc_overall_report1.Show()
            ' Setting the flag here means a later msale sees True and clears the sales form before
            ' normal use.
            easysell_class.dead_stock = True
            Sales_module.FillSearchResult_CustName()
            Sales_module.FillSearchResult_ItemName()
            Call Sales_module.ClearData()
            frmMain.menu_account.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Shows the shared sales panel in dead-stock mode behind the plan check.
    ''' </summary>
    Public Sub msaledeadstock()

        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)

        Dim bakk = rk.GetValue("Data4")

        Dim plan As String = bakk.ToString

        If plan.Equals("diamond") Or plan.Equals("gold") Then

            Call ucHide_inMain()
            frmMain.colorBoolean()
            frmMain.colorSale = True
            frmMain.UcSales1.Show()
            ' Clears only when switching in from normal mode: False means the last user was msale
            ' (or mpurchase reset the flag), so those entries are dropped; re-entering dead-stock
            ' mode keeps what was typed.
            If easysell_class.dead_stock = False Then
                Call Sales_module.ClearData()
            End If
            easysell_class.dead_stock = True
            Sales_module.FillSearchResult_CustName()
            Sales_module.FillSearchResult_ItemName()
            frmMain.menu_sale.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If

    End Sub
    ''' <summary>
    ''' Not gated; the About box is modal, so the help menu is painted black only after it closes.
    ''' </summary>
    Public Sub mabout()

        Call ucHide_inMain()
        frmMain.colorHelp = True
        frmMain.Uc_viewfeedback1.Hide()
        ' ShowDialog blocks here until the About form is dismissed.
        frm_About.ShowDialog()
        frmMain.menu_help.ForeColor = Color.Black

    End Sub
    ''' <summary>
    ''' Prepares the dead-stock entry panel: clears the stock-add data, then loads units, GST rates,
    ''' the dead-stock list and categories before showing it.
    ''' </summary>
    Public Sub mdeadstkadd()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString

        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.colorBoolean()
            frmMain.colorStk = True
            frmMain.Uc_viewfeedback1.Hide()
            Call Stock_add_Module.ClearData()
            Call dead_st_unit()
            Call dead_gst()
            Call showdeadstock()
            Call category()
            Call restt()
            frmMain.Uc_add_deadstock1.Show()
            frmMain.menu_stock.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Opens the trial balance panel without filling any lookup first.
    ''' </summary>
    Public Sub mtrial_report()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.Uc_trial_balance1.Show()
            frmMain.menu_account.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Opens the customer ledger panel without filling any lookup first.
    ''' </summary>
    Public Sub mcustled_report()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.Uc_customer_ledger1.Show()
            frmMain.menu_account.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Opens the supplier ledger panel without filling any lookup first.
    ''' </summary>
    Public Sub msupled_report()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.Uc_supplier_ledger1.Show()
            frmMain.menu_account.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Fills six lookups (customer and supplier names, invoice numbers, addresses, party-payment
    ''' customers) before showing the account panel, so its lists are current when it appears.
    ''' </summary>
    Public Sub maccount()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            fillCustNameInLedger()
            fill_Supplier()
            fillSupplierName()
            fillInvoiceNum()
            fillCust_Address()
            fillCustNameInPartyPay()
            frmMain.Uc_account1.Show()
            frmMain.menu_account.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Opens purchase history behind the plan check; grid rows are cleared before showing so old
    ''' results are not displayed, then the invoice, item and supplier search lists are refilled.
    ''' </summary>
    Public Sub mpurchasehis()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString

        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.colorBoolean()
            frmMain.colorPur = True
            frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows.Clear()
            frmMain.Uc_PurchaseHistory1.Show()
            PurchaseHistry_Module.FillSearchResult_Invoice()
            FillSearchResult_Itemhis()
            FillSearchResult_suphis()
            frmMain.menu_purchases.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Opens the stock search panel with all stock listed and the search set to item-name mode.
    ''' </summary>
    Public Sub mstockview()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.colorBoolean()
            frmMain.colorStk = True
            frmMain.Uc_search_show_Stocks1.Show()
            showall()
            ' The radio button, the search list and the label text are set together so the search
            ' box, its suggestions and its caption all refer to item names.
            frmMain.Uc_search_show_Stocks1.rdbtn_itemnm.Checked = True
            Stock_add_Module.FillSearchResult_ItemName()
            frmMain.Uc_search_show_Stocks1.lbl_seach.Text = "Item Name"
            frmMain.menu_stock.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Unlike most callers, colorBoolean and colorStk run before ucHide_inMain, which itself calls
    ''' colorBoolean again after colorStk has been set.
    ''' </summary>
    Public Sub mstockadd()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            frmMain.colorBoolean()
            frmMain.colorStk = True
            Call ucHide_inMain()
            frmMain.Uc_stockAdd1.Show()
            ' Clears the form, then reloads category, unit and GST lists and stock details so the
            ' add-stock panel opens empty with fresh choices.
            Stock_add_Module.ClearData()
            Stock_add_Module.fillCategory()
            Stock_add_Module.fillUnit()
            Stock_add_Module.fillGST()
            stock_detail_load()
            FillSearchResult_subunit()
            frmMain.menu_stock.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ' Gets the current date/time from a daytime server
    Public Function getCurDate(ByVal host As String) As DateTime
        ' Any SocketException or other exception is caught and ignored, and the function then ends
        ' without Return, so the caller receives DateTime's default value.
        Dim result As String
        Try
            ' Port 13 is the daytime protocol: the server writes one text line and closes the
            ' connection, and both objects are disposed when the Using block exits.
            Using client As New TcpClient(host, 13), reader As New StreamReader(client.GetStream())
            LastSysTime = Date.UtcNow
            ' ReadToEnd returns once the server closes the stream, so a server that holds the
            ' connection open blocks here.
            result = reader.ReadToEnd()
            ' Takes the 17 characters from index 7, expected to be the "yy-MM-dd HH:mm:ss" field;
            ' a shorter reply throws ArgumentOutOfRangeException and is swallowed below.
            Dim tmp As String = result.Substring(7, 17)
            ' AssumeUniversal treats the parsed time as UTC and the result comes back converted to
            ' local time; it is then turned into a string in the current culture.
            tmp = DateTime.ParseExact(tmp, "yy-MM-dd HH:mm:ss", _
                System.Globalization.CultureInfo.InvariantCulture, _
                System.Globalization.DateTimeStyles.AssumeUniversal).ToString

            ' CDate parses that current-culture string back into a Date, so the round trip keeps
            ' the local-time value.
            Return CDate(tmp)
            End Using
        Catch err As SocketException
        Catch err As Exception


        End Try
    End Function
    ''' <summary>
    ''' Not gated; clears both history grids before showing, then refills the item, customer and
    ''' invoice search lists.
    ''' </summary>
    Public Sub msalehis()
        Call ucHide_inMain()
        frmMain.colorBoolean()
        frmMain.colorSale = True
        frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Clear()
        frmMain.Uc_salesHistory1.dgvbill.Rows.Clear()
        frmMain.Uc_salesHistory1.Show()
        salesHistory_module.FillSearchResult_item()
        salesHistory_module.FillSearchResult_cust()
        salesHistory_module.FillSearchResult_invoice()
        frmMain.menu_sale.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Clears the customer form, loads the customer grid and sets a default customer code before
    ''' the panel is shown.
    ''' </summary>
    Public Sub mcust()
        frmMain.colorBoolean()
        Call ucHide_inMain()
        frmMain.colorMaster = True
        module_cust.ClearData()
        fillCustInGrid()
        defaultSetCustCode()
        frmMain.Uc_customer_adding1.Show()
        frmMain.menu_master.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Sets a default item code and loads the GST, unit and item grids before showing the item
    ''' panel.
    ''' </summary>
    Public Sub mitem()
        frmMain.colorBoolean()
        Call ucHide_inMain()
        frmMain.colorMaster = True
        module_item.defaultItemCode()
        fillItemGST()
        fillItemUnit()
        fillItemsInGrid()
        frmMain.Uc_item_adding1.Show()
        frmMain.menu_master.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Not gated; prepares the shared sales panel for normal sales.
    ''' </summary>
    Public Sub msale()
        Call ucHide_inMain()
        frmMain.colorBoolean()
        frmMain.colorSale = True
        ' The save button caption follows the savePrint setting: exactly "yes" gives "SAVE", any
        ' other value, including empty, gives "PRINT".
        If My.Settings.savePrint = "yes" Then
            frmMain.UcSales1.btnsave.Text = "SAVE"

        Else
            frmMain.UcSales1.btnsave.Text = "PRINT"
        End If
        ' Default codes are filled only when the name boxes are empty, so a sale already in
        ' progress keeps its customer and item.
        If frmMain.UcSales1.txtcustname.Text = "" Then
            defaultCustCode()
        End If
        If frmMain.UcSales1.txtitemname.Text = "" Then
            Sales_module.defaultItemCode()
        End If
        ' Clears entries left by dead-stock mode, then marks the form as normal mode so
        ' msaledeadstock will clear on its next entry.
        If easysell_class.dead_stock = True Then
            Sales_module.ClearData()
        End If
        easysell_class.dead_stock = False
        sal_info_dsply()
        frmMain.UcSales1.Show()
        ' Runs after the panel is shown: if the customer name is still empty, the form is cleared
        ' again.
        If frmMain.UcSales1.txtcustname.Text = "" Then
            Sales_module.ClearData()
        End If
        FillSearchResult_ItemCode()
        Sales_module.FillSearchResult_CustName()
        Sales_module.FillSearchResult_ItemName()
        Call Sales_module.fillUnit()
        frmMain.menu_sale.ForeColor = Color.Black
        ' The ship check box is ticked on every entry to the sales screen.
        frmMain.UcSales1.chkship.Checked = True
    End Sub
    ''' <summary>
    ''' Opens the purchase panel behind the plan check, keeping a purchase in progress when a
    ''' supplier name is present.
    ''' </summary>
    Public Sub mpurchase()

        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString

        If plan.Equals("diamond") Or plan.Equals("gold") Then
            ' The item code is emptied on every entry, even when the rest of the purchase is kept.
            frmMain.Uc_purchase1.txtitemcode.Text = ""
            ' Only an empty supplier name clears the whole purchase form.
            If frmMain.Uc_purchase1.txtsupname.Text = "" Then
                Purchase_module.ClearData()
            End If
            Call ucHide_inMain()
            frmMain.colorPur = True
            ' Resetting the flag here means the next msaledeadstock call clears the sales form.
            easysell_class.dead_stock = False

            Purchase_module.FillSearchResult_SupName()
            fillOrderID()
            Purchase_module.FillSearchResult_Item()

            If My.Settings.savePrint = "yes" Then
                frmMain.Uc_purchase1.btnsave.Text = "SAVE"
            Else
                frmMain.Uc_purchase1.btnsave.Text = "PRINT"
            End If

            frmMain.Uc_purchase1.Show()
            frmMain.menu_purchases.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub


    ''' <summary>
    ''' Opens the credit return panel; menu_color is called first and menu_crereturn painted black,
    ''' since ucHide_inMain does not reset that menu.
    ''' </summary>
    Public Sub mcre_return()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call frmMain.menu_color()
            frmMain.menu_crereturn.ForeColor = Color.Black
            Call ucHide_inMain()
            ' Starts on the first transaction type; this needs the combo box to hold at least one
            ' item, or setting index 0 throws.
            frmMain.Uc_credit_return1.cmbTransaction_type.SelectedIndex = 0
            frmMain.Uc_credit_return1.dgvCredit_details.Rows.Clear()
            ' The payment sub-panel is hidden so each credit return starts without it; the window
            ' title is changed to match.
            frmMain.Uc_credit_return1.Uc_Payment1.Hide()
            frmMain.Text = "Credit Return"
            frmMain.Uc_credit_return1.Show()
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Clears the expense form and refills the supplier and particulars lists before showing it.
    ''' </summary>
    Public Sub maddExpense()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.colorPur = True
            module_expenses.ClearData()
            module_expenses.FillSearchResult_SupName()
            FillSearchResult_Particular()
            frmMain.Uc_expenses1.Show()
            frmMain.menu_purchases.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Opens the supplier panel and keeps an entry in progress unless the supplier code box is
    ''' empty.
    ''' </summary>
    Public Sub msupplier()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.colorBoolean()
            frmMain.colorMaster = True
            If frmMain.Uc_supplier_adding1.txtb_suppliercode.Text = "" Then

                Module_supplier_add.ClearData()
            End If
            fillSupIngrid()
            frmMain.Uc_supplier_adding1.Show()
            frmMain.menu_master.ForeColor = Color.Black
            ' Focus is moved only after Show, because a hidden control cannot take focus.
            frmMain.Uc_supplier_adding1.txtb_suppliercode.Select()
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Prepares the purchase order panel: supplier and item lists, empty text boxes, the "n" size
    ''' option and the units.
    ''' </summary>
    Public Sub mplacord()

        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString

        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.colorBoolean()
            frmMain.colorPur = True
            frmMain.Uc_purchase_order1.Show()
            Purchase_module.FillSearchResult_SupName()
            Purchase_module.FillSearchResult_Item()
            clear_txtboxes()
            frmMain.Uc_purchase_order1.rdb_size_n.Checked = True
            stunit()
            fillSupplierInOrder()
            FillSearchResult_ItemInOrder()
            frmMain.menu_purchases.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Opens the general day book and refills the report customer search list first.
    ''' </summary>
    Public Sub mgendaybook()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")

        Dim plan As String = bakk.ToString

        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            Call report_module.FillSearchResult_Cust()
            frmMain.Uc_daybook1.Show()
            frmMain.menu_account.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Opens the report history panel, then refills the report customer search list.
    ''' </summary>
    Public Sub mreport()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.Uc_Report_History1.Show()
            Call report_module.FillSearchResult_Cust()
            frmMain.menu_account.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Not gated; checks expiring items and loads company details before showing settings.
    ''' </summary>
    Public Sub msetting()
        Call ucHide_inMain()
        checkExpItem()
        show_Company_info()
        frmMain.Uc_settings1.Show()
        frmMain.menu_settings.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Not gated; loads expiring items, transaction history and outgoing quantities so the
    ''' dashboard shows current figures.
    ''' </summary>
    Public Sub mdashboard()
        Call ucHide_inMain()
        ShowExpItemInLoad()
        Call transhistory()
        Call displayQtyGoingOutFromStock()
        frmMain.Uc_dashboard1.Show()
        frmMain.menu_dash.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Shows the orders panel, then fills it with show_order.
    ''' </summary>
    Public Sub mvieword()
        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim bakk = rk.GetValue("Data4")
        Dim plan As String = bakk.ToString
        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.colorBoolean()
            frmMain.colorPur = True
            frmMain.Uc_show_orders1.Show()
            show_order()
            frmMain.menu_purchases.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Shows the sales analysis panel without loading anything first.
    ''' </summary>
    Public Sub mSaleAnylyses()

        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)

        Dim bakk = rk.GetValue("Data4")

        Dim plan As String = bakk.ToString

        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.colorBoolean()
            frmMain.colorSale = True
            frmMain.Uc_salesAnalysisvb1.Show()
            frmMain.menu_sale.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Shows the GST return summary and then fills its descriptions.
    ''' </summary>
    Public Sub mgstsummary()

        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)

        Dim bakk = rk.GetValue("Data4")

        Dim plan As String = bakk.ToString

        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.colorBoolean()
            frmMain.colorGst = True
            frmMain.Uc_gst_return_summary1.Show()
            Call desc()
            frmMain.menu_report.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Fills the GSTR-2 descriptions before the panel is shown.
    ''' </summary>
    Public Sub mgstr2()

        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)

        Dim bakk = rk.GetValue("Data4")

        Dim plan As String = bakk.ToString

        If plan.Equals("diamond") Or plan.Equals("gold") Then
            Call ucHide_inMain()
            frmMain.colorBoolean()
            frmMain.colorGst = True
            Call descgstr2()
            frmMain.Uc_gstr2_smry1.Show()
            frmMain.menu_report.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Fills the GSTR-3B descriptions before showing the panel.
    ''' </summary>
    Public Sub mgstr3B()

        Dim rk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)

        Dim bakk = rk.GetValue("Data4")

        Dim plan As String = bakk.ToString

        If plan.Equals("diamond") Or plan.Equals("gold") Then

            Call ucHide_inMain()
            frmMain.colorBoolean()
            frmMain.colorGst = True
            Call fillDescInGSTR3()
            frmMain.Uc_gstr3B1.Show()
            frmMain.menu_report.ForeColor = Color.Black
        Else
            frm_update.ShowDialog()
        End If

    End Sub


    ''' <summary>
    ''' Hides every panel, including nested return and summary panels, and sets all ten main menus
    ''' white; callers rely on this to leave just one panel visible and one menu highlighted.
    ''' </summary>
    Public Sub ucHide_inMain()

        frmMain.Uc_gstr3B1.Hide()
        frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.Hide()
        frmMain.Uc_credit_return1.Hide()
        ' colorBoolean runs inside the hide step, so callers that set a color flag afterwards keep
        ' that flag.
        frmMain.colorBoolean()
        frmMain.Uc_viewfeedback1.Hide()
        frmMain.Uc_item_exp1.Hide()
        frmMain.Uc_credit_note1.Hide()
        frmMain.Uc_daybook1.Hide()
        frmMain.Uc_expenses1.Hide()
        frmMain.Uc_gst_return_summary1.Hide()
        frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.Hide()
        frmMain.Uc_PurchaseHistory1.Hide()
        frmMain.Uc_Rpt_Select1.Hide()
        frmMain.Uc_gstr2_smry1.Hide()
        frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.Hide()
        frmMain.Uc_search_show_Stocks1.Hide()
        frmMain.Uc_overall_report1.Hide()
        frmMain.Uc_stockAdd1.Hide()
        frmMain.Uc_pur_daybook1.Hide()
        frmMain.Uc_party_payment1.Hide()
        frmMain.Uc_marketwise_rep1.Hide()
        frmMain.Uc_sales_rep_in_short1.Hide()
        frmMain.Uc_sales_rep_in_detail1.Hide()
        frmMain.Uc_creditordebrep1.Hide()
        frmMain.Uc_datewise_sales_report1.Hide()
        frmMain.Uc_datewise_profit_rpt1.Hide()
        frmMain.Uc_salesHistory1.Hide()
        frmMain.Uc_credit_note1.Hide()
        frmMain.Uc_salesHistory1.Uc_salesReturn1.Hide()
        frmMain.Uc_purchase_order1.Hide()
        frmMain.Uc_supplier_adding1.Hide()
        frmMain.Uc_stock_rep_supplier1.Hide()
        frmMain.Uc_purchase1.Hide()
        frmMain.Uc_customer_adding1.Hide()
        frmMain.Uc_item_adding1.Hide()
        frmMain.Uc_add_deadstock1.Hide()
        frmMain.UcSales1.Hide()
        frmMain.Uc_settings1.Hide()
        frmMain.Uc_gst_return1.Hide()
        frmMain.Uc_Report_History1.Hide()
        frmMain.Uc_gen_ledger1.Hide()
        frmMain.Uc_dashboard1.Hide()
        frmMain.Uc_account1.Hide()
        frmMain.Uc_salesAnalysisvb1.Hide()

        frmMain.Uc_show_orders1.Hide()
        frmMain.Uc_customer_ledger1.Hide()
        frmMain.Uc_trial_balance1.Hide()
        frmMain.Uc_supplier_ledger1.Hide()
        ' Resetting every menu to white lets the caller mark only its own menu black.
        frmMain.menu_help.ForeColor = Color.White
        frmMain.menu_stock.ForeColor = Color.White
        frmMain.menu_settings.ForeColor = Color.White
        frmMain.menu_dash.ForeColor = Color.White
        frmMain.menu_report.ForeColor = Color.White
        frmMain.menu_sale.ForeColor = Color.White
        frmMain.menu_master.ForeColor = Color.White
        frmMain.menu_purchases.ForeColor = Color.White
        frmMain.menu_ord.ForeColor = Color.White
        frmMain.menu_account.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' The remaining report methods are not gated: each hides all panels, shows one report and
    ''' highlights the account menu.
    ''' </summary>
    Public Sub mstock_rep_bySupplier()
        Call ucHide_inMain()
        frmMain.Uc_stock_rep_supplier1.Show()
        frmMain.menu_account.ForeColor = Color.Black
    End Sub

    Public Sub msal_in_short()
        Call ucHide_inMain()
        frmMain.Uc_sales_rep_in_short1.Show()
        frmMain.menu_account.ForeColor = Color.Black
    End Sub
    Public Sub msal_in_detail()
        Call ucHide_inMain()
        frmMain.Uc_sales_rep_in_detail1.Show()
        frmMain.menu_account.ForeColor = Color.Black
    End Sub
    Public Sub mmarket_wise_rep()
        Call ucHide_inMain()
        frmMain.Uc_marketwise_rep1.Show()
        frmMain.menu_account.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Refills the party-payment customer list before showing that report.
    ''' </summary>
    Public Sub mparty_pay_rep()
        Call ucHide_inMain()
        fillCustNameInPartyPay()
        frmMain.Uc_party_payment1.Show()
        frmMain.menu_account.ForeColor = Color.Black
    End Sub

    'related to shortcut key
    Public Sub shortcut_keys(ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Maps F1 to F12 onto navigation methods and ignores every other key; F1, F3, F4 and F12
        ' lead to ungated screens, while F2 and F5 to F11 pass through the plan check and may open
        ' frm_update instead.
        If e.KeyValue = Keys.F1 Then
            Call mcust()
        ElseIf e.KeyValue = Keys.F2 Then
            Call msupplier()
        ElseIf e.KeyValue = Keys.F3 Then
            Call msale()
        ElseIf e.KeyValue = Keys.F4 Then
            Call msalehis()

        ElseIf e.KeyValue = Keys.F5 Then
            Call mpurchase()
        ElseIf e.KeyValue = Keys.F6 Then
            Call mpurchasehis()
        ElseIf e.KeyValue = Keys.F7 Then

            Call mcre_return()
        ElseIf e.KeyValue = Keys.F8 Then
            Call mstockadd()
        ElseIf e.KeyValue = Keys.F9 Then
            Call maddExpense()
        ElseIf e.KeyValue = Keys.F10 Then
            Call mplacord()
        ElseIf e.KeyValue = Keys.F11 Then
            Call maccount()
        ElseIf e.KeyValue = Keys.F12 Then
            Call msetting()
        End If
    End Sub

End Module
