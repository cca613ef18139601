Public Class purchase_day_book
    Private Sub btn_rst_Click(sender As Object, e As EventArgs)
        With frmMain.Uc_pur_daybook1
        .dtp_From.Text = Now.Date
        .dtp_To.Text = Now.Date

    End With
    End Sub

    Private Sub btn_close_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub btn_view_Click(sender As Object, e As EventArgs)
        ' The report is built by report_module.pur_daybook; this form only holds the viewer.
        report_module.pur_daybook()
    End Sub

    Private Sub purchase_day_book_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On each load, sets both date pickers on the main form's purchase day book control, not
        ' on this form, to today with the time dropped, so the range covers one day.
        With frmMain.Uc_pur_daybook1
        .dtp_From.Text = Now.Date
        .dtp_To.Text = Now.Date

    End With
    End Sub
End Class
