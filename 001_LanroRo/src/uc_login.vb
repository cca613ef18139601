''' <summary>
''' Handles input on the sign-in panel. Enter in the user name box, the password box or on the login
''' button calls login(). The shared frmMain helpers process key presses, focus and text changes.
''' Hover events rebuild each tooltip from the field's current text. The sign-up link shows
''' frmLogin's sign-up control and resets its fields. The restore panel reads and writes
''' My.Settings.backup_path and passes the restore itself to Module_settings.Restore_btn.
''' </summary>
Public Class uc_login

    Private Sub uc_login_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Index 0 is the "--SELECT USERTYPE--" placeholder, so the DropDownList starts on a
        ' visible entry instead of blank.
        cmb_usertype.SelectedIndex = 0
    End Sub

    'LOGIN ON ENTER KEY

    Private Sub btnlog_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnlog.KeyDown
        If e.KeyCode = Keys.Enter Then
            login()
        End If
    End Sub

    'PASSWORD KEY DOWN
    Private Sub txtbpwd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbpwd.KeyDown

        ' NavKeys runs before the Enter check, so it sees every key, Enter included, ahead of
        ' login().
        frmMain.NavKeys(sender, e)

        If e.KeyCode = Keys.Enter Then
            login()

        End If

    End Sub

    'USERNAME KEY DOWN
    Private Sub txtbusername_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbusername.KeyDown

        frmMain.NavKeys(sender, e)
        If e.KeyCode = Keys.Enter Then
            login()
        End If

    End Sub

    Private Sub cmb_usertype_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        cmb_usertype.DroppedDown = True
    End Sub

    'TOOLTIP OF TEXTBOXES AND BUTTON
    Private Sub txtbusername_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbusername.MouseHover
        ' The match is exact and case-sensitive. The designer's starting text "USERNAME" falls to
        ' the else branch and shows "User Name: USERNAME".
        If txtbusername.Text = "User Name" Then
            ttp_username.SetToolTip(txtbusername, "Enter " & txtbusername.Text)
        Else
            ttp_username.SetToolTip(txtbusername, "User Name: " & txtbusername.Text)
        End If
    End Sub

    Private Sub txtbpwd_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbpwd.MouseHover
        If txtbpwd.Text = "Password" Then
            ttp_pwd.SetToolTip(txtbpwd, "Enter " & txtbpwd.Text)
        Else
            ' The typed password is never placed in the tooltip, only a single asterisk.
            ttp_pwd.SetToolTip(txtbpwd, "Password: *")
        End If
    End Sub

    Private Sub btnlog_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlog.MouseHover
        ttp_login.SetToolTip(btnlog, "Click To Login")
    End Sub

    Private Sub lbltosignup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbltosignup.Click
        ' The fields are cleared and the helpers run first, and SelectAll comes last, so whatever
        ' text the name box holds afterwards is selected.
        frmLogin.Uc_Signup1.Show()
        frmLogin.Uc_Signup1.txtbname.Text = ""
        frmLogin.Uc_Signup1.txtbpwd.Text = ""
        frmLogin.Uc_Signup1.txtbconfirmpass.Text = ""
        loginLoad()
        frmLogin.Uc_Signup1.cmb_usertype.SelectedIndex = 0
        toShow_default_signpwd()
        toShow_default_signpass()
        toShow_default_signname()
        frmLogin.Uc_Signup1.txtbname.SelectAll()

    End Sub

    Private Sub cmb_usertype_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_usertype.MouseHover
        ' Index 0 gives "Select " plus the placeholder text, while a real role gives, for example,
        ' "User Type: ADMIN".
        If cmb_usertype.SelectedIndex = 0 Then
            ttp_usertype.SetToolTip(cmb_usertype, "Select " & cmb_usertype.SelectedItem)
        Else
            ttp_usertype.SetToolTip(cmb_usertype, "User Type: " & cmb_usertype.SelectedItem)
        End If
    End Sub

    Private Sub txtbpwd_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbpwd.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtbusername_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbusername.Enter
        frmMain.txt_select(sender)

    End Sub

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_restore.Click

        ' The saved path is reloaded every time the panel opens, so text typed into the box but
        ' never saved is discarded.
        lblPath.Text = My.Settings.backup_path
        pnl_path.Show()

    End Sub

    Private Sub btnrestore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnrestore.Click
        Module_settings.Restore_btn()
    End Sub

    Private Sub btnChangepath_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnChangepath.Click
        Me.FolderBrowserDialog1.ShowNewFolderButton = True
        FolderBrowserDialog1.Description = "Please Select Your Path for restore."
        ' Cancel leaves both the box and the setting unchanged. OK stores the folder and saves
        ' settings at once, so it persists across runs.
        If (FolderBrowserDialog1.ShowDialog() = DialogResult.OK) Then

            lblPath.Text = FolderBrowserDialog1.SelectedPath
            My.Settings.backup_path = lblPath.Text
            My.Settings.Save()
        End If
    End Sub

    Private Sub btn_cls_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_cls.Click
        pnl_path.Hide()
    End Sub

    Private Sub btnlog_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnlog.Click

    End Sub

    Private Sub lblPath_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles lblPath.MouseHover
        ' The 163-pixel box can cut off long paths, so the tooltip shows the full text.
        ToolTip3.SetToolTip(lblPath, lblPath.Text)
    End Sub

    Private Sub txtbusername_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbusername.TextChanged

        frmMain.charInName(sender)
    End Sub

    Private Sub lblPath_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblPath.Click
        Me.FolderBrowserDialog1.ShowNewFolderButton = True
        FolderBrowserDialog1.Description = "Please Select Your Path for Database."
        ' Runs the same folder picker as the Browser button, with a different prompt, and writes
        ' to the same backup_path setting.
        If (FolderBrowserDialog1.ShowDialog() = DialogResult.OK) Then

            lblPath.Text = FolderBrowserDialog1.SelectedPath
            My.Settings.backup_path = lblPath.Text
            My.Settings.Save()

        End If
    End Sub
End Class
