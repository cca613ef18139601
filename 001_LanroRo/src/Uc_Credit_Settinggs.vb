''' <summary>
''' Declares the class with no members, handlers or fields of its own.
''' </summary>
Public Class Uc_Credit_Settinggs
End Class
