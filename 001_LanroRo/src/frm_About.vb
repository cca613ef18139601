' Runs the about and licence dialog. On load it clears the main form's panels and menu
' highlighting, then reads licence values from a registry key under HKLM. While the stored expiry
' date is still in the future, it shows the activation status, days left and a reference code
' derived from the Data1 value. Button1 calls refresh_data, which asks a web service for a new
' expiry date using Data2 and the machine's MAC address, then writes the reply into Data5, the
' value the load handler reads.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math
Imports System.Drawing
Imports Microsoft.Win32
Imports System.IO
Imports System.Net
Imports System.Text

Public Class frm_About

    Dim chk_ref As Integer = 0
    
    Private Sub linkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkLabel1.LinkClicked
        Process.Start("http://vendor.example")
    End Sub

    ''' <summary>
    ''' Cancels and hides this dialog before opening frmDemoProduct modally, so the two are not
    ''' shown together; ShowDialog blocks until the demo dialog closes.
    ''' </summary>
    Private Sub linkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkLabel4.LinkClicked
        Me.DialogResult = DialogResult.Cancel
        Me.Hide()
        frmDemoProduct.ShowDialog()
    End Sub

    ''' <summary>
    ''' When this form is shown with ShowDialog, setting DialogResult closes it, so this button only
    ''' dismisses the dialog.
    ''' </summary>
    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub linkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkLabel3.LinkClicked
        ' The label's own text is the mail address, so changing the displayed text changes where
        ' mail goes.
        System.Diagnostics.Process.Start("mailto:" + linkLabel3.Text)
    End Sub

    Private Sub linkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkLabel2.LinkClicked
        System.Diagnostics.Process.Start("mailto:" + linkLabel2.Text)
    End Sub

    Private Sub frm_About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A missing registry key (myreg is Nothing), a missing value, an unparsable date or a key
        ' without a dash all land in the empty Catch, leaving the labels with their designer text.
        Try
            hide_uc()
            lbl_version.Text = "Version: " + Application.ProductVersion.Substring(0, 3)

            Dim myreg As RegistryKey
            Dim dates As String = Nothing
            Dim val As Object = Nothing
            Dim val123 As Object = Nothing
            Dim val1 As Object = Nothing
            Dim key As String = Nothing
            Dim key1 As String = Nothing

            ' Data1 holds the key whose second dash-separated part becomes the reference, Data2
            ' the serial that refresh_data sends, and Data5 the expiry date.
            myreg = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)

            val = myreg.GetValue("Data2")
            key = val.ToString()

            val123 = myreg.GetValue("Data5")
            val1 = myreg.GetValue("Data1")
            key1 = val1.ToString()
            dates = val123.ToString()

            ' CDate parses with the current culture; once today reaches the expiry date nothing
            ' below runs.
            If Date.Now < CDate(dates) Then
                lbllic.Text = "Activated"
                My.Settings.exp_date = dates
                My.Settings.Save()
                If My.Settings.exp_date <> "" Then
                    ' exp_date was just set to dates, so this check passes here. Both operands
                    ' parse to dates, and the TimeSpan "dd" format prints whole days with at least
                    ' two digits, e.g. 10 days left shows 10 and 5 shows 05.
                    lblDaysLeft.Text = "Days Left : " + (CType(My.Settings.exp_date, DateTime) - CType(Now.ToShortDateString, DateTime)).ToString("dd")
                End If
                lblText.Text = "Product is activated till:  " + dates
                Dim temp() As String
                ' Only temp(1), the text between the first and second dash, is used. For example,
                ' AB-XY-12 gives XY, whose UTF-8 bytes Base64-encode to WFk= and display as WFk.
                temp = key1.Split(New Char() {"-"c})
                Dim plainTextBytes() As Byte = System.Text.Encoding.UTF8.GetBytes(temp(1))
                Dim b64 As String = Convert.ToBase64String(plainTextBytes)

                ' Base64 places = only as trailing padding, so removing every = just drops the
                ' padding.
                If b64.Contains("=") Then
                    Dim a1 As String = b64.Replace("=", "")
                    lbl_ref.Text = Trim(a1)
                Else
                    lbl_ref.Text = b64
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Hides each user control on the default frmMain instance, including nested ones, and resets
    ''' the listed menu items to white so no section looks selected while this dialog is open.
    ''' </summary>
    Sub hide_uc()
        frmMain.Uc_viewfeedback1.Hide()
        frmMain.Uc_item_exp1.Hide()
        frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.Hide()
        frmMain.Uc_PurchaseHistory1.Hide()
        frmMain.Uc_search_show_Stocks1.Hide()
        frmMain.Uc_daybook1.Hide()
        frmMain.Uc_Rpt_Select1.Hide()
        frmMain.Uc_gstr2_smry1.Hide()
        frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.Hide()
        frmMain.Uc_gst_return_summary1.Hide()
        frmMain.Uc_creditordebrep1.Hide()
        frmMain.Uc_credit_note1.Hide()
        frmMain.Uc_stockAdd1.Hide()
        frmMain.Uc_salesHistory1.Hide()
        frmMain.Uc_salesHistory1.Uc_salesReturn1.Hide()
        frmMain.Uc_purchase_order1.Hide()
        frmMain.Uc_purchase1.Hide()
        frmMain.Uc_gen_ledger1.Hide()
        frmMain.Uc_customer_adding1.Hide()
        frmMain.Uc_datewise_profit_rpt1.Hide()
        frmMain.Uc_datewise_sales_report1.Hide()
        frmMain.Uc_overall_report1.Hide()
        frmMain.Uc_salesAnalysisvb1.Hide()
        frmMain.Uc_item_adding1.Hide()
        frmMain.Uc_gst_return1.Hide()
        frmMain.Uc_account1.Hide()
        frmMain.UcSales1.Hide()
        frmMain.Uc_customer_ledger1.Hide()
        frmMain.Uc_trial_balance1.Hide()
        frmMain.Uc_supplier_ledger1.Hide()
        frmMain.Uc_add_deadstock1.Hide()
        frmMain.Uc_supplier_adding1.Hide()
        frmMain.Uc_settings1.Hide()
        frmMain.Uc_Report_History1.Hide()
        frmMain.Uc_dashboard1.Hide()
        frmMain.Uc_show_orders1.Hide()

        frmMain.menu_help.ForeColor = Color.White
        frmMain.menu_settings.ForeColor = Color.White
        frmMain.menu_purchases.ForeColor = Color.White
        frmMain.menu_sale.ForeColor = Color.White
        frmMain.menu_dash.ForeColor = Color.White
        frmMain.menu_stock.ForeColor = Color.White
        frmMain.menu_report.ForeColor = Color.White
        frmMain.menu_master.ForeColor = Color.White
        frmMain.menu_ord.ForeColor = Color.White
        frmMain.menu_account.ForeColor = Color.White
    End Sub

    Private Sub frm_About_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        
    End Sub
    Private Sub btn_refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub
    Sub refresh_data()
        Dim request As WebRequest
        Dim response As WebResponse
        Dim dataStream As Stream
        Dim reader As StreamReader
        Dim date1 As String = Nothing
        Dim d As String = Nothing
        Dim data As String = Nothing
        Dim data2 As String = Nothing
        Dim date5 As String = Nothing

        Dim run_web As String = Nothing
        Dim myreg As RegistryKey

        myreg = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)

        ' The checks run in order: registry key present, Data2 non-empty, internet available. Each
        ' failure shows its own message and leaves the registry untouched.
        If myreg IsNot Nothing Then

            data = myreg.GetValue("Data1")
            data2 = myreg.GetValue("Data2")
            date5 = myreg.GetValue("Data5")

            If data2 <> "" Then
                If frmMain.IsConnectionAvailable Then
                    ' Single quotes in the serial and MAC are doubled so they stay inside the
                    ' quoted literals of the query text sent to the server.
                    run_web = "SELECT  expiry_date " & _
                         "FROM register_product_new WHERE serialkey_id = '" + data2.Replace("'", "''") + "' and mac = '" + frmMain.GetMACAddress().Replace("'", "''") & "'"

                    ' Create the web request and get response stream.
                    request = WebRequest.Create("https://www.vendor.example/Product/SelectData.php?Q=" + run_web + "")
                    ' Network or HTTP errors thrown by GetResponse are caught neither here nor in
                    ' Button1_Click.
                    response = request.GetResponse()
                    dataStream = response.GetResponseStream()

                    ' Open the stream using the StreamReader for easy access.
                    reader = New StreamReader(dataStream)
                    ' The first line of the reply is the expiry date wrapped in $ and <br>
                    ' markers, which are stripped before storing.
                    date1 = reader.ReadLine().Replace("$", "").Replace("<br>", "").Replace("</br>", "")
                    ' frm_About_Load parses this value with CDate, so the server text must be a
                    ' date the current culture accepts; the labels only change the next time the
                    ' form loads.
                    myreg.SetValue("Data5", date1)
                    MessageBox.Show("Congrats! your software is refreshed.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("Please check your internet connection and try again.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                MessageBox.Show("Please buy the software for any Upgradation.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            MessageBox.Show("Product needs to install properly.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' The refresh runs synchronously on the UI thread, so the form does not respond until the web
    ''' request finishes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        refresh_data()
    End Sub
End Class
