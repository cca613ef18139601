Imports Microsoft.Win32

''' <summary>
''' Login form that gets the data files and accounts ready on load and, on closing, saves, backs up
''' and re-encrypts them; the sign-in and sign-up controls work through Signin_Module handlers
''' attached in Load.
''' </summary>
Public Class frmLogin
    ''' <summary>
    ''' Holds the user accounts read from Signup.xml on load; on closing it is written back only if
    ''' it has at least one row, so an empty table leaves the existing file untouched.
    ''' </summary>
    Public dtlogin As New dt_easysell.registerDataTable
    Private Sub frmLogin_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The flag is set before any work, so the closing steps run at most once even if
        ' FormClosing fires again.
        If easysell_class.flag = False Then
            easysell_class.flag = True
            ' Application.Exit closes this form before the main window, which writes its tables
            ' back first.
            Dim main = Application.OpenForms.OfType(Of frmMain).FirstOrDefault()
            If e.CloseReason = CloseReason.ApplicationExitCall And main IsNot Nothing Then main.frmMain_FormClosing(sender, e)
            If dtlogin.Count <> 0 Then
                dtlogin.WriteXml(My.Settings.db_path & "/Signup.xml")
            End If
            Dim bk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
            ' Data4 of the key opened under HKLM holds the licence tier that is compared with
            ' My.Settings.package on load.
            Dim package_value = If(bk Is Nothing, "", CType(bk.GetValue("Data4"), Object))
            Dim data_back_package = package_value.ToString()
            'User wanted to have the backup of data on close of application.
            If data_back_package.Equals("diamond") Or data_back_package.Equals("gold") Then
                Module_settings.easysell_file_backup()
            End If

            ' Encryption runs once, and encryptFile is saved as "True" so the next load knows to
            ' decrypt first.
            If easysell_class.encryp = False Then
                encrypt_decrypt_file.write_file_close()
                easysell_class.encryp = True
                My.Settings.encryptFile = "True"
                My.Settings.Save()
            End If
        End If
    End Sub
   
    Private Sub Login_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Uc_Signup1.Hide()
            ' An empty setting counts as a first run and is set to "True", so the files are
            ' treated as encrypted and decrypted below.
            If My.Settings.encryptFile = "" Then
                My.Settings.encryptFile = "True"
                My.Settings.Save()
            End If
            ' Signup.xml and the data files are found relative to this folder, which defaults to
            ' the application's startup folder.
            If My.Settings.db_path = "" Then
                My.Settings.db_path = Application.StartupPath
                My.Settings.Save()
            End If

            'If condition to check that encryption is true to call decryption module.
            Try
                If My.Settings.encryptFile = "True" Then
                    ' If decryption throws, the application is asked to exit.
                    encrypt_decrypt_file.read_file_load()
                End If
            Catch ex As Exception
                easysell_class.encryp = True
                Application.Exit()
                Exit Sub
            End Try

            ' While the program runs the setting records the files as decrypted, and only the
            ' closing code sets it back to "True".
            My.Settings.encryptFile = "False"
            My.Settings.Save()


            Dim bk As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
            If Not bk Is Nothing Then
                Dim setup_value = CType(bk.GetValue("Data5"), Object)
                Dim setup_read_value = setup_value.ToString()

                ' An empty Data5 means setup has not been done: the startup dialog is shown
                ' modally and the rest of Load is skipped, so no accounts are read and no handlers
                ' are attached.
                If setup_read_value = "" Then
                    frmStartUp.ShowDialog()
                    Me.Hide()
                    Exit Sub
                End If
            End If


            If Not bk Is Nothing Then
                Dim package_value = CType(bk.GetValue("Data4"), Object)
                Dim note_package = package_value.ToString()
                ' A tier that differs from the one stored in settings stops the program with a
                ' message.
                If note_package <> My.Settings.package Then
                    MessageBox.Show("Sorry! But we detected the access illegal. Please register properly.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                    Application.Exit()
                End If

            Else
                MessageBox.Show("Product needs to install properly.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                Application.Exit()
            End If

            ' db_path was already filled in near the start of Load, so both branches read the same
            ' file.
            If My.Settings.db_path = "" Then
                My.Settings.db_path = Application.StartupPath
                My.Settings.Save()
                dtlogin.ReadXml(My.Settings.db_path & "/Signup.xml")
            Else
                dtlogin.ReadXml(My.Settings.db_path & "/Signup.xml")
            End If
            ' Clearing PasswordChar shows these fields as plain text; the Signin_Module handlers
            ' below react to their click, enter and lost-focus events.
            Uc_login1.txtbpwd.PasswordChar = ""
            Uc_Signup1.txtbpwd.PasswordChar = ""
            Uc_Signup1.txtbconfirmpass.PasswordChar = ""

            AddHandler Uc_login1.btnlog.Click, AddressOf Signin_Module.login
            AddHandler Uc_login1.lbltosignup.Click, AddressOf Signin_Module.toSignup
            AddHandler Uc_login1.txtbusername.Click, AddressOf Signin_Module.toRemoveApperingUID
            AddHandler Uc_login1.txtbpwd.Click, AddressOf Signin_Module.toRemoveApperinggPWD
            AddHandler Uc_login1.txtbpwd.Enter, AddressOf Signin_Module.toRemoveApperinggPWD
            AddHandler Uc_login1.txtbpwd.LostFocus, AddressOf Signin_Module.toShow_default_pass
            AddHandler Uc_login1.txtbusername.LostFocus, AddressOf Signin_Module.toShow_default_uname

            AddHandler Uc_Signup1.txtbname.Click, AddressOf Signin_Module.toRemoveSignName
            AddHandler Uc_Signup1.txtbname.LostFocus, AddressOf Signin_Module.toShow_default_signname
            AddHandler Uc_Signup1.txtbpwd.Click, AddressOf Signin_Module.toRemovesignpass
            AddHandler Uc_Signup1.txtbpwd.Enter, AddressOf Signin_Module.toRemovesignpass
            AddHandler Uc_Signup1.txtbpwd.LostFocus, AddressOf Signin_Module.toShow_default_signpass
            
            AddHandler Uc_Signup1.txtbconfirmpass.Click, AddressOf Signin_Module.toRemovesignpwd
            AddHandler Uc_Signup1.txtbconfirmpass.Enter, AddressOf Signin_Module.toRemovesignpwd
            AddHandler Uc_Signup1.txtbconfirmpass.LostFocus, AddressOf Signin_Module.toShow_default_signpwd

            AddHandler Uc_Signup1.txtbname.TextChanged, AddressOf Signin_Module.regexForUsername
            AddHandler Uc_Signup1.txtbpwd.TextChanged, AddressOf Signin_Module.regexForPwd

            ' btnCancel gets two handlers, toCancel and then toClear, and they run in the order
            ' they were added.
            AddHandler Uc_Signup1.btnCancel.Click, AddressOf Signin_Module.toCancel
            AddHandler Uc_Signup1.txtbname.Leave, AddressOf Signin_Module.toCheckExistUsername
            AddHandler Uc_Signup1.btnsign.Click, AddressOf Signin_Module.signup
            AddHandler Uc_Signup1.btnCancel.Click, AddressOf Signin_Module.toClear
            ' Called only after the accounts are loaded and every handler is attached.
            Signin_Module.loginLoad()
            Uc_login1.txtbusername.SelectAll()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmLogin_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Runs on every activation, so focus returns to the username field whenever the form comes
        ' back to the front.
        Uc_login1.txtbusername.Focus()
    End Sub
End Class
