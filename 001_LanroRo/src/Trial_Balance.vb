''' <summary>
''' Joins the designer part, which binds the report viewer to report_table.
''' </summary>
Public Class Trial_Balance

    Private Sub Trial_Balance_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
