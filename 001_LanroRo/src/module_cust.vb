Imports System.Text.RegularExpressions
Module module_cust
    ''' <summary>
    ''' Only mobLengthCheck sets this flag. It starts False, so add_cus rejects a new customer's
    ''' mobile as invalid until mobLengthCheck has run and found exactly 10 characters.
    ''' </summary>
    Private flagmob As Boolean
    ''' <summary>
    ''' Only regexGSTIN sets this flag. It starts True, so a customer with no GSTIN passes add_cus
    ''' even if regexGSTIN never ran. It stays False after a bad GSTIN until regexGSTIN runs again
    ''' on new text.
    ''' </summary>
    Dim flaggst As Boolean = True

    ''' <summary>
    ''' Wipes every error marker on the customer form, so the next SetError leaves exactly one field
    ''' flagged. Each validation branch in add_cus and the end of ClearData rely on this.
    ''' </summary>
    Public Sub ErrorProvClear()
        frmMain.Uc_customer_adding1.ErrorProvider1.Clear()
        frmMain.Uc_customer_adding1.ErrorProvider2.Clear()
        frmMain.Uc_customer_adding1.ErrorProvider3.Clear()
        frmMain.Uc_customer_adding1.ErrorProvider4.Clear()
        frmMain.Uc_customer_adding1.ErrorProvider5.Clear()
        frmMain.Uc_customer_adding1.ErrorProvider6.Clear()
        frmMain.Uc_customer_adding1.ErrorProvider7.Clear()
        frmMain.Uc_customer_adding1.ErrorProvider8.Clear()
    End Sub
    ''' <summary>
    ''' The checks run in a fixed order and stop at the first failure, so the user sees one error at
    ''' a time: code, name, address, mobile, state, GSTIN flag, then mobile flag. A row is added to
    ''' frmMain.dtcust and the form reset only when all of them pass.
    ''' </summary>
    Public Sub add_cus()
        If frmMain.Uc_customer_adding1.txtb_code.Text = "" Then
            ErrorProvClear()
            frmMain.Uc_customer_adding1.ErrorProvider1.SetError(frmMain.Uc_customer_adding1.txtb_code, "Enter customer code.")
            frmMain.Uc_customer_adding1.txtb_code.Focus()
        ElseIf frmMain.Uc_customer_adding1.txtb_name.Text = "" Then
            ErrorProvClear()
            frmMain.Uc_customer_adding1.ErrorProvider2.SetError(frmMain.Uc_customer_adding1.txtb_name, "Enter customer name.")
            frmMain.Uc_customer_adding1.txtb_name.Focus()
        ElseIf frmMain.Uc_customer_adding1.txtb_address.Text = "" Then
            ErrorProvClear()
            frmMain.Uc_customer_adding1.ErrorProvider3.SetError(frmMain.Uc_customer_adding1.txtb_address, "Enter customer address.")
            frmMain.Uc_customer_adding1.txtb_address.Focus()
        ElseIf frmMain.Uc_customer_adding1.txtb_mobile.Text = "" Then
            ErrorProvClear()
            frmMain.Uc_customer_adding1.ErrorProvider4.SetError(frmMain.Uc_customer_adding1.txtb_mobile, "Enter mobile no.")
            frmMain.Uc_customer_adding1.txtb_mobile.Focus()
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedIndex = 0 Then
            ErrorProvClear()
            frmMain.Uc_customer_adding1.ErrorProvider6.SetError(frmMain.Uc_customer_adding1.cmb_state, "Select State.")
            frmMain.Uc_customer_adding1.cmb_state.Focus()
        ElseIf flaggst = False Then
            ErrorProvClear()
            frmMain.Uc_customer_adding1.ErrorProvider7.SetError(frmMain.Uc_customer_adding1.txtb_gstinnum, "Not a valid gstin no.")
            frmMain.Uc_customer_adding1.txtb_gstinnum.Focus()
        ElseIf flagmob = False Then
            ErrorProvClear()
            frmMain.Uc_customer_adding1.ErrorProvider8.SetError(frmMain.Uc_customer_adding1.txtb_mobile, "Not a valid mobile no.")
            frmMain.Uc_customer_adding1.txtb_mobile.Focus()
        Else
            Try
                If frmMain.Uc_customer_adding1.txtb_name.Text <> "" Then
                    ' Brackets are refused in the name and the address. The Exit Sub leaves before
                    ' the row is built and also skips ClearData, so the typed values stay on the
                    ' form for correction.
                    If frmMain.Uc_customer_adding1.txtb_name.Text.Contains("(") Or frmMain.Uc_customer_adding1.txtb_name.Text.Contains(")") Then
                        MessageBox.Show("Do not use '(' and ')' symbols.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.Uc_customer_adding1.txtb_name.Focus()
                        Exit Sub
                    End If
                End If

                If frmMain.Uc_customer_adding1.txtb_address.Text <> "" Then
                    If frmMain.Uc_customer_adding1.txtb_address.Text.Contains("(") Or frmMain.Uc_customer_adding1.txtb_address.Text.Contains(")") Then
                        MessageBox.Show("Do not use '(' and ')' symbols.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.Uc_customer_adding1.txtb_address.Focus()
                        Exit Sub
                    End If
                End If


                ' The new row takes its columns from the schema of frmMain.dtcust. Every field is
                ' copied straight from the form, including empty optional ones such as phone, PAN
                ' and Aadhaar.
                Dim cust As DataRow = frmMain.dtcust.NewRow()
                cust("cust_code") = frmMain.Uc_customer_adding1.txtb_code.Text
                cust("cust_name") = frmMain.Uc_customer_adding1.txtb_name.Text
                cust("addr") = frmMain.Uc_customer_adding1.txtb_address.Text
                cust("mob") = frmMain.Uc_customer_adding1.txtb_mobile.Text
                cust("phn") = frmMain.Uc_customer_adding1.txtb_phone.Text
                cust("gstin") = frmMain.Uc_customer_adding1.txtb_gstinnum.Text
                ' The state is stored as the displayed name, alongside the code that setStateCode
                ' derived from it into txtb_stcode.
                cust("state") = frmMain.Uc_customer_adding1.cmb_state.SelectedItem
                cust("state_code") = frmMain.Uc_customer_adding1.txtb_stcode.Text
                cust("remarks") = frmMain.Uc_customer_adding1.txtb_remarks.Text
                cust("pan") = frmMain.Uc_customer_adding1.txtb_pannum.Text
                cust("aadhar") = frmMain.Uc_customer_adding1.txtb_aadharnum.Text
                ' Index 0 of the group list is stored as Group A, so a form left on its default
                ' still gets a customer type.
                If frmMain.Uc_customer_adding1.cmbgrp.SelectedIndex = 0 Then
                    cust("cust_type") = "Group A"
                Else
                    cust("cust_type") = frmMain.Uc_customer_adding1.cmbgrp.SelectedItem
                End If

                If frmMain.Uc_customer_adding1.rdb_composite.Checked = True Then
                    cust("taxableType") = "Composition Taxable Person"
                Else
                    cust("taxableType") = "N.A"
                End If

                cust("cont_person") = frmMain.Uc_customer_adding1.txt_con_per.Text
                ' Tagging the row with the selected company is what lets every lookup in this
                ' module see only that company's customers.
                cust("cmpny_name") = My.Settings.company_selected
                ' Adding to the in-memory table is the only save done here; nothing in this module
                ' writes the table anywhere else.
                frmMain.dtcust.Rows.Add(cust)
                MessageBox.Show("Customer Added Successfully.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Catch ex As Exception

            End Try
            ' This runs after the Try whether the row was added or an exception was swallowed. It
            ' resets the form, reloads the grid and proposes the next customer code.
            ClearData()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch with the selected company's rows, in the column order code,
    ''' name, mobile, address and state. Rows of other companies are skipped.
    ''' </summary>
    Public Sub fillCustInGrid()
        Try
            ' Clearing first keeps repeated calls from piling up duplicate grid rows.
            frmMain.Uc_customer_adding1.dgv_customer_name.Rows.Clear()
            For Each row As DataRow In frmMain.dtcust.Rows
                ' Any exception in this loop lands in the empty Catch and leaves the grid holding
                ' the rows added so far.
                If row("cmpny_name") = My.Settings.company_selected Then
                    Dim wordList() As String = {row("cust_code"), row("cust_name").ToString(), row("mob").ToString(), row("addr").ToString(), row("state").ToString()}
                    frmMain.Uc_customer_adding1.dgv_customer_name.Rows.Add(wordList)

                End If
            Next
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Writes grid edits back to frmMain.dtcust for each selected grid row: the name always, then
    ''' the address and mobile only if their cells are not empty. The matching data row is found by
    ''' customer code and selected company, reading grid cells by column name.
    ''' </summary>
    Public Sub modifyCust()
        Try
            For Each row1 As DataGridViewRow In frmMain.Uc_customer_adding1.dgv_customer_name.SelectedRows
                Dim selectcust As String = frmMain.Uc_customer_adding1.dgv_customer_name.Rows(row1.Index).Cells("cust_code").Value
                ' Single quotes are doubled so that a code or company name containing an
                ' apostrophe still forms a valid DataTable filter expression; for example, O'Neil
                ' becomes O''Neil inside the quotes.
                Dim select_cust() As DataRow = frmMain.dtcust.Select("cust_code ='" & Replace(selectcust, "'", "''") & "' AND cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                If select_cust.Count > 0 Then
                    frmMain.Uc_customer_adding1.btn_save.Enabled = True

                    ' The name is copied before the address and mobile checks, so it is kept even
                    ' when a later check exits.
                    select_cust(0)("cust_name") = frmMain.Uc_customer_adding1.dgv_customer_name.Rows(row1.Index).Cells("cust_name").Value
                    ' A cell holding Nothing also equals "" in Visual Basic, so a cleared cell
                    ' counts as empty here.
                    If frmMain.Uc_customer_adding1.dgv_customer_name.Rows(row1.Index).Cells("addr").Value = "" Then
                        MessageBox.Show("Enter Address.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        ' Puts the stored address back into the grid cell and stops. No further
                        ' selected rows are processed and the success message is not shown.
                        frmMain.Uc_customer_adding1.dgv_customer_name.Rows(row1.Index).Cells("addr").Value = select_cust(0)("addr")
                        Exit Sub
                    Else
                        select_cust(0)("addr") = frmMain.Uc_customer_adding1.dgv_customer_name.Rows(row1.Index).Cells("addr").Value
                    End If

                    If frmMain.Uc_customer_adding1.dgv_customer_name.Rows(row1.Index).Cells("mob").Value = "" Then
                        MessageBox.Show("Enter mobile no.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        ' This is the same restore-and-stop as for the address, but this row's
                        ' name and address are already saved by this point.
                        frmMain.Uc_customer_adding1.dgv_customer_name.Rows(row1.Index).Cells("mob").Value = select_cust(0)("mob")
                        Exit Sub
                    Else
                        select_cust(0)("mob") = frmMain.Uc_customer_adding1.dgv_customer_name.Rows(row1.Index).Cells("mob").Value
                    End If

                    MessageBox.Show("Updated Successfully.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    ' Reached when the grid's code matches no row of this company, for instance
                    ' after the code cell was edited.
                    MessageBox.Show("Select Customer to update.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Next
            ' ClearData reloads the grid from the table once every selected row is written, so
            ' the grid then shows exactly what was saved.
            ClearData()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Deletes the table rows behind the selected grid rows, asking for a yes/no confirmation for
    ''' each one. The lookup uses the same code-and-company filter as modifyCust.
    ''' </summary>
    Public Sub deleteCust()
        Try
            For Each row1 As DataGridViewRow In frmMain.Uc_customer_adding1.dgv_customer_name.SelectedRows
                ' The code is read by position, so the customer code must stay the first grid
                ' column.
                Dim selectcust As String = frmMain.Uc_customer_adding1.dgv_customer_name.Rows(row1.Index).Cells(0).Value
                Dim select_cust() As DataRow = frmMain.dtcust.Select("cust_code ='" & Replace(selectcust, "'", "''") & "' AND cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                If select_cust.Count > 0 Then
                    frmMain.Uc_customer_adding1.btn_save.Enabled = True
                    If MessageBox.Show("Are you sure want to delete?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' DataRow.Delete removes outright a row added since the last
                        ' AcceptChanges. Any other row is marked Deleted and stays in the table
                        ' until changes are accepted.
                        select_cust(0).Delete()
                    Else

                    End If
                Else
                    MessageBox.Show("No data found for this customer.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Next
            ' Reloading through ClearData drops the deleted customers from the grid and
            ' recomputes the suggested next code.
            ClearData()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Replaces the search box's suggestion list with the names of the selected company's
    ''' customers.
    ''' </summary>
    Public Sub FillSearchResult_CustName()
        Dim cust_coll As New AutoCompleteStringCollection()
        Try
            For Each row1 As DataRow In frmMain.dtcust.Rows
                ' Uses the same company filter as fillCustInGrid. An exception skips the
                ' assignments below and leaves the previous suggestion list in place.
                If row1("cmpny_name") = My.Settings.company_selected Then
                    cust_coll.Add(row1("cust_name"))
                End If
            Next
            frmMain.Uc_customer_adding1.txtsearch.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_customer_adding1.txtsearch.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_customer_adding1.txtsearch.AutoCompleteCustomSource = cust_coll
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Works like FillSearchResult_CustName but suggests addresses.
    ''' </summary>
    Public Sub FillSearchResult_addr()
        Dim cust_coll As New AutoCompleteStringCollection()
        Try
            For Each row1 As DataRow In frmMain.dtcust.Rows
                If row1("cmpny_name") = My.Settings.company_selected Then
                    cust_coll.Add(row1("addr"))
                End If
            Next
            frmMain.Uc_customer_adding1.txtsearch.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_customer_adding1.txtsearch.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_customer_adding1.txtsearch.AutoCompleteCustomSource = cust_coll
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Suggests the company's GSTINs, leaving out rows whose GSTIN is the N.A placeholder.
    ''' </summary>
    Public Sub FillSearchResult_gst()
        Dim cust_coll As New AutoCompleteStringCollection()
        Try
            For Each row1 As DataRow In frmMain.dtcust.Rows
                If row1("cmpny_name") = My.Settings.company_selected Then
                    If row1("gstin") <> "N.A" Then
                        cust_coll.Add(row1("gstin"))
                    End If
                End If
            Next
            frmMain.Uc_customer_adding1.txtsearch.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_customer_adding1.txtsearch.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_customer_adding1.txtsearch.AutoCompleteCustomSource = cust_coll
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Suggests the company's mobile numbers, leaving out rows holding the N.A placeholder.
    ''' </summary>
    Public Sub FillSearchResult_mob()
        Dim cust_coll As New AutoCompleteStringCollection()
        Try
            For Each row1 As DataRow In frmMain.dtcust.Rows
                If row1("cmpny_name") = My.Settings.company_selected Then
                    If row1("mob") <> "N.A" Then
                        cust_coll.Add(row1("mob"))
                    End If

                End If
            Next
            frmMain.Uc_customer_adding1.txtsearch.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_customer_adding1.txtsearch.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_customer_adding1.txtsearch.AutoCompleteCustomSource = cust_coll
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Filters the grid to the selected company's customers whose chosen field equals the search
    ''' text exactly; for example, a Name search for Ravi does not find Ravi Kumar. A search with no
    ''' matches leaves the grid empty without any message.
    ''' </summary>
    Public Sub search_bar()
        ' Empty text is rejected up front, so the text checks in the branches below always hold.
        If frmMain.Uc_customer_adding1.txtsearch.Text = "" Then
            MessageBox.Show("Enter what you want to search.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_customer_adding1.txtsearch.Focus()
            Exit Sub
        End If
        'Get data from dtcust dt on the basis of the selection.
        If frmMain.Uc_customer_adding1.cmb_search.SelectedItem = "Name" And frmMain.Uc_customer_adding1.txtsearch.Text <> "" Then
            ' The query is deferred: it runs when the loop below enumerates it, after the grid has
            ' been cleared.
            Dim cust_data = From txt As DataRow In frmMain.dtcust.Rows
                            Where txt("cmpny_name") = My.Settings.company_selected And txt("cust_name") = frmMain.Uc_customer_adding1.txtsearch.Text
                            Select txt
            frmMain.Uc_customer_adding1.dgv_customer_name.Rows.Clear()
            For Each row As DataRow In cust_data

                'Added data in dgv from dt dgv work as display as search result.
                Dim wordList() As String = {row("cust_code"), row("cust_name"), row("mob"), row("addr"), row("state")}
                frmMain.Uc_customer_adding1.dgv_customer_name.Rows.Add(wordList)

            Next
            'Code for Address
        ElseIf frmMain.Uc_customer_adding1.cmb_search.SelectedItem = "Address" And frmMain.Uc_customer_adding1.txtsearch.Text <> "" Then
            Dim cust_data = From txt As DataRow In frmMain.dtcust.Rows
                            Where txt("cmpny_name") = My.Settings.company_selected And txt("addr") = frmMain.Uc_customer_adding1.txtsearch.Text
                            Select txt
            frmMain.Uc_customer_adding1.dgv_customer_name.Rows.Clear()

            For Each row As DataRow In cust_data

                'Added data in dgv from dt dgv work as display as search result.
                Dim wordList() As String = {row("cust_code"), row("cust_name"), row("mob"), row("addr"), row("state")}
                frmMain.Uc_customer_adding1.dgv_customer_name.Rows.Add(wordList)

            Next
            'Code for Mobile No.
        ElseIf frmMain.Uc_customer_adding1.cmb_search.SelectedItem = "Mobile No." And frmMain.Uc_customer_adding1.txtsearch.Text <> "" Then
            Dim cust_data = From txt As DataRow In frmMain.dtcust.Rows
                            Where txt("cmpny_name") = My.Settings.company_selected And txt("mob") = frmMain.Uc_customer_adding1.txtsearch.Text
                            Select txt
            frmMain.Uc_customer_adding1.dgv_customer_name.Rows.Clear()

            For Each row As DataRow In cust_data

                'Added data in dgv from dt dgv work as display as search result.
                Dim wordList() As String = {row("cust_code"), row("cust_name"), row("mob"), row("addr"), row("state")}
                frmMain.Uc_customer_adding1.dgv_customer_name.Rows.Add(wordList)

            Next
            'Code for GSTIN No.
        ElseIf frmMain.Uc_customer_adding1.cmb_search.SelectedItem = "GSTIN No." And frmMain.Uc_customer_adding1.txtsearch.Text <> "" Then
            Dim cust_data = From txt As DataRow In frmMain.dtcust.Rows
                            Where txt("cmpny_name") = My.Settings.company_selected And txt("gstin") = frmMain.Uc_customer_adding1.txtsearch.Text
                            Select txt
            frmMain.Uc_customer_adding1.dgv_customer_name.Rows.Clear()

            For Each row As DataRow In cust_data

                'Added data in dgv from dt dgv work as display as search result.
                Dim wordList() As String = {row("cust_code"), row("cust_name"), row("mob"), row("addr"), row("state")}
                frmMain.Uc_customer_adding1.dgv_customer_name.Rows.Add(wordList)

            Next


        Else
            ' This message appears only when the chosen search field is none of the four handled
            ' ones, not when a search finds nothing.
            MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)


        End If
    End Sub

    ''' <summary>
    ''' Resets the search box, shows all of the company's customers and loads the suggestions for
    ''' the current search field. An unrecognised field keeps the old suggestions.
    ''' </summary>
    Public Sub fillSearchData()
        frmMain.Uc_customer_adding1.txtsearch.Text = ""
        fillCustInGrid()
        If frmMain.Uc_customer_adding1.cmb_search.SelectedItem = "Name" Then
            FillSearchResult_CustName()

        ElseIf frmMain.Uc_customer_adding1.cmb_search.SelectedItem = "Address" Then
            FillSearchResult_addr()


        ElseIf frmMain.Uc_customer_adding1.cmb_search.SelectedItem = "Mobile No." Then
            FillSearchResult_mob()


        ElseIf frmMain.Uc_customer_adding1.cmb_search.SelectedItem = "GSTIN No." Then
            FillSearchResult_gst()

        End If
        Exit Sub
    End Sub
    ''' <summary>
    ''' Returns the form to its empty state for a new entry and refreshes everything derived from
    ''' frmMain.dtcust: name suggestions, the grid and the next customer code. add_cus, modifyCust
    ''' and deleteCust all finish through it.
    ''' </summary>
    Public Sub ClearData()
        frmMain.Uc_customer_adding1.cmbgrp.SelectedIndex = 0
        frmMain.Uc_customer_adding1.txtb_name.Text = ""
        frmMain.Uc_customer_adding1.txtb_address.Text = ""
        frmMain.Uc_customer_adding1.txtb_mobile.Text = ""
        frmMain.Uc_customer_adding1.txtb_phone.Text = ""
        frmMain.Uc_customer_adding1.txtb_gstinnum.Text = ""
        frmMain.Uc_customer_adding1.cmb_state.SelectedIndex = 0
        frmMain.Uc_customer_adding1.txtb_stcode.Text = ""
        frmMain.Uc_customer_adding1.txtb_remarks.Text = ""
        frmMain.Uc_customer_adding1.txtb_pannum.Text = ""
        frmMain.Uc_customer_adding1.txtb_aadharnum.Text = ""
        frmMain.Uc_customer_adding1.txtsearch.Text = ""
        ' Re-enables the code box so a new code can be typed.
        frmMain.Uc_customer_adding1.txtb_code.Enabled = True
        frmMain.Uc_customer_adding1.rdb_composite.Checked = False
        frmMain.Uc_customer_adding1.txtb_code.Focus()
        frmMain.Uc_customer_adding1.txtb_code.Select()
        frmMain.Uc_customer_adding1.txt_con_per.Text = ""
        ' Name suggestions are loaded directly below, whichever item index 1 holds.
        frmMain.Uc_customer_adding1.cmb_search.SelectedIndex = 1
        FillSearchResult_CustName()
        fillCustInGrid()
        ' The code box is not cleared above; defaultSetCustCode overwrites it with the next
        ' proposed code.
        defaultSetCustCode()
        ' This comes last, so markers set by anything above are cleared as well.
        ErrorProvClear()

    End Sub

    ''' <summary>
    ''' Fills txtb_stcode from the chosen state name. The codes are kept as two-character text so a
    ''' leading zero survives; for example, Punjab gives 03 and Telangana gives 36.
    ''' </summary>
    Public Sub setStateCode()
        If frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Jammu and Kashmir" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "01"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Himachal Pradesh" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "02"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Punjab" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "03"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Chandigarh" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "04"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Uttarakhand" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "05"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Haryana" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "06"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Delhi" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "07"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Rajasthan" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "08"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Uttar Pradesh" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "09"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Bihar" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "10"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Sikkim" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "11"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Arunachal Pradesh" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "12"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Nagaland" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "13"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Manipur" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "14"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Mizoram" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "15"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Tripura" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "16"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Meghalaya" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "17"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Assam" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "18"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "West Bengal" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "19"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Jharkhand" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "20"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Odisha" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "21"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Chhattisgarh" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "22"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Madhya Pradesh" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "23"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Gujarat" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "24"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Daman and Diu" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "25"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Dadar and Nagar Haveli" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "26"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Maharashtra" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "27"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Andhra Pradesh" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "28"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Karnataka" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "29"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Goa" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "30"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Lakshadweep" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "31"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Kerala" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "32"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Tamil Nadu" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "33"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Puducherry" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "34"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Andaman and Nicobar Islands" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "35"
        ElseIf frmMain.Uc_customer_adding1.cmb_state.SelectedItem = "Telangana" Then
            frmMain.Uc_customer_adding1.txtb_stcode.Text = "36"
        Else
            ' Any other item, including the entry at index 0, empties the code box.
            frmMain.Uc_customer_adding1.txtb_stcode.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' If the mobile box holds any non-digit, this removes every non-digit; for example, 9a8
    ''' becomes 98.
    ''' </summary>
    Public Sub regexMobile()
        Try
            If Regex.IsMatch(frmMain.Uc_customer_adding1.txtb_mobile.Text, "[^0-9]") Then
                MessageBox.Show("Please enter only numbers in Mobile", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frmMain.Uc_customer_adding1.txtb_mobile.Text = Regex.Replace(frmMain.Uc_customer_adding1.txtb_mobile.Text, "[^0-9]", "")
                ' Assigning Text moves the caret to the start, so it is put back at the end for
                ' further typing.
                frmMain.Uc_customer_adding1.txtb_mobile.SelectionStart = frmMain.Uc_customer_adding1.txtb_mobile.Text.Length
            End If
            frmMain.Uc_customer_adding1.txtb_mobile.SelectionLength = 0
            ' MaxLength is set on every call. It caps typing at 10, the same length mobLengthCheck
            ' requires.
            frmMain.Uc_customer_adding1.txtb_mobile.MaxLength = 10
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' For each selected grid row, clears the mobile cell if its value fails IsNumeric (98a is
    ''' blanked, for example) and caps the mobile column at 10 characters of input.
    ''' </summary>
    Public Sub regexGridMobile()
        For Each row As DataGridViewRow In frmMain.Uc_customer_adding1.dgv_customer_name.SelectedRows
            ' IsNumeric of an empty cell is False, so empty cells are also assigned "" here.
            If Not IsNumeric(frmMain.Uc_customer_adding1.dgv_customer_name.Rows(row.Index).Cells("mob").Value) Then

                frmMain.Uc_customer_adding1.dgv_customer_name.Rows(row.Index).Cells("mob").Value = ""

            End If
            DirectCast(frmMain.Uc_customer_adding1.dgv_customer_name.Columns("mob"), DataGridViewTextBoxColumn).MaxInputLength = 10
        Next
    End Sub

    ''' <summary>
    ''' Sets flagmob from the mobile box's length alone; regexMobile enforces digits separately.
    ''' 9876543210 sets it True and 98765 sets it False.
    ''' </summary>
    Public Sub mobLengthCheck()
        If frmMain.Uc_customer_adding1.txtb_mobile.TextLength <> 10 Then
            flagmob = False
        Else
            flagmob = True
        End If
    End Sub

    ''' <summary>
    ''' Proposes the next customer code: CUS1 when the company has no customers, otherwise the
    ''' number after CUS in the last matching row plus one. The rows come back in table order, so
    ''' the last row decides, not the highest code.
    ''' </summary>
    Public Sub defaultSetCustCode()

        Dim drr() As DataRow = frmMain.dtcust.Select("cmpny_name = '" & Replace(My.Settings.company_selected, "'", "''") & "'")
        If drr.Length = 0 Then
            frmMain.Uc_customer_adding1.txtb_code.Text = "CUS" & 1
        Else
            ' ToUpper lets a lower-case cus prefix be stripped too, so cus7 becomes 7, then 8,
            ' giving CUS8. The remainder must be a whole number, or the implicit conversion to
            ' Integer throws.
            Dim last_cust_code As Integer = drr(drr.Length - 1)("cust_code").ToString.ToUpper.Replace("CUS", "")
            last_cust_code += 1
            frmMain.Uc_customer_adding1.txtb_code.Text = "CUS" & last_cust_code
        End If
    End Sub
    ''' <summary>
    ''' Checks the phone box and removes the last character when a character outside the pattern's
    ''' class is present, such as a typed letter.
    ''' </summary>
    Public Sub regexPhone()
        If Regex.IsMatch(frmMain.Uc_customer_adding1.txtb_phone.Text, "[^0-9,^-]") Then
            MessageBox.Show("Please enter only numbers In phone no.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
            frmMain.Uc_customer_adding1.txtb_phone.Text = frmMain.Uc_customer_adding1.txtb_phone.Text.Remove(frmMain.Uc_customer_adding1.txtb_phone.Text.Length - 1)
        End If

        frmMain.Uc_customer_adding1.txtb_phone.SelectionLength = 0
        ' Caps the phone number at 11 characters.
        frmMain.Uc_customer_adding1.txtb_phone.MaxLength = 11

    End Sub

    ''' <summary>
    ''' Removes the last character of the PAN box when a character outside the pattern's class, such
    ''' as a space or a symbol, is present.
    ''' </summary>
    Public Sub regexPAN()

        Try
            If Regex.IsMatch(frmMain.Uc_customer_adding1.txtb_pannum.Text, "[^0-9A-Za-z]") Then
                MessageBox.Show("Please enter only numbers In Item Pan Number", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frmMain.Uc_customer_adding1.txtb_pannum.Text = frmMain.Uc_customer_adding1.txtb_pannum.Text.Remove(frmMain.Uc_customer_adding1.txtb_pannum.Text.Length - 1)
            End If

        Catch ex As Exception

        End Try
    End Sub


    Public Sub regexAadhar()

        Try
            If Not Regex.IsMatch(frmMain.Uc_customer_adding1.txtb_aadharnum.Text, "^\d{4}\s\d{4}\s\d{4}$") And frmMain.Uc_customer_adding1.txtb_aadharnum.Text <> "" Then
                MessageBox.Show("Enter valid aadhar no.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' As in the other checks, the correction is to drop the last character.
                frmMain.Uc_customer_adding1.txtb_aadharnum.Text = frmMain.Uc_customer_adding1.txtb_aadharnum.Text.Remove(frmMain.Uc_customer_adding1.txtb_aadharnum.Text.Length - 1)
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Removes the last character of the name box when it contains a character outside the class,
    ''' such as a digit; for example, Ravi1 becomes Ravi.
    ''' </summary>
    Public Sub regexCustName()
        Try
            If Regex.IsMatch(frmMain.Uc_customer_adding1.txtb_name.Text, "[^A-Za-z\s]") Then
                MessageBox.Show("Please enter only alphabet in Customer name", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frmMain.Uc_customer_adding1.txtb_name.Text = frmMain.Uc_customer_adding1.txtb_name.Text.Remove(frmMain.Uc_customer_adding1.txtb_name.Text.Length - 1)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Applies the same correction to the code box. Letters, digits and whitespace pass, so CUS12
    ''' is left alone.
    ''' </summary>
    Public Sub regexCustCode()
        Try
            If Regex.IsMatch(frmMain.Uc_customer_adding1.txtb_code.Text, "[^0-9A-Za-z\s]") Then
                MessageBox.Show("Please enter only numbers in Customer code", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frmMain.Uc_customer_adding1.txtb_code.Text = frmMain.Uc_customer_adding1.txtb_code.Text.Remove(frmMain.Uc_customer_adding1.txtb_code.Text.Length - 1)
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Sets flaggst for add_cus. An empty box counts as valid; otherwise the text must be the
    ''' 15-character GSTIN shape. This method marks the box through ErrorProvider1, while add_cus
    ''' reports the same failure through ErrorProvider7.
    ''' </summary>
    Public Sub regexGSTIN()
        Try
            If frmMain.Uc_customer_adding1.txtb_gstinnum.Text <> "" Then
                ' The pattern is two digits, five capitals, four digits, one capital, one digit,
                ' the letter Z, then one capital or digit; for example, 27ABCDE1234F1Z5 matches.
                ' Lower-case letters do not.
                Dim gstinformat As String = "^\d{2}" + "[A-Z]{5}" + "\d{4}" + "[A-Z]{1}" + "\d" + "[Z]{1}" + "[A-Z\d]{1}$"
                If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_customer_adding1.txtb_gstinnum.Text, gstinformat) Then
                    frmMain.Uc_customer_adding1.ErrorProvider1.Clear()
                    flaggst = True
                Else
                    frmMain.Uc_customer_adding1.ErrorProvider1.SetError(frmMain.Uc_customer_adding1.txtb_gstinnum, "Not a valid GST Number!")
                    flaggst = False
                End If
            Else
                flaggst = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Compares the typed code with every code of the selected company and, on a match, clears the
    ''' box and returns focus to it. It runs when focus leaves the code box; add_cus does not call
    ''' it, so a duplicate code is caught only if this runs first.
    ''' </summary>
    Public Sub CheckCustExist()
        Try
            Dim cust_data = From txt As DataRow In frmMain.dtcust.Rows
                            Where txt("cmpny_name") = My.Settings.company_selected
                            Select txt
            For Each row1 As DataRow In cust_data
                If row1("cust_code") = frmMain.Uc_customer_adding1.txtb_code.Text Then
                    MessageBox.Show("Customer Code already exist.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' Once the box is cleared, later rows are compared against empty text, so the
                    ' message appears at most once per call unless some row has an empty code.
                    frmMain.Uc_customer_adding1.txtb_code.Text = ""
                    frmMain.Uc_customer_adding1.txtb_code.Focus()
                Else

                End If
            Next
        Catch ex As Exception

        End Try


    End Sub

End Module
