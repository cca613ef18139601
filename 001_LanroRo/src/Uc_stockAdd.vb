''' <summary>
''' Connects the stock entry screen's text boxes and combo boxes to shared routines on frmMain, so
''' that key handling, text selection on entry and name-text checks work the same as on the
''' program's other screens. Every handler passes its sender through unchanged, so one frmMain
''' routine serves every box and this class keeps no state of its own. The three drop-down combos
''' run their fill routine each time they gain focus and then open their list.
''' </summary>
Public Class uc_stockAdd
    ''' <summary>
    ''' e is passed on as it arrived, so any change frmMain.NavKeys makes to it applies to this key
    ''' press; the same call is repeated for each entry box below.
    ''' </summary>
    Private Sub txtb_itemid_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_itemid.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtb_itemname_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_itemname.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    ''' <summary>
    ''' The designer makes txtsubunit ReadOnly, but it still gets the same key and entry handling as
    ''' the other boxes, so focus can move through it like any other field.
    ''' </summary>
    Private Sub txtsubunit_KeyDown(sender As Object, e As KeyEventArgs) Handles txtsubunit.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtsize_KeyDown(sender As Object, e As KeyEventArgs) Handles txtsize.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtb_qty_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_qty.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txthsn_KeyDown(sender As Object, e As KeyEventArgs) Handles txthsn.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtb_suppliername_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_suppliername.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtb_Purchase_price_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_Purchase_price.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txt_man_cost_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_man_cost.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txt_sale_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_sale.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txt_profit_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_profit.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub dgv_StockAdd_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub
    ''' <summary>
    ''' Enter fires whether focus arrives by mouse click or by keyboard, so frmMain.txt_select runs
    ''' on this box in both cases.
    ''' </summary>
    Private Sub txt_man_cost_Enter(sender As Object, e As EventArgs) Handles txt_man_cost.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txt_profit_Enter(sender As Object, e As EventArgs) Handles txt_profit.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txt_sale_Enter(sender As Object, e As EventArgs) Handles txt_sale.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtb_itemid_Enter(sender As Object, e As EventArgs) Handles txtb_itemid.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtb_itemname_Enter(sender As Object, e As EventArgs) Handles txtb_itemname.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtsubunit_Enter(sender As Object, e As EventArgs) Handles txtsubunit.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtsize_Enter(sender As Object, e As EventArgs) Handles txtsize.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txthsn_Enter(sender As Object, e As EventArgs) Handles txthsn.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtb_suppliername_Enter(sender As Object, e As EventArgs) Handles txtb_suppliername.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtb_qty_Enter(sender As Object, e As EventArgs) Handles txtb_qty.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtb_Purchase_price_Enter(sender As Object, e As EventArgs) Handles txtb_Purchase_price.Enter
        frmMain.txt_select(sender)
    End Sub
    ''' <summary>
    ''' The fill runs before DroppedDown is set, so the list opens showing whatever items
    ''' fillCategory leaves. GotFocus fires on every visit, so the fill repeats each time the box
    ''' gains focus, and the items set in the designer can be affected by it.
    ''' </summary>
    Private Sub cmb_category_GotFocus(sender As Object, e As EventArgs) Handles cmb_category.GotFocus
        Stock_add_Module.fillCategory()
        cmb_category.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Same order as the category box: fillGST runs first, then the list opens.
    ''' </summary>
    Private Sub cmbgst_GotFocus(sender As Object, e As EventArgs) Handles cmbgst.GotFocus
        Stock_add_Module.fillGST()
        cmbgst.DroppedDown = True
    End Sub
    Private Sub cmbunit_GotFocus(sender As Object, e As EventArgs) Handles cmbunit.GotFocus
        Stock_add_Module.fillUnit()
        cmbunit.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Every change, whether typed or pasted, goes straight to frmMain.charInName.
    ''' </summary>
    Private Sub txtb_itemname_TextChanged(sender As Object, e As EventArgs) Handles txtb_itemname.TextChanged
        frmMain.charInName(sender)
    End Sub
    Private Sub cmb_category_Click(sender As Object, e As EventArgs) Handles cmb_category.Click

    End Sub
    Private Sub cmbunit_Click(sender As Object, e As EventArgs) Handles cmbunit.Click

    End Sub
    Private Sub cmbgst_Click(sender As Object, e As EventArgs) Handles cmbgst.Click

    End Sub

    ''' <summary>
    ''' The search text goes through the same frmMain.charInName routine as the item name, so both
    ''' boxes get the same handling on each change.
    ''' </summary>
    Private Sub txtsearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsearch.TextChanged
        frmMain.charInName(sender)

    End Sub

    Private Sub txtsearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsearch.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtsearch_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsearch.Enter
        frmMain.txt_select(sender)
    End Sub
End Class
