Imports System.Data.SqlClient
Public Class uc_gen_ledger
    Private Sub btnReset_Click_1(sender As Object, e As EventArgs) Handles btnReset.Click
        ' Now.Date drops the time part, so the range starts at midnight today.
        dtpFrom.MaxDate = Date.Today
        dtpTo.MaxDate = Date.Today
        dtpFrom.Value = Now.Date
        dtpTo.Value = Now.Date
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Hiding instead of disposing leaves this control and its chosen dates in place.
        Me.Hide()
        frmMain.Uc_account1.Show()
    End Sub

    Private Sub uc_gen_ledger_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both pickers are capped at today when the control loads, so neither end of the range can
        ' be a future date.
        dtpFrom.MaxDate = Date.Today
        dtpTo.MaxDate = Date.Today
    End Sub

End Class
