Public Class frm_connectionSettings

    Private Sub frm_connectionSettings_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        ' Prefills the path box from the saved setting; an empty setting leaves the box unchanged.
        If Not My.Settings.db_path = "" Then
            txtpath.Text = My.Settings.db_path
        End If

    End Sub

End Class
