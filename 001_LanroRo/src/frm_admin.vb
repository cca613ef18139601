''' <summary>
''' Admin approval of the users of the selected company: on load Module_settings.adminappr fills
''' dgvadmin from frmLogin.dtlogin, and UPDATE writes the approval and block boxes of the selected
''' rows back through Module_settings.adminupdt.
''' </summary>
Public Class frm_admin

    Private Sub frm_admin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Module_settings.adminappr()
    End Sub

    Private Sub btn_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_update.Click
        Module_settings.adminupdt()
    End Sub
End Class
