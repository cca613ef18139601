''' <summary>
''' Declares the class with no code inside it: no members, no handlers.
''' </summary>
Public Class uc_marketwise_rep
End Class
