''' <summary>
''' Keeps a from/to date range capped at today and resettable to today; closing swaps this panel for
''' the accounts panel on the main form.
''' </summary>
Public Class uc_sales_rep_in_short

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        dtpFrom.MaxDate = Date.Today
        dtpTo.MaxDate = Date.Today
        dtpFrom.Value = Now.Date
        dtpTo.Value = Now.Date
    End Sub


    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Hide()
        My.Forms.frmMain.Uc_account1.Show()
    End Sub

    ''' <summary>
    ''' Runs on load, so neither picker can move past today.
    ''' </summary>
    Private Sub uc_sales_rep_in_short_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtpFrom.MaxDate = Date.Today
        dtpTo.MaxDate = Date.Today
    End Sub

End Class
