''' <summary>
''' Empty here; Purchase_module.show_order fills the grid and frmMain_Load attaches the grid edit
''' and both buttons to Purchase_module.
''' </summary>
Public Class uc_show_orders
End Class
