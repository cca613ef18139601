Public Class uc_datewise_sales_report

    ''' <summary>
    ''' Puts both pickers back to today, moving their cap up to today first.
    ''' </summary>
    Private Sub btnReset_Click_1(sender As System.Object, e As System.EventArgs) Handles btnReset.Click
        Dim today As Date = Date.Today
        dtpFrom.MaxDate = today
        dtpTo.MaxDate = today
        dtpFrom.Value = today
        dtpTo.Value = today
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
