Public Class uc_expenses

    ''' <summary>
    ''' Opens the drop-down list as soon as the combo box gets focus, so the Home/Away choices show
    ''' without a click.
    ''' </summary>
    Private Sub cmb_billto_GotFocus(ByVal sender As Object, ByVal e As EventArgs)
        cmb_billto.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Same behaviour for the pay mode list, so Cash, Credit or RTGS can be picked right after
    ''' tabbing in.
    ''' </summary>
    Private Sub cmbpay_GotFocus(ByVal sender As Object, ByVal e As EventArgs)
        cmbpay.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Passes the key press on to the shared frmMain.NavKeys handler, as the other entry boxes
    ''' below also do.
    ''' </summary>
    Private Sub txt_invoice_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtamount_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtcredit_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtpaid_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtparticular_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtsup_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtsearch_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtsearch.KeyDown
        ' Enter runs the grid search first; the same key is then still handed to NavKeys, so both
        ' happen on one press.
        If (e.KeyCode = Keys.Enter) Then
            module_expenses.search_bar()
        End If
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtgst_BackColorChanged(sender As Object, e As EventArgs) Handles txtgst.BackColorChanged

    End Sub

    Private Sub txtgst_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtgst.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    ''' <summary>
    ''' Each edit of the supplier name is passed to frmMain.charInName with the text box itself as
    ''' the argument.
    ''' </summary>
    Private Sub txtsup_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtsup.TextChanged
        frmMain.charInName(sender)
    End Sub

    Private Sub txtparticular_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtparticular.TextChanged
        frmMain.charInName(sender)
    End Sub

End Class
