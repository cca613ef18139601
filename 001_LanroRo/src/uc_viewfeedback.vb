''' <summary>
''' Adds no behaviour beyond the designer layout of the read-only feedback grid.
''' </summary>
Public Class uc_viewfeedback

End Class
