''' <summary>
''' Shows the detailed report of one invoice; report_module.rep_saledet binds its lines and sets idp
''' before opening it.
''' </summary>
Public Class frm_sale_report_details

    Private Sub frm_sale_report_details_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReportViewer1.RefreshReport()
    End Sub
End Class
