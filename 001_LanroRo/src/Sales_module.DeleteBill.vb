Partial Module Sales_module


    ''' <summary>
    ''' Deletes the invoice whose number is in txtbillno after a Yes/No confirmation, detail rows
    ''' first and then header rows. Delete only marks rows in the in-memory DataTables; nothing is
    ''' written to a database here.
    ''' </summary>
    Public Sub deleteBill()
        Dim y, total_rows As Integer
        Try
            If MessageBox.Show("Are you sure want to delete?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Dim rows1() As DataRow = frmMain.dtsaledet.Select("invoice_no ='" & frmMain.UcSales1.txtbillno.Text & "'and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                ' When nothing matches, Count - 1 is -1, so the loop body does not run.
                total_rows = rows1.Count - 1
                For y = 0 To total_rows
                    rows1(y).Delete()
                Next
                Dim rows2() As DataRow = frmMain.dtsaleinfo.Select("invoice_no ='" & frmMain.UcSales1.txtbillno.Text & "'and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                total_rows = rows2.Count - 1
                For y = 0 To total_rows
                    rows2(y).Delete()
                Next
                ' The list is rebuilt from the company's header rows with no dead-stock filter and
                ' no Distinct.
                frmMain.UcSales1.cmbdel.Items.Clear()
                For Each datarows In (From Sales As DataRow In frmMain.dtsaleinfo.Rows
                                      Where (Sales("cmpny_name") = My.Settings.company_selected))
                    frmMain.UcSales1.cmbdel.Items.Add(datarows("invoice_no"))
                Next
            End If
            ' ClearData runs whether or not the user confirmed, so answering No still clears the
            ' screen.
            ClearData()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Prepares the screen for choosing an invoice: it clears the screen, disables saving and shows
    ''' cmbdel in place of the bill-number controls. displaySaleDataInDel reads cmbdel next.
    ''' </summary>
    Public Sub selectBillNumInDel()
        Try
            Dim billno As Object
            ClearData()
            frmMain.UcSales1.btnsave.Enabled = False
            frmMain.UcSales1.cmb_billto.Enabled = True
            MessageBox.Show("Select your Bill no.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.UcSales1.cmb_billno.Hide()
            frmMain.UcSales1.cmbdel.Show()
            frmMain.UcSales1.txtbillno.Hide()
            frmMain.UcSales1.cmbdel.Items.Clear()
            ' The dead_stock flag picks which invoices are offered: headers marked "yes" when it
            ' is set, "no" otherwise. Distinct keeps one entry per invoice number.
            If easysell_class.dead_stock = True Then
                Dim alldata = From Sales As DataRow In frmMain.dtsaleinfo.Rows
                              Where Sales("cmpny_name") = My.Settings.company_selected And Sales("deadstock") = "yes"
                              Select Sales("invoice_no")
                              Distinct
                For Each billno In alldata
                    frmMain.UcSales1.cmbdel.Items.Add(billno)
                Next
            Else
                Dim alldata = From Sales As DataRow In frmMain.dtsaleinfo.Rows
                              Where Sales("cmpny_name") = My.Settings.company_selected And Sales("deadstock") = "no"
                              Select Sales("invoice_no")
                              Distinct
                For Each billno In alldata
                    frmMain.UcSales1.cmbdel.Items.Add(billno)
                Next
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Loads the invoice selected in cmbdel back onto the screen. The header row fills the
    ''' customer, address and total fields, and matching detail rows are appended to dgvbill.
    ''' </summary>
    Public Sub displaySaleDataInDel()
        Try
            frmMain.UcSales1.cmbdel.Hide()
            frmMain.UcSales1.btndel.Hide()
            frmMain.UcSales1.btndelete.Show()
            frmMain.UcSales1.txtbillno.Show()
            Dim row() As DataRow = frmMain.dtsaleinfo.Select("invoice_no = '" + frmMain.UcSales1.cmbdel.SelectedItem + "'and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
            ' If no header matches, the fields keep their values and only the totals are
            ' recalculated.
            If row.Count > 0 Then
                frmMain.UcSales1.cmb_billto.SelectedItem = row(0)("bill_to")
                frmMain.UcSales1.txtbillno.Text = row(0)("invoice_no")
                frmMain.UcSales1.txtbillno.Enabled = False
                frmMain.UcSales1.dtpbilldate.Value = row(0)("inv_date")
                frmMain.UcSales1.txtcustcode.Text = row(0)("cust_code")
                frmMain.UcSales1.txtcustname.Text = row(0)("cust_name")
                frmMain.UcSales1.txtbilladr.Text = row(0)("bill_addr")
                frmMain.UcSales1.txtshipname.Text = row(0)("ship_name")
                frmMain.UcSales1.txtship.Text = row(0)("ship_addr")
                frmMain.UcSales1.txttaxtot.Text = row(0)("tot_gst_val")
                frmMain.UcSales1.txtdisctot.Text = row(0)("tot_disc_val")
                frmMain.UcSales1.txttot.Text = row(0)("tot_amt")
                frmMain.UcSales1.txtfrchr.Text = row(0)("fr_chrg")
                frmMain.UcSales1.txtload.Text = row(0)("load_chrg")
                frmMain.UcSales1.txtother.Text = row(0)("other_chrg")
                frmMain.UcSales1.txtgrndtot.Text = row(0)("grnd_tot")
                Dim gstper As Double
                ' sn is increased before the first line and after each line, so numbering
                ' continues from sn's current value; starting from 0, the lines get 1, 2, 3.
                sn += 1
                For Each drow As DataRow In frmMain.dtsaledet.Rows
                    If drow("cmpny_name") = My.Settings.company_selected Then
                        If drow("invoice_no") = frmMain.UcSales1.txtbillno.Text Then
                            ' The line tax is qty × gst × price / 100 with no discount taken off;
                            ' for example, qty 2, gst 18 and price 50 give 18.
                            gstper = CDbl(drow("qty") * drow("gst") * drow("price")) / 100
                            ' Cells are filled by position, so this order must match dgvbill's
                            ' column order.
                            Dim row1 As String() = {sn, drow("item_code"), drow("item_name"), drow("itemsize"), drow("qty"), drow("unit"), drow("price"), drow("disc"), drow("gst"), gstper, drow("item_tot_amt")}
                            frmMain.UcSales1.dgvbill.Rows.Add(row1)
                            sn += 1
                        End If
                    End If
                Next
            End If
            calculationForTotal()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Recalculates every bill line from the quantity typed in viewqty. The stock check allows the
    ''' invoice's already-saved quantity on top of qty_unit, so re-editing a saved bill does not
    ''' count its own items as sold. An out-of-stock warning exits the loop and leaves later lines
    ''' unrecalculated.
    ''' </summary>
    Public Sub dgchng()
        Dim total_rows As Integer = frmMain.UcSales1.dgvbill.Rows.Count - 1
        For i As Integer = 0 To total_rows
            ' A non-numeric typed qty is replaced by "1", and a non-numeric price by "0". The line
            ' is not recalculated in this pass.
            If Not IsNumeric(frmMain.UcSales1.dgvbill.Item("viewqty", i).Value) Then
                frmMain.UcSales1.dgvbill.Item("viewqty", i).Value = "1"
            ElseIf Not IsNumeric(frmMain.UcSales1.dgvbill.Item("PRICE", i).Value) Then
                frmMain.UcSales1.dgvbill.Item("PRICE", i).Value = "0"
            Else
                Dim qty, qty_in_subunit As Double
                Dim subunit As Double = 1
                Dim qty1 As Integer
                qty1 = 0
                ' subunit is the number of sub-units per unit of the line's unit: 1 when the unit
                ' row has no subunit, otherwise subunit_value.
                For Each rows As dt_easysell.Unit_infoRow In frmMain.dtunit
                    If rows("unit") = frmMain.UcSales1.dgvbill.Rows(i).Cells("unit").Value And rows("cmpny_name") = My.Settings.company_selected Then
                        If rows("subunit") = "" Then
                            subunit = "1"
                        Else
                            subunit = rows("subunit_value")
                        End If
                    End If
                Next
                ' Finds this item's saved detail row in the current invoice; a new bill finds
                ' none, so the saved quantity stays 0.
                Dim already_added_itms As DataRow() = frmMain.dtsaledet.Select("invoice_no ='" & frmMain.UcSales1.txtbillno.Text & "' and item_name = '" + frmMain.UcSales1.dgvbill.Rows(i).Cells("ITEM_NAME").Value & "' AND item_code='" + frmMain.UcSales1.dgvbill.Rows(i).Cells("item_code").Value & "' AND cmpny_name='" + My.Settings.company_selected.Replace("'", "''") + "'")
                qty = 0
                qty_in_subunit = 0
                If already_added_itms.Count > 0 Then
                    ' splitQty gives whole units and sub-units, and the sub-units are turned into
                    ' Integer units by dividing by subunit; for example, 24 sub-units with subunit
                    ' 12 give 2.
                    Dim qtysplit() As String = splitQty(Val(already_added_itms(0)("qty")))
                    qty = qtysplit(0)
                    qty_in_subunit = qtysplit(1)
                    qty1 = qty_in_subunit / subunit
                End If
                ' The stock row is matched by item code, non-dead stock, company and the unit of
                ' the line.
                Dim existing_itms As DataRow() = frmMain.dtstock.Select("item_code = '" & frmMain.UcSales1.dgvbill.Rows(i).Cells("item_code").Value & "' AND deadstock = 'no' and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'and unit='" & frmMain.UcSales1.dgvbill.Rows(i).Cells("unit").Value & "'")
                If existing_itms.Count > 0 Then
                    ' Available stock is qty_unit plus the saved quantity; for example, qty_unit 3
                    ' with 2 saved allows 5. When none is available, the line's viewqty is set to
                    ' qty_unit. A larger request is cut back to what is available.
                    If Val(existing_itms(0)("qty_unit")) + qty + qty1 = 0 Then
                        MessageBox.Show("Quantity is not in stock.", "Beltaren EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value = existing_itms(0)("qty_unit")
                        Exit For
                    ElseIf Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value) > Val(existing_itms(0)("qty_unit") + qty + qty1) Then
                        MessageBox.Show("Only " & existing_itms(0)("qty_unit") & " in stock.", "Beltaren EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value = Val(existing_itms(0)("qty_unit") + qty + qty1)
                    End If
                End If
                Dim qty2, qty_in_subunit2 As Double
                qty2 = 0
                qty_in_subunit2 = 0
                ' viewqty, possibly just corrected, is split into the qty and qty_subunit cells.
                Dim Subunitssplit() As String = splitQty(frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value)
                qty2 = Subunitssplit(0)
                qty_in_subunit2 = Subunitssplit(1)
                frmMain.UcSales1.dgvbill.Rows(i).Cells("qty").Value = qty2
                frmMain.UcSales1.dgvbill.Rows(i).Cells("qty_subunit").Value = qty_in_subunit2
                ' Sub-units are priced at price / subunit; for example, qty 2, qty_subunit 6,
                ' price 120 and subunit 12 give 240 + 60 = 300.
                frmMain.UcSales1.dgvbill.Rows(i).Cells("AMOUNT").Value = (CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("QTY").Value) * CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("PRICE").Value)) + (CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("qty_subunit").Value) * (CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("PRICE").Value) / subunit))
                ' Discount and tax use viewqty directly, and tax is charged on viewqty times price
                ' less discamt. For example, viewqty 2, price 100 and disc 10 give discamt 20, and
                ' with gst 18 the tax is (2 × 100 − 20) × 18 / 100 = 32.4.
                frmMain.UcSales1.dgvbill.Rows(i).Cells("discamt").Value = (CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value) * CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("PRICE").Value * CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("disc").Value))) / 100
                frmMain.UcSales1.dgvbill.Rows(i).Cells("GST_VALUE").Value = ((CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value) * CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("PRICE").Value) - CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("discamt").Value)) * CDbl(frmMain.UcSales1.dgvbill.Rows(i).Cells("gst").Value)) / 100
                ' Totals are refreshed after each line, so they stay current even if a later line
                ' exits the loop.
                calculationForTotal()
            End If
        Next

    End Sub
End Module
