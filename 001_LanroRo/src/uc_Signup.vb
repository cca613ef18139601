''' <summary>
''' Sign-up panel of frmLogin. Like the login panel, key presses in the text boxes go to
''' frmMain.NavKeys; the placeholder texts, checks and the sign-up itself are attached by
''' frmLogin_Load to Signin_Module.
''' </summary>
Public Class uc_Signup

    Private Sub txtbname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbname.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbpwd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbpwd.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbconfirmpass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbconfirmpass.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
End Class
