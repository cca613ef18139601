Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Partial Module Purchase_module

#Region "Enable Control"

#Region "Modify Bill"
    ''' <summary>
    ''' Validates the purchase form and then writes the edited bill back into the in-memory
    ''' DataTables held on frmMain. It rewrites the header row in dtpurinfo and each detail row in
    ''' dtpurdet. For every line it backs out the previously saved quantity from dtstock and applies
    ''' the new one, then rewrites the supplier ledger rows in dtsupled. Finally it clears the form
    ''' and reloads the bill-number list. The header and detail rows are found by the bill number in
    ''' txtbillno plus the selected company, so that text box must still hold the saved invoice
    ''' number when this runs.
    ''' </summary>
    Sub modifyBill()
        ' The checks run in order and only the first failure is reported and focused; nothing is
        ' written until all of them pass.
        If frmMain.Uc_purchase1.cmb_billfrm.SelectedIndex = -1 Then
            MessageBox.Show("Select Bill To.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_purchase1.cmb_billfrm.Focus()
        ElseIf frmMain.Uc_purchase1.txtsupname.Text = "" Then
            MessageBox.Show("Enter Supplier details.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_purchase1.txtsupname.Focus()
        ElseIf frmMain.Uc_purchase1.txtgstin.Text = "" Then
            MessageBox.Show("Enter gstin number.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_purchase1.txtgstin.Focus()
        ElseIf frmMain.Uc_purchase1.dgvbill.RowCount < 1 Then
            MessageBox.Show("Please add Items.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_purchase1.txtitemname.Focus()
        Else
            Dim drinfo() As DataRow
            ' The lookup is by invoice number and company. If no header matches, the header update
            ' is skipped but the detail, stock and ledger steps below still run.
            drinfo = frmMain.dtpurinfo.Select("invoice_no ='" & frmMain.Uc_purchase1.txtbillno.Text & "' AND cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
            If drinfo.Count > 0 Then
                drinfo(0).Item("bill_from") = frmMain.Uc_purchase1.cmb_billfrm.SelectedItem.ToString
                drinfo(0).Item("invoice_no") = frmMain.Uc_purchase1.txtbillno.Text
                drinfo(0).Item("inv_date") = frmMain.Uc_purchase1.dtpbilldate.Value
                drinfo(0).Item("sup_code") = frmMain.Uc_purchase1.txtsupcode.Text
                drinfo(0).Item("sup_name") = frmMain.Uc_purchase1.txtsupname.Text
                drinfo(0).Item("bill_addr") = frmMain.Uc_purchase1.txtsupadr.Text
                drinfo(0).Item("tot_gst_val") = frmMain.Uc_purchase1.txttaxtot.Text
                drinfo(0).Item("tot_disc_val") = frmMain.Uc_purchase1.txtdisctot.Text
                drinfo(0).Item("tot_amt") = frmMain.Uc_purchase1.txttot.Text
                drinfo(0).Item("other_chrg") = frmMain.Uc_purchase1.txtother.Text
                drinfo(0).Item("grnd_tot") = frmMain.Uc_purchase1.txtgrndtot.Text
                drinfo(0).Item("paymode") = frmMain.Uc_purchase1.cmbpay.SelectedItem
                ' The payment mode decides the paid/credit split: Cash counts the whole grand
                ' total as paid, Credit takes both fields from the form, and RTGS stores zero for
                ' both. With no mode selected, both columns keep their old values.
                If frmMain.Uc_purchase1.cmbpay.SelectedItem = "Cash" Then
                    drinfo(0).Item("paid") = frmMain.Uc_purchase1.txtgrndtot.Text
                    drinfo(0).Item("credit") = "0"
                ElseIf frmMain.Uc_purchase1.cmbpay.SelectedItem = "Credit" Then
                    drinfo(0).Item("paid") = frmMain.Uc_purchase1.txtpaid.Text
                    drinfo(0).Item("credit") = frmMain.Uc_purchase1.txtcredit.Text
                ElseIf frmMain.Uc_purchase1.cmbpay.SelectedItem = "RTGS" Then
                    drinfo(0).Item("paid") = "0"
                    drinfo(0).Item("credit") = "0"
                End If
            End If
            Dim drbill() As DataRow
            drbill = frmMain.dtpurdet.Select("invoice_no ='" & frmMain.Uc_purchase1.txtbillno.Text & "' AND cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
            If drbill.Count > 0 Then
                ' Saved detail rows and grid rows are paired by position. The grid must have at
                ' least as many rows as drbill, in the same item order. Grid rows beyond
                ' drbill.Count get no detail row here.
                For i = 0 To drbill.Count - 1
                    ' sunt is the number of subunits per unit for this row's unit. It stays 1
                    ' when the unit is not in dtunit, and if several rows match, the last one
                    ' wins.
                    Dim drunt As IEnumerable(Of DataRow) = From txt As DataRow In frmMain.dtunit.Rows Where txt.Field(Of String)("unit") = frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("unit").Value
                    Dim sunt As Integer = 1
                    For Each drs As DataRow In drunt
                        ' A unit with an empty subunit name counts as one subunit per unit, so the
                        ' divisions below never use the stored subunit_value.
                        If drs.Item("subunit") = "" Then
                            sunt = 1
                        Else
                            sunt = drs.Item("subunit_value")
                        End If
                    Next
                    Dim qty_unit As Double = 0
                    Dim qty_subunit As Double = 0
                    ' Reads the quantities saved before this edit so they can be subtracted from
                    ' stock. If no saved row matches item name and code, both stay 0 and the new
                    ' quantity is simply added.
                    Dim dtqty_unit As DataRow() = frmMain.dtpurdet.Select("invoice_no ='" & frmMain.Uc_purchase1.txtbillno.Text & "' and item_name = '" + frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("ITEM_NAME").Value & "' AND item_code='" + frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("item_code").Value & "' AND cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                    If dtqty_unit.Count > 0 Then
                        qty_unit = dtqty_unit(0).Item("qty_unit")
                        qty_subunit = dtqty_unit(0).Item("qty_subunit")

                    End If
                    ' drinfo is reused here for dead-stock rows of the same item. Stock is only
                    ' touched when the grid row's unit equals the stock row's unit.
                    drinfo = frmMain.dtstock.Select("item_name = '" + frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("ITEM_NAME").Value & "' AND item_code='" + frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("item_code").Value & "' AND cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "' AND deadstock = 'yes'")
                    If drinfo.Count > 0 Then
                        ' In the dead-stock branch, or_qty is the old saved subunit count, not the
                        ' new one.
                        Dim or_qty As Integer = qty_subunit
                        If frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("unit").Value = drinfo(0).Item("unit") Then
                            ' Example with sunt 10, old 2 units and 0 subunits, stock qty_unit 20,
                            ' new QTY 3 gives 20 - (2 + 0) + 3 - 0 = 21. The Double result is
                            ' rounded when it is stored in the Integer.
                            Dim qty As Integer = drinfo(0).Item("qty_unit") - ((qty_unit) + (qty_subunit / sunt)) + Val(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("QTY").Value) - or_qty
                            drinfo(0).Item("qty_unit") = qty
                            ' Subunit stock is adjusted in whole subunits. Stock 200, old 2 units
                            ' × 10 + 0, new 30 subunits gives 200 - 20 + 30 = 210.
                            drinfo(0).Item("qty_subunit") = drinfo(0).Item("qty_subunit") - (qty_unit * sunt + qty_subunit) + Val(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("qty_subunit").Value)
                        End If
                    End If
                    ' Same adjustment for the live-stock row, which is selected separately. If an
                    ' item has both a dead-stock and a live-stock row, both are changed.
                    drinfo = frmMain.dtstock.Select("item_name = '" + frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("ITEM_NAME").Value & "'  AND item_code='" + frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("item_code").Value & "' AND cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "' AND deadstock = 'no'")
                    If drinfo.Count > 0 Then
                        ' Here or_qty is the new subunit quantity expressed in units. For example,
                        ' 30 subunits with sunt 10 gives 3, so the line above would give 20 - 2 +
                        ' 3 - 3 = 18 instead of 21.
                        Dim or_qty As Integer = Val(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("qty_subunit").Value) / sunt
                        If frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("unit").Value = drinfo(0).Item("unit") Then
                            Dim qty As Integer = drinfo(0).Item("qty_unit") - ((qty_unit) + (qty_subunit / sunt)) + Val(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("QTY").Value) - or_qty
                            drinfo(0).Item("qty_unit") = qty
                            drinfo(0).Item("qty_subunit") = drinfo(0).Item("qty_subunit") - (qty_unit * sunt + qty_subunit) + Val(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("qty_subunit").Value)
                        End If
                    End If
                    ' The detail row is overwritten from the grid only after the stock step,
                    ' because the stock step needs the old qty_unit and qty_subunit from dtpurdet.
                    drbill(i).Item("item_code") = frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("Item_Code").Value
                    drbill(i).Item("item_name") = frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("ITEM_NAME").Value
                    drbill(i).Item("qty_unit") = frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("QTY").Value
                    drbill(i).Item("price") = frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("PRICE").Value
                    drbill(i).Item("gst") = frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("GST").Value
                    drbill(i).Item("disc") = frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("DISC").Value
                    drbill(i).Item("item_tot_amt") = frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("AMOUNT").Value
                Next
            End If
            Dim drsup() As DataRow
            ' Ledger rows tagged 'Sales' for this bill have their credit set to the grand total and
            ' their debit set to zero, as savee posts them. The lookup still uses the old
            ' description, so rows are only rewritten, never added.
            drsup = frmMain.dtsupled.Select("invoice_no ='" & frmMain.Uc_purchase1.txtbillno.Text & "'and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "' and description= 'Sales' ")
            If drsup.Count > 0 Then
                For Each drrow As DataRow In drsup
                    drrow.Item("invoice_no") = frmMain.Uc_purchase1.txtbillno.Text
                    drrow.Item("inv_date") = frmMain.Uc_purchase1.dtpbilldate.Value
                    drrow.Item("sup_name") = frmMain.Uc_purchase1.txtsupname.Text
                    drrow.Item("description") = "Sales"
                    drrow.Item("particular") = frmMain.Uc_purchase1.txtsupname.Text
                    drrow.Item("credit") = frmMain.Uc_purchase1.txtgrndtot.Text
                    drrow.Item("debit") = "0"
                    drrow.Item("cmpny_name") = My.Settings.company_selected
                Next
            End If
            Dim drpay() As DataRow
            ' Payment ledger rows are rewritten the same way. The debit is the amount paid:
            ' txtpaid for Credit, and the full grand total for Cash or RTGS.
            drpay = frmMain.dtsupled.Select("invoice_no ='" & frmMain.Uc_purchase1.txtbillno.Text & "'and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "' and description= 'Payment'")
            If drpay.Count > 0 Then
                For Each drrow As DataRow In drpay
                    drrow.Item("invoice_no") = frmMain.Uc_purchase1.txtbillno.Text
                    drrow.Item("inv_date") = frmMain.Uc_purchase1.dtpbilldate.Value
                    drrow.Item("sup_name") = frmMain.Uc_purchase1.txtsupname.Text
                    drrow.Item("description") = "Payment"
                    drrow.Item("cmpny_name") = My.Settings.company_selected
                    If frmMain.Uc_purchase1.cmbpay.SelectedItem = "Credit" Then
                        drrow.Item("particular") = "Credit Account"
                        drrow.Item("credit") = "0"
                        drrow.Item("debit") = frmMain.Uc_purchase1.txtpaid.Text
                    ElseIf frmMain.Uc_purchase1.cmbpay.SelectedItem = "Cash" Then
                        drrow.Item("particular") = "Cash Account"
                        drrow.Item("credit") = "0"
                        drrow.Item("debit") = frmMain.Uc_purchase1.txtgrndtot.Text
                    ElseIf frmMain.Uc_purchase1.cmbpay.SelectedItem = "RTGS" Then
                        drrow.Item("particular") = "Bank Account"
                        drrow.Item("credit") = "0"
                        drrow.Item("debit") = frmMain.Uc_purchase1.txtgrndtot.Text
                    End If
                Next
            End If
            MessageBox.Show("Updated Sucessfully.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The form is cleared only after every table has been updated, since all the steps
            ' above read their values from the form controls.
            ClearData()
            frmMain.Uc_purchase1.cmb_billno.Items.Clear()
            ' Column index 1 of dtpurinfo fills the bill list. This list covers every company's
            ' bills, unlike the delete list, which is filtered by company.
            Dim dtfill As IEnumerable(Of String) = (From Sales As DataRow In frmMain.dtpurinfo.Rows Select Sales.Field(Of String)(1)).Distinct
            For Each bill As String In dtfill
                frmMain.Uc_purchase1.cmb_billno.Items.Add(bill)
            Next
        End If
    End Sub

#End Region

#Region "SELECT BILL"

    ''' <summary>
    ''' Switches the purchase control into delete mode and fills the delete combo with the current
    ''' company's bills. Any exception raised during this setup is caught and discarded without a
    ''' message.
    ''' </summary>
    Sub selectBillNumInDelete()
        Try
            ClearData()
            frmMain.Uc_purchase1.cmb_billfrm.Enabled = True
            MessageBox.Show("Select your Bill no.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_purchase1.btnsave.Enabled = False
            ' The bill-number combo and text box are hidden and cmbdel takes their place, so the
            ' bill is chosen from cmbdel while delete mode is on.
            frmMain.Uc_purchase1.cmb_billno.Hide()
            frmMain.Uc_purchase1.cmbdel.Show()
            frmMain.Uc_purchase1.txtbillno.Hide()
            frmMain.Uc_purchase1.cmbdel.Items.Clear()
            ' Distinct removes repeated bill numbers, so a bill with several header rows appears
            ' once in the delete combo.
            Dim dtfill As IEnumerable(Of String) = (From Sales As DataRow In frmMain.dtpurinfo.Rows Where Sales.Item("cmpny_name") = My.Settings.company_selected Select Sales.Field(Of String)(1)).Distinct
            For Each bill As String In dtfill
                frmMain.Uc_purchase1.cmbdel.Items.Add(bill)
            Next
        Catch ex As Exception
        End Try
    End Sub

#End Region

#End Region

End Module
