''' <summary>
''' Hides the expiry warning panel when its close picture is clicked.
''' </summary>
Public Class uc_item_exp

    Private Sub btnCan_Click_3(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub btnCan_Click(sender As System.Object, e As System.EventArgs) Handles btnCan.Click
        ' Hide only makes the panel invisible, so it stays in its parent and can be shown again.
        Me.Hide()
    End Sub
End Class
