''' <summary>
''' Shows the general daybook by rendering the designer-bound report on load.
''' </summary>
Public Class frm_daybook

    
    Private Sub frm_daybook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReportViewer1.RefreshReport()
    End Sub
End Class
