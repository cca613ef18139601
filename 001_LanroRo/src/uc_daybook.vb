Public Class uc_daybook

    ''' <summary>
    ''' Swaps this panel for Uc_account1 on frmMain.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Hide()
        frmMain.Uc_account1.Show()
    End Sub
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        ' Now.Date is today at midnight; the MaxDate cap is moved to today first so it is never exceeded.
        dtpFrom.MaxDate = Date.Today
        dtpFrom.Value = Now.Date
    End Sub

    Private Sub uc_daybook_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Blocks choosing any date after today.
        dtpFrom.MaxDate = Date.Today
    End Sub
End Class
