Imports System.Text.RegularExpressions
Imports Microsoft.Win32

''' <summary>
''' Manages the item master for the company held in My.Settings.company_selected, with
''' frmMain.dtitem as the shared in-memory table that every routine reads or edits and the
''' item-adding control's grid, combos and text boxes as the view. Adding, editing and deleting
''' change dtitem directly; ClearData then resets the form, refills the GST and unit combos, the
''' grid and the search autocomplete, and proposes the next item code. Search works in two steps:
''' fillSearchData loads autocomplete values for the mode chosen in cmb_search (1 name, 2 size, 3
''' unit), then search_bar filters the grid by an exact match on that field. The regex routines
''' strip the last character whenever a non-numeric one is typed.
''' </summary>
Module module_item

    Sub fillSearchData()

        ' Clears the search text and reloads the grid with every item of the company first, so a
        ' change of search mode starts from the full list.
        frmMain.Uc_item_adding1.txtsearch.Text = ""
        fillItemsInGrid()
        If frmMain.Uc_item_adding1.cmb_search.SelectedIndex = 1 Then
            FillSearchResult_itemname()
        ElseIf frmMain.Uc_item_adding1.cmb_search.SelectedIndex = 2 Then
            FillSearchResult_itemsize()
        ElseIf frmMain.Uc_item_adding1.cmb_search.SelectedIndex = 3 Then
            FillSearchResult_itemunit()
        End If
        frmMain.Uc_item_adding1.txtsearch.Focus()

    End Sub

    Sub FillSearchResult_itemname()

        ' Autocomplete gets one entry per item of the selected company, duplicates included. On
        ' any error the text box keeps its previous custom source, because the exception is
        ' swallowed before the assignment.
        Dim list As New AutoCompleteStringCollection
        Try
            For Each row As DataRow In frmMain.dtitem.Rows
                If row("cmpny_name") = My.Settings.company_selected Then
                    list.Add(row("item_name"))
                End If
            Next
            frmMain.Uc_item_adding1.txtsearch.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_item_adding1.txtsearch.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_item_adding1.txtsearch.AutoCompleteCustomSource = list
        Catch ex As Exception
        End Try

    End Sub

    Sub FillSearchResult_itemunit()

        ' Same as the item-name source but built from the unit column, so each unit appears once
        ' per item that uses it.
        Dim list As New AutoCompleteStringCollection
        Try
            For Each row As DataRow In frmMain.dtitem.Rows
                If row("cmpny_name") = My.Settings.company_selected Then
                    list.Add(row("unit"))
                End If
            Next
            frmMain.Uc_item_adding1.txtsearch.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_item_adding1.txtsearch.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_item_adding1.txtsearch.AutoCompleteCustomSource = list
        Catch ex As Exception
        End Try

    End Sub

    Sub search_bar()

        ' An empty search box stops the search here, so the branches below always have text to
        ' compare.
        If frmMain.Uc_item_adding1.txtsearch.Text = "" Then
            MessageBox.Show("Enter what you want to search.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            frmMain.Uc_item_adding1.txtsearch.Focus()
            Exit Sub
        End If

        If frmMain.Uc_item_adding1.cmb_search.SelectedIndex = 1 And frmMain.Uc_item_adding1.txtsearch.Text <> "" Then

            ' Exact, case-sensitive equality on item_name within the selected company; partial
            ' text finds nothing. The grid is cleared before rows are added, so no matches leave
            ' it empty.
            Dim items = From txt In frmMain.dtitem.Rows() Where txt.Item("cmpny_name") = My.Settings.company_selected And txt.Item("item_name") = frmMain.Uc_item_adding1.txtsearch.Text
            frmMain.Uc_item_adding1.dgv_view_item_id.Rows.Clear()
            For Each row In items
                Dim itemfound(6) As String
                itemfound(0) = row.Item("item_code").ToString()
                itemfound(1) = row.Item("item_name").ToString()
                itemfound(2) = row.Item("itemsize").ToString()
                itemfound(3) = row.Item("hsn_code").ToString()
                itemfound(4) = row.Item("unit").ToString()
                itemfound(5) = row.Item("price").ToString()
                itemfound(6) = row.Item("gst").ToString()
                frmMain.Uc_item_adding1.dgv_view_item_id.Rows.Add(itemfound)
            Next row

        ElseIf frmMain.Uc_item_adding1.cmb_search.SelectedIndex = 2 And frmMain.Uc_item_adding1.txtsearch.Text <> "" Then

            ' Same filter on itemsize; array slots 0 to 6 follow the grid's column order.
            Dim items = From txt In frmMain.dtitem.Rows() Where txt.Item("cmpny_name") = My.Settings.company_selected And txt.Item("itemsize") = frmMain.Uc_item_adding1.txtsearch.Text
            frmMain.Uc_item_adding1.dgv_view_item_id.Rows.Clear()
            For Each row In items
                Dim itemfound(6) As String
                itemfound(0) = row.Item("item_code").ToString()
                itemfound(1) = row.Item("item_name").ToString()
                itemfound(2) = row.Item("itemsize").ToString()
                itemfound(3) = row.Item("hsn_code").ToString()
                itemfound(4) = row.Item("unit").ToString()
                itemfound(5) = row.Item("price").ToString()
                itemfound(6) = row.Item("gst").ToString()
                frmMain.Uc_item_adding1.dgv_view_item_id.Rows.Add(itemfound)
            Next row
        ElseIf frmMain.Uc_item_adding1.cmb_search.SelectedIndex = 3 And frmMain.Uc_item_adding1.txtsearch.Text <> "" Then

            ' Same filter on unit.
            Dim items = From txt In frmMain.dtitem.Rows() Where txt.Item("cmpny_name") = My.Settings.company_selected And txt.Item("unit") = frmMain.Uc_item_adding1.txtsearch.Text
            frmMain.Uc_item_adding1.dgv_view_item_id.Rows.Clear()
            For Each row In items
                Dim itemfound(6) As String
                itemfound(0) = row.Item("item_code").ToString()
                itemfound(1) = row.Item("item_name").ToString()
                itemfound(2) = row.Item("itemsize").ToString()
                itemfound(3) = row.Item("hsn_code").ToString()
                itemfound(4) = row.Item("unit").ToString()
                itemfound(5) = row.Item("price").ToString()
                itemfound(6) = row.Item("gst").ToString()
                frmMain.Uc_item_adding1.dgv_view_item_id.Rows.Add(itemfound)
            Next row
        Else

            ' Reached only when cmb_search is not on index 1, 2 or 3, for example on an index-0
            ' placeholder.
            MessageBox.Show("No data found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End If

    End Sub

    Sub FillSearchResult_itemsize()

        ' Builds the autocomplete list from the size column of the selected company's items.
        Dim list As New AutoCompleteStringCollection
        Try
            For Each row As DataRow In frmMain.dtitem.Rows
                If row("cmpny_name") = My.Settings.company_selected Then
                    list.Add(row("itemsize"))
                End If
            Next
            frmMain.Uc_item_adding1.txtsearch.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_item_adding1.txtsearch.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_item_adding1.txtsearch.AutoCompleteCustomSource = list
        Catch ex As Exception
        End Try

    End Sub

    Sub formatPrice()
        Try
            ' Rewrites the price with two decimals, e.g. "12.5" becomes "12.50"; text that CDbl
            ' cannot parse is left as it is.
            frmMain.Uc_item_adding1.txtb_price.Text = Format(CDbl(frmMain.Uc_item_adding1.txtb_price.Text), "0.00")
        Catch ex As Exception

        End Try

    End Sub

    Sub add_gst()

        ' Index 1 of cmbgst is the "Add GST" entry put there by fillItemGST; choosing it shows the
        ' shared extra-entry panel, and any other choice hides it.
        If frmMain.Uc_item_adding1.cmbgst.SelectedItem = "Add GST" Then
            frmMain.Uc_item_additional1.Show()
        Else
            frmMain.Uc_item_additional1.Hide()
        End If

    End Sub

    Sub add_unit()

        ' Same panel as add_gst, shown for the "Add Unit" entry that fillItemUnit places at index
        ' 1.
        If frmMain.Uc_item_adding1.cmb_unit.SelectedItem = "Add Unit" Then
            frmMain.Uc_item_additional1.Show()
        Else
            frmMain.Uc_item_additional1.Hide()
        End If

    End Sub

    Sub ErrorProvClear()

        ' Each ErrorProvider serves one field of item_add, so all five are cleared before a new
        ' error is set and only one message shows at a time.
        frmMain.Uc_item_adding1.ErrorProvider1.Clear()
        frmMain.Uc_item_adding1.ErrorProvider2.Clear()
        frmMain.Uc_item_adding1.ErrorProvider3.Clear()
        frmMain.Uc_item_adding1.ErrorProvider4.Clear()
        frmMain.Uc_item_adding1.ErrorProvider5.Clear()

    End Sub

    Sub item_add()

        ' Checks run in form order and stop at the first failure: code, name, unit, price, GST.
        ' Index 0 of both combos is the "--select--" placeholder.
        If frmMain.Uc_item_adding1.txtb_itemcode.Text = "" Then
            ErrorProvClear()
            frmMain.Uc_item_adding1.ErrorProvider1.SetError(frmMain.Uc_item_adding1.txtb_itemcode, "Enter item code.")
            frmMain.Uc_item_adding1.txtb_itemcode.Focus()
        ElseIf frmMain.Uc_item_adding1.txtb_itemname.Text = "" Then
            ErrorProvClear()

            frmMain.Uc_item_adding1.ErrorProvider2.SetError(frmMain.Uc_item_adding1.txtb_itemname, "Enter item name.")
            frmMain.Uc_item_adding1.txtb_itemname.Focus()
        ElseIf frmMain.Uc_item_adding1.cmb_unit.SelectedIndex = 0 Then
            ErrorProvClear()

            frmMain.Uc_item_adding1.ErrorProvider3.SetError(frmMain.Uc_item_adding1.cmb_unit, "Select Unit.")
            frmMain.Uc_item_adding1.cmb_unit.Focus()
        ElseIf frmMain.Uc_item_adding1.txtb_price.Text = "" Then
            ErrorProvClear()

            frmMain.Uc_item_adding1.ErrorProvider4.SetError(frmMain.Uc_item_adding1.txtb_price, "Enter item price.")
            frmMain.Uc_item_adding1.txtb_price.Focus()
        ElseIf frmMain.Uc_item_adding1.cmbgst.SelectedIndex = 0 Then
            ErrorProvClear()

            frmMain.Uc_item_adding1.ErrorProvider5.SetError(frmMain.Uc_item_adding1.cmbgst, "Select GST.")
            frmMain.Uc_item_adding1.cmbgst.Focus()
        Else
            Try
                If Not frmMain.Uc_item_adding1.txtb_itemname.Text = "" Then
                    ' Names containing parentheses are refused before any row is created.
                    If frmMain.Uc_item_adding1.txtb_itemname.Text.Contains("(") Or frmMain.Uc_item_adding1.txtb_itemname.Text.Contains(")") Then
                        MessageBox.Show("Do not use '(' and ')' symbols.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        frmMain.Uc_item_adding1.txtb_itemname.Focus()
                        Exit Sub
                    End If
                End If

                Dim dr1 As DataRow
                ' The new row is built from the form and tagged with the selected company, which
                ' is the key every filter in this module uses.
                dr1 = frmMain.dtitem.NewRow
                dr1("item_code") = frmMain.Uc_item_adding1.txtb_itemcode.Text
                dr1("item_name") = frmMain.Uc_item_adding1.txtb_itemname.Text
                dr1("hsn_code") = frmMain.Uc_item_adding1.txtb_hsncode.Text
                dr1("unit") = frmMain.Uc_item_adding1.cmb_unit.SelectedItem
                dr1("price") = frmMain.Uc_item_adding1.txtb_price.Text
                dr1("gst") = frmMain.Uc_item_adding1.cmbgst.SelectedItem
                dr1("itemsize") = frmMain.Uc_item_adding1.txtsize.Text
                dr1("cmpny_name") = My.Settings.company_selected
                frmMain.dtitem.Rows.Add(dr1)

                ' The saved barcode counter goes up by one for each item added; it is persisted at
                ' once so the next code survives a restart.
                My.Settings.bar_id = Val(My.Settings.bar_id) + 1
                My.Settings.Save()

                ' Setting barcode_id to 1 makes ClearData load the counter from My.Settings.bar_id
                ' when it builds the next item code.
                Purchase_module.barcode_id = 1
                MessageBox.Show("Item Added Successfully", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ClearData()
            Catch ex As Exception

            End Try
        End If

    End Sub

    Sub fillItemsInGrid()

        Try
            ' Rebuilds the grid from dtitem, keeping only the selected company's rows; any error
            ' stops the fill and leaves the rows added so far.
            frmMain.Uc_item_adding1.dgv_view_item_id.Rows.Clear()
            For Each row As DataRow In frmMain.dtitem.Rows
                If row("cmpny_name") = My.Settings.company_selected Then
                    Dim itemfound(6) As String
                    itemfound(0) = row("item_code").ToString()
                    itemfound(1) = row("item_name").ToString()
                    itemfound(2) = row("itemsize").ToString()
                    itemfound(3) = row("hsn_code").ToString()
                    itemfound(4) = row("unit").ToString()
                    itemfound(5) = row("price").ToString()
                    itemfound(6) = row("gst").ToString()
                    frmMain.Uc_item_adding1.dgv_view_item_id.Rows.Add(itemfound)
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

    Sub modifyItem()

        ' Writes the edited grid cells of each selected row back into the dtitem row with the same
        ' code and company. Quotes are doubled so the Select filter stays valid.
        For Each row As DataGridViewRow In frmMain.Uc_item_adding1.dgv_view_item_id.SelectedRows()
            Dim id As String = frmMain.Uc_item_adding1.dgv_view_item_id.Rows(row.Index).Cells(0).Value
            Dim Found As DataRow() = frmMain.dtitem.Select("Item_code = '" & Replace(id, "'", "''") & "' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
            If Found.Count > 0 Then
                Try
                    ' The name is stored before the checks below, so it stays changed even if a
                    ' later empty cell ends the update.
                    Found(0).Item("item_name") = frmMain.Uc_item_adding1.dgv_view_item_id.Rows(row.Index).Cells("item_name").Value
                    ' An empty HSN, price or GST cell is put back from the stored row and the
                    ' whole update stops; fields already written keep their new values.
                    If frmMain.Uc_item_adding1.dgv_view_item_id.Rows(row.Index).Cells("hsn_code").Value = "" Then
                        MessageBox.Show("Enter HSN Code.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        frmMain.Uc_item_adding1.dgv_view_item_id.Rows(row.Index).Cells("hsn_code").Value = Found(0).Item("hsn_code")

                        Exit Sub
                    End If
                    Found(0).Item("hsn_code") = frmMain.Uc_item_adding1.dgv_view_item_id.Rows(row.Index).Cells("hsn_code").Value


                    If frmMain.Uc_item_adding1.dgv_view_item_id.Rows(row.Index).Cells("price").Value = "" Then
                        MessageBox.Show("Enter price.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        frmMain.Uc_item_adding1.dgv_view_item_id.Rows(row.Index).Cells("price").Value = Found(0).Item("price")
                        Exit Sub
                    End If
                    Found(0).Item("price") = frmMain.Uc_item_adding1.dgv_view_item_id.Rows(row.Index).Cells("price").Value


                    If frmMain.Uc_item_adding1.dgv_view_item_id.Rows(row.Index).Cells("gst").Value = "" Then
                        MessageBox.Show("Enter gst.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        frmMain.Uc_item_adding1.dgv_view_item_id.Rows(row.Index).Cells("gst").Value = Found(0).Item("gst")
                        Exit Sub
                    End If
                    Found(0).Item("gst") = frmMain.Uc_item_adding1.dgv_view_item_id.Rows(row.Index).Cells("gst").Value

                    ' Only the in-memory table has changed at this point; enabling btn_save lets
                    ' the user persist it.
                    frmMain.Uc_item_adding1.btn_save.Enabled = True
                    MessageBox.Show("Updated Successfully", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Catch ex As Exception

                End Try
            Else
                MessageBox.Show("Please choose item.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub

            End If
        Next
    End Sub

    Sub deleteItem()

        For Each row As DataGridViewRow In frmMain.Uc_item_adding1.dgv_view_item_id.SelectedRows()
            Dim id As String = frmMain.Uc_item_adding1.dgv_view_item_id.Rows(row.Index).Cells(0).Value
            ' Looks up the row by item code and company as modifyItem does, then asks for
            ' confirmation for each selected row.
            Dim Found As DataRow() = frmMain.dtitem.Select("Item_code = '" & Replace(id, "'", "''") & "' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
            If Found.Count > 0 Then
                If MessageBox.Show("Are you sure want to delete?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' DataRow.Delete marks the row deleted (or removes it if it was only added),
                    ' and ClearData then redraws the grid from the table once all are asked.
                    Found(0).Delete()
                End If
            Else
                MessageBox.Show("Select item to delete.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Next
        ClearData()
    End Sub

    Sub ClearData()

        ' Refills both combos first so that index 0 exists when the selections below are reset.
        fillItemGST()
        fillItemUnit()
        frmMain.Uc_item_adding1.txtb_itemname.Text = ""
        frmMain.Uc_item_adding1.txtb_hsncode.Text = ""
        frmMain.Uc_item_adding1.cmb_unit.SelectedIndex = 0
        frmMain.Uc_item_adding1.txtb_price.Text = ""
        frmMain.Uc_item_adding1.txtsize.Text = ""
        frmMain.Uc_item_adding1.cmbgst.SelectedIndex = 0
        frmMain.Uc_item_adding1.cmb_search.SelectedIndex = 1
        FillSearchResult_itemname()
        frmMain.Uc_item_adding1.txtb_itemcode.Enabled = True
        fillItemsInGrid()
        ErrorProvClear()
        ' defaultItemCode fills the code box, but the lines below overwrite it with the
        ' abbreviation and counter form.
        defaultItemCode()
        Purchase_module.barcode_id = 1

        Dim abv As String
        ' With no saved abbreviation the prefix is the first three letters of "ITEM", that is
        ' "ITE".
        If My.Settings.abv = "" Then
            Dim s = "ITEM"
            Dim asd = s.Substring(0, 3)
            abv = asd
        Else
            abv = My.Settings.abv
        End If
        If Purchase_module.barcode_id = 1 Then
            Purchase_module.barcode_id = My.Settings.bar_id

        End If
        ' The counter is padded to seven digits: with prefix "ITE" and bar_id 42 the code becomes
        ' "ITE0000042".
        frmMain.Uc_item_adding1.txtb_itemcode.Text = abv & (Val(Purchase_module.barcode_id)).ToString("0000000")

    End Sub

    Sub defaultItemCode()

        ' Takes the selected company's last item in table order and adds one to its number:
        ' "ITEM12" gives "ITEM13", and a company with no items gets "ITEM1". A last code in the
        ' abbreviation and counter form that ClearData gives, such as "ITE0000042", counts as 0.
        Dim Found1 As DataRow() = frmMain.dtitem.Select("cmpny_name = '" & Replace(My.Settings.company_selected, "'", "''") & "'")
        If Val(Found1.Length) = Val(0) Then
            frmMain.Uc_item_adding1.txtb_itemcode.Text = "ITEM" & 1
        Else
            Dim x As Integer
            x = Val(Found1(Found1.Length - 1)("item_code").ToString.ToUpper.Replace("ITEM", ""))
            x = x + 1
            frmMain.Uc_item_adding1.txtb_itemcode.Text = "ITEM" & x
        End If

    End Sub

    Sub fillItemUnit()

        Try
            ' The unit list is cleared first and refilled when the registry value Data4 reads
            ' "silver", "gold" or "diamond"; otherwise, or if the key or value is missing, it stays empty.
            frmMain.Uc_item_adding1.cmb_unit.Items.Clear()
            Dim reg As RegistryKey
            Dim obj As Object
            Dim myarray As String
            reg = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
            obj = reg.GetValue("Data4")
            myarray = obj.ToString()
            If myarray.Equals("silver") Or myarray.Equals("gold") Or myarray.Equals("diamond") Then
                frmMain.Uc_item_adding1.cmb_unit.Items.Clear()
                frmMain.Uc_item_adding1.cmb_unit.Items.Add("    --select--")
                frmMain.Uc_item_adding1.cmb_unit.Items.Add("Add Unit")
                ' Units come from dtunit for the selected company, with duplicates removed, after
                ' the placeholder and "Add Unit" entries at indexes 0 and 1.
                Dim items = From txt In frmMain.dtunit.Rows() Where txt.Item("cmpny_name") = My.Settings.company_selected Select txt.Item("unit")
                For Each item In items.Distinct
                    frmMain.Uc_item_adding1.cmb_unit.Items.Add(item)
                Next
                frmMain.Uc_item_adding1.cmb_unit.SelectedIndex = 0
            Else

            End If
        Catch ex As Exception

        End Try

    End Sub

    Sub fillItemGST()

        Try
            frmMain.Uc_item_adding1.cmbgst.Items.Clear()
            ' GST values come from dtitemdetail for the selected company, duplicates removed;
            ' empty values are skipped below so the list holds only real rates after the two fixed
            ' entries.
            Dim items = From txt In frmMain.dtitemdetail.Rows() Where txt.Item("cmpny_name") = My.Settings.company_selected Select txt.Item("gst") Distinct
            frmMain.Uc_item_adding1.cmbgst.Items.Add("     --select--")
            frmMain.Uc_item_adding1.cmbgst.Items.Add("Add GST")
            For Each item In items
                If item.ToString = "" Then
                    Continue For
                End If
                frmMain.Uc_item_adding1.cmbgst.Items.Add(item.ToString)
            Next
            frmMain.Uc_item_adding1.cmbgst.SelectedIndex = 0

        Catch ex As Exception

        End Try

    End Sub

    Sub regexHSN()

        Try
            ' Matches any character that is not a digit. Only the last character is removed, which
            ' undoes a single keystroke typed at the end of the text.
            Dim m As Match = Regex.Match(frmMain.Uc_item_adding1.txtb_hsncode.Text, "[^0-9]")

            If m.Success Then
                MessageBox.Show("Enter only numbers in HSN Code", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frmMain.Uc_item_adding1.txtb_hsncode.Text = frmMain.Uc_item_adding1.txtb_hsncode.Text.Remove(frmMain.Uc_item_adding1.txtb_hsncode.Text.Length - 1)
                frmMain.Uc_item_adding1.txtb_hsncode.Focus()
            End If
            ' HSN input is capped at eight characters.
            frmMain.Uc_item_adding1.txtb_hsncode.MaxLength = 8
        Catch ex As Exception

        End Try

    End Sub

    Sub regexItemPrice()

        Try
            ' The class accepts digits, commas, carets and periods; any other character triggers
            ' the message and the last character is dropped.
            Dim m As Match = Regex.Match(frmMain.Uc_item_adding1.txtb_price.Text, "[^0-9,^.]")

            If m.Success Then
                MessageBox.Show("Enter only numbers in Price", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frmMain.Uc_item_adding1.txtb_price.Text = frmMain.Uc_item_adding1.txtb_price.Text.Remove(frmMain.Uc_item_adding1.txtb_price.Text.Length - 1)
                frmMain.Uc_item_adding1.txtb_price.Focus()
            End If

        Catch ex As Exception

        End Try

    End Sub

End Module
