Public Class uc_salesAnalysisvb


    ''' <summary>
    ''' Limits are taken from today's date once, when the control loads.
    ''' </summary>
    Private Sub uc_salesAnalysisvb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.dtpStrDate.MaxDate = Date.Today
        ' Start ≤ today ≤ end, so the start never falls after the end.
        Me.dtpEndDate.MinDate = Date.Today
    End Sub


End Class
