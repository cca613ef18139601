''' <summary>
''' Shows the market-wise sales report; report_module.marketwiseRep binds its rows and sets frmp, tp
''' and datep before opening it.
''' </summary>
Public Class frm_Marketwise_report

    Private Sub frm_Marketwise_report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReportViewer1.RefreshReport()
    End Sub
End Class
