' Keeps the side menu's group headings coloured as the pointer moves over their entries, checks
' the licence in the background, and backs up the data tables on a timer. Each entry's MouseEnter
' turns its group heading black. Each MouseLeave turns the heading white again unless that group's
' colour flag (colorMaster, colorSale, colorPur, colorStk, colorGst, colorHelp) is True, so the
' selected group stays highlighted. BackgroundWorker1 calls con_check when a serial is stored in
' the registry; con_check uses IsConnectionAvailable and GetMACAddress and may end the
' application. timeBackup writes every table to XML under My.Settings.db_path, but only for the
' "diamond" and "gold" values of Data4.
Imports System.IO
Imports System.Drawing.Color
Imports System.Management
Imports System.Net
Imports System.ComponentModel
Imports Microsoft.Win32


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer


    Private Sub menu_item_MouseEnter(sender As Object, e As EventArgs) Handles menu_item.MouseEnter
        ' Turns the Master heading black while the pointer is over one of its entries; the
        ' matching MouseLeave decides whether it goes back to white.
        menu_master.ForeColor = Black
    End Sub
    Private Sub menu_supplier_MouseEnter(sender As Object, e As EventArgs) Handles menu_supplier.MouseEnter
        menu_master.ForeColor = Black

    End Sub
    Private Sub menu_saleany_MouseEnter(sender As Object, e As EventArgs) Handles menu_saleany.MouseEnter
        menu_sale.ForeColor = Black

    End Sub
    Private Sub menu_saleshistory_MouseEnter(sender As Object, e As EventArgs) Handles menu_saleshistory.MouseEnter
        menu_sale.ForeColor = Black

    End Sub
    Private Sub menu_Dsale_MouseEnter(sender As Object, e As EventArgs) Handles menu_Dsale.MouseEnter
        menu_sale.ForeColor = Black

    End Sub
    Private Sub menu_placeord_MouseEnter(sender As Object, e As EventArgs) Handles menu_placeord.MouseEnter
        menu_purchases.ForeColor = Black

    End Sub
    Private Sub menu_purchasehis_MouseEnter(sender As Object, e As EventArgs) Handles menu_purchasehis.MouseEnter
        menu_purchases.ForeColor = Black

    End Sub
    Private Sub menu_vieword_MouseEnter(sender As Object, e As EventArgs) Handles menu_vieword.MouseEnter
        menu_purchases.ForeColor = Black

    End Sub
    Private Sub menu_showstock_MouseEnter(sender As Object, e As EventArgs) Handles menu_showstock.MouseEnter
        menu_stock.ForeColor = Black
    End Sub
    Private Sub menu_deadstock_MouseEnter(sender As Object, e As EventArgs) Handles menu_deadstock.MouseEnter
        menu_stock.ForeColor = Black
    End Sub
    ''' <summary>
    ''' No Handles clause is attached here, so this runs only if it is wired up elsewhere; like the
    ''' others, it colours the Help heading.
    ''' </summary>
    Private Sub menu_send_mail_MouseEnter(sender As Object, e As EventArgs)
        menu_help.ForeColor = Black
    End Sub

    Private Sub menu_gstr2_MouseEnter(sender As Object, e As EventArgs) Handles menu_gstr2.MouseEnter
        menu_report.ForeColor = Black
    End Sub

    Private Sub menu_gstr2_MouseLeave(sender As Object, e As EventArgs) Handles menu_gstr2.MouseLeave
        ' The empty branch is deliberate: while colorGst is True the report group is the selected
        ' one, so its heading stays black when the pointer leaves.
        If colorGst = True Then

        Else
            menu_report.ForeColor = White
        End If
    End Sub
    Private Sub menu_cust_MouseLeave(sender As Object, e As EventArgs) Handles menu_cust.MouseLeave
        If colorMaster = True Then

        Else
            menu_master.ForeColor = White
        End If
    End Sub
    Private Sub menu_sales_MouseLeave(sender As Object, e As EventArgs) Handles menu_sales.MouseLeave
        If colorSale = True Then

        Else
            menu_sale.ForeColor = White
        End If

    End Sub
    Private Sub menu_purchase_MouseLeave(sender As Object, e As EventArgs) Handles menu_purchase.MouseLeave
        If colorPur = True Then

        Else
            menu_purchases.ForeColor = White
        End If

    End Sub
    Private Sub menu_stocks_MouseLeave(sender As Object, e As EventArgs) Handles menu_stocks.MouseLeave
        If colorStk = True Then

        Else
            menu_stock.ForeColor = White
        End If

    End Sub
    Private Sub menu_gstr1_MouseLeave(sender As Object, e As EventArgs) Handles menu_gstr1.MouseLeave
        If colorGst = True Then

        Else
            menu_report.ForeColor = White
        End If
    End Sub

    Private Sub menu_about_MouseLeave(sender As Object, e As EventArgs) Handles menu_about.MouseLeave
        If colorHelp = True Then

        Else
            menu_help.ForeColor = White
        End If

    End Sub
    Private Sub menu_item_MouseLeave(sender As Object, e As EventArgs) Handles menu_item.MouseLeave
        If colorMaster = True Then

        Else
            menu_master.ForeColor = White
        End If

    End Sub
    Private Sub menu_supplier_MouseLeave(sender As Object, e As EventArgs) Handles menu_supplier.MouseLeave
        If colorMaster = True Then

        Else
            menu_master.ForeColor = White
        End If
    End Sub

    Private Sub menu_saleany_MouseLeave(sender As Object, e As EventArgs) Handles menu_saleany.MouseLeave
        If colorSale = True Then

        Else
            menu_sale.ForeColor = White
        End If
    End Sub
    Private Sub menu_saleshistory_MouseLeave(sender As Object, e As EventArgs) Handles menu_saleshistory.MouseLeave
        If colorSale = True Then

        Else
            menu_sale.ForeColor = White
        End If
    End Sub
    Private Sub menu_Dsale_MouseLeave(sender As Object, e As EventArgs) Handles menu_Dsale.MouseLeave
        If colorSale = True Then

        Else
            menu_sale.ForeColor = White
        End If
    End Sub
    Private Sub menu_placeord_MouseLeave(sender As Object, e As EventArgs) Handles menu_placeord.MouseLeave
        If colorPur = True Then

        Else
            menu_purchases.ForeColor = White
        End If

    End Sub
    Private Sub menu_purchasehis_MouseLeave(sender As Object, e As EventArgs) Handles menu_purchasehis.MouseLeave
        If colorPur = True Then

        Else
            menu_purchases.ForeColor = White
        End If

    End Sub
    Private Sub menu_vieword_MouseLeave(sender As Object, e As EventArgs) Handles menu_vieword.MouseLeave

        If colorPur = True Then

        Else
            menu_purchases.ForeColor = White
        End If
    End Sub
    Private Sub menu_showstock_MouseLeave(sender As Object, e As EventArgs) Handles menu_showstock.MouseLeave
        If colorStk = True Then

        Else
            menu_stock.ForeColor = White
        End If
    End Sub
    Private Sub menu_deadstock_MouseLeave(sender As Object, e As EventArgs) Handles menu_deadstock.MouseLeave
        If colorStk = True Then

        Else
            menu_stock.ForeColor = White
        End If
    End Sub
    Private Sub menu_send_mail_MouseLeave(sender As Object, e As EventArgs)
        If colorHelp = True Then

        Else
            menu_help.ForeColor = White
        End If
    End Sub
    Private Sub menu_addexp_MouseEnter(sender As Object, e As EventArgs) Handles menu_addexp.MouseEnter
        menu_purchases.ForeColor = Black
    End Sub
    Private Sub menu_addexp_MouseLeave(sender As Object, e As EventArgs) Handles menu_addexp.MouseLeave
        If colorPur = True Then

        Else
            menu_purchases.ForeColor = White
        End If
    End Sub

    ''' <summary>
    ''' The not-selected colouring is applied first and sender's selected colouring second, so
    ''' sender's colour is the one left in place.
    ''' </summary>
    Private Sub menu_gstr3B_Click(sender As Object, e As EventArgs) Handles menu_gstr3B.Click
        Call NotselectedMenu_Bcolor()
        Call selectedMenu_Bcolor(sender)

    End Sub
    Private Sub menu_gstr3B_MouseEnter(sender As Object, e As EventArgs) Handles menu_gstr3B.MouseEnter
        menu_report.ForeColor = Black
    End Sub
    Private Sub menu_gstr3B_MouseLeave(sender As Object, e As EventArgs) Handles menu_gstr3B.MouseLeave
        If colorGst = True Then

        Else
            menu_report.ForeColor = White
        End If

    End Sub
    ''' <summary>
    ''' Runs on the worker thread, so the network calls in con_check do not freeze the form. The
    ''' check runs only when the installer's key holds a non-empty Data2 (the serial id); an empty
    ''' value skips it.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Dim o As Microsoft.Win32.RegistryKey
        ' The key is opened writable, although this method only reads it.
        o = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim d4 As Object = o.GetValue("Data2")
        Dim p1 As String = d4.ToString()
        If o IsNot Nothing Then
            If p1 = "" Then

            Else

                Call con_check()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Each tick overwrites one XML file per table under My.Settings.db_path, then calls
    ''' easysell_file_backup.
    ''' </summary>
    Private Sub timeBackup_Tick(sender As Object, e As EventArgs) Handles timeBackup.Tick

        Dim o As Microsoft.Win32.RegistryKey
        o = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim d4 As Object = o.GetValue("Data4")
        Dim p1 As String = d4.ToString()
        ' The comparison is exact and case-sensitive, so any other Data4 value, including "Gold",
        ' skips the backup entirely.
        If p1.Equals("diamond") Or p1.Equals("gold") Then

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
            ' Not every table belongs to this form; the login table comes from frmLogin and the
            ' company table from frm_Company_Master, and they are written from those forms'
            ' instances.
            frmLogin.dtlogin.WriteXml(My.Settings.db_path + "/Signup.xml")
            dtitemdetail.WriteXml(My.Settings.db_path + "/Set_item_detail.xml")
            dtrecpt.WriteXml(My.Settings.db_path + "/Receipt.xml")

            frm_Company_Master.dtcom_info.WriteXml(My.Settings.db_path + "/Company_Info.xml")

            dtexp.WriteXml(My.Settings.db_path + "/Expenses.xml")
            Call easysell_file_backup()
        End If
    End Sub

    Private Sub btnlogout_Click(sender As Object, e As EventArgs) Handles btnlogout.Click

    End Sub

    ''' <summary>
    ''' Hides the main user controls and recolours the menu, then opens the shortcut list as a modal
    ''' dialog.
    ''' </summary>
    Private Sub ShortcutKeysToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShortcutKeysToolStripMenuItem.Click
        ucHide_inMain()
        colorBoolean()
        menu_help.ForeColor = Black
        NotselectedMenu_Bcolor()
        selectedMenu_Bcolor(sender)
        ' Setting colorHelp after colorBoolean leaves it True when the dialog opens, so the Help
        ' MouseLeave handlers keep the heading black.
        colorHelp = True


        frm_shortcutkeys.ShowDialog()
    End Sub

    Private Sub ShortcutKeysToolStripMenuItem_MouseEnter(sender As Object, e As EventArgs) Handles ShortcutKeysToolStripMenuItem.MouseEnter
        menu_help.ForeColor = Black
    End Sub

    Private Sub ShortcutKeysToolStripMenuItem_MouseLeave(sender As Object, e As EventArgs) Handles ShortcutKeysToolStripMenuItem.MouseLeave
        If colorHelp = True Then

        Else
            menu_help.ForeColor = White
        End If
    End Sub

    ''' <summary>
    ''' Licence check. It reads the customer id (Data1) and serial id (Data2) from the installer's
    ''' key, and gets this machine's MAC. Offline, it counts days since My.Settings.lastlogin and
    ''' warns or exits. Online, it asks the licence server whether the id/serial pair exists and
    ''' which MAC is registered for the serial, and exits on a mismatch.
    ''' </summary>
    Public Sub con_check()

        Dim sql_sel_data As String = Nothing
        Dim remote_url As WebRequest
        Dim remote_url_response As WebResponse
        Dim data_Stream As Stream
        Dim string_reader As StreamReader
        Dim x1 As String = Nothing
        Dim x10 As String = Nothing
        Dim custid As String = Nothing
        Dim serialid As String = Nothing
        Dim macid As String = Nothing
        Dim mactoken As String = Nothing
        Dim x6, x8 As String
        Dim o As Microsoft.Win32.RegistryKey
        o = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9")
        If (Not IsNothing(o)) Then
            custid = o.GetValue("Data1")
            serialid = o.GetValue("Data2")

            x8 = o.GetValue("Data5")
        End If

        macid = GetMACAddress()
        ' Whole days since the last successful online check. For example, a lastlogin 16 days back
        ' gives Days = 16: it matches neither "13" nor "14", and Val("16") > 15 ends the
        ' application. Twelve days shows nothing.
        Dim daywisereport As TimeSpan = Now.Date - My.Settings.lastlogin

        ' Each IsConnectionAvailable call makes its own web request, so the offline branch and the
        ' online branch below are decided by separate probes.
        If Not IsConnectionAvailable() Then
            ' Only days 13 and 14 give warnings; day 15 or later exits.
            If daywisereport.Days.ToString = "13" Then
                MessageBox.Show("You have not connected to the Internet from past 13 days. Please connect, otherwise you will lose accessibility from this software within next 2 days.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)

            ElseIf daywisereport.Days.ToString = "14" Then
                MessageBox.Show("You have not connected to the Internet from past 14 days. Please connect, otherwise you will lose accessibility from this software tomorrow.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)

            ElseIf daywisereport.Days.ToString = "15" Or Val(daywisereport.Days.ToString) > 15 Then
                MessageBox.Show("Sorry! But you can't access the software anymore without connecting to the Internet. Take a Break!", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Application.Exit()
            End If
        End If
        If IsConnectionAvailable() Then

            ' Single quotes are doubled so the values stay inside the SQL string literals; the
            ' whole query travels as the Q parameter of the request.
            sql_sel_data = "SELECT cust_id, serialkey_id FROM serial_key_new WHERE cust_id ='" & Replace(custid, "'", "''") & "' and serialkey_id = '" & Replace(serialid, "'", "''") & "'"
            remote_url = WebRequest.Create("https://www.product-server.example/Product/SelectData.php?Q=" + sql_sel_data)
            remote_url_response = remote_url.GetResponse()
            data_Stream = remote_url_response.GetResponseStream()
            string_reader = New StreamReader(data_Stream)
            x1 = string_reader.ReadLine()
            ' In Visual Basic, = treats Nothing as an empty string. So both an empty reply and no
            ' line at all count as an unknown id/serial pair in the check below.
            x10 = x1

            sql_sel_data = "SELECT mac FROM register_product_new WHERE serialkey_id = '" & Replace(serialid, "'", "''") & "'"
            remote_url = WebRequest.Create("https://www.product-server.example/Product/SelectData.php?Q=" + sql_sel_data)
            remote_url_response = remote_url.GetResponse()
            data_Stream = remote_url_response.GetResponseStream()
            string_reader = New StreamReader(data_Stream)
            mactoken = string_reader.ReadLine()
            ' Removes the line-break tags and the "$" column separator, leaving only the MAC text.
            ' That text must match GetMACAddress's result character for character.
            mactoken = mactoken.Replace("<br>", "").Replace("</br>", "").Replace("$", "")

            ' Either condition alone is enough to refuse: an unknown pair, or a MAC registered for
            ' a different adapter.
            If x10 = "" Or mactoken <> macid Then
                MessageBox.Show("We detected that you are not registered with our server. You can't continue to use the Software", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Application.Exit()
            End If

            ' Saving today's date restarts the 13/14/15-day offline countdown above.
            My.Settings.lastlogin = Now.Date
            My.Settings.Save()
        Else


        End If
    End Sub


    ''' <summary>
    ''' Asks WMI for every network adapter configuration and keeps the first MAC address it meets;
    ''' adapters without one are skipped. WMI's enumeration order therefore decides which adapter is
    ''' used. Returns an empty string if no adapter has a MAC. Shared, so other forms call it
    ''' through frmMain without an instance.
    ''' </summary>
    Shared Function GetMACAddress() As String
        Dim moSearcher As ManagementObjectSearcher = New ManagementObjectSearcher("Select * FROM Win32_NetworkAdapterConfiguration")
        Dim moCollection As ManagementObjectCollection = moSearcher.Get()
        Dim strMacAddress As [String] = [String].Empty
        For Each mo As ManagementObject In moCollection
            Dim strDescription As Object = mo("MacAddress")
            If strDescription Is Nothing Then
                Continue For
            End If
            If strMacAddress = [String].Empty Then
                strMacAddress = strDescription.ToString()
            End If
            mo.Dispose()
        Next
        Return strMacAddress
    End Function

    ''' <summary>
    ''' Probes connectivity by fetching a well-known external page. Any exception from GetResponse
    ''' counts as offline: DNS failure, timeout, or an HTTP error status.
    ''' </summary>
    Function IsConnectionAvailable() As Boolean

        Dim objUrl As New System.Uri("http://www.google.com")
        Dim objWebReq As System.Net.WebRequest
        objWebReq = System.Net.WebRequest.Create(objUrl)
        Dim objResp As System.Net.WebResponse
        Try
            objResp = objWebReq.GetResponse
            ' Closing the response releases the connection; the body is never read.
            objResp.Close()
            objResp = Nothing
            Return True
        Catch ex As Exception
            objResp = Nothing
            objWebReq = Nothing
            Return False
        End Try
    End Function

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        BackgroundWorker1.CancelAsync()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Framework disposal: owned components are disposed only on an explicit Dispose. The base
        ' form's Dispose sits in Finally, so it still runs if a component throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
