''' <summary>
''' Shows the overall sales report; report_module.ovrrep_load binds its rows and sets dtep, datp and
''' dtdatp before opening it.
''' </summary>
Public Class frm_overall_rep

    Private Sub frm_overall_rep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReportViewer1.RefreshReport()
    End Sub
End Class
