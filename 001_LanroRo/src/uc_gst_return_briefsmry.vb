Public Class uc_gst_return_briefsmry
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hides without disposing, so the grid and totals remain when shown again.
        Me.Hide()
    End Sub
End Class
