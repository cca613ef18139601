''' <summary>
''' Holds one handler that hides frmMain's Uc_item_additional1 control.
''' </summary>
Public Class Uc_unitSettings

    Private Sub btnCancel_Click(sender As Object, e As EventArgs)

        frmMain.Uc_item_additional1.Hide()

    End Sub
End Class
