''' <summary>
''' Resets the fields, returns to the main form's accounts control on close, and keeps both date
''' pickers on either side of today once loaded.
''' </summary>
Public Class uc_customer_ledger

    Private Sub btnReset_Click_1(sender As System.Object, e As System.EventArgs) Handles btnReset.Click
        dtpFrom.MaxDate = Now.Date
        dtpFrom.Value = dtpFrom.MaxDate
        ' Unlike From, the To picker keeps the current time of day.
        dtpTo.Value = Now
        txtb_name.Text = ""
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Hide()
        My.Forms.frmMain.Uc_account1.Show()
    End Sub

    Private Sub uc_customer_ledger_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' From can't go past today and To can't go before it.
        dtpFrom.MaxDate = Date.Today
        dtpTo.MinDate = Date.Today
    End Sub

    Private Sub txtb_name_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtb_name.KeyDown
        My.Forms.frmMain.NavKeys(sender, e)
    End Sub
End Class
