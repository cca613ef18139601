''' <summary>
''' Code half of the GST 3B screen; its controls and layout all come from the designer partial.
''' </summary>
Public Class uc_gstr3B

End Class
