Imports System.Windows.Forms

''' <summary>
''' Event wiring only: each handler passes its control to a shared routine on frmMain, so a change
''' to one of those routines changes every field listed below at once.
''' </summary>
Public Class Uc_Company_Master
    ''' <summary>
    ''' Runs when the panel loads and sets the one default the designer does not.
    ''' </summary>
    Private Sub Uc_Company_Master_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Index 0 is the first entry the designer puts in the state list, the padded select
        ' prompt, so the box opens on that prompt instead of a blank. A DropDownList box with
        ' index -1 shows nothing. The list must stay non-empty or this assignment throws. Country
        ' gets no default here.
        cmb_state.SelectedIndex = 0
    End Sub
#Region "navigating fields through letters and enter key"
    ''' <summary>
    ''' Every text field's KeyDown is handed over unchanged, with the field itself as sender so the
    ''' shared routine knows which control has focus. The handlers below repeat this for each field
    ''' named in their Handles clause.
    ''' </summary>
    Private Sub txtbCom_name_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbCom_name.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtbShortname_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbShortname.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbArea_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbArea.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtbStreet_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbStreet.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    
    Private Sub txtbPlace_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbPlace.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtbPin_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbPin.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbCountry_KeyDown(sender As Object, e As KeyEventArgs)
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbPhone_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbPhone.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtbWebsite_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbWebsite.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbMobile_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbMobile.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtbEmail_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbEmail.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    ''' <summary>
    ''' PAN and GSTIN boxes use upper-case CharacterCasing in the designer, so any letters this
    ''' routine lets through end up capitalised.
    ''' </summary>
    Private Sub txtbPan_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbPan.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbGST_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbGST.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
    Private Sub txtbC_name_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbC_name.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbDecimal_symbol_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbDecimal_symbol.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbC_symbol_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbC_symbol.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub


    ''' <summary>
    ''' Both branch boxes start hidden in the designer. They only receive keys once they are made
    ''' visible, but their handlers stay wired the whole time.
    ''' </summary>
    Private Sub txtbBraanchname_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbBraanchname.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbBranchaddr_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbBranchaddr.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub
#End Region
#Region "Dropping down the comboboxes on receiving focus automatically"
    ''' <summary>
    ''' Setting DroppedDown on GotFocus opens the list whenever focus arrives, whether by tab or by
    ''' click, so a keyboard user sees the choices without pressing a key.
    ''' </summary>
    Private Sub cmb_state_GotFocus(sender As Object, e As EventArgs) Handles cmb_state.GotFocus
        cmb_state.DroppedDown = True
    End Sub

    ''' <summary>
    ''' The designer's tab indexes run 13, 14, 15 for year-from, year-to and books-begin. Tabbing
    ''' through them therefore opens each list in that order.
    ''' </summary>
    Private Sub cmbBooks_begin_from_GotFocus(sender As Object, e As EventArgs) Handles cmbBooks_begin_from.GotFocus
        cmbBooks_begin_from.DroppedDown = True
    End Sub

    Private Sub cmbF_yr_from_GotFocus(sender As Object, e As EventArgs) Handles cmbF_yr_from.GotFocus
        cmbF_yr_from.DroppedDown = True
    End Sub

    Private Sub cmbF_yr_to_GotFocus(sender As Object, e As EventArgs) Handles cmbF_yr_to.GotFocus
        cmbF_yr_to.DroppedDown = True
    End Sub
    Private Sub cmbNO_of_decimals_GotFocus(sender As Object, e As EventArgs) Handles cmbNO_of_decimals.GotFocus
        cmbNO_of_decimals.DroppedDown = True
    End Sub
#End Region
#Region "selecting textboxes when receiving focus automatically"
    ''' <summary>
    ''' Enter is raised for keyboard and mouse focus alike. Each box passes itself to the shared
    ''' selection routine, so the same handling applies however the user arrives.
    ''' </summary>
    Private Sub txtbArea_Enter(sender As Object, e As EventArgs) Handles txtbArea.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbBraanchname_Enter(sender As Object, e As EventArgs) Handles txtbBraanchname.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbBranchaddr_Enter(sender As Object, e As EventArgs) Handles txtbBranchaddr.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbC_name_Enter(sender As Object, e As EventArgs) Handles txtbC_name.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbC_symbol_Enter(sender As Object, e As EventArgs) Handles txtbC_symbol.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbCom_name_Enter(sender As Object, e As EventArgs) Handles txtbCom_name.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbCountry_Enter(sender As Object, e As EventArgs)
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbDecimal_symbol_Enter(sender As Object, e As EventArgs) Handles txtbDecimal_symbol.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbEmail_Enter(sender As Object, e As EventArgs) Handles txtbEmail.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbGST_Enter(sender As Object, e As EventArgs) Handles txtbGST.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbMobile_Enter(sender As Object, e As EventArgs) Handles txtbMobile.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbPan_Enter(sender As Object, e As EventArgs) Handles txtbPan.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbPhone_Enter(sender As Object, e As EventArgs) Handles txtbPhone.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbPin_Enter(sender As Object, e As EventArgs) Handles txtbPin.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbPlace_Enter(sender As Object, e As EventArgs) Handles txtbPlace.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbShortname_Enter(sender As Object, e As EventArgs) Handles txtbShortname.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbStreet_Enter(sender As Object, e As EventArgs) Handles txtbStreet.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbWebsite_Enter(sender As Object, e As EventArgs) Handles txtbWebsite.Enter
        frmMain.txt_select(sender)
    End Sub
#End Region
#Region "Mainting 1 space when writing the name space is given once more application is supported "
    ''' <summary>
    ''' Only the four name-type fields (company, short, currency and branch name) go through the
    ''' name-character routine on every change. Address, contact, tax and symbol fields keep text as
    ''' typed. TextChanged also fires when code assigns Text, not only when the user types.
    ''' </summary>
    Private Sub txtbCom_name_TextChanged(sender As Object, e As EventArgs) Handles txtbCom_name.TextChanged
        frmMain.charInName(sender)
    End Sub

    Private Sub txtbShortname_TextChanged(sender As Object, e As EventArgs) Handles txtbShortname.TextChanged
        frmMain.charInName(sender)
    End Sub

    Private Sub txtbC_name_TextChanged(sender As Object, e As EventArgs) Handles txtbC_name.TextChanged
        frmMain.charInName(sender)
    End Sub

    Private Sub txtbBraanchname_TextChanged(sender As Object, e As EventArgs) Handles txtbBraanchname.TextChanged
        frmMain.charInName(sender)
    End Sub
#End Region
End Class
