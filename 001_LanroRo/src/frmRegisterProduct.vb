Imports Microsoft.Win32
Imports System.IO
Imports System.Net

''' <summary>
''' Serial-key registration with the licence server that frmMain.con_check asks. The server must
''' know the key (customer id, serial key and edition in serial_key_new) and this machine's
''' registration of it (expiry date in register_product_new, as frm_About.refresh_data reads it).
''' Only then are Data1, Data2 and Data5 of the installer's key and My.Settings.package written, each
''' from the server's answer. Without an answer it says so and changes nothing.
''' </summary>
Public Class frmRegisterProduct

    Private Sub BtnRegi_Click(sender As Object, e As EventArgs) Handles BtnRegi.Click
        If txt_serial.Text.Trim = "" Then
            MessageBox.Show("Please enter your serial key.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim myreg As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        If myreg Is Nothing Then
            MessageBox.Show("Product needs to install properly.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The server takes the query text itself, so quotes are doubled as in con_check.
        Dim serial As String = txt_serial.Text.Trim.Replace("'", "''")
        Dim key() As String
        Dim expiry As String
        Try
            key = ask_server("SELECT cust_id, serialkey_id, package FROM serial_key_new WHERE serialkey_id = '" & serial & "'").Split("$"c)
            expiry = ask_server("SELECT expiry_date FROM register_product_new WHERE serialkey_id = '" & serial & "' and mac = '" & frmMain.GetMACAddress().Replace("'", "''") & "'").Replace("$", "")
        Catch ex As Exception
            MessageBox.Show("Please check your internet connection and try again.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        If key.Length < 3 OrElse key(0) = "" OrElse expiry = "" Then
            MessageBox.Show("This serial key is not registered with our server.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        myreg.SetValue("Data1", key(0))
        myreg.SetValue("Data2", key(1))
        myreg.SetValue("Data5", expiry)
        My.Settings.package = key(2)
        My.Settings.Save()
        MessageBox.Show("Congrats! your software is registered. Please restart the software.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub

    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sends one query to the licence server and returns the first line of its answer without the
    ''' line-break tags; the columns are separated by "$".
    ''' </summary>
    Function ask_server(ByVal query As String) As String
        Dim reader As New StreamReader(WebRequest.Create("https://www.product-server.example/Product/SelectData.php?Q=" + query).GetResponse().GetResponseStream())
        Return reader.ReadLine().Replace("<br>", "").Replace("</br>", "")
    End Function
End Class
