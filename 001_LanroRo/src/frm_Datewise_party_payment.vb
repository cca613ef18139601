''' <summary>
''' Shows the party payment report; report_module.partyPaymentRep binds its rows and sets fromP, toP
''' and dateP before opening it.
''' </summary>
Public Class frm_Datewise_party_payment

    Private Sub frm_Datewise_party_payment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReportViewer1.RefreshReport()
    End Sub
End Class
