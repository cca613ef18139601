Imports System.Drawing.Color

''' <summary>
''' frmMain's own events: the window, its timers, its buttons and the colours of the top menus.
''' A top menu turns black under the mouse and white again when the mouse leaves, unless its
''' screen is the one shown (its colour flag, or its screen's visibility where it has no flag).
''' </summary>
Partial Public Class frmMain

    Private Sub frmMain_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        lblshopname.Text = My.Settings.company_selected
        tool_name.Text = easysell_class.namm
    End Sub

    ''' <summary>
    ''' Every table is written back to its XML file, then frmLogin, the main form, closes and ends
    ''' the program; its own closing backs the files up and encrypts them again. Application.Exit
    ''' closes frmLogin first, and its closing calls this before it encrypts: once the files are
    ''' encrypted, nothing is written.
    ''' </summary>
    Friend Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If easysell_class.encryp Then Exit Sub
        puras.WriteXml(My.Settings.db_path + "/Csv_purchase.xml")
        dtstock.WriteXml(My.Settings.db_path + "/Stock_details.xml")
        dtsupled.WriteXml(My.Settings.db_path + "/Supplier_Ledger.xml")
        dtcustled.WriteXml(My.Settings.db_path + "/Customer_Ledger.xml")
        dtcust.WriteXml(My.Settings.db_path + "/Customer_information.xml")
        dtitem.WriteXml(My.Settings.db_path + "/Item_information.xml")
        dtsaledet.WriteXml(My.Settings.db_path + "/Sales_Detail.xml")
        dtsaleinfo.WriteXml(My.Settings.db_path + "/Sales_Info.xml")
        dtpurdet.WriteXml(My.Settings.db_path + "/Purchase_Detail.xml")
        dtpurinfo.WriteXml(My.Settings.db_path + "/Purchase_Info.xml")
        dtsup.WriteXml(My.Settings.db_path + "/Supplier_information.xml")
        dtorder.WriteXml(My.Settings.db_path + "/Order_information.xml")
        dtunit.WriteXml(My.Settings.db_path + "/Unit_info.xml")
        frmLogin.dtlogin.WriteXml(My.Settings.db_path + "/Signup.xml")
        dtitemdetail.WriteXml(My.Settings.db_path + "/Set_item_detail.xml")
        dtrecpt.WriteXml(My.Settings.db_path + "/Receipt.xml")
        frm_Company_Master.dtcom_info.WriteXml(My.Settings.db_path + "/Company_Info.xml")
        dtexp.WriteXml(My.Settings.db_path + "/Expenses.xml")
        frmLogin.Close()
    End Sub

    Private Sub frmMain_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        globalModule.shortcut_keys(e)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        tool_time.Text = Date.Now.ToString("hh:mm tt")
    End Sub

    ''' <summary>The loading picture covers the window for the first tick only.</summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Timer2.Stop()
        pb_loading.Hide()
    End Sub

    Private Sub btn_cal_Click(sender As Object, e As EventArgs) Handles btn_cal.Click
        Try
            Process.Start("calc.exe")
        Catch ex As Exception
            MessageBox.Show("Calculator is not available on this computer.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btn_gstreturn_Click(sender As Object, e As EventArgs) Handles btn_gstreturn.Click
        ucHide_inMain()
        Uc_gst_return1.Show()
    End Sub

    Private Sub btn_reg_Click(sender As Object, e As EventArgs) Handles btn_reg.Click
        frmRegisterProduct.ShowDialog()
    End Sub

    Private Sub menu_ord_Click(sender As Object, e As EventArgs) Handles menu_ord.Click
        globalModule.mplacord()
    End Sub

    Private Sub menu_stocksup_Click(sender As Object, e As EventArgs) Handles menu_stocksup.Click
        globalModule.mstock_rep_bySupplier()
    End Sub

    Private Sub menu_top_Enter(sender As Object, e As EventArgs) Handles menu_master.Click, menu_master.MouseEnter, menu_sale.Click, menu_sale.MouseEnter, menu_purchases.Click, menu_purchases.MouseEnter, menu_stock.Click, menu_stock.MouseEnter, menu_report.Click, menu_report.MouseEnter, menu_help.Click, menu_help.MouseEnter, menu_dash.MouseEnter, menu_account.MouseEnter, menu_crereturn.MouseEnter, menu_settings.MouseEnter
        CType(sender, ToolStripItem).ForeColor = Black
    End Sub

    Private Sub menu_master_Enter(sender As Object, e As EventArgs) Handles menu_cust.MouseEnter
        menu_master.ForeColor = Black
    End Sub

    Private Sub menu_sale_Enter(sender As Object, e As EventArgs) Handles menu_sales.MouseEnter
        menu_sale.ForeColor = Black
    End Sub

    Private Sub menu_purchases_Enter(sender As Object, e As EventArgs) Handles menu_purchase.MouseEnter
        menu_purchases.ForeColor = Black
    End Sub

    Private Sub menu_stock_Enter(sender As Object, e As EventArgs) Handles menu_stocks.MouseEnter
        menu_stock.ForeColor = Black
    End Sub

    Private Sub menu_report_Enter(sender As Object, e As EventArgs) Handles menu_gstr1.MouseEnter
        menu_report.ForeColor = Black
    End Sub

    Private Sub menu_help_Enter(sender As Object, e As EventArgs) Handles menu_about.MouseEnter
        menu_help.ForeColor = Black
    End Sub

    Private Sub menu_top_Leave(sender As Object, e As EventArgs) Handles menu_master.MouseLeave, menu_sale.MouseLeave, menu_purchases.MouseLeave, menu_stock.MouseLeave, menu_report.MouseLeave, menu_help.MouseLeave, menu_dash.MouseLeave, menu_account.MouseLeave, menu_crereturn.MouseLeave, menu_settings.MouseLeave
        Dim shown As Boolean = (sender Is menu_master And colorMaster) Or (sender Is menu_sale And colorSale) Or
            (sender Is menu_purchases And colorPur) Or (sender Is menu_stock And colorStk) Or
            (sender Is menu_report And colorGst) Or (sender Is menu_help And colorHelp) Or
            (sender Is menu_dash And Uc_dashboard1.Visible) Or (sender Is menu_account And Uc_account1.Visible) Or
            (sender Is menu_crereturn And Uc_credit_return1.Visible) Or (sender Is menu_settings And Uc_settings1.Visible)
        If Not shown Then
            CType(sender, ToolStripItem).ForeColor = White
        End If
    End Sub

    ''' <summary>
    ''' Saving a sales bill appends to the financial year's gstr1 CSV files and saving a purchase to
    ''' the gstr2 ones, and neither makes their folders: they are made here when missing.
    ''' </summary>
    Sub B2CS()
        Dim folder As String = My.Settings.csvfilestorage & "\BeltaRen EasySell GST Return CSV\"
        IO.Directory.CreateDirectory(folder & fldrnme & "\gstr1")
        IO.Directory.CreateDirectory(folder & "gstr2")
    End Sub
End Class
