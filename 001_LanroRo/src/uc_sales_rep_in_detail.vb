Public Class uc_sales_rep_in_detail


    ''' <summary>
    ''' Clears only the invoice number box; no other input on this panel holds a value.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        txtb_invoice.Text = ""
    End Sub


    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        ' Hides this panel first, then shows the accounts control on the main form's default
        ' instance in its place.
        Me.Hide()
        My.Forms.frmMain.Uc_account1.Show()
    End Sub

    Private Sub uc_sales_rep_in_detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
