''' <summary>
''' Hands events from the filter boxes and print button to routines defined elsewhere: entering any
''' of the three text boxes calls frmMain.txt_select with that box, typing in the item or supplier
''' box calls frmMain.charInName, and a print click calls pur_his_print.
''' </summary>
Public Class uc_PurchaseHistory
    Private Sub txtb_itemnm_Enter(sender As Object, e As EventArgs) Handles txtb_itemnm.Enter
        ' The box that fired the event is passed on, so one shared helper serves all three filter
        ' boxes.
        Call frmMain.txt_select(sender)
    End Sub
    Private Sub txtb_suppliername_Enter(sender As Object, e As EventArgs) Handles txtb_suppliername.Enter
        Call frmMain.txt_select(sender)
    End Sub
    Private Sub txtinvoice_Enter(sender As Object, e As EventArgs) Handles txtinvoice.Enter
        Call frmMain.txt_select(sender)
    End Sub

    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        Call pur_his_print()
    End Sub

    Private Sub txtb_itemnm_TextChanged(sender As Object, e As EventArgs) Handles txtb_itemnm.TextChanged
        Call frmMain.charInName(sender)
    End Sub
    Private Sub txtb_suppliername_TextChanged(sender As Object, e As EventArgs) Handles txtb_suppliername.TextChanged
        Call frmMain.charInName(sender)
    End Sub
End Class
