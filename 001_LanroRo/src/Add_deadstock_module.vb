Module Add_deadstock_module

    ''' <summary>
    ''' Supplier name taken by dgvstockshow from the regular-stock row it loads. Stckadd copies it
    ''' into sup_name whenever it creates a new dead-stock row.
    ''' </summary>
    Dim namstock As String
    ''' <summary>
    ''' Supplier name taken by showdead from the dead-stock row it loads into the form.
    ''' deadstk_to_stk copies it into sup_name whenever it creates a new regular row.
    ''' </summary>
    Dim namdeadstock As String
    ''' <summary>
    ''' Flag shared by dgvstockshow, Stckadd and deadstk_to_stk. A value of 1 means an existing
    ''' target row has already taken the moved quantity, so no new row is added. A value of 0 means
    ''' a new target row must be created. dgvstockshow and deadstk_to_stk reset it to 0.
    ''' </summary>
    Dim c As Integer = 0
    ''' <summary>
    ''' Rebuilds dgv_Stock from dtstock with one grid row for each live item of the selected
    ''' company. Only rows whose deadstock value is exactly "no" are listed.
    ''' </summary>
    Public Sub showcurrentstock()

        ' Clearing first gives a fresh full view after every transfer, instead of adding the same
        ' rows again below the old ones.
        frmMain.Uc_add_deadstock1.dgv_Stock.Rows.Clear()
        For Each itm As DataRow In frmMain.dtstock.Rows
            ' Rows marked "yes", or with any other deadstock text, fall to the empty Else. Both
            ' sides of And are always evaluated.
            If itm("deadstock") = "no" And itm("cmpny_name") = My.Settings.company_selected Then
                ' Rows.Add fills cells by position, so this order must match the columns of
                ' dgv_Stock. dgvstockshow reads Cells(0) as the item code because item_code is
                ' first here.
                Dim dt1() As String = {itm("item_code"), itm("item_name").ToString, itm("itemsize"), itm("qty_unit").ToString, itm("sale_price").ToString}
                frmMain.Uc_add_deadstock1.dgv_Stock.Rows.Add(dt1)
            Else
            End If
        Next
    End Sub

    ''' <summary>
    ''' Loads the item picked in dgv_Stock into the form for a move to dead stock. It looks the item
    ''' up in dtstock by code and company, fills every field, and switches the form into dead-stock
    ''' mode. Any exception is swallowed, so a failing field leaves the form only partly filled.
    ''' </summary>
    Public Sub dgvstockshow()
        Try
            ' Showing btn_deadstocksave and hiding btn_save marks the form as holding a
            ' regular-stock item. restt and showdead swap these buttons back.
            frmMain.Uc_add_deadstock1.btn_deadstocksave.Visible = True
            frmMain.Uc_add_deadstock1.btn_save.Visible = False
            For Each SelectedRow As DataGridViewRow In frmMain.Uc_add_deadstock1.dgv_Stock.SelectedRows

                Dim uid As String = frmMain.Uc_add_deadstock1.dgv_Stock.Rows(SelectedRow.Index).Cells(0).Value
                ' The filter matches on code and company only, not on deadstock. All fields are
                ' then taken from the first row that Select returns.
                Dim mystocks() As DataRow = frmMain.dtstock.Select("item_code ='" & uid & "'and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                ' The code box is locked so the transfer later runs against the item that was
                ' loaded, not one typed by hand.
                frmMain.Uc_add_deadstock1.txtb_itemid.Enabled = False

                If mystocks.Count > 0 Then
                    namstock = mystocks(0).Item("sup_name")
                    ' Resetting c here means Stckadd starts its merge check with no leftover
                    ' result from an earlier move.
                    c = 0
                    frmMain.Uc_add_deadstock1.cmb_category.SelectedItem = mystocks(0).Item("category")
                    frmMain.Uc_add_deadstock1.txtb_itemid.Text = mystocks(0).Item("item_code")
                    frmMain.Uc_add_deadstock1.txtb_itemname.Text = mystocks(0).Item("item_name")
                    frmMain.Uc_add_deadstock1.cmbunit.SelectedItem = mystocks(0).Item("unit")
                    frmMain.Uc_add_deadstock1.txtsize.Text = mystocks(0).Item("itemsize")
                    frmMain.Uc_add_deadstock1.cmbgst.SelectedItem = mystocks(0).Item("gst")
                    frmMain.Uc_add_deadstock1.txtb_qty.Text = mystocks(0).Item("qty_unit")
                    frmMain.Uc_add_deadstock1.txtb_Purchase_price.Text = mystocks(0).Item("pur_price")
                    frmMain.Uc_add_deadstock1.txthsn.Text = mystocks(0).Item("hsn_code")
                    frmMain.Uc_add_deadstock1.txt_man_cost.Text = mystocks(0).Item("manuf_cost")
                    frmMain.Uc_add_deadstock1.txt_profit.Text = mystocks(0).Item("profit")
                    ' The sale price comes from the grid's sale_rate cell, which showcurrentstock
                    ' filled from sale_price, and not from the table row.
                    frmMain.Uc_add_deadstock1.txt_sale.Text = frmMain.Uc_add_deadstock1.dgv_Stock.Rows(SelectedRow.Index).Cells("sale_rate").Value

                    setProfit()
                Else
                End If
            Next

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears all ten error providers. After each validation failure this leaves only the message
    ''' for the field being flagged.
    ''' </summary>
    Private Sub err_clr()
        frmMain.Uc_add_deadstock1.ErrorProvider1.Clear()
        frmMain.Uc_add_deadstock1.ErrorProvider2.Clear()
        frmMain.Uc_add_deadstock1.ErrorProvider3.Clear()
        frmMain.Uc_add_deadstock1.ErrorProvider4.Clear()
        frmMain.Uc_add_deadstock1.ErrorProvider5.Clear()
        frmMain.Uc_add_deadstock1.ErrorProvider6.Clear()
        frmMain.Uc_add_deadstock1.ErrorProvider7.Clear()
        frmMain.Uc_add_deadstock1.ErrorProvider8.Clear()
        frmMain.Uc_add_deadstock1.ErrorProvider9.Clear()
        frmMain.Uc_add_deadstock1.ErrorProvider10.Clear()
    End Sub

    ''' <summary>
    ''' Moves the quantity typed in txtb_qty from the selected regular-stock row into the item's
    ''' dead-stock row. It first validates the fields and confirms that the item code exists for the
    ''' company. Next it works out the subunit amount and adds the quantity to an existing dead row,
    ''' or creates a new one. Finally it reduces the source row and refreshes both grids.
    ''' </summary>
    Public Sub Stckadd()
        Dim check As Integer = 0
        ' The query is lazy and runs at the For Each below. It matches any row with this code and
        ' company, whether regular or dead.
        Dim stkfnd = From txt As DataRow In frmMain.dtstock.Rows _
            Where txt("cmpny_name") = My.Settings.company_selected _
            AndAlso txt("item_code") = frmMain.Uc_add_deadstock1.txtb_itemid.Text _
            Select txt

        ' The loop is only an existence test: check becomes 1 when at least one matching row
        ' exists.
        For Each dr As DataRow In stkfnd
            check = 1

        Next

        ' Validation stops at the first empty or unselected field. Each branch clears the older
        ' errors, flags that field and focuses it, so the user fixes fields one at a time in this
        ' order.
        If frmMain.Uc_add_deadstock1.txtb_itemid.Text = "" Then
            err_clr()
            frmMain.Uc_add_deadstock1.ErrorProvider1.SetError(frmMain.Uc_add_deadstock1.txtb_itemid, "Enter Item Code.")
            frmMain.Uc_add_deadstock1.txtb_itemid.Focus()
        ElseIf frmMain.Uc_add_deadstock1.txtb_itemname.Text = "" Then
            err_clr()
            frmMain.Uc_add_deadstock1.ErrorProvider2.SetError(frmMain.Uc_add_deadstock1.txtb_itemname, "Enter Item Name.")
            frmMain.Uc_add_deadstock1.txtb_itemname.Focus()
        ElseIf frmMain.Uc_add_deadstock1.cmbunit.SelectedIndex = 0 Or frmMain.Uc_add_deadstock1.cmbunit.SelectedIndex = -1 Then
            err_clr()
            frmMain.Uc_add_deadstock1.ErrorProvider3.SetError(frmMain.Uc_add_deadstock1.cmbunit, "Select Unit.")
            frmMain.Uc_add_deadstock1.cmbunit.Focus()
        ElseIf frmMain.Uc_add_deadstock1.cmbgst.SelectedIndex = 0 Or frmMain.Uc_add_deadstock1.cmbgst.SelectedIndex = -1 Then
            err_clr()
            frmMain.Uc_add_deadstock1.ErrorProvider4.SetError(frmMain.Uc_add_deadstock1.cmbgst, "Select GST.")
            frmMain.Uc_add_deadstock1.cmbgst.Focus()
        ElseIf frmMain.Uc_add_deadstock1.txtb_qty.Text = "" Then
            err_clr()
            frmMain.Uc_add_deadstock1.ErrorProvider5.SetError(frmMain.Uc_add_deadstock1.txtb_qty, "Enter Quantity.")
            frmMain.Uc_add_deadstock1.txtb_qty.Focus()
        ElseIf frmMain.Uc_add_deadstock1.txtb_Purchase_price.Text = "" Then
            err_clr()
            frmMain.Uc_add_deadstock1.ErrorProvider6.SetError(frmMain.Uc_add_deadstock1.txtb_Purchase_price, "Enter Purchase price.")
            frmMain.Uc_add_deadstock1.txtb_Purchase_price.Focus()
        Else
            ' A failing conversion ends the transfer with its message, and any row changes
            ' already made stay in dtstock.
            Try
                If check = 1 Then
                    ' The source row comes from the grid selection rather than from txtb_itemid.
                    ' Every selected row is processed with the same form values.
                    For Each SelectedRow As DataGridViewRow In frmMain.Uc_add_deadstock1.dgv_Stock.SelectedRows
                        Dim sbunit As Integer = 0


                        ' Finds the unit definition for the chosen unit and company. sbunit
                        ' becomes subunit_value times the typed quantity: for example,
                        ' subunit_value 12 and quantity 3 give 36. If several unit rows match, the
                        ' last one wins.
                        Dim untfnd = From txt As DataRow In frmMain.dtunit.Rows _
                                    Where txt("unit") = frmMain.Uc_add_deadstock1.cmbunit.SelectedItem _
                                    AndAlso txt("cmpny_name") = My.Settings.company_selected _
                                    Select txt
                        Dim sbu As String
                        For Each itm As DataRow In untfnd
                            sbu = itm("subunit")
                            ' A unit whose subunit is empty or "N.A" contributes 0 subunits. Val
                            ' turns non-numeric text into 0.
                            If sbu = "" Or sbu = "N.A" Then
                                sbunit = "0"
                            Else
                                sbunit = Val(itm("subunit_value")) * Val(frmMain.Uc_add_deadstock1.txtb_qty.Text)
                            End If
                        Next
                        Dim uid As String = frmMain.Uc_add_deadstock1.dgv_Stock.Rows(SelectedRow.Index).Cells("itemid").Value
                        ' Unlike dgvstockshow, this filter adds deadstock='no', so the source is
                        ' always the regular row even when a dead row with the same code exists.
                        Dim mystocks() As DataRow = frmMain.dtstock.Select("item_code ='" & uid & "'and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'and deadstock='no'")
                        If mystocks.Count > 0 Then

                            Dim qty_unit, qty_sunit As Double
                            ' The old quantities are read before name, unit and GST are
                            ' overwritten. The later subtraction therefore starts from the stock
                            ' as it was.
                            qty_unit = mystocks(0).Item("qty_unit")
                            qty_sunit = mystocks(0).Item("qty_subunit")
                            mystocks(0).Item("item_name") = frmMain.Uc_add_deadstock1.txtb_itemname.Text
                            mystocks(0).Item("unit") = frmMain.Uc_add_deadstock1.cmbunit.SelectedItem
                            mystocks(0).Item("gst") = frmMain.Uc_add_deadstock1.cmbgst.SelectedItem
                            ' The typed text is converted and compared with the regular quantity.
                            ' Asking for more than is on hand only shows a warning, and the name,
                            ' unit and GST edits above stay in the row.
                            If frmMain.Uc_add_deadstock1.txtb_qty.Text > qty_unit Then
                                MessageBox.Show("Quantity out of stock.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            Else
                                Dim chkdeadstock As String = "yes"
                                Dim drnew As DataRow = frmMain.dtstock.NewRow
                                ' finditm holds the item's existing dead-stock row for this
                                ' company, if there is one.
                                Dim finditm() As DataRow = frmMain.dtstock.Select("item_code ='" & frmMain.Uc_add_deadstock1.txtb_itemid.Text & "' and deadstock='yes' and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                                For chat As Integer = 0 To finditm.Count - 1
                                    ' On a match, the typed quantity is added to the dead row: 5
                                    ' units there plus 2 moved gives 7, and sbunit is added to
                                    ' that row's qty_subunit. c = 1 stops a second dead row being
                                    ' created. Exit For limits the change to the first match.
                                    If finditm.Count > 0 And chkdeadstock = finditm(0).Item("deadstock") Then
                                        finditm(0).Item("qty_subunit") = Val(finditm(0).Item("qty_subunit")) + sbunit
                                        finditm(0).Item("qty_unit") = Val(finditm(0).Item("qty_unit")) + Val(frmMain.Uc_add_deadstock1.txtb_qty.Text)
                                        c = 1
                                        Exit For
                                    End If
                                Next
                                ' When no dead row took the quantity, a new dead row is built. It
                                ' uses the form's values plus prcgrpb, prcgrpc, subunit and
                                ' item_exp copied from the regular row.
                                If c = 0 Then

                                    drnew("item_code") = frmMain.Uc_add_deadstock1.txtb_itemid.Text
                                    drnew("item_name") = frmMain.Uc_add_deadstock1.txtb_itemname.Text
                                    drnew("unit") = frmMain.Uc_add_deadstock1.cmbunit.SelectedItem
                                    drnew("category") = frmMain.Uc_add_deadstock1.cmb_category.SelectedItem
                                    ' The placeholder, or no selection at all, is stored as the
                                    ' category "N.A".
                                    If frmMain.Uc_add_deadstock1.cmb_category.SelectedIndex = 0 Or frmMain.Uc_add_deadstock1.cmb_category.SelectedIndex = -1 Then
                                        drnew("category") = "N.A"
                                    End If
                                    drnew("prcgrpb") = mystocks(0).Item("prcgrpb")
                                    drnew("prcgrpc") = mystocks(0).Item("prcgrpc")
                                    drnew("subunit") = mystocks(0).Item("subunit")
                                    drnew("itemsize") = frmMain.Uc_add_deadstock1.txtsize.Text
                                    drnew("gst") = frmMain.Uc_add_deadstock1.cmbgst.SelectedItem
                                    drnew("qty_unit") = frmMain.Uc_add_deadstock1.txtb_qty.Text
                                    drnew("sup_name") = namstock
                                    drnew("pur_price") = frmMain.Uc_add_deadstock1.txtb_Purchase_price.Text
                                    drnew("hsn_code") = frmMain.Uc_add_deadstock1.txthsn.Text
                                    ' An empty HSN box is stored as "0".
                                    If drnew("hsn_code") = "" Then
                                        drnew("hsn_code") = "0"
                                    End If
                                    drnew("manuf_cost") = frmMain.Uc_add_deadstock1.txt_man_cost.Text
                                    drnew("profit") = frmMain.Uc_add_deadstock1.txt_profit.Text
                                    drnew("item_exp") = mystocks(0).Item("item_exp")
                                    drnew("sale_price") = frmMain.Uc_add_deadstock1.txt_sale.Text
                                    drnew("cmpny_name") = My.Settings.company_selected
                                    drnew("deadstock") = "yes"
                                    drnew("qty_subunit") = sbunit
                                    ' A blank rack box is stored as "N.A".
                                    Dim rack As String
                                    If frmMain.Uc_add_deadstock1.txt_rack.Text = "" Then
                                        rack = "N.A"
                                    Else
                                        rack = frmMain.Uc_add_deadstock1.txt_rack.Text
                                    End If
                                    Dim chkexp As String
                                    Dim chkserial As String
                                    Dim chksize As String
                                    ' The three radio pairs set the yes/no flags for expiry,
                                    ' serial and size. When the size flag is "no", itemsize
                                    ' becomes "-" whatever txtsize holds. When it is "yes" but the
                                    ' box is blank, itemsize is also "-".
                                    If frmMain.Uc_add_deadstock1.rdb_no.Checked Then
                                        chkexp = "no"
                                    ElseIf frmMain.Uc_add_deadstock1.rdb_yes.Checked Then
                                        chkexp = "yes"
                                    End If
                                    If frmMain.Uc_add_deadstock1.rdb_serial_n.Checked Then
                                        chkserial = "no"
                                    ElseIf frmMain.Uc_add_deadstock1.rdb_serial_y.Checked Then
                                        chkserial = "yes"

                                    End If
                                    If frmMain.Uc_add_deadstock1.rdb_size_n.Checked Then
                                        chksize = "no"
                                        drnew("itemsize") = "-"
                                    ElseIf frmMain.Uc_add_deadstock1.rdb_size_y.Checked Then
                                        chksize = "yes"
                                        If frmMain.Uc_add_deadstock1.txtsize.Text = "" Then
                                            drnew("itemsize") = "-"
                                        Else
                                            drnew("itemsize") = frmMain.Uc_add_deadstock1.txtsize.Text
                                        End If
                                    End If
                                    ' If the picker is left at today's date, item_exp
                                    ' is stored as "N.A"; otherwise the picker's text is stored.
                                    If frmMain.Uc_add_deadstock1.dtpitem_exp.Value.Date = Date.Today Then
                                        drnew("item_exp") = "N.A"
                                    Else
                                        drnew("item_exp") = frmMain.Uc_add_deadstock1.dtpitem_exp.Text
                                    End If
                                    drnew("rack_no") = rack
                                    drnew("item_exp_chk") = chkexp
                                    drnew("item_serial_chk") = chkserial
                                    drnew("item_size_chk") = chksize
                                    ' The new row is appended to dtstock in memory, and
                                    ' showdeadstock lists it once it runs.
                                    frmMain.dtstock.Rows.Add(drnew)
                                End If

                                ' The source row is reduced by the moved amounts. For example, 10
                                ' units minus 4 leaves 6, and 120 subunits minus sbunit 48 leaves
                                ' 72. Prices, HSN and costs from the form are also written back to
                                ' it.
                                mystocks(0).Item("qty_subunit") = Val(qty_sunit) - Val(sbunit)
                                mystocks(0).Item("qty_unit") = Val(qty_unit) - Val(frmMain.Uc_add_deadstock1.txtb_qty.Text)
                                mystocks(0).Item("pur_price") = frmMain.Uc_add_deadstock1.txtb_Purchase_price.Text
                                mystocks(0).Item("hsn_code") = frmMain.Uc_add_deadstock1.txthsn.Text
                                mystocks(0).Item("manuf_cost") = frmMain.Uc_add_deadstock1.txt_man_cost.Text
                                mystocks(0).Item("profit") = frmMain.Uc_add_deadstock1.txt_profit.Text
                                mystocks(0).Item("deadstock") = "no"
                                ' A source row left at exactly zero units is marked deleted
                                ' instead of being kept with no stock.
                                If 0 = mystocks(0).Item("qty_unit") Then
                                    mystocks(0).Delete()
                                End If
                                ' After the change, the regular grid is rebuilt and success is
                                ' shown. restt then clears the form, rebuilds both grids and
                                ' restores btn_save.
                                setProfit()
                                showcurrentstock()
                                MessageBox.Show("Successfully DeadStock Added", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                showdeadstock()
                                restt()
                            End If
                        Else
                        End If
                    Next
                Else
                    ' check stays 0 only when no row at all exists for this code and company.
                    MessageBox.Show("Item is not in stock, you can't add to deadstock.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Profit equals sale price minus manufacturing cost minus purchase price: 150 − 20 − 100 gives
    ''' 30. The box texts are converted implicitly. An empty or non-numeric box throws, and the
    ''' Catch leaves txt_profit unchanged.
    ''' </summary>
    Public Sub profit_prc()
        Try
            Dim prft As Double = 0

            prft = (frmMain.Uc_add_deadstock1.txt_sale.Text) - (frmMain.Uc_add_deadstock1.txt_man_cost.Text) - (frmMain.Uc_add_deadstock1.txtb_Purchase_price.Text)
            frmMain.Uc_add_deadstock1.txt_profit.Text = prft
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds dgv_deadstock from the company's rows whose deadstock value is "yes". The sixth
    ''' cell carries that "yes", and showdead reads it back to pick the dead row.
    ''' </summary>
    Public Sub showdeadstock()
        Try
            frmMain.Uc_add_deadstock1.dgv_deadstock.Rows.Clear()
            For Each itm As DataRow In frmMain.dtstock.Rows
                If itm("deadstock").ToString = "yes" And itm("cmpny_name") = My.Settings.company_selected Then
                    ' The order must match the columns of dgv_deadstock, because Rows.Add fills
                    ' cells by position.
                    Dim dt2() As String = {itm("item_code"), itm("item_name").ToString, itm("itemsize"), itm("qty_unit").ToString, itm("sale_price").ToString, itm("deadstock").ToString}
                    frmMain.Uc_add_deadstock1.dgv_deadstock.Rows.Add(dt2)
                Else
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Refills the unit combo with the "--select--" placeholder at index 0, followed by every unit
    ''' of the selected company from dtunit. Repeated unit names are not removed.
    ''' </summary>
    Public Sub dead_st_unit()
        Try
            frmMain.Uc_add_deadstock1.cmbunit.Items.Clear()
            frmMain.Uc_add_deadstock1.cmbunit.Items.Add("--select--")
            For Each txt In frmMain.dtunit.Rows
                If txt("cmpny_name") = My.Settings.company_selected Then
                    frmMain.Uc_add_deadstock1.cmbunit.Items.Add(txt("unit"))
                End If
            Next
            ' Selecting the placeholder leaves the unit counted as unchosen until the user picks a
            ' real one.
            frmMain.Uc_add_deadstock1.cmbunit.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns the form to its empty state, resets the radios to "no" and the picker to now, and
    ''' rebuilds both grids. It also unlocks the code box and shows btn_save again. The category,
    ''' unit and GST combos must already hold their placeholders, because index 0 is set with no Try
    ''' around it.
    ''' </summary>
    Public Sub restt()
        frmMain.Uc_add_deadstock1.txtsize.Text = ""
        frmMain.Uc_add_deadstock1.txtb_itemid.Text = ""
        frmMain.Uc_add_deadstock1.txtb_itemname.Text = ""
        frmMain.Uc_add_deadstock1.cmb_category.SelectedIndex = 0
        frmMain.Uc_add_deadstock1.cmbunit.SelectedIndex = 0
        frmMain.Uc_add_deadstock1.cmbgst.SelectedIndex = 0
        frmMain.Uc_add_deadstock1.txtb_qty.Text = ""
        frmMain.Uc_add_deadstock1.rdb_no.Checked = True
        frmMain.Uc_add_deadstock1.rdb_serial_n.Checked = True
        frmMain.Uc_add_deadstock1.rdb_size_n.Checked = True
        ' Resetting the picker to the current date-time restores the default expiry value.
        frmMain.Uc_add_deadstock1.dtpitem_exp.Value = Date.Now
        frmMain.Uc_add_deadstock1.txtb_Purchase_price.Text = ""
        frmMain.Uc_add_deadstock1.txthsn.Text = ""
        frmMain.Uc_add_deadstock1.txt_sale.Text = ""
        frmMain.Uc_add_deadstock1.txt_profit.Text = ""
        frmMain.Uc_add_deadstock1.txt_man_cost.Text = ""
        showdeadstock()
        showcurrentstock()
        err_clr()
        frmMain.Uc_add_deadstock1.txtb_itemid.Enabled = True
        frmMain.Uc_add_deadstock1.btn_deadstocksave.Visible = False
        frmMain.Uc_add_deadstock1.btn_save.Visible = True
    End Sub

    ''' <summary>
    ''' Loads the row picked in dgv_deadstock into the form and switches to stock mode. Of the rows
    ''' sharing this code and company, only the one whose deadstock value matches the grid's
    ''' deadstock cell fills the fields. This keeps a regular row with the same code from being
    ''' shown.
    ''' </summary>
    Public Sub showdead()
        Try
            frmMain.Uc_add_deadstock1.btn_deadstocksave.Visible = False
            frmMain.Uc_add_deadstock1.btn_save.Visible = True
            For Each SelectedRow As DataGridViewRow In frmMain.Uc_add_deadstock1.dgv_deadstock.SelectedRows
                Dim uid As String = frmMain.Uc_add_deadstock1.dgv_deadstock.Rows(SelectedRow.Index).Cells("deaditemid").Value
                Dim chkdead As String = frmMain.Uc_add_deadstock1.dgv_deadstock.Rows(SelectedRow.Index).Cells("deadstock").Value
                Dim mystocks() As DataRow = frmMain.dtstock.Select("item_code ='" & uid & "'and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                frmMain.Uc_add_deadstock1.txtb_itemid.Enabled = False
                For chat As Integer = 0 To mystocks.Count - 1
                    ' chkdead comes from the grid's deadstock cell, which showdeadstock always
                    ' fills with "yes".
                    If mystocks.Count > 0 And chkdead = mystocks(chat).Item("deadstock") Then
                        namdeadstock = mystocks(chat).Item("sup_name")
                        frmMain.Uc_add_deadstock1.cmb_category.SelectedItem = mystocks(chat).Item("category")
                        frmMain.Uc_add_deadstock1.txtb_itemid.Text = mystocks(chat).Item("item_code")
                        frmMain.Uc_add_deadstock1.txtb_itemname.Text = mystocks(chat).Item("item_name")
                        frmMain.Uc_add_deadstock1.cmbunit.SelectedItem = mystocks(chat).Item("unit")
                        frmMain.Uc_add_deadstock1.cmbgst.SelectedItem = mystocks(chat).Item("gst")
                        frmMain.Uc_add_deadstock1.txtb_qty.Text = mystocks(chat).Item("qty_unit")
                        frmMain.Uc_add_deadstock1.txtb_Purchase_price.Text = mystocks(chat).Item("pur_price")
                        frmMain.Uc_add_deadstock1.txthsn.Text = mystocks(chat).Item("hsn_code")
                        frmMain.Uc_add_deadstock1.txt_man_cost.Text = mystocks(chat).Item("manuf_cost")
                        frmMain.Uc_add_deadstock1.txt_profit.Text = mystocks(chat).Item("profit")
                        frmMain.Uc_add_deadstock1.txtsize.Text = mystocks(chat).Item("itemsize")
                        ' The sale price comes from the grid's saleRate cell, not from the table
                        ' row.
                        frmMain.Uc_add_deadstock1.txt_sale.Text = frmMain.Uc_add_deadstock1.dgv_deadstock.Rows(SelectedRow.Index).Cells("saleRate").Value
                        setProfit()
                    Else
                    End If
                Next

            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the GST combo with a placeholder and then each distinct non-empty GST value that
    ''' dtitemdetail holds for the selected company.
    ''' </summary>
    Public Sub dead_gst()
        Try
            frmMain.Uc_add_deadstock1.cmbgst.Items.Clear()
            frmMain.Uc_add_deadstock1.cmbgst.Items.Add("--select--")
            Dim fndgst = From Sales As DataRow In frmMain.dtitemdetail.Rows _
                        Where Sales("cmpny_name") = My.Settings.company_selected _
                        Select Sales("gst") Distinct
            For Each cb As Object In fndgst
                ' Empty GST values are skipped, so no blank entry appears after the placeholder.
                If cb = "" Then
                Else
                    frmMain.Uc_add_deadstock1.cmbgst.Items.Add(cb)
                End If
            Next
            frmMain.Uc_add_deadstock1.cmbgst.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Does the reverse of Stckadd: moves the typed quantity from the selected dead-stock row back
    ''' into the item's regular row. It uses the same validation order and the same existence check
    ''' on code and company.
    ''' </summary>
    Public Sub deadstk_to_stk()
        Dim check As Integer = 0
        Dim stkfnd = From txt As DataRow In frmMain.dtstock.Rows _
            Where txt("cmpny_name") = My.Settings.company_selected _
            AndAlso txt("item_code") = frmMain.Uc_add_deadstock1.txtb_itemid.Text _
            Select txt

        For Each dr As DataRow In stkfnd
            check = 1

        Next


        If frmMain.Uc_add_deadstock1.txtb_itemid.Text = "" Then
            err_clr()
            frmMain.Uc_add_deadstock1.ErrorProvider1.SetError(frmMain.Uc_add_deadstock1.txtb_itemid, "Enter Item Code.")
            frmMain.Uc_add_deadstock1.txtb_itemid.Focus()
        ElseIf frmMain.Uc_add_deadstock1.txtb_itemname.Text = "" Then
            err_clr()
            frmMain.Uc_add_deadstock1.ErrorProvider2.SetError(frmMain.Uc_add_deadstock1.txtb_itemname, "Enter Item Name.")
            frmMain.Uc_add_deadstock1.txtb_itemname.Focus()
        ElseIf frmMain.Uc_add_deadstock1.cmbunit.SelectedIndex = 0 Or frmMain.Uc_add_deadstock1.cmbunit.SelectedIndex = -1 Then
            err_clr()
            frmMain.Uc_add_deadstock1.ErrorProvider3.SetError(frmMain.Uc_add_deadstock1.cmbunit, "Select Unit.")
            frmMain.Uc_add_deadstock1.cmbunit.Focus()
        ElseIf frmMain.Uc_add_deadstock1.cmbgst.SelectedIndex = 0 Or frmMain.Uc_add_deadstock1.cmbgst.SelectedIndex = -1 Then
            err_clr()
            frmMain.Uc_add_deadstock1.ErrorProvider4.SetError(frmMain.Uc_add_deadstock1.cmbgst, "Select GST.")
            frmMain.Uc_add_deadstock1.cmbgst.Focus()
        ElseIf frmMain.Uc_add_deadstock1.txtb_qty.Text = "" Then
            err_clr()
            frmMain.Uc_add_deadstock1.ErrorProvider5.SetError(frmMain.Uc_add_deadstock1.txtb_qty, "Enter Quantity.")
            frmMain.Uc_add_deadstock1.txtb_qty.Focus()
        ElseIf frmMain.Uc_add_deadstock1.txtb_Purchase_price.Text = "" Then
            err_clr()
            frmMain.Uc_add_deadstock1.ErrorProvider6.SetError(frmMain.Uc_add_deadstock1.txtb_Purchase_price, "Enter Purchase price.")
            frmMain.Uc_add_deadstock1.txtb_Purchase_price.Focus()
        Else
            Try
                If check = 1 Then
                    For Each SelectedRow As DataGridViewRow In frmMain.Uc_add_deadstock1.dgv_deadstock.SelectedRows
                        Dim uid As String = frmMain.Uc_add_deadstock1.dgv_deadstock.Rows(SelectedRow.Index).Cells("deaditemid").Value
                        ' The source is restricted to the dead row for this code and company.
                        Dim mystocks() As DataRow = frmMain.dtstock.Select("item_code ='" & uid & "'and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "' and deadstock='yes'")
                        If mystocks.Count > 0 Then
                            Dim sbunit As Integer = 0

                            Dim untfnd = From txt As DataRow In frmMain.dtunit.Rows _
                                    Where txt("unit") = frmMain.Uc_add_deadstock1.cmbunit.SelectedItem _
                                    AndAlso txt("cmpny_name") = My.Settings.company_selected _
                                    Select txt
                            Dim sbu As String
                            For Each itm As DataRow In untfnd
                                sbu = itm("subunit")
                                ' Unlike Stckadd, only an empty subunit gives 0 here. "N.A" goes
                                ' on to Val of subunit_value.
                                If sbu = "" Then
                                    sbunit = "0"
                                Else
                                    sbunit = Val(itm("subunit_value")) * Val(frmMain.Uc_add_deadstock1.txtb_qty.Text)
                                End If
                            Next

                            Dim qty_unit, qty_sunit As Double
                            qty_unit = mystocks(0).Item("qty_unit")
                            qty_sunit = mystocks(0).Item("qty_subunit")
                            mystocks(0).Item("item_name") = frmMain.Uc_add_deadstock1.txtb_itemname.Text
                            mystocks(0).Item("unit") = frmMain.Uc_add_deadstock1.cmbunit.SelectedItem
                            mystocks(0).Item("gst") = frmMain.Uc_add_deadstock1.cmbgst.SelectedItem
                            ' Val is applied to both sides, so the comparison is numeric and
                            ' non-numeric text counts as 0.
                            If Val(frmMain.Uc_add_deadstock1.txtb_qty.Text) > Val(qty_unit) Then
                                MessageBox.Show("Quantity out of stock.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            Else
                                Dim chkdeadstock As String = "no"
                                Dim chkstkexist As String = "yes"
                                Dim drnew As DataRow = frmMain.dtstock.NewRow

                                Dim uid1 As String = frmMain.Uc_add_deadstock1.txtb_itemid.Text
                                ' finditm holds the item's regular row, if one exists. c is reset
                                ' so a result left by an earlier call cannot stop a new row being
                                ' created.
                                Dim finditm() As DataRow = frmMain.dtstock.Select("item_code ='" & uid1 & "' and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'and deadstock='no'")
                                c = 0
                                For chat As Integer = 0 To finditm.Count - 1
                                    If finditm.Count > 0 And chkdeadstock = finditm(chat).Item("deadstock") Then
                                        ' On a match, the typed quantity is added to the regular
                                        ' row's units: 4 plus 3 gives 7. c = 1 then stops a second
                                        ' regular row being created.
                                        finditm(chat).Item("qty_unit") += Val(frmMain.Uc_add_deadstock1.txtb_qty.Text)
                                        finditm(chat).Item("qty_subunit") = sbunit + Val(finditm(chat).Item("qty_subunit"))
                                        c = 1
                                        Exit For
                                    End If
                                Next
                                ' This decrement on the dead row is later overwritten by the
                                ' assignments that use the quantities read before the move.
                                For stchk As Integer = 0 To mystocks.Count - 1
                                    If mystocks.Count > 0 And chkstkexist = mystocks(stchk).Item("deadstock") Then
                                        mystocks(stchk).Item("qty_unit") -= Val(frmMain.Uc_add_deadstock1.txtb_qty.Text)
                                        mystocks(stchk).Item("qty_subunit") = qty_sunit - sbunit
                                        Exit For
                                    End If
                                Next
                                ' When no regular row exists, a new one is created from the form
                                ' and the dead row. sup_name is taken from namdeadstock, the value
                                ' set by the last showdead call.
                                If c = 0 Then
                                    drnew("item_code") = frmMain.Uc_add_deadstock1.txtb_itemid.Text
                                    drnew("item_name") = frmMain.Uc_add_deadstock1.txtb_itemname.Text
                                    drnew("unit") = frmMain.Uc_add_deadstock1.cmbunit.SelectedItem
                                    drnew("category") = frmMain.Uc_add_deadstock1.cmb_category.SelectedItem
                                    If frmMain.Uc_add_deadstock1.cmb_category.SelectedIndex = 0 Or frmMain.Uc_add_deadstock1.cmb_category.SelectedIndex = -1 Then
                                        drnew("category") = "N.A"
                                    End If
                                    drnew("item_exp") = mystocks(0).Item("item_exp")
                                    drnew("subunit") = mystocks(0).Item("subunit")
                                    drnew("prcgrpb") = mystocks(0).Item("prcgrpb")
                                    drnew("prcgrpc") = mystocks(0).Item("prcgrpc")
                                    drnew("gst") = frmMain.Uc_add_deadstock1.cmbgst.SelectedItem
                                    drnew("qty_unit") = frmMain.Uc_add_deadstock1.txtb_qty.Text
                                    drnew("sup_name") = namdeadstock
                                    drnew("pur_price") = frmMain.Uc_add_deadstock1.txtb_Purchase_price.Text
                                    drnew("hsn_code") = frmMain.Uc_add_deadstock1.txthsn.Text
                                    drnew("manuf_cost") = frmMain.Uc_add_deadstock1.txt_man_cost.Text
                                    drnew("profit") = frmMain.Uc_add_deadstock1.txt_profit.Text
                                    drnew("sale_price") = frmMain.Uc_add_deadstock1.txt_sale.Text
                                    drnew("cmpny_name") = My.Settings.company_selected
                                    drnew("deadstock") = "no"
                                    drnew("qty_subunit") = sbunit
                                    Dim rack As String
                                    If frmMain.Uc_add_deadstock1.txt_rack.Text = "" Then
                                        rack = "N.A"
                                    Else
                                        rack = frmMain.Uc_add_deadstock1.txt_rack.Text
                                    End If
                                    Dim chkexp As String
                                    Dim chkserial As String
                                    Dim chksize As String
                                    If frmMain.Uc_add_deadstock1.rdb_no.Checked Then
                                        chkexp = "no"
                                    ElseIf frmMain.Uc_add_deadstock1.rdb_yes.Checked Then
                                        chkexp = "yes"
                                    End If
                                    If frmMain.Uc_add_deadstock1.rdb_serial_n.Checked Then
                                        chkserial = "no"
                                    ElseIf frmMain.Uc_add_deadstock1.rdb_serial_y.Checked Then
                                        chkserial = "yes"
                                    End If
                                    If frmMain.Uc_add_deadstock1.rdb_size_n.Checked Then
                                        chksize = "no"
                                        drnew("itemsize") = "-"
                                    ElseIf frmMain.Uc_add_deadstock1.rdb_size_y.Checked Then
                                        chksize = "yes"
                                        If frmMain.Uc_add_deadstock1.txtsize.Text = "" Then
                                            drnew("itemsize") = "-"
                                        Else
                                            drnew("itemsize") = frmMain.Uc_add_deadstock1.txtsize.Text
                                        End If
                                    End If
                                    drnew("rack_no") = rack
                                    drnew("item_exp_chk") = chkexp
                                    drnew("item_serial_chk") = chkserial
                                    drnew("item_size_chk") = chksize
                                    frmMain.dtstock.Rows.Add(drnew)
                                End If

                                ' These values come from qty_unit and qty_sunit, read before any
                                ' change, so they set the final dead quantities. For example, 8
                                ' dead units with 3 moved leaves 5.
                                mystocks(0).Item("qty_subunit") = Val(qty_sunit) - Val(sbunit)
                                mystocks(0).Item("qty_unit") = Val(qty_unit) - Val(frmMain.Uc_add_deadstock1.txtb_qty.Text)
                                mystocks(0).Item("pur_price") = frmMain.Uc_add_deadstock1.txtb_Purchase_price.Text
                                mystocks(0).Item("hsn_code") = frmMain.Uc_add_deadstock1.txthsn.Text
                                mystocks(0).Item("manuf_cost") = frmMain.Uc_add_deadstock1.txt_man_cost.Text
                                mystocks(0).Item("profit") = frmMain.Uc_add_deadstock1.txt_profit.Text
                                mystocks(0).Item("deadstock") = "yes"
                                ' A dead row left at exactly zero units is marked deleted.
                                If 0 = mystocks(0).Item("qty_unit") Then
                                    mystocks(0).Delete()
                                End If
                                ' The grids are rebuilt and the form is cleared before the success
                                ' message appears, which is the reverse of Stckadd's order.
                                showcurrentstock()
                                showdeadstock()
                                restt()
                                MessageBox.Show("Successfully Stock Added .", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If
                        Else

                        End If
                    Next
                Else
                    ' Shown when no row of any kind exists for this code and company.
                    MessageBox.Show("Item is not in deadstock, you can't add to stock.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Fills the category combo with "-select-" and then each distinct non-empty category that
    ''' dtitemdetail holds for the company. The transfer methods store that placeholder, or no
    ''' selection, as "N.A".
    ''' </summary>
    Public Sub category()
        Try
            frmMain.Uc_add_deadstock1.cmb_category.Items.Clear()
            frmMain.Uc_add_deadstock1.cmb_category.Items.Add("-select-")
            Dim fndctgry = From txt As DataRow In frmMain.dtitemdetail.Rows _
                          Where txt("cmpny_name") = My.Settings.company_selected _
                          Select txt("category") Distinct
            For Each cb As Object In fndctgry
                If cb.ToString = "" Then
                Else
                    frmMain.Uc_add_deadstock1.cmb_category.Items.Add(cb.ToString)
                End If
            Next
            frmMain.Uc_add_deadstock1.cmb_category.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub
End Module
