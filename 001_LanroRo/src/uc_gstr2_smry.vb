Public Class uc_gstr2_smry

    ''' <summary>
    ''' Runs on first load and changes nothing, so every total label still shows "-".
    ''' </summary>
    Private Sub uc_gstr2_smry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
