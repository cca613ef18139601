Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Globalization


''' <summary>
''' Builds the shop's reports from in-memory tables on frmMain and shows each one in a modal report
''' dialog. Each report method reads its filters from a user control on frmMain: the date pickers'
''' text, a name, invoice, state or address. It keeps only rows whose cmpny_name equals
''' My.Settings.company_selected and whose invoice date falls inside the range, and copies them into
''' a module-level report_tableDataTable or a frmMain staging table. It then either binds that table
''' and ReportParameters to the dialog's viewer, or writes it as XML under db_path and shows a
''' dialog that takes the data from there. The module tables and the datapresent flag are shared
''' state, so each method clears its table and resets the flag before filling. The fill methods load
''' autocomplete lists or combo items from the same tables and must run before the user picks a
''' value that a report method then reads.
''' </summary>
Module report_module
    ''' <summary>
    ''' Set to the current time when a report starts; only its short date string reaches a report,
    ''' as the printed date parameter "dtep".
    ''' </summary>
    Dim todaydte As Date
    ''' <summary>
    ''' To-date text from the active screen's picker, kept between calls. tr_balance, marketwiseRep
    ''' and partyPaymentRep declare locals of the same name, which hide this field inside those
    ''' methods.
    ''' </summary>
    Dim todat As String
    ''' <summary>
    ''' From-date text, paired with todat. Like todat, it is expected in dd-MMM-yy form, because
    ''' every range check parses it with that exact pattern.
    ''' </summary>
    Dim frmdat As String
    ''' <summary>
    ''' These parameter fields are replaced with a new named ReportParameter before each use, so the
    ''' instances created here are never passed to a report.
    ''' </summary>
    Dim datp As New Microsoft.Reporting.WinForms.ReportParameter
    Dim dtdatp As New Microsoft.Reporting.WinForms.ReportParameter
    Dim dtep As New Microsoft.Reporting.WinForms.ReportParameter
    Dim debtp As New Microsoft.Reporting.WinForms.ReportParameter
    Dim crep As New Microsoft.Reporting.WinForms.ReportParameter
    Dim subcredebp As New Microsoft.Reporting.WinForms.ReportParameter
    ''' <summary>
    ''' Row buffer shared by ovrrep_load, custrep_load and partyPaymentRep. Each clears it first, so
    ''' rows from one report never carry into the next.
    ''' </summary>
    Dim ds As New dt_easysell.report_tableDataTable
    ''' <summary>
    ''' Party list shared by debit and credit, which both clear it before joining the master table
    ''' with sale or purchase headers.
    ''' </summary>
    Dim ds1 As New dt_easysell.report_tableDataTable
    ''' <summary>
    ''' Account lines for tr_balance, staged through a hidden grid before they land here.
    ''' </summary>
    Dim dtsuprep As New dt_easysell.report_tableDataTable
    ''' <summary>
    ''' Ledger rows for daybookrep_load and rep_gen_ledger; rep_cre_note also clears it.
    ''' </summary>
    Dim dtdaybook As New dt_easysell.report_tableDataTable
    ''' <summary>
    ''' Credit-note rows for rep_cre_note; datewise_sal_rpt also clears it.
    ''' </summary>
    Dim dtcrenote As New dt_easysell.report_tableDataTable
    ''' <summary>
    ''' Working table shared by the short and detailed sales reports, the purchase day book, the
    ''' date-wise collection report and the profit report. Each clears it at the start.
    ''' </summary>
    Dim dtsaletemp As New dt_easysell.report_tableDataTable
    ''' <summary>
    ''' True once at least one row has been added. Each report tests it after its scan to choose
    ''' between showing the dialog and a "No data found" warning. Because one flag serves every
    ''' method, each method sets it to False before its own scan.
    ''' </summary>
    Dim datapresent As Boolean = False
    ''' <summary>
    ''' Lists every sale of the selected company dated within the overall-report pickers, inclusive
    ''' at both ends. It copies paid and credit exactly as stored, binds ds to frm_overall_rep with
    ''' the printed date and range parameters, and shows the dialog modally.
    ''' </summary>
    Public Sub ovrrep_load()
        todaydte = Date.Now
        ' Emptied first because the same ds also feeds the customer-wise and party-payment
        ' reports.
        ds.Clear()
        todat = frmMain.Uc_overall_report1.dtpTo.Text
        frmdat = frmMain.Uc_overall_report1.dtpFrom.Text
        Try
            datapresent = False

            ' results is a deferred LINQ query. Every Count and ElementAtOrDefault(i) below runs
            ' the company filter over dtsaleinfo again, so the loop reads row i by enumerating up
            ' to it each time.
            Dim results = From txt In frmMain.dtsaleinfo.Rows.Cast(Of Object)()
                          Let txt1 As DataRow = DirectCast(txt, DataRow)
                          Where txt1("cmpny_name") = My.Settings.company_selected
                          Select txt1
            ' Reached only when the company has no sales at all. A company that has sales but none
            ' in the range is handled after the Try, through datapresent.
            If results.Count > 0 Then
                Dim date1 As Date
                For i As Integer = 0 To results.Count - 1
                    date1 = results.ElementAtOrDefault(i)("inv_date")
                    Dim dat1 As String = date1.ToShortDateString()
                    ' This round trip drops the time of day, so the comparison is by calendar day.
                    ' It works only when the current culture's short date pattern writes
                    ' dd-MMM-yy. Otherwise ParseExact throws, the empty Catch ends the scan, and
                    ' only rows added so far remain.
                    Dim idate As DateTime = DateTime.ParseExact(dat1, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)
                    ' Both bounds are parsed on every pass. Text that does not match dd-MMM-yy
                    ' throws on the first row, so no rows are added.
                    Dim todat_inv_dat As DateTime = (DateTime.ParseExact(todat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
                    Dim frmdat_inv_dat As DateTime = (DateTime.ParseExact(frmdat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
                    ' Inclusive on both sides: with the same date in both pickers, only that day's
                    ' sales pass.
                    If idate >= frmdat_inv_dat And idate <= todat_inv_dat Then
                        Dim rw As DataRow
                        rw = ds.NewRow()
                        rw("invoice_no") = results.ElementAtOrDefault(i)("invoice_no")
                        ' Stored as the short date string, so the report shows the day without a
                        ' time.
                        rw("inv_date") = date1.ToShortDateString()
                        rw("cust_name") = results.ElementAtOrDefault(i)("cust_name")
                        rw("bill_addr") = results.ElementAtOrDefault(i)("bill_addr")
                        ' The report's tot_amt column takes the sale's grand total.
                        rw("tot_amt") = results.ElementAtOrDefault(i)("grnd_tot")
                        rw("paymode") = results.ElementAtOrDefault(i)("paymode")
                        rw("paid") = results.ElementAtOrDefault(i)("paid")
                        rw("credit") = results.ElementAtOrDefault(i)("credit")

                        ds.Rows.Add(rw)
                        datapresent = True
                    End If
                Next
            Else
                MessageBox.Show("No data found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        Catch ex As Exception

        End Try

        ' False here covers three cases: no sales for the company, none in range, or an exception
        ' before the first row was added.
        If datapresent = False Then
            frm_overall_rep.Hide()
            MessageBox.Show("No data found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' A copy of the rows is written to db_path while the dialog is open and deleted once
            ' ShowDialog returns. The viewer itself reads ds through the binding source set on the
            ' next line.
            ds.WriteXml(My.Settings.db_path & "/overall_sale_rep.xml")
            frm_overall_rep.report_tableBindingSource.DataSource = (ds)

            ' The names dtep, datp and dtdatp must match the report definition. datp carries the
            ' to-date text and dtdatp the from-date text.
            dtep = New Microsoft.Reporting.WinForms.ReportParameter("dtep", todaydte.ToShortDateString())
            datp = New Microsoft.Reporting.WinForms.ReportParameter("datp", todat)
            dtdatp = New Microsoft.Reporting.WinForms.ReportParameter("dtdatp", frmdat)

            frm_overall_rep.ReportViewer1.LocalReport.SetParameters(dtep)
            frm_overall_rep.ReportViewer1.LocalReport.SetParameters(datp)
            frm_overall_rep.ReportViewer1.LocalReport.SetParameters(dtdatp)

            ' Refreshing before ShowDialog makes the viewer render with the new data source and
            ' parameters, not with the previous run's.
            frm_overall_rep.ReportViewer1.RefreshReport()
            frm_overall_rep.ShowDialog()
            ' Reached only after the modal dialog closes, so the file exists exactly while the
            ' report is on screen.
            My.Computer.FileSystem.DeleteFile(My.Settings.db_path & "/overall_sale_rep.xml")
        End If

    End Sub
    ''' <summary>
    ''' Customer-wise sales history for the name typed in txtcust, within the history pickers'
    ''' range. Cash sales show the grand total as paid and a blank credit; other pay modes keep the
    ''' stored paid and credit. An empty name box only raises a prompt.
    ''' </summary>
    Public Sub custrep_load()
        todaydte = Date.Now
        todat = frmMain.Uc_Report_History1.dtpTo.Text
        frmdat = frmMain.Uc_Report_History1.dtpFrom.Text
        ds.Clear()

        If frmMain.Uc_Report_History1.txtcust.Text <> "" Then
            Try
                datapresent = False
                ' The name must equal cust_name exactly, including case and spacing, because the
                ' comparison is a plain string equality on the row value.
                Dim results = From txt In frmMain.dtsaleinfo.Rows.Cast(Of Object)()
                      Let txt1 As DataRow = DirectCast(txt, DataRow)
                      Where txt1("cust_name") = frmMain.Uc_Report_History1.txtcust.Text And txt1("cmpny_name") = My.Settings.company_selected
                      Select txt1

                If results.Count > 0 Then
                    Dim date1 As Date
                    For i As Integer = 0 To results.Count - 1
                        date1 = results.ElementAtOrDefault(i)("inv_date")
                        Dim dat1 As String = date1.ToShortDateString()

                        Dim idate As DateTime = DateTime.ParseExact(dat1, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)
                        Dim todat_inv_dat As DateTime = (DateTime.ParseExact(todat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
                        Dim frmdat_inv_dat As DateTime = (DateTime.ParseExact(frmdat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))

                        If idate >= frmdat_inv_dat And idate <= todat_inv_dat Then
                            Dim rw As DataRow
                            rw = ds.NewRow()
                            rw("invoice_no") = results.ElementAtOrDefault(i)("invoice_no")
                            rw("inv_date") = date1.ToShortDateString()
                            rw("cust_name") = results.ElementAtOrDefault(i)("cust_name")
                            rw("bill_addr") = results.ElementAtOrDefault(i)("bill_addr")
                            rw("tot_amt") = results.ElementAtOrDefault(i)("grnd_tot")
                            rw("paymode") = results.ElementAtOrDefault(i)("paymode")
                            ' Example: a Cash sale with grnd_tot 1500 prints paid 1500 and an
                            ' empty credit. A non-cash sale stored with paid 500 and credit 1000
                            ' prints those two values unchanged.
                            If rw("paymode") = "Cash" Then
                                rw("paid") = results.ElementAtOrDefault(i)("grnd_tot")
                                rw("credit") = ""
                            Else
                                rw("paid") = results.ElementAtOrDefault(i)("paid")
                                rw("credit") = results.ElementAtOrDefault(i)("credit")
                            End If
                            ds.Rows.Add(rw)
                            datapresent = True
                        End If
                    Next
                    ' Written once after the loop whenever the customer has rows, whether or not
                    ' any of them fell in range. It is deleted only on the branch that shows the
                    ' dialog.
                    ds.WriteXml(My.Settings.db_path & "/cust_sale_rep.xml")

                Else
                    MessageBox.Show("No data found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                End If

            Catch ex As Exception

            End Try
            If datapresent = True Then
                ' The picker values are DateTime and are converted to strings in the current
                ' culture's general format, so this report's range parameters include a time part,
                ' unlike the dd-MMM-yy text used for filtering.
                todat = frmMain.Uc_Report_History1.dtpTo.Value
                frmdat = frmMain.Uc_Report_History1.dtpFrom.Value

                dtep = New Microsoft.Reporting.WinForms.ReportParameter("dtep", todaydte.ToShortDateString())
                datp = New Microsoft.Reporting.WinForms.ReportParameter("datp", todat)
                dtdatp = New Microsoft.Reporting.WinForms.ReportParameter("dtdatp", frmdat)

                frm_customerwise_rep.ReportViewer1.LocalReport.SetParameters(dtep)
                frm_customerwise_rep.ReportViewer1.LocalReport.SetParameters(datp)
                frm_customerwise_rep.ReportViewer1.LocalReport.SetParameters(dtdatp)

                frm_customerwise_rep.report_tableBindingSource.DataSource = (ds)
                frm_customerwise_rep.ReportViewer1.RefreshReport()
                frm_customerwise_rep.ShowDialog()
                ' Cleared after the dialog closes, so the next run needs a freshly entered
                ' customer.
                frmMain.Uc_Report_History1.txtcust.Text = ""
                My.Computer.FileSystem.DeleteFile(My.Settings.db_path & "/cust_sale_rep.xml")
            Else
                MessageBox.Show("No data found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End If
        Else
            MessageBox.Show("Enter Customer name.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)


        End If

    End Sub
    ''' <summary>
    ''' Cash day book taken from the customer ledger dtcustled. It covers the From picker's date up
    ''' to today and passes total credit, total debit and their difference to frm_daybook.
    ''' </summary>
    Public Sub daybookrep_load()

        todaydte = Now
        ' The upper bound is always today; this screen has only a From picker.
        todat = todaydte.ToShortDateString
        dtdaybook.Clear()

        Dim Date1 As Date
        Dim d1 As String
        Dim credamt As Double = 0
        Dim debamt As Double = 0
        Dim cashbal As Double = 0
        frmdat = frmMain.Uc_daybook1.dtpFrom.Text

        Try
            Dim results = From txt In frmMain.dtcustled.Rows.Cast(Of Object)()
                          Let txt1 As DataRow = DirectCast(txt, DataRow)
                          Where txt1("cmpny_name") = My.Settings.company_selected
                          Select txt1

            If results.Count > 0 Then
                ' datapresent is set to False only inside this branch, where the company has
                ' ledger rows.
                datapresent = False
                For i As Integer = 0 To results.Count - 1
                    Date1 = results.ElementAtOrDefault(i)("inv_date")
                    d1 = Date1.ToShortDateString()

                    Dim idate As DateTime = DateTime.ParseExact(d1, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)
                    Dim todat_inv_dat As DateTime = (DateTime.ParseExact(todat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
                    Dim frmdat_inv_dat As DateTime = (DateTime.ParseExact(frmdat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))

                    If idate >= frmdat_inv_dat And idate <= todat_inv_dat Then
                        Dim rw As DataRow
                        rw = dtdaybook.NewRow()
                        rw("invoice_no") = results.ElementAtOrDefault(i)("invoice_no")
                        rw("inv_date") = idate.ToShortDateString
                        rw("cust_name") = "-"
                        rw("description") = results.ElementAtOrDefault(i)("description")
                        rw("particular") = results.ElementAtOrDefault(i)("particular")
                        rw("credit") = results.ElementAtOrDefault(i)("credit")
                        rw("debit") = results.ElementAtOrDefault(i)("debit")
                        ' CDbl of an empty or non-numeric cell throws. The Catch swallows it and
                        ' the scan stops with the rows and totals gathered so far.
                        credamt += CDbl(results.ElementAtOrDefault(i)("credit"))
                        debamt += CDbl(results.ElementAtOrDefault(i)("debit"))
                        dtdaybook.Rows.Add(rw)
                        datapresent = True
                        ' Rewritten after every added row, so the file always holds the whole
                        ' table built up to that point.
                        dtdaybook.WriteXml(My.Settings.db_path & "/Customer_temp_Ledger.xml")
                    End If
                Next
            End If
        Catch ex As Exception

        End Try
        If datapresent = True Then
            ' Balance is debit minus credit. Example: debits 500 and 200 with one credit of 300
            ' give cashbal 400.
            cashbal = debamt - credamt

            dtep = New Microsoft.Reporting.WinForms.ReportParameter("dtep", todaydte.ToShortDateString())
            dtdatp = New Microsoft.Reporting.WinForms.ReportParameter("dtdatp", frmdat)
            crep = New Microsoft.Reporting.WinForms.ReportParameter("crep", credamt.ToString)
            debtp = New Microsoft.Reporting.WinForms.ReportParameter("debtp", debamt.ToString)
            subcredebp = New Microsoft.Reporting.WinForms.ReportParameter("subcredebp", cashbal.ToString)

            ' Each parameter is set by its own name, so the order of these calls does not affect
            ' the result.
            frm_daybook.ReportViewer1.LocalReport.SetParameters(subcredebp)
            frm_daybook.ReportViewer1.LocalReport.SetParameters(dtep)
            frm_daybook.ReportViewer1.LocalReport.SetParameters(dtdatp)
            frm_daybook.ReportViewer1.LocalReport.SetParameters(crep)
            frm_daybook.ReportViewer1.LocalReport.SetParameters(debtp)
            frm_daybook.report_tableBindingSource.DataSource = (dtdaybook)
            frm_daybook.ReportViewer1.RefreshReport()
            frm_daybook.ShowDialog()
            My.Computer.FileSystem.DeleteFile(My.Settings.db_path & "/Customer_temp_Ledger.xml")
        Else
            MessageBox.Show("No data found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub
    ''' <summary>
    ''' Loads every customer name on the company's sales into txtcust's autocomplete list. There is
    ''' no Distinct here, so a customer with several sales is added once per sale.
    ''' </summary>
    Sub FillSearchResult_Cust()
        Dim coll As New AutoCompleteStringCollection()
        Try
            For Each dr As DataRow In frmMain.dtsaleinfo.Rows
                If dr("cmpny_name") = My.Settings.company_selected Then
                    ' Any exception, such as a null name cell, is swallowed by the empty Catch
                    ' before the text box settings below are applied, so the box keeps its earlier
                    ' list.
                    coll.Add(dr("cust_name"))
                End If
            Next
            frmMain.Uc_Report_History1.txtcust.AutoCompleteMode = Windows.Forms.AutoCompleteMode.Suggest
            frmMain.Uc_Report_History1.txtcust.AutoCompleteSource = Windows.Forms.AutoCompleteSource.CustomSource
            frmMain.Uc_Report_History1.txtcust.AutoCompleteCustomSource = coll
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' General ledger over dtcustled rows in the gen-ledger pickers' range. Rows go to dtdaybook
    ''' and Customer_temp_Ledger.xml, and credit and debit totals go to easysell_class.cre, debt and
    ''' subcredeb. Nothing is bound to General_Ledger in this method before it is shown.
    ''' </summary>
    Sub rep_gen_ledger()
        Dim amt As Double = 0
        todaydte = DateTime.Now
        dtdaybook.Clear()
        easysell_class.cre = 0
        easysell_class.debt = 0

        Dim day_book As DateTime
        todat = frmMain.Uc_gen_ledger1.dtpTo.Text
        frmdat = frmMain.Uc_gen_ledger1.dtpFrom.Text


        ' Deferred query, enumerated again by each Count and ElementAtOrDefault call below.
        Dim results = From txt In frmMain.dtcustled.Rows.Cast(Of Object)()
                      Let txt1 As DataRow = DirectCast(txt, DataRow)
                      Where txt1("cmpny_name") = My.Settings.company_selected
                      Select txt1
        If results.Count = 0 Then
            MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Try
                datapresent = False
                For i As Integer = 0 To results.Count - 1

                    ' The date filter below uses the same culture-dependent dd-MMM-yy round trip
                    ' as the other reports, and dat is stored as the row's date text.
                    day_book = results.ElementAtOrDefault(i)("inv_date")
                    Dim dat As String = day_book.ToShortDateString()
                    Dim idate As DateTime = DateTime.ParseExact(dat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)
                    Dim todat_inv_dat As DateTime = (DateTime.ParseExact(todat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
                    Dim frmdat_inv_dat As DateTime = (DateTime.ParseExact(frmdat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))

                    If idate >= frmdat_inv_dat And idate <= todat_inv_dat Then

                        Dim rw As DataRow
                        rw = dtdaybook.NewRow()
                        rw("invoice_no") = results.ElementAtOrDefault(i)("invoice_no")
                        rw("inv_date") = dat
                        rw("cust_name") = "-"
                        rw("description") = results.ElementAtOrDefault(i)("description")
                        rw("particular") = results.ElementAtOrDefault(i)("particular")
                        rw("credit") = results.ElementAtOrDefault(i)("credit")
                        rw("debit") = results.ElementAtOrDefault(i)("debit")

                        ' easysell_class.cre and debt, set to zero above, total this run only. The
                        ' credit cell is added through late-bound conversion, with no empty check.
                        easysell_class.cre += results.ElementAtOrDefault(i)("credit")

                        ' Debit cells holding an empty string are skipped, so a credit-only ledger
                        ' line does not break the sum.
                        If results.ElementAtOrDefault(i)("debit") = "" Then
                        Else
                            easysell_class.debt += results.ElementAtOrDefault(i)("debit")
                        End If
                        dtdaybook.Rows.Add(rw)
                        datapresent = True
                    End If
                Next
                ' Written once after the scan. If an exception aborts the loop, this line is
                ' skipped along with it.
                dtdaybook.WriteXml(My.Settings.db_path & "/Customer_temp_Ledger.xml")
            Catch ex As Exception
            End Try

        End If
        If datapresent = False Then
            MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Balance is debit minus credit: debt 900 and cre 400 give subcredeb 500.
        easysell_class.subcredeb = easysell_class.debt - easysell_class.cre
        General_Ledger.ShowDialog()

    End Sub
    ''' <summary>
    ''' Debtor list for the chosen state. It pairs each customer of that state in dtcust with each
    ''' of the company's sales that carries the same cust_name, one output row per sale, and totals
    ''' the grand totals in easysell_class.amtdeb.
    ''' </summary>
    Sub debit()

        ds1.Clear()
        If frmMain.Uc_creditordebrep1.cmbstate.SelectedIndex = -1 Then
            MessageBox.Show("Select State.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        Else
            ' The total is reset before the join, so it reflects only this run.
            easysell_class.amtdeb = 0
            Dim results1 = From txt In frmMain.dtcust.Rows.Cast(Of Object)()
                          Let txt1 As DataRow = DirectCast(txt, DataRow)
                          Where txt1("state") = frmMain.Uc_creditordebrep1.cmbstate.SelectedItem And txt1("cmpny_name") = My.Settings.company_selected
                          Select txt1

            Dim results2 = From txt In frmMain.dtsaleinfo.Rows.Cast(Of Object)()
                   Let txt3 As DataRow = DirectCast(txt, DataRow)
                   Where txt3("cmpny_name") = My.Settings.company_selected
                   Select txt3

            ' Both the customer filter and the sales filter must return rows; otherwise the
            ' warning is shown and no file is written.
            If results1.Count <> 0 And results2.Count <> 0 Then
                Try
                    For Each row1 As DataRow In results1
                        ' Every customer is checked against every sale. If the same name appears
                        ' twice in dtcust for the state, each of that customer's sales is listed
                        ' twice.
                        For Each row2 As DataRow In results2

                            If row1("cust_name") = row2("cust_name") Then

                                Dim rw As DataRow
                                rw = ds1.NewRow()

                                rw("cust_name") = row1("cust_name")
                                ' The city column is filled with the customer's state, and contact
                                ' with the mob cell.
                                rw("city") = row1("state")
                                rw("contact") = row1("mob")
                                rw("tot_amt") = row2("grnd_tot")

                                ds1.Rows.Add(rw)
                                ' Example: two matching sales of 1200 and 800 leave amtdeb at
                                ' 2000.
                                easysell_class.amtdeb += CDbl(row2("grnd_tot"))
                            End If
                        Next
                    Next
                    ' ds1 is not bound here. The rows go to Deb_Creditor.xml before frm_debitor
                    ' opens, and any exception in the join skips both the file and the dialog.
                    ds1.WriteXml(My.Settings.db_path & "/Deb_Creditor.xml")

                    frm_debitor.ShowDialog()
                Catch ex As Exception

                End Try
            Else
                MessageBox.Show("No data found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Creditor list, built the same way as debit but from suppliers in dtsup and purchases in
    ''' dtpurinfo, joined on sup_name. It writes the same Deb_Creditor.xml and opens frm_creditor.
    ''' </summary>
    Sub credit()

        If frmMain.Uc_creditordebrep1.cmbstate.SelectedIndex = -1 Then
            MessageBox.Show("Select State.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' The purchase total goes into the same amtdeb field that debit uses, reset here
            ' first.
            easysell_class.amtdeb = 0
            ds1.Clear()
            Dim results1 = From txt In frmMain.dtsup.Rows.Cast(Of Object)()
                          Let txt1 As DataRow = DirectCast(txt, DataRow)
                          Where txt1("state") = frmMain.Uc_creditordebrep1.cmbstate.SelectedItem And txt1("cmpny_name") = My.Settings.company_selected
                          Select txt1

            Dim results2 = From txt In frmMain.dtpurinfo.Rows.Cast(Of Object)()
                   Let txt3 As DataRow = DirectCast(txt, DataRow)
                   Where txt3("cmpny_name") = My.Settings.company_selected
                   Select txt3

            If results1.Count <> 0 And results2.Count <> 0 Then
                Try
                    For Each row1 As DataRow In results1
                        For Each row2 As DataRow In results2

                            ' Names must match exactly; supplier rows of the state with no
                            ' purchases produce nothing.
                            If row1("sup_name") = row2("sup_name") Then

                                Dim rw As DataRow
                                rw = ds1.NewRow()

                                rw("sup_name") = row1("sup_name")
                                rw("city") = row1("state")
                                rw("contact") = row1("mob")
                                rw("tot_amt") = row2("grnd_tot")

                                ds1.Rows.Add(rw)
                                ' Example: purchases of 450 and 550 from matching suppliers give
                                ' amtdeb 1000.
                                easysell_class.amtdeb += CDbl(row2("grnd_tot"))
                            End If
                        Next
                    Next
                    ds1.WriteXml(My.Settings.db_path & "/Deb_Creditor.xml")

                    frm_creditor.ShowDialog()
                Catch ex As Exception

                End Try
            Else
                MessageBox.Show("No data found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        End If

    End Sub
    ''' <summary>
    ''' Fills the supplier-ledger name box with each distinct supplier name found on the company's
    ''' purchases.
    ''' </summary>
    Sub fillSupplierName()
        Try
            Dim coll As New AutoCompleteStringCollection()
            Dim filteredNames = From txt In frmMain.dtpurinfo.Rows.Cast(Of Object)()
                              Let txt1 As DataRow = DirectCast(txt, DataRow)
                              Where txt1("cmpny_name") = My.Settings.company_selected
                              Select txt1("sup_name")

            ' Distinct on Object uses each value's own Equals, so strings are compared by content
            ' and a supplier with many purchases is added once.
            Dim namesList As IEnumerable(Of Object) = filteredNames.Distinct()

            For Each name As Object In namesList
                coll.Add(name)
            Next
            frmMain.Uc_supplier_ledger1.txtb_name.AutoCompleteMode = Windows.Forms.AutoCompleteMode.Suggest
            frmMain.Uc_supplier_ledger1.txtb_name.AutoCompleteSource = Windows.Forms.AutoCompleteSource.CustomSource
            frmMain.Uc_supplier_ledger1.txtb_name.AutoCompleteCustomSource = coll

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Supplier ledger for the name in txtb_name. Rows come from dtsupled into
    ''' frmMain.dtsupled_temp, are saved as Supplier_temp_Ledger.xml, and frm_supplier_rep is shown.
    ''' Different picker texts select an inclusive range through DataTable.Select; equal texts
    ''' select that single day through a LINQ scan.
    ''' </summary>
    Sub show_Supplier()
        Dim sup_Rows() As DataRow
        Dim main_sup_Info_Row As DataRow

        If frmMain.Uc_supplier_ledger1.txtb_name.Text = "" Then
            MessageBox.Show("Enter Supplier.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else

            Try
                datapresent = False
                Dim day_book As DateTime

                Dim da1 As String = frmMain.Uc_supplier_ledger1.dtpTo.Text
                Dim da As String = frmMain.Uc_supplier_ledger1.dtpFrom.Text
                ' Parsed once before the scan. Text not in dd-MMM-yy form throws into the empty
                ' Catch, and no message is shown.
                Dim inv_dat As DateTime = (DateTime.ParseExact(da, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
                Dim to_dat As DateTime = (DateTime.ParseExact(da1, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))

                ' The shared staging table is emptied so the report shows only this supplier and
                ' range.
                frmMain.dtsupled_temp.Clear()
                ' The branch is chosen by comparing the picker texts, not the parsed dates.
                If da <> da1 Then

                    ' Single quotes in the name and company are doubled so they stay inside the
                    ' filter's string literals. For example, A'B becomes 'A''B'.
                    sup_Rows = frmMain.dtsupled.Select("sup_name= '" & Replace(frmMain.Uc_supplier_ledger1.txtb_name.Text, "'", "''") & "'AND cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                    If sup_Rows.Count > 0 Then
                        For Each main_sup_Info_Row In sup_Rows
                            day_book = main_sup_Info_Row("inv_date")
                            Dim datt_book As String = day_book.ToShortDateString()
                            Dim idate As DateTime = DateTime.ParseExact(datt_book, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)
                            ' Inclusive range on the calendar day produced by the round trip
                            ' above.
                            If idate >= inv_dat And idate <= to_dat Then
                                Dim rw As DataRow
                                rw = frmMain.dtsupled_temp.NewRow()
                                rw("invoice_no") = main_sup_Info_Row("invoice_no")
                                rw("description") = main_sup_Info_Row("description")
                                rw("credit") = main_sup_Info_Row("credit")
                                rw("debit") = main_sup_Info_Row("debit")
                                rw("inv_date") = idate.ToShortDateString
                                rw("particular") = main_sup_Info_Row("particular")
                                rw("sup_name") = main_sup_Info_Row("sup_name")
                                frmMain.dtsupled_temp.Rows.Add(rw)
                                datapresent = True
                            End If
                        Next
                    End If
                ElseIf da = da1 Then

                    ' A plain equality in LINQ, so the name needs no quote escaping on this path.
                    Dim results = From txt In frmMain.dtsupled.Rows.Cast(Of Object)()
                       Let txt1 As DataRow = DirectCast(txt, DataRow)
                      Where txt1("sup_name") = frmMain.Uc_supplier_ledger1.txtb_name.Text And txt1("cmpny_name") = My.Settings.company_selected
                       Select txt1

                    If results.Count > 0 Then
                        Dim date1 As Date

                        For i As Integer = 0 To results.Count - 1
                            date1 = results.ElementAtOrDefault(i)("inv_date")
                            Dim dtt As String = date1.ToShortDateString()
                            Dim idate As DateTime = DateTime.ParseExact(dtt, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)

                            ' Only rows on the single chosen day are kept.
                            If idate = inv_dat Then

                                Dim rw As DataRow
                                rw = frmMain.dtsupled_temp.NewRow()
                                rw("invoice_no") = results.ElementAtOrDefault(i)("invoice_no")
                                rw("description") = results.ElementAtOrDefault(i)("description")
                                rw("credit") = results.ElementAtOrDefault(i)("credit")
                                rw("debit") = results.ElementAtOrDefault(i)("debit")
                                rw("inv_date") = idate.ToShortDateString
                                rw("particular") = results.ElementAtOrDefault(i)("particular")
                                rw("sup_name") = results.ElementAtOrDefault(i)("sup_name")
                                frmMain.dtsupled_temp.Rows.Add(rw)
                                datapresent = True
                            End If
                        Next
                    End If
                End If

                If datapresent <> True Then
                    MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    ' The file is written before the dialog opens and is not deleted in this
                    ' method.
                    frmMain.dtsupled_temp.WriteXml(My.Settings.db_path & "/Supplier_temp_Ledger.xml")
                    frm_supplier_rep.ShowDialog()
                End If

            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Same distinct supplier-name list as fillSupplierName, but attached to the stock-by-supplier
    ''' name box.
    ''' </summary>
    Sub fill_Supplier()
        Try
            Dim coll As New AutoCompleteStringCollection()
            Dim filteredNames = From txt In frmMain.dtpurinfo.Rows.Cast(Of Object)()
                              Let txt1 As DataRow = DirectCast(txt, DataRow)
                              Where txt1("cmpny_name") = My.Settings.company_selected
                              Select txt1("sup_name")

            Dim namesList As IEnumerable(Of Object) = filteredNames.Distinct()
            For Each name As Object In namesList
                coll.Add(name)
            Next
            frmMain.Uc_stock_rep_supplier1.txtb_supname.AutoCompleteMode = Windows.Forms.AutoCompleteMode.Suggest
            frmMain.Uc_stock_rep_supplier1.txtb_supname.AutoCompleteSource = Windows.Forms.AutoCompleteSource.CustomSource
            frmMain.Uc_stock_rep_supplier1.txtb_supname.AutoCompleteCustomSource = coll

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills the customer-ledger name box with distinct customer names from the company's sales.
    ''' There is no Try here, so any exception reaches the caller.
    ''' </summary>
    Sub fillCustNameInLedger()
        Dim coll As New AutoCompleteStringCollection()
        Dim filteredNames = From txt In frmMain.dtsaleinfo.Rows.Cast(Of Object)()
                            Let txt1 As DataRow = DirectCast(txt, DataRow)
                            Where txt1("cmpny_name") = My.Settings.company_selected
                            Select txt1("cust_name")

        Dim namesList As IEnumerable(Of Object) = filteredNames.Distinct()

        For Each name As Object In namesList
            coll.Add(name)
        Next
        frmMain.Uc_customer_ledger1.txtb_name.AutoCompleteMode = Windows.Forms.AutoCompleteMode.Suggest
        frmMain.Uc_customer_ledger1.txtb_name.AutoCompleteSource = Windows.Forms.AutoCompleteSource.CustomSource
        frmMain.Uc_customer_ledger1.txtb_name.AutoCompleteCustomSource = coll

    End Sub
    ''' <summary>
    ''' Customer ledger mirroring show_Supplier: dtcustled rows for the typed name go into
    ''' frmMain.dtcusled_temp and Customer_temp_Ledger.xml, then frm_customer_rpt is shown. This
    ''' method has no Try, so a bad date text or an unconvertible inv_date throws to the caller.
    ''' </summary>
    Sub show_Customer()

        Dim main_cust_Info_Row As DataRow
        Dim rows() As DataRow

        If frmMain.Uc_customer_ledger1.txtb_name.Text = "" Then
            MessageBox.Show("Enter Customer.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        Else
            frmMain.dtcusled_temp.Clear()

            Dim day_book As DateTime
            Dim da1 As String = frmMain.Uc_customer_ledger1.dtpTo.Text
            Dim da As String = frmMain.Uc_customer_ledger1.dtpFrom.Text
            ' With no Try around it, text not in dd-MMM-yy form raises FormatException to the
            ' caller.
            Dim inv_dat As DateTime = (DateTime.ParseExact(da, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
            Dim to_dat As DateTime = (DateTime.ParseExact(da1, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))

            datapresent = False

            If da <> da1 Then
                datapresent = False

                ' Quotes are doubled as in show_Supplier, so names containing an apostrophe still
                ' filter correctly.
                rows = frmMain.dtcustled.Select("cust_name= '" & Replace(frmMain.Uc_customer_ledger1.txtb_name.Text, "'", "''") & "'AND  cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                If rows.Count > 0 Then
                    For Each main_cust_Info_Row In rows
                        day_book = main_cust_Info_Row("inv_date")
                        Dim dat_book As String = CType(day_book.ToShortDateString, String)
                        Dim idate As DateTime = DateTime.ParseExact(dat_book, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)
                        ' Inclusive bounds; a row dated exactly on the To date is kept.
                        If idate >= inv_dat And idate <= to_dat Then

                            Dim rw As DataRow
                            rw = frmMain.dtcusled_temp.NewRow()
                            rw("invoice_no") = main_cust_Info_Row("invoice_no")
                            rw("description") = main_cust_Info_Row("description")
                            rw("credit") = main_cust_Info_Row("credit")
                            rw("debit") = main_cust_Info_Row("debit")
                            rw("inv_date") = idate.ToShortDateString
                            rw("particular") = main_cust_Info_Row("particular")
                            rw("cust_name") = main_cust_Info_Row("cust_name")
                            frmMain.dtcusled_temp.Rows.Add(rw)
                            datapresent = True

                        End If
                    Next
                End If

            ElseIf da = da1 Then
                datapresent = False
                Dim results = From txt In frmMain.dtcustled.Rows.Cast(Of Object)()
                  Let txt1 As DataRow = DirectCast(txt, DataRow)
                  Where txt1("cust_name") = frmMain.Uc_customer_ledger1.txtb_name.Text And txt1("cmpny_name") = My.Settings.company_selected
                  Select txt1
                If results.Count > 0 Then
                    Dim date1 As Date
                    For i As Integer = 0 To results.Count - 1
                        date1 = results.ElementAtOrDefault(i)("inv_date")
                        Dim dat As String = date1.ToShortDateString()
                        Dim idate As DateTime = DateTime.ParseExact(dat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)

                        ' Equal picker texts mean a single-day report: only rows on that day are
                        ' kept.
                        If idate = inv_dat Then

                            Dim rw As DataRow
                            rw = frmMain.dtcusled_temp.NewRow()
                            rw("invoice_no") = results.ElementAtOrDefault(i)("invoice_no")
                            rw("description") = results.ElementAtOrDefault(i)("description")
                            rw("credit") = results.ElementAtOrDefault(i)("credit")
                            rw("debit") = results.ElementAtOrDefault(i)("debit")
                            rw("inv_date") = idate.ToShortDateString
                            rw("particular") = results.ElementAtOrDefault(i)("particular")
                            rw("cust_name") = results.ElementAtOrDefault(i)("cust_name")
                            frmMain.dtcusled_temp.Rows.Add(rw)
                            datapresent = True
                        End If
                    Next
                End If

            End If
            If datapresent <> True Then
                MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                ' Written just before the dialog and left in place afterwards.
                frmMain.dtcusled_temp.WriteXml(My.Settings.db_path & "/Customer_temp_Ledger.xml")
                frm_customer_rpt.ShowDialog()
            End If
        End If


    End Sub
    ''' <summary>
    ''' Credit-note report: sales in the credit-note pickers' range whose payment cell is "Credit",
    ''' each matched to customer master rows on both cust_name and cust_code to add the mobile
    ''' number. Rows go to dtcrenote and Credit_note.xml before frm_credit_note_rep is shown.
    ''' </summary>
    Sub rep_cre_note()

        Dim amt As Double = 0
        todaydte = Date.Now
        dtdaybook.Clear()
        Dim day_book As DateTime
        todat = frmMain.Uc_credit_note1.dtpTo.Text
        frmdat = frmMain.Uc_credit_note1.dtpFrom.Text

        dtcrenote.Clear()
        Dim results = From txt In frmMain.dtsaleinfo.Rows.Cast(Of Object)()
                      Let txt1 As DataRow = DirectCast(txt, DataRow)
                      Where txt1("cmpny_name") = My.Settings.company_selected
                      Select txt1
        If results.Count > 0 Then
            Try
                datapresent = False
                For Each row As DataRow In results
                    day_book = row("inv_date")
                    Dim da As String = day_book.ToShortDateString()
                    Dim idate As DateTime = DateTime.ParseExact(da, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)
                    Dim todat_inv_dat As DateTime = (DateTime.ParseExact(todat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
                    Dim frmdat_inv_dat As DateTime = (DateTime.ParseExact(frmdat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
                    If idate >= frmdat_inv_dat And idate <= todat_inv_dat Then
                        ' Only sales whose paymode cell is exactly "Credit" qualify; every other
                        ' value is skipped.
                        If row("paymode") = "Credit" Then
                            ' The customer query is rebuilt for each qualifying sale and
                            ' enumerated fresh by the For Each.
                            Dim results1 = From txt1 In frmMain.dtcust.Rows.Cast(Of Object)()
                                           Let txt2 As DataRow = DirectCast(txt1, DataRow)
                                           Where txt2("cmpny_name") = My.Settings.company_selected
                                           Select txt2
                            For Each row1 As DataRow In results1
                                ' Both name and code must match. A master table with two rows for
                                ' the same name and code yields two rows for one sale.
                                If row("cust_name") = row1("cust_name") And row("cust_code") = row1("cust_code") Then

                                    Dim rw As DataRow
                                    rw = dtcrenote.NewRow()
                                    rw("invoice_no") = row("invoice_no")
                                    rw("cust_name") = row("cust_name")
                                    rw("inv_date") = day_book.ToShortDateString()
                                    rw("adr") = row("bill_addr")
                                    ' Contact comes from the customer master, while address comes
                                    ' from the sale's bill_addr.
                                    rw("contact") = row1("mob")
                                    rw("paid") = row("paid")
                                    rw("credit") = row("credit")
                                    rw("tot_amt") = row("grnd_tot")
                                    dtcrenote.Rows.Add(rw)
                                    datapresent = True
                                End If
                            Next

                        End If
                    End If
                Next
            Catch ex As Exception

            End Try

        End If

        If datapresent = False Then
            MessageBox.Show("No data found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' Written before the dialog and not removed afterwards.
            dtcrenote.WriteXml(My.Settings.db_path & "/Credit_note.xml")
            frm_credit_note_rep.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Item-level sales summary: every sale-detail line whose invoice_no belongs to a sale header
    ''' in the range becomes a row carrying the header's date and customer. It is bound to
    ''' frm_sale_rep_short with from, to and print-date parameters.
    ''' </summary>
    Sub rep_saleshort()

        Dim amt As Double = 0
        todaydte = Date.Now
        dtsaletemp.Clear()

        Dim day_book As DateTime
        todat = frmMain.Uc_sales_rep_in_short1.dtpTo.Text
        frmdat = frmMain.Uc_sales_rep_in_short1.dtpFrom.Text

        Dim results = From row In frmMain.dtsaleinfo.Rows.Cast(Of Object)()
                      Let row1 As DataRow = DirectCast(row, DataRow)
                      Where row1("cmpny_name") = My.Settings.company_selected
                      Select row1
        Dim results_det = From row2 In frmMain.dtsaledet.Rows.Cast(Of Object)()
                      Let row3 As DataRow = DirectCast(row2, DataRow)
                      Where row3("cmpny_name") = My.Settings.company_selected
                      Select row3

        ' The warning here needs both queries to be empty. If only one is empty, the loops below
        ' add nothing and the later datapresent check reports it.
        If results_det.Count = 0 And results.Count = 0 Then
            frm_sale_rep_short.ReportViewer1.Clear()
            MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        Else
            Try
                datapresent = False
                ' For every detail line, every header is scanned, and the date test runs before
                ' the invoice match.
                For Each row2 As DataRow In results_det
                    For i As Integer = 0 To results.Count - 1
                        day_book = results.ElementAtOrDefault(i)("inv_date")
                        Dim dat As String = day_book.ToShortDateString()
                        Dim idate As DateTime = DateTime.ParseExact(dat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)
                        ' The range bounds are parsed again for every pair of detail line and
                        ' header.
                        Dim todat_inv_dat As DateTime = (DateTime.ParseExact(todat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
                        Dim frmdat_inv_dat As DateTime = (DateTime.ParseExact(frmdat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))

                        If idate >= frmdat_inv_dat And idate <= todat_inv_dat Then

                            ' Detail lines are joined to headers by invoice_no. A header outside
                            ' the range contributes no lines even when its invoice matches.
                            If row2("invoice_no") = results.ElementAtOrDefault(i)("invoice_no") Then
                                Dim rw As DataRow
                                rw = dtsaletemp.NewRow()
                                rw("invoice_no") = results.ElementAtOrDefault(i)("invoice_no")
                                rw("inv_date") = day_book.ToShortDateString
                                rw("cust_name") = results.ElementAtOrDefault(i)("cust_name")
                                rw("item_name") = row2("item_name")
                                rw("qty") = row2("qty")
                                rw("price") = row2("price")
                                rw("tot_amt") = row2("item_tot_amt")
                                rw("itemsize") = row2("itemsize")
                                dtsaletemp.Rows.Add(rw)
                                ' Rewritten after each added row and deleted once the dialog
                                ' closes.
                                dtsaletemp.WriteXml(My.Settings.db_path & "/Customer_temp_Ledger.xml")
                                datapresent = True
                            End If

                        Else
                        End If
                    Next
                Next
            Catch ex As Exception

            End Try
        End If

        If datapresent = True Then
            frm_sale_rep_short.report_tableBindingSource.DataSource = (dtsaletemp)

            Dim frm As String = frmMain.Uc_sales_rep_in_short1.dtpFrom.Text
            Dim t As String = frmMain.Uc_sales_rep_in_short1.dtpTo.Text
            ' Date.Now converted to String in the current culture's general format, so the printed
            ' date includes the time.
            Dim today As String = Date.Now

            ' The names fromp, top and datep must match this report's parameter names.
            Dim frmP As New Microsoft.Reporting.WinForms.ReportParameter("fromp", frm.ToString)
            Dim toP As New Microsoft.Reporting.WinForms.ReportParameter("top", t.ToString)
            Dim dateP As New Microsoft.Reporting.WinForms.ReportParameter("datep", today.ToString)

            frm_sale_rep_short.ReportViewer1.LocalReport.SetParameters(dateP)
            frm_sale_rep_short.ReportViewer1.LocalReport.SetParameters(toP)
            frm_sale_rep_short.ReportViewer1.LocalReport.SetParameters(frmP)
            frm_sale_rep_short.ReportViewer1.RefreshReport()
            frm_sale_rep_short.ShowDialog()

            My.Computer.FileSystem.DeleteFile(My.Settings.db_path & "/Customer_temp_Ledger.xml")
        Else
            frm_sale_rep_short.ReportViewer1.Clear()
            MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
    ''' <summary>
    ''' Fills the detailed-sales invoice box with each distinct invoice number of the company, for
    ''' rep_saledet to look up.
    ''' </summary>
    Sub fillInvoiceNum()
        Try
            Dim coll As New AutoCompleteStringCollection()
            Dim filteredNames = From txt In frmMain.dtsaleinfo.Rows.Cast(Of Object)()
                                Let txt1 As DataRow = DirectCast(txt, DataRow)
                                Where txt1("cmpny_name") = My.Settings.company_selected
                                Select txt1("invoice_no")

            Dim namesList As IEnumerable(Of Object) = filteredNames.Distinct()

            For Each name As Object In namesList
                coll.Add(name)
            Next
            frmMain.Uc_sales_rep_in_detail1.txtb_invoice.AutoCompleteMode = Windows.Forms.AutoCompleteMode.Suggest
            frmMain.Uc_sales_rep_in_detail1.txtb_invoice.AutoCompleteSource = Windows.Forms.AutoCompleteSource.CustomSource
            frmMain.Uc_sales_rep_in_detail1.txtb_invoice.AutoCompleteCustomSource = coll

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Detailed view of one invoice: every detail line of the invoice typed in txtb_invoice, joined
    ''' to its header for customer and address, with a computed GST amount per line. No date range
    ''' applies. The rows are bound to frm_sale_report_details with the invoice number as parameter
    ''' "idp".
    ''' </summary>
    Sub rep_saledet()

        dtsaletemp.Clear()
        Dim report_parameter As Microsoft.Reporting.WinForms.ReportParameter

        ' An empty invoice box stops here before any table is cleared again or scanned.
        If frmMain.Uc_sales_rep_in_detail1.txtb_invoice.Text = "" Then
            MessageBox.Show("Enter invoice no.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        datapresent = False
        report_parameter = New Microsoft.Reporting.WinForms.ReportParameter
        Dim results = From row In frmMain.dtsaleinfo.Rows.Cast(Of Object)()
                      Let row1 As DataRow = DirectCast(row, DataRow)
                      Where row1("cmpny_name") = My.Settings.company_selected
                      Select row1
        Dim results_det = From row2 In frmMain.dtsaledet.Rows.Cast(Of Object)()
                      Let row3 As DataRow = DirectCast(row2, DataRow)
                      Where row3("cmpny_name") = My.Settings.company_selected
                      Select row3

        If results_det.Count = 0 And results.Count = 0 Then
            datapresent = False
        Else
            Try
                For Each row2 As DataRow In results_det
                    For i As Integer = 0 To results.Count - 1

                        ' The typed text must equal the stored invoice_no exactly, as a string
                        ' comparison.
                        If row2("invoice_no") = frmMain.Uc_sales_rep_in_detail1.txtb_invoice.Text Then
                            If row2("invoice_no") = results.ElementAtOrDefault(i)("invoice_no") Then
                                Dim rw As DataRow
                                rw = dtsaletemp.NewRow()
                                rw("invoice_no") = results.ElementAtOrDefault(i)("invoice_no")
                                rw("inv_date") = results.ElementAtOrDefault(i)("inv_date").ToString
                                rw("cust_name") = results.ElementAtOrDefault(i)("cust_name")
                                rw("adr") = results.ElementAtOrDefault(i)("bill_addr")
                                rw("item_name") = row2("item_name")
                                rw("item_code") = row2("item_code")
                                rw("qty") = row2("qty")
                                rw("gst") = row2("gst")
                                rw("price") = row2("price")
                                ' GST amount is qty times rate percent of unit price. Example: qty
                                ' 2, gst 18, price 100 gives 2 * 18 * 100 / 100 = 36.
                                Dim gst_cal As Double = CDbl(row2("qty")) * CDbl(row2("gst")) * CDbl(row2("price")) / 100
                                rw("gstamt") = gst_cal
                                rw("disc") = row2("disc")
                                rw("itemsize") = row2("itemsize")
                                rw("hsn_code") = row2("hsn_code")
                                rw("tot_amt") = row2("item_tot_amt")
                                datapresent = True

                                dtsaletemp.Rows.Add(rw)
                                ' Rewritten after every added line; removed once the dialog
                                ' closes.
                                dtsaletemp.WriteXml(My.Settings.db_path & "/Customer_temp_Ledger.xml")

                            End If
                        End If
                    Next
                Next
            Catch ex As Exception

            End Try

            If datapresent = True Then
                frm_sale_report_details.report_tableBindingSource.DataSource = (dtsaletemp)
                Dim id As String = frmMain.Uc_sales_rep_in_detail1.txtb_invoice.Text

                ' The report receives the invoice number as typed, under the name idp.
                Dim report_parameter1 As New Microsoft.Reporting.WinForms.ReportParameter("idp", id.ToString)
                frm_sale_report_details.ReportViewer1.LocalReport.SetParameters(report_parameter1)

                frm_sale_report_details.ReportViewer1.RefreshReport()
                frm_sale_report_details.ShowDialog()
                My.Computer.FileSystem.DeleteFile(My.Settings.db_path & "/Customer_temp_Ledger.xml")
            Else
                frm_sale_report_details.ReportViewer1.Clear()
                MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Stock received from one supplier: the supplier's purchase headers in range, joined to
    ''' purchase detail lines by invoice_no. Each line becomes a row with date, item, quantity unit,
    ''' size and GST in frmMain.dtTemp_supplier, bound to the supplier stock dialog. There is no
    ''' Try, so parse errors reach the caller.
    ''' </summary>
    Sub store_Detailes()
        If frmMain.Uc_stock_rep_supplier1.txtb_supname.Text = "" Then
            MessageBox.Show("Enter Supplier.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' The custom format gives day-month-year with literal hyphens, whatever the culture's date
        ' separator.
        Dim d As String = Date.Now.ToString("dd-MM-yyyy")
        Dim sup_Rows() As DataRow
        Dim main_sup_Info_Row As DataRow
        Dim da As String = frmMain.Uc_stock_rep_supplier1.dtpFrom.Text
        Dim da1 As String = frmMain.Uc_stock_rep_supplier1.dtpTo.Text
        frmMain.dtTemp_supplier.Clear()

        datapresent = False

        ' Single quotes are doubled so supplier and company names with apostrophes stay inside the
        ' filter's literals.
        sup_Rows = frmMain.dtpurinfo.Select("sup_name ='" & Replace(frmMain.Uc_stock_rep_supplier1.txtb_supname.Text, "'", "''") & "' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")

        Dim results_det = From txt2 In frmMain.dtpurdet.Rows.Cast(Of Object)()
                          Let txt3 As DataRow = DirectCast(txt2, DataRow)
                          Where txt3("cmpny_name") = My.Settings.company_selected
                          Select txt3


        ' Both the supplier's headers and the company's detail lines must exist; otherwise
        ' datapresent stays False and the warning shows.
        If sup_Rows.Count > 0 And results_det.Count > 0 Then
            For Each main_sup_Info_Row In sup_Rows
                Dim day_book As DateTime = main_sup_Info_Row("inv_date")
                Dim data_book As String = day_book.ToShortDateString()
                Dim idate As DateTime = DateTime.ParseExact(data_book, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)
                ' Parsed per header. Text not in dd-MMM-yy form throws to the caller.
                Dim tocus_inv_dat As DateTime = (DateTime.ParseExact(da1, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
                Dim frcus_inv_dat As DateTime = (DateTime.ParseExact(da, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))

                For Each row2 As DataRow In results_det

                    ' The invoice join is checked first, and the range test is repeated for each
                    ' matching line.
                    If main_sup_Info_Row("invoice_no") = row2("invoice_no") Then

                        If idate >= frcus_inv_dat And idate <= tocus_inv_dat Then

                            Dim rw As DataRow
                            rw = frmMain.dtTemp_supplier.NewRow()
                            rw("inv_date") = idate.ToShortDateString
                            rw("sup_name") = main_sup_Info_Row("sup_name")
                            rw("item_name") = row2("item_name")
                            ' The report's qty column takes the detail line's qty_unit cell.
                            rw("qty") = row2("qty_unit")
                            rw("itemsize") = row2("itemsize")
                            rw("gst") = row2("gst")
                            frmMain.dtTemp_supplier.Rows.Add(rw)
                            datapresent = True
                        End If

                    End If
                Next
            Next
        End If

        If datapresent <> True Then
            MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            frmMain.dtTemp_supplier.WriteXml(My.Settings.db_path & "/Temp_supplier_stock_details.xml")

            frm_Sourace_by_singal_Supplier_Reprt.report_tableBindingSource.DataSource = (frmMain.dtTemp_supplier)
            ' The names fromP, toP and dateP must match the report's parameters. da and da1 are
            ' the raw picker texts.
            Dim report_parameter_f As Object = New Microsoft.Reporting.WinForms.ReportParameter("fromP", da)
            Dim report_parameter_t As Object = New Microsoft.Reporting.WinForms.ReportParameter("toP", da1)
            Dim report_parameter_d As Object = New Microsoft.Reporting.WinForms.ReportParameter("dateP", d.ToString)

            frm_Sourace_by_singal_Supplier_Reprt.ReportViewer1.LocalReport.SetParameters(report_parameter_f)
            frm_Sourace_by_singal_Supplier_Reprt.ReportViewer1.LocalReport.SetParameters(report_parameter_t)
            frm_Sourace_by_singal_Supplier_Reprt.ReportViewer1.LocalReport.SetParameters(report_parameter_d)
            frm_Sourace_by_singal_Supplier_Reprt.ReportViewer1.RefreshReport()
            frm_Sourace_by_singal_Supplier_Reprt.ShowDialog()
            My.Computer.FileSystem.DeleteFile(My.Settings.db_path & "/Temp_supplier_stock_details.xml")
        End If

    End Sub
    ''' <summary>
    ''' Purchase day book: purchase detail lines whose header is in range, one row per line. Cash
    ''' purchases put the grand total in credit and leave debit blank; other pay modes put paid in
    ''' credit and the outstanding credit in debit. Totals and balance go to purchase_day_book as
    ''' parameters. There is no Try, so errors reach the caller.
    ''' </summary>
    Sub pur_daybook()

        todaydte = Date.Now
        datapresent = False
        Dim cash_cr_amt As Double = 0
        Dim cash_dr_amt As Double = 0
        Dim cash_bal As Double = 0

        Dim rp_parameter_cr As New Microsoft.Reporting.WinForms.ReportParameter
        Dim rp_parameter_dr As New Microsoft.Reporting.WinForms.ReportParameter
        Dim rp_parameter_cbal As New Microsoft.Reporting.WinForms.ReportParameter
        Dim rp_parameter_f As New Microsoft.Reporting.WinForms.ReportParameter
        Dim rp_parameter_t As New Microsoft.Reporting.WinForms.ReportParameter

        dtsaletemp.Clear()
        todat = frmMain.Uc_pur_daybook1.dtp_To.Text
        frmdat = frmMain.Uc_pur_daybook1.dtp_From.Text

        Dim results = From row In frmMain.dtpurinfo.Rows.Cast(Of Object)()
                      Let row1 As DataRow = DirectCast(row, DataRow)
                      Where row1("cmpny_name") = My.Settings.company_selected
                      Select row1

        Dim results_det = From row2 In frmMain.dtpurdet.Rows.Cast(Of Object)()
                          Let row3 As DataRow = DirectCast(row2, DataRow)
                          Where row3("cmpny_name") = My.Settings.company_selected
                          Select row3


        ' The loops run whenever either query has rows; an empty side just yields no matches.
        If results_det.Count = 0 And results.Count = 0 Then
            datapresent = False
        Else
            Dim date1 As DateTime
            For Each row As DataRow In results
                For Each row2 As DataRow In results_det
                    ' The header date is converted and the bounds parsed for every pairing of
                    ' header and detail line.
                    date1 = row("inv_date")
                    Dim da As String = date1.ToShortDateString()
                    Dim idate As DateTime = DateTime.ParseExact(da, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)
                    Dim todat_inv_dat As DateTime = (DateTime.ParseExact(todat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
                    Dim frmdat_inv_dat As DateTime = (DateTime.ParseExact(frmdat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
                    If idate >= frmdat_inv_dat And idate <= todat_inv_dat Then
                        ' The range test comes first, then the invoice join.
                        If row("invoice_no") = row2("invoice_no") Then

                            Dim rw As DataRow
                            rw = dtsaletemp.NewRow()
                            rw("invoice_no") = row("invoice_no")
                            rw("inv_date") = date1.ToShortDateString

                            rw("item_name") = row2("item_name")
                            ' Example: a Cash purchase of 600 gives credit 600 and debit "". A
                            ' credit purchase with paid 250 and credit 350 gives credit 250 and
                            ' debit 350.
                            If row("paymode") = "Cash" Then
                                rw("credit") = row("grnd_tot")
                                rw("debit") = ""
                            Else
                                rw("credit") = row("paid")
                                rw("debit") = row("credit")

                            End If
                            rw("paymode") = row("paymode")
                            ' A bill's paid and credit count once in the totals, on its first
                            ' item line; its further lines follow that one in dtsaletemp.
                            Dim firstLine As Boolean = dtsaletemp.Rows.Count = 0 OrElse dtsaletemp.Rows(dtsaletemp.Rows.Count - 1)("invoice_no") <> rw("invoice_no")
                            ' CDbl on the credit cell throws if it is empty or non-numeric, and
                            ' nothing catches it in this method.
                            If firstLine Then cash_cr_amt = cash_cr_amt + CDbl(rw("credit"))
                            ' Blank debits, as set for Cash rows, are left out of the debit total.
                            If firstLine And rw("debit") <> "" Then
                                cash_dr_amt = cash_dr_amt + CDbl(rw("debit"))
                            End If
                            datapresent = True
                            ' Balance is credit minus debit: credit 1000 and debit 400 give 600.
                            cash_bal = cash_cr_amt - cash_dr_amt
                            dtsaletemp.Rows.Add(rw)
                            dtsaletemp.WriteXml(My.Settings.db_path & "/Customer_temp_Ledger.xml")
                        End If

                    End If
                Next

            Next
        End If

        If datapresent = True Then
            purchase_day_book.report_tableBindingSource.DataSource = (dtsaletemp)
            ' The parameters are named frmp, tp, cp, dp and cbp, carrying range text and the three
            ' totals as strings.
            rp_parameter_f = New Microsoft.Reporting.WinForms.ReportParameter("frmp", frmdat)
            rp_parameter_t = New Microsoft.Reporting.WinForms.ReportParameter("tp", todat)
            rp_parameter_cr = New Microsoft.Reporting.WinForms.ReportParameter("cp", cash_cr_amt.ToString)
            rp_parameter_dr = New Microsoft.Reporting.WinForms.ReportParameter("dp", cash_dr_amt.ToString)
            rp_parameter_cbal = New Microsoft.Reporting.WinForms.ReportParameter("cbp", cash_bal.ToString)

            purchase_day_book.ReportViewer1.LocalReport.SetParameters(rp_parameter_cbal)
            purchase_day_book.ReportViewer1.LocalReport.SetParameters(rp_parameter_dr)
            purchase_day_book.ReportViewer1.LocalReport.SetParameters(rp_parameter_cr)
            purchase_day_book.ReportViewer1.LocalReport.SetParameters(rp_parameter_f)
            purchase_day_book.ReportViewer1.LocalReport.SetParameters(rp_parameter_t)

            purchase_day_book.ReportViewer1.RefreshReport()
            purchase_day_book.ShowDialog()
            My.Computer.FileSystem.DeleteFile(My.Settings.db_path & "/Customer_temp_Ledger.xml")
        Else
            MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    ''' <summary>
    ''' Date-wise collection. It first lists the date of every in-range sale, once per sale, in a
    ''' hidden ListBox. For each listed date it sums the sale count, tot_gst_val and tot_amt of that
    ''' day's sales and adds a grid row to dgv only if the grid has no row for that date. The grid
    ''' rows are then copied into dtsaletemp and easysell_class.total_sale before the dialog is
    ''' shown.
    ''' </summary>
    Sub datewise_sal_rpt()

        Dim tot_cnt As Double = 0
        Dim tot_gst_val As Double = 0
        Dim tot_amt As Double = 0
        Dim i As Integer = 0
        Dim prodate As DateTime
        todaydte = Date.Now
        ' A ListBox is used only as a list of date strings and is never displayed.
        Dim datewise_list As New ListBox
        datapresent = False

        dtsaletemp.Clear()
        ' The grid is emptied because it also serves as the record of dates already added.
        frmMain.Uc_datewise_sales_report1.dgv.Rows.Clear()

        todat = frmMain.Uc_datewise_sales_report1.dtpTo.Text
        frmdat = frmMain.Uc_datewise_sales_report1.dtpFrom.Text

        dtcrenote.Clear()
        tot_cnt = 0
        tot_gst_val = 0
        tot_amt = 0
        Dim dat As String

        Dim results = From txt In frmMain.dtsaleinfo.Rows.Cast(Of Object)()
                     Let txt1 As DataRow = DirectCast(txt, DataRow)
                     Where txt1("cmpny_name") = My.Settings.company_selected
                     Select txt1
        Dim idate As DateTime
        If results.Count > 0 Then
            datapresent = False
            For Each row As DataRow In results
                prodate = row("inv_date")
                Dim prodat As String = prodate.ToShortDateString()
                ' Same dd-MMM-yy round trip as the other reports, so the time of day is dropped
                ' before comparing.
                idate = DateTime.ParseExact(prodat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)
                Dim todat_inv_dat As DateTime = (DateTime.ParseExact(todat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
                Dim frmdat_inv_dat As DateTime = (DateTime.ParseExact(frmdat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))

                If idate >= frmdat_inv_dat And idate <= todat_inv_dat Then
                    ' A day with three sales is listed three times; the grid check below keeps one
                    ' row per day.
                    datewise_list.Items.Add(idate.ToShortDateString())
                End If
            Next

        End If

        If results.Count > 0 Then
            For Each item In datewise_list.Items
                For Each row As DataRow In results
                    prodate = row("inv_date")
                    Dim prodat As String = prodate.ToShortDateString()


                    Dim rptdat As DateTime = DateTime.ParseExact(prodat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)
                    ' item is a date string and rptdat a DateTime; late-bound comparison converts
                    ' the string to a date before testing equality.
                    If item = rptdat Then
                        tot_cnt = tot_cnt + 1
                        tot_gst_val = tot_gst_val + row("tot_gst_val")
                        tot_amt = tot_amt + row("tot_amt")
                        dat = item
                        i = 0
                        ' RowCount - 2 leaves out the grid's last row, the new-row placeholder at
                        ' the end. i counts existing rows already holding this date.
                        For Ln As Integer = 0 To frmMain.Uc_datewise_sales_report1.dgv.RowCount - 2
                            If frmMain.Uc_datewise_sales_report1.dgv.Rows(Ln).Cells("dat").Value = item Then
                                i = i + 1
                            End If
                        Next
                    End If
                Next

                ' Example: a day with sales of 100, 200 and 300 is listed three times. The first
                ' pass finds no grid row and adds count 3, total 600. The later passes find that
                ' row and add nothing.
                If i = 0 Then
                    ' The numeric sums are converted to strings by the array initializer.
                    Dim row As String() = New String() {dat, tot_cnt, tot_gst_val, tot_amt}
                    frmMain.Uc_datewise_sales_report1.dgv.Rows.Add(row)
                End If

                ' Sums are reset after each listed date, so the next date starts from zero.
                tot_cnt = 0
                tot_gst_val = 0
                tot_amt = 0

            Next
        End If

        easysell_class.total_sale = 0

        ' As above, the last grid row is skipped as the placeholder. The sale count is stored in
        ' the invoice_no column.
        For i1 As Integer = 0 To frmMain.Uc_datewise_sales_report1.dgv.RowCount - 2
            Dim rw As DataRow
            rw = dtsaletemp.NewRow()
            rw("invoice_no") = frmMain.Uc_datewise_sales_report1.dgv.Rows(i1).Cells("cnt").Value
            rw("inv_date") = frmMain.Uc_datewise_sales_report1.dgv.Rows(i1).Cells("dat").Value
            rw("gstamt") = frmMain.Uc_datewise_sales_report1.dgv.Rows(i1).Cells("gst").Value
            ' Example: an amount of 1234.5 is stored as "1234.50".
            rw("tot_amt") = Format(CDbl(frmMain.Uc_datewise_sales_report1.dgv.Rows(i1).Cells("amt").Value), "0.00")
            ' Running total across all grid rows, used by the collection dialog.
            easysell_class.total_sale = easysell_class.total_sale + frmMain.Uc_datewise_sales_report1.dgv.Rows(i1).Cells("amt").Value
            dtsaletemp.Rows.Add(rw)
            datapresent = True
        Next

        ' datapresent is set only by the copy loop, so an empty grid means no result.
        If datapresent = False Then
            MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' The running total is rounded to two decimals by passing it through Format.
        easysell_class.total_sale = Format(CDbl(easysell_class.total_sale), "0.00")
        dtsaletemp.WriteXml(My.Settings.db_path & "/Sales_temp_Info.xml")
        frm_date_wise_collectn_rpt.ShowDialog()

    End Sub
    ''' <summary>
    ''' Date-wise profit. For each sale date in range it sums that day's sale grand totals and
    ''' purchase grand totals, and profit is sales minus purchases, floored at zero. Rows go into
    ''' the profit grid dgv, then dtsaletemp, with the profit total in easysell_class.total_profit.
    ''' Dates are taken only from sales, so purchase-only days never appear.
    ''' </summary>
    Sub datewise_profit_rpt()
        Dim pur As Double = 0
        Dim sal As Double = 0
        Dim prof As Double = 0
        Dim count As Integer = 0
        todaydte = Date.Now
        Dim s As String
        Dim datewise_list As New ListBox
        Dim datewise_list1 As New ListBox

        dtsaletemp.Clear()
        todat = frmMain.Uc_datewise_profit_rpt1.dtpTo.Text
        frmdat = frmMain.Uc_datewise_profit_rpt1.dtpFrom.Text

        ' Parsed once, outside any Try, so text not in dd-MMM-yy form throws to the caller.
        Dim todat_inv_dat As DateTime = (DateTime.ParseExact(todat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
        Dim frmdat_inv_dat As DateTime = (DateTime.ParseExact(frmdat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))

        Dim resulst = From txt In frmMain.dtsaleinfo.Rows.Cast(Of Object)()
                     Let txt1 As DataRow = DirectCast(txt, DataRow)
                     Where txt1("cmpny_name") = My.Settings.company_selected
                     Select txt1
        Dim results1 = From txt1 In frmMain.dtpurinfo.Rows.Cast(Of Object)()
                     Let txt2 As DataRow = DirectCast(txt1, DataRow)
                     Where txt2("cmpny_name") = My.Settings.company_selected
                     Select txt2
        Dim idate As DateTime
        frmMain.Uc_datewise_profit_rpt1.dgv.Rows.Clear()
        ' The company must have both sales and purchases; otherwise the grid stays empty and the
        ' warning shows.
        If resulst.Count > 0 And results1.Count > 0 Then
            datapresent = False
            For Each row As DataRow In resulst
                idate = row("inv_date")
                Dim dat As String = idate.ToShortDateString()
                Dim idate1 As DateTime = DateTime.ParseExact(dat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)

                If idate1 >= frmdat_inv_dat And idate1 <= todat_inv_dat Then
                    datewise_list.Items.Add(idate1.ToShortDateString())
                End If
            Next


            For Each item In datewise_list.Items
                For Each row As DataRow In resulst
                    idate = row("inv_date")
                    Dim dat As String = idate.ToShortDateString()
                    Dim idate1 As DateTime = DateTime.ParseExact(dat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)

                    ' Late-bound comparison of the listed date string with the parsed date, as in
                    ' datewise_sal_rpt.
                    If item = idate1 Then
                        sal = sal + row("grnd_tot")
                        s = item
                    End If
                Next

                ' Purchases are matched by the same calendar day as the sale date being processed.
                For Each row1 As DataRow In results1
                    idate = row1("inv_date")
                    Dim dat As String = idate.ToShortDateString()
                    Dim idate1 As DateTime = DateTime.ParseExact(dat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)

                    If item = idate1 Then
                        pur = pur + row1("grnd_tot")
                        s = item
                    End If
                Next


                ' count ends at zero unless the grid's last real row carries this date. In that
                ' case the sums are zeroed and no row is added for this pass.
                For Ln As Integer = 0 To frmMain.Uc_datewise_profit_rpt1.dgv.RowCount - 2
                    If frmMain.Uc_datewise_profit_rpt1.dgv.Rows(Ln).Cells("dat").Value = item Then
                        count = count + 1
                        sal = 0
                        pur = 0
                        prof = 0
                    Else
                        count = 0

                    End If
                Next

                ' A row is added only when both sums are non-zero. Example: sales 5000 and
                ' purchases 3200 give profit 1800; sales 2000 and purchases 2500 give 0.
                If count = 0 And sal <> 0 And pur <> 0 Then
                    If sal > pur Then
                        prof = sal - pur
                    Else
                        prof = 0
                    End If


                    Dim row As String() = New String() {s, sal, pur, prof}

                    frmMain.Uc_datewise_profit_rpt1.dgv.Rows.Add(row)
                    sal = 0
                    pur = 0
                    prof = 0

                End If

            Next
        End If
        easysell_class.total_profit = 0
        ' RowCount - 2 skips the placeholder row. The report's price column receives the purchase
        ' total.
        For i As Integer = 0 To frmMain.Uc_datewise_profit_rpt1.dgv.RowCount - 2

            Dim rw As DataRow
            rw = dtsaletemp.NewRow()
            rw("inv_date") = frmMain.Uc_datewise_profit_rpt1.dgv.Rows(i).Cells("dat").Value
            rw("tot_amt") = frmMain.Uc_datewise_profit_rpt1.dgv.Rows(i).Cells("sal").Value
            rw("price") = frmMain.Uc_datewise_profit_rpt1.dgv.Rows(i).Cells("pur").Value
            rw("profit") = frmMain.Uc_datewise_profit_rpt1.dgv.Rows(i).Cells("prof").Value
            ' Late-bound addition of each row's profit cell into the running total.
            easysell_class.total_profit = easysell_class.total_profit + frmMain.Uc_datewise_profit_rpt1.dgv.Rows(i).Cells("prof").Value

            dtsaletemp.Rows.Add(rw)
            datapresent = True

        Next
        If datapresent = False Then
            MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' Written before the dialog opens and left in place.
            dtsaletemp.WriteXml(My.Settings.db_path & "/Profit.xml")
            frm_Datewise_profit_rpt.ShowDialog()
        End If

    End Sub
    ''' <summary>
    ''' Trial balance for the range. Supplier-ledger rows labelled "Cash Account" or "Debit Account"
    ''' have their debit cells summed into debit-side lines. Customer-ledger rows labelled "Cash
    ''' Account" or "Credit Account" have their credit cells summed into credit-side lines. The
    ''' lines are staged in a hidden grid, copied to dtsuprep and bound to Trial_Balance with shop
    ''' details.
    ''' </summary>
    Sub tr_balance()
        dtsuprep.Clear()

        Dim shop_name As String
        Dim address As String
        Dim contact As String
        Dim timedate As Date
        Dim rp_parameter As New Microsoft.Reporting.WinForms.ReportParameter
        Dim rp_parameter_f As New Microsoft.Reporting.WinForms.ReportParameter
        Dim rp_parameter_t As New Microsoft.Reporting.WinForms.ReportParameter
        Dim rp_parameter_shname As New Microsoft.Reporting.WinForms.ReportParameter
        Dim rp_parameter_shadr As New Microsoft.Reporting.WinForms.ReportParameter
        Dim rp_parameter_shcon As New Microsoft.Reporting.WinForms.ReportParameter
        timedate = Date.Now
        ' Local copies that hide the module fields, so this report leaves todat and frmdat
        ' unchanged.
        Dim todat As String = frmMain.Uc_trial_balance1.dtpTo.Text
        Dim frmdat As String = frmMain.Uc_trial_balance1.dtpFrom.Text

        ' Parsed outside the Try, so invalid text throws to the caller.
        Dim todat_inv_dat As DateTime = (DateTime.ParseExact(todat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
        Dim frmdat_inv_dat As DateTime = (DateTime.ParseExact(frmdat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
        ' The grid is never shown. It serves as a three-column staging table: particular, debit
        ' and credit.
        Dim dtg_sup As New DataGridView
        dtg_sup.ColumnCount = 3
        dtg_sup.Columns(0).Name = "particular"
        dtg_sup.Columns(1).Name = "debit"
        dtg_sup.Columns(2).Name = "credit"

        Dim results = From txt In frmMain.dtsupled.Rows.Cast(Of Object)()
                      Let txt1 As DataRow = DirectCast(txt, DataRow)
                      Where txt1("cmpny_name") = My.Settings.company_selected
                      Select txt1

        Dim frm_supnam As String
        Dim frm_custnam As String
        Dim sup_cr As Double = 0
        Dim sup_dr As Double = 0
        Dim rp_day_book As DateTime
        datapresent = False
        Dim cust_cr_nam As String
        Dim cust_dr_nam As String
        Try
            If results.Count > 0 Then
                Dim date1 As String
                Dim frmdate_for_inv As DateTime

                For i As Integer = 0 To results.Count - 1
                    rp_day_book = results.ElementAtOrDefault(i)("inv_date")

                    date1 = rp_day_book.ToShortDateString()
                    frmdate_for_inv = DateTime.ParseExact(date1, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)
                    ' Inclusive range on the calendar day, as in the other reports.
                    If frmdate_for_inv >= frmdat_inv_dat And frmdate_for_inv <= todat_inv_dat Then

                        If results.ElementAtOrDefault(i)("particular") = "Cash Account" Then
                            ' The supplier "Cash Account" total accumulates debit cells. Example:
                            ' 300 and 200 give a debit line of 500.
                            sup_cr = sup_cr + CDbl(results.ElementAtOrDefault(i)("debit"))
                            ' Keeps the label only once a matching row is seen. It stays Nothing
                            ' otherwise, so the equality test below adds no line.
                            frm_supnam = results.ElementAtOrDefault(i)("particular").ToString()

                        End If
                        If results.ElementAtOrDefault(i)("particular").ToString = "Debit Account" Then
                            sup_dr = sup_dr + CDbl(results.ElementAtOrDefault(i)("debit"))
                            frm_custnam = results.ElementAtOrDefault(i)("particular").ToString()

                        End If
                    End If
                Next
                If frm_supnam = "Cash Account" Then
                    ' Two values fill the particular and debit columns, leaving credit empty.
                    Dim row As String() = New String() {frm_supnam, sup_cr}
                    dtg_sup.Rows.Add(row)

                End If
                If frm_custnam = "Debit Account" Then

                    Dim row1 As String() = New String() {frm_custnam, sup_dr}
                    dtg_sup.Rows.Add(row1)
                End If
            End If

            Dim cust_cr As Double = 0
            Dim cust_dr As Double = 0

            Dim results1 = From txt1 In frmMain.dtcustled.Rows.Cast(Of Object)()
                           Let txt2 As DataRow = DirectCast(txt1, DataRow)
                           Where txt2("cmpny_name") = My.Settings.company_selected
                           Select txt2

            If results1.Count > 0 Then

                For i As Integer = 0 To results1.Count - 1
                    rp_day_book = results1.ElementAtOrDefault(i)("inv_date")
                    Dim date1 As String = rp_day_book.ToShortDateString()
                    Dim idate_for_inv As DateTime = DateTime.ParseExact(date1, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)
                    If idate_for_inv >= frmdat_inv_dat And idate_for_inv <= todat_inv_dat Then

                        If results1.ElementAtOrDefault(i)("particular").ToString = "Cash Account" Then
                            ' The customer side sums the credit cell for both labels.
                            cust_cr = cust_cr + CDbl(results1.ElementAtOrDefault(i)("credit"))
                            cust_cr_nam = results1.ElementAtOrDefault(i)("particular").ToString()

                        End If
                        If results1.ElementAtOrDefault(i)("particular").ToString = "Credit Account" Then
                            cust_dr = cust_dr + CDbl(results1.ElementAtOrDefault(i)("credit"))
                            cust_dr_nam = results1.ElementAtOrDefault(i)("particular").ToString
                        End If
                    End If
                Next

                If cust_cr_nam = "Cash Account" Then
                    ' The empty middle value leaves the debit column blank, so the total lands in
                    ' credit.
                    Dim row As String() = New String() {cust_cr_nam, "", cust_cr}
                    dtg_sup.Rows.Add(row)
                End If

                If cust_dr_nam = "Credit Account" Then
                    Dim row As String() = New String() {cust_dr_nam, "", cust_dr}
                    dtg_sup.Rows.Add(row)

                End If
            End If

            ' Count - 2 leaves out the grid's last row, treated as its new-row placeholder.
            For i As Integer = 0 To dtg_sup.Rows.Count - 2
                Dim rw As DataRow
                rw = dtsuprep.NewRow()
                rw("particular") = dtg_sup.Rows(i).Cells("particular").Value
                rw("credit") = dtg_sup.Rows(i).Cells("credit").Value
                rw("debit") = dtg_sup.Rows(i).Cells("debit").Value
                dtsuprep.Rows.Add(rw)
                datapresent = True
            Next
        Catch ex As Exception
        End Try

        If datapresent <> True Then
            MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            dtsuprep.WriteXml(My.Settings.db_path & "/trial_supcust_rep.xml")

            Trial_Balance.report_tableBindingSource.DataSource = (dtsuprep)

            ' Shop name, address and contact come from settings and appear in the report header.
            shop_name = My.Settings.shop_name
            address = My.Settings.address
            contact = My.Settings.contact

            rp_parameter_shname = New Microsoft.Reporting.WinForms.ReportParameter("shnam", shop_name.ToString)
            rp_parameter_shadr = New Microsoft.Reporting.WinForms.ReportParameter("shadr", address.ToString)
            rp_parameter_shcon = New Microsoft.Reporting.WinForms.ReportParameter("shcon", contact.ToString)

            rp_parameter = New Microsoft.Reporting.WinForms.ReportParameter("dtep", timedate.ToShortDateString())
            ' As in ovrrep_load, datp carries the to-date text and dtdatp the from-date text.
            rp_parameter_f = New Microsoft.Reporting.WinForms.ReportParameter("datp", todat)
            rp_parameter_t = New Microsoft.Reporting.WinForms.ReportParameter("dtdatp", frmdat)


            Trial_Balance.ReportViewer1.LocalReport.SetParameters(rp_parameter_shname)
            Trial_Balance.ReportViewer1.LocalReport.SetParameters(rp_parameter_shcon)
            Trial_Balance.ReportViewer1.LocalReport.SetParameters(rp_parameter_shadr)
            Trial_Balance.ReportViewer1.LocalReport.SetParameters(rp_parameter)
            Trial_Balance.ReportViewer1.LocalReport.SetParameters(rp_parameter_f)
            Trial_Balance.ReportViewer1.LocalReport.SetParameters(rp_parameter_t)
            Trial_Balance.ReportViewer1.RefreshReport()
            Trial_Balance.ShowDialog()
            My.Computer.FileSystem.DeleteFile(My.Settings.db_path & "/trial_supcust_rep.xml")
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the market-wise address combo from the distinct bill addresses of the company's
    ''' sales. It clears the combo first, so repeated calls never duplicate entries.
    ''' </summary>
    Sub fillCust_Address()
        Try
            frmMain.Uc_marketwise_rep1.cmbAddress.Items.Clear()
            Dim filteredNames1 = From txt2 In frmMain.dtsaleinfo.Rows.Cast(Of Object)()
                                 Let txt3 As DataRow = DirectCast(txt2, DataRow)
                                 Where txt3("cmpny_name") = My.Settings.company_selected
                                 Select txt3("bill_addr")

            Dim namesList1 As IEnumerable(Of Object) = filteredNames1.Distinct()
            For Each item As Object In namesList1
                frmMain.Uc_marketwise_rep1.cmbAddress.Items.Add(item)
            Next

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Market-wise sales for the selected bill address. It stages one hidden-grid row per in-range
    ''' sale at that address and item line of its invoice, with item and quantity, copies
    ''' the rows to frmMain.dtMarketwise_sale and binds that table to frm_Marketwise_report with
    ''' range and print-date parameters.
    ''' </summary>
    Sub marketwiseRep()
        Dim t1 As Date

        Dim frmdat As String = frmMain.Uc_marketwise_rep1.dtpFrom.Text
        Dim todat As String = frmMain.Uc_marketwise_rep1.dtpTo.Text


        If frmMain.Uc_marketwise_rep1.cmbAddress.SelectedIndex = -1 Then
            MessageBox.Show("Select Address.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        Else
            Try

                datapresent = False

                Dim strow As DataRow()

                Dim dtgrep As New DataGridView
                Dim rw_marketsales As DataRow
                dtgrep.Rows.Clear()
                frmMain.dtMarketwise_sale.Clear()

                ' Single quotes are doubled so addresses containing apostrophes stay inside the
                ' filter's literals.
                strow = frmMain.dtsaleinfo.Select("bill_addr ='" & Replace(frmMain.Uc_marketwise_rep1.cmbAddress.Text, "'", "''") & "'  and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")

                ' Six named columns let later steps address cells by name. bill_id carries the
                ' invoice number used for the detail lookup.
                dtgrep.ColumnCount = 6
                dtgrep.Columns(0).Name = "cust_name"
                dtgrep.Columns(1).Name = "bill_addr"
                dtgrep.Columns(2).Name = "item_name"
                dtgrep.Columns(3).Name = "qty"
                dtgrep.Columns(4).Name = "bill_date"
                dtgrep.Columns(5).Name = "bill_id"

                For Each srow As DataRow In strow
                    t1 = srow("inv_date")
                    Dim td As String = t1.ToShortDateString()
                    Dim idate As DateTime = DateTime.ParseExact(td, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)
                    Dim todat_inv_dat As DateTime = (DateTime.ParseExact(todat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
                    Dim frmdat_inv_dat As DateTime = (DateTime.ParseExact(frmdat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))

                    If idate >= frmdat_inv_dat And idate <= todat_inv_dat Then
                        ' Item and quantity start empty and are filled from the detail rows in the
                        ' next loop.
                        Dim row As String() = New String() {srow("cust_name").ToString(), srow("bill_addr").ToString(), "", "", idate.ToShortDateString, srow("invoice_no").ToString}
                        dtgrep.Rows.Add(row)
                    End If
                Next

                ' Count - 2 skips the staging grid's last row, like the other hidden grids. Rows are
                ' taken from the last up, so a row inserted below moves only rows already filled.
                For i As Integer = dtgrep.Rows.Count - 2 To 0 Step -1
                    Dim strowdet() As DataRow = frmMain.dtsaledet.Select("invoice_no ='" & dtgrep.Rows(i).Cells("bill_id").Value & "'  and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                    For Each srowdet As DataRow In strowdet.Reverse()
                        ' Each detail row of the invoice gets a grid row of its own, in order: the
                        ' last fills the invoice's row, each one before it a copy inserted above.
                        If srowdet IsNot strowdet(strowdet.Length - 1) Then dtgrep.Rows.Insert(i, dtgrep.Rows(i).Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value).ToArray())
                        dtgrep.Rows(i).Cells("item_name").Value = srowdet("item_name").ToString()
                        dtgrep.Rows(i).Cells("qty").Value = srowdet("qty").ToString()
                    Next
                Next

                If dtgrep.RowCount > 0 Then
                    For i As Integer = 0 To dtgrep.RowCount - 2
                        rw_marketsales = frmMain.dtMarketwise_sale.NewRow()
                        Dim t As String = dtgrep.Rows(i).Cells("bill_date").Value
                        rw_marketsales("inv_date") = t
                        rw_marketsales("cust_name") = dtgrep.Rows(i).Cells("cust_name").Value
                        rw_marketsales("bill_addr") = dtgrep.Rows(i).Cells("bill_addr").Value
                        rw_marketsales("qty") = dtgrep.Rows(i).Cells("qty").Value
                        rw_marketsales("item_name") = dtgrep.Rows(i).Cells("item_name").Value

                        frmMain.dtMarketwise_sale.Rows.Add(rw_marketsales)
                        datapresent = True

                    Next
                    frmMain.dtMarketwise_sale.WriteXml(My.Settings.db_path & "/Temp_marketwise_sale.xml")
                End If

                If datapresent <> True Then
                    MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    frm_Marketwise_report.ReportViewer1.Clear()
                Else
                    Dim report_parameter As New Microsoft.Reporting.WinForms.ReportParameter
                    Dim report_parameter_f As New Microsoft.Reporting.WinForms.ReportParameter
                    Dim report_parameter_t As New Microsoft.Reporting.WinForms.ReportParameter
                    frm_Marketwise_report.report_tableBindingSource.DataSource = (frmMain.dtMarketwise_sale)

                    Dim frm As String = frmMain.Uc_marketwise_rep1.dtpFrom.Text
                    Dim t As String = frmMain.Uc_marketwise_rep1.dtpTo.Text
                    ' Current date and time as a culture-formatted string, printed as the report
                    ' date.
                    Dim today As String = Date.Now

                    report_parameter_f = New Microsoft.Reporting.WinForms.ReportParameter("frmp", frm.ToString)
                    report_parameter_t = New Microsoft.Reporting.WinForms.ReportParameter("tp", t.ToString)
                    report_parameter = New Microsoft.Reporting.WinForms.ReportParameter("datep", today.ToString)

                    frm_Marketwise_report.ReportViewer1.LocalReport.SetParameters(report_parameter)
                    frm_Marketwise_report.ReportViewer1.LocalReport.SetParameters(report_parameter_t)
                    frm_Marketwise_report.ReportViewer1.LocalReport.SetParameters(report_parameter_f)
                    frm_Marketwise_report.ReportViewer1.RefreshReport()
                    My.Computer.FileSystem.DeleteFile(My.Settings.db_path & "/Temp_marketwise_sale.xml")

                    frm_Marketwise_report.ReportViewer1.RefreshReport()
                    frm_Marketwise_report.ShowDialog()
                End If

            Catch ex As Exception

            End Try
        End If

    End Sub


    ''' <summary>
    ''' Fills the party-payment name box with each distinct customer name from the company's sales.
    ''' There is no Try, so errors reach the caller.
    ''' </summary>
    Sub fillCustNameInPartyPay()
        Dim coll As New AutoCompleteStringCollection()
        Dim filteredNames = From txt In frmMain.dtsaleinfo.Rows.Cast(Of Object)()
                           Let txt1 As DataRow = DirectCast(txt, DataRow)
                           Where txt1("cmpny_name") = My.Settings.company_selected
                           Select txt1("cust_name")

        Dim namesList As IEnumerable(Of Object) = filteredNames.Distinct()

        For Each name As Object In namesList
            coll.Add(name)
        Next
        frmMain.Uc_party_payment1.txtb_name.AutoCompleteMode = Windows.Forms.AutoCompleteMode.Suggest
        frmMain.Uc_party_payment1.txtb_name.AutoCompleteSource = Windows.Forms.AutoCompleteSource.CustomSource
        frmMain.Uc_party_payment1.txtb_name.AutoCompleteCustomSource = coll

    End Sub

    ''' <summary>
    ''' Party payment history for one customer within the range. Credit sales are listed with the
    ''' stored credit in the paid column and the stored paid in the credit column. Cash sales get a
    ''' blank paid and the grand total in credit. Sales with any other pay mode are skipped. The
    ''' rows go into ds and are bound to frm_Datewise_party_payment.
    ''' </summary>
    Sub partyPaymentRep()
        Dim todat As String

        Dim frmdat As String = frmMain.Uc_party_payment1.dtpFrom.Text
        todat = frmMain.Uc_party_payment1.dtpTo.Text
        Dim dtp As New DataGridView
        dtp.Rows.Clear()
        dtp.Columns.Clear()
        If frmMain.Uc_party_payment1.txtb_name.Text = "" Then
            MessageBox.Show("Select Customer.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else

            Try
                datapresent = False
                ds.Clear()
                Dim st() As DataRow
                ' Quotes are doubled in both the name and the company so the filter stays well
                ' formed.
                st = frmMain.dtsaleinfo.Select("cust_name ='" & Replace(frmMain.Uc_party_payment1.txtb_name.Text, "'", "''") & "' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "' ")
                Dim t1 As Date


                If st.Count > 0 Then
                    For Each srow As DataRow In st
                        t1 = srow("inv_date")
                        Dim date1 As String = t1.ToShortDateString()
                        Dim idate As DateTime = DateTime.ParseExact(date1, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)

                        ' Bounds are parsed for each sale inside the Try. Bad text is swallowed
                        ' and leaves datapresent False, so the "No result" path runs.
                        Dim todat_inv_dat As DateTime = (DateTime.ParseExact(todat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
                        Dim frmdat_inv_dat As DateTime = (DateTime.ParseExact(frmdat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo))
                        If idate >= frmdat_inv_dat And idate <= todat_inv_dat Then

                            ' Example: a credit sale with paid 400 and credit 600 prints 600 under
                            ' paid and 400 under credit. The paymode cell is filled only for Cash
                            ' rows.
                            If srow("paymode") = "Credit" Then

                                Dim rw As DataRow
                                rw = ds.NewRow()
                                rw("invoice_no") = srow("invoice_no")
                                rw("cust_name") = srow("cust_name")
                                rw("inv_date") = idate.ToShortDateString
                                rw("invoice_no") = srow("invoice_no")
                                rw("paid") = srow("credit")
                                rw("credit") = srow("paid")
                                ds.Rows.Add(rw)
                                datapresent = True
                            ElseIf srow("paymode") = "Cash" Then
                                Dim rw As DataRow
                                rw = ds.NewRow()
                                rw("invoice_no") = srow("invoice_no")
                                rw("cust_name") = srow("cust_name")
                                rw("inv_date") = idate.ToShortDateString
                                rw("paymode") = srow("paymode")
                                rw("paid") = ""
                                ' For a cash sale of 750, the credit column shows 750 and paid is
                                ' blank.
                                rw("credit") = srow("grnd_tot")
                                ds.Rows.Add(rw)
                                datapresent = True
                            End If
                            ' Rewritten for every in-range sale, whether or not a row was added
                            ' for it.
                            ds.WriteXml(My.Settings.db_path & "/Temp_datewise_pay.xml")
                        End If
                    Next
                End If
                If datapresent = False Then
                    frm_Datewise_party_payment.ReportViewer1.Clear()
                    MessageBox.Show("No result found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else

                    frm_Datewise_party_payment.report_tableBindingSource.DataSource = (ds)
                    Dim report_parameter_f As Object
                    Dim report_parameter_t As Object
                    Dim report_parameter_d As Object
                    ' The dd-MMM-yy text is converted to Date through the current culture, then
                    ' printed as the culture's short date.
                    Dim frm_d As Date = frmMain.Uc_party_payment1.dtpFrom.Text
                    Dim to_d As Date = frmMain.Uc_party_payment1.dtpTo.Text
                    ' Fixed day-month-year text with hyphens for the printed date.
                    Dim today As String = Date.Now.ToString("dd-MM-yyyy")

                    report_parameter_f = New Microsoft.Reporting.WinForms.ReportParameter("fromP", frm_d.ToShortDateString())
                    report_parameter_t = New Microsoft.Reporting.WinForms.ReportParameter("toP", to_d.ToShortDateString())
                    report_parameter_d = New Microsoft.Reporting.WinForms.ReportParameter("dateP", today.ToString)

                    frm_Datewise_party_payment.ReportViewer1.LocalReport.SetParameters(report_parameter_f)
                    frm_Datewise_party_payment.ReportViewer1.LocalReport.SetParameters(report_parameter_t)
                    frm_Datewise_party_payment.ReportViewer1.LocalReport.SetParameters(report_parameter_d)
                    frm_Datewise_party_payment.ReportViewer1.RefreshReport()
                    frm_Datewise_party_payment.ShowDialog()
                    My.Computer.FileSystem.DeleteFile(My.Settings.db_path & "/Temp_datewise_pay.xml")
                End If

            Catch ex As Exception

            End Try
        End If
    End Sub
End Module
