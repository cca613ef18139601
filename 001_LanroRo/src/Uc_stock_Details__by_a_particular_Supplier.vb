Imports System.Data.OleDb
Imports System.Drawing.Printing

''' <summary>
''' Adds no members; the supplier combo box and the read-only four-column grid are built in
''' InitializeComponent.
''' </summary>
Public Class Uc_stock_Details__by_a_particular_Supplier

End Class
