''' <summary>
''' A bare class declaration with no fields, methods or event handlers.
''' </summary>
Public Class uc_gstr2_smrybrf
End Class
