Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Partial Module Purchase_module
    ''' <summary>
    ''' Runs the whole purchase save in one pass: it validates the form, adds rows to the shared
    ''' DataTables on frmMain (suppliers, invoice header, invoice lines, supplier ledger, stock),
    ''' fills a temporary table for printing, then offers printing and resets the form. Within this
    ''' method, only the temp XML and the settings are written to disk; every other change goes into
    ''' in-memory DataTables.
    ''' </summary>
    Public Sub savee()
        Dim reg As Microsoft.Win32.RegistryKey
        reg = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim name As Object
        name = reg.GetValue("Data4")
        Dim account As String
        ' The Data4 value must be present under that key. String.Equals is ordinal and
        ' case-sensitive, so only the exact lowercase texts diamond or gold pass; any other tier
        ' falls to the empty Else and nothing is saved or shown.
        account = name.ToString ' retrieves account type from registry
        If account.Equals("diamond") Or account.Equals("gold") Then
            ' The checks run in order and each one exits before anything is written. The first
            ' failing field gets focus, so the user is sent to the earliest missing input.
            If frmMain.Uc_purchase1.cmb_billfrm.SelectedIndex = -1 Then
                MessageBox.Show("Select Bill To.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                frmMain.Uc_purchase1.cmb_billfrm.Focus()
                Exit Sub
            End If
            If frmMain.Uc_purchase1.txtsupname.Text = "" Or frmMain.Uc_purchase1.txtsupadr.Text = "" Then
                MessageBox.Show("Enter Supplier deatils.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                frmMain.Uc_purchase1.txtsupname.Focus()
                Exit Sub
            End If
            If frmMain.Uc_purchase1.txtgstin.Text = "" Then
                MessageBox.Show("Enter gstin number.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                frmMain.Uc_purchase1.txtgstin.Focus()
                Exit Sub
            End If

            ' RowCount is the grid's row count, so an empty grid stops the save here, before the
            ' supplier, invoice or ledger rows are created.
            If (frmMain.Uc_purchase1.dgvbill.RowCount < 1) Then
                MessageBox.Show("Please add Items.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                frmMain.Uc_purchase1.txtitemname.Focus()
                Exit Sub
            End If
            ' A supplier counts as known only when the company, code and trimmed name all match. A
            ' known supplier is not added again, and its stored address, GSTIN and state are not
            ' updated from the form.
            Dim res = (From txt As DataRow In frmMain.dtsup.Rows _
                       Where (txt.Item("cmpny_name") = My.Settings.company_selected And txt.Item("sup_code") = frmMain.Uc_purchase1.txtsupcode.Text And txt.Item("sup_name") = Trim(frmMain.Uc_purchase1.txtsupname.Text)))
            ' A new supplier has no mobile or phone input on this form, so both are stored as the
            ' text N.A.
            If res.Count = 0 Then

                Dim dp As DataRow = frmMain.dtsup.NewRow
                dp("sup_code") = frmMain.Uc_purchase1.txtsupcode.Text
                dp("sup_name") = Trim(frmMain.Uc_purchase1.txtsupname.Text)
                dp("addr") = frmMain.Uc_purchase1.txtsupadr.Text
                dp("mob") = "N.A"
                dp("phn") = "N.A"
                dp("gstin") = frmMain.Uc_purchase1.txtgstin.Text
                dp("state") = frmMain.Uc_purchase1.cmbstate.SelectedItem
                dp("state_code") = frmMain.Uc_purchase1.txtstatcode.Text
                dp("cmpny_name") = My.Settings.company_selected
                frmMain.dtsup.Rows.Add(dp)
            End If
            ' The invoice header stores the totals as the text shown in the form's boxes; no
            ' amount is recalculated here.
            Dim dpurinfo As DataRow = frmMain.dtpurinfo.NewRow
            dpurinfo("bill_from") = frmMain.Uc_purchase1.cmb_billfrm.SelectedItem
            dpurinfo("invoice_no") = frmMain.Uc_purchase1.txtbillno.Text
            dpurinfo("inv_date") = frmMain.Uc_purchase1.dtpbilldate.Value
            dpurinfo("sup_code") = frmMain.Uc_purchase1.txtsupcode.Text
            dpurinfo("sup_name") = frmMain.Uc_purchase1.txtsupname.Text
            dpurinfo("bill_addr") = frmMain.Uc_purchase1.txtsupadr.Text
            dpurinfo("tot_gst_val") = frmMain.Uc_purchase1.txttaxtot.Text
            dpurinfo("tot_disc_val") = frmMain.Uc_purchase1.txtdisctot.Text
            dpurinfo("tot_amt") = frmMain.Uc_purchase1.txttot.Text
            dpurinfo("other_chrg") = frmMain.Uc_purchase1.txtother.Text
            dpurinfo("grnd_tot") = frmMain.Uc_purchase1.txtgrndtot.Text
            dpurinfo("paymode") = frmMain.Uc_purchase1.cmbpay.SelectedItem
            dpurinfo("cmpny_name") = My.Settings.company_selected
            dpurinfo("gstin") = frmMain.Uc_purchase1.txtgstin.Text
            ' Paid and credit depend on the payment mode. Credit takes both from the form. Cash
            ' sets paid to the grand total and credit to 0, so a grand total of 1180 gives paid
            ' 1180 and credit 0. RTGS takes both from the form plus the bank details. If no mode
            ' matches, those columns stay unset.
            If frmMain.Uc_purchase1.cmbpay.SelectedItem = "Credit" Then
                dpurinfo("paid") = frmMain.Uc_purchase1.txtpaid.Text
                dpurinfo("credit") = frmMain.Uc_purchase1.txtcredit.Text
                dpurinfo("bank_name") = "N.A"
                dpurinfo("ref_no") = "N.A"
                dpurinfo("issuedate") = "N.A"
            ElseIf frmMain.Uc_purchase1.cmbpay.SelectedItem = "Cash" Then
                dpurinfo("bank_name") = "N.A"
                dpurinfo("ref_no") = "N.A"
                dpurinfo("issuedate") = "N.A"
                dpurinfo("paid") = frmMain.Uc_purchase1.txtgrndtot.Text
                dpurinfo("credit") = "0"
            ElseIf frmMain.Uc_purchase1.cmbpay.SelectedItem = "RTGS" Then
                ' The RTGS checks run after a new supplier row may already have been added to
                ' dtsup. Exiting here leaves that supplier row in place, but no invoice, line or
                ' ledger rows are added.
                If frmMain.Uc_purchase1.Uc_RTGS1.txtbNo.Text = "" Then
                    MessageBox.Show("Please Enter Your Reference No.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub

                ElseIf frmMain.Uc_purchase1.Uc_RTGS1.txtbbankno.Text = "" Then
                    MessageBox.Show("Please Enter Your Bank Name.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub

                End If
                dpurinfo("bank_name") = frmMain.Uc_purchase1.Uc_RTGS1.txtbbankno.Text
                dpurinfo("ref_no") = frmMain.Uc_purchase1.Uc_RTGS1.txtbNo.Text
                dpurinfo("issuedate") = frmMain.Uc_purchase1.Uc_RTGS1.dtpdateofissuse.Text
                dpurinfo("paid") = frmMain.Uc_purchase1.txtpaid.Text
                dpurinfo("credit") = frmMain.Uc_purchase1.txtcredit.Text
            End If
            ' The header row is added only after the payment branch, so an RTGS exit above never
            ' leaves a header without lines.
            frmMain.dtpurinfo.Rows.Add(dpurinfo)

            ' dt9 is shared between calls and is cleared first so the print data holds only this
            ' invoice's lines.
            dt9.Clear()
            Dim itm As String = ""

            ' Each grid row becomes one dtpurdet line keyed by the invoice number and company, and
            ' one reduced dt9 row with just the columns needed for printing.
            For v = 0 To frmMain.Uc_purchase1.dgvbill.RowCount - 1
                Dim dp As DataRow = frmMain.dtpurdet.NewRow
                dp("invoice_no") = frmMain.Uc_purchase1.txtbillno.Text
                dp("item_code") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("Item_Code").Value
                dp("item_name") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("ITEM_NAME").Value
                dp("qty_unit") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("QTY").Value
                dp("price") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("PRICE").Value
                dp("gst") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("GST").Value
                dp("disc") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("DISC").Value
                dp("item_tot_amt") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("AMOUNT").Value
                dp("category") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("cat").Value
                dp("hsn_code") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("hsn").Value
                dp("itemsize") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("itemsize").Value
                dp("unit") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("unit").Value
                dp("qty_subunit") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("qty_subunit").Value
                dp("item_exp_chk") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("item_exp_chk").Value
                dp("item_size_chk") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("item_size_chk").Value
                dp("item_serial_chk") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("item_serial_chk").Value
                dp("cmpny_name") = My.Settings.company_selected
                frmMain.dtpurdet.Rows.Add(dp)
                Dim dp1 As DataRow = dt9.NewRow
                dp1("item_name") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("ITEM_NAME").Value
                dp1("qty") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("QTY").Value
                dp1("price") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("PRICE").Value
                dp1("gst") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("GST").Value
                dp1("tot_amt") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("AMOUNT").Value
                dp1("itemsize") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("itemsize").Value
                dp1("hsn_code") = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("hsn").Value
                dt9.Rows.Add(dp1)


                If itm <> "" Then
                    itm = itm & "," & frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("ITEM_NAME").Value
                Else
                    itm = frmMain.Uc_purchase1.dgvbill.Rows(v).Cells("ITEM_NAME").Value
                End If
            Next
            ' The print table is written as XML into the database folder before the print prompt,
            ' so the file exists whichever answer the user gives.
            dt9.WriteXml(My.Settings.db_path + "/pur_temp.xml")
            itm = ""

            ' Every invoice posts two supplier ledger rows. The first credits the full grand total
            ' to the supplier, and the second debits the payment.
            Dim ob3 As DataRow = frmMain.dtsupled.NewRow
            ob3("cmpny_name") = My.Settings.company_selected
            ob3("invoice_no") = frmMain.Uc_purchase1.txtbillno.Text
            ob3("inv_date") = frmMain.Uc_purchase1.dtpbilldate.Value
            ob3("sup_name") = frmMain.Uc_purchase1.txtsupname.Text
            ob3("description") = "Sales"
            ob3("particular") = frmMain.Uc_purchase1.txtsupname.Text
            ob3("credit") = frmMain.Uc_purchase1.txtgrndtot.Text
            ob3("debit") = "0"
            frmMain.dtsupled.Rows.Add(ob3)
            Dim ob4 As DataRow = frmMain.dtsupled.NewRow
            ob4("cmpny_name") = My.Settings.company_selected
            ob4("invoice_no") = frmMain.Uc_purchase1.txtbillno.Text
            ob4("inv_date") = frmMain.Uc_purchase1.dtpbilldate.Value
            ob4("sup_name") = frmMain.Uc_purchase1.txtsupname.Text
            ob4("description") = "Payment"
            ' In Credit mode the debit is only the paid amount. With a grand total of 1000 and 400
            ' paid, the rows are credit 1000 and debit 400, which leaves 600 owed. Cash and RTGS
            ' debit the grand total, so their two rows cancel out. With no matching mode, the
            ' payment row is built but never added.
            If frmMain.Uc_purchase1.cmbpay.SelectedItem = "Credit" Then
                ob4("particular") = "Debit Account"
                ob4("credit") = "0"
                ob4("debit") = frmMain.Uc_purchase1.txtpaid.Text
                frmMain.dtsupled.Rows.Add(ob4)
            ElseIf frmMain.Uc_purchase1.cmbpay.SelectedItem = "Cash" Then
                ob4("particular") = "Cash Account"
                ob4("credit") = "0"
                ob4("debit") = frmMain.Uc_purchase1.txtgrndtot.Text
                frmMain.dtsupled.Rows.Add(ob4)
            ElseIf frmMain.Uc_purchase1.cmbpay.SelectedItem = "RTGS" Then
                ob4("particular") = "Bank Account"
                ob4("credit") = "0"
                ob4("debit") = frmMain.Uc_purchase1.txtgrndtot.Text
                frmMain.dtsupled.Rows.Add(ob4)
            End If

            ' Header values are copied as text into shared fields on easysell_class so that code
            ' running after this method, such as printing, can read them once the form is cleared.
            easysell_class.disc = frmMain.Uc_purchase1.txtdisctot.Text
            ' The date is stored already formatted as day/month/four-digit year text rather than
            ' as a date value.
            easysell_class.pinv_dt = frmMain.Uc_purchase1.dtpbilldate.Value.ToString("dd/MM/yyyy")
            easysell_class.psgst = frmMain.Uc_purchase1.txtsgst.Text
            easysell_class.pcgst = frmMain.Uc_purchase1.txtcgst.Text
            easysell_class.pgst_no = frmMain.Uc_purchase1.txtgstin.Text
            easysell_class.ptl_gst = frmMain.Uc_purchase1.txttaxtot.Text
            easysell_class.pigs = frmMain.Uc_purchase1.txtigst.Text
            easysell_class.pc_nm = frmMain.Uc_purchase1.txtsupname.Text
            easysell_class.pc_add = frmMain.Uc_purchase1.txtsupadr.Text
            easysell_class.pc_st = frmMain.Uc_purchase1.cmbstate.SelectedItem.ToString()
            easysell_class.pc_scd = frmMain.Uc_purchase1.txtstatcode.Text
            easysell_class.gtl = frmMain.Uc_purchase1.txtgrndtot.Text
            easysell_class.ttl = frmMain.Uc_purchase1.txttot.Text


            ' A second pass over the grid updates stock. It runs after all invoice rows exist, so
            ' a failure here leaves the invoice recorded without matching stock.
            For g = 0 To frmMain.Uc_purchase1.dgvbill.RowCount - 1
                ' Looks up the unit definition for this row's unit within the current company.
                Dim dv = From txt As DataRow In frmMain.dtunit.Rows _
                         Where (txt.Item("unit") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("unit").Value And txt.Item("cmpny_name") = My.Settings.company_selected)

                Dim sbunit As String
                ' If several unit rows match, the subunit of the last one wins. A match with an
                ' empty subunit stores an empty string. sbunit is used only when a new stock row
                ' is created below.
                For Each d As DataRow In dv
                    If d.Item("subunit") = "" Then
                        sbunit = ""
                    Else
                        sbunit = d.Item("subunit")
                    End If
                Next
                Dim t() As DataRow
                ' Single quotes in the name and code are doubled because DataTable.Select parses a
                ' filter expression, so a name like O'Neil becomes O''Neil inside the quoted
                ' literal. Stock rows marked as deadstock never match, so purchases are not added
                ' to them.
                t = frmMain.dtstock.Select("item_name = '" & Convert.ToString(frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("ITEM_NAME").Value).Replace("'", "''") & "' AND item_code='" & Convert.ToString(frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("item_code").Value).Replace("'", "''") & "' AND deadstock = 'no'")

            ' When the item already exists, only the first matching stock row is changed, and only
            ' its quantities. Price, GST and sale prices stay as they were.
            If t.Count > 0 Then
                ' Val reads the leading numeric part of the text and gives 0 for non-numeric text,
                ' so existing stock 10 plus purchased 5 becomes 15, and a blank cell adds nothing.
                t(0)("qty_unit") = Val(t(0)("qty_unit")) + Val(frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("QTY").Value)
                t(0)("qty_subunit") = Val(t(0)("qty_subunit")) + Val(frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("qty_subunit").Value)


            Else

                ' A new stock row copies the purchase details and selling prices from the grid,
                ' starts with a manufacturing cost of 0, and is marked as not dead stock.
                Dim ds As DataRow = frmMain.dtstock.NewRow
                ds("sup_name") = frmMain.Uc_purchase1.txtsupname.Text
                ds("subunit") = sbunit
                ds("hsn_code") = frmMain.Uc_purchase1.txtbHSN.Text
                    ds("category") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("cat").Value
                            ds("disc") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("DISC").Value
                    ds("item_code") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("Item_Code").Value
                    ds("itemsize") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("itemsize").Value
                    ds("item_name") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("ITEM_NAME").Value
                    ds("qty_unit") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("QTY").Value
                ds("pur_price") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("PRICE").Value
                ds("item_exp_chk") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("item_exp_chk").Value
                ds("item_size_chk") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("item_size_chk").Value
                ds("item_serial_chk") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("item_serial_chk").Value
                    ds("rack_no") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("rack").Value

                ds("gst") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("GST").Value
                ds("deadstock") = "no"
                ds("qty_subunit") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("qty_subunit").Value
                ds("unit") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("unit").Value
                ' hsn_code is assigned a second time here, so the grid row's hsn value is the one
                ' kept, not the form's HSN box.
                ds("hsn_code") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("hsn").Value
                ds("manuf_cost") = "0"
                ds("profit") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("profit").Value
                ds("sale_price") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("sellprc").Value
                ds("prcgrpb") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("sellprcb").Value
                ds("prcgrpc") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("sellprcc").Value
                ds("deadstock") = "no"
                ds("cmpny_name") = My.Settings.company_selected
                ds("item_exp") = frmMain.Uc_purchase1.dgvbill.Rows(g).Cells("item_exp").Value
                frmMain.dtstock.Rows.Add(ds)

            End If
            Next


            ' Yes opens chkl modally and clears dt9 only after the dialog closes. No removes the
            ' temporary print file instead.
            If MessageBox.Show("Do you want to print?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                chkl.ShowDialog()
                dt9.Clear()
            Else
                My.Computer.FileSystem.DeleteFile(My.Settings.db_path + "/pur_temp.xml")
            End If
            ' The saved barcode id is one less than the current barcode_id counter, so a counter
            ' at 8 stores 7. Save persists it across restarts, and the counter then starts again
            ' at 1 for the next invoice.
            My.Settings.bar_id = barcode_id - 1
            My.Settings.Save()
            barcode_id = 1
            ' The form is cleared only after every value has been read from it above, including
            ' the fields copied into easysell_class.
            ClearData()

            ' Stock details are reloaded last, after both the quantity updates and the new stock
            ' rows are in dtstock.
            Stock_add_Module.stock_detail_load()
        Else

        End If

    End Sub

End Module
