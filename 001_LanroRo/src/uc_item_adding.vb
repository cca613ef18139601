''' <summary>
''' Event handlers of the item screen, wired like the customer and supplier screens: key presses in
''' every text box go to frmMain.NavKeys and entering a box calls frmMain.txt_select. Saving,
''' searching, the checks on HSN code and price and the grid edits are attached by frmMain_Load to
''' module_item.
''' </summary>
Public Class uc_item_adding

    Private Sub txtb_itemcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_itemcode.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_itemname_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_itemname.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtsize_KeyDown(sender As Object, e As KeyEventArgs) Handles txtsize.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_hsncode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_hsncode.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_price_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_price.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtsearch_KeyDown(sender As Object, e As KeyEventArgs) Handles txtsearch.KeyDown
        ' No Enter check here: frmMain_Load already runs search_bar on every text change.
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_itemcode_Enter(sender As Object, e As EventArgs) Handles txtb_itemcode.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_itemname_Enter(sender As Object, e As EventArgs) Handles txtb_itemname.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtsize_Enter(sender As Object, e As EventArgs) Handles txtsize.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_hsncode_Enter(sender As Object, e As EventArgs) Handles txtb_hsncode.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_price_Enter(sender As Object, e As EventArgs) Handles txtb_price.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtsearch_Enter(sender As Object, e As EventArgs) Handles txtsearch.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_itemname_TextChanged(sender As Object, e As EventArgs) Handles txtb_itemname.TextChanged
        ' The name box goes through the same charInName check as the customer and supplier names.
        frmMain.charInName(sender)
    End Sub
End Class
