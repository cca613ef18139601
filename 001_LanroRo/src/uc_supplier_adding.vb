''' <summary>
''' Holds the event handlers for the supplier screen, while the controls and their layout come from
''' the designer half of this partial class. Most handlers pass the event straight to shared helpers
''' on frmMain, reached through its default form instance, so every field behaves the same way.
''' </summary>
Public Class uc_supplier_adding
    Private Sub uc_supplier_adding_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Item 0 of cmb_state is the "---- Select----" placeholder. Because the list is
        ' DropDownList style, nothing would be shown until the user picks a state, so the screen
        ' opens on the placeholder instead.
        cmb_state.SelectedIndex = 0

    End Sub

    Private Sub btn_modify_Click(sender As Object, e As EventArgs) Handles btn_modify.Click

    End Sub

    Private Sub txt_con_per_Enter(sender As Object, e As EventArgs) Handles txt_con_per.Enter
        ' Every text box sends its Enter event to the same frmMain.txt_select helper, with the box
        ' itself as sender. A new text box needs the same wiring to behave like the rest.
        frmMain.txt_select(sender)
    End Sub
    Private Sub txt_con_per_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_con_per.KeyDown
        ' Each text box passes its KeyDown event, with its KeyEventArgs, to frmMain.NavKeys. This
        ' includes txtb_suppliercode, which the designer sets to read-only.
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_aadharnum_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_aadharnum.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_address_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_address.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_gstin_number_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_gstin_number.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_mobile_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_mobile.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_pannum_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_pannum.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_phone_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_phone.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_remarks_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_remarks.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_statecode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_statecode.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_suppliercode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_suppliercode.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_suppliername_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_suppliername.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtsearch_KeyDown(sender As Object, e As KeyEventArgs) Handles txtsearch.KeyDown
        frmMain.NavKeys(sender, e)
        ' NavKeys sees the key first, and search_bar runs only for Enter. Whatever NavKeys does
        ' with Enter, such as moving focus, has already happened by the time the search starts.
        If e.KeyCode = Keys.Enter Then
            Module_supplier_add.search_bar()
        End If
    End Sub

    Private Sub txtb_aadharnum_Enter(sender As Object, e As EventArgs) Handles txtb_aadharnum.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_address_Enter(sender As Object, e As EventArgs) Handles txtb_address.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_gstin_number_Enter(sender As Object, e As EventArgs) Handles txtb_gstin_number.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_mobile_Enter(sender As Object, e As EventArgs) Handles txtb_mobile.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_pannum_Enter(sender As Object, e As EventArgs) Handles txtb_pannum.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_phone_Enter(sender As Object, e As EventArgs) Handles txtb_phone.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_remarks_Enter(sender As Object, e As EventArgs) Handles txtb_remarks.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_statecode_Enter(sender As Object, e As EventArgs) Handles txtb_statecode.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_suppliercode_Enter(sender As Object, e As EventArgs) Handles txtb_suppliercode.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_suppliername_Enter(sender As Object, e As EventArgs) Handles txtb_suppliername.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtsearch_Enter(sender As Object, e As EventArgs) Handles txtsearch.Enter
        frmMain.txt_select(sender)
    End Sub
    
    Private Sub cmb_state_DropDown(sender As Object, e As EventArgs) Handles cmb_state.DropDown

    End Sub

    Private Sub cmb_state_GotFocus(sender As Object, e As EventArgs) Handles cmb_state.GotFocus
        ' Opening the list whenever the combo gains focus, whether by Tab or by click, lets the
        ' user pick a state from the keyboard without pressing another key.
        cmb_state.DroppedDown = True
    End Sub

    Private Sub cmb_search_GotFocus(sender As Object, e As EventArgs) Handles cmb_search.GotFocus
        ' Works the same way for the search-field combo, whose items run from "--select--" to
        ' "GSTIN No.".
        cmb_search.DroppedDown = True
       
    End Sub

    Private Sub txtb_suppliername_TextChanged(sender As Object, e As EventArgs) Handles txtb_suppliername.TextChanged
        ' frmMain.charInName runs on every text change, including changes made from code.
        frmMain.charInName(sender)
    End Sub

    Private Sub txtb_address_TextChanged(sender As Object, e As EventArgs) Handles txtb_address.TextChanged
        ' The address box goes through the same charInName check as the supplier name, so both
        ' fields follow one set of character rules.
        frmMain.charInName(sender)
    End Sub
   
End Class
