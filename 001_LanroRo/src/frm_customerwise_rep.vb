''' <summary>
''' Shows the customer-wise sales history; report_module.custrep_load binds its rows and sets dtep,
''' datp and dtdatp before opening it.
''' </summary>
Public Class frm_customerwise_rep

    Private Sub frm_customerwise_rep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReportViewer1.RefreshReport()
    End Sub
End Class
