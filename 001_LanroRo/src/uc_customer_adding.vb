Imports System.Data.OleDb

''' <summary>
''' Connects this customer screen's controls to shared outside helpers and keeps no state of its
''' own. Key presses in every text box go to frmMain.NavKeys. Entering a text box calls
''' frmMain.txt_select. The name, contact-person and address boxes send each text change to
''' frmMain.charInName. The state, group and search combo boxes open their lists as soon as they get
''' focus, and a search starts only from an Enter key in the search box.
''' </summary>
Public Class uc_customer_adding
    Private Sub uc_customer_adding_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Index 0 is the placeholder entry at the top of the designer's state list, so the form
        ' opens with no real state chosen. cmbgrp and cmb_search are not set here, so they start
        ' with no selection (index -1).
        cmb_state.SelectedIndex = 0
    End Sub

    Private Sub txtb_code_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_code.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_name_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_name.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_mobile_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_mobile.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_phone_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_phone.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub cmbgrp_GotFocus(sender As Object, e As EventArgs) Handles cmbgrp.GotFocus
        ' Runs on every focus, whether it comes from Tab or from code, so the group list opens
        ' each time the box is reached.
        cmbgrp.DroppedDown = True
    End Sub

    Private Sub txtb_gstinnum_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_gstinnum.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_pannum_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_pannum.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_aadharnum_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_aadharnum.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txt_con_per_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_con_per.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub cmb_state_GotFocus(sender As Object, e As EventArgs) Handles cmb_state.GotFocus
        cmb_state.DroppedDown = True
    End Sub

    Private Sub txtb_stcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_stcode.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_remarks_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_remarks.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub cmb_search_GotFocus(sender As Object, e As EventArgs) Handles cmb_search.GotFocus
        cmb_search.DroppedDown = True
    End Sub

    Private Sub txtsearch_KeyDown(sender As Object, e As KeyEventArgs) Handles txtsearch.KeyDown
        frmMain.NavKeys(sender, e)
        ' The Enter check comes after NavKeys, so the search box still gets the same key handling
        ' as the other fields. search_bar takes no arguments.
        If e.KeyCode = Keys.Enter Then
            module_cust.search_bar()

        End If
    End Sub

    Private Sub txt_con_per_Enter(sender As Object, e As EventArgs) Handles txt_con_per.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_aadharnum_Enter(sender As Object, e As EventArgs) Handles txtb_aadharnum.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_address_Enter(sender As Object, e As EventArgs) Handles txtb_address.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_code_Enter(sender As Object, e As EventArgs) Handles txtb_code.Enter
        ' The designer makes txtb_code read-only, but it still goes through txt_select when
        ' entered, like the editable fields.
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_gstinnum_Enter(sender As Object, e As EventArgs) Handles txtb_gstinnum.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_mobile_Enter(sender As Object, e As EventArgs) Handles txtb_mobile.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_name_Enter(sender As Object, e As EventArgs) Handles txtb_name.Enter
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

    Private Sub txtb_stcode_Enter(sender As Object, e As EventArgs) Handles txtb_stcode.Enter
        ' Nothing in this control fills txtb_stcode from the cmb_state choice, so the state code
        ' and the state are edited separately.
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtsearch_Enter(sender As Object, e As EventArgs) Handles txtsearch.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_address_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_address.KeyDown
        ' txtb_address is multiline, yet it shares NavKeys with the single-line boxes, so any key
        ' NavKeys acts on behaves the same here.
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_name_TextChanged(sender As Object, e As EventArgs) Handles txtb_name.TextChanged
        ' TextChanged fires for text set in code as well as for typing, so charInName also sees
        ' values the program puts into the box.
        frmMain.charInName(sender)
    End Sub

    Private Sub txt_con_per_TextChanged(sender As Object, e As EventArgs) Handles txt_con_per.TextChanged
        frmMain.charInName(sender)
    End Sub

    Private Sub txtb_address_TextChanged(sender As Object, e As EventArgs) Handles txtb_address.TextChanged
        frmMain.charInName(sender)
    End Sub
End Class
