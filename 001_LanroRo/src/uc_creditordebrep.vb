''' <summary>
''' A class declared here with no members or event handlers at all.
''' </summary>
Public Class uc_creditordebrep
End Class
