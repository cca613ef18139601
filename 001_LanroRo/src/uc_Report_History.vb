''' <summary>
''' Handles the filter panel's buttons and name box: Reset clears filters, Close hides the panel and
''' shows frmMain's accounts control, and each name edit goes to frmMain.charInName.
''' </summary>
Public Class uc_Report_History
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        txtcust.Text = ""
        ' From becomes today's midnight, which its MaxDate, moved up to today first, allows; To takes the
        ' current time, which is at or after its MinDate.
        dtpFrom.MaxDate = Date.Today
        dtpFrom.Value = Now.Date
        dtpTo.Value = Now
    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Hide()
        frmMain.Uc_account1.Show()
    End Sub
    Private Sub txtcust_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtcust.TextChanged
        frmMain.charInName(sender)
    End Sub

    Private Sub uc_Report_History_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtpFrom.MaxDate = Date.Today
        dtpTo.MinDate = Date.Today
    End Sub
End Class
