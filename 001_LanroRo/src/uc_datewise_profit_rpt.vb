Imports System.Data.SqlClient

Public Class uc_datewise_profit_rpt
    Private Sub btnClose_Click_1(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Hiding rather than disposing keeps this control and its chosen dates for the next time
        ' it is shown.
        Me.Hide()
        My.Forms.frmMain.Uc_account1.Show()

    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        ' Now.Date drops the time part, so it equals the Date.Today cap, moved up to today first.
        dtpFrom.MaxDate = Date.Today
        dtpTo.MaxDate = Date.Today
        dtpFrom.Value = Now.Date
        dtpTo.Value = Now.Date
    End Sub

    Private Sub uc_datewise_profit_rpt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load caps both pickers at today, so no future date can be picked.
        dtpFrom.MaxDate = Date.Today
        dtpTo.MaxDate = Date.Today

    End Sub
End Class
