Module Module_salesAnalysis

    Dim tbdat As Date

    ''' <summary>
    ''' Rebuilds the forecast grid from the in-memory sale tables for the selected company. Any
    ''' exception inside is caught and the method returns with the grid as it stood at that point,
    ''' possibly part-filled.
    ''' </summary>
    Sub view()
        frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows.Clear()
        Try

            ''SALSE DETAILS
            Dim nrow As Integer = 0
            Dim nc As Integer = 0
            Dim tblendDate As Date = frmMain.Uc_salesAnalysisvb1.dtpEndDate.Text
            Dim tblStrDate As Date = frmMain.Uc_salesAnalysisvb1.dtpStrDate.Text
            ' Only the calendar day of each picker's date is kept, whatever the current culture's
            ' short date format.
            Dim endDate As DateTime = tblendDate.Date
            Dim strDate As DateTime = tblStrDate.Date
            Dim lb1 As New ListBox
            Dim tbdat As Date
            Dim rev_date As Date
            Dim rows() As DataRow
            ' The company name is joined straight into the DataTable.Select filter expression, so
            ' only invoice-header rows of the selected company are scanned.
            rows = frmMain.dtsaleinfo.Select("cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
            For Each n As DataRow In rows
                tbdat = n("inv_date")
                ' The invoice date's time of day is dropped too. The range test below is
                ' therefore by whole days and includes both
                ' ends: an invoice on the end date itself passes.
                rev_date = tbdat.Date

                Dim invoice_no As String = ""
                Dim qty As String = ""
                If rows.Count > 0 Then
                    If rev_date >= strDate And rev_date <= endDate Then
                        invoice_no = n("invoice_no").ToString
                        ' lb1 holds the in-range invoice numbers in table order. A number
                        ' appearing on two header rows is added twice.
                        lb1.Items.Add(invoice_no)

                    End If
                End If
            Next
            Dim rows2() As DataRow
            Dim itemname, grid_itemname As String
            For Each item As String In lb1.Items '' for number of invoices in datatable
                itemname = item
                rows2 = frmMain.dtsaledet.Select("invoice_no='" & itemname & "'")
            Next
            '' filling dgv_sales and dgv_sales_qty
            frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows.Clear()
            ' Each in-range invoice that has at least one detail row for the company triggers a
            ' full rebuild of the grid.
            For Each itms As String In lb1.Items
                itemname = itms
                Dim dtitms = From txt3 As DataRow In frmMain.dtsaledet.Rows
                             Where txt3("invoice_no") = itemname And txt3("cmpny_name") = My.MySettings.Default.company_selected Select txt3
                Dim qty As Double
                If dtitms.Count > 0 Then
                    ' Item names are taken from every detail row of the company, not only those of
                    ' the in-range invoices. Distinct keeps one grid row per name, numbered from
                    ' 1, and the grid is cleared first so rebuilds do not stack.
                    Dim exp_stock = From a As DataRow In frmMain.dtsaledet.Rows
                                    Where a("cmpny_name") = My.MySettings.Default.company_selected Select a("item_name")
                    Dim exp_stk_ds = exp_stock.Distinct
                    frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows.Clear()
                    Dim n As Integer = 0
                    If exp_stk_ds.Count > 0 Then
                        For Each itemname In exp_stk_ds
                            n = n + 1
                            Dim arr As String() = {CStr(n), itemname}
                            frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows.Add(arr)
                        Next
                        '' Stock NEED QTY FOR SALES AND Quantity in stock
                        '' there must be qty available in stock to sales
                    End If
                End If
                For rrr As Integer = 0 To frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.RowCount - 1
                    ' Sales_qty is summed over the company's detail rows for this item on the
                    ' in-range invoices. Val
                    ' reads the leading number of each qty, so "3" and "2" give 5. The cell is
                    ' written only if at least one row matches.
                    Dim rows3 = From r As DataRow In frmMain.dtsaledet.Rows
                               Where r("item_name") = frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows(rrr).Cells("item_name").Value And r("cmpny_name") = My.Settings.company_selected And lb1.Items.Contains(r("invoice_no").ToString)
                    Dim qty2 As Integer = 0
                    For Each row3 As DataRow In rows3
                        '' Sales qty NEED QTY FOR SALES AND Quantity in stock
                        If rows3.Count > 0 Then
                            qty2 = qty2 + Val(row3("qty"))
                        End If

                        frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows(rrr).Cells("Sales_qty").Value = qty2
                    Next

                    '' Quantity in stock
                    Dim rows4 = From txt1 As DataRow In frmMain.dtstock.Rows
                                Where txt1("item_name") = frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows(rrr).Cells("item_name").Value And txt1("cmpny_name") = My.Settings.company_selected
                    Dim stk_qty As Integer = 0
                    For Each row4 As DataRow In rows4
                        ' stk_qty totals the qty_unit of every matching stock row.
                        stk_qty = stk_qty + Val(row4("qty_unit"))

                        frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows(rrr).Cells("Stock").Value = stk_qty
                    Next
                    ' Require_Stock is the shortfall when sales exceed stock, e.g. sales 12 and
                    ' stock 5 give 7. Otherwise it is "0".
                    If Val(frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows(rrr).Cells("Sales_qty").Value) > Val(frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows(rrr).Cells("Stock").Value) Then
                        frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows(rrr).Cells("Require_Stock").Value = Val(frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows(rrr).Cells("Sales_qty").Value) - Val(frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows(rrr).Cells("Stock").Value)
                    Else
                        frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows(rrr).Cells("Require_Stock").Value = "0"
                    End If
                    ' Every row's Require_Stock cell gets this colour, whether or not there is a
                    ' shortfall.
                    frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows(rrr).Cells("Require_Stock").Style.BackColor = Color.FromArgb(255, 187, 153)
                Next
            Next

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Locks cells only in rows that already exist when called, so rows added afterwards are not
    ''' affected.
    ''' </summary>
    Sub dgvformat()
        For rrr As Integer = 0 To frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.RowCount - 1
            frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows(rrr).Cells("Sl_no").ReadOnly = True
            frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows(rrr).Cells("item_name").ReadOnly = True
            frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows(rrr).Cells("Sales_qty").ReadOnly = True
            frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows(rrr).Cells("Stock").ReadOnly = True
            frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Rows(rrr).Cells("Require_Stock").ReadOnly = True
        Next
    End Sub
    ''' <summary>
    ''' Column-level ReadOnly also covers rows added later by view. Fill mode stretches the columns
    ''' across the grid's width. CustomFormat shows only when a picker's Format is Custom.
    ''' </summary>
    Sub ucload()
        frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Columns("Sl_no").ReadOnly = True
        frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Columns("item_name").ReadOnly = True
        frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Columns("Sales_qty").ReadOnly = True
        frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Columns("Stock").ReadOnly = True
        frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Columns("Require_Stock").ReadOnly = True
        frmMain.Uc_salesAnalysisvb1.dgv_salesForecast.Show()
        frmMain.Uc_salesAnalysisvb1.dtpStrDate.CustomFormat = "dd-MM-yyyy"
        frmMain.Uc_salesAnalysisvb1.dtpEndDate.CustomFormat = "dd-MM-yyyy"
    End Sub
End Module
