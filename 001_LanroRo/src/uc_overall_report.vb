''' <summary>
''' Bounds the date range around today on load, resets both pickers to today, and on close hides
''' itself and shows frmMain.Uc_account1.
''' </summary>
Public Class uc_overall_report

    Private Sub btnReset_Click_1(sender As System.Object, e As System.EventArgs) Handles btnReset.Click
        dtpFrom.MaxDate = Date.Today
        dtpFrom.Value = Now.Date
        ' Now satisfies MinDate, which is today at midnight.
        dtpTo.Value = Now
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Hide()
        frmMain.Uc_account1.Show()
    End Sub

    Private Sub uc_overall_report_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        dtpFrom.MaxDate = Date.Today
        dtpTo.MinDate = Date.Today
    End Sub
End Class
