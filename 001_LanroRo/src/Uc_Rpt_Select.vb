''' <summary>
''' Controls, images and layout come from this class's designer partial.
''' </summary>
Public Class Uc_Rpt_Select

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click

    End Sub


End Class
