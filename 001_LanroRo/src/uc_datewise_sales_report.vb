Public Class uc_datewise_sales_report

    ''' <summary>
    ''' Puts both pickers back to today, the latest date the load handler permits.
    ''' </summary>
    Private Sub btnReset_Click_1(sender As System.Object, e As System.EventArgs) Handles btnReset.Click
        dtpFrom.Value = Now.Date
        dtpTo.Value = Now.Date
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' Hidden rather than disposed, so the picked dates stay when it is shown again.
        Me.Hide()
        frmMain.Uc_account1.Show()
    End Sub

    Private Sub uc_datewise_sales_report_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Caps both pickers at today, so future dates cannot be picked.
        Me.dtpFrom.MaxDate = Date.Today
        Me.dtpTo.MaxDate = Date.Today
    End Sub
End Class
