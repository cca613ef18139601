Imports System.Text.RegularExpressions
Module Module_supplier_add
    ''' <summary>
    ''' Set only by regexGSTIN and read by addSupplier as the GSTIN format gate. It starts False, so
    ''' a supplier cannot be added until regexGSTIN has run on matching text. ClearData does not
    ''' reset it, so the value from the previous supplier's GSTIN carries over until regexGSTIN runs
    ''' again.
    ''' </summary>
    Dim flaggst As Boolean

    ''' <summary>
    ''' Set only by mobLengthCheck and read by addSupplier as the mobile length gate. Like flaggst,
    ''' it keeps its last value across adds and ClearData calls.
    ''' </summary>
    Dim isMobVerified As Boolean

    ''' <summary>
    ''' Clears all seven error providers on the supplier control. addSupplier calls this before each
    ''' SetError, so at most one field shows an error icon at a time.
    ''' </summary>
    Public Sub ErrorProvClear()
        frmMain.Uc_supplier_adding1.ErrorProvider1.Clear()
        frmMain.Uc_supplier_adding1.ErrorProvider2.Clear()
        frmMain.Uc_supplier_adding1.ErrorProvider3.Clear()
        frmMain.Uc_supplier_adding1.ErrorProvider4.Clear()
        frmMain.Uc_supplier_adding1.ErrorProvider5.Clear()
        frmMain.Uc_supplier_adding1.ErrorProvider6.Clear()
        frmMain.Uc_supplier_adding1.ErrorProvider7.Clear()
    End Sub

    ''' <summary>
    ''' Validates the form in a fixed order and stops at the first failure: code, name, address,
    ''' mobile, state, GSTIN presence, GSTIN format flag, mobile length flag, then brackets in name
    ''' and address. Phone, remarks, PAN, Aadhar and contact person are optional. When every check
    ''' passes, one row is appended to frmMain.dtsup for the selected company and the form is reset.
    ''' </summary>
    Public Sub addSupplier()
        If frmMain.Uc_supplier_adding1.txtb_suppliercode.Text = "" Then
            ErrorProvClear()
            frmMain.Uc_supplier_adding1.ErrorProvider2.SetError(frmMain.Uc_supplier_adding1.txtb_suppliercode, "Enter Supplier Code.")
            frmMain.Uc_supplier_adding1.txtb_suppliercode.Focus()

        ElseIf frmMain.Uc_supplier_adding1.txtb_suppliername.Text = "" Then
            ErrorProvClear()
            frmMain.Uc_supplier_adding1.ErrorProvider3.SetError(frmMain.Uc_supplier_adding1.txtb_suppliername, "Enter Supplier Name.")
            frmMain.Uc_supplier_adding1.txtb_suppliername.Focus()

        ElseIf frmMain.Uc_supplier_adding1.txtb_address.Text = "" Then
            ErrorProvClear()
            frmMain.Uc_supplier_adding1.ErrorProvider4.SetError(frmMain.Uc_supplier_adding1.txtb_address, "Enter address.")
            frmMain.Uc_supplier_adding1.txtb_address.Focus()

        ElseIf frmMain.Uc_supplier_adding1.txtb_mobile.Text = "" Then
            ErrorProvClear()
            frmMain.Uc_supplier_adding1.ErrorProvider5.SetError(frmMain.Uc_supplier_adding1.txtb_mobile, "Enter mobile.")
            frmMain.Uc_supplier_adding1.txtb_mobile.Focus()

        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedIndex = 0 Then
            ErrorProvClear()
            frmMain.Uc_supplier_adding1.ErrorProvider6.SetError(frmMain.Uc_supplier_adding1.cmb_state, "Select State.")
            frmMain.Uc_supplier_adding1.cmb_state.Focus()

        ElseIf frmMain.Uc_supplier_adding1.txtb_gstin_number.Text = "" Then
            ErrorProvClear()
            frmMain.Uc_supplier_adding1.ErrorProvider7.SetError(frmMain.Uc_supplier_adding1.txtb_gstin_number, "Enter GSTIN Number.")
            frmMain.Uc_supplier_adding1.txtb_gstin_number.Focus()

        ElseIf flaggst = False Then
            MessageBox.Show("Enter a valid gstin no..", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            frmMain.Uc_supplier_adding1.txtb_gstin_number.Focus()
            Exit Sub
        ElseIf isMobVerified = False Then
            MessageBox.Show("Enter a valid mobile no..", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            frmMain.Uc_supplier_adding1.txtb_mobile.Focus()
            Exit Sub
        Else
            ' The name is already known to be non-empty here. A '(' or ')' in the name or the
            ' address blocks the add, and focus moves back to the offending box.
            If frmMain.Uc_supplier_adding1.txtb_suppliername.Text <> "" Then
                If frmMain.Uc_supplier_adding1.txtb_suppliername.Text.Contains("(") = True Or frmMain.Uc_supplier_adding1.txtb_suppliername.Text.Contains(")") = True Then
                    MessageBox.Show("Do not use '(' and ')' symbols.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    frmMain.Uc_supplier_adding1.txtb_suppliername.Focus()
                    Exit Sub
                End If
            End If


            If frmMain.Uc_supplier_adding1.txtb_address.Text <> "" Then
                If frmMain.Uc_supplier_adding1.txtb_address.Text.Contains("(") = True Or frmMain.Uc_supplier_adding1.txtb_address.Text.Contains(")") = True Then
                    MessageBox.Show("Do not use '(' and ')' symbols.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    frmMain.Uc_supplier_adding1.txtb_address.Focus()
                    Exit Sub
                End If
            End If
            ' The new row goes into the shared in-memory table frmMain.dtsup, which every lookup
            ' in this module reads. Nothing here writes it to storage.
            Dim dt As DataRow = frmMain.dtsup.NewRow()
            dt("sup_code") = frmMain.Uc_supplier_adding1.txtb_suppliercode.Text
            ' Only the name is trimmed; code, address, mobile and the other fields are stored
            ' exactly as typed.
            dt("sup_name") = Trim(frmMain.Uc_supplier_adding1.txtb_suppliername.Text)
            dt("addr") = frmMain.Uc_supplier_adding1.txtb_address.Text
            dt("mob") = frmMain.Uc_supplier_adding1.txtb_mobile.Text
            dt("phn") = frmMain.Uc_supplier_adding1.txtb_phone.Text
            dt("gstin") = frmMain.Uc_supplier_adding1.txtb_gstin_number.Text

            dt("state") = frmMain.Uc_supplier_adding1.cmb_state.SelectedItem
            dt("state_code") = frmMain.Uc_supplier_adding1.txtb_statecode.Text
            dt("remarks") = frmMain.Uc_supplier_adding1.txtb_remarks.Text

            dt("pan") = frmMain.Uc_supplier_adding1.txtb_pannum.Text
            dt("aadhar") = frmMain.Uc_supplier_adding1.txtb_aadharnum.Text
            dt("cont_person") = frmMain.Uc_supplier_adding1.txt_con_per.Text

            ' Tags the row with the selected company. Every Select, loop and query in this module
            ' filters on this column, so one table holds the suppliers of all companies side by
            ' side.
            dt("cmpny_name") = My.Settings.company_selected
            frmMain.dtsup.Rows.Add(dt)
            MessageBox.Show("Successfully supplier Added", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' ClearData both empties the inputs and refreshes the grid, the next default code and
            ' the name autocomplete, so the new supplier shows up at once.
            ClearData()
        End If
    End Sub


    ''' <summary>
    ''' Counts characters only, not digits, so exactly 10 characters passes and "98765" (5) fails.
    ''' Digit-only input is left to regexMobile, which also caps the box at 10.
    ''' </summary>
    Public Sub mobLengthCheck()

        If frmMain.Uc_supplier_adding1.txtb_mobile.TextLength <> 10 Then
            isMobVerified = False
        Else
            isMobVerified = True
        End If
    End Sub


    ''' <summary>
    ''' Looks for another row with the same code in the selected company, so the same code may exist
    ''' under a different company. Any exception is swallowed and the typed code is left as it is.
    ''' </summary>
    Public Sub CheckSupCodeExist()
        Try
            ' Single quotes are doubled so the values stay inside the DataTable.Select string
            ' literals; a code such as O'K becomes O''K in the filter.
            Dim rowExist As DataRow() = frmMain.dtsup.Select("sup_code= '" & frmMain.Uc_supplier_adding1.txtb_suppliercode.Text.Replace("'", "''") & "' and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
            If rowExist.Count > 0 Then
                MessageBox.Show("Supplier code already exist.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' On a duplicate the code box is emptied and focused, so addSupplier will then
                ' stop at its first check until a new code is entered.
                frmMain.Uc_supplier_adding1.txtb_suppliercode.Text = ""
                frmMain.Uc_supplier_adding1.txtb_suppliercode.Select()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Proposes the next code for the selected company from the last of its rows in table order. If
    ''' no such row exists it proposes SUP1.
    ''' </summary>
    Public Sub defaultSupCode()
        Try
            Dim rowCount As DataRow() = frmMain.dtsup.Select("cmpny_name = '" & My.Settings.company_selected.Replace("'", "''") & "'")

            ' An empty result means the company has no suppliers yet, so numbering starts at 1.
            If rowCount.Length = 0 Then
                frmMain.Uc_supplier_adding1.txtb_suppliercode.Text = "SUP" & 1
                Exit Sub
            Else
                ' The stored code is uppercased, "SUP" is removed and the rest is converted
                ' implicitly to Integer; for example "sup7" becomes "SUP7", then "7", then 8,
                ' giving "SUP8". If the remainder is not a number the conversion throws, the Catch
                ' swallows it and the code box keeps its previous text.
                Dim LastID As Integer = rowCount(rowCount.Length - 1)("sup_code").ToString.ToUpper.Replace("SUP", "")
                LastID += 1
                frmMain.Uc_supplier_adding1.txtb_suppliercode.Text = "SUP" & LastID
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch with the selected company's suppliers in table order. Each
    ''' row holds code, name, GSTIN, mobile, address and state, all as strings.
    ''' </summary>
    Public Sub fillSupIngrid()
        Try
            frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows.Clear()
            For Each dr As DataRow In frmMain.dtsup.Rows
                ' A late-bound Object-to-String comparison; this filter runs on every row of the
                ' shared table.
                If dr("cmpny_name") = My.Settings.company_selected Then
                    Dim dr2 As String() = {dr("sup_code").ToString, dr("sup_name").ToString, dr("gstin").ToString, dr("mob").ToString, dr("addr").ToString, dr("state").ToString}
                    frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows.Add(dr2)
                End If
            Next
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Copies the edited name, address and mobile from each selected grid row back into the
    ''' matching table row. The row is found by the code in cell 0 and the selected company. Code,
    ''' GSTIN and state are not written back.
    ''' </summary>
    Public Sub modifySup()
        Try
            Dim flag As Boolean = False
            For Each row As DataGridViewRow In frmMain.Uc_supplier_adding1.dgv_supplier_name.SelectedRows
                ' Cell 0 must hold the supplier code, as fillSupIngrid and search_bar both place
                ' it first.
                Dim code As String = frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows(row.Index).Cells(0).Value
                Dim rowExist As DataRow() = frmMain.dtsup.Select("sup_code ='" & code.Replace("'", "''") & "' and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                If rowExist.Count > 0 Then
                    ' The name is written before address and mobile are checked. If either of
                    ' those is empty, the name change is kept while the rejected cell is restored
                    ' from the table and the loop stops.
                    rowExist(0).Item("sup_name") = frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows(row.Index).Cells("sup_name").Value

                    ' An empty address or mobile cell is refused; the cell gets back the table's
                    ' value, so the grid and the table agree again.
                    If frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows(row.Index).Cells("addr").Value = "" Then
                        MessageBox.Show("Enter Address.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows(row.Index).Cells("addr").Value = rowExist(0).Item("addr")
                        Exit Sub
                    End If
                    rowExist(0).Item("addr") = frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows(row.Index).Cells("addr").Value
                    If frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows(row.Index).Cells("mob").Value = "" Then
                        MessageBox.Show("Enter mobile no.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows(row.Index).Cells("mob").Value = rowExist(0).Item("mob")
                        Exit Sub
                    End If
                    rowExist(0).Item("mob") = frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows(row.Index).Cells("mob").Value
                    ' The confirmation appears once for each selected row that is updated.
                    MessageBox.Show("Updated Successfully.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    flag = True
                Else
                    ' flag follows the last selected row processed, so a final row whose code is
                    ' not found triggers the warning below even if earlier rows were updated.
                    flag = False
                End If
            Next
            ' This also covers the case of no selected rows, where the loop body never runs and
            ' flag stays False.
            If flag = False Then
                MessageBox.Show("Select Supplier to update.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Gives the search box name suggestions for the selected company. Each FillSearchResult_* call
    ''' replaces the whole custom source, so suggestions come from one field at a time.
    ''' </summary>
    Public Sub FillSearchResult_Supname()
        Dim col As New AutoCompleteStringCollection()
        Try

            For Each row As DataRow In frmMain.dtsup.Rows
                If row("cmpny_name") = My.Settings.company_selected Then
                    col.Add(row("sup_name"))
                End If
            Next
            ' Suggest mode shows a drop-down list without completing the typed text inline.
            frmMain.Uc_supplier_adding1.txtsearch.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_supplier_adding1.txtsearch.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_supplier_adding1.txtsearch.AutoCompleteCustomSource = col
        Catch ex As Exception

        End Try
    End Sub

    Public Sub FillSearchResult_addr()
        Dim col As New AutoCompleteStringCollection()
        Try
            For Each row As DataRow In frmMain.dtsup.Rows
                If row("cmpny_name") = My.Settings.company_selected Then
                    col.Add(row("addr"))
                End If
            Next
            frmMain.Uc_supplier_adding1.txtsearch.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_supplier_adding1.txtsearch.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_supplier_adding1.txtsearch.AutoCompleteCustomSource = col
        Catch ex As Exception

        End Try
    End Sub

    Public Sub FillSearchResult_gst()
        Dim col As New AutoCompleteStringCollection()
        Try
            For Each row As DataRow In frmMain.dtsup.Rows
                If row("cmpny_name") = My.Settings.company_selected Then
                    col.Add(row("gstin"))
                End If
            Next
            frmMain.Uc_supplier_adding1.txtsearch.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_supplier_adding1.txtsearch.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_supplier_adding1.txtsearch.AutoCompleteCustomSource = col
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same as the name version but for mobile numbers. Entries holding the literal "N.A" are left
    ''' out of the suggestions.
    ''' </summary>
    Public Sub FillSearchResult_mob()
        Dim col As New AutoCompleteStringCollection()
        Try
            For Each row As DataRow In frmMain.dtsup.Rows
                If row("cmpny_name") = My.Settings.company_selected Then
                    ' Only the exact text "N.A" is skipped; any other non-number value is still
                    ' offered.
                    If row("mob") = "N.A" Then
                        Continue For
                    Else
                        col.Add(row("mob"))
                    End If
                End If

            Next
            frmMain.Uc_supplier_adding1.txtsearch.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_supplier_adding1.txtsearch.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_supplier_adding1.txtsearch.AutoCompleteCustomSource = col
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Filters the selected company's suppliers on the field chosen in cmb_search and shows the
    ''' hits in the grid. The match is on the whole value, so "Ram" does not find "Ram Traders". An
    ''' empty search box only shows a warning.
    ''' </summary>
    Public Sub search_bar()

        If frmMain.Uc_supplier_adding1.txtsearch.Text = "" Then
            MessageBox.Show("Enter what you want to search.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_supplier_adding1.txtsearch.Focus()
        ElseIf frmMain.Uc_supplier_adding1.cmb_search.SelectedItem = "Name" And frmMain.Uc_supplier_adding1.txtsearch.Text <> "" Then
            ' The query is deferred and runs in the loop below, after the grid has been cleared.
            Dim search = From txt As DataRow In frmMain.dtsup.Rows Where txt("cmpny_name") = My.Settings.company_selected And txt("sup_name") = frmMain.Uc_supplier_adding1.txtsearch.Text
            frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows.Clear()
            ' No matches leave the grid empty; an unrecognised cmb_search item falls through every
            ' branch and leaves the grid unchanged.
            For Each dr As DataRow In search
                Dim dr2 As String() = {dr("sup_code"), dr("sup_name"), dr("gstin"), dr("mob"), dr("addr"), dr("state")}
                frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows.Add(dr2)
            Next
            Exit Sub

        ElseIf frmMain.Uc_supplier_adding1.cmb_search.SelectedItem = "Address" And frmMain.Uc_supplier_adding1.txtsearch.Text <> "" Then
            Dim search = From txt As DataRow In frmMain.dtsup.Rows Where txt("cmpny_name") = My.Settings.company_selected And txt("addr") = frmMain.Uc_supplier_adding1.txtsearch.Text
            frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows.Clear()
            For Each dr As DataRow In search
                Dim dr2 As String() = {dr("sup_code"), dr("sup_name"), dr("gstin"), dr("mob"), dr("addr"), dr("state")}
                frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows.Add(dr2)
            Next
            Exit Sub

        ElseIf frmMain.Uc_supplier_adding1.cmb_search.SelectedItem = "Mobile No." And frmMain.Uc_supplier_adding1.txtsearch.Text <> "" Then
            Dim search = From txt As DataRow In frmMain.dtsup.Rows Where txt("cmpny_name") = My.Settings.company_selected And txt("mob") = frmMain.Uc_supplier_adding1.txtsearch.Text
            frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows.Clear()
            For Each dr As DataRow In search
                Dim dr2 As String() = {dr("sup_code"), dr("sup_name"), dr("gstin"), dr("mob"), dr("addr"), dr("state")}
                frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows.Add(dr2)
            Next
            Exit Sub

        ElseIf frmMain.Uc_supplier_adding1.cmb_search.SelectedItem = "GSTIN No." And frmMain.Uc_supplier_adding1.txtsearch.Text <> "" Then
            Dim search = From txt As DataRow In frmMain.dtsup.Rows Where txt("cmpny_name") = My.Settings.company_selected And txt("gstin") = frmMain.Uc_supplier_adding1.txtsearch.Text
            frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows.Clear()
            For Each dr As DataRow In search
                Dim dr2 As String() = {dr("sup_code"), dr("sup_name"), dr("gstin"), dr("mob"), dr("addr"), dr("state")}
                frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows.Add(dr2)
            Next
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Empties the search box, shows every supplier of the company again and points autocomplete at
    ''' the field chosen in cmb_search. Nothing is reloaded for an item other than the four listed.
    ''' </summary>
    Public Sub fillSearchData()
        frmMain.Uc_supplier_adding1.txtsearch.Text = ""
        fillSupIngrid()
        ' These texts must equal the combo items exactly, the same four that search_bar compares
        ' against.
        If frmMain.Uc_supplier_adding1.cmb_search.SelectedItem = "Name" Then
            FillSearchResult_Supname()
        ElseIf frmMain.Uc_supplier_adding1.cmb_search.SelectedItem = "Address" Then
            FillSearchResult_addr()
        ElseIf frmMain.Uc_supplier_adding1.cmb_search.SelectedItem = "Mobile No." Then
            FillSearchResult_mob()
        ElseIf frmMain.Uc_supplier_adding1.cmb_search.SelectedItem = "GSTIN No." Then
            FillSearchResult_gst()
        End If
    End Sub

    ''' <summary>
    ''' Asks once for each selected grid row and removes the matching table row, found by code and
    ''' selected company, when the answer is Yes. A selected row whose code is not found shows a
    ''' warning and ends the loop.
    ''' </summary>
    Public Sub deleteSup()

        Try
            For Each rw As DataGridViewRow In frmMain.Uc_supplier_adding1.dgv_supplier_name.SelectedRows
                Dim code As String
                code = frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows(rw.Index).Cells("Sup_code").Value
                Dim rowExist As DataRow() = frmMain.dtsup.Select("sup_code ='" & code.Replace("'", "''") & "' AND cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                If rowExist.Count > 0 Then
                    ' The save button is re-enabled as soon as a match is found, whether or not
                    ' the deletion is confirmed.
                    frmMain.Uc_supplier_adding1.btn_save.Enabled = True
                    ' Answering No leaves the table row untouched and moves on to the next
                    ' selected row.
                    If MessageBox.Show("Are you sure want to delete?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        ' DataRow.Delete removes a row added since the last AcceptChanges
                        ' outright, and otherwise marks it Deleted until changes are accepted.
                        rowExist(0).Delete()
                    Else

                    End If
                Else
                    MessageBox.Show("Select Supplier to Delete.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
            Next
            ClearData()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' For each selected grid row, a mobile cell that IsNumeric rejects is blanked. IsNumeric
    ''' accepts forms such as "12.5", so those stay.
    ''' </summary>
    Public Sub regexGridMobile()

        For Each row As DataGridViewRow In frmMain.Uc_supplier_adding1.dgv_supplier_name.SelectedRows
            If Not IsNumeric(frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows(row.Index).Cells("mob").Value) Then
                frmMain.Uc_supplier_adding1.dgv_supplier_name.Rows(row.Index).Cells("mob").Value = ""
            End If
            ' Sets the mobile column's typing limit to 10, the same length mobLengthCheck requires
            ' on the form; it is set again on each pass.
            CType(frmMain.Uc_supplier_adding1.dgv_supplier_name.Columns("mob"), DataGridViewTextBoxColumn).MaxInputLength = 10
        Next

    End Sub

    ''' <summary>
    ''' Resets the add form for the next supplier and refreshes everything that depends on dtsup.
    ''' The order matters: the code box is emptied first so defaultSupCode can fill in the next
    ''' code, and the errors are cleared after the refreshes.
    ''' </summary>
    Public Sub ClearData()
        frmMain.Uc_supplier_adding1.txtb_statecode.Text = ""

        frmMain.Uc_supplier_adding1.txtb_suppliercode.Text = ""
        frmMain.Uc_supplier_adding1.txtb_address.Text = ""
        frmMain.Uc_supplier_adding1.txtb_mobile.Text = ""
        frmMain.Uc_supplier_adding1.txtb_phone.Text = ""
        frmMain.Uc_supplier_adding1.txtb_gstin_number.Text = ""
        ' Returns the state combo to index 0, the "no state" position that addSupplier rejects.
        frmMain.Uc_supplier_adding1.cmb_state.SelectedIndex = 0

        frmMain.Uc_supplier_adding1.txtb_statecode.Text = ""
        frmMain.Uc_supplier_adding1.txtb_remarks.Text = ""

        frmMain.Uc_supplier_adding1.txt_con_per.Text = ""
        frmMain.Uc_supplier_adding1.txtb_pannum.Text = ""
        frmMain.Uc_supplier_adding1.txtb_aadharnum.Text = ""

        frmMain.Uc_supplier_adding1.txtb_suppliername.Text = ""
        ' Selects the second search item. The name autocomplete is loaded below regardless of
        ' which item that is.
        frmMain.Uc_supplier_adding1.cmb_search.SelectedIndex = 1
        frmMain.Uc_supplier_adding1.btn_save.Enabled = True
        frmMain.Uc_supplier_adding1.txtb_suppliercode.Enabled = True
        frmMain.Uc_supplier_adding1.ErrorProvider1.Clear()

        ' The grid is rebuilt so additions and deletions show up.
        fillSupIngrid()
        ' Fills the code box that was emptied above with the next code for the company, for
        ' example SUP8 after SUP7.
        defaultSupCode()
        ErrorProvClear()
        FillSearchResult_Supname()
    End Sub

    ''' <summary>
    ''' Writes the two-digit code for the selected state into txtb_statecode as text, keeping the
    ''' leading zero, for example Punjab gives "03" and Kerala gives "32". A state not in the list,
    ''' including the index-0 entry, leaves the previous code in place. These codes match the first
    ''' two digits of a GSTIN under the Indian GST numbering scheme.
    ''' </summary>
    Public Sub setStateCode()
        If frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Jammu and Kashmir" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "01"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Himachal Pradesh" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "02"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Punjab" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "03"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Chandigarh" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "04"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Uttarakhand" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "05"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Haryana" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "06"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Delhi" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "07"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Rajasthan" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "08"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Uttar Pradesh" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "09"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Bihar" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "10"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Sikkim" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "11"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Arunachal Pradesh" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "12"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Nagaland" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "13"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Manipur" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "14"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Mizoram" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "15"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Tripura" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "16"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Meghalaya" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "17"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Assam" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "18"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "West Bengal" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "19"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Jharkhand" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "20"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Odisha" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "21"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Chhattisgarh" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "22"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Madhya Pradesh" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "23"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Gujarat" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "24"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Daman and Diu" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "25"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Dadar and Nagar Haveli" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "26"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Maharashtra" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "27"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Andhra Pradesh" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "28"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Karnataka" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "29"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Goa" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "30"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Lakshadweep" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "31"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Kerala" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "32"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Tamil Nadu" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "33"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Puducherry" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "34"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Andaman and Nicobar Islands" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "35"
        ElseIf frmMain.Uc_supplier_adding1.cmb_state.SelectedItem = "Telangana" Then
            frmMain.Uc_supplier_adding1.txtb_statecode.Text = "36"

        End If

    End Sub

    ''' <summary>
    ''' If the mobile text contains any non-digit, it shows an error, removes every non-digit and
    ''' moves the caret to the end.
    ''' </summary>
    Public Sub regexMobile()

        Try
            If Regex.IsMatch(frmMain.Uc_supplier_adding1.txtb_mobile.Text, "[^0-9]") Then
                MessageBox.Show("Please enter only numbers in Mobile", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frmMain.Uc_supplier_adding1.txtb_mobile.Text = Regex.Replace(frmMain.Uc_supplier_adding1.txtb_mobile.Text, "[^0-9]", "")
                frmMain.Uc_supplier_adding1.txtb_mobile.SelectionStart = frmMain.Uc_supplier_adding1.txtb_mobile.Text.Length
            End If

            ' Sets the typing limit to the 10 characters that mobLengthCheck requires.
            frmMain.Uc_supplier_adding1.txtb_mobile.MaxLength = 10
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Checks the phone box and, on a match, shows an error and drops the last character. Phone is
    ''' optional in addSupplier and is stored as typed.
    ''' </summary>
    Public Sub regexPhone()
        Try
            If Regex.IsMatch(frmMain.Uc_supplier_adding1.txtb_phone.Text, "[^0-9,^-]") Then
                MessageBox.Show("Enter valid phone number.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frmMain.Uc_supplier_adding1.txtb_phone.Text = frmMain.Uc_supplier_adding1.txtb_phone.Text.Remove(frmMain.Uc_supplier_adding1.txtb_phone.Text.Length - 1)
                frmMain.Uc_supplier_adding1.txtb_phone.SelectionStart = frmMain.Uc_supplier_adding1.txtb_phone.Text.Length
            End If
            ' Allows at most 11 characters in the phone box, one more than the mobile box.
            frmMain.Uc_supplier_adding1.txtb_phone.MaxLength = 11
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Drops the last PAN character when the text contains a character outside the bracketed set.
    ''' Unlike the mobile and phone boxes, no MaxLength is set here.
    ''' </summary>
    Public Sub regexPAN()
        Try
            If Regex.IsMatch(frmMain.Uc_supplier_adding1.txtb_pannum.Text, "[^0-9A-Za-z]") Then
                MessageBox.Show("Please enter only numbers in Item Pan Number", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frmMain.Uc_supplier_adding1.txtb_pannum.Text = frmMain.Uc_supplier_adding1.txtb_pannum.Text.Remove(frmMain.Uc_supplier_adding1.txtb_pannum.Text.Length - 1)
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Checks the Aadhar box against a whole-text pattern: four digits, whitespace, four digits,
    ''' whitespace, four digits, for example "1234 5678 9012".
    ''' </summary>
    Public Sub regexAadhar()
        Try
            ' The pattern is anchored with ^ and $, so only a complete 14-character value passes
            ' this branch, which does nothing.
            If Regex.IsMatch(frmMain.Uc_supplier_adding1.txtb_aadharnum.Text, "^\d{4}\s\d{4}\s\d{4}$") Then
            ElseIf frmMain.Uc_supplier_adding1.txtb_aadharnum.Text = "" Then
                Exit Sub
            Else
                MessageBox.Show("Enter valid aadhar no.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Any other text loses its last character and the caret moves to the end.
                frmMain.Uc_supplier_adding1.txtb_aadharnum.Text = frmMain.Uc_supplier_adding1.txtb_aadharnum.Text.Remove(frmMain.Uc_supplier_adding1.txtb_aadharnum.Text.Length - 1)
                frmMain.Uc_supplier_adding1.txtb_aadharnum.SelectionStart = frmMain.Uc_supplier_adding1.txtb_aadharnum.Text.Length
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets flaggst from the GSTIN text and shows or clears ErrorProvider1 on the GSTIN box.
    ''' addSupplier relies on this having run on the current text.
    ''' </summary>
    Public Sub regexGSTIN()
        Try
            ' The pattern is two digits, five uppercase letters, four digits, one uppercase
            ' letter, one digit, a literal Z, then one uppercase letter or digit, 15 characters in
            ' all; for example "27ABCDE1234F1Z5" matches. It is anchored with ^ and $, so the
            ' whole text must match, and lowercase letters do not match.
            Dim gstnoregxx As String = "^\d{2}[A-Z]{5}\d{4}[A-Z]{1}\d[Z]{1}[A-Z\d]{1}$"

            If Regex.IsMatch(frmMain.Uc_supplier_adding1.txtb_gstin_number.Text, gstnoregxx) Then
                ' ErrorProvider1 is separate from ErrorProvider7, which addSupplier uses for an
                ' empty GSTIN, so the two messages can show independently.
                frmMain.Uc_supplier_adding1.ErrorProvider1.Clear()
                flaggst = True


            Else
                flaggst = False
                ' The format error stays on the box until a later run matches, or until ClearData
                ' or ErrorProvClear clears it.
                frmMain.Uc_supplier_adding1.ErrorProvider1.SetError(frmMain.Uc_supplier_adding1.txtb_gstin_number, "Not a valid GST Number!")

            End If
        Catch ex As Exception

        End Try
    End Sub


End Module
