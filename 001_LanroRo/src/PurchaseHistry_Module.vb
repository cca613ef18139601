Imports System.Data

''' <summary>
''' Purchase search, bill reprint, purchase return and delete procedures that all work on frmMain's
''' shared tables dtpurinfo (one header row per invoice) and dtpurdet (one row per item line). The
''' two tables are joined on invoice_no and filtered to My.Settings.company_selected. The search
''' procedures refill dgv_Purchase_histry with one row per item line. dgvselect_cell copies the
''' selected line into the Uc_PurchaseReturn1 panel, and updatPurchasehistry reads that panel's grid
''' and labels, so it must run after dgvselect_cell. Printing fills Uc_salesHistory1.dgvbill and the
''' shared easysell_class fields before opening chkl, and back resets the panel.
''' </summary>
Module PurchaseHistry_Module
    ''' <summary>
    ''' Builds the invoice-number suggestion list from header rows of the selected company only. An
    ''' invoice number is added once per header row that holds it, so it appears more than once if
    ''' it is repeated.
    ''' </summary>
    Public Sub FillSearchResult_Invoice()
        Dim Coll As New AutoCompleteStringCollection()
        Try
            ' Rows of other companies are skipped, so the suggestions match what the searches
            ' below can find.
            For Each row As DataRow In frmMain.dtpurinfo.Rows
                If row.Item("cmpny_name") = My.Settings.company_selected Then
                    Coll.Add(row!invoice_no)
                End If
            Next
            ' The textbox is only reconfigured after the whole list is built. Any exception in the
            ' loop is swallowed and leaves the textbox's previous suggestions in place.
            With frmMain.Uc_PurchaseHistory1
                .txtinvoice.AutoCompleteMode = AutoCompleteMode.Suggest
                .txtinvoice.AutoCompleteSource = AutoCompleteSource.CustomSource
                .txtinvoice.AutoCompleteCustomSource = Coll
            End With
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Locks the listed cells of rows that already exist in both grids. Rows added later stay
    ''' editable, so this has to be called again after a grid is refilled.
    ''' </summary>
    Public Sub dgvfrmat()
        With frmMain.Uc_PurchaseHistory1
            For x = 0 To .dgv_Purchase_histry.RowCount - 1
                .dgv_Purchase_histry.Rows(x).Cells("Item_Name").ReadOnly = True
                .dgv_Purchase_histry.Rows(x).Cells("Quantity").ReadOnly = True
                .dgv_Purchase_histry.Rows(x).Cells("supplier_name").ReadOnly = True
                .dgv_Purchase_histry.Rows(x).Cells("Price").ReadOnly = True
                .dgv_Purchase_histry.Rows(x).Cells("Dat").ReadOnly = True
                .dgv_Purchase_histry.Rows(x).Cells("bill_id").ReadOnly = True
            Next
            ' The return grid keeps its other columns editable, for example price and total.
            For y = 0 To .Uc_PurchaseReturn1.dgv_Purchase_Return.RowCount - 1
                .Uc_PurchaseReturn1.dgv_Purchase_Return.Rows(y).Cells("Item_Name").ReadOnly = True
                .Uc_PurchaseReturn1.dgv_Purchase_Return.Rows(y).Cells("Quantity").ReadOnly = True
                .Uc_PurchaseReturn1.dgv_Purchase_Return.Rows(y).Cells("itemsize").ReadOnly = True
            Next
        End With
    End Sub
    ''' <summary>
    ''' Reprints the bill of the first selected history row whose print prompt is answered Yes. It
    ''' rebuilds the bill grid from that invoice's detail rows, sets the shared easysell_class bill
    ''' fields, writes the item lines to an XML file, and then opens chkl modally.
    ''' </summary>
    Public Sub pur_his_print()
        If frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.RowCount >= 1 Then
            For Each row As DataGridViewRow In frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.SelectedRows
                ' The invoice is taken from the bill_id cell of each selected row, so selecting
                ' several lines of one invoice gives the same invoice several times.
                Dim inv As String = frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows(row.Index).Cells("bill_id").Value
                ' The join yields one pair per detail line of the invoice. The loop below
                ' therefore asks the print question once per item line until one is answered Yes,
                ' and not at all if the invoice has no detail rows.
                Dim sale_itm = From sal_info As DataRow In frmMain.dtpurinfo.Rows Join sal_det As DataRow In frmMain.dtpurdet.Rows
                               On sal_info("invoice_no") Equals sal_det("invoice_no") Where sal_info("cmpny_name") = My.Settings.company_selected And sal_det("cmpny_name") = My.Settings.company_selected And sal_info("invoice_no") = inv
                               Select sal_info, sal_det
                ' Both counters live outside the prompt loop. They only grow inside the Yes
                ' branch, which exits the sub, so each printed bill starts from zero.
                Dim slno As Integer = 0
                Dim totgsts As Double
                For Each ro In sale_itm
                    If MessageBox.Show("Do you want to print?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' The sales-history bill grid is reused as the staging area for purchase
                        ' bills, so it is cleared before the invoice's lines go in.
                        frmMain.Uc_salesHistory1.dgvbill.Rows.Clear()
                        For Each rw_det As DataRow In frmMain.dtpurdet.Rows
                            If rw_det!cmpny_name = My.Settings.company_selected Then
                                If rw_det!invoice_no = inv Then
                                    slno = slno + 1
                                    ' Discount is a percentage of quantity times price. For
                                    ' example, qty 10 at price 50 with disc 5 gives 10*5*50/100 =
                                    ' 25.
                                    Dim dis_amnt As Double = CDbl(rw_det!qty_unit * rw_det!disc * rw_det!price) / 100
                                    ' GST is charged on the discounted amount. Continuing the
                                    ' example with gst 18, (500-25)*18/100 = 85.5.
                                    Dim gst_amnt As Double = CDbl((rw_det!qty_unit * rw_det!price) - dis_amnt) * rw_det!gst / 100
                                    ' The array order must match the column order of dgvbill.
                                    ' Serial number and GST amount are computed here, the rest are
                                    ' copied from the detail row, and the thirteenth column is
                                    ' left blank.
                                    Dim itm As String() = {slno, rw_det!item_code, rw_det!item_name, rw_det!itemsize, rw_det!qty_unit, rw_det!unit, rw_det!price, rw_det!disc, rw_det!gst, gst_amnt, rw_det!item_tot_amt, rw_det!hsn_code, "", dis_amnt}
                                    frmMain.Uc_salesHistory1.dgvbill.Rows.Add(itm)
                                    totgsts = totgsts + gst_amnt
                                End If
                            End If
                        Next
                        ' Header values come from the joined row that got the Yes answer. Every
                        ' pair carries the same header row, so any pair gives the same values.
                        easysell_class.paid = ro.sal_info!paid
                        easysell_class.credit = ro.sal_info!credit
                        easysell_class.disc = ro.sal_info!tot_disc_val
                        easysell_class.invc = ro.sal_info!invoice_no
                        ' For bill_from "Home" the summed GST is split evenly between pcgst and
                        ' psgst, for example 85.5 becomes "42.75" each. Otherwise the whole sum
                        ' goes to pigs, and the fields of the other branch are left at whatever
                        ' they held before.
                        If ro.sal_info!bill_from = "Home" Then
                            easysell_class.pcgst = Format(((totgsts) / 2), "0.00")
                            easysell_class.psgst = Format(((totgsts) / 2), "0.00")
                        Else
                            easysell_class.pigs = Format((totgsts), "0.00")
                        End If
                        easysell_class.pinv_dt = ro.sal_info!inv_date
                        easysell_class.place = "N.A."
                        easysell_class.pgst_no = ro.sal_info!gstin
                        easysell_class.ptl_gst = ro.sal_info!tot_gst_val
                        easysell_class.pc_nm = ro.sal_info!sup_name
                        easysell_class.pc_add = ro.sal_info!bill_addr
                        easysell_class.pc_st = "N.A."
                        easysell_class.pc_scd = "N.A."
                        easysell_class.gtl = Format(CDbl(ro.sal_info!grnd_tot), "0.00")
                        easysell_class.ttl = Format(CDbl(ro.sal_info!tot_amt), "0.00")
                        ' dtReport is emptied and refilled from dgvbill by column name, so it
                        ' holds only this invoice's lines, in grid order.
                        dtReport.Clear()
                        For i = 0 To frmMain.Uc_salesHistory1.dgvbill.RowCount - 1
                            Dim row1 As DataRow = dtReport.NewRow
                            row1("item_name") = frmMain.Uc_salesHistory1.dgvbill.Rows(i).Cells("itm_name").Value
                            row1("qty") = frmMain.Uc_salesHistory1.dgvbill.Rows(i).Cells("QTY").Value
                            row1("price") = frmMain.Uc_salesHistory1.dgvbill.Rows(i).Cells("itm_prc").Value
                            row1("gst") = frmMain.Uc_salesHistory1.dgvbill.Rows(i).Cells("itm_gst").Value
                            row1("disc") = frmMain.Uc_salesHistory1.dgvbill.Rows(i).Cells("DISC").Value
                            row1("tot_amt") = frmMain.Uc_salesHistory1.dgvbill.Rows(i).Cells("AMOUNT").Value
                            row1("hsn_code") = frmMain.Uc_salesHistory1.dgvbill.Rows(i).Cells("hsn").Value
                            row1("itemsize") = frmMain.Uc_salesHistory1.dgvbill.Rows(i).Cells("itm_size").Value
                            dtReport.Rows.Add(row1)
                        Next
                        ' The item lines are saved as pur_temp.xml in the db_path folder before
                        ' the modal dialog is shown, replacing any earlier file of that name.
                        dtReport.WriteXml(My.Settings.db_path & "/pur_temp.xml")
                        easysell_class.info = "Bill for Customer"
                        easysell_class.rep = True
                        chkl.ShowDialog()
                        ' Leaving here means that after one bill is printed, no further selected
                        ' rows and no further prompts are processed.
                        Exit Sub
                    End If
                Next
            Next
        Else
            ' With an empty grid nothing is printed and only this warning is shown.
            MessageBox.Show("No data has been found to print.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub
    ''' <summary>
    ''' Fills the history grid from the search boxes. Exactly one branch runs, picked by which boxes
    ''' hold text, in the order all three, supplier, item, then invoice.
    ''' </summary>
    Public Sub dgv_view()
        Dim itm_price As Double
        Dim itm_gst As Double
        ' When all three boxes are filled, only supplier and item are used in the query and the
        ' invoice text is ignored. When only some are filled, the first filled box in the order
        ' supplier, item, invoice decides; for example, supplier plus invoice searches by supplier
        ' alone.
        If (frmMain.Uc_PurchaseHistory1.txtb_suppliername.Text <> "" And frmMain.Uc_PurchaseHistory1.txtb_itemnm.Text <> "" And frmMain.Uc_PurchaseHistory1.txtinvoice.Text <> "") Then
            Try
                ' Exact equality on sup_name and item_name, so partial names find nothing.
                Dim result = From sales As DataRow In frmMain.dtpurinfo.Rows Join sales1 As DataRow In frmMain.dtpurdet.Rows
                             On sales("invoice_no") Equals sales1("invoice_no") Where sales("cmpny_name") = My.Settings.company_selected And sales1("cmpny_name") = My.Settings.company_selected And sales("sup_name") = frmMain.Uc_PurchaseHistory1.txtb_suppliername.Text And sales1("item_name") = frmMain.Uc_PurchaseHistory1.txtb_itemnm.Text
                             Select sales1, sales
                frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows.Clear()
                ' Count runs the join once, and the For Each below runs it again. The grid was
                ' already cleared, so a failed search leaves it empty.
                If result.Count > 0 Then
                    For Each data As Object In result
                        ' itm_price holds the discount amount, not a price; it is only used to
                        ' compute itm_gst, which is what the grid shows in its GST column.
                        itm_price = CDbl(data.sales1("qty_unit") * data.sales1("disc") * data.sales1("price")) / 100
                        itm_gst = CDbl((data.sales1("qty_unit") * data.sales1("price")) - itm_price) * data.sales1("gst") / 100
                        Dim inv_date As DateTime
                        inv_date = data.sales("inv_date")
                        ' Eleven values in grid column order. Dates are shown through
                        ' ToShortDateString, so their format follows the current culture.
                        Dim row As String() = New String() {data.sales("invoice_no"), inv_date.ToShortDateString, data.sales("sup_name"), data.sales1("item_name"), data.sales1("itemsize"), data.sales1("qty_unit"), data.sales1("price"), itm_gst, data.sales1("item_tot_amt"), data.sales1("unit"), data.sales1("qty_subunit")}
                        frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows.Add(row)
                    Next
                Else
                    MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Catch ex As Exception
            End Try
        ElseIf (frmMain.Uc_PurchaseHistory1.txtb_suppliername.Text <> "") Then
            ' Any exception in this branch is swallowed, and the grid keeps whatever rows were
            ' added before the failure.
            Try
                Dim result = From sales As DataRow In frmMain.dtpurinfo.Rows Join sales1 As DataRow In frmMain.dtpurdet.Rows
                             On sales("invoice_no") Equals sales1("invoice_no") Where sales("cmpny_name") = My.Settings.company_selected And sales1("cmpny_name") = My.Settings.company_selected And sales("sup_name") = frmMain.Uc_PurchaseHistory1.txtb_suppliername.Text
                             Select sales1, sales
                frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows.Clear()
                If result.Count > 0 Then
                    For Each data As Object In result
                        itm_price = CDbl(data.sales1("qty_unit") * data.sales1("disc") * data.sales1("price")) / 100
                        itm_gst = CDbl((data.sales1("qty_unit") * data.sales1("price")) - itm_price) * data.sales1("gst") / 100
                        Dim inv_date As DateTime
                        inv_date = data.sales("inv_date")
                        Dim row As String() = New String() {data.sales("invoice_no"), inv_date.ToShortDateString, data.sales("sup_name"), data.sales1("item_name"), data.sales1("itemsize"), data.sales1("qty_unit"), data.sales1("price"), itm_gst, data.sales1("item_tot_amt"), data.sales1("unit"), data.sales1("qty_subunit")}
                        frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows.Add(row)
                    Next
                Else
                    MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Catch ex As Exception
            End Try
        ElseIf (frmMain.Uc_PurchaseHistory1.txtb_itemnm.Text <> "") Then
            ' The join here selects sales before sales1, but the fields are read by name, so the
            ' row layout matches the other branches.
            Try
                Dim result = From sales As DataRow In frmMain.dtpurinfo.Rows Join sales1 As DataRow In frmMain.dtpurdet.Rows
                             On sales("invoice_no") Equals sales1("invoice_no") Where sales("cmpny_name") = My.Settings.company_selected And sales1("cmpny_name") = My.Settings.company_selected And sales1("item_name") = frmMain.Uc_PurchaseHistory1.txtb_itemnm.Text
                             Select sales, sales1
                frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows.Clear()
                If result.Count > 0 Then
                    For Each data As Object In result
                        itm_price = CDbl(data.sales1("qty_unit") * data.sales1("disc") * data.sales1("price")) / 100
                        itm_gst = CDbl((data.sales1("qty_unit") * data.sales1("price")) - itm_price) * data.sales1("gst") / 100
                        Dim inv_date As DateTime
                        inv_date = data.sales("inv_date")
                        Dim row As String() = New String() {data.sales("invoice_no"), inv_date.ToShortDateString, data.sales("sup_name"), data.sales1("item_name"), data.sales1("itemsize"), data.sales1("qty_unit"), data.sales1("price"), itm_gst, data.sales1("item_tot_amt"), data.sales1("unit"), data.sales1("qty_subunit")}
                        frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows.Add(row)
                    Next
                Else
                    MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Catch ex As Exception
            End Try
        ElseIf (frmMain.Uc_PurchaseHistory1.txtinvoice.Text <> "") Then
            ' Unlike the other branches this one has no Try, so exceptions here reach the caller.
            Dim result = From sales As DataRow In frmMain.dtpurinfo.Rows Join sales1 As DataRow In frmMain.dtpurdet.Rows
                         On sales("invoice_no") Equals sales1("invoice_no") Where sales("cmpny_name") = My.Settings.company_selected And sales1("cmpny_name") = My.Settings.company_selected And sales("invoice_no") = frmMain.Uc_PurchaseHistory1.txtinvoice.Text
                         Select sales, sales1
            frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows.Clear()
            If result.Count > 0 Then
                For Each data As Object In result
                    itm_price = CDbl(data.sales1("qty_unit") * data.sales1("disc") * data.sales1("price")) / 100
                    itm_gst = CDbl((data.sales1("qty_unit") * data.sales1("price")) - itm_price) * data.sales1("gst") / 100
                    Dim inv_date As DateTime
                    inv_date = data.sales("inv_date")
                    ' Only ten values are given here, so the qty_subunit column of rows found by
                    ' invoice stays empty. dgvselect_cell reads that empty cell into the return
                    ' panel.
                    Dim row As String() = New String() {data.sales("invoice_no"), inv_date.ToShortDateString, data.sales("sup_name"), data.sales1("item_name"), data.sales1("itemsize"), data.sales1("qty_unit"), data.sales1("price"), itm_gst, data.sales1("item_tot_amt"), data.sales1("unit")}
                    frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows.Add(row)

                Next
            Else
                MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            ' Reached only when all three boxes are empty; the grid is left unchanged.
            MessageBox.Show("Enter what you want to search.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
    ''' <summary>
    ''' Shows every item line of every invoice of the selected company. The grid is cleared before
    ''' the query, so on an exception it stays partly filled or empty.
    ''' </summary>
    Public Sub showall_histry()
        Try
            frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows.Clear()
            Dim data = From sales As DataRow In frmMain.dtpurinfo.Rows Join sales1 As DataRow In frmMain.dtpurdet.Rows
                       On sales("invoice_no") Equals sales1("invoice_no") Where sales("cmpny_name") = My.Settings.company_selected And sales1("cmpny_name") = My.Settings.company_selected And sales("invoice_no") = sales1("invoice_no")
                       Select sales1, sales
            ' The message has no caption or icon, unlike the other warnings in this module.
            If data.Count <> 0 Then
                For Each sales_data In data
                    Dim itm_price As Double = CDbl(sales_data.sales1("qty_unit") * sales_data.sales1("disc") * sales_data.sales1("price")) / 100
                    Dim itm_gst As Double = CDbl((sales_data.sales1("qty_unit") * sales_data.sales1("price")) - itm_price) * sales_data.sales1("gst") / 100
                    Dim inv_date As Date = sales_data.sales("inv_date")
                    Dim row As String() = New String() {sales_data.sales("invoice_no"), inv_date.ToShortDateString, sales_data.sales("sup_name"), sales_data.sales1("item_name"), sales_data.sales1("itemsize"), sales_data.sales1("qty_unit"), sales_data.sales1("price"), itm_gst, sales_data.sales1("item_tot_amt"), sales_data.sales1("unit"), sales_data.sales1("qty_subunit")}
                    frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows.Add(row)
                Next
            Else
                MessageBox.Show("No Result found")
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shows purchases whose invoice date is in the current month of the current year.
    ''' Exceptions are swallowed, and an empty result leaves the grid empty without a message.
    ''' </summary>
    Public Sub thsmnthpurchasehistry()
        Try
            frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows.Clear()
            ' The month and year of inv_date are compared with the current date, so only this
            ' month of this year matches.
            Dim data = From sales As DataRow In frmMain.dtpurinfo.Rows Join sales1 As DataRow In frmMain.dtpurdet.Rows
                       On sales("invoice_no") Equals sales1("invoice_no") Where sales("cmpny_name") = My.Settings.company_selected And sales1("cmpny_name") = My.Settings.company_selected AndAlso CDate(sales("inv_date")).Month = Date.Now.Month AndAlso CDate(sales("inv_date")).Year = Date.Now.Year
                       Select sales1, sales
            For Each sales_data In data
                Dim itm_price As Double = CDbl(sales_data.sales1("qty_unit") * sales_data.sales1("disc") * sales_data.sales1("price")) / 100
                Dim itm_gst As Double = CDbl((sales_data.sales1("qty_unit") * sales_data.sales1("price")) - itm_price) * sales_data.sales1("gst") / 100
                Dim inv_date As Date = sales_data.sales("inv_date")
                Dim row As String() = New String() {sales_data.sales("invoice_no"), inv_date.ToShortDateString, sales_data.sales("sup_name"), sales_data.sales1("item_name"), sales_data.sales1("itemsize"), sales_data.sales1("qty_unit"), sales_data.sales1("price"), itm_gst, sales_data.sales1("item_tot_amt"), sales_data.sales1("unit"), sales_data.sales1("qty_subunit")}
                frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows.Add(row)
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same as thsmnthpurchasehistry but for the previous month.
    ''' </summary>
    Public Sub lastmonth()
        Try

            frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows.Clear()
            ' The month and year of inv_date are compared with those of the previous month.
            Dim prevdt As Date = Now.AddMonths(-1)
            Dim data = From sales As DataRow In frmMain.dtpurinfo.Rows Join sales1 As DataRow In frmMain.dtpurdet.Rows
                       On sales("invoice_no") Equals sales1("invoice_no") Where sales("cmpny_name") = My.Settings.company_selected And sales1("cmpny_name") = My.Settings.company_selected AndAlso CDate(sales("inv_date")).Month = prevdt.Month AndAlso CDate(sales("inv_date")).Year = prevdt.Year
                       Select sales1, sales
            For Each sales_data In data
                Dim itm_price As Double = CDbl(sales_data.sales1("qty_unit") * sales_data.sales1("disc") * sales_data.sales1("price")) / 100
                Dim itm_gst As Double = CDbl((sales_data.sales1("qty_unit") * sales_data.sales1("price")) - itm_price) * sales_data.sales1("gst") / 100
                Dim inv_date As Date = sales_data.sales("inv_date")
                Dim row As String() = New String() {sales_data.sales("invoice_no"), inv_date.ToShortDateString, sales_data.sales("sup_name"), sales_data.sales1("item_name"), sales_data.sales1("itemsize"), sales_data.sales1("qty_unit"), sales_data.sales1("price"), itm_gst, sales_data.sales1("item_tot_amt"), sales_data.sales1("unit"), sales_data.sales1("qty_subunit")}
                frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows.Add(row)
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opens the return panel for the selected history line. It copies the line's values into the
    ''' return grid along with the current stock quantity, fills the bill labels from the current
    ''' row, and zeroes the return inputs.
    ''' </summary>
    Public Sub dgvselect_cell()
        frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.Visible = True
        For Each row As DataGridViewRow In frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.SelectedRows
            ' Cells are read by column name from the loop's selected row, and the values are kept
            ' as strings for the return grid.
            Dim itemname As String = frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows(row.Index).Cells("item_name").Value
            Dim quantity As String = frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows(row.Index).Cells("quantity").Value
            Dim Prc As String = frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows(row.Index).Cells("price").Value
            Dim gst As String = frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows(row.Index).Cells("gst").Value
            Dim total As String = frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows(row.Index).Cells("total").Value
            Dim itemsize As String = frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows(row.Index).Cells("itemsize").Value
            Dim unit As String = frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows(row.Index).Cells("unit").Value
            Dim qnty_subunit As String = frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows(row.Index).Cells("qty_subunit").Value
            ' The invoice in this filter comes from CurrentRow, not from the loop's row, so with
            ' several rows selected every lookup uses the current row's invoice.
            Dim pur_det As DataRow() = frmMain.dtpurdet.Select("invoice_no='" & frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows(frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.CurrentRow.Index).Cells("bill_id").Value & "' and item_name ='" & itemname & "' and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
            ' If no detail row matches, nothing is added for this selection.
            If pur_det.Count > 0 Then
                Dim item_code As String = pur_det(0)!item_code
                Dim stock_det As DataRow() = frmMain.dtstock.Select("item_name ='" & itemname & "' and item_code='" & item_code & "' and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                With frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1
                    ' The return grid is cleared on every pass, so it ends up holding only the
                    ' last selected row that matched, and updatPurchasehistry reads row 0.
                    .dgv_Purchase_Return.Rows.Clear()
                    If stock_det.Count > 0 Then
                        ' The fourth column shows stock qty_unit of the first matching stock row,
                        ' or "0" when the item has no stock row.
                        Dim st_qunty As String = stock_det(0)!qty_unit
                        Dim row1 As String() = New String() {itemname, itemsize, quantity, st_qunty, Prc, gst, total, unit, qnty_subunit}
                        .dgv_Purchase_Return.Rows.Add(row1)
                    Else
                        Dim row1 As String() = New String() {itemname, itemsize, quantity, "0", Prc, gst, total, unit, qnty_subunit}
                        .dgv_Purchase_Return.Rows.Add(row1)
                    End If
                End With
            End If
        Next
        With frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1
            ' Bill labels come from the current history row, which can differ from the rows
            ' handled in the loop.
            .lbl_unit.Text = frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows(frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.CurrentRow.Index).Cells("unit").Value
            .lbl_billid.Text = frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows(frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.CurrentRow.Index).Cells("bill_id").Value
            .lbl_BillDate.Text = frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows(frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.CurrentRow.Index).Cells("Dat").Value
            .lblcustomernme.Text = frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows(frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.CurrentRow.Index).Cells("supplier_name").Value
            ' Sold quantity and total come from the return grid's current row. updatPurchasehistry
            ' derives its unit price from these two labels.
            .lblSoldQuanty.Text = frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.Rows(frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.CurrentRow.Index).Cells("Quantity").Value
            .lblsoldTotalPrice.Text = frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.Rows(frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.CurrentRow.Index).Cells("total").Value
        End With
        ' Reset so each newly selected line starts with nothing returned.
        frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblAmntReturn.Text = "0.00"
        frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text = "0"
        frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblUpdatedTotalPrice.Text = "0.00"
    End Sub
    ''' <summary>
    ''' Applies a purchase return for the line shown in the return panel. It recomputes the line's
    ''' quantity and total, lowers stock by the returned amount, and redraws the return grid. All
    ''' changes are made to rows of frmMain's DataTables.
    ''' </summary>
    Public Sub updatPurchasehistry()
        ' Empty or "0" is refused, but other text such as "abc" passes here and is then handled by
        ' Val and implicit conversions further down.
        If (frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text = "" Or frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text = "0") Then
            MessageBox.Show("Please Enter How Much Quantity Will Be Returned", "Beltaren EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Focus()
        ElseIf (Val(frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text) > Val(frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblSoldQuanty.Text)) Then
            MessageBox.Show("Please Enter a valid quantity to be returned.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Dim with_out_tax_prc As Double = 0
            Dim total_prc_minus_retudprc As Double = 0
            Dim actual_sold_grand_tot As Double = 0
            Dim sold_quantity As Double = 0
            ' Unit price is the sold total divided by the sold quantity, both taken from the label
            ' text. For example, 1180 / 10 = 118.
            with_out_tax_prc = frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblsoldTotalPrice.Text / frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblSoldQuanty.Text
            ' Remaining quantity after the return; returning 3 of 10 leaves 7.
            sold_quantity = frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblSoldQuanty.Text - frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text
            ' The remaining line total is unit price times remaining quantity, so 118 * 7 = 826.
            total_prc_minus_retudprc = with_out_tax_prc * sold_quantity
            ' The amount returned is the old total minus the remaining total, so 1180 - 826 = 354,
            ' which goes to lblAmntReturn.
            actual_sold_grand_tot = frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblsoldTotalPrice.Text - total_prc_minus_retudprc
            frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblUpdatedTotalPrice.Text = total_prc_minus_retudprc
            frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblAmntReturn.Text = actual_sold_grand_tot
            ' The item name is read from the first cell of the return grid's first row, which
            ' dgvselect_cell filled.
            Dim sold_itmnm As String = frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.Rows(0).Cells(0).Value
            ' Detail rows of this invoice, item and company. Normally there is one, matched by
            ' position with the return grid rows below.
            Dim sold_itm_det As DataRow() = frmMain.dtpurdet.Select("invoice_no= '" & frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lbl_billid.Text & "' and item_name='" & sold_itmnm & "' and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
            Dim strg_code As IEnumerable(Of Object)
            If (sold_itm_det.Count > 0) Then
                ' Item codes of the same detail rows. Only strg_code(0) is used, to find the stock
                ' row.
                strg_code = From txt As DataRow In frmMain.dtpurdet.Rows Where txt("invoice_no") = frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lbl_billid.Text And txt("item_name") = sold_itmnm And txt("cmpny_name") = My.Settings.company_selected Select txt("item_code")
                ' st_unt reads the qty_subunit cell and sub_unt reads the unit cell. sub_unt is
                ' what gets matched against the unit table and redrawn in the grid.
                Dim st_unt As String = frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.Rows(0).Cells("qty_subunit").Value
                Dim sub_unt As String = frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.Rows(0).Cells("unit").Value
                Dim itmsize As String = frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.Rows(0).Cells("itemsize").Value
                Dim prc As String = frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.Rows(0).Cells("price").Value
                Dim gst As String = frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.Rows(0).Cells("gst").Value
                ' Walks the return grid rows and indexes sold_itm_det with the same g, so it
                ' relies on the grid and the detail rows lining up one to one.
                For g = 0 To frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.Rows.Count - 1
                    If (sold_itmnm = sold_itm_det(g)!item_name) Then
                        Dim prev_gst As Double = 0
                        prev_gst = (CDbl(sold_itm_det(g)!qty_unit) * CDbl(sold_itm_det(g)!price) * CDbl(sold_itm_det(g)!gst)) / 100
                        ' Overwrites the detail row's quantity and total with the remaining
                        ' values; the table row now reflects the quantity left after the return.
                        sold_itm_det(g)!qty_unit = sold_quantity
                        sold_itm_det(g)!item_tot_amt = total_prc_minus_retudprc
                        frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblSoldQuanty.Text = sold_quantity
                        frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblsoldTotalPrice.Text = total_prc_minus_retudprc
                        ' Unit rows whose subunit name equals the line's unit text, for the
                        ' selected company.
                        Dim u_facto = From txt As DataRow In frmMain.dtunit.Rows Where txt("subunit") = sub_unt And txt("cmpny_name") = My.Settings.company_selected
                        'Update Stock'
                        'Check if all the item is dead or active'
                        Dim rw_stock As DataRow()
                        ' Takes subunit_value from the last matching unit row, and stays 0 when
                        ' none matches.
                        Dim sb_unitvle As Integer = 0
                        For Each vl In u_facto
                            sb_unitvle = vl!subunit_value
                        Next
                        ' The easysell_class.dead_stock flag decides whether the stock row is
                        ' looked up among dead-stock rows ('yes') or active ones ('no').
                        If easysell_class.dead_stock = True Then
                            rw_stock = frmMain.dtstock.Select("item_name = '" & frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.Rows(g).Cells("ITEM_NAME").Value & "' AND item_code='" & strg_code(0) & "' AND cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "' AND deadstock = 'yes'")
                            If (rw_stock.Count > 0) Then
                                ' When the line was bought in the main unit, both counts drop. For
                                ' example, returning 3 with 12 subunits per unit gives qty_unit -3
                                ' and qty_subunit -36.
                                If (frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.Rows(0).Cells("unit").Value = rw_stock(0)!unit) Then
                                    rw_stock(0)!qty_unit = rw_stock(0)!qty_unit - Val(frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text)
                                    rw_stock(0)!qty_subunit = rw_stock(0)!qty_subunit - (Val(frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text) * Val(sb_unitvle))
                                ElseIf (frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.Rows(g).Cells("unit").Value = rw_stock(0)!subunit) Then
                                    ' When the line was bought in subunits and the return covers
                                    ' at least one whole unit, qty_unit drops by the fractional
                                    ' quotient. For example, 30 subunits at 12 per unit gives
                                    ' qty_unit -2.5 and qty_subunit -30.
                                    If (Val(frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text) >= Val(sb_unitvle)) Then
                                        rw_stock(0)!qty_unit = Val(rw_stock(0)!qty_unit) - Val(Val(frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text) / sb_unitvle)
                                        rw_stock(0)!qty_subunit = Val(rw_stock(0)!qty_subunit) - Val(frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text)
                                    Else
                                        ' Fewer subunits than one unit only lower qty_subunit; for
                                        ' example, returning 5 of 12 leaves qty_unit unchanged.
                                        rw_stock(0)!qty_subunit = Val(rw_stock(0)!qty_subunit) - Val(frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text)
                                    End If
                                End If
                            End If
                        Else
                            ' Same rules as the dead-stock branch but for active stock. The item
                            ' name here comes from row 0 rather than row g.
                            rw_stock = frmMain.dtstock.Select("item_name = '" & frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.Rows(0).Cells("ITEM_NAME").Value & "'  AND item_code='" & strg_code(0) & "' AND cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "' AND deadstock = 'no'")
                            If (rw_stock.Count > 0) Then
                                If (frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.Rows(0).Cells("unit").Value = rw_stock(0)!unit) Then
                                    rw_stock(0)!qty_unit = rw_stock(0)!qty_unit - Val(frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text)
                                    rw_stock(0)!qty_subunit = rw_stock(0)!qty_subunit - (Val(frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text) * Val(sb_unitvle))
                                ElseIf (frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.Rows(g).Cells("unit").Value = rw_stock(0)!subunit) Then
                                    If (Val(frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text) >= Val(sb_unitvle)) Then
                                        rw_stock(0)!qty_unit = Val(rw_stock(0)!qty_unit) - Val(Val(frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text) / sb_unitvle)
                                        rw_stock(0)!qty_subunit = Val(rw_stock(0)!qty_subunit) - Val(frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text)
                                    Else
                                        rw_stock(0)!qty_subunit = Val(rw_stock(0)!qty_subunit) - Val(frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text)
                                    End If
                                End If
                            End If
                        End If
                        ' Re-reads the stock row by name and code regardless of deadstock, to show
                        ' the updated quantity.
                        Dim itm As DataRow() = frmMain.dtstock.Select("item_name ='" & sold_itmnm & "'AND item_code='" & strg_code(0) & "'and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                        If (itm.Count > 0) Then
                            frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.Rows.Clear()
                            Dim quant As String = itm(0)!qty_unit
                            ' The redrawn row holds remaining quantity, current stock qty_unit and
                            ' remaining total. sub_unt goes in the eighth column and the
                            ' qty_subunit column stays empty.
                            Dim rw As String() = New String() {sold_itmnm, itmsize, sold_quantity, quant, prc, gst, total_prc_minus_retudprc, sub_unt}
                            frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.dgv_Purchase_Return.Rows.Add(rw)
                        End If
                        ' Shown once per matching grid row, after the table rows have been
                        ' changed; the message confirms nothing beyond those in-memory edits.
                        MessageBox.Show("Successfully Updated.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Next
            Else
                ' When no detail row matches, the return fields are zeroed and nothing in the
                ' tables is changed.
                frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblUpdatedTotalPrice.Text = "0.00"
                frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblSoldQuanty.Text = "0"
                frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblsoldTotalPrice.Text = "0.00"
                frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblAmntReturn.Text = "0.00"
                frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text = "0"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Hides the return panel and clears the history grid, so after going back the user has to
    ''' search again. The return fields are reset to their empty values.
    ''' </summary>
    Public Sub back()
        frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.Hide()
        frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows.Clear()
        frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblUpdatedTotalPrice.Text = "0.00"
        frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblSoldQuanty.Text = "0"
        frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblsoldTotalPrice.Text = "0.00"
        frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.lblAmntReturn.Text = "0.00"
        frmMain.Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty.Text = "0"
    End Sub
    ''' <summary>
    ''' Supplier suggestions are built from header rows of the selected company, one entry per
    ''' invoice, so a supplier with many invoices is listed many times.
    ''' </summary>
    Public Sub FillSearchResult_suphis()
        Dim Coll As New AutoCompleteStringCollection()
        Try
            For Each row As DataRow In frmMain.dtpurinfo.Rows
                If row.Item("cmpny_name") = My.Settings.company_selected Then
                    Coll.Add(row!sup_name)
                End If
            Next
            With frmMain.Uc_PurchaseHistory1
                .txtb_suppliername.AutoCompleteMode = AutoCompleteMode.Suggest
                .txtb_suppliername.AutoCompleteSource = AutoCompleteSource.CustomSource
                .txtb_suppliername.AutoCompleteCustomSource = Coll
            End With
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Item suggestions are built from detail rows of the selected company, one entry per purchased
    ''' line.
    ''' </summary>
    Public Sub FillSearchResult_Itemhis()
        Dim Coll As New AutoCompleteStringCollection()
        Try
            For Each row As DataRow In frmMain.dtpurdet.Rows
                If row.Item("cmpny_name") = My.Settings.company_selected Then
                    Coll.Add(row!Item_name)
                End If
            Next
            With frmMain.Uc_PurchaseHistory1
                .txtb_itemnm.AutoCompleteMode = AutoCompleteMode.Suggest
                .txtb_itemnm.AutoCompleteSource = AutoCompleteSource.CustomSource
                .txtb_itemnm.AutoCompleteCustomSource = Coll
            End With
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the selected history lines after a confirmation. For each line it marks matching
    ''' detail rows as deleted, and may mark the invoice's header rows deleted too, before removing
    ''' the line from the grid.
    ''' </summary>
    Public Sub datagrid_row_select()
        ' An empty grid has nothing to delete.
        If frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.RowCount < 1 Then
            MessageBox.Show("No data has been found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Try
            If MessageBox.Show("Are you sure want to delete?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' Rows are removed from SelectedRows while the loop walks it; any exception this
                ' raises is swallowed by the Catch below.
                For Each row As DataGridViewRow In frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.SelectedRows
                    Dim item_name As String
                    item_name = frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows(row.Index).Cells("item_name").Value
                    Dim invoice_no As String
                    invoice_no = frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows(row.Index).Cells(0).Value
                    Dim del_det As DataRow()
                    ' Fetches every detail row of the invoice. The array keeps rows marked
                    ' deleted, so its Count below is the number of lines before deletion.
                    del_det = frmMain.dtpurdet.Select("invoice_no ='" & invoice_no & "' and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                    For i = 0 To del_det.Count - 1
                        ' Only lines whose item_name equals the selected line's item are marked
                        ' deleted; the invoice's other lines stay.
                        If (del_det(i)!item_name = item_name) Then
                            del_det(i).Delete()
                        End If
                    Next
                    ' The header is only deleted when the invoice had a single detail line. With
                    ' two or more lines the header row is kept, even if every line has been
                    ' deleted one by one over several calls.
                    If (del_det.Count > 1) Then
                    Else
                        Dim del_main As DataRow()
                        del_main = frmMain.dtpurinfo.Select("invoice_no ='" & invoice_no & "' and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                        For j = 0 To del_main.Count - 1
                            del_main(j).Delete()
                        Next
                    End If
                    ' The grid row is removed only after the table rows have been marked deleted.
                    frmMain.Uc_PurchaseHistory1.dgv_Purchase_histry.Rows.Remove(row)
                Next
            Else
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub
End Module
