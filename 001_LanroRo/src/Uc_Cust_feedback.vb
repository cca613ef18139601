Public Class Uc_Cust_feedback

    ''' <summary>
    ''' Hides this control, then shows Uc_viewfeedback1 on the default frmMain instance.
    ''' </summary>
    Private Sub btnview_Click_1(sender As Object, e As EventArgs) Handles btnview.Click
        Me.Hide()
        My.Forms.frmMain.Uc_viewfeedback1.Show()

    End Sub
End Class
