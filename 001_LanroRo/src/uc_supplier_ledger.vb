Public Class uc_supplier_ledger

    Private Sub btnReset_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' Keeps only the date, since dtpFrom.MaxDate is today at midnight and a later Value would
        ' throw.
        dtpFrom.MaxDate = Date.Today
        dtpFrom.Value = Now.Date
        dtpTo.Value = Now
    End Sub

    Private Sub btnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hides rather than disposes, so the typed name and dates remain when shown again.
        Me.Hide()
        frmMain.Uc_account1.Show()
    End Sub

    Private Sub uc_supplier_ledger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Capping From at today and flooring To at today means From can never fall after To.
        dtpFrom.MaxDate = Date.Today
        dtpTo.MinDate = Date.Today
    End Sub
End Class
