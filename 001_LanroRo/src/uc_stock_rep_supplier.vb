Public Class uc_stock_rep_supplier

    ''' <summary>
    ''' Hides rather than disposes, so the typed name and dates remain when this control is shown
    ''' again.
    ''' </summary>
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Hide()
        frmMain.Uc_account1.Show()
    End Sub

    Private Sub btnReset_Click(sender As System.Object, e As System.EventArgs) Handles btnReset.Click
        txtb_supname.Text = ""
        ' MaxDate is moved to today first, since a DateTimePicker rejects a Value past its MaxDate.
        dtpFrom.MaxDate = Now.Date
        dtpTo.MaxDate = Now.Date
        dtpFrom.Value = Now.Date
        dtpTo.Value = Now.Date
    End Sub

    Private Sub uc_stock_rep_supplier_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Today is read once, at Load.
        dtpFrom.MaxDate = System.DateTime.Today
        dtpTo.MaxDate = System.DateTime.Today
    End Sub
End Class
