Public Class uc_party_payment

    ''' <summary>
    ''' The MaxDate is moved to today first, so assigning today stays within range.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        txtb_name.Text = ""
        dtpFrom.MaxDate = Date.Today
        dtpTo.MaxDate = Date.Today
        dtpFrom.Value = Now.Date
        dtpTo.Value = Now.Date

    End Sub

    ''' <summary>
    ''' Hiding rather than disposing keeps the entered filters until this control is shown again.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Hide()
        frmMain.Uc_account1.Show()
    End Sub

    ''' <summary>
    ''' Blocks future dates, with the cap set at the day the control loads and moved on Reset.
    ''' </summary>
    Private Sub uc_party_payment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtpFrom.MaxDate = Date.Today
        dtpTo.MaxDate = Date.Today
    End Sub
End Class
