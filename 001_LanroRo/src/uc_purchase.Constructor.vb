Partial Public Class uc_purchase
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer

    Dim PrintDocType As String = "Barcode"
    Dim pbImage2 As System.Windows.Forms.PictureBox = New System.Windows.Forms.PictureBox()

    ''' <summary>
    ''' InitializeComponent must run before any designer-created control on this UserControl is
    ''' touched.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose; on the finalizer path
            ' (disposing False) they are left alone, and components is Nothing when the designer
            ' created none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base class is disposed even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
