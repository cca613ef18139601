Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.Management
Imports System.Linq
Partial Module Sales_module

    ''' <summary>
    ''' Validates the item entered on the sales screen and puts it on the bill grid, either merging
    ''' it into a matching line or appending a new numbered line. A registry value chooses between
    ''' two branches. The first branch checks stock, converts sub-unit quantities and offers to add
    ''' a missing item to stock or dead stock. The second branch has no stock check, matches lines
    ''' by name and size only, and shows any exception. Both branches depend on shared module
    ''' state (sn, remain_qty) and on the company-filtered rows in frmMain.dtunit and
    ''' frmMain.dtstock, and clear the entry fields once the item is added.
    ''' </summary>
    Public Sub addToGrid()
        ' When easysell_class.not_stock is True the method returns at once and touches neither the
        ' grid nor the form.
        If easysell_class.not_stock = False Then
        Else
            Exit Sub
        End If
        Dim is_add As Boolean = False
        Dim qty As Double = 0
        Dim qty_sub As Double = 0
        ' splitQty's result is used as two numbers: element 0 as whole units and element 1 as
        ' sub-units of the selected unit.
        Dim sf As String() = splitQty(frmMain.UcSales1.txtqty.Text)

        ' CDbl throws on a non-numeric part, and this happens before either branch runs, outside
        ' any Try.
        qty = CDbl(sf(0))
        qty_sub = CDbl(sf(1))
        Dim remain_qty As Double
        ' The subkey is opened for writing but only read here, and its Data4 value chooses which
        ' of the two branches below handles the entry.
        Dim objRegKey1 As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE" & Chr(92) & "UTI5a1pXRmphR2s9" & Chr(92) & "UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim data4 As Object = objRegKey1.GetValue("Data4")
        Dim s As String = data4.ToString()
        Dim j As String
        ' Only the exact text "diamond" or "gold" selects this stock-checked branch; any other
        ' text falls through to the branch below.
        If s.Equals("diamond") Or s.Equals("gold") Then
            ' sn is the running serial number for new lines, so an empty grid restarts numbering;
            ' the first new line gets 1.
            If frmMain.UcSales1.dgvbill.Rows.Count < 1 Then
                sn = 0
            End If

            ' When notAvailInStock is True, nothing is validated or added; the user is only
            ' offered the stock or dead stock form.
            If notAvailInStock = False Then


                ' Checks run in a fixed order and only the first missing field gets an error mark
                ' and focus; ErrorProvClear runs before each SetError.
                If frmMain.UcSales1.txtcustname.Text = "" Then
                    Call ErrorProvClear()
                    frmMain.UcSales1.ErrorProvider2.SetError(frmMain.UcSales1.txtcustname, "Enter Customer details")
                    frmMain.UcSales1.txtcustname.Focus()
                ElseIf frmMain.UcSales1.txtitemname.Text = "" Then

                    Call ErrorProvClear()
                    ' Only the name and price failures re-enable the add button.
                    frmMain.UcSales1.btnadd.Enabled = True
                    frmMain.UcSales1.ErrorProvider3.SetError(frmMain.UcSales1.txtitemname, "Enter item name.")
                    frmMain.UcSales1.txtitemname.Focus()
                ElseIf frmMain.UcSales1.txtprc.Text = "" Or frmMain.UcSales1.txtprc.Text = "0" Then
                    Call ErrorProvClear()
                    frmMain.UcSales1.btnadd.Enabled = True
                    frmMain.UcSales1.ErrorProvider4.SetError(frmMain.UcSales1.txtprc, "Enter price.")
                    frmMain.UcSales1.txtprc.Focus()
                ElseIf frmMain.UcSales1.txtitemcode.Text = "" Then
                    Call ErrorProvClear()
                    frmMain.UcSales1.ErrorProvider5.SetError(frmMain.UcSales1.txtitemcode, "Enter item code.")
                    frmMain.UcSales1.txtitemcode.Focus()
                ElseIf frmMain.UcSales1.cmb_unit.SelectedIndex = 0 Then

                    Call ErrorProvClear()
                    frmMain.UcSales1.ErrorProvider6.SetError(frmMain.UcSales1.cmb_unit, "Select unit.")
                    frmMain.UcSales1.cmb_unit.Focus()
                ElseIf frmMain.UcSales1.cmbgst.SelectedIndex = 0 Then

                    Call ErrorProvClear()
                    frmMain.UcSales1.ErrorProvider7.SetError(frmMain.UcSales1.cmbgst, "Select GST percent.")
                    frmMain.UcSales1.cmbgst.Focus()


                Else
                    ' When checkStock is False the item is not added; the user is offered the
                    ' matching add form and the entered fields stay as typed.
                    If checkStock = False Then
                        Call ErrorProvClear()
                        If easysell_class.dead_stock = True Then
                            If MessageBox.Show("Do you want to add item in deadstock?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                                mdeadstkadd()
                            End If
                        ElseIf easysell_class.dead_stock = False Then
                            If MessageBox.Show("Do you want to add item in stock?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                                mstockadd()
                            End If
                        End If
                        frmMain.UcSales1.txtitemname.Focus()
                        Exit Sub
                    End If

                    'the subunit on dtable.
                    Dim unit_sub As Integer = 0
                    ' Both queries keep only rows for the company in My.Settings.company_selected;
                    ' the stock query also requires the typed item code. Comparisons are
                    ' late-bound on the cell values.
                    Dim unit_rows As IEnumerable(Of DataRow) = From txt As DataRow In frmMain.dtunit.Rows.Cast(Of Object)() Where txt("cmpny_name") = My.Settings.company_selected
                    Dim stock_rows As IEnumerable(Of DataRow) = From txt As DataRow In frmMain.dtstock.Rows.Cast(Of Object)() Where txt("cmpny_name") = My.Settings.company_selected And txt("item_code") = frmMain.UcSales1.txtitemcode.Text
                    ' unit_sub is the number of sub-units in one unit: 1 when the matching unit
                    ' has no sub-unit, else its subunit_value. The last matching row wins, and it
                    ' stays 0 when no row matches the selected unit.
                    For Each addone As DataRow In unit_rows
                        If addone("unit") = frmMain.UcSales1.cmb_unit.SelectedItem Then
                            If addone("subunit") = "" Then
                                unit_sub = "1"
                            Else
                                unit_sub = addone("subunit_value")
                            End If
                        End If
                    Next

                    ' remain_qty takes qty_unit from the last matching stock row, and stays 0 if
                    ' there is none.
                    For Each addone As DataRow In stock_rows
                        remain_qty = addone("qty_unit")
                    Next

                    Dim totalqty As Double
                    totalqty = 1
                    ' Converts the entry to whole units. Example: 2 units and 3 sub-units with
                    ' unit_sub 12 give 2 + 3/12 = 2.25.
                    totalqty = qty + (qty_sub / unit_sub)
                    For i As Integer = 0 To frmMain.UcSales1.dgvbill.Rows.Count - 1
                        ' And binds tighter than Or, so a line matches on (name, size and unit) or
                        ' on (code and unit). The loop does not stop at a match, so every matching
                        ' line is updated.
                        If frmMain.UcSales1.dgvbill.Rows(i).Cells("ITEM_NAME").Value = frmMain.UcSales1.txtitemname.Text And frmMain.UcSales1.dgvbill.Rows(i).Cells("itemsize").Value = frmMain.UcSales1.cmbsize.SelectedItem And frmMain.UcSales1.dgvbill.Rows(i).Cells("unit").Value = frmMain.UcSales1.cmb_unit.SelectedItem Or frmMain.UcSales1.dgvbill.Rows(i).Cells("item_code").Value = frmMain.UcSales1.txtitemcode.Text And frmMain.UcSales1.dgvbill.Rows(i).Cells("unit").Value = frmMain.UcSales1.cmb_unit.SelectedItem Then
                            ' The limit uses only the whole-unit part of the new entry plus the
                            ' line's viewqty. Going over it shows a warning and leaves both the
                            ' grid and the entry fields unchanged.
                            If qty + CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value) > remain_qty Then
                                MessageBox.Show("Quantity Out of stock.", "Beltaren EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                Exit Sub
                            End If
                            ' viewqty holds the fractional total. qty and qty_subunit keep whole
                            ' units and sub-units apart, and sub-units are never carried into
                            ' whole units; with a factor of 12, 8 + 8 stays 16 sub-units.
                            frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value = totalqty + CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value)
                            frmMain.UcSales1.dgvbill.Rows(i).Cells("qty").Value = Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qty").Value) + Val(qty)

                            frmMain.UcSales1.dgvbill.Rows(i).Cells("qty_subunit").Value = Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qty_subunit").Value) + Val(qty_sub)

                            ' Amount prices sub-units at PRICE / unit_sub. Example: 2 units and 3
                            ' sub-units at price 120 with unit_sub 12 give 240 + 3 × 10 = 270.
                            frmMain.UcSales1.dgvbill.Rows(i).Cells("AMOUNT").Value = (CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("QTY").Value) * CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("PRICE").Value)) + (CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("qty_subunit").Value) * (CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("PRICE").Value) / unit_sub))
                            ' Discount is a percentage of viewqty × PRICE. Example: 2.25 × 120 × 5
                            ' / 100 = 13.5.
                            frmMain.UcSales1.dgvbill.Rows(i).Cells("discamt").Value = (CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value) * CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("PRICE").Value * CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("disc").Value))) / 100
                            ' GST applies to the discounted amount. Example: (270 − 13.5) × 18 /
                            ' 100 = 46.17.
                            frmMain.UcSales1.dgvbill.Rows(i).Cells("GST_VALUE").Value = ((CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value) * CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("PRICE").Value) - CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("discamt").Value)) * CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("gst").Value)) / 100
                            ' Both cells are rewritten as text rounded to two decimals, so later
                            ' code reads them back through CDbl.
                            frmMain.UcSales1.dgvbill.Rows(i).Cells("GST_VALUE").Value = Format(CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("GST_VALUE").Value), "0.00")
                            frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value = Format(CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value), "0.00")

                            is_add = True
                            If frmMain.UcSales1.dgvbill.RowCount > 0 Then
                                Call calculationForTotal()
                            End If

                        End If
                    Next
                    ' No line matched, so a new line is added using the same discount and GST
                    ' formulas as a merged line.
                    If is_add = False Then
                        If frmMain.UcSales1.dgvbill.Rows.Count < 1 Then
                            sn = 0
                        End If
                        Dim delete_sub As Double = 0
                        Dim discount_sub As Double = 0
                        ' The text boxes are converted to Double implicitly. Example: 1.5 units at
                        ' price 100 with 10% discount give a discount of 15.
                        discount_sub = totalqty * frmMain.UcSales1.txtprc.Text * frmMain.UcSales1.txtdisc.Text / 100
                        ' GST on the discounted amount. With the numbers above and 12% GST: 12 ×
                        ' (150 − 15) / 100 = 16.2. The value goes in the GST column of the new
                        ' line.
                        delete_sub = CDbl(frmMain.UcSales1.cmbgst.SelectedItem) * ((totalqty) * frmMain.UcSales1.txtprc.Text - discount_sub) / 100
                        sn = sn + 1
                        ' These calls run after the discount and GST are computed and before the
                        ' row values are read from the text boxes.
                        Call qtyChange()
                        Call priceChange()
                        Dim item_serial As String = ""
                        If frmMain.UcSales1.cmb_serial.Items.Count <> 0 Then


                            ' Each serial is prefixed with a comma, and the Substring below drops
                            ' the first one. Example: serials A and B build ",A,B", which becomes
                            ' "A,B".
                            For Each k As Object In frmMain.UcSales1.cmb_serial.Items
                                item_serial = item_serial & "," & k
                            Next
                            Dim x As Integer = item_serial.Length
                            j = item_serial.Substring(1, x - 1)
                        Else
                            ' "N.A" marks a line with no serial numbers.
                            j = "N.A"
                        End If

                        ' A size index of 0 or −1 (no choice made) is stored as "-".
                        If frmMain.UcSales1.cmbsize.SelectedIndex = 0 Or frmMain.UcSales1.cmbsize.SelectedIndex = -1 Then
                            ' Values are placed in the grid's column order: serial, code, name,
                            ' size, quantity as typed, unit, price, discount %, GST %, GST amount,
                            ' txtprice, HSN, sub-units, discount amount, serials, whole units.
                            Dim row111 = New String() {sn, frmMain.UcSales1.txtitemcode.Text, frmMain.UcSales1.txtitemname.Text, "-", frmMain.UcSales1.txtqty.Text, frmMain.UcSales1.cmb_unit.SelectedItem, frmMain.UcSales1.txtprc.Text, frmMain.UcSales1.txtdisc.Text, frmMain.UcSales1.cmbgst.SelectedItem, delete_sub, frmMain.UcSales1.txtprice.Text, frmMain.UcSales1.txthsn.Text, qty_sub, discount_sub, j, qty}
                            frmMain.UcSales1.dgvbill.Rows.Add(row111)
                        Else
                            Dim row111 = New String() {sn, frmMain.UcSales1.txtitemcode.Text, frmMain.UcSales1.txtitemname.Text, frmMain.UcSales1.cmbsize.SelectedItem, frmMain.UcSales1.txtqty.Text, frmMain.UcSales1.cmb_unit.SelectedItem, frmMain.UcSales1.txtprc.Text, frmMain.UcSales1.txtdisc.Text, frmMain.UcSales1.cmbgst.SelectedItem, delete_sub, frmMain.UcSales1.txtprice.Text, frmMain.UcSales1.txthsn.Text, qty_sub, discount_sub, j, qty}
                            frmMain.UcSales1.dgvbill.Rows.Add(row111)
                        End If
                        If frmMain.UcSales1.dgvbill.RowCount > 0 Then
                            Call calculationForTotal()
                        End If
                    End If
                    ' Resets the entry fields, the size choice and the hidden serial controls so
                    ' the next item starts from quantity 1 and price 0.
                    frmMain.UcSales1.cmb_unit.SelectedIndex = 0
                    frmMain.UcSales1.txtitemcode.Text = ""
                    frmMain.UcSales1.txtitemname.Text = ""
                    frmMain.UcSales1.txt_rack.Text = ""
                    frmMain.UcSales1.txtsize.Text = ""
                    frmMain.UcSales1.txtqty.Text = "1"
                    frmMain.UcSales1.txtprc.Text = "0"
                    frmMain.UcSales1.txtdisc.Text = "0"
                    frmMain.UcSales1.cmbgst.SelectedIndex = 0
                    frmMain.UcSales1.txtprice.Text = "0"
                    frmMain.UcSales1.txthsn.Text = ""
                    frmMain.UcSales1.cmbsize.SelectedIndex = 0
                    frmMain.UcSales1.lbl_ser.Hide()
                    frmMain.UcSales1.cmb_serial.Items.Clear()
                    frmMain.UcSales1.cmb_serial.Hide()
                    Call ErrorProvClear()
                    frmMain.UcSales1.txtitemname.Focus()

                End If

            Else
                ' The item is not in stock, so the user is only offered to open the add form; the
                ' bill is unchanged.
                If easysell_class.dead_stock = True Then
                    If MessageBox.Show("Do you want to add item in deadstock?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        mdeadstkadd()
                    End If
                ElseIf easysell_class.dead_stock = False Then

                    If MessageBox.Show("Do you want to add item in stock?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        mstockadd()
                        ' The copy runs after mstockadd returns and prefills the stock form with
                        ' what was typed on the sales screen.
                        frmMain.Uc_stockAdd1.txtb_itemname.Text = frmMain.UcSales1.txtitemname.Text
                        frmMain.Uc_stockAdd1.txtb_itemid.Text = frmMain.UcSales1.txtitemcode.Text
                        frmMain.Uc_stockAdd1.txtb_qty.Text = frmMain.UcSales1.txtqty.Text
                        frmMain.Uc_stockAdd1.txt_sale.Text = frmMain.UcSales1.txtprc.Text
                        frmMain.Uc_stockAdd1.cmbgst.SelectedItem = frmMain.UcSales1.cmbgst.SelectedItem
                        frmMain.Uc_stockAdd1.cmbunit.SelectedItem = frmMain.UcSales1.cmb_unit.SelectedItem
                        frmMain.Uc_stockAdd1.txtsize.Text = frmMain.UcSales1.cmbsize.SelectedItem
                        frmMain.Uc_stockAdd1.txthsn.Text = frmMain.UcSales1.txthsn.Text
                        frmMain.Uc_stockAdd1.txt_rack.Text = frmMain.UcSales1.txt_rack.Text
                    End If

                End If
            End If
        Else
            ' This branch has no stock check, and it validates item code and unit before price; a
            ' price of "0.00" is rejected here as well.
            If frmMain.UcSales1.dgvbill.Rows.Count < 1 Then
                sn = 0
            End If
            If frmMain.UcSales1.txtcustname.Text = "" Then
                Call ErrorProvClear()
                frmMain.UcSales1.ErrorProvider2.SetError(frmMain.UcSales1.txtcustname, "Enter Customer details")
                frmMain.UcSales1.txtcustname.Focus()
            ElseIf frmMain.UcSales1.txtitemname.Text = "" Then
                Call ErrorProvClear()
                frmMain.UcSales1.btnadd.Enabled = True
                frmMain.UcSales1.ErrorProvider3.SetError(frmMain.UcSales1.txtitemname, "Enter item name.")
                frmMain.UcSales1.txtitemname.Focus()
            ElseIf frmMain.UcSales1.txtitemcode.Text = "" Then
                Call ErrorProvClear()
                frmMain.UcSales1.ErrorProvider5.SetError(frmMain.UcSales1.txtitemcode, "Enter item code.")
                frmMain.UcSales1.txtitemcode.Focus()
            ElseIf frmMain.UcSales1.cmb_unit.SelectedIndex = 0 Then
                Call ErrorProvClear()
                frmMain.UcSales1.ErrorProvider6.SetError(frmMain.UcSales1.cmb_unit, "Select unit.")
                frmMain.UcSales1.cmb_unit.Focus()
            ElseIf frmMain.UcSales1.txtprc.Text = "" Or frmMain.UcSales1.txtprc.Text = "0" Or frmMain.UcSales1.txtprc.Text = "0.00" Then
                Call ErrorProvClear()
                frmMain.UcSales1.btnadd.Enabled = True
                frmMain.UcSales1.ErrorProvider4.SetError(frmMain.UcSales1.txtprc, "Enter price.")
                frmMain.UcSales1.txtprc.Focus()
            ElseIf frmMain.UcSales1.cmbgst.SelectedIndex = 0 Then
                Call ErrorProvClear()
                frmMain.UcSales1.ErrorProvider7.SetError(frmMain.UcSales1.cmbgst, "Select GST percent.")
                frmMain.UcSales1.cmbgst.Focus()
            Else
                ' An exception anywhere below ends the method with its message. Grid cells
                ' already changed stay changed and the entry fields are not reset.
                Try
                    Dim unit_sub As Integer = 0
                    Dim unit_rows As IEnumerable(Of DataRow) = From txt As DataRow In frmMain.dtunit.Rows.Cast(Of Object)() Where txt("cmpny_name") = My.Settings.company_selected
                    Dim stock_rows As IEnumerable(Of DataRow) = From txt As DataRow In frmMain.dtstock.Rows.Cast(Of Object)() Where txt("cmpny_name") = My.Settings.company_selected And txt("item_code") = frmMain.UcSales1.txtitemcode.Text
                    For Each addone As DataRow In unit_rows
                        If addone("unit") = frmMain.UcSales1.cmb_unit.SelectedItem Then
                            ' The subunit cell is read into a String first, and the factor rules
                            ' are the same as in the branch above.
                            Dim subunit As String = addone("subunit")
                            If subunit = "" Then
                                unit_sub = "1"
                            Else
                                unit_sub = addone("subunit_value")
                            End If
                        End If
                    Next

                    For Each addone As DataRow In stock_rows
                        remain_qty = addone("qty_unit")
                    Next

                    Dim totalqty As Double
                    totalqty = 1
                    totalqty = qty + (qty_sub / unit_sub)
                    For i As Integer = 0 To frmMain.UcSales1.dgvbill.Rows.Count - 1
                        ' Lines match on item name and size only, without unit or code, and every
                        ' matching line is updated.
                        If frmMain.UcSales1.dgvbill.Rows(i).Cells("ITEM_NAME").Value = frmMain.UcSales1.txtitemname.Text And frmMain.UcSales1.dgvbill.Rows(i).Cells("itemsize").Value = frmMain.UcSales1.cmbsize.SelectedItem Then
                            ' Val reads only the leading number of the typed quantity, so any
                            ' sub-unit part of the text is not added here.
                            frmMain.UcSales1.dgvbill.Rows(i).Cells("QTY").Value = Val(frmMain.UcSales1.txtqty.Text) + Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("QTY").Value)
                            ' Here AMOUNT is QTY × PRICE, with no sub-unit part.
                            frmMain.UcSales1.dgvbill.Rows(i).Cells("AMOUNT").Value = Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("QTY").Value) * Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("PRICE").Value)
                            frmMain.UcSales1.dgvbill.Rows(i).Cells("discamt").Value = Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("QTY").Value) * Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("PRICE").Value) * CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("disc").Value) / 100
                            ' GST is (QTY × PRICE − discamt) × gst / 100, on the line's amount
                            ' less its total discount.
                            frmMain.UcSales1.dgvbill.Rows(i).Cells("GST_VALUE").Value = (Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("QTY").Value) * CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("PRICE").Value) - CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("discamt").Value)) * CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("gst").Value) / 100
                            frmMain.UcSales1.dgvbill.Rows(i).Cells("qty_subunit").Value = Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qty_subunit").Value) + Val(qty_sub)
                            is_add = True
                            If frmMain.UcSales1.dgvbill.RowCount > 0 Then
                                Call calculationForTotal()
                            End If
                        End If
                    Next
                    If is_add = False Then
                        Dim delete_sub As Double = 0
                        Dim discount_sub As Double = 0
                        ' The discount and the GST on the next line use the converted totalqty.
                        discount_sub = totalqty * frmMain.UcSales1.txtprc.Text * frmMain.UcSales1.txtdisc.Text / 100
                        delete_sub = CDbl(frmMain.UcSales1.cmbgst.SelectedItem) * (totalqty * frmMain.UcSales1.txtprc.Text - discount_sub) / 100
                        sn = sn + 1
                        Call qtyChange()
                        Call priceChange()
                        ' Size comes from the txtsize text box here, and "-" is used when it is
                        ' empty.
                        If frmMain.UcSales1.txtsize.Text <> "" Then
                            ' As in the branch above, the row ends with the sub-units, the
                            ' discount amount, "N.A" for no serials and the whole units.
                            Dim row111 = New String() {sn, frmMain.UcSales1.txtitemcode.Text, frmMain.UcSales1.txtitemname.Text, frmMain.UcSales1.txtsize.Text, frmMain.UcSales1.txtqty.Text, frmMain.UcSales1.cmb_unit.SelectedItem, frmMain.UcSales1.txtprc.Text, frmMain.UcSales1.txtdisc.Text, frmMain.UcSales1.cmbgst.SelectedItem, delete_sub, frmMain.UcSales1.txtprice.Text, frmMain.UcSales1.txthsn.Text, qty_sub, discount_sub, "N.A", qty}
                            frmMain.UcSales1.dgvbill.Rows.Add(row111)
                        Else
                            Dim row111 = New String() {sn, frmMain.UcSales1.txtitemcode.Text, frmMain.UcSales1.txtitemname.Text, "-", frmMain.UcSales1.txtqty.Text, frmMain.UcSales1.cmb_unit.SelectedItem, frmMain.UcSales1.txtprc.Text, frmMain.UcSales1.txtdisc.Text, frmMain.UcSales1.cmbgst.SelectedItem, delete_sub, frmMain.UcSales1.txtprice.Text, frmMain.UcSales1.txthsn.Text, qty_sub, discount_sub, "N.A", qty}
                            frmMain.UcSales1.dgvbill.Rows.Add(row111)
                        End If
                        If frmMain.UcSales1.dgvbill.RowCount > 0 Then
                            Call calculationForTotal()
                        End If
                    End If
                    ' Resets the entry fields for the next item. The serial number controls are
                    ' left as they are.
                    Call ErrorProvClear()
                    frmMain.UcSales1.txt_rack.Text = ""
                    frmMain.UcSales1.cmb_unit.SelectedIndex = 0
                    frmMain.UcSales1.txtitemcode.Text = ""
                    frmMain.UcSales1.txtitemname.Text = ""
                    frmMain.UcSales1.txtqty.Text = "1"
                    frmMain.UcSales1.txtprc.Text = "0"
                    frmMain.UcSales1.txtdisc.Text = "0"
                    frmMain.UcSales1.cmbgst.SelectedIndex = 0
                    frmMain.UcSales1.txtprice.Text = "0"
                    frmMain.UcSales1.txthsn.Text = ""
                    frmMain.UcSales1.txtsize.Text = ""
                    frmMain.UcSales1.txt_rack.Text = ""
                    frmMain.UcSales1.cmbsize.SelectedIndex = 0
                    frmMain.UcSales1.txtitemname.Focus()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If
    End Sub



End Module
