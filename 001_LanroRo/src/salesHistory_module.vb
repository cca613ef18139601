Imports LanroRo.easysell_class
Imports LanroRo.Sales_module

''' <summary>
''' Runs the sales-history panel on the main form. It reads and writes the shared in-memory tables
''' held on frmMain: sales headers (dtsaleinfo), sales detail lines (dtsaledet), units (dtunit) and
''' stock (dtstock), always filtered to the company in My.Settings.company_selected. The search and
''' listing routines join headers to detail lines on invoice number and fill dgv_saleshistry with
''' one grid row per sold line, after which dgvfrmat can lock its cells. Picking a row with
''' dgvselect_cell copies it into the return sub-panel; updatsalehistry then reads that panel's
''' first row and labels to shrink the sold line and add stock back, and backk resets the panel.
''' sal_his_print rebuilds the bill grid and report table for one selected invoice and passes its
''' values to a print form through shared variables.
''' </summary>
Module salesHistory_module
    ''' <summary>
    ''' Locks the named columns cell by cell in both grids. It only touches rows present at the time
    ''' of the call, so it must run again after every refill of either grid.
    ''' </summary>
    Sub dgvfrmat()
        For i = 0 To frmMain.Uc_salesHistory1.dgv_saleshistry.RowCount - 1
            frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(i).Cells("Item_Name").ReadOnly = True
            frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(i).Cells("Quantity").ReadOnly = True
            frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(i).Cells("Customer_Name").ReadOnly = True
            frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(i).Cells("Price").ReadOnly = True
            frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(i).Cells("Dat").ReadOnly = True
            frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(i).Cells("bill_id").ReadOnly = True
            frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(i).Cells("itemsize").ReadOnly = True
        Next


        ' In the return grid only the name, quantity and price cells are locked; its other columns
        ' are left as they are.
        For i = 0 To frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.RowCount - 1
            frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows(i).Cells("Item_Name").ReadOnly = True
            frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows(i).Cells("Quantity").ReadOnly = True
            frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows(i).Cells("Price").ReadOnly = True
        Next
    End Sub

    ''' <summary>
    ''' Reprints the invoice of a selected history row. It reads the edition value from the
    ''' registry, rebuilds dgvbill and dtReport from that invoice's detail lines and writes them to
    ''' sal_temp.xml. It then fills shared fields and opens either the POS report or the customer
    ''' bill form.
    ''' </summary>
    Sub sal_his_print()
        Dim compan As String = ""
        Dim reg As Microsoft.Win32.RegistryKey
        reg = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        ' Data4 holds the edition text. When it is not one of the three names tested next, the
        ' routine ends with no message at all.
        Dim val = reg.GetValue("Data4")
        compan = val.ToString()
        If compan.Equals("diamond") Or compan.Equals("gold") Or compan.Equals("silver") Then
            ' The empty-grid message at the bottom belongs to this check only. If the grid has
            ' rows but none are selected, the loop below never runs and nothing is shown.
            If frmMain.Uc_salesHistory1.dgv_saleshistry.RowCount > 0 Then
                For Each row As DataGridViewRow In frmMain.Uc_salesHistory1.dgv_saleshistry.SelectedRows
                    Dim billID As String = frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(row.Index).Cells("bill_id").Value
                    ' The join yields one record per detail line of the invoice, each carrying the
                    ' same header row. The header fields copied below are therefore identical
                    ' whichever record is used.
                    Dim query = From sal_info As DataRow In frmMain.dtsaleinfo.Rows Join sal_det As DataRow In frmMain.dtsaledet.Rows
                               On sal_info("invoice_no") Equals sal_det("invoice_no")
                                Where sal_info("cmpny_name") = My.Settings.company_selected And sal_det("cmpny_name") = My.Settings.company_selected And sal_info("invoice_no") = billID
                                Select New With {.sal_info = sal_info, .sal_det = sal_det}

                    For Each record In query
                        ' The user is asked once per joined record. Answering No moves on to the
                        ' next detail line and asks again. Answering Yes prints and leaves through
                        ' one of the Exit Sub statements, so at most one invoice is printed even
                        ' with several rows selected.
                        If MessageBox.Show("Do you want to print?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                            ' cnt numbers the bill lines from 1. gst and gst_sum start at zero
                            ' because local Doubles default to 0, so gst_sum is the tax of this
                            ' invoice alone.
                            Dim cnt As Integer = 0
                            Dim gst As Double
                            Dim gst_sum As Double
                            Dim sl As String()
                            Dim dis As Double
                            ' Clearing first keeps lines from an earlier print out of this bill.
                            frmMain.Uc_salesHistory1.dgvbill.Rows.Clear()

                            For Each row1 As DataRow In frmMain.dtsaledet.Rows

                                If row1("cmpny_name") = My.Settings.company_selected Then
                                    If row1("invoice_no") = billID Then
                                        cnt += 1
                                        ' The discount is a percentage of the line value, and tax
                                        ' is charged on the value after discount. Example: qty 2,
                                        ' price 100, disc 10 gives dis = 2*10*100/100 = 20. With
                                        ' gst 18, tax = (200-20)*18/100 = 32.4.
                                        dis = row1("qty") * row1("disc") * row1("price") / 100
                                        gst = (((row1("qty") * row1("price")) - dis) * (row1("gst"))) / 100
                                        ' The element order must match dgvbill's column order. The
                                        ' empty string and the discount amount fill its last two
                                        ' columns. The line total comes from the stored
                                        ' item_tot_amt and is not recomputed from the figures
                                        ' beside it.
                                        sl = {cnt, row1("item_code"), row1("item_name"), row1("itemsize"), row1("qty"), row1("unit"), row1("price"), row1("disc"), row1("gst"), gst, row1("item_tot_amt"), row1("hsn_code"), "", dis}
                                        frmMain.Uc_salesHistory1.dgvbill.Rows.Add(sl)
                                        gst_sum = gst_sum + gst

                                    End If
                                End If
                            Next
                            ' dtReport is shared, so it is cleared before refilling. That way the
                            ' XML file holds only this invoice's lines.
                            dtReport.Clear()
                            ' The report rows are copied from dgvbill by column name rather than
                            ' from the DataRows, so the report matches what was just added to the
                            ' grid.
                            For i = 0 To frmMain.Uc_salesHistory1.dgvbill.RowCount - 1
                                Dim dtRow As DataRow = dtReport.NewRow
                                dtRow("item_name") = frmMain.Uc_salesHistory1.dgvbill.Rows(i).Cells("itm_name").Value
                                dtRow("qty") = frmMain.Uc_salesHistory1.dgvbill.Rows(i).Cells("QTY").Value
                                dtRow("price") = frmMain.Uc_salesHistory1.dgvbill.Rows(i).Cells("itm_prc").Value
                                dtRow("gst") = frmMain.Uc_salesHistory1.dgvbill.Rows(i).Cells("itm_gst").Value
                                dtRow("disc") = frmMain.Uc_salesHistory1.dgvbill.Rows(i).Cells("DISC").Value
                                dtRow("tot_amt") = frmMain.Uc_salesHistory1.dgvbill.Rows(i).Cells("AMOUNT").Value
                                dtRow("hsn_code") = frmMain.Uc_salesHistory1.dgvbill.Rows(i).Cells("hsn").Value
                                dtRow("itemsize") = frmMain.Uc_salesHistory1.dgvbill.Rows(i).Cells("itm_size").Value
                                dtReport.Rows.Add(dtRow)
                            Next
                            ' The file is written before either print form opens, so both paths
                            ' see the same freshly written lines.
                            dtReport.WriteXml(My.Settings.db_path & "/sal_temp.xml")

                            ' When rptPos is "yes", the POS report is filled from the header
                            ' totals and shown modally, and the routine returns. In that case
                            ' paid, credit, inv_dt and the tax split below are not assigned.
                            If My.Settings.rptPos = "yes" Then
                                invc = record.sal_info.Item("invoice_no")
                                gst_no = record.sal_info.Item("gstin")
                                c_nm = record.sal_info.Item("cust_name")
                                c_add = record.sal_info.Item("bill_addr")
                                c_st = "N.A."
                                ' The grand total is fixed to two decimals, so 1234.5 becomes
                                ' "1234.50".
                                grndsal = Format(CDbl(record.sal_info.Item("grnd_tot")), "0.00")
                                easysell_class.tot = record.sal_info.Item("tot_amt")
                                tl_gst = record.sal_info.Item("tot_gst_val")
                                disc = record.sal_info.Item("tot_disc_val")
                                s_nm = record.sal_info.Item("ship_name")
                                s_add = record.sal_info.Item("ship_addr")

                                frmPosReport.ShowDialog()
                                Exit Sub
                            End If
                            paid = record.sal_info.Item("paid")
                            easysell_class.credit = record.sal_info.Item("credit")
                            invc = record.sal_info.Item("invoice_no")
                            ' A bill_to of "Home" splits the summed line tax evenly into cgst and
                            ' sgst, so 32.4 gives 16.20 each. Any other value puts the whole sum
                            ' into igs. Only the fields for the chosen case are assigned here.
                            If record.sal_info.Item("bill_to") = "Home" Then
                                easysell_class.cgst = Format(gst_sum / 2, "0.00")
                                easysell_class.sgst = Format(gst_sum / 2, "0.00")
                            Else
                                easysell_class.igs = Format(gst_sum, "0.00")
                            End If
                            easysell_class.disc = record.sal_info.Item("tot_disc_val")
                            easysell_class.inv_dt = record.sal_info.Item("inv_date")
                            ' vh_no, place, c_st and c_scd get the fixed text N.A. instead of
                            ' values from the header row.
                            vh_no = "N.A."
                            place = "N.A."
                            gst_no = record.sal_info.Item("gstin")
                            tl_gst = record.sal_info.Item("tot_gst_val")
                            c_nm = record.sal_info.Item("cust_name")
                            c_add = record.sal_info.Item("bill_addr")
                            c_st = "N.A."
                            c_scd = "N.A."
                            s_nm = record.sal_info.Item("ship_name")
                            s_add = record.sal_info.Item("ship_addr")
                            ' Here the total is formatted to two decimals. The POS branch above
                            ' assigns tot unformatted.
                            grndsal = Format(CDbl(record.sal_info.Item("grnd_tot")), "0.00")
                            easysell_class.tot = Format(CDbl(record.sal_info.Item("tot_amt")), "0.00")

                            ' info, rep and the fields above are all set before the modal bill
                            ' form opens. Exit Sub then ends both loops.
                            info = "Bill for Customer"
                            rep = True

                            frm_sale_cust.ShowDialog()
                            Exit Sub
                        End If

                    Next
                Next
            Else

                MessageBox.Show("No data has been found to print.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the suggestion list for the invoice box from the current company's header rows, one
    ''' entry per header. The list is assigned only after the loop finishes. If any row throws, the
    ''' exception is swallowed and the box keeps its earlier suggestions.
    ''' </summary>
    Sub FillSearchResult_invoice()
        Dim myCollection As New AutoCompleteStringCollection()
        Try

            For Each saleinfo As DataRow In frmMain.dtsaleinfo.Rows
                If saleinfo.Item("cmpny_name") = My.Settings.company_selected Then
                    myCollection.Add(saleinfo.Item("invoice_no"))
                End If
            Next
            frmMain.Uc_salesHistory1.txtinvoice.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_salesHistory1.txtinvoice.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_salesHistory1.txtinvoice.AutoCompleteCustomSource = myCollection
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Customer names come from header rows, so a customer appears once for every invoice they
    ''' have. Duplicates are not removed. Errors are swallowed as in the invoice list.
    ''' </summary>
    Sub FillSearchResult_cust()
        Dim myCollection As New AutoCompleteStringCollection()
        Try

            For Each saleinfo As DataRow In frmMain.dtsaleinfo.Rows
                If saleinfo.Item("cmpny_name") = My.Settings.company_selected Then
                    myCollection.Add(saleinfo.Item("cust_name"))
                End If
            Next
            frmMain.Uc_salesHistory1.txtb_customername.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_salesHistory1.txtb_customername.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_salesHistory1.txtb_customername.AutoCompleteCustomSource = myCollection
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Item names come from detail rows, so an item appears once for every line it was sold on.
    ''' Errors are swallowed the same way.
    ''' </summary>
    Sub FillSearchResult_item()
        Dim myCollection As New AutoCompleteStringCollection()
        Try

            For Each saledet As DataRow In frmMain.dtsaledet.Rows
                If saledet.Item("cmpny_name") = My.Settings.company_selected Then
                    myCollection.Add(saledet.Item("item_name"))
                End If
            Next
            frmMain.Uc_salesHistory1.txtb_itemnm.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_salesHistory1.txtb_itemnm.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_salesHistory1.txtb_itemnm.AutoCompleteCustomSource = myCollection
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs a search from the three text boxes. With all three filled, it first tries lines
    ''' matching all of them at once. Otherwise each filled box runs as its own filter, and their
    ''' results are appended to one grid. A line matching two filled boxes is therefore listed
    ''' twice.
    ''' </summary>
    Sub dgv_view()

        If frmMain.Uc_salesHistory1.txtb_customername.Text <> "" And frmMain.Uc_salesHistory1.txtb_itemnm.Text <> "" And frmMain.Uc_salesHistory1.txtinvoice.Text <> "" Then

            ' Joins each header to its detail lines by invoice number, keeping only rows of the
            ' current company on both sides, plus the exact text of all three boxes.
            Dim query = From sales As DataRow In frmMain.dtsaleinfo.Rows Join sales1 As DataRow In frmMain.dtsaledet.Rows
                    On sales("invoice_no") Equals sales1("invoice_no")
                    Where sales("cmpny_name") = My.Settings.company_selected And sales1("cmpny_name") = My.Settings.company_selected And sales("cust_name") = frmMain.Uc_salesHistory1.txtb_customername.Text And sales1("item_name") = frmMain.Uc_salesHistory1.txtb_itemnm.Text And sales("invoice_no") = frmMain.Uc_salesHistory1.txtinvoice.Text
                    Select New With {.sales1 = sales1, .sales = sales}
            frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Clear()
            ' If the combined search finds nothing, control falls through. The grid is cleared
            ' again, and the single-field searches below list lines matching any one of the boxes.
            If query.Count > 0 Then

                For Each record In query
                    ' Same discount and tax formula as the print routine. For example, qty 3,
                    ' price 50, disc 0 and gst 5 gives tax (150-0)*5/100 = 7.5.
                    Dim dis As Double = record.sales1.Item("qty") * record.sales1.Item("disc") * record.sales1.Item("price") / 100
                    Dim gst As Double = (((record.sales1.Item("qty") * record.sales1.Item("price")) - dis) * (record.sales1.Item("gst"))) / 100
                    Dim dat As DateTime = record.sales.Item("inv_date")
                    ' The array is typed String, so numbers and the short date become text here.
                    ' Its order (invoice, date, customer, item, size, qty, price, tax, total,
                    ' unit) must match dgv_saleshistry's columns.
                    Dim row() As String = {record.sales.Item("invoice_no"), dat.ToShortDateString(), record.sales.Item("cust_name"), record.sales1.Item("item_name"), record.sales1.Item("itemsize"), record.sales1.Item("qty"), record.sales1.Item("price"), gst, record.sales1.Item("item_tot_amt"), record.sales1.Item("unit")}
                    frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Add(row)

                Next
                ' A successful combined search stops here, so the single-field searches never add
                ' to its result.
                Exit Sub
            End If
        End If

        '______________________________________customer name_____________________________________________________________
        frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Clear()
        ' Customer filter: every line of every invoice whose header customer name equals the box
        ' text.
        If frmMain.Uc_salesHistory1.txtb_customername.Text <> "" Then

            Dim query = From sales As DataRow In frmMain.dtsaleinfo.Rows Join sales1 As DataRow In frmMain.dtsaledet.Rows
                     On sales("invoice_no") Equals sales1("invoice_no")
                     Where sales("cmpny_name") = My.Settings.company_selected And sales1("cmpny_name") = My.Settings.company_selected And sales("cust_name") = frmMain.Uc_salesHistory1.txtb_customername.Text
                     Select New With {.sales1 = sales1, .sales = sales}

            If query.Count > 0 Then

                For Each record In query
                    Dim dis As Double = record.sales1.Item("qty") * record.sales1.Item("disc") * record.sales1.Item("price") / 100
                    Dim gst As Double = (((record.sales1.Item("qty") * record.sales1.Item("price")) - dis) * (record.sales1.Item("gst"))) / 100
                    Dim dat As DateTime = record.sales.Item("inv_date")
                    Dim row() As String = {record.sales.Item("invoice_no"), dat.ToShortDateString(), record.sales.Item("cust_name"), record.sales1.Item("item_name"), record.sales1.Item("itemsize"), record.sales1.Item("qty"), record.sales1.Item("price"), gst, record.sales1.Item("item_tot_amt"), record.sales1.Item("unit")}
                    frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Add(row)

                Next

            End If
        End If
        '______________________________________item name__________________________________________________________________
        If frmMain.Uc_salesHistory1.txtb_itemnm.Text <> "" Then

            ' Item filter: every line, on any invoice, whose item name equals the box text.
            Dim query = From sales As DataRow In frmMain.dtsaleinfo.Rows Join sales1 As DataRow In frmMain.dtsaledet.Rows
                      On sales("invoice_no") Equals sales1("invoice_no")
                      Where sales("cmpny_name") = My.Settings.company_selected And sales1("cmpny_name") = My.Settings.company_selected And sales1("item_name") = frmMain.Uc_salesHistory1.txtb_itemnm.Text
                      Select New With {.sales = sales, .sales1 = sales1}

            If query.Count > 0 Then

                For Each record In query
                    Dim dis As Double = record.sales1.Item("qty") * record.sales1.Item("disc") * record.sales1.Item("price") / 100
                    Dim gst As Double = (((record.sales1.Item("qty") * record.sales1.Item("price")) - dis) * (record.sales1.Item("gst"))) / 100
                    Dim dat As DateTime = record.sales.Item("inv_date")
                    Dim row() As String = {record.sales.Item("invoice_no"), dat.ToShortDateString(), record.sales.Item("cust_name"), record.sales1.Item("item_name"), record.sales1.Item("itemsize"), record.sales1.Item("qty"), record.sales1.Item("price"), gst, record.sales1.Item("item_tot_amt"), record.sales1.Item("unit")}
                    frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Add(row)
                Next

            End If
        End If

        '_________________________________bill no__________________________________________________

        If frmMain.Uc_salesHistory1.txtinvoice.Text <> "" Then

            ' Invoice filter: the test is on the detail row's invoice number, which the join makes
            ' equal to the header's.
            Dim query = From sales As DataRow In frmMain.dtsaleinfo.Rows Join sales1 As DataRow In frmMain.dtsaledet.Rows
                      On sales("invoice_no") Equals sales1("invoice_no")
                      Where sales("cmpny_name") = My.Settings.company_selected And sales1("cmpny_name") = My.Settings.company_selected And sales1("invoice_no") = frmMain.Uc_salesHistory1.txtinvoice.Text
                      Select New With {.sales = sales, .sales1 = sales1}

            If query.Count > 0 Then

                For Each record In query
                    Dim dis As Double = record.sales1.Item("qty") * record.sales1.Item("disc") * record.sales1.Item("price") / 100
                    Dim gst As Double = (((record.sales1.Item("qty") * record.sales1.Item("price")) - dis) * (record.sales1.Item("gst"))) / 100
                    Dim dat As DateTime = record.sales.Item("inv_date")
                    Dim row() As String = {record.sales.Item("invoice_no"), dat.ToShortDateString(), record.sales.Item("cust_name"), record.sales1.Item("item_name"), record.sales1.Item("itemsize"), record.sales1.Item("qty"), record.sales1.Item("price"), gst, record.sales1.Item("item_tot_amt"), record.sales1.Item("unit")}
                    frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Add(row)
                Next

            End If
        End If

        '------------------------------------no words entered----------------------------------------------------------------------

        If frmMain.Uc_salesHistory1.txtb_customername.Text = "" And frmMain.Uc_salesHistory1.txtb_itemnm.Text = "" And frmMain.Uc_salesHistory1.txtinvoice.Text = "" Then

            ' The grid was already cleared above, so an empty search leaves it blank and moves
            ' focus to the item box.
            MessageBox.Show("Enter what you want to search.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            frmMain.Uc_salesHistory1.txtb_itemnm.Focus()

        ElseIf frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Count < 1 Then
            ' The grid count is checked after all filters have run. This message therefore means
            ' none of the filled boxes matched anything.
            MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Lists every sold line of the current company. The invoice equality in the Where clause
    ''' repeats the join condition.
    ''' </summary>
    Sub showall_histry()
        frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Clear()

        Dim query = From sales As DataRow In frmMain.dtsaleinfo.Rows Join sales1 As DataRow In frmMain.dtsaledet.Rows
              On sales("invoice_no") Equals sales1("invoice_no")
              Where sales("cmpny_name") = My.Settings.company_selected And sales1("cmpny_name") = My.Settings.company_selected And sales("invoice_no") = sales1("invoice_no")
              Select New With {.sales1 = sales1, .sales = sales}

        ' query.Count runs the join once to test for emptiness, and the For Each below runs it a
        ' second time.
        If query.Count = 0 Then
            MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            For Each record In query
                Dim dis As Double = record.sales1.Item("qty") * record.sales1.Item("disc") * record.sales1.Item("price") / 100
                Dim gst As Double = (((record.sales1.Item("qty") * record.sales1.Item("price")) - dis) * (record.sales1.Item("gst"))) / 100
                Dim dat As DateTime = record.sales.Item("inv_date")
                Dim row() As String = {record.sales.Item("invoice_no"), dat.ToShortDateString(), record.sales.Item("cust_name"), record.sales1.Item("item_name"), record.sales1.Item("itemsize"), record.sales1.Item("qty"), record.sales1.Item("price"), gst, record.sales1.Item("item_tot_amt"), record.sales1.Item("unit")}
                frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Add(row)
            Next

        End If
    End Sub

    ''' <summary>
    ''' Lists lines whose invoice date has the same "MMM" month text as today. The text comes from
    ''' the current culture, so "Mar" matches "Mar". Unlike the other listings, the month filter is
    ''' applied inside the loop rather than in the query.
    ''' </summary>
    Sub thsmnthsaleshistry()

        frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Clear()
        Dim mnth As String = Date.Now.ToString("MMM")
        Dim query = From sales As DataRow In frmMain.dtsaleinfo.Rows Join sales1 As DataRow In frmMain.dtsaledet.Rows
              On sales("invoice_no") Equals sales1("invoice_no")
              Where sales("cmpny_name") = My.Settings.company_selected And sales1("cmpny_name") = My.Settings.company_selected
              Select New With {.sales1 = sales1, .sales = sales}

        For Each record In query
            Dim dis As Double = record.sales1.Item("qty") * record.sales1.Item("disc") * record.sales1.Item("price") / 100
            Dim gst As Double = (((record.sales1.Item("qty") * record.sales1.Item("price")) - dis) * (record.sales1.Item("gst"))) / 100
            Dim dat As DateTime = record.sales.Item("inv_date")
            If dat.ToString("MMM") = mnth And dat.Year = Date.Now.Year Then
                Dim row() As String = {record.sales.Item("invoice_no"), dat.ToShortDateString(), record.sales.Item("cust_name"), record.sales1.Item("item_name"), record.sales1.Item("itemsize"), record.sales1.Item("qty"), record.sales1.Item("price"), gst, record.sales1.Item("item_tot_amt"), record.sales1.Item("unit")}
                frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Add(row)

            End If
        Next
        ' The empty message depends on grid rows actually added, not on the query count, because
        ' the query itself has no month filter.
        If frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Count < 1 Then
            MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub
    ''' <summary>
    ''' Lists lines from the calendar month before the current one. For example, on the 15th of
    ''' March that is February.
    ''' </summary>
    Sub lastmonth()
        Dim prevdt As Date = Now.AddMonths(-1)
        frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Clear()
        ' The month and year of inv_date are compared with those of the previous month.
        Dim query = From sales As DataRow In frmMain.dtsaleinfo.Rows Join sales1 As DataRow In frmMain.dtsaledet.Rows
                  On sales("invoice_no") Equals sales1("invoice_no")
                    Where sales("cmpny_name") = My.Settings.company_selected And sales1("cmpny_name") = My.Settings.company_selected AndAlso CDate(sales("inv_date")).Month = prevdt.Month AndAlso CDate(sales("inv_date")).Year = prevdt.Year
                    Select New With {.sales1 = sales1, .sales = sales}

        For Each record In query
            Dim dis As Double = record.sales1.Item("qty") * record.sales1.Item("disc") * record.sales1.Item("price") / 100
            Dim gst As Double = (((record.sales1.Item("qty") * record.sales1.Item("price")) - dis) * (record.sales1.Item("gst"))) / 100
            Dim dat As DateTime = record.sales.Item("inv_date")
            Dim row() As String = {record.sales.Item("invoice_no"), dat.ToShortDateString(), record.sales.Item("cust_name"), record.sales1.Item("item_name"), record.sales1.Item("itemsize"), record.sales1.Item("qty"), record.sales1.Item("price"), gst, record.sales1.Item("item_tot_amt"), record.sales1.Item("unit")}
            frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Add(row)


        Next
        ' The grid is cleared first, so no grid rows here means the month pattern matched nothing.
        If frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Count < 1 Then
            MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End If


    End Sub

    ''' <summary>
    ''' Opens the return panel for the selected history row(s). It copies each one into the return
    ''' grid and fills the panel's labels from the current rows of both grids. updatsalehistry later
    ''' relies on these labels and on the return grid's row 0.
    ''' </summary>
    Sub dgvselect_cell()

        frmMain.Uc_salesHistory1.Uc_salesReturn1.Visible = True
        Dim itm_nm As String
        Dim qunt As String
        Dim pric As String
        Dim gs As String
        Dim tota As String
        Dim itm_sz As String
        Dim unit As String
        For Each row As DataGridViewRow In frmMain.Uc_salesHistory1.dgv_saleshistry.SelectedRows
            itm_nm = frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(row.Index).Cells("Item_name").Value
            qunt = frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(row.Index).Cells("Quantity").Value
            pric = frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(row.Index).Cells("price").Value
            gs = frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(row.Index).Cells("gst").Value
            tota = frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(row.Index).Cells("total").Value
            itm_sz = frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(row.Index).Cells("itemsize").Value
            unit = frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(row.Index).Cells("unit").Value

            ' Single quotes are doubled so that an item name containing an apostrophe does not
            ' break the filter expression. The lookup only checks that the item exists anywhere in
            ' the company's detail lines, not on this invoice.
            Dim retrieve As DataRow() = frmMain.dtsaledet.Select("item_name ='" & Replace(itm_nm, "'", "''") & "'and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")

            ' The return grid is cleared on every pass. With several rows selected, only the last
            ' one copied stays in the grid.
            frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows.Clear()
            If retrieve.Count > 0 Then

                ' The order (name, size, qty, price, tax, total, unit) must match
                ' dgv_salesReturn's columns. updatsalehistry reads them back by name.
                Dim row1 As String() = {itm_nm, itm_sz, qunt, pric, gs, tota, unit}
                frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows.Add(row1)

            End If
        Next

        With frmMain.Uc_salesHistory1.Uc_salesReturn1
            .lbl_unit.Text = frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(frmMain.Uc_salesHistory1.dgv_saleshistry.CurrentRow.Index).Cells("unit").Value
            ' lbl_billid is the invoice number that updatsalehistry uses to find the detail row.
            .lbl_billid.Text = frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(frmMain.Uc_salesHistory1.dgv_saleshistry.CurrentRow.Index).Cells("bill_id").Value
            .lbl_BillDate.Text = frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(frmMain.Uc_salesHistory1.dgv_saleshistry.CurrentRow.Index).Cells("Dat").Value
            .lblcustomernme.Text = frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(frmMain.Uc_salesHistory1.dgv_saleshistry.CurrentRow.Index).Cells("Customer_Name").Value
            ' lblSoldQuanty is the sold amount that the return is checked against, and
            ' lblsoldTotalPrice is shown beside it.
            .lblSoldQuanty.Text = frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows(frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.CurrentRow.Index).Cells("Quantity").Value
            .lblsoldTotalPrice.Text = frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows(frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.CurrentRow.Index).Cells("total").Value
        End With
        ' Return figures are reset to zero, so numbers from a previous return never carry over to
        ' this line.
        frmMain.Uc_salesHistory1.Uc_salesReturn1.lblAmntReturn.Text = "0.00"
        frmMain.Uc_salesHistory1.Uc_salesReturn1.txtbReturnedQnty.Text = "0"
        frmMain.Uc_salesHistory1.Uc_salesReturn1.lblUpdatedTotalPrice.Text = "0.00"
        frmMain.Uc_salesHistory1.Uc_salesReturn1.txtbReturnedQnty.Focus()

    End Sub

    ''' <summary>
    ''' Closes the return panel and clears the history grid, so the user must search again. All
    ''' return labels are reset to their zero defaults.
    ''' </summary>
    Sub backk()

        frmMain.Uc_salesHistory1.Uc_salesReturn1.Hide()
        frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Clear()
        frmMain.Uc_salesHistory1.Uc_salesReturn1.lblUpdatedTotalPrice.Text = "0.00"
        frmMain.Uc_salesHistory1.Uc_salesReturn1.lblSoldQuanty.Text = "0"
        frmMain.Uc_salesHistory1.Uc_salesReturn1.lblsoldTotalPrice.Text = "0.00"
        frmMain.Uc_salesHistory1.Uc_salesReturn1.lblAmntReturn.Text = "0.00"
        frmMain.Uc_salesHistory1.Uc_salesReturn1.txtbReturnedQnty.Text = "0"

    End Sub

    ''' <summary>
    ''' Deletes the selected sold lines from dtsaledet after one confirmation, and removes the
    ''' header too when the invoice had no other live line. Stock quantities are not changed here.
    ''' </summary>
    Sub saleItemDelete()
        If frmMain.Uc_salesHistory1.dgv_saleshistry.RowCount < 1 Then
            MessageBox.Show("No data has been found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            If MessageBox.Show("Are you sure want to delete?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                For Each row As DataGridViewRow In frmMain.Uc_salesHistory1.dgv_saleshistry.SelectedRows
                    Dim itmname As String = frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(row.Index).Cells("item_name").Value
                    Dim billid As String = frmMain.Uc_salesHistory1.dgv_saleshistry.Rows(row.Index).Cells("bill_id").Value
                    Dim retrievee As DataRow()
                    Dim retrieve As DataRow()
                    ' DataTable.Select skips rows already marked deleted. The array therefore
                    ' holds only the invoice's still-live detail lines for this company.
                    retrievee = frmMain.dtsaledet.Select("invoice_no ='" & Replace(billid, "'", "''") & "' and  cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                    For i1 = 0 To retrievee.Count - 1

                        If retrievee(i1)("item_name") = itmname Then
                            ' Every live line of the invoice with this item name is deleted, so
                            ' two lines of the same item go together. DataRow.Delete marks a
                            ' loaded row as deleted until changes are accepted, and removes a
                            ' newly added row at once.
                            retrievee(i1).Delete()
                        End If
                    Next

                    ' The count was taken before the deletes. With two or more live lines, the
                    ' header stays. With one or none, the header rows for the invoice are deleted
                    ' as well.
                    If retrievee.Count > 1 Then
                    Else
                        retrieve = frmMain.dtsaleinfo.Select("invoice_no ='" & Replace(billid, "'", "''") & "'and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                        For i2 = 0 To retrieve.Count - 1

                            retrieve(i2).Delete()
                        Next
                    End If
                    ' The grid row is removed too, so the screen matches the tables without
                    ' running a new search.
                    frmMain.Uc_salesHistory1.dgv_saleshistry.Rows.Remove(row)
                Next
            Else
                Exit Sub
            End If

        End If
    End Sub
    ''' <summary>
    ''' Records a return for the line in the return panel. It checks the entered quantity, works out
    ''' the refund from the unit's sub-unit factor, rewrites the detail line's quantity and total,
    ''' and adds the returned amount back to stock.
    ''' </summary>
    Sub updatsalehistry()

        ' Only an empty box or the exact text "0" is caught here. Other input goes on to splitQty.
        If frmMain.Uc_salesHistory1.Uc_salesReturn1.txtbReturnedQnty.Text = "" Or frmMain.Uc_salesHistory1.Uc_salesReturn1.txtbReturnedQnty.Text = "0" Then
            MessageBox.Show("Please Enter How Much Quantity Will Be Returned", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            frmMain.Uc_salesHistory1.Uc_salesReturn1.txtbReturnedQnty.Focus()
        Else
            Dim subun As Double = 0
            Dim pric As Double = 0
            Dim retuPrice As Double = 0
            Dim upDatedTotalPricee As Double = 0
            Dim updatedQty As Double = 0
            ' Everything below reads row 0 of the return grid, so dgvselect_cell must have filled
            ' it first.
            Dim sel_unit As String = frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows(0).Cells("unit").Value

            Dim query_ As IEnumerable(Of DataRow) = From txt As DataRow In frmMain.dtunit.Rows
                 Where txt("unit") = sel_unit And txt("cmpny_name") = My.Settings.company_selected
            ' A unit with a sub-unit name uses subunit_value as the number of sub-units per unit.
            ' Without one, the factor is 1 and only whole units are priced.
            If query_(0)("subunit") <> "" Then
                subun = query_(0)("subunit_value")
            Else
                subun = "1"
            End If

            Dim sld_un_qty As Double = 0
            Dim sld_sub_un_qty As Double = 0

            ' splitQty's result is used as element 0 = whole units and element 1 = sub-units, for
            ' both the sold quantity and the returned quantity.
            Dim sld_qty_splt() As String = splitQty(frmMain.Uc_salesHistory1.Uc_salesReturn1.lblSoldQuanty.Text)
            sld_un_qty = sld_qty_splt(0)
            sld_sub_un_qty = sld_qty_splt(1)

            Dim ret_un_qty As Double = 0
            Dim ret_sub_un_qty As Double = 0

            Dim ret_qty_splt() As String = splitQty(frmMain.Uc_salesHistory1.Uc_salesReturn1.txtbReturnedQnty.Text)
            ret_un_qty = ret_qty_splt(0)
            ret_sub_un_qty = ret_qty_splt(1)
            ' Whole units and sub-units are checked separately. Sold 3 units and 2 sub-units, a
            ' return of 1 unit and 4 sub-units passes this check but fails the next one.
            If ret_un_qty > sld_un_qty Then
                MessageBox.Show("Please Enter a valid quantity to be returned.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If ret_sub_un_qty > sld_sub_un_qty Then
                MessageBox.Show("Please Enter a valid sub quantity to be returned.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Dim disc_rows As DataRow() = frmMain.dtsaledet.Select("invoice_no = '" & Replace(frmMain.Uc_salesHistory1.Uc_salesReturn1.lbl_billid.Text, "'", "''") & "' and item_name='" & Replace(frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows(0).Cells("item_name").Value, "'", "''") & "' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
            Dim ret_disc As Double = If(disc_rows.Count > 0, Val(disc_rows(0)("disc")), 0)
            ' With factor 1 the refund is price times units, less the line's discount. The line
            ' total is stored before discount, so it drops by price times units. Price 120
            ' returning 2 with no discount gives 240, and a line total of 600 drops to 360.
            If subun = 1 Then
                pric = frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows(0).Cells("price").Value * ret_un_qty * (1 - ret_disc / 100)
                upDatedTotalPricee = frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows(0).Cells("total").Value - frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows(0).Cells("price").Value * ret_un_qty
            Else
                ' Sub-units are priced at price divided by the factor. Price 120 with factor 12
                ' gives 10 each. Returning 1 unit and 6 sub-units refunds 120 + 60 = 180 before
                ' the line's discount is taken off.
                Dim sub_pric As Double = ret_sub_un_qty * (frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows(0).Cells("price").Value / subun)
                pric = (frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows(0).Cells("price").Value * ret_un_qty + sub_pric) * (1 - ret_disc / 100)
                upDatedTotalPricee = frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows(0).Cells("total").Value - (frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows(0).Cells("price").Value * ret_un_qty + sub_pric)
            End If
            frmMain.Uc_salesHistory1.Uc_salesReturn1.lblUpdatedTotalPrice.Text = upDatedTotalPricee
            frmMain.Uc_salesHistory1.Uc_salesReturn1.lblAmntReturn.Text = pric
            ' Both label and box text are converted to numbers and subtracted. For example, "5"
            ' minus "2" gives 3 as the new line quantity.
            updatedQty = frmMain.Uc_salesHistory1.Uc_salesReturn1.lblSoldQuanty.Text - frmMain.Uc_salesHistory1.Uc_salesReturn1.txtbReturnedQnty.Text
            Dim ret_item As String = frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows(0).Cells("item_name").Value
            ' The detail line is found by the invoice number from lbl_billid, the item name and
            ' the company, all with single quotes doubled.
            Dim retrieve As DataRow() = frmMain.dtsaledet.Select("invoice_no = '" & Replace(frmMain.Uc_salesHistory1.Uc_salesReturn1.lbl_billid.Text, "'", "''") & "' and item_name='" & Replace(ret_item, "'", "''") & "' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")

            If retrieve.Count > 0 Then
                Dim ret_unit As String = frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows(0).Cells("unit").Value
                Dim itm_sz As String = frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows(0).Cells("itemsize").Value
                For i8 = 0 To frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows.Count - 1
                    If ret_item = retrieve(i8)("item_name") Then
                        Dim gst As Double = 0
                        ' The tax is computed before qty is overwritten, so it uses the quantity
                        ' as sold. Qty 5, price 100, disc 10 and gst 18 give 5*90*0.18 = 81.
                        gst = (retrieve(i8)("qty") * (retrieve(i8)("price") - retrieve(i8)("disc") * retrieve(i8)("price") / 100)) * (retrieve(i8)("gst") / 100)
                        ' Only this detail row's quantity and line total change here.
                        retrieve(i8)("qty") = updatedQty
                        retrieve(i8)("item_tot_amt") = upDatedTotalPricee
                        ' The return grid is replaced with a single row showing the reduced
                        ' quantity and total, so the panel reflects the updated line.
                        frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows.Clear()
                        Dim row() As String = {ret_item, itm_sz, updatedQty, retrieve(i8)("price"), gst, upDatedTotalPricee, ret_unit}
                        frmMain.Uc_salesHistory1.Uc_salesReturn1.dgv_salesReturn.Rows.Add(row)
                        frmMain.Uc_salesHistory1.Uc_salesReturn1.lblSoldQuanty.Text = updatedQty
                        ' Looks up the item code of the same detail line, which is used to find
                        ' its stock row.
                        Dim query2 = From txt As DataRow In frmMain.dtsaledet.Rows
                                     Where txt("invoice_no") = frmMain.Uc_salesHistory1.Uc_salesReturn1.lbl_billid.Text And txt("item_name") = ret_item And txt("cmpny_name") = My.Settings.company_selected
                                     Select txt("item_code")


                        Dim query_unit = From txt As DataRow In frmMain.dtunit.Rows
                                         Where txt("cmpny_name") = My.Settings.company_selected And txt("unit") = ret_unit
                        ' subu is the sub-unit name of the returned unit, and decides below
                        ' whether sub-units are added back to stock.
                        Dim subu As String = query_unit(0)("subunit")
                        ' The dead_stock flag picks which stock row receives the return: the one
                        ' with deadstock 'yes' or the one with 'no'.
                        If dead_stock Then
                            Dim retrieve2 As DataRow() = frmMain.dtstock.Select("item_code = '" & query2(0) & "' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "' AND deadstock = 'yes'")
                            If retrieve2.Count > 0 Then
                                ' If the stock row uses the same unit and that unit has a
                                ' sub-unit, both parts are added back. Otherwise only the whole
                                ' units are added.
                                If ret_unit = retrieve2(0)("unit") And subu <> "" Then
                                    retrieve2(0)("qty_unit") = retrieve2(0)("qty_unit") + ret_un_qty
                                    retrieve2(0)("qty_subunit") = retrieve2(0)("qty_subunit") + ret_sub_un_qty
                                Else
                                    retrieve2(0)("qty_unit") = retrieve2(0)("qty_unit") + ret_un_qty
                                End If
                            End If
                        Else
                            Dim retrieve2 As DataRow() = frmMain.dtstock.Select("item_code = '" & query2(0) & "' AND cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "' AND deadstock = 'no'")
                            If retrieve2.Count > 0 Then
                                If ret_unit = retrieve2(0)("unit") And subu <> "" Then
                                    retrieve2(0)("qty_unit") = retrieve2(0)("qty_unit") + ret_un_qty
                                    retrieve2(0)("qty_subunit") = retrieve2(0)("qty_subunit") + ret_sub_un_qty
                                Else
                                    retrieve2(0)("qty_unit") = retrieve2(0)("qty_unit") + ret_un_qty
                                End If
                            End If
                        End If
                        ' The success message appears once for each detail row that matched in
                        ' this loop.
                        MessageBox.Show("Item Returned Successfully.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Next

            Else
                ' When no detail line matches the invoice and item, nothing is changed and the
                ' panel is reset to zero.
                frmMain.Uc_salesHistory1.Uc_salesReturn1.lblAmntReturn.Text = "0.00"
                frmMain.Uc_salesHistory1.Uc_salesReturn1.txtbReturnedQnty.Text = "0"
                frmMain.Uc_salesHistory1.Uc_salesReturn1.lblUpdatedTotalPrice.Text = "0.00"
                frmMain.Uc_salesHistory1.Uc_salesReturn1.lblSoldQuanty.Text = "0"
                frmMain.Uc_salesHistory1.Uc_salesReturn1.lblsoldTotalPrice.Text = "0.00"
            End If
        End If
    End Sub

End Module
