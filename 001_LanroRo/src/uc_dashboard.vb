''' <summary>
''' Declares the class only; it has no members or handlers of its own.
''' </summary>
Public Class uc_dashboard
End Class
