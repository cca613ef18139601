''' <summary>
''' Shows the short sales report; report_module.rep_saleshort binds its rows and sets fromp, top and
''' datep before opening it.
''' </summary>
Public Class frm_sale_rep_short

    Private Sub frm_sale_rep_short_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReportViewer1.RefreshReport()
    End Sub
End Class
