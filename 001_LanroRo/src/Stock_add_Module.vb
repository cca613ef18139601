Imports Microsoft.Win32
''' <summary>
''' Shared procedures behind two controls on frmMain: the stock entry control, Uc_stockAdd1, and the
''' stock search control, Uc_search_show_Stocks1. They read and write the in-memory tables
''' frmMain.dtstock, dtunit, dtitemdetail and dtsup. Every query keeps only rows whose cmpny_name
''' equals My.Settings.company_selected. Grid queries also keep only rows whose deadstock is "no".
''' Results go into the controls' combos, grids and autocomplete sources.
''' </summary>
Module Stock_add_Module

    ''' <summary>
    ''' Column name picked by viewStockLoad: item_name, category, sup_name, item_code or rack_no.
    ''' dgv_Stockdetails reads it to decide which column to match. Until viewStockLoad has set it,
    ''' no branch in dgv_Stockdetails matches and a search does nothing.
    ''' </summary>
    Dim var As String
    ''' <summary>
    ''' Copies the sub-unit of the unit chosen in cmbunit into txtsubunit. It scans dtunit for rows
    ''' of the selected company with that unit. If several rows match, the last one wins. A blank
    ''' subunit clears the box. Any exception is swallowed, so the box then keeps its old text.
    ''' </summary>
    Public Sub defaultSubunitSelected()
        Try
            Dim gst_rate As String
            Dim subunitnm As String
            Dim r As Integer = 0
            ' Example: dtunit holds unit "Box", subunit "Piece" for the selected company, and
            ' cmbunit shows "Box". The loop then sets txtsubunit to "Piece".
            For Each row As DataRow In frmMain.dtunit.Rows.Cast(Of DataRow).Where(Function(txt) ((txt.Item("unit") = frmMain.Uc_stockAdd1.cmbunit.SelectedItem) And (txt.Item("cmpny_name") = My.Settings.company_selected)))
                subunitnm = row.Item("subunit").ToString
                If subunitnm = "" Then
                    frmMain.Uc_stockAdd1.txtsubunit.Text = ""
                Else
                    frmMain.Uc_stockAdd1.txtsubunit.Text = subunitnm
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears every error icon on the stock control. Stckadd calls it before each SetError, so only
    ''' the latest validation problem shows an icon. ClearData calls it so a fresh form starts
    ''' without icons.
    ''' </summary>
    Public Sub ErrorProvClear()
        frmMain.Uc_stockAdd1.ErrorProvider1.Clear()
        frmMain.Uc_stockAdd1.ErrorProvider2.Clear()
        frmMain.Uc_stockAdd1.ErrorProvider3.Clear()
        frmMain.Uc_stockAdd1.ErrorProvider4.Clear()
        frmMain.Uc_stockAdd1.ErrorProvider5.Clear()
        frmMain.Uc_stockAdd1.ErrorProvider6.Clear()
        frmMain.Uc_stockAdd1.ErrorProvider7.Clear()
        frmMain.Uc_stockAdd1.ErrorProvider8.Clear()
        frmMain.Uc_stockAdd1.ErrorProvider9.Clear()
        frmMain.Uc_stockAdd1.ErrorProvider1.Clear()
    End Sub

    ''' <summary>
    ''' Works on each selected row of the stock grid. If its item_name cell contains any character
    ''' of the class below, the last character of the cell is dropped. Example: "Rice#" becomes
    ''' "Rice".
    ''' </summary>
    Public Sub regexGridname()
        For Each idx As DataGridViewRow In frmMain.Uc_stockAdd1.dgv_StockAdd.SelectedRows
            Dim row As String = frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("item_name").Value
            ' Mono raises CellValueChanged while Rows.Add is still filling a new row, before its
            ' name is set; .NET fills the row first and raises nothing.
            If row Is Nothing Then Continue For
            ' The class covers colon, dollar, hash, percent, at, exclamation, caret, tilde,
            ' backtick, question mark, double quote (written "" inside the VB literal), angle
            ' brackets and pipe.
            If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("item_name").Value, "[\:\$:#%\@\!\^\~\`\?""<>|]") Then
                frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("item_name").Value = frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("item_name").Value.Remove((frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("item_name").Value.Length() - 1))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Adds one stock item from the entry form. Fields are checked in a fixed order. The first
    ''' failure clears all icons, marks that field on ErrorProvider1, focuses it and exits, so the
    ''' user sees one problem at a time. When every check passes, a new dtstock row is built and
    ''' added. bar_id is then raised and saved, and ClearData resets the form with the next item
    ''' code.
    ''' </summary>
    Public Sub Stckadd()
        If frmMain.Uc_stockAdd1.txtb_itemid.Text = "" Then
            ErrorProvClear()
            frmMain.Uc_stockAdd1.ErrorProvider1.SetError(frmMain.Uc_stockAdd1.txtb_itemid, "Enter item code.")
            frmMain.Uc_stockAdd1.txtb_itemid.Focus()
            Exit Sub
        End If
        If frmMain.Uc_stockAdd1.txtb_itemname.Text = "" Then
            ErrorProvClear()
            frmMain.Uc_stockAdd1.ErrorProvider1.SetError(frmMain.Uc_stockAdd1.txtb_itemname, "Enter item name")
            frmMain.Uc_stockAdd1.txtb_itemname.Focus()
            Exit Sub
        End If
        ' fillUnit puts "--select--" at index 0 and "Add Unit" at index 1. Both are rejected here,
        ' as is -1 (nothing selected), so only a real unit can be saved.
        If frmMain.Uc_stockAdd1.cmbunit.SelectedIndex = 0 Or frmMain.Uc_stockAdd1.cmbunit.SelectedIndex = -1 Or frmMain.Uc_stockAdd1.cmbunit.SelectedItem = "Add Unit" Then
            ErrorProvClear()
            frmMain.Uc_stockAdd1.ErrorProvider1.SetError(frmMain.Uc_stockAdd1.cmbunit, "Enter Unit.")
            frmMain.Uc_stockAdd1.cmbunit.Focus()
            Exit Sub
        End If
        ' Same rule for GST: index 0 is "--select--", "Add GST" is the add entry from fillGST, and
        ' -1 means no choice.
        If frmMain.Uc_stockAdd1.cmbgst.SelectedIndex = 0 Or frmMain.Uc_stockAdd1.cmbgst.SelectedIndex = -1 Or frmMain.Uc_stockAdd1.cmbgst.SelectedItem = "Add GST" Then
            ErrorProvClear()
            frmMain.Uc_stockAdd1.ErrorProvider1.SetError(frmMain.Uc_stockAdd1.cmbgst, "Select GST.")
            frmMain.Uc_stockAdd1.cmbgst.Focus()
            Exit Sub
        End If
        If frmMain.Uc_stockAdd1.txtb_qty.Text = "" Then
            ErrorProvClear()
            frmMain.Uc_stockAdd1.ErrorProvider1.SetError(frmMain.Uc_stockAdd1.txtb_qty, "Enter Quantity.")
            frmMain.Uc_stockAdd1.txtb_qty.Focus()
            Exit Sub
        End If
        ' A purchase price of "0" counts as missing. ClearData sets the box to "0", so a freshly
        ' cleared form cannot be saved until a real price is typed. Sale price below is only
        ' checked for empty, so its default "0" passes.
        If frmMain.Uc_stockAdd1.txtb_Purchase_price.Text = "0" Or frmMain.Uc_stockAdd1.txtb_Purchase_price.Text = "" Then
            ErrorProvClear()
            frmMain.Uc_stockAdd1.ErrorProvider1.SetError(frmMain.Uc_stockAdd1.txtb_Purchase_price, "Enter Purchase Price.")
            frmMain.Uc_stockAdd1.txtb_Purchase_price.Focus()
            Exit Sub
        End If
        If frmMain.Uc_stockAdd1.txt_sale.Text = "" Then
            ErrorProvClear()
            frmMain.Uc_stockAdd1.ErrorProvider1.SetError(frmMain.Uc_stockAdd1.txt_sale, "Enter Sell Price.")
            frmMain.Uc_stockAdd1.txt_sale.Focus()
            Exit Sub
        End If
        Try
            Dim stock As DataRow
            Dim gst_rate As String
            Dim subunitnm As String
            Dim subunit_val As Integer
            Dim r As Integer = 0
            ' Finds the sub-unit conversion factor for the chosen unit and company. A unit without
            ' a subunit gives factor 0. Otherwise Val reads subunit_value and the result is
            ' rounded into the Integer subunit_val. Example: "12" gives 12, and "2.6" becomes 3.
            For Each row As DataRow In frmMain.dtunit.Rows.Cast(Of DataRow).Where(Function(txt) ((txt.Item("unit") = frmMain.Uc_stockAdd1.cmbunit.SelectedItem) And (txt.Item("cmpny_name") = My.Settings.company_selected)))
                subunitnm = row.Item("subunit").ToString
                If subunitnm = "" Then
                    subunit_val = "0"
                Else
                    subunit_val = Val(row("subunit_value"))
                End If
            Next
            ' NewRow only creates a detached row with dtstock's columns. The row is not in the
            ' table, and no query sees it, until Rows.Add at the end.
            stock = frmMain.dtstock.NewRow
            stock.Item("item_code") = frmMain.Uc_stockAdd1.txtb_itemid.Text
            stock.Item("item_name") = frmMain.Uc_stockAdd1.txtb_itemname.Text
            stock.Item("unit") = frmMain.Uc_stockAdd1.cmbunit.SelectedItem
            stock.Item("gst") = frmMain.Uc_stockAdd1.cmbgst.SelectedItem
            stock.Item("qty_unit") = frmMain.Uc_stockAdd1.txtb_qty.Text
            stock.Item("sup_name") = frmMain.Uc_stockAdd1.txtb_suppliername.Text
            stock.Item("pur_price") = frmMain.Uc_stockAdd1.txtb_Purchase_price.Text
            stock.Item("hsn_code") = frmMain.Uc_stockAdd1.txthsn.Text
            ' An empty HSN box is stored as "0", so hsn_code never holds an empty string for rows
            ' added here.
            If stock.Item("hsn_code") = "" Then
                stock.Item("hsn_code") = "0"
            End If
            stock.Item("manuf_cost") = frmMain.Uc_stockAdd1.txt_man_cost.Text
            stock.Item("profit") = frmMain.Uc_stockAdd1.txt_profit.Text
            Dim rack_no As String
            ' "N.A" is the placeholder for no rack. FillSearchResult_rack skips it, so it never
            ' appears as a rack suggestion.
            If frmMain.Uc_stockAdd1.txt_rack.Text = "" Then
                rack_no = "N.A"
            Else
                rack_no = frmMain.Uc_stockAdd1.txt_rack.Text
            End If
            ' Index 0 ("--select--") and no selection are both stored as "N.A". The category
            ' autocomplete fillers skip that value.
            If frmMain.Uc_stockAdd1.cmb_category.SelectedIndex = -1 Or frmMain.Uc_stockAdd1.cmb_category.SelectedIndex = 0 Then
                stock.Item("category") = "N.A"
            Else
                stock.Item("category") = frmMain.Uc_stockAdd1.cmb_category.SelectedItem
            End If
            Dim exp_chk As String
            Dim serial_chk As String
            Dim size_chk As String

            ' The yes/no radio pairs become the text "yes" or "no". If neither button of a pair is
            ' checked, the variable stays Nothing. ClearData checks the "no" buttons, so after a
            ' reset each pair has a value.
            If frmMain.Uc_stockAdd1.rdb_no.Checked = True Then
                exp_chk = "no"
            ElseIf frmMain.Uc_stockAdd1.rdb_yes.Checked = True Then
                exp_chk = "yes"
            End If

            If frmMain.Uc_stockAdd1.rdb_serial_n.Checked = True Then
                serial_chk = "no"
            ElseIf frmMain.Uc_stockAdd1.rdb_serial_y.Checked = True Then
                serial_chk = "yes"
            End If

            ' With size switched off, or switched on but left empty, itemsize is stored as "-".
            ' FillSearchResult_SizeForSearch excludes "-" from its suggestions.
            If frmMain.Uc_stockAdd1.rdb_size_n.Checked = True Then
                size_chk = "no"
                stock.Item("itemsize") = "-"
            ElseIf frmMain.Uc_stockAdd1.rdb_size_y.Checked = True Then
                size_chk = "yes"
                If frmMain.Uc_stockAdd1.txtsize.Text = "" Then
                    stock.Item("itemsize") = "-"
                Else
                    stock.Item("itemsize") = frmMain.Uc_stockAdd1.txtsize.Text
                End If
            End If
            ' When the picker is left at today's date, the expiry is stored as "N.A".
            ' Otherwise the picker's displayed text is stored as it is.
            If frmMain.Uc_stockAdd1.dtpitem_exp.Value.Date = Date.Today Then
                stock.Item("item_exp") = "N.A"
            Else
                stock.Item("item_exp") = frmMain.Uc_stockAdd1.dtpitem_exp.Text
            End If

            stock.Item("rack_no") = rack_no
            stock.Item("item_exp_chk") = exp_chk
            stock.Item("item_serial_chk") = serial_chk
            stock.Item("item_size_chk") = size_chk
            stock.Item("sale_price") = frmMain.Uc_stockAdd1.txt_sale.Text
            stock.Item("deadstock") = "no"
            ' Group B and C prices come from the customer-group panel. setProfit or
            ' defaultGroupwisePrice fill these boxes with the sale price, and the user may
            ' override them before saving. Group A is not stored in the row.
            stock.Item("prcgrpb") = frmMain.Uc_stockAdd1.Uc_customerGroupAdd1.txtb_prcGrpB.Text
            stock.Item("prcgrpc") = frmMain.Uc_stockAdd1.Uc_customerGroupAdd1.txtb_prcGrpC.Text
            stock.Item("cmpny_name") = My.Settings.company_selected
            stock.Item("subunit") = frmMain.Uc_stockAdd1.txtsubunit.Text
            ' Sub-unit quantity is the unit quantity times the factor found above. Example: qty
            ' "5" with factor 12 gives 60. When no sub-unit is shown, it is "0".
            If frmMain.Uc_stockAdd1.txtsubunit.Text = "" Then
                stock.Item("qty_subunit") = "0"
            Else
                stock.Item("qty_subunit") = (Val(frmMain.Uc_stockAdd1.txtb_qty.Text) * Val(subunit_val))
            End If
            If frmMain.Uc_stockAdd1.txtsubunit.Text = "" Then
                stock.Item("subunit") = ""
            End If

            ' From here the row is part of dtstock, so every company-filtered grid and
            ' autocomplete query built in this module can see it.
            frmMain.dtstock.Rows.Add(stock)
            ' Raising and saving bar_id makes ClearData produce the next code, which persists
            ' across restarts. Example: bar_id 41 becomes 42, and the next code is "ITE0000042"
            ' when no abv is set.
            My.Settings.bar_id = Val(My.Settings.bar_id) + 1
            My.Settings.Save()
            ' Resetting barcode_id to 1 sends ClearData into its branch that loads the number from
            ' bar_id.
            Purchase_module.barcode_id = 1
            MessageBox.Show("Successfully Stock Added", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ClearData()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Accepts the group prices when at least one of B or C is filled. Because of And, only both
    ''' being empty shows the warning. On success the group panel is hidden. The values stay in
    ''' their boxes until Stckadd copies them into the new row.
    ''' </summary>
    Public Sub checkingInGrpwisePrice()
        Try

            If frmMain.Uc_stockAdd1.Uc_customerGroupAdd1.txtb_prcGrpB.Text = "" And frmMain.Uc_stockAdd1.Uc_customerGroupAdd1.txtb_prcGrpC.Text = "" Then
                MessageBox.Show("Enter Price detail.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            Else
                MessageBox.Show("Item price has been set for different customers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                frmMain.Uc_stockAdd1.Uc_customerGroupAdd1.Hide()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the group price panel only when a sale price exists. Since ClearData writes "0" rather
    ''' than "", the panel opens unless the user has emptied the box.
    ''' </summary>
    Public Sub clickToSetPrice()
        If frmMain.Uc_stockAdd1.txt_sale.Text = "" Then
            MessageBox.Show("Enter Price detail.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        Else
            frmMain.Uc_stockAdd1.Uc_customerGroupAdd1.Show()
        End If
    End Sub

    ''' <summary>
    ''' Closes the group price panel and keeps the stock control visible. Prices typed in the panel
    ''' are not cleared, so a later Stckadd still stores them.
    ''' </summary>
    Public Sub can()
        frmMain.Uc_stockAdd1.Uc_customerGroupAdd1.Hide()
        frmMain.Uc_stockAdd1.Show()
    End Sub

    ''' <summary>
    ''' Rebuilds the category combo from dtitemdetail for the selected company. Stckadd and
    ''' ClearData rely on the fixed order: "--select--" at index 0, "Add Category" at index 1, then
    ''' the distinct non-empty categories. Index 0 is selected at the end.
    ''' </summary>
    Public Sub fillCategory()
        Try
            frmMain.Uc_stockAdd1.cmb_category.Items.Clear()
            frmMain.Uc_stockAdd1.cmb_category.Items.Add("--select--")
            frmMain.Uc_stockAdd1.cmb_category.Items.Add("Add Category")
            ' Distinct runs over boxed values, and String overrides Equals, so equal category
            ' texts collapse into one entry. The match is case-sensitive: "Shoes" and "shoes" stay
            ' separate.
            For Each category_res As Object In frmMain.dtitemdetail.Rows.Cast(Of Object).Select(Function(txt) CType(txt, DataRow)).Where(Function(txt) txt.Item("cmpny_name") = My.Settings.company_selected).Select(Function(txt) txt.Item("category")).Distinct()
                If category_res.ToString = "" Then
                Else
                    frmMain.Uc_stockAdd1.cmb_category.Items.Add(category_res.ToString)
                End If
            Next
            frmMain.Uc_stockAdd1.cmb_category.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same construction as fillCategory, applied to the gst column of dtitemdetail. "--select--"
    ''' and "Add GST" come first, empty rates are skipped, and index 0 is selected.
    ''' </summary>
    Public Sub fillGST()
        Try
            frmMain.Uc_stockAdd1.cmbgst.Items.Clear()
            Dim mycollection As IEnumerable(Of Object) = frmMain.dtitemdetail.Rows.Cast(Of Object).Select(Function(txt) CType(txt, DataRow)).Where(Function(txt) txt.Item("cmpny_name") = My.Settings.company_selected).Select(Function(txt) txt.Item("gst")).Distinct()
            frmMain.Uc_stockAdd1.cmbgst.Items.Add("--select--")
            frmMain.Uc_stockAdd1.cmbgst.Items.Add("Add GST")
            For Each unit_result As Object In mycollection
                If unit_result.ToString = "" Then
                Else
                    frmMain.Uc_stockAdd1.cmbgst.Items.Add(unit_result.ToString)
                End If
            Next
            frmMain.Uc_stockAdd1.cmbgst.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds a fresh suggestion list of the company's non-empty sub-units from dtunit for
    ''' txtsubunit. Each call replaces the whole custom source; nothing is appended to an older one.
    ''' </summary>
    Public Sub FillSearchResult_subunit()
        Try
            Dim MyCollection As AutoCompleteStringCollection = New AutoCompleteStringCollection()
            For Each row As DataRow In frmMain.dtunit.Rows
                If row("cmpny_name") = My.Settings.company_selected Then
                    If row("subunit") = "" Then

                    Else
                        MyCollection.Add(row("subunit"))
                    End If

                End If
            Next

            frmMain.Uc_stockAdd1.txtsubunit.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_stockAdd1.txtsubunit.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_stockAdd1.txtsubunit.AutoCompleteCustomSource = MyCollection
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Profit is sale minus the sum of manufacturing cost and purchase price. Example: sale 120,
    ''' manufacturing 10, purchase 90 gives 20. That value is shown, and all three group prices are
    ''' set to the sale price.
    ''' </summary>
    Public Sub setProfit()
        Try
            Dim prof As Double = 0.0
            ' CDbl uses the current culture and throws on empty or non-numeric text. The catch
            ' then leaves the profit box and the group prices as they were.
            prof = CDbl(frmMain.Uc_stockAdd1.txt_sale.Text) - (CDbl(frmMain.Uc_stockAdd1.txt_man_cost.Text) + CDbl(frmMain.Uc_stockAdd1.txtb_Purchase_price.Text))
            frmMain.Uc_stockAdd1.txt_profit.Text = CStr(prof)
            ' A negative result is shown as 0, and the group prices are left untouched. Example:
            ' sale 50 against costs of 60 gives -10, so the box reads 0.
            If prof < 0 Then
                frmMain.Uc_stockAdd1.txt_profit.Text = 0
            Else
                frmMain.Uc_stockAdd1.Uc_customerGroupAdd1.txtb_prcGrpA.Text = frmMain.Uc_stockAdd1.txt_sale.Text
                frmMain.Uc_stockAdd1.Uc_customerGroupAdd1.txtb_prcGrpB.Text = frmMain.Uc_stockAdd1.txt_sale.Text
                frmMain.Uc_stockAdd1.Uc_customerGroupAdd1.txtb_prcGrpC.Text = frmMain.Uc_stockAdd1.txt_sale.Text
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the sale price into all three group price boxes, whatever the profit. This differs
    ''' from setProfit, which skips the copy when profit is negative.
    ''' </summary>
    Public Sub defaultGroupwisePrice()
        Try
            frmMain.Uc_stockAdd1.Uc_customerGroupAdd1.txtb_prcGrpA.Text = frmMain.Uc_stockAdd1.txt_sale.Text
            frmMain.Uc_stockAdd1.Uc_customerGroupAdd1.txtb_prcGrpB.Text = frmMain.Uc_stockAdd1.txt_sale.Text
            frmMain.Uc_stockAdd1.Uc_customerGroupAdd1.txtb_prcGrpC.Text = frmMain.Uc_stockAdd1.txt_sale.Text
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets the entry form and prepares the next item code. It then refreshes the item-name
    ''' search autocomplete, the stock grid and the supplier autocomplete. Stckadd, updateStock and
    ''' Stock_details_del call it after a change, so the grid reflects dtstock.
    ''' </summary>
    Public Sub ClearData()
        Purchase_module.barcode_id = 1
        Dim abv As String
        ' With no abv setting, the prefix is the first three letters of "ITEM", which is "ITE".
        If My.Settings.abv = "" Then
            Dim def = "ITEM"
            Dim def_res = def.Substring(0, 3)
            abv = def_res
        Else
            abv = My.Settings.abv
        End If

        ' barcode_id was set to 1 just above, so this branch always runs. The code number
        ' therefore always comes from My.Settings.bar_id.
        If Purchase_module.barcode_id = 1 Then
            Purchase_module.barcode_id = My.Settings.bar_id
        End If

        ' The "0000000" format pads to seven digits. Example: prefix "ITE" and bar_id 42 give
        ' "ITE0000042". A number longer than seven digits is printed in full.
        frmMain.Uc_stockAdd1.txtb_itemid.Text = abv + Val(Purchase_module.barcode_id).ToString("0000000")
        frmMain.Uc_stockAdd1.rdb_no.Checked = True
        frmMain.Uc_stockAdd1.rdb_serial_n.Checked = True
        frmMain.Uc_stockAdd1.rdb_size_n.Checked = True
        frmMain.Uc_stockAdd1.txt_rack.Text = ""
        frmMain.Uc_stockAdd1.txtsubunit.Text = ""
        frmMain.Uc_stockAdd1.txtb_itemname.Text = ""
        ' Setting index 0 assumes the combos already hold their placeholder entries, as added by
        ' fillCategory, fillUnit and fillGST. On an empty combo this throws, and ClearData has no
        ' Try.
        frmMain.Uc_stockAdd1.cmb_category.SelectedIndex = 0
        frmMain.Uc_stockAdd1.cmbunit.SelectedIndex = 0
        frmMain.Uc_stockAdd1.cmbgst.SelectedIndex = 0
        frmMain.Uc_stockAdd1.txtb_qty.Text = ""
        frmMain.Uc_stockAdd1.cmb_search.SelectedItem = "Item Name"
        frmMain.Uc_stockAdd1.txtb_suppliername.Text = ""
        ' Price and cost boxes go back to "0" rather than "", so setProfit can still parse them.
        ' Stckadd still rejects a purchase price of "0".
        frmMain.Uc_stockAdd1.txtb_Purchase_price.Text = "0"
        frmMain.Uc_stockAdd1.txthsn.Text = ""
        frmMain.Uc_stockAdd1.txt_sale.Text = "0"
        frmMain.Uc_stockAdd1.txt_profit.Text = "0"
        frmMain.Uc_stockAdd1.txt_man_cost.Text = "0"
        frmMain.Uc_stockAdd1.Uc_customerGroupAdd1.txtb_prcGrpA.Text = ""
        frmMain.Uc_stockAdd1.Uc_customerGroupAdd1.txtb_prcGrpB.Text = ""
        frmMain.Uc_stockAdd1.Uc_customerGroupAdd1.txtb_prcGrpC.Text = ""
        frmMain.Uc_stockAdd1.txtsize.Text = ""
        frmMain.Uc_stockAdd1.txtb_itemid.Enabled = True
        frmMain.Uc_stockAdd1.btn_save.Enabled = True
        frmMain.Uc_stockAdd1.txtb_itemname.Enabled = True
        frmMain.Uc_stockAdd1.txtsize.Enabled = True
        ErrorProvClear()
        FillSearchResult_ItemNameForSearch()
        stock_detail_load()
        FillSearchResult_sup()
    End Sub

    ''' <summary>
    ''' Writes edits made in the stock grid back to dtstock. Each selected row is matched to its
    ''' live row by item_code and company. Cells are copied field by field. An empty cell puts the
    ''' stored value back in the grid, warns and exits the whole method. Fields copied before that
    ''' point in the same row are already changed in dtstock.
    ''' </summary>
    Public Sub updateStock()
        If frmMain.Uc_stockAdd1.dgv_StockAdd.RowCount > 0 Then
            Dim Item_code As String
            For Each idx As DataGridViewRow In frmMain.Uc_stockAdd1.dgv_StockAdd.SelectedRows
                Item_code = frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("item_code").Value
                ' Doubling single quotes keeps a value inside the quoted literal of the
                ' DataTable.Select filter. Example: O'Neil becomes 'O''Neil'.
                Dim p As DataRow() = frmMain.dtstock.Select("item_code ='" & Replace(Item_code, "'", "''") & "' and deadstock='no' AND cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                Dim rw As Integer = p.Count()
                If rw > 0 Then
                    If frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("item_name").Value = "" Then
                        MessageBox.Show("Enter item name.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("item_name").Value = p(0)("item_name")
                        Exit Sub
                    Else
                        Dim itemname As String = frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("item_name").Value
                        ' An item name containing "(" would be cut at that point by splitItemName,
                        ' which strips the "(code)" suffix that FillSearchResult_ItemName appends.
                        If itemname.Contains("(") Or itemname.Contains(")") Then
                            MessageBox.Show("Do not use '(' or ')' symbols.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            Exit Sub
                        Else
                            p(0)("item_name") = frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("item_name").Value
                        End If


                    End If
                    If frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("itemsize").Value = "" Then
                        MessageBox.Show("Enter Size.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("itemsize").Value = p(0)("itemsize")
                        Exit Sub
                    Else
                        p(0)("itemsize") = frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("itemsize").Value
                    End If

                    If frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("gst").Value = "" Then
                        MessageBox.Show("Enter gst.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("gst").Value = p(0)("gst")
                        Exit Sub
                    Else
                        p(0)("gst") = frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("gst").Value
                    End If

                    ' The grid's qty column maps to qty_unit. qty_subunit is not recalculated
                    ' here, so it keeps the value Stckadd computed.
                    If frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("qty").Value = "" Then
                        MessageBox.Show("Enter a valid quantity.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("qty").Value = p(0)("qty_unit")
                        Exit Sub
                    Else
                        p(0)("qty_unit") = frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("qty").Value
                    End If

                    If frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("purchase_price").Value = "" Then
                        MessageBox.Show("Enter price.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("purchase_price").Value = p(0)("pur_price")
                        Exit Sub
                    Else
                        p(0)("pur_price") = frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("purchase_price").Value
                    End If

                    If frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("hsn_code").Value = "" Then
                        MessageBox.Show("Enter HSN code.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("hsn_code").Value = p(0)("hsn_code")
                        Exit Sub
                    Else
                        p(0)("hsn_code") = frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("hsn_code").Value
                    End If

                    If frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("sell_price").Value = "" Then
                        MessageBox.Show("Enter Sell price.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("sell_price").Value = p(0)("sale_price")
                        Exit Sub
                    Else
                        p(0)("sale_price") = frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("sell_price").Value
                    End If
                    ' Keeping deadstock at "no" leaves the row visible to every grid and search
                    ' query, since all of them filter on it.
                    p(0)("deadstock") = "no"

                    MessageBox.Show("Modified Successfully", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' ClearData runs once after all selected rows are handled, so the grid is
                    ' reloaded from dtstock after the edits.
                Else
                    MessageBox.Show("Please choose item.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Next
            ClearData()
        Else
            MessageBox.Show("No data found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected stock-grid items from dtstock by item_code, asking for confirmation
    ''' once per row. Answering No exits at once, so later selections are left alone. DataRow.Delete
    ''' removes a newly added row outright; other rows are only marked deleted until changes are
    ''' accepted.
    ''' </summary>
    Public Sub Stock_details_del()
        Dim itemcode As String
        Try
            If frmMain.Uc_stockAdd1.dgv_StockAdd.RowCount > 0 Then
                For Each idx As DataGridViewRow In frmMain.Uc_stockAdd1.dgv_StockAdd.SelectedRows
                    itemcode = frmMain.Uc_stockAdd1.dgv_StockAdd.Rows(idx.Index).Cells("item_code").Value
                    Dim p As DataRow() = frmMain.dtstock.Select("item_code = '" & Replace(itemcode, "'", "''") & "' and deadstock='no' and  cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                    Dim rw As Integer = p.Count()
                    If rw > 0 Then
                        If MessageBox.Show("Do you want to delete?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            p(0).Delete()
                        Else
                            Exit Sub
                        End If
                    Else
                        MessageBox.Show("Please choose item.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                Next
                ClearData()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Warns when the typed item code already exists for the selected company. Dead stock rows
    ''' count too, since deadstock is not checked. On a match the code box is emptied and focused.
    ''' Any exception is swallowed.
    ''' </summary>
    Public Sub checkCodeExist()
        Try
            For Each row As DataRow In frmMain.dtstock.Rows.Cast(Of Object).Select(Function(txt) CType(txt, DataRow)).Where(Function(txt) txt.Item("cmpny_name") = My.Settings.company_selected).Select(Function(txt) txt)
                If row.Field(Of String)("item_code") = frmMain.Uc_stockAdd1.txtb_itemid.Text Then
                    MessageBox.Show("Item Code already exist", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    frmMain.Uc_stockAdd1.txtb_itemid.Text = ""
                    frmMain.Uc_stockAdd1.txtb_itemid.Focus()
                Else
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' In [^0-9,^.] the second caret is a literal, so digits, comma, dot and caret are allowed.
    ''' "12.5" and "1,000" pass. "12a" matches, and after the warning the quantity box ends up
    ''' empty.
    ''' </summary>
    Public Sub regexQty()
        Try
            If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_stockAdd1.txtb_qty.Text, "[^0-9,^.]") Then
                MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                frmMain.Uc_stockAdd1.txtb_qty.Text = frmMain.Uc_stockAdd1.txtb_qty.Text.Remove((frmMain.Uc_stockAdd1.txtb_qty.Text.Length() - 1))
                frmMain.Uc_stockAdd1.txtb_qty.Text = ""
            Else

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same character rule as regexQty, applied to the purchase price. Any disallowed character
    ''' leaves the box empty after the warning.
    ''' </summary>
    Public Sub regexPurPrice()
        Try
            If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_stockAdd1.txtb_Purchase_price.Text, "[^0-9,^.]") Then
                MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                frmMain.Uc_stockAdd1.txtb_Purchase_price.Text = frmMain.Uc_stockAdd1.txtb_Purchase_price.Text.Remove((frmMain.Uc_stockAdd1.txtb_Purchase_price.Text.Length() - 1))
                frmMain.Uc_stockAdd1.txtb_Purchase_price.Text = ""
            Else

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same character rule, applied to the manufacturing cost box. A disallowed character leaves it
    ''' empty.
    ''' </summary>
    Public Sub regexManufPrice()
        Try
            If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_stockAdd1.txt_man_cost.Text, "[^0-9,^.]") Then
                MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                frmMain.Uc_stockAdd1.txt_man_cost.Text = frmMain.Uc_stockAdd1.txt_man_cost.Text.Remove((frmMain.Uc_stockAdd1.txt_man_cost.Text.Length() - 1))
                frmMain.Uc_stockAdd1.txt_man_cost.Text = ""
            Else

            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fills the stock grid with the live rows of the selected company. It only runs when the Data4
    ''' value under the registry key is "diamond" or "gold". The key is opened for writing and read
    ''' outside the Try. If the key or value is absent, the exception reaches the caller, including
    ''' ClearData and fillSearchData.
    ''' </summary>
    Public Sub stock_detail_load()
        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim plan As Object = regKey.GetValue("Data4")
        Dim data4 As String = plan.ToString
        If data4.Equals("diamond") Or data4.Equals("gold") Then
            Try
                frmMain.Uc_stockAdd1.cmbgst.SelectedIndex = 0
                frmMain.Uc_stockAdd1.cmb_category.SelectedIndex = 0
                frmMain.Uc_stockAdd1.cmbunit.SelectedIndex = 0
                ' The grid is cleared and refilled from scratch. The thirteen values go in this
                ' order: code, name, category, size, unit, subunit, gst, hsn, expiry, quantity,
                ' supplier, purchase and sale price. This order must match the dgv_StockAdd column
                ' order.
                frmMain.Uc_stockAdd1.dgv_StockAdd.Rows.Clear()
                For Each idx As DataRow In frmMain.dtstock.Rows
                    If idx.RowState <> DataRowState.Deleted AndAlso idx("cmpny_name") = My.Settings.company_selected AndAlso idx("deadstock") = "no" Then
                        Dim itm() As String
                        itm = New String() {idx("item_code").ToString, idx("item_name").ToString, idx("category"), idx("itemsize").ToString, idx("unit"), idx("subunit").ToString, idx("gst"), idx("hsn_code").ToString, idx("item_exp").ToString, idx("qty_unit").ToString, idx("sup_name").ToString, idx("pur_price").ToString, idx("sale_price").ToString}
                        frmMain.Uc_stockAdd1.dgv_StockAdd.Rows.Add(itm)
                    End If
                Next
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same character rule as regexQty for the sale price. A bad character resets the box to "0",
    ''' so setProfit still has a number to parse.
    ''' </summary>
    Public Sub regexSalePrice()
        Try
            If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_stockAdd1.txt_sale.Text, "[^0-9,^.]") Then
                MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                frmMain.Uc_stockAdd1.txt_sale.Text = frmMain.Uc_stockAdd1.txt_sale.Text.Remove((frmMain.Uc_stockAdd1.txt_sale.Text.Length() - 1))
                frmMain.Uc_stockAdd1.txt_sale.Text = "0"
            Else

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' HSN accepts digits only. A bad character resets the box to "0". The caret is then moved to
    ''' the end, and MaxLength 8 limits further typing to eight characters.
    ''' </summary>
    Public Sub regexHSN()
        Try
            If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_stockAdd1.txthsn.Text, "[^0-9]") Then
                MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                frmMain.Uc_stockAdd1.txthsn.Text = frmMain.Uc_stockAdd1.txthsn.Text.Remove((frmMain.Uc_stockAdd1.txthsn.Text.Length() - 1))
                frmMain.Uc_stockAdd1.txthsn.Text = "0"
            Else

            End If
            frmMain.Uc_stockAdd1.txthsn.SelectionStart = frmMain.Uc_stockAdd1.txthsn.Text.Length
            frmMain.Uc_stockAdd1.txthsn.SelectionLength = 0
            frmMain.Uc_stockAdd1.txthsn.MaxLength = 8
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' addStockUnit, addStockCategory and addStockGST all toggle the same Uc_item_additional1
    ''' panel. Choosing a normal entry in any of the three combos hides it, even if another combo
    ''' opened it.
    ''' </summary>
    Public Sub addStockUnit()
        If frmMain.Uc_stockAdd1.cmbunit.SelectedItem = "Add Unit" Then
            frmMain.Uc_item_additional1.Show()
        Else
            frmMain.Uc_item_additional1.Hide()
        End If
    End Sub

    Public Sub addStockCategory()
        If frmMain.Uc_stockAdd1.cmb_category.SelectedItem = "Add Category" Then
            frmMain.Uc_item_additional1.Show()
        Else
            frmMain.Uc_item_additional1.Hide()
        End If
    End Sub

    Public Sub addStockGST()
        If frmMain.Uc_stockAdd1.cmbgst.SelectedItem = "Add GST" Then
            frmMain.Uc_item_additional1.Show()
        Else
            frmMain.Uc_item_additional1.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Supplier suggestions take the form name, two spaces, then the address in parentheses.
    ''' Example: "Metro Traders  (Station Rd)". splitSupName reduces a picked suggestion back to the
    ''' bare name stored in sup_name.
    ''' </summary>
    Public Sub FillSearchResult_sup()
        Try
            Dim MyCollection As AutoCompleteStringCollection = New AutoCompleteStringCollection()
            For Each row As DataRow In frmMain.dtsup.Rows
                If row("cmpny_name") = My.Settings.company_selected Then
                    MyCollection.Add(row("sup_name") & "  " & "(" & row("addr") & ")")
                End If
            Next

            frmMain.Uc_stockAdd1.txtb_suppliername.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_stockAdd1.txtb_suppliername.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_stockAdd1.txtb_suppliername.AutoCompleteCustomSource = MyCollection
        Catch ex As Exception

        End Try
    End Sub

    Public Sub splitSupName()
        If frmMain.Uc_stockAdd1.txtb_suppliername.Text.Contains("(") Then
            Dim myvar As String = frmMain.Uc_stockAdd1.txtb_suppliername.Text
            Dim str() As String
            ' Split on "(" takes the text before the first parenthesis, and Trim removes the two
            ' padding spaces. "Metro Traders  (Station Rd)" gives "Metro Traders".
            str = myvar.Split("(")
            frmMain.Uc_stockAdd1.txtb_suppliername.Text = Trim(str(0))
        End If
    End Sub

    ''' <summary>
    ''' Unlike fillCategory, units come straight from dtunit rows without Distinct, so each matching
    ''' row adds one entry after the two fixed ones.
    ''' </summary>
    Public Sub fillUnit()
        Try
            frmMain.Uc_stockAdd1.cmbunit.Items.Clear()
            frmMain.Uc_stockAdd1.cmbunit.Items.Add("--select--")
            frmMain.Uc_stockAdd1.cmbunit.Items.Add("Add Unit")
            For Each idx As Object In frmMain.dtunit.Rows
                If idx("cmpny_name") = My.Settings.company_selected Then
                    frmMain.Uc_stockAdd1.cmbunit.Items.Add(idx("unit"))
                End If

            Next
            frmMain.Uc_stockAdd1.cmbunit.SelectedIndex = 0
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets up the search control from the checked radio button. It loads the matching autocomplete
    ''' list, records the column in var for dgv_Stockdetails and relabels the search box. If no
    ''' button is checked, var and the suggestions keep their previous values.
    ''' </summary>
    Public Sub viewStockLoad()
        If frmMain.Uc_search_show_Stocks1.rdbtn_itemnm.Checked = True Then
            FillSearchResult_ItemName()
            var = "item_name"
            frmMain.Uc_search_show_Stocks1.lbl_seach.Text = "Item Name"
        ElseIf frmMain.Uc_search_show_Stocks1.rdbtn_Category.Checked = True Then
            FillSearchResult_category()
            var = "category"
            frmMain.Uc_search_show_Stocks1.lbl_seach.Text = "Category"
        ElseIf frmMain.Uc_search_show_Stocks1.rdbtn_supplier.Checked = True Then
            FillSearchResult_supnm()
            var = "sup_name"
            frmMain.Uc_search_show_Stocks1.lbl_seach.Text = "Supplier Name"
        ElseIf frmMain.Uc_search_show_Stocks1.rdb_barcode.Checked = True Then
            FillSearchResult_barcode()
            var = "item_code"
            frmMain.Uc_search_show_Stocks1.lbl_seach.Text = "Item Code"
        ElseIf frmMain.Uc_search_show_Stocks1.rdb_rack.Checked = True Then
            FillSearchResult_rack()
            var = "rack_no"
            frmMain.Uc_search_show_Stocks1.lbl_seach.Text = "Rack No."
        End If
        frmMain.Uc_search_show_Stocks1.txtb_search.Focus()
    End Sub

    ''' <summary>
    ''' Item-name suggestions read "name  (code)" so identical names can be told apart.
    ''' splitItemName must strip the suffix before dgv_Stockdetails runs, because that search needs
    ''' an exact item_name match.
    ''' </summary>
    Public Sub FillSearchResult_ItemName()
        Try
            Dim MyCollection As AutoCompleteStringCollection = New AutoCompleteStringCollection()
            For Each row As DataRow In frmMain.dtstock.Rows
                If row("cmpny_name") = My.Settings.company_selected And row("deadstock") = "no" Then
                    MyCollection.Add(row("item_name") & "  " & "(" & row("item_code") & ")")
                End If
            Next

            frmMain.Uc_search_show_Stocks1.txtb_search.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_search_show_Stocks1.txtb_search.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_search_show_Stocks1.txtb_search.AutoCompleteCustomSource = MyCollection
        Catch ex As Exception

        End Try
    End Sub

    Public Sub splitItemName()
        If frmMain.Uc_search_show_Stocks1.txtb_search.Text.Contains("(") Then
            Dim myvar As String = frmMain.Uc_search_show_Stocks1.txtb_search.Text
            Dim str() As String
            str = myvar.Split("(")
            frmMain.Uc_search_show_Stocks1.txtb_search.Text = Trim(str(0))
        End If

    End Sub

    ''' <summary>
    ''' Category suggestions skip the placeholders "-" and "N.A". Only live stock of the selected
    ''' company is included.
    ''' </summary>
    Public Sub FillSearchResult_category()
        Try
            Dim MyCollection As AutoCompleteStringCollection = New AutoCompleteStringCollection()
            For Each row As DataRow In frmMain.dtstock.Rows
                If row("cmpny_name") = My.Settings.company_selected And row("deadstock") = "no" Then
                    If row("category") = "-" Or row("category") = "N.A" Then

                    Else
                        MyCollection.Add(row("category"))
                    End If
                End If
            Next

            frmMain.Uc_search_show_Stocks1.txtb_search.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_search_show_Stocks1.txtb_search.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_search_show_Stocks1.txtb_search.AutoCompleteCustomSource = MyCollection
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lists every live item of the selected company in the search grid. These are eleven columns:
    ''' no subunit, HSN or expiry, and rack_no last. The order must match that grid's columns.
    ''' </summary>
    Public Sub showall()
        frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows.Clear()
        For Each idx As DataRow In frmMain.dtstock.Rows
            If idx("cmpny_name") = My.Settings.company_selected And idx("deadstock") = "no" Then
                Dim itm() As String
                itm = New String() {idx("item_code").ToString, idx("item_name").ToString, idx("category"), idx("itemsize").ToString, idx("unit"), idx("gst"), idx("qty_unit").ToString, idx("sup_name").ToString, idx("pur_price").ToString, idx("sale_price").ToString, idx("rack_no").ToString}
                frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows.Add(itm)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Supplier suggestions skip the empty value and both spellings "N.A." and "N.A", so
    ''' placeholders never show.
    ''' </summary>
    Public Sub FillSearchResult_supnm()
        Try
            Dim MyCollection As AutoCompleteStringCollection = New AutoCompleteStringCollection()
            For Each row As DataRow In frmMain.dtstock.Rows
                If row("cmpny_name") = My.Settings.company_selected And row("deadstock") = "no" Then
                    If row("sup_name") <> "N.A." And row("sup_name") <> "" And row("sup_name") <> "N.A" Then
                        MyCollection.Add(row("sup_name"))
                    End If
                End If
            Next

            frmMain.Uc_search_show_Stocks1.txtb_search.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_search_show_Stocks1.txtb_search.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_search_show_Stocks1.txtb_search.AutoCompleteCustomSource = MyCollection
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rack suggestions skip the "N.A" placeholder that Stckadd stores when no rack is entered.
    ''' </summary>
    Public Sub FillSearchResult_rack()
        Try
            Dim MyCollection As AutoCompleteStringCollection = New AutoCompleteStringCollection()
            For Each row As DataRow In frmMain.dtstock.Rows
                If row("cmpny_name") = My.Settings.company_selected And row("deadstock") = "no" Then
                    If row("rack_no") = "N.A" Then

                    Else
                        MyCollection.Add(row("rack_no"))
                    End If
                End If
            Next

            frmMain.Uc_search_show_Stocks1.txtb_search.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_search_show_Stocks1.txtb_search.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_search_show_Stocks1.txtb_search.AutoCompleteCustomSource = MyCollection
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Item-code suggestions come from every live item of the selected company, with no placeholder
    ''' to filter out.
    ''' </summary>
    Public Sub FillSearchResult_barcode()
        Try
            Dim MyCollection As AutoCompleteStringCollection = New AutoCompleteStringCollection()
            For Each row As DataRow In frmMain.dtstock.Rows
                If row("cmpny_name") = My.Settings.company_selected And row("deadstock") = "no" Then
                    MyCollection.Add(row("item_code"))
                End If
            Next

            frmMain.Uc_search_show_Stocks1.txtb_search.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_search_show_Stocks1.txtb_search.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_search_show_Stocks1.txtb_search.AutoCompleteCustomSource = MyCollection
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only warns about an empty search box, naming the field from the checked radio button. The
    ''' lookup itself happens in dgv_Stockdetails.
    ''' </summary>
    Public Sub btnsrch()
        If frmMain.Uc_search_show_Stocks1.txtb_search.Text = "" Then
            If frmMain.Uc_search_show_Stocks1.rdbtn_itemnm.Checked = True Then
                MessageBox.Show("Please Enter Item Name.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf frmMain.Uc_search_show_Stocks1.rdbtn_Category.Checked = True Then
                MessageBox.Show("Please Enter Category.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf frmMain.Uc_search_show_Stocks1.rdbtn_supplier.Checked = True Then
                MessageBox.Show("Please Enter Supplier Name.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf frmMain.Uc_search_show_Stocks1.rdb_barcode.Checked = True Then
                MessageBox.Show("Please Enter Item Code.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf frmMain.Uc_search_show_Stocks1.rdb_rack.Checked = True Then
                MessageBox.Show("Please Enter Rack no.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs an exact-match search on the column held in var. It always adds the live-stock and
    ''' company conditions. The grid is cleared first, so zero matches leave it empty and show a
    ''' message. DataTable.Select compares text without regard to case unless the table's
    ''' CaseSensitive is set. Example: "rice" finds "Rice".
    ''' </summary>
    Public Sub dgv_Stockdetails()
        If frmMain.Uc_search_show_Stocks1.txtb_search.Text <> "" Then
            If var = "item_name" Then
                frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows.Clear()
                Dim p As DataRow() = frmMain.dtstock.Select("item_name= '" & Replace(frmMain.Uc_search_show_Stocks1.txtb_search.Text, "'", "''") & "' and deadstock='no' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                Dim rw As Integer = p.Count()
                If rw > 0 Then
                    For idx As Integer = 0 To p.Count() - 1
                        Dim itm() As String
                        itm = New String() {p(idx)("item_code"), p(idx)("item_name"), p(idx)("category"), p(idx)("itemsize"), p(idx)("unit"), p(idx)("gst").ToString, p(idx)("qty_unit").ToString, p(idx)("sup_name").ToString, p(idx)("pur_price").ToString, p(idx)("sale_price").ToString, p(idx)("rack_no").ToString}
                        frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows.Add(itm)
                    Next
                Else
                    MessageBox.Show("No records found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If

            ElseIf var = "category" Then
                frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows.Clear()
                Dim p As DataRow() = frmMain.dtstock.Select("category= '" & Replace(frmMain.Uc_search_show_Stocks1.txtb_search.Text, "'", "''") & "' and deadstock='no' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                Dim rw As Integer = p.Count()
                If rw > 0 Then
                    For idx As Integer = 0 To p.Count() - 1
                        Dim itm() As String
                        itm = New String() {p(idx)("item_code"), p(idx)("item_name"), p(idx)("category"), p(idx)("itemsize"), p(idx)("unit"), p(idx)("gst").ToString, p(idx)("qty_unit").ToString, p(idx)("sup_name").ToString, p(idx)("pur_price").ToString, p(idx)("sale_price").ToString, p(idx)("rack_no").ToString}
                        frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows.Add(itm)
                    Next
                Else
                    MessageBox.Show("No records found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If

            ElseIf var = "sup_name" Then
                frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows.Clear()
                Dim p As DataRow() = frmMain.dtstock.Select("sup_name= '" & Replace(frmMain.Uc_search_show_Stocks1.txtb_search.Text, "'", "''") & "' and deadstock='no' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                Dim rw As Integer = p.Count()
                If rw > 0 Then
                    For idx As Integer = 0 To p.Count() - 1
                        Dim itm() As String
                        itm = New String() {p(idx)("item_code"), p(idx)("item_name"), p(idx)("category"), p(idx)("itemsize"), p(idx)("unit"), p(idx)("gst").ToString, p(idx)("qty_unit").ToString, p(idx)("sup_name").ToString, p(idx)("pur_price").ToString, p(idx)("sale_price").ToString, p(idx)("rack_no").ToString}
                        frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows.Add(itm)
                    Next
                Else
                    MessageBox.Show("No records found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            ElseIf var = "rack_no" Then
                frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows.Clear()
                Dim p As DataRow() = frmMain.dtstock.Select("rack_no= '" & Replace(frmMain.Uc_search_show_Stocks1.txtb_search.Text, "'", "''") & "' and deadstock='no' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                Dim rw As Integer = p.Count()
                If rw > 0 Then
                    For idx As Integer = 0 To p.Count() - 1
                        Dim itm() As String
                        itm = New String() {p(idx)("item_code"), p(idx)("item_name"), p(idx)("category"), p(idx)("itemsize"), p(idx)("unit"), p(idx)("gst").ToString, p(idx)("qty_unit").ToString, p(idx)("sup_name").ToString, p(idx)("pur_price").ToString, p(idx)("sale_price").ToString, p(idx)("rack_no").ToString}
                        frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows.Add(itm)
                    Next
                Else
                    MessageBox.Show("No records found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            ElseIf var = "item_code" Then
                frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows.Clear()
                Dim p As DataRow() = frmMain.dtstock.Select("item_code= '" & Replace(frmMain.Uc_search_show_Stocks1.txtb_search.Text, "'", "''") & "' and deadstock='no' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                Dim rw As Integer = p.Count()
                If rw > 0 Then
                    For idx As Integer = 0 To p.Count() - 1
                        Dim itm() As String
                        itm = New String() {p(idx)("item_code"), p(idx)("item_name"), p(idx)("category"), p(idx)("itemsize"), p(idx)("unit"), p(idx)("gst").ToString, p(idx)("qty_unit").ToString, p(idx)("sup_name").ToString, p(idx)("pur_price").ToString, p(idx)("sale_price").ToString, p(idx)("rack_no").ToString}
                        frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows.Add(itm)
                    Next
                Else
                    MessageBox.Show("No records found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' One confirmation covers all selected rows. Each selected row's code, name and size are used
    ''' to delete the live dtstock rows of the company that match them, so another code or size with
    ''' the same name stays. The grid row is then taken out of the view.
    ''' </summary>
    Public Sub delstock()
        Try
            If frmMain.Uc_search_show_Stocks1.dgv_StockAdd.RowCount() < 1 Then
                MessageBox.Show("No data has been found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else

                If MessageBox.Show("Are you sure want to delete?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    For Each idx As DataGridViewRow In frmMain.Uc_search_show_Stocks1.dgv_StockAdd.SelectedRows
                        Dim itmcd As String = frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows(idx.Index).Cells("item_id").Value
                        Dim itmnm As String = frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows(idx.Index).Cells("item_name").Value
                        Dim itmsz As String = frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows(idx.Index).Cells("itemsize").Value
                        Dim p As DataRow() = frmMain.dtstock.Select("item_code ='" & Replace(itmcd, "'", "''") & "' and item_name ='" & Replace(itmnm, "'", "''") & "' and itemsize ='" & Replace(itmsz, "'", "''") & "' and deadstock='no' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                        Dim rw As Integer = p.Count()
                        For i As Integer = 0 To (rw - 1)
                            p(i).Delete()
                        Next
                        frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows.Remove(idx)

                    Next
                Else

                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Marks the listed cells read-only on every row present in the search grid, so it must run
    ''' after the grid is filled. The column names must match the grid's own names exactly,
    ''' spellings included; an unknown name makes Cells throw.
    ''' </summary>
    Public Sub dgvfrmat()
        For rw As Integer = 0 To frmMain.Uc_search_show_Stocks1.dgv_StockAdd.RowCount - 1
            frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows(rw).Cells("item_id").ReadOnly = True
            frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows(rw).Cells("item_name").ReadOnly = True
            frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows(rw).Cells("catgory").ReadOnly = True
            frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows(rw).Cells("unit").ReadOnly = True
            frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows(rw).Cells("gst").ReadOnly = True
            frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows(rw).Cells("qty").ReadOnly = True
            frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows(rw).Cells("sup_name").ReadOnly = True
            frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows(rw).Cells("purchase_price").ReadOnly = True
            frmMain.Uc_search_show_Stocks1.dgv_StockAdd.Rows(rw).Cells("Sale_price").ReadOnly = True
        Next
    End Sub

    ''' <summary>
    ''' Item-name suggestions for the stock control's txtsearch. Unlike FillSearchResult_ItemName,
    ''' dead stock rows are included and no code suffix is added, so a pick matches item_name
    ''' directly in search_bar.
    ''' </summary>
    Public Sub FillSearchResult_ItemNameForSearch()
        Try
            Dim MyCollection As AutoCompleteStringCollection = New AutoCompleteStringCollection()
            For Each row As DataRow In frmMain.dtstock.Rows
                If row("cmpny_name") = My.Settings.company_selected Then
                    MyCollection.Add(row("item_name"))
                End If
            Next
            frmMain.Uc_stockAdd1.txtsearch.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_stockAdd1.txtsearch.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_stockAdd1.txtsearch.AutoCompleteCustomSource = MyCollection
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Category suggestions for txtsearch, leaving out the "N.A" placeholder.
    ''' </summary>
    Public Sub FillSearchResult_CategoryForSearch()
        Try
            Dim MyCollection As AutoCompleteStringCollection = New AutoCompleteStringCollection()
            For Each row As DataRow In frmMain.dtstock.Rows
                If row("cmpny_name") = My.Settings.company_selected Then
                    If row("category") <> "N.A" Then
                        MyCollection.Add(row("category"))
                    End If
                End If
            Next
            frmMain.Uc_stockAdd1.txtsearch.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_stockAdd1.txtsearch.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_stockAdd1.txtsearch.AutoCompleteCustomSource = MyCollection
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Size suggestions leave out "-", which Stckadd stores for items without a size, and "N.A".
    ''' </summary>
    Public Sub FillSearchResult_SizeForSearch()
        Try
            Dim MyCollection As AutoCompleteStringCollection = New AutoCompleteStringCollection()
            For Each row As DataRow In frmMain.dtstock.Rows
                If row("cmpny_name") = My.Settings.company_selected Then
                    If row("itemsize") <> "-" And row("itemsize") <> "N.A" Then
                        MyCollection.Add(row("itemsize"))
                    End If


                End If
            Next
            frmMain.Uc_stockAdd1.txtsearch.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_stockAdd1.txtsearch.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_stockAdd1.txtsearch.AutoCompleteCustomSource = MyCollection
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Unit suggestions include every unit of the company's stock rows. No placeholder is filtered,
    ''' because Stckadd never saves a placeholder unit.
    ''' </summary>
    Public Sub FillSearchResult_UnitForSearch()
        Try
            Dim MyCollection As AutoCompleteStringCollection = New AutoCompleteStringCollection()
            For Each row As DataRow In frmMain.dtstock.Rows
                If row("cmpny_name") = My.Settings.company_selected Then
                    MyCollection.Add(row("unit"))

                End If
            Next
            frmMain.Uc_stockAdd1.txtsearch.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_stockAdd1.txtsearch.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_stockAdd1.txtsearch.AutoCompleteCustomSource = MyCollection
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets the stock control's search: it empties the box, reloads the full grid and swaps the
    ''' autocomplete list to match cmb_search. An unrecognised choice only repeats the reset and
    ''' leaves the old suggestions in place.
    ''' </summary>
    Public Sub fillSearchData()
        frmMain.Uc_stockAdd1.txtsearch.Text = ""
        stock_detail_load()
        If frmMain.Uc_stockAdd1.cmb_search.SelectedItem = "Item Name" Then
            FillSearchResult_ItemNameForSearch()
        ElseIf frmMain.Uc_stockAdd1.cmb_search.SelectedItem = "Category" Then
            FillSearchResult_CategoryForSearch()
        ElseIf frmMain.Uc_stockAdd1.cmb_search.SelectedItem = "Item Size" Then
            FillSearchResult_SizeForSearch()
        ElseIf frmMain.Uc_stockAdd1.cmb_search.SelectedItem = "Unit" Then
            FillSearchResult_UnitForSearch()
        Else

            frmMain.Uc_stockAdd1.txtsearch.Text = ""
            stock_detail_load()
        End If
    End Sub

    ''' <summary>
    ''' Filters the stock grid on the field chosen in cmb_search, using the exact text in txtsearch.
    ''' Unlike dgv_Stockdetails, dead stock rows are not excluded. A valid field with no matches
    ''' just leaves the grid empty. An unrecognised field choice shows "No result found" instead.
    ''' </summary>
    Public Sub search_bar()
        If frmMain.Uc_stockAdd1.txtsearch.Text = "" Then
            MessageBox.Show("Enter what you want to search.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_stockAdd1.txtsearch.Focus()
        Else
            If frmMain.Uc_stockAdd1.cmb_search.SelectedItem = "Item Name" And frmMain.Uc_stockAdd1.txtsearch.Text <> "" Then
                ' The LINQ query is deferred. It is evaluated during the For Each below, after the
                ' grid has been cleared, and reads txtsearch at that moment.
                Dim rslt = From txt As DataRow In frmMain.dtstock.Rows Where txt.Item("cmpny_name") = My.Settings.company_selected And txt.Item("item_name") = frmMain.Uc_stockAdd1.txtsearch.Text
                frmMain.Uc_stockAdd1.dgv_StockAdd.Rows.Clear()
                For Each idx As DataRow In rslt
                    Dim arr() As String = New String() {idx("item_code").ToString, idx("item_name").ToString, idx("category"), idx("itemsize").ToString, idx("unit"), idx("subunit").ToString, idx("gst"), idx("hsn_code").ToString, idx("item_exp").ToString, idx("qty_unit").ToString, idx("sup_name").ToString, idx("pur_price").ToString, idx("sale_price").ToString}
                    frmMain.Uc_stockAdd1.dgv_StockAdd.Rows.Add(arr)
                Next
            ElseIf frmMain.Uc_stockAdd1.cmb_search.SelectedItem = "Category" And frmMain.Uc_stockAdd1.txtsearch.Text <> "" Then
                Dim rslt = From txt As DataRow In frmMain.dtstock.Rows Where txt.Item("cmpny_name") = My.Settings.company_selected And txt.Item("category") = frmMain.Uc_stockAdd1.txtsearch.Text
                frmMain.Uc_stockAdd1.dgv_StockAdd.Rows.Clear()
                For Each idx As DataRow In rslt
                    Dim arr() As String = New String() {idx("item_code").ToString, idx("item_name").ToString, idx("category"), idx("itemsize").ToString, idx("unit"), idx("subunit").ToString, idx("gst"), idx("hsn_code").ToString, idx("item_exp").ToString, idx("qty_unit").ToString, idx("sup_name").ToString, idx("pur_price").ToString, idx("sale_price").ToString}
                    frmMain.Uc_stockAdd1.dgv_StockAdd.Rows.Add(arr)
                Next
            ElseIf frmMain.Uc_stockAdd1.cmb_search.SelectedItem = "Item Size" And frmMain.Uc_stockAdd1.txtsearch.Text <> "" Then
                Dim rslt = From txt As DataRow In frmMain.dtstock.Rows Where txt.Item("cmpny_name") = My.Settings.company_selected And txt.Item("itemsize") = frmMain.Uc_stockAdd1.txtsearch.Text
                frmMain.Uc_stockAdd1.dgv_StockAdd.Rows.Clear()
                For Each idx As DataRow In rslt
                    Dim arr() As String = New String() {idx("item_code").ToString, idx("item_name").ToString, idx("category"), idx("itemsize").ToString, idx("unit"), idx("subunit").ToString, idx("gst"), idx("hsn_code").ToString, idx("item_exp").ToString, idx("qty_unit").ToString, idx("sup_name").ToString, idx("pur_price").ToString, idx("sale_price").ToString}
                    frmMain.Uc_stockAdd1.dgv_StockAdd.Rows.Add(arr)
                Next
            ElseIf frmMain.Uc_stockAdd1.cmb_search.SelectedItem = "Unit" And frmMain.Uc_stockAdd1.txtsearch.Text <> "" Then
                Dim rslt = From txt As DataRow In frmMain.dtstock.Rows Where txt.Item("cmpny_name") = My.Settings.company_selected And txt.Item("unit") = frmMain.Uc_stockAdd1.txtsearch.Text
                frmMain.Uc_stockAdd1.dgv_StockAdd.Rows.Clear()
                For Each idx As DataRow In rslt
                    Dim arr() As String = New String() {idx("item_code").ToString, idx("item_name").ToString, idx("category"), idx("itemsize").ToString, idx("unit"), idx("subunit").ToString, idx("gst"), idx("hsn_code").ToString, idx("item_exp").ToString, idx("qty_unit").ToString, idx("sup_name").ToString, idx("pur_price").ToString, idx("sale_price").ToString}
                    frmMain.Uc_stockAdd1.dgv_StockAdd.Rows.Add(arr)
                Next
            Else
                MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        End If
    End Sub

End Module
