Imports System.Text.RegularExpressions
''' <summary>
''' Every routine here works directly on frmMain's controls and on its shared DataTables: dtunit
''' holds unit rows and dtitemdetail holds category and GST rows. Each row carries a cmpny_name, and
''' every lookup, duplicate check and list uses only rows whose cmpny_name equals
''' My.Settings.company_selected. The module-level str holds the unit name taken from the list
''' selection; display_unit, update_Unit and delUnit each set it again before using it.
''' </summary>
Module Module_Unitsettings
    ' Module to define the subunit details.
    Dim str As String
    'This procedure show Unit settings and hide the  usercontrol(Unit Add
    Sub unitsettLoad()
        ' Save is enabled again and the sub-unit panel is hidden, so the next time the add form
        ' opens it starts without a conversion section.
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.btnSave.Enabled = True
        frmMain.Uc_item_additional1.Uc_unitSettings1.Unitlist.Show()
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.Hide()
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.Panel2.Visible = False

    End Sub

    'Show the unit in the listbox of Unitsettings.
    Sub lstbitemshow()
        ' The list is rebuilt from scratch on each call, so it must be called after any add, edit
        ' or delete on dtunit to keep the list in step with the table.
        frmMain.Uc_item_additional1.Uc_unitSettings1.Unitlist.Items.Clear()
        For Each ROW1 As DataRow In frmMain.dtunit.Rows
            ' Only the selected company's rows are shown; a row of another company with the same
            ' unit name is ignored here.
            If ROW1.RowState <> DataRowState.Deleted AndAlso ROW1("cmpny_name") = My.Settings.company_selected Then
                ' The array always holds exactly one element, so the inner loop runs once per
                ' matching row and only serves to skip rows whose unit is empty.
                Dim values As String() = New String() {ROW1("unit").ToString}

                For Each value As String In values
                    If value <> "" Then
                        frmMain.Uc_item_additional1.Uc_unitSettings1.Unitlist.Items.Add(value)
                    Else

                    End If
                Next
            End If
        Next
    End Sub

    'Show the Unitsetting panel ,textboxes and the subunits details are hide.
    Sub addUnitShow()
        ' The entry fields and the quantity label left from a previous entry are cleared, and the
        ' form returns to its no-sub-unit layout so Save works from a clean state.
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblsubunitqty.Text = ""
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Text = ""
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Text = ""
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.btnSave.Enabled = True
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.Show()
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.Panel2.Visible = False
        ' Unchecking here keeps the checkbox in step with the hidden sub-unit controls below;
        ' hasSubUnit shows them again when it is checked.
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.chck_hassubunit.Checked = False
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.Laelsubunt.Visible = False
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Visible = False
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblunitqty.Visible = False
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lbl_unitname.Visible = False
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblequal.Visible = False
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblsubunitqty.Visible = False
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblsubunitname.Visible = False
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Focus()
    End Sub

    'Open the subunit panel and hide if not having subunit.
    Sub hasSubUnit()
        ' A sub-unit is defined relative to the unit name, so ticking the box with an empty name
        ' is refused and the tick is undone; with a name present, the branch below shows or hides
        ' the sub-unit controls to match the checkbox.
        If frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Text = "" And frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.chck_hassubunit.Checked = True Then
            MessageBox.Show("Enter the Unit name.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
            frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.chck_hassubunit.Checked = False
            frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Focus()
        Else

            If frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.chck_hassubunit.Checked = True Then

                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.Panel2.Visible = True
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblsubunitname.Visible = True
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Focus()
                ' The current unit name is copied into the conversion display, which is built from
                ' lbl_unitname, lblequal, lblsubunitqty and lblsubunitname. The sub-unit name
                ' label starts empty until txtbsubunittextchanged fills it.
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lbl_unitname.Text = frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Text
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblequal.Visible = True
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.Laelsubunt.Visible = True
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Visible = True
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblunitqty.Visible = True
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lbl_unitname.Visible = True
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblsubunitqty.Visible = True
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblsubunitname.Text = ""
            Else
                ' When the box is unticked, the conversion labels and the sub-unit box are hidden
                ' but their texts are kept; unitInfoSave decides from the checkbox, not from
                ' visibility, whether to store them.
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.Laelsubunt.Visible = False
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Visible = False
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblunitqty.Visible = False
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lbl_unitname.Visible = False
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblequal.Visible = False
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblsubunitqty.Visible = False
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblsubunitname.Visible = False

            End If

        End If
    End Sub

    Sub txtbsubunittextchanged()
        ' Keeps the sub-unit label in the conversion display equal to whatever is typed, and shows
        ' the labels again in case an earlier step hid them.
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblsubunitname.Visible = True
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lbl_unitname.Visible = True
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblsubunitqty.Visible = True
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblunitqty.Show()
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblequal.Show()
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblsubunitname.Text = frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Text
    End Sub

    ' Save the Unitsettings details .
    Sub unitInfoSave()
        ' A blank unit name is the only input refused here. Duplicates and invalid characters are
        ' handled by unit_exist and the regex routines, which clear the text box, so a rejected
        ' name also lands in the message branch below.
        If frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Text <> "" Then
            Try
                Dim dr = frmMain.dtunit.NewRow
                ' With the box ticked, the sub-unit name and the quantity label text are stored.
                ' Without it, the row gets an empty sub-unit and a value of "0"; display_unit
                ' tests for that empty sub-unit to recognise a unit that has none.
                If frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.chck_hassubunit.Checked = True Then
                    dr("subunit_value") = frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblsubunitqty.Text
                    dr("subunit") = frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Text
                Else
                    dr("subunit") = ""
                    dr("subunit_value") = "0"
                End If
                dr("unit") = frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Text
                ' Tagging the row with the selected company is what makes it appear in
                ' lstbitemshow and count in unit_exist for that company only.
                dr("cmpny_name") = My.Settings.company_selected
                frmMain.dtunit.Rows.Add(dr)
                ' Once the row is added, the form is cleared and returned to its no-sub-unit
                ' layout; back then hides the form and rebuilds the list, so the new unit appears
                ' there.
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Text = ""
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Text = ""
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Visible = True
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Visible = True
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Focus()
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.Laelsubunt.Visible = False
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Visible = False
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblunitqty.Visible = False
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lbl_unitname.Visible = False
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblequal.Visible = False
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblsubunitqty.Visible = False
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblsubunitname.Visible = False
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.chck_hassubunit.Checked = False
                back()
            Catch ex As Exception

            End Try
        ElseIf frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Text = "" Then
            ' Reached only with an empty unit name; the sub-unit panel and conversion labels are
            ' hidden so no sub-unit section stays on screen while the name is missing.
            MessageBox.Show("Enter the Unit name", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)

            frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Focus()
            frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.Laelsubunt.Visible = False
            frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Visible = False
            frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblunitqty.Visible = False
            frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lbl_unitname.Visible = False
            frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.Panel2.Visible = False
            frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblequal.Visible = False
            frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblsubunitqty.Visible = False
            frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblsubunitname.Visible = False
        End If
    End Sub
    'Check the Unit is already exist or not in same company.


    Sub unit_exist()
        Try
            Dim ex As Boolean = False

            ' The query is deferred and reads dtunit only when the loop enumerates it. Any failure
            ' while comparing a row ends the check inside the Try without showing a message.
            Dim list = (From txt As DataRow In frmMain.dtunit.Rows Where txt("cmpny_name") = My.Settings.company_selected)


            For Each row In list
                Dim str90 As String = row.Item("unit")
                Dim stx910 As String = frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Text
                ' Names are compared after ToUpper, so "Box" and "BOX" count as the same unit; the
                ' loop goes on after a hit, but the result is the same.
                If str90.ToUpper = stx910.ToUpper Then
                    ex = True

                End If

            Next

            If ex = True Then
                ' A duplicate is rejected by clearing the text box and no value is returned, so
                ' unitInfoSave sees only an empty name and refuses it as blank.
                MessageBox.Show("Unit already exists.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Text = ""
            End If
        Catch ex As Exception

        End Try
    End Sub

    'Check the SubUnit is already exist or not in same company.
    Sub subunit_exist()
        Try
            Dim ex As Boolean = False
            Dim list = (From txt As DataRow In frmMain.dtunit.Rows Where txt("cmpny_name") = My.Settings.company_selected)

            For Each row In list
                Dim str90 As String = row.Item("subunit")
                Dim stx910 As String = frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Text
                ' Rows without a sub-unit are skipped, so an empty entry never matches them. For
                ' example, with an existing unit Box whose sub-unit is "Piece", a typed "piece"
                ' compares equal after ToUpper and is cleared.
                If str90 = "" Then
                Else
                    If str90.ToUpper = stx910.ToUpper Then
                        ex = True

                    End If
                End If
            Next

            If ex = True Then
                MessageBox.Show("SubUnit already exists.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Text = ""
            End If
        Catch ex As Exception
        End Try
    End Sub

    'Avoid users from entering other than Characters in Unitname
    Sub regexUnitName()
        Try
            ' The negated class lets through only letters and whitespace. Any other character
            ' makes IsMatch true; for example, "Kg1" matches and the name is rejected.
            If Regex.IsMatch(frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Text, "[^A-Za-z\s]") = True Then
                MessageBox.Show("Enter only Character in Unit name", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' The last character is removed first, but the next line empties the box, so any
                ' rejected name ends up blank and must be typed again.
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Text = frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Text.Remove(frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Text.Length - 1)
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbuname.Text = ""
            End If
        Catch ex As Exception

        End Try
    End Sub

    'Avoid users from entering other than Characters in SubUnit name.
    Sub regexSubunitName()
        Try
            ' The same character rule applies as for the unit name; only a name that passes is
            ' copied to the sub-unit label of the conversion display.
            If Regex.IsMatch(frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Text, "[^A-Za-z\s]") = True Then
                MessageBox.Show("Enter only Character in Subunit name", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' As with the unit name, the box ends up empty after a rejected character, and the
                ' label keeps its previous text.
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Text = frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Text.Remove(frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Text.Length - 1)
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Text = ""
            Else
                frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.lblsubunitname.Text = frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.txtbsubuname.Text
            End If
        Catch ex As Exception

        End Try
    End Sub

    'Delete the unit in Unitsetting. 
    Sub delUnit()
        Try
            ' Deleting works on the list selection, so the add form is hidden first and the list
            ' stays the visible context.
            frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.Hide()

            ' A SelectedIndex of -1 means nothing is selected, which includes the case of an empty
            ' list.
            If frmMain.Uc_item_additional1.Uc_unitSettings1.Unitlist.SelectedIndex = -1 Then
                MessageBox.Show("No data found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Else
                If MessageBox.Show("Do you want to delete the Unit?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    str = frmMain.Uc_item_additional1.Uc_unitSettings1.Unitlist.SelectedItem
                    ' Single quotes in the names are doubled so the filter expression stays valid;
                    ' for example, a unit named Men's becomes 'Men''s'. The filter matches on both
                    ' unit and company, since the same unit name may exist for several companies.
                    Dim dts As DataRow() = frmMain.dtunit.Select("unit='" & Replace(str, "'", "''") & "'and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                    Dim count As Integer
                    count = dts.Count()
                    If count > 0 Then
                        ' Only the first matching row is deleted. Afterwards the edit panel is
                        ' cleared and hidden and the list is rebuilt, so no stale selection
                        ' remains.
                        dts(0).Delete()
                        resetUnit()
                        frmMain.Uc_item_additional1.pnl_upd.Hide()
                        frmMain.Uc_item_additional1.Uc_unitSettings1.Show()
                        lstbitemshow()
                    End If
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    'Update unit in unitsetting.
    Sub update_Unit()
        Try
            ' Changes come from the edit panel on Uc_item_additional1 that display_unit filled,
            ' not from the add form. The row is found again from the selected list item and the
            ' company, with quotes doubled as in delUnit.
            frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.Hide()
            If frmMain.Uc_item_additional1.Uc_unitSettings1.Unitlist.SelectedIndex = -1 Then
                MessageBox.Show("No data found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                str = frmMain.Uc_item_additional1.Uc_unitSettings1.Unitlist.SelectedItem
                Dim dts As DataRow() = frmMain.dtunit.Select("unit='" & Replace(str, "'", "''") & "'and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                Dim count As Integer
                count = dts.Count()
                If count > 0 Then
                    ' Only the sub-unit name and quantity are written, and only when the box is
                    ' ticked; with it unticked the row keeps its values. The unit name itself is
                    ' never changed here, since display_unit disables its text box.
                    If frmMain.Uc_item_additional1.chck_hassubunit.Checked = True Then
                        dts(0).Item("subunit") = frmMain.Uc_item_additional1.txtbsubuname.Text
                        dts(0).Item("subunit_value") = frmMain.Uc_item_additional1.lblsubunitqty.Text
                    End If
                    MessageBox.Show("Updated Successfully.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' The edit fields are cleared and pnl_upd is hidden before the unit settings
                    ' are shown again, which returns to the list view; lstbitemshow then rebuilds
                    ' the list.
                    resetUnit()

                    frmMain.Uc_item_additional1.pnl_upd.Hide()
                    frmMain.Uc_item_additional1.Uc_unitSettings1.Show()
                    lstbitemshow()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    'Avoid users from entering characters inplace of numbers in Uc_extra GST.
    Sub regexForItmgst()
        ' Any character other than 0-9 triggers the warning, a decimal point included, so the GST
        ' rate can only be a whole number such as 18.
        If Regex.IsMatch(frmMain.Uc_item_additional1.txt_gst.Text, "[^0-9]") = True Then
            MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Only the final character is removed, so "18a" becomes "18"; IsMatch needs at least
            ' one character, so Remove always has one to drop.
            frmMain.Uc_item_additional1.txt_gst.Text = frmMain.Uc_item_additional1.txt_gst.Text.Remove(frmMain.Uc_item_additional1.txt_gst.Text.Length - 1)
        End If
    End Sub

    'Avoid users from entering Special characters in category.
    Sub regexForItmcategory()
        ' Letters and digits pass; a space or hyphen, for example, triggers the warning and drops
        ' the last character.
        If Regex.IsMatch(frmMain.Uc_item_additional1.txt_category.Text, "[^A-Za-z0-9]") = True Then
            MessageBox.Show("Enter a valid category.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_item_additional1.txt_category.Text = frmMain.Uc_item_additional1.txt_category.Text.Remove(frmMain.Uc_item_additional1.txt_category.Text.Length - 1)
        End If
    End Sub

    ' Add the category to list.
    Sub rdcat()
        Try
            ' rdcat and rdgst both fill the same list, lstbitem, and each clears it first, so
            ' whichever runs last decides what is shown.
            frmMain.Uc_item_additional1.lstbitem.Items.Clear()
            Dim list2 = (From txt As DataRow In frmMain.dtitemdetail.Rows Where txt("cmpny_name") = My.Settings.company_selected)

            ' Distinct means a category shared by several rows, such as Food with GST 5 and Food
            ' with GST 12, is listed once; empty categories are skipped below.
            Dim values As IEnumerable(Of Object) = list2.Select(Function(txt) txt("category")).Distinct()


            For Each value As Object In values

                If value.ToString = "" Then
                Else
                    frmMain.Uc_item_additional1.lstbitem.Items.Add(value.ToString)
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

    'Add the Gst to list.
    Sub rdgst()
        Try
            frmMain.Uc_item_additional1.lstbitem.Items.Clear()

            ' Works as rdcat does but on the gst column, so two categories with rate 12 give a
            ' single 12 in the list; rows saved with an empty GST are skipped.
            Dim list2 = (From txt As DataRow In frmMain.dtitemdetail.Rows Where txt("cmpny_name") = My.Settings.company_selected)

            Dim values As IEnumerable(Of Object) = list2.Select(Function(txt) txt("gst")).Distinct()

            For Each value As Object In values
                If value.ToString = "" Then
                Else
                    frmMain.Uc_item_additional1.lstbitem.Items.Add(value.ToString)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    'Display the unit details in the usercontrol.
    Sub display_unit()
        ' Loads the selected unit into the edit panel pnl_upd for update_Unit; the unit name box
        ' is disabled so only the sub-unit part can be edited.
        If frmMain.Uc_item_additional1.Uc_unitSettings1.Unitlist.SelectedIndex = -1 Then
            MessageBox.Show("No data found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            frmMain.Uc_item_additional1.txtbuname.Enabled = False
            ' resetUnit runs before the lookup so that a unit without a sub-unit does not show the
            ' sub-unit values of the unit displayed before it; the unchecked box it leaves is kept
            ' for such units.
            resetUnit()
            str = frmMain.Uc_item_additional1.Uc_unitSettings1.Unitlist.SelectedItem
            Dim dts As DataRow() = frmMain.dtunit.Select("unit='" & Replace(str, "'", "''") & "'and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
            Dim count As Integer
            count = dts.Count()
            If count > 0 Then
                frmMain.Uc_item_additional1.Uc_unitSettings1.Hide()
                frmMain.Uc_item_additional1.lbl_unitname.Text = str

                frmMain.Uc_item_additional1.txtbuname.Text = str
                ' An empty subunit marks a unit with none, as unitInfoSave stores it; otherwise
                ' the box is ticked and the name, quantity and conversion labels are filled from
                ' the row.
                If "" = dts(0)("subunit") Then
                Else
                    frmMain.Uc_item_additional1.chck_hassubunit.Checked = True
                    frmMain.Uc_item_additional1.txtbsubuname.Text = dts(0)("subunit")
                    frmMain.Uc_item_additional1.lbl_unitname.Text = str
                    frmMain.Uc_item_additional1.lblsubunitqty.Text = dts(0)("subunit_value")
                    frmMain.Uc_item_additional1.lblsubunitname.Text = dts(0)("subunit")

                End If

                frmMain.Uc_item_additional1.pnl_upd.Show()
            End If
        End If
    End Sub

    'Reset the unit after the edit or update.
    Sub resetUnit()
        ' Clears only the sub-unit part of the edit panel; txtbuname and its Enabled state are
        ' left as they are.
        frmMain.Uc_item_additional1.chck_hassubunit.Checked = False
        frmMain.Uc_item_additional1.txtbsubuname.Text = ""
        frmMain.Uc_item_additional1.lbl_unitname.Text = ""

        frmMain.Uc_item_additional1.lblsubunitqty.Text = ""
        frmMain.Uc_item_additional1.lblsubunitname.Text = ""
    End Sub

    Sub chckbtncancel()
        ' Hides the add form without clearing it; addUnitShow clears the fields when the form is
        ' opened again.
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.Hide()
    End Sub

    Sub back()
        ' Hides the add form and rebuilds the unit list; unitInfoSave calls this after adding a
        ' row.
        frmMain.Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.Hide()
        lstbitemshow()
    End Sub
    'Add the item category and GST details.
    Sub add_item_detail()
        ' Either field alone is enough to add a row, so a row may have a category with no GST or a
        ' GST with no category; rdcat and rdgst skip the empty side when listing.
        If frmMain.Uc_item_additional1.txt_category.Text <> "" Or frmMain.Uc_item_additional1.txt_gst.Text <> "" Then
            Try
                Dim dritem = frmMain.dtitemdetail.NewRow
                dritem("category") = frmMain.Uc_item_additional1.txt_category.Text
                dritem("gst") = frmMain.Uc_item_additional1.txt_gst.Text
                dritem("cmpny_name") = My.Settings.company_selected
                If frmMain.Uc_item_additional1.txt_gst.Text = "" Then
                    frmMain.Uc_item_additional1.txt_gst.Text = "0"
                End If
                frmMain.dtitemdetail.Rows.Add(dritem)


                ' After the row is added, both boxes are cleared for the next entry before the
                ' list is refreshed.
                frmMain.Uc_item_additional1.txt_category.Text = ""
                frmMain.Uc_item_additional1.txt_gst.Text = ""

                Call rdcat()
                Call rdgst()
                ' rdcat and rdgst above each replace the list contents; this final step makes the
                ' list match the checked radio button, and with neither checked the list is left
                ' empty.
                If frmMain.Uc_item_additional1.rdbcategory.Checked = True Then
                    Call rdcat()
                ElseIf frmMain.Uc_item_additional1.rdbgst.Checked = True Then
                    Call rdgst()
                Else
                    frmMain.Uc_item_additional1.lstbitem.Items.Clear()
                End If

            Catch ex As Exception

            End Try
        Else
            ' Shown only when both category and GST are blank; in that case no row is added.
            MessageBox.Show("Enter blank fields.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
End Module
