Option Explicit On
Imports System.Data.OleDb
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Text.RegularExpressions
Imports System.Net.Mail
Imports IDAutomation.Windows.Forms.LinearBarcode
Imports System.Drawing
Imports System.Drawing.Imaging
Imports Microsoft.Win32

Partial Module Sales_module

#Region "Save and load data into bill table"


    ''' <summary>
    ''' Saves the bill on the sales screen into the shared frmMain DataTables, or only shows the
    ''' report again once the bill has been saved. The registry value Data4 picks the path. For
    ''' "diamond" or "gold" the code checks the form, adds an unknown customer to dtcust,
    ''' applies the credit limits, and adds the header to dtsaleinfo. It also adds two entries
    ''' to dtcustled, adds one dtsaledet row per grid line and lowers the matching dtstock row.
    ''' Any other edition writes only dtsaleinfo and dtsaledet, and saves a copy of the lines
    ''' through dtReport to sal_temp.xml. The shared flag repeatToPrintSaleRep must be True to
    ''' save and is set False afterwards, so calling again only calls showReport; the savePrint
    ''' setting then chooses between showing the report and clearing the form.
    ''' </summary>
    Sub sav()
        Dim regkey As RegistryKey
        ' The key is opened with write access because the second argument is True. If the key
        ' does not exist, OpenSubKey returns Nothing and the GetValue call below raises a
        ' NullReferenceException.
        regkey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)

        Dim currentv As Object = regkey.GetValue("Data4")

        ' The value is turned into text and then compared with String.Equals, which is exact
        ' and case-sensitive, so "Gold" or "DIAMOND" takes the simpler path.
        Dim edition As String = currentv.ToString()



        If edition.Equals("diamond") Or edition.Equals("gold") Then
            ' True means the bill on screen has not been saved yet. Each path sets it False
            ' after saving, so a later call with the same bill goes straight to showReport and
            ' adds no duplicate rows.
            If repeatToPrintSaleRep = True Then

                ' The four checks run in order and stop at the first failure by focusing the
                ' faulty control, so at most one error is shown at a time and nothing has been
                ' written yet.
                If frmMain.UcSales1.cmb_billto.SelectedIndex = -1 Then
                    ErrorProvClear()
                    frmMain.UcSales1.ErrorProvider8.SetError(frmMain.UcSales1.cmb_billto, "Select Bill To.")
                    frmMain.UcSales1.cmb_billto.Focus()
                    Exit Sub
                End If
                If frmMain.UcSales1.dgvbill.RowCount < 1 Then
                    ErrorProvClear()
                    frmMain.UcSales1.ErrorProvider8.SetError(frmMain.UcSales1.txtitemname, "Please add Items.")
                    frmMain.UcSales1.txtitemname.Focus()
                    Exit Sub
                End If
                ' Index 0 counts as no state chosen, so the first entry of the state list can
                ' never be saved.
                If frmMain.UcSales1.cmbstate.SelectedIndex = 0 Then
                    frmMain.UcSales1.ErrorProvider9.SetError(frmMain.UcSales1.cmbstate, "Please add State.")
                    frmMain.UcSales1.cmbstate.Focus()
                    Exit Sub
                End If
                If frmMain.UcSales1.txtbilladr.Text = "" Then
                    frmMain.UcSales1.ErrorProvider10.SetError(frmMain.UcSales1.txtbilladr, "Enter your address.")
                    frmMain.UcSales1.txtbilladr.Focus()
                    Exit Sub
                End If

                ' A customer counts as known only when company, code and name all match, so an
                ' existing code typed with a different name adds another customer row. Count
                ' runs the query against dtcust as it is at this moment.
                Dim unselectedCellCount = From txt In frmMain.dtcust.Rows
                                          Let txt1 = CType(txt, DataRow)
                                          Where txt1("cmpny_name") = My.Settings.company_selected And txt1("cust_code") = frmMain.UcSales1.txtcustcode.Text And txt1("cust_name") = Trim(frmMain.UcSales1.txtcustname.Text)
                                          Select txt1

                ' For a new customer, mobile and phone are stored as "N.A" because the sales
                ' screen has no fields for them.
                If unselectedCellCount.Count = 0 Then
                    Dim dr As DataRow
                    dr = frmMain.dtcust.NewRow

                    dr("cust_code") = frmMain.UcSales1.txtcustcode.Text
                    dr("cust_name") = Trim(frmMain.UcSales1.txtcustname.Text)
                    dr("addr") = frmMain.UcSales1.txtbilladr.Text
                    dr("mob") = "N.A"
                    dr("phn") = "N.A"
                    dr("gstin") = frmMain.UcSales1.txtgstin.Text
                    dr("state") = frmMain.UcSales1.cmbstate.SelectedItem
                    dr("state_code") = frmMain.UcSales1.txtstatcode.Text
                    dr("cmpny_name") = My.Settings.company_selected
                    ' Index 0 of the group list is stored as "Group A"; any other choice is
                    ' stored as the selected text.
                    If frmMain.UcSales1.cmbgrp.SelectedIndex = 0 Then
                        dr("cust_type") = "Group A"
                    Else
                        dr("cust_type") = frmMain.UcSales1.cmbgrp.SelectedItem
                    End If

                    If frmMain.UcSales1.rdb_composite.Checked Then
                        dr("taxableType") = "Composition Taxable Person"
                    Else
                        dr("taxableType") = "N.A"
                    End If

                    frmMain.dtcust.Rows.Add(dr)

                End If


                ' The header row is only built here. It is added to dtsaleinfo after the
                ' payment and credit checks below, so an Exit Sub in those checks leaves
                ' dtsaleinfo unchanged.
                Dim Dr1 As DataRow
                Dr1 = frmMain.dtsaleinfo.NewRow()

                Dr1("bill_to") = frmMain.UcSales1.cmb_billto.SelectedItem
                Dr1("invoice_no") = frmMain.UcSales1.txtbillno.Text
                Dr1("inv_date") = frmMain.UcSales1.dtpbilldate.Value

                Dr1("cust_code") = frmMain.UcSales1.txtcustcode.Text
                Dr1("cust_name") = frmMain.UcSales1.txtcustname.Text
                Dr1("bill_addr") = frmMain.UcSales1.txtbilladr.Text
                ' Empty shipping name and address are copied back into the form from the
                ' billing fields, so both the saved row and what stays on screen show them.
                If frmMain.UcSales1.txtshipname.Text = "" Then frmMain.UcSales1.txtshipname.Text = frmMain.UcSales1.txtcustname.Text
                If frmMain.UcSales1.txtship.Text = "" Then frmMain.UcSales1.txtship.Text = frmMain.UcSales1.txtbilladr.Text
                Dr1("ship_name") = frmMain.UcSales1.txtshipname.Text
                Dr1("ship_addr") = frmMain.UcSales1.txtship.Text
                ' Totals and charges are stored as the text already on screen; they are not
                ' recalculated here.
                Dr1("tot_gst_val") = frmMain.UcSales1.txttaxtot.Text
                Dr1("tot_disc_val") = frmMain.UcSales1.txtdisctot.Text
                Dr1("tot_amt") = frmMain.UcSales1.txttot.Text
                Dr1("fr_chrg") = frmMain.UcSales1.txtfrchr.Text
                Dr1("load_chrg") = frmMain.UcSales1.txtload.Text
                Dr1("state") = frmMain.UcSales1.cmbstate.Text
                Dr1("other_chrg") = frmMain.UcSales1.txtother.Text
                Dr1("grnd_tot") = frmMain.UcSales1.txtgrndtot.Text
                Dr1("paymode") = frmMain.UcSales1.cmbpay.SelectedItem
                Dr1("cmpny_name") = My.Settings.company_selected
                If frmMain.UcSales1.txtgstin.Text = "" Then
                    Dr1("gstin") = "N.A."
                Else
                    Dr1("gstin") = frmMain.UcSales1.txtgstin.Text
                End If

                ' A cash bill is treated as fully paid. For example, a grand total of 1180
                ' sets the paid box and paid to 1180 and credit to 0, whatever was typed in
                ' the paid box.
                If frmMain.UcSales1.cmbpay.SelectedItem = "Cash" Then
                    Dr1("bank_name") = "N.A"
                    Dr1("ref_no") = "N.A"
                    Dr1("issuedate") = "N.A"
                    frmMain.UcSales1.txtpaid.Text = frmMain.UcSales1.txtgrndtot.Text
                    Dr1("paid") = frmMain.UcSales1.txtgrndtot.Text
                    Dr1("credit") = "0"

                ElseIf frmMain.UcSales1.cmbpay.SelectedItem = "Credit" Then
                    Dr1("bank_name") = "N.A"
                    Dr1("ref_no") = "N.A"
                    Dr1("issuedate") = "N.A"
                    Dr1("paid") = frmMain.UcSales1.txtpaid.Text
                    Dr1("credit") = frmMain.UcSales1.txtcredit.Text

                ElseIf frmMain.UcSales1.cmbpay.SelectedItem = "RTGS" Then

                    ' RTGS needs a reference number and then a bank name, in that order;
                    ' txtbbankno holds the bank name.
                    If frmMain.UcSales1.Uc_RTGS1.txtbNo.Text = "" Then
                        MessageBox.Show("Please Enter Your Reference No.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.UcSales1.Uc_RTGS1.txtbNo.Focus()
                        Exit Sub
                    End If

                    If frmMain.UcSales1.Uc_RTGS1.txtbbankno.Text = "" Then
                        MessageBox.Show("Please Enter Your Bank Name.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.UcSales1.Uc_RTGS1.txtbbankno.Focus()
                        Exit Sub
                    End If

                    Dr1("bank_name") = frmMain.UcSales1.Uc_RTGS1.txtbbankno.Text
                    Dr1("ref_no") = frmMain.UcSales1.Uc_RTGS1.txtbNo.Text
                    ' The issue date is stored as the date picker's display text, not as a
                    ' date value.
                    Dr1("issuedate") = frmMain.UcSales1.Uc_RTGS1.dtpdateofissuse.Text
                    Dr1("paid") = frmMain.UcSales1.txtpaid.Text
                    Dr1("credit") = frmMain.UcSales1.txtcredit.Text

                End If
                ' When a pay mode other than the three handled ones is chosen, bank_name,
                ' ref_no, issuedate, paid and credit are left unset on the row. Only credit
                ' bills go through the limit check.
                If frmMain.UcSales1.cmbpay.SelectedItem = "Credit" Then

                    ' CInt rounds a fractional amount to a whole number with banker's
                    ' rounding, so 12.5 becomes 12, and it throws on text that is not a
                    ' number.
                    easysell_class.total_credit = CInt(frmMain.UcSales1.txtcredit.Text)

                    ' The bill count starts at 1 so that this bill is included.
                    easysell_class.no_bill = 1
                    ' Limits are applied only when both the amount setting and the bill-count
                    ' setting are filled in; otherwise any credit is accepted.
                    If My.Settings.creadited_amount <> "" And My.Settings.creadited_bill_no <> "" Then

                        Dim rowfound_stock() As DataRow

                        ' Every earlier sale of this customer code in the selected company is
                        ' counted, whatever its pay mode. A cash bill adds 0 to the total but
                        ' still adds 1 to the bill count.
                        rowfound_stock = frmMain.dtsaleinfo.Select("cust_code = '" & frmMain.UcSales1.txtcustcode.Text & "'and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "' ")
                        If rowfound_stock.Count > 0 Then

                            For i As Integer = 0 To rowfound_stock.Count - 1 Step 1

                                easysell_class.total_credit += rowfound_stock(i)("credit")
                                easysell_class.no_bill = easysell_class.no_bill + 1
                            Next
                        End If
                        ' Both limits are inclusive. For example, with limits 5000 and 3, a
                        ' new credit of 1000 plus earlier bills of 1500 and 0 gives 2500 over
                        ' 3 bills and is allowed; a third earlier bill makes 4 and is refused.
                        If Val(easysell_class.total_credit) <= Val(My.Settings.creadited_amount) Then
                            If Val(easysell_class.no_bill) <= Val(My.Settings.creadited_bill_no) Then

                                Dr1("paid") = frmMain.UcSales1.txtpaid.Text
                                Dr1("credit") = frmMain.UcSales1.txtcredit.Text
                                ' Paid and credit are also kept on the shared easysell_class
                                ' fields for other code to read.
                                easysell_class.paid = frmMain.UcSales1.txtpaid.Text
                                easysell_class.credit = frmMain.UcSales1.txtcredit.Text

                            Else
                                ' Exiting here drops Dr1 before it is added, so no sale,
                                ' ledger or stock change is recorded.
                                MessageBox.Show("No. of Credited bill Exceeded.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                Exit Sub
                            End If
                        Else


                            MessageBox.Show("Credit Limit Already Exceeded.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            Exit Sub

                        End If

                    End If
                End If

                ' Empty vehicle, transport and place-of-supply fields are saved as "N.A" and
                ' written back into the form, so the report shows the same text.
                If frmMain.UcSales1.txtvehno.Text = "" Then
                    Dr1("veh_no") = "N.A"

                    frmMain.UcSales1.txtvehno.Text = "N.A"
                Else
                    Dr1("veh_no") = frmMain.UcSales1.txtvehno.Text
                End If
                If frmMain.UcSales1.txttrans.Text = "" Then
                    Dr1("trans_mode") = "N.A"
                    frmMain.UcSales1.txttrans.Text = "N.A"
                Else
                    Dr1("trans_mode") = frmMain.UcSales1.txttrans.Text
                End If


                If frmMain.UcSales1.txtsupply.Text = "" Then
                    Dr1("place_supply") = "N.A"
                    frmMain.UcSales1.txtsupply.Text = "N.A"
                Else
                    Dr1("place_supply") = frmMain.UcSales1.txtsupply.Text
                End If

                ' The dead_stock flag is stored on the bill and also decides which stock rows
                ' are lowered in the item loop.
                If easysell_class.dead_stock Then
                    Dr1("deadstock") = "yes"
                Else
                    Dr1("deadstock") = "no"
                End If

                ' From this point on nothing exits early, so the ledger, detail and stock
                ' writes always follow the header.
                frmMain.dtsaleinfo.Rows.Add(Dr1)

                ' The sale is posted as a debit of the grand total, and the payment below as a
                ' credit. For example, a 1180 credit bill with 400 paid leaves 780 unpaid in
                ' the ledger. Cash and RTGS credit the full total, so those bills net to zero.
                Dim Dr3 As DataRow
                Dr3 = frmMain.dtcustled.NewRow

                Dr3("invoice_no") = frmMain.UcSales1.txtbillno.Text
                Dr3("inv_date") = frmMain.UcSales1.dtpbilldate.Value
                Dr3("cust_code") = frmMain.UcSales1.txtcustcode.Text
                Dr3("cust_name") = frmMain.UcSales1.txtcustname.Text
                Dr3("description") = "Sales"
                Dr3("particular") = frmMain.UcSales1.txtcustname.Text
                Dr3("credit") = "0"
                Dr3("debit") = frmMain.UcSales1.txtgrndtot.Text
                Dr3("cmpny_name") = My.Settings.company_selected
                frmMain.dtcustled.Rows.Add(Dr3)

                Dim Dr4 As DataRow
                Dr4 = frmMain.dtcustled.NewRow
                Dr4("invoice_no") = frmMain.UcSales1.txtbillno.Text
                Dr4("inv_date") = frmMain.UcSales1.dtpbilldate.Value
                Dr4("cust_code") = frmMain.UcSales1.txtcustcode.Text
                Dr4("cust_name") = frmMain.UcSales1.txtcustname.Text
                Dr4("description") = "Payment"
                Dr4("cmpny_name") = My.Settings.company_selected
                ' The payment entry is added only for the three known pay modes; for any other
                ' mode only the sale debit is recorded.
                If frmMain.UcSales1.cmbpay.SelectedItem = "Credit" Then
                    Dr4("particular") = "Credit Account"
                    Dr4("credit") = frmMain.UcSales1.txtpaid.Text
                    Dr4("debit") = "0"
                    frmMain.dtcustled.Rows.Add(Dr4)
                ElseIf frmMain.UcSales1.cmbpay.SelectedItem = "Cash" Then
                    Dr4("particular") = "Cash Account"
                    Dr4("credit") = frmMain.UcSales1.txtgrndtot.Text
                    Dr4("debit") = "0"
                    frmMain.dtcustled.Rows.Add(Dr4)
                ElseIf frmMain.UcSales1.cmbpay.SelectedItem = "RTGS" Then
                    Dr4("particular") = "Bank Account"
                    Dr4("credit") = frmMain.UcSales1.txtgrndtot.Text
                    Dr4("debit") = "0"
                    frmMain.dtcustled.Rows.Add(Dr4)
                End If
                dtReport.Clear()

                'accepts details of particular item 
                For i As Integer = 0 To frmMain.UcSales1.dgvbill.RowCount - 1

                    Dim Dr2 As DataRow
                    Dr2 = frmMain.dtsaledet.NewRow
                    Dr2("invoice_no") = frmMain.UcSales1.txtbillno.Text
                    Dr2("item_code") = frmMain.UcSales1.dgvbill.Rows(i).Cells("Item_Code").Value
                    Dr2("item_name") = frmMain.UcSales1.dgvbill.Rows(i).Cells("ITEM_NAME").Value
                    ' The detail row stores the display quantity viewqty. The stock update
                    ' below uses the separate qTY and qty_subunit cells.
                    Dr2("qty") = frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value
                    Dr2("price") = frmMain.UcSales1.dgvbill.Rows(i).Cells("PRICE").Value
                    Dr2("gst") = frmMain.UcSales1.dgvbill.Rows(i).Cells("GST").Value
                    Dr2("disc") = frmMain.UcSales1.dgvbill.Rows(i).Cells("DISC").Value
                    Dr2("item_tot_amt") = frmMain.UcSales1.dgvbill.Rows(i).Cells("AMOUNT").Value
                    Dr2("hsn_code") = frmMain.UcSales1.dgvbill.Rows(i).Cells("hsn").Value
                    Dr2("itemsize") = frmMain.UcSales1.dgvbill.Rows(i).Cells("itemsize").Value
                    Dr2("unit") = frmMain.UcSales1.dgvbill.Rows(i).Cells("unit").Value
                    Dr2("cmpny_name") = My.Settings.company_selected

                    frmMain.dtsaledet.Rows.Add(Dr2)


                    ' The unit row is looked up by unit name within the selected company; the
                    ' code uses only the first match.
                    Dim js = From js1 In frmMain.dtunit.Rows
                             Let txt1 = CType(js1, DataRow)
                             Select txt1
                             Where txt1("unit") = frmMain.UcSales1.dgvbill.Rows(i).Cells("unit").Value And txt1("cmpny_name") = My.Settings.company_selected


                    Dim qty_sub As Integer
                    Dim unit_sub As String
                    ' A unit without a sub-unit gets a factor of 1 and an empty unit_sub,
                    ' which makes the stock code below take its whole-unit branch. Otherwise
                    ' qty_sub is the number of sub-units in one unit.
                    If js(0)("subunit") = "" Then
                        qty_sub = 1
                        unit_sub = js(0)("subunit")
                    Else
                        unit_sub = js(0)("subunit")
                        qty_sub = js(0)("subunit_value")
                    End If

                    ' Dead-stock sales lower only rows marked deadstock = 'yes'. Only the
                    ' first matching row is changed, and if no row matches, stock stays as it
                    ' is.
                    If easysell_class.dead_stock Then
                        Dim rowfound_stock() As DataRow
                        rowfound_stock = frmMain.dtstock.Select("item_code = '" & frmMain.UcSales1.dgvbill.Rows(i).Cells("item_code").Value & "' and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "' AND deadstock = 'yes'")
                        Dim UNITUPDATE As Integer
                        If rowfound_stock.Count > 0 Then
                            ' The sub-unit calculation runs only when the line's unit is the
                            ' stock row's unit and that unit has a sub-unit.
                            If frmMain.UcSales1.dgvbill.Rows(i).Cells("unit").Value = rowfound_stock(0)("unit") And unit_sub <> "" Then

                                ' For example, with 12 sub-units per unit, stock of 10 units
                                ' and 120 sub-units, and a sale of 2 units plus 15 sub-units:
                                ' 15 is at least 12, so units become 10 − 15/12 − 2 = 6.75,
                                ' rounded down to 6. Sub-units become 120 − 15 − 24 =
                                ' 81.
                                If Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qty_subunit").Value) >= qty_sub Then
                                    UNITUPDATE = Int(Val(rowfound_stock(0)("qty_unit") - (Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qty_subunit").Value) / qty_sub) - Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qTY").Value)))
                                    rowfound_stock(0)("qty_unit") = UNITUPDATE
                                Else
                                    ' With fewer sub-units than one unit, for example 5, only
                                    ' the whole units are taken off the unit count (10 − 2 =
                                    ' 8). The sub-unit count still drops by 5 + 24 to 91.
                                    UNITUPDATE = rowfound_stock(0)("qty_unit") - Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qTY").Value)
                                    rowfound_stock(0)("qty_unit") = UNITUPDATE
                                End If
                                rowfound_stock(0)("qty_subunit") = (rowfound_stock(0)("qty_subunit") - Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qty_subunit").Value)) - (Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qTY").Value) * Val(qty_sub))
                            Else
                                ' Without a matching sub-unit, only whole units are taken off
                                ' the unit count.
                                UNITUPDATE = rowfound_stock(0)("qty_unit") - Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qTY").Value)
                                rowfound_stock(0)("qty_unit") = UNITUPDATE
                            End If
                        End If
                    Else
                        ' This works the same as the dead-stock branch above but changes rows
                        ' marked deadstock = 'no'.
                        Dim rowfound_stock() As DataRow
                        rowfound_stock = frmMain.dtstock.Select("item_code = '" & frmMain.UcSales1.dgvbill.Rows(i).Cells("item_code").Value & "' AND cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "' AND deadstock = 'no'")
                        Dim UNITUPDATE As Integer
                        If rowfound_stock.Count > 0 Then
                            If frmMain.UcSales1.dgvbill.Rows(i).Cells("unit").Value = rowfound_stock(0)("unit") And unit_sub <> "" Then
                                If Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qty_subunit").Value) >= qty_sub Then
                                    UNITUPDATE = Int(Val(rowfound_stock(0)("qty_unit") - (Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qty_subunit").Value) / qty_sub) - Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qTY").Value)))
                                    rowfound_stock(0)("qty_unit") = UNITUPDATE
                                Else
                                    UNITUPDATE = rowfound_stock(0)("qty_unit") - Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qTY").Value)
                                    rowfound_stock(0)("qty_unit") = UNITUPDATE
                                End If
                                rowfound_stock(0)("qty_subunit") = (rowfound_stock(0)("qty_subunit") - Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qty_subunit").Value)) - (Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qTY").Value) * Val(qty_sub))
                            Else
                                UNITUPDATE = rowfound_stock(0)("qty_unit") - Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("qTY").Value)
                                rowfound_stock(0)("qty_unit") = UNITUPDATE
                            End If
                        End If
                    End If
                Next i

                ' Clearing the flag makes the next call only show the report, so the bill is
                ' never saved twice.
                repeatToPrintSaleRep = False
                ' When savePrint is "no", the report opens at once. Any other value shows a
                ' confirmation and clears the form.
                If (My.Settings.savePrint = "no") Then
                    showReport()
                Else
                    MessageBox.Show("Save Successfully.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ClearData()
                End If
                ' Stock details are reloaded after either outcome, so they already include the
                ' reductions above.
                Stock_add_Module.stock_detail_load()


            Else
                ' This bill was already saved, so the report is shown without writing
                ' anything.
                showReport()
            End If


        Else

            ' Lower editions run the same four checks but do no customer, credit, ledger or
            ' stock work.
            If repeatToPrintSaleRep = True Then

                If frmMain.UcSales1.cmb_billto.SelectedIndex = -1 Then
                    ErrorProvClear()
                    frmMain.UcSales1.ErrorProvider8.SetError(frmMain.UcSales1.cmb_billto, "Select Bill To.")
                    frmMain.UcSales1.cmb_billto.Focus()
                    Exit Sub
                End If
                If frmMain.UcSales1.dgvbill.RowCount < 1 Then
                    ErrorProvClear()
                    frmMain.UcSales1.ErrorProvider8.SetError(frmMain.UcSales1.txtitemname, "Please add Items.")
                    frmMain.UcSales1.txtitemname.Focus()
                    Exit Sub
                End If
                If frmMain.UcSales1.cmbstate.SelectedIndex = 0 Then
                    frmMain.UcSales1.ErrorProvider9.SetError(frmMain.UcSales1.cmbstate, "Please add State.")
                    frmMain.UcSales1.cmbstate.Focus()
                    Exit Sub
                End If
                If frmMain.UcSales1.txtbilladr.Text = "" Then
                    frmMain.UcSales1.ErrorProvider10.SetError(frmMain.UcSales1.txtbilladr, " your address.")
                    frmMain.UcSales1.txtbilladr.Focus()
                    Exit Sub
                End If
                Dim Dr1 As DataRow
                Dr1 = frmMain.dtsaleinfo.NewRow()

                Dr1("bill_to") = frmMain.UcSales1.cmb_billto.SelectedItem
                Dr1("invoice_no") = frmMain.UcSales1.txtbillno.Text
                Dr1("inv_date") = frmMain.UcSales1.dtpbilldate.Value

                Dr1("cust_code") = frmMain.UcSales1.txtcustcode.Text
                Dr1("cust_name") = frmMain.UcSales1.txtcustname.Text
                Dr1("bill_addr") = frmMain.UcSales1.txtbilladr.Text
                Dr1("ship_name") = frmMain.UcSales1.txtshipname.Text
                Dr1("ship_addr") = frmMain.UcSales1.txtship.Text
                Dr1("tot_gst_val") = frmMain.UcSales1.txttaxtot.Text
                Dr1("tot_disc_val") = frmMain.UcSales1.txtdisctot.Text
                Dr1("tot_amt") = frmMain.UcSales1.txttot.Text
                Dr1("fr_chrg") = frmMain.UcSales1.txtfrchr.Text
                Dr1("load_chrg") = frmMain.UcSales1.txtload.Text
                Dr1("other_chrg") = frmMain.UcSales1.txtother.Text
                Dr1("grnd_tot") = frmMain.UcSales1.txtgrndtot.Text
                ' Here a bill is always stored as fully paid with no credit. Pay mode and
                ' company are stored as "N.A.", so filters on the selected company, such as
                ' the credit lookup above, never match these rows.
                Dr1("paid") = frmMain.UcSales1.txtgrndtot.Text
                Dr1("credit") = "0"
                Dr1("paymode") = "N.A."
                Dr1("cmpny_name") = "N.A."


                If frmMain.UcSales1.txtgstin.Text = "" Then
                    Dr1("gstin") = "N.A."
                Else
                    Dr1("gstin") = frmMain.UcSales1.txtgstin.Text
                End If
                If frmMain.UcSales1.txtvehno.Text = "" Then
                    Dr1("veh_no") = "N.A."
                    frmMain.UcSales1.txtvehno.Text = "N.A"
                Else
                    Dr1("veh_no") = frmMain.UcSales1.txtvehno.Text
                End If
                If frmMain.UcSales1.txttrans.Text = "" Then
                    Dr1("trans_mode") = "N.A."
                    frmMain.UcSales1.txttrans.Text = "N.A"
                Else
                    Dr1("trans_mode") = frmMain.UcSales1.txttrans.Text
                End If


                If frmMain.UcSales1.txtsupply.Text = "" Then
                    Dr1("place_supply") = "N.A."
                    frmMain.UcSales1.txtsupply.Text = "N.A."
                Else
                    Dr1("place_supply") = frmMain.UcSales1.txtsupply.Text
                End If

                ' Empty shipping name and address are filled from the billing fields only in
                ' the saved row; the form is not changed on this path. These checks replace
                ' the ship values set a few lines earlier.
                If frmMain.UcSales1.txtshipname.Text = "" Then
                    Dr1("ship_name") = frmMain.UcSales1.txtcustname.Text
                Else
                    Dr1("ship_name") = frmMain.UcSales1.txtshipname.Text
                End If

                If frmMain.UcSales1.txtship.Text = "" Then
                    Dr1("ship_addr") = frmMain.UcSales1.txtbilladr.Text
                Else
                    Dr1("ship_addr") = frmMain.UcSales1.txtship.Text
                End If
                frmMain.dtsaleinfo.Rows.Add(Dr1)

                ' dtReport is emptied so it holds only this bill's lines before it is written
                ' to sal_temp.xml.
                dtReport.Clear()

                For i As Integer = 0 To frmMain.UcSales1.dgvbill.RowCount - 1

                    Dim Dr2 As DataRow
                    Dr2 = frmMain.dtsaledet.NewRow()

                    Dr2("invoice_no") = frmMain.UcSales1.txtbillno.Text

                    Dr2("item_code") = frmMain.UcSales1.dgvbill.Rows(i).Cells("Item_Code").Value
                    Dr2("item_name") = frmMain.UcSales1.dgvbill.Rows(i).Cells("ITEM_NAME").Value
                    Dr2("qty") = frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value
                    Dr2("price") = frmMain.UcSales1.dgvbill.Rows(i).Cells("PRICE").Value
                    Dr2("gst") = frmMain.UcSales1.dgvbill.Rows(i).Cells("GST").Value
                    Dr2("disc") = frmMain.UcSales1.dgvbill.Rows(i).Cells("DISC").Value
                    Dr2("item_tot_amt") = frmMain.UcSales1.dgvbill.Rows(i).Cells("AMOUNT").Value
                    Dr2("hsn_code") = frmMain.UcSales1.dgvbill.Rows(i).Cells("hsn").Value
                    Dr2("itemsize") = frmMain.UcSales1.dgvbill.Rows(i).Cells("itemsize").Value
                    Dr2("unit") = frmMain.UcSales1.dgvbill.Rows(i).Cells("unit").Value
                    Dr2("cmpny_name") = "N.A."
                    frmMain.dtsaledet.Rows.Add(Dr2)

                    Dim dr135 As DataRow
                    ' The report row copies the display columns of the grid line, including
                    ' viewqty as the quantity.
                    dr135 = dtReport.NewRow()

                    dr135("item_name") = frmMain.UcSales1.dgvbill.Rows(i).Cells("ITEM_NAME").Value
                    dr135("qty") = frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value
                    dr135("price") = frmMain.UcSales1.dgvbill.Rows(i).Cells("PRICE").Value
                    dr135("gst") = frmMain.UcSales1.dgvbill.Rows(i).Cells("GST").Value
                    dr135("disc") = frmMain.UcSales1.dgvbill.Rows(i).Cells("DISC").Value
                    dr135("tot_amt") = frmMain.UcSales1.dgvbill.Rows(i).Cells("AMOUNT").Value
                    dr135("hsn_code") = frmMain.UcSales1.dgvbill.Rows(i).Cells("hsn").Value
                    dr135("itemsize") = frmMain.UcSales1.dgvbill.Rows(i).Cells("itemsize").Value

                    dtReport.Rows.Add(dr135)
                    ' The file is written inside the loop, so it is rewritten after each line
                    ' and ends up holding every line of the bill.
                    dtReport.WriteXml(My.Settings.db_path & "/sal_temp.xml")
                Next i
                FillSearchResult_ItemName()

                ' As in the full path, clearing the flag keeps a repeat call from saving the
                ' bill again.
                repeatToPrintSaleRep = False
                If (My.Settings.savePrint = "no") Then
                    showReport()
                Else
                    MessageBox.Show("Save Successfully.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ClearData()
                End If
            Else
                ' This bill was already saved, so only the report is shown.
                showReport()
            End If
        End If


    End Sub

#End Region


End Module
