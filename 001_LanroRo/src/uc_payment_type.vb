Imports System.Windows.Forms

Public Class uc_payment_type
    ''' <summary>
    ''' Hands the changed box itself to the main window's shared check, so one routine serves both
    ''' fields.
    ''' </summary>
    Private Sub txtbNo_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbNo.TextChanged
        frmMain.charInName(sender)

    End Sub
    Private Sub txtbbankno_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbbankno.TextChanged
        frmMain.charInName(sender)

    End Sub

  
    Private Sub btnCan_Click(sender As System.Object, e As System.EventArgs) Handles btnCan.Click
        ' Only hides the panel without disposing it, so typed values remain if it is shown again.
        Me.Hide()
    End Sub

End Class
