Imports System.Data.OleDb
''' <summary>
''' Sends the returned-quantity box's Enter and KeyDown events, with the box as sender, to shared
''' handlers on frmMain; the designer half builds the layout.
''' </summary>
Public Class uc_salesReturn
    Private Sub txtbReturnedQnty_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbReturnedQnty.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtbReturnedQnty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbReturnedQnty.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
End Class
