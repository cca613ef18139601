''' <summary>
''' Caps both date pickers at today on load, resets them to today, and on close swaps back to
''' frmMain's account control.
''' </summary>
Public Class uc_trial_balance

    Private Sub btnReset_Click_1(sender As Object, e As EventArgs) Handles btnReset.Click
        ' Today may pass the MaxDate set in Load, so move MaxDate up to today first.
        dtpFrom.MaxDate = Date.Today
        dtpTo.MaxDate = Date.Today
        dtpFrom.Value = Now.Date
        dtpTo.Value = Now.Date
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Hide()
        frmMain.Uc_account1.Show()
    End Sub

    Private Sub uc_trial_balance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtpFrom.MaxDate = Date.Today
        dtpTo.MaxDate = Date.Today
    End Sub
End Class
