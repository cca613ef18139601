''' <summary>
''' On load both date pickers are capped at today. Reset returns them to today, and Close swaps this
''' panel for the main form's account panel.
''' </summary>
Public Class uc_pur_daybook

    Private Sub btn_rst_Click(sender As Object, e As EventArgs) Handles btn_rst.Click
        dtp_From.MaxDate = Date.Today()
        dtp_To.MaxDate = Date.Today
        dtp_From.Value = Now.Date()
        dtp_To.Value = Now.Date()

    End Sub

    Private Sub btn_Close_Click(sender As Object, e As EventArgs) Handles btn_Close.Click
        ' The panel is only hidden, not disposed, so the chosen dates remain if it is shown again.
        Me.Hide()
        frmMain.Uc_account1.Show()
    End Sub

    Private Sub uc_pur_daybook_Load(sender As Object, e As EventArgs) Handles Me.Load
        dtp_From.MaxDate = Date.Today()
        dtp_To.MaxDate = Date.Today
    End Sub
End Class
