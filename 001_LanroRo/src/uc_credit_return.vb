''' <summary>
''' Empty here; all controls, including the hidden payment panel, come from InitializeComponent.
''' </summary>
Public Class uc_credit_return
End Class
