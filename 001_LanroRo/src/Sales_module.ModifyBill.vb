Imports Microsoft.Win32
Imports System.Data.OleDb
Imports System.Data
Imports Microsoft.ReportingServices
Imports LanroRo.pop_up_print
Imports Microsoft.Reporting.WinForms.ReportDataSource
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting
Partial Module Sales_module

#Region "Modify bill "
    ''' <summary>
    ''' Checks the sales form, then writes the edited invoice back into frmMain's invoice,
    ''' line-item, stock and ledger tables, choosing the path by the edition read from the registry.
    ''' Checks stop at the first failure, which marks that control with its ErrorProvider and
    ''' focuses it, so only one error shows at a time. Nothing is changed unless rows already exist
    ''' for txtbillno under the selected company, but the form is cleared either way.
    ''' </summary>
    Sub modifyBill()
        If frmMain.UcSales1.cmb_billto.SelectedIndex = -1 Then
            ErrorProvClear()
            frmMain.UcSales1.ErrorProvider8.SetError(frmMain.UcSales1.cmb_billto, "Select Bill To.")
            frmMain.UcSales1.cmb_billto.Focus()
        ElseIf frmMain.UcSales1.dgvbill.RowCount < 1 Then
            ErrorProvClear()
            ' Checked only after a bill-to choice is present, so an empty grid is reported only
            ' once cmb_billto is filled.
            frmMain.UcSales1.ErrorProvider8.SetError(frmMain.UcSales1.txtitemname, "Please add Items.")
            frmMain.UcSales1.txtitemname.Focus()
        ElseIf frmMain.UcSales1.cmbstate.SelectedIndex = 0 Then
            ' Only index 0 of cmbstate is rejected here. This check and the address check do not
            ' call ErrorProvClear first, so an earlier mark can stay visible.
            frmMain.UcSales1.ErrorProvider9.SetError(frmMain.UcSales1.cmbstate, "Please add State.")
            frmMain.UcSales1.cmbstate.Focus()
        ElseIf frmMain.UcSales1.txtbilladr.Text = "" Then
            frmMain.UcSales1.ErrorProvider10.SetError(frmMain.UcSales1.txtbilladr, "Enter your address.")
            frmMain.UcSales1.txtbilladr.Focus()
        Else

            ' The key is opened with write access, and its Data4 value names the edition that
            ' picks the branch below.
            Dim appsetting As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)

            Dim get_edition As Object = appsetting.GetValue("Data4")
            Dim get_value As String
            get_value = get_edition.ToString
            ' Only "diamond" and "gold" get the stock adjustment, ledger updates, report and
            ' refreshed bill list. Any other value gets only header and line-item updates and a
            ' confirmation message.
            If get_value.Equals("diamond") Or get_value.Equals("gold") Then
                'if any items are not in the stock then user Wnter to continue or not
                Dim item_in_stock As Boolean = False
                ' The flag turns True as soon as any one grid row matches a stock row on both code
                ' and name. The prompt below therefore appears only when none of the bill's items
                ' are found. The scan covers all dtstock rows, whatever their company.
                For i As Integer = 0 To frmMain.UcSales1.dgvbill.RowCount - 1
                    For Each row As DataRow In frmMain.dtstock.Rows
                        If (row("item_code") = frmMain.UcSales1.dgvbill.Rows(i).Cells("item_code").Value And row("item_name") = frmMain.UcSales1.dgvbill.Rows(i).Cells("item_name").Value) Then
                            item_in_stock = True
                        End If
                    Next
                Next
                If item_in_stock = False Then
                    Dim result3 As DialogResult = MessageBox.Show("Some are not in stock.Do you want to continue?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                    ' Answering No clears the form and leaves every table untouched, because
                    ' nothing has been written yet.
                    If result3 = DialogResult.No Then
                        ClearData()
                        Exit Sub
                    End If
                End If
                'bill info updating

                Dim sale_info_rows() As DataRow
                ' The header is found by invoice number plus selected company, and only the first
                ' match is edited.
                sale_info_rows = frmMain.dtsaleinfo.Select("invoice_no ='" & frmMain.UcSales1.txtbillno.Text & "' and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                If sale_info_rows.Count > 0 Then
                    sale_info_rows(0).Item("bill_to") = frmMain.UcSales1.cmb_billto.SelectedItem.ToString
                    sale_info_rows(0).Item("invoice_no") = frmMain.UcSales1.txtbillno.Text
                    sale_info_rows(0).Item("inv_date") = frmMain.UcSales1.dtpbilldate.Value
                    sale_info_rows(0).Item("cust_code") = frmMain.UcSales1.txtcustcode.Text
                    sale_info_rows(0).Item("cust_name") = frmMain.UcSales1.txtcustname.Text
                    sale_info_rows(0).Item("bill_addr") = frmMain.UcSales1.txtbilladr.Text
                    sale_info_rows(0).Item("ship_name") = frmMain.UcSales1.txtshipname.Text
                    sale_info_rows(0).Item("ship_addr") = frmMain.UcSales1.txtship.Text

                    sale_info_rows(0).Item("tot_gst_val") = frmMain.UcSales1.txttaxtot.Text
                    sale_info_rows(0).Item("tot_disc_val") = frmMain.UcSales1.txtdisctot.Text

                    sale_info_rows(0).Item("tot_amt") = frmMain.UcSales1.txttot.Text
                    sale_info_rows(0).Item("fr_chrg") = frmMain.UcSales1.txtfrchr.Text
                    sale_info_rows(0).Item("load_chrg") = frmMain.UcSales1.txtload.Text
                    sale_info_rows(0).Item("other_chrg") = frmMain.UcSales1.txtother.Text
                    sale_info_rows(0).Item("grnd_tot") = frmMain.UcSales1.txtgrndtot.Text

                    ' The paid and credit split follows the pay mode. Cash records the whole grand
                    ' total as paid, Credit takes the paid and credit boxes, and RTGS records 0
                    ' for both. Any other selection keeps the row's previous paid and credit
                    ' values.
                    sale_info_rows(0).Item("paymode") = frmMain.UcSales1.cmbpay.SelectedItem
                    If frmMain.UcSales1.cmbpay.SelectedItem = "Cash" Then
                        sale_info_rows(0).Item("paid") = frmMain.UcSales1.txtgrndtot.Text
                        sale_info_rows(0).Item("credit") = "0"
                    ElseIf frmMain.UcSales1.cmbpay.SelectedItem = "Credit" Then
                        sale_info_rows(0).Item("paid") = frmMain.UcSales1.txtpaid.Text
                        sale_info_rows(0).Item("credit") = frmMain.UcSales1.txtcredit.Text
                    ElseIf frmMain.UcSales1.cmbpay.SelectedItem = "RTGS" Then
                        sale_info_rows(0).Item("paid") = "0"
                        sale_info_rows(0).Item("credit") = "0"

                    End If


                End If

                'saleentry updating

                Dim sale_entry_rows() As DataRow
                ' Line items are matched by position, so stored entry i gets grid row i in the
                ' order Select returns them. The grid must hold at least as many rows as there are
                ' stored entries, and grid rows beyond that count are not written.
                sale_entry_rows = frmMain.dtsaledet.Select("invoice_no ='" & frmMain.UcSales1.txtbillno.Text & "'and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")

                If sale_entry_rows.Count > 0 Then
                    For i As Integer = 0 To sale_entry_rows.Count - 1
                        ' Stock is reversed and re-applied only when item_in_stock was set by the
                        ' scan above.
                        If (item_in_stock = True) Then
                            ' Finds this row's unit definition to learn how many subunits make one
                            ' unit.
                            Dim get_unit = From txt As DataRow In frmMain.dtunit.Rows
                                           Where txt.Item("unit") = frmMain.UcSales1.dgvbill.Rows(i).Cells("unit").Value

                            Dim get_subunit_value As Integer = 1


                            'multiplying with subunit

                            For Each dtrow In get_unit
                                ' A blank subunit means a factor of 1. If several unit rows match,
                                ' the last one decides the factor.
                                If dtrow("subunit") = "" Then
                                    get_subunit_value = 1
                                Else
                                    get_subunit_value = dtrow.Item("subunit_value")
                                End If
                            Next

                            'checking  condition whether qty value have"."
                            Dim qty As Double
                            Dim subunit_qty As Double
                            Dim split_qty() As String
                            qty = 0
                            subunit_qty = 0
                            Dim sale_ent_rows() As DataRow
                            ' Reads this item's stored entry before its qty is overwritten further
                            ' down, so the old sale can be added back to stock.
                            sale_ent_rows = frmMain.dtsaledet.Select("invoice_no ='" & frmMain.UcSales1.txtbillno.Text & "' and item_name = '" + frmMain.UcSales1.dgvbill.Rows(i).Cells("ITEM_NAME").Value & "' AND item_code='" + frmMain.UcSales1.dgvbill.Rows(i).Cells("item_code").Value & "' AND cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                            If sale_ent_rows.Count > 0 Then
                                ' splitQty's element 0 is taken as whole units and element 1 as
                                ' subunits, so a stored "5" gives 5 and 0.
                                split_qty = splitQty(Val(sale_ent_rows(0).Item("qty")))

                                qty = split_qty(0)
                                subunit_qty = split_qty(1)

                            Else
                                qty = 0
                            End If

                            Dim stk_rows() As DataRow


                            ' The dead_stock flag decides whether the deadstock 'yes' rows or the
                            ' 'no' rows are adjusted.
                            If (easysell_class.dead_stock = True) Then
                                stk_rows = frmMain.dtstock.Select("item_name = '" + frmMain.UcSales1.dgvbill.Rows(i).Cells("ITEM_NAME").Value & "' AND item_code='" + frmMain.UcSales1.dgvbill.Rows(i).Cells("item_code").Value & "' AND cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "' AND deadstock = 'yes'")

                            Else
                                stk_rows = frmMain.dtstock.Select("item_name = '" + frmMain.UcSales1.dgvbill.Rows(i).Cells("ITEM_NAME").Value & "'  AND item_code='" + frmMain.UcSales1.dgvbill.Rows(i).Cells("item_code").Value & "' AND cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "' AND deadstock = 'no'")
                            End If


                            ' With no matching stock row, or a unit that differs from the stock
                            ' row's unit, stock stays as it was but the line item is still
                            ' overwritten below.
                            If stk_rows.Count > 0 Then

                                ' These are Integers, so a fractional result is rounded down when it
                                ' is assigned.
                                Dim updated_qty As Integer
                                Dim difference_qty As Integer

                                ' only qty
                                Dim qty_div_subunit As Integer = Int(Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qty_subunit").Value) / get_subunit_value)

                                ' checking the unit 
                                If (frmMain.UcSales1.dgvbill.Rows(i).Cells("unit").Value = stk_rows(0).Item("unit")) Then

                                    ' updating the stock
                                    updated_qty = Int((stk_rows(0).Item("qty_unit")) + (qty + subunit_qty / get_subunit_value) - Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("QTY").Value) - qty_div_subunit)
                                    ' The value added back is the old sale (qty plus subunit_qty
                                    ' divided by the factor). The value taken off is the new QTY
                                    ' plus the whole units in the new subunit count. Example with
                                    ' factor 12, stock 10, old sale 2 units and 3 subunits, new
                                    ' QTY 1 and qty_subunit 24: 10 + 2.25 - 1 - 2 = 9.25, which is
                                    ' stored as 9.
                                    stk_rows(0).Item("qty_unit") = updated_qty


                                    ' The subunit stock gets the same reversal, counted in
                                    ' subunits. Continuing the example with 120 subunits in stock:
                                    ' 120 + (2×12+3) - 24 = 123.
                                    stk_rows(0).Item("qty_subunit") = (stk_rows(0).Item("qty_subunit") + ((qty * get_subunit_value) + subunit_qty)) - Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qty_subunit").Value)

                                End If

                            End If

                        End If

                        'updating

                        sale_entry_rows(i).Item("item_code") = frmMain.UcSales1.dgvbill.Rows(i).Cells("Item_Code").Value
                        sale_entry_rows(i).Item("item_name") = frmMain.UcSales1.dgvbill.Rows(i).Cells("ITEM_NAME").Value
                        ' This branch saves the grid's viewqty, which is the text tested for a dot
                        ' on the next modification. The other branch saves QTY instead.
                        sale_entry_rows(i).Item("qty") = frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value
                        sale_entry_rows(i).Item("price") = frmMain.UcSales1.dgvbill.Rows(i).Cells("PRICE").Value


                        sale_entry_rows(i).Item("gst") = frmMain.UcSales1.dgvbill.Rows(i).Cells("GST").Value

                        sale_entry_rows(i).Item("disc") = frmMain.UcSales1.dgvbill.Rows(i).Cells("DISC").Value

                        sale_entry_rows(i).Item("item_tot_amt") = frmMain.UcSales1.dgvbill.Rows(i).Cells("AMOUNT").Value

                    Next
                End If

                'Updating customer  led table 
                Dim cust_led_rows() As DataRow
                ' Only this invoice's 'Sales' ledger rows are taken, and each is rewritten to
                ' debit the customer with the grand total.
                cust_led_rows = frmMain.dtcustled.Select("invoice_no ='" & frmMain.UcSales1.txtbillno.Text & "'and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "' and description= 'Sales' ")
                If cust_led_rows.Count > 0 Then
                    For Each row As DataRow In cust_led_rows
                        row("invoice_no") = frmMain.UcSales1.txtbillno.Text
                        row("inv_date") = frmMain.UcSales1.dtpbilldate.Value
                        row("cust_code") = frmMain.UcSales1.txtcustcode.Text
                        row("cust_name") = frmMain.UcSales1.txtcustname.Text
                        row("description") = "Sales"

                        row("particular") = frmMain.UcSales1.txtcustname.Text

                        row("credit") = "0"
                        row("debit") = frmMain.UcSales1.txtgrndtot.Text
                        row("cmpny_name") = My.Settings.company_selected
                    Next
                End If
                'Updating Account  led table 
                Dim acc_led_rows() As DataRow
                ' Payment rows come from the same dtcustled table. The credit amount follows the
                ' pay mode: the paid box for Credit, and the grand total for Cash and RTGS. Any
                ' other mode leaves particular, credit and debit unchanged.
                acc_led_rows = frmMain.dtcustled.Select("invoice_no ='" & frmMain.UcSales1.txtbillno.Text & "'and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "' and description= 'Payment'")
                If acc_led_rows.Count > 0 Then
                    For Each row As DataRow In acc_led_rows
                        row("invoice_no") = frmMain.UcSales1.txtbillno.Text
                        row("inv_date") = frmMain.UcSales1.dtpbilldate.Value
                        row("cust_code") = frmMain.UcSales1.txtcustcode.Text
                        row("cust_name") = frmMain.UcSales1.txtcustname.Text
                        row("description") = "Payment"
                        row("cmpny_name") = My.Settings.company_selected
                        If frmMain.UcSales1.cmbpay.SelectedItem = "Credit" Then

                            row("particular") = "Credit Account"
                            row("credit") = frmMain.UcSales1.txtpaid.Text
                            row("debit") = "0"
                        ElseIf frmMain.UcSales1.cmbpay.SelectedItem = "Cash" Then
                            row("particular") = "Cash Account"

                            row("credit") = frmMain.UcSales1.txtgrndtot.Text
                            row("debit") = "0"
                        ElseIf frmMain.UcSales1.cmbpay.SelectedItem = "RTGS" Then
                            row("particular") = "Bank Account"

                            row("credit") = frmMain.UcSales1.txtgrndtot.Text
                            row("debit") = "0"

                        End If

                    Next
                End If


                ' The report is produced before ClearData empties the form.
                showReport()
                ClearData()

                ' Puts the button set back to its state before modification, with btnmod hidden
                ' again.
                frmMain.UcSales1.btnmodify.Show()
                frmMain.UcSales1.btnmod.Hide()
                frmMain.UcSales1.btndel.Show()
                frmMain.UcSales1.btndelete.Show()
                frmMain.UcSales1.cmb_billto.SelectedIndex = -1
                frmMain.UcSales1.cmb_billno.Items.Clear()

                ' Rebuilds cmb_billno from column index 1 of every dtsaleinfo row, across all
                ' companies, with duplicates removed.
                Dim sale_info_invno = From Sales As DataRow In frmMain.dtsaleinfo.Rows
                                      Select Sales.Field(Of String)(1)

                Dim Sale_info_inv As IEnumerable(Of String) = sale_info_invno.Distinct()

                For Each n As String In Sale_info_inv
                    frmMain.UcSales1.cmb_billno.Items.Add(n)
                Next
            Else


                ' This path updates the header and line items only. It makes no stock or ledger
                ' changes and produces no report.
                Dim sale_info_rows() As DataRow
                sale_info_rows = frmMain.dtsaleinfo.Select("invoice_no ='" & frmMain.UcSales1.txtbillno.Text & "' and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                If sale_info_rows.Count > 0 Then
                    sale_info_rows(0).Item("bill_to") = frmMain.UcSales1.cmb_billto.SelectedItem.ToString
                    sale_info_rows(0).Item("invoice_no") = frmMain.UcSales1.txtbillno.Text
                    ' The date is stored as "dd-MM-yyyy" text, unlike the DateTime value stored in
                    ' the other branch.
                    sale_info_rows(0).Item("inv_date") = frmMain.UcSales1.dtpbilldate.Value.ToString("dd-MM-yyyy")
                    sale_info_rows(0).Item("cust_code") = frmMain.UcSales1.txtcustcode.Text
                    sale_info_rows(0).Item("cust_name") = frmMain.UcSales1.txtcustname.Text
                    sale_info_rows(0).Item("bill_addr") = frmMain.UcSales1.txtbilladr.Text
                    sale_info_rows(0).Item("ship_name") = frmMain.UcSales1.txtshipname.Text
                    sale_info_rows(0).Item("ship_addr") = frmMain.UcSales1.txtship.Text
                    sale_info_rows(0).Item("tot_gst_val") = frmMain.UcSales1.txttaxtot.Text
                    sale_info_rows(0).Item("tot_disc_val") = frmMain.UcSales1.txtdisctot.Text
                    sale_info_rows(0).Item("tot_amt") = frmMain.UcSales1.txttot.Text
                    sale_info_rows(0).Item("fr_chrg") = frmMain.UcSales1.txtfrchr.Text
                    sale_info_rows(0).Item("load_chrg") = frmMain.UcSales1.txtload.Text
                    sale_info_rows(0).Item("other_chrg") = frmMain.UcSales1.txtother.Text
                    sale_info_rows(0).Item("grnd_tot") = frmMain.UcSales1.txtgrndtot.Text

                    sale_info_rows(0).Item("paymode") = frmMain.UcSales1.cmbpay.SelectedItem
                    If frmMain.UcSales1.cmbpay.SelectedItem = "Cash" Then
                        sale_info_rows(0).Item("paid") = frmMain.UcSales1.txtgrndtot.Text
                        sale_info_rows(0).Item("credit") = "0"
                    ElseIf frmMain.UcSales1.cmbpay.SelectedItem = "Credit" Then
                        sale_info_rows(0).Item("paid") = frmMain.UcSales1.txtpaid.Text
                        sale_info_rows(0).Item("credit") = frmMain.UcSales1.txtcredit.Text
                    ElseIf frmMain.UcSales1.cmbpay.SelectedItem = "RTGS" Then
                        sale_info_rows(0).Item("paid") = "0"
                        sale_info_rows(0).Item("credit") = "0"

                    End If
                End If
                'saleentry updating
                Dim sale_entry_rows() As DataRow
                ' Same positional matching as above: stored entry i takes grid row i.
                sale_entry_rows = frmMain.dtsaledet.Select("invoice_no ='" & frmMain.UcSales1.txtbillno.Text & "'and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                If sale_entry_rows.Count > 0 Then
                    For i As Integer = 0 To sale_entry_rows.Count - 1
                        sale_entry_rows(i).Item("item_code") = frmMain.UcSales1.dgvbill.Rows(i).Cells("Item_Code").Value
                        sale_entry_rows(i).Item("item_name") = frmMain.UcSales1.dgvbill.Rows(i).Cells("ITEM_NAME").Value
                        ' Saves QTY instead of the viewqty used in the other branch.
                        sale_entry_rows(i).Item("qty") = frmMain.UcSales1.dgvbill.Rows(i).Cells("QTY").Value

                        sale_entry_rows(i).Item("price") = frmMain.UcSales1.dgvbill.Rows(i).Cells("PRICE").Value


                        sale_entry_rows(i).Item("gst") = frmMain.UcSales1.dgvbill.Rows(i).Cells("GST").Value

                        sale_entry_rows(i).Item("disc") = frmMain.UcSales1.dgvbill.Rows(i).Cells("DISC").Value

                        sale_entry_rows(i).Item("item_tot_amt") = frmMain.UcSales1.dgvbill.Rows(i).Cells("AMOUNT").Value
                    Next
                End If
                ' This message is shown even when no header or line-item rows matched.
                MessageBox.Show("Successfully Updated.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)


                ClearData()

            End If


        End If

    End Sub

#End Region

End Module
