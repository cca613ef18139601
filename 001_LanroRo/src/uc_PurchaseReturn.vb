''' <summary>
''' Event code for the return screen; its controls are built in InitializeComponent.
''' </summary>
Public Class uc_PurchaseReturn

   
   
    'Textbox Design
    Private Sub txtbReturnedQnty_Enter(sender As Object, e As EventArgs) Handles txtbReturnedQnty.Enter
        ' Runs each time the box gains focus and passes the box itself as sender.
        frmMain.txt_select(sender)
    End Sub


End Class
