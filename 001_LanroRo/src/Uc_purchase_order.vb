''' <summary>
''' Empty here; the controls come from InitializeComponent and frmMain_Load attaches their handlers
''' to Purchase_module.
''' </summary>
Public Class Uc_purchase_order
End Class
