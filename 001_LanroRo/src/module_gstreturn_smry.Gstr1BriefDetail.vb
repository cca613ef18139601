Imports System.Windows.Forms
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb

Partial Module module_gstreturn_smry
    ''' <summary>
    ''' Fills the brief-summary grid with the selected company's sales invoices for the category
    ''' picked in the summary grid, then shows bill, tax and invoice-count totals. It first checks
    ''' the count cell of the selected summary row, calls setzr and lblbrfzr, and copies the From
    ''' and To picker texts into the shared frmdat and todat fields. The row's description text
    ''' picks one of four filters over frmMain.dtsaleinfo. Each kept invoice becomes a numbered grid
    ''' row and adds to either the local or the central running totals, depending on its bill_to
    ''' value. Grand totals are then summed back from the grid cells and written to the labels next
    ''' to the local and central figures.
    ''' </summary>
    Public Sub smry_detail()
        ' Each selected row overwrites this flag, so the last selected row visited decides; with
        ' no selection it stays True.
        Dim sts As Boolean = True
        For Each row As DataGridViewRow In frmMain.Uc_gst_return_summary1.dgv_gst_summary.SelectedRows
            ' A blank or "0" count means the category has no invoices, so the detail view is not
            ' built and the message at the end is shown instead.
            If frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows(row.Index).Cells.Item("count").Value = "" Or frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows(row.Index).Cells.Item("count").Value = "0" Then
                sts = False
            Else
                sts = True
            End If
        Next

        If sts = True Then
            ' Both calls run before anything is added, so the running totals and labels start from
            ' whatever state these two leave.
            setzr()
            lblbrfzr()
            ' The grid is emptied here as well as in each category branch, so rows from an earlier
            ' call never mix with the new list.
            frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Clear()
            ' The picker texts are later parsed with "dd-MMM-yy", so the pickers must display that
            ' exact format, or the ParseExact calls below throw outside any Try and the exception
            ' leaves this sub.
            todat = frmMain.Uc_gst_return_summary1.dtpTo.Text
            frmdat = frmMain.Uc_gst_return_summary1.dtpFrom.Text
            frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.Show()
            Dim myTitle As String = Nothing
            For Each row As DataGridViewRow In frmMain.Uc_gst_return_summary1.dgv_gst_summary.SelectedRows
                myTitle = frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows(row.Index).Cells.Item("description").Value
                ' After the loop, myTitle holds the description of the last selected row, and that
                ' text alone picks the filter branch below.
                frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.cmb_desc.SelectedItem = myTitle
                frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbldate.Text = frmMain.Uc_gst_return_summary1.dtpFrom.Text + "  to  " + frmMain.Uc_gst_return_summary1.dtpTo.Text
            Next

            ' Parsing with the invariant culture makes the month abbreviation English whatever the
            ' machine's culture is.
            Dim cutdate As DateTime = DateTime.ParseExact(todat, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
            Dim frmcutdate As DateTime = DateTime.ParseExact(frmdat, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
            ' The query is deferred, so the Count check and the loop each enumerate dtsaleinfo
            ' again, keeping only rows whose cmpny_name equals the saved company setting.
            Dim srcfil = From txt As DataRow In frmMain.dtsaleinfo.Rows
                         Where txt("cmpny_name") = My.Settings.company_selected
            ' If the company has no invoices at all, nothing is shown and no message appears,
            ' because the message belongs only to the outer sts test.
            If srcfil.Count > 0 Then
                ' The four branches differ only in their filters: B2B keeps invoices that have a
                ' gstin, the two B2C branches keep those marked "N.A." and split them by grand
                ' total, and NIL Rated keeps those with zero tax.
                If myTitle = "B2B" Then
                    ' Any exception inside a branch, such as a failed parse or conversion, ends
                    ' that branch's loop with a message, so rows and totals already added stay as
                    ' they are.
                    Try
                        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Clear()
                        ' sl numbers the grid rows from 1 in the order dtsaleinfo returns them.
                        sl = 0
                        For Each row As DataRow In srcfil
                            Dim invdate As Date = row.Item("inv_date")
                            ' The invoice date is turned into text with the machine's short-date
                            ' format and parsed back as "dd-MMM-yy", which drops any time of day;
                            ' if that format differs, ParseExact throws here and the Catch ends
                            ' the loop.
                            Dim datstr As String = invdate.ToShortDateString()
                            Dim dateobj As DateTime = DateTime.ParseExact(datstr, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                            ' An invoice whose date text equals the To text is taken at once;
                            ' otherwise it must fall between the From and To dates, both included.
                            If invdate.ToShortDateString() = todat And row.Item("gstin") <> "N.A." Then
                                sl = sl + 1
                                ' Every value goes into a String array, so sl and the amounts
                                ' enter the grid as text; the grand-total sum later converts them
                                ' back.
                                Dim inp As String() = New String() {sl, row.Item("cust_name"), row.Item("gstin"), row.Item("bill_to"), datstr, row.Item("invoice_no"), row.Item("tot_amt"), row.Item("tot_gst_val")}
                                frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Add(inp)
                                ' Only the exact value "Home" counts as a local sale; any other
                                ' bill_to value, including a blank one, goes to the central
                                ' totals.
                                If row.Item("bill_to") = "Home" Then
                                    cnt_loc = cnt_loc + 1
                                    amt_loc = amt_loc + row.Item("tot_amt")
                                    tax_loc = tax_loc + row.Item("tot_gst_val")
                                Else
                                    cnt_cen = cnt_cen + 1
                                    amt_cen = amt_cen + row.Item("tot_amt")
                                    tax_cen = tax_cen + row.Item("tot_gst_val")
                                End If
                            ElseIf dateobj >= frmcutdate And dateobj <= cutdate And row.Item("gstin") <> "N.A." Then
                                sl = sl + 1
                                Dim inp As String() = New String() {sl, row.Item("cust_name"), row.Item("gstin"), row.Item("bill_to"), datstr, row.Item("invoice_no"), row.Item("tot_amt"), row.Item("tot_gst_val")}
                                frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Add(inp)
                                If row.Item("bill_to") = "Home" Then
                                    cnt_loc = cnt_loc + 1
                                    amt_loc = amt_loc + row.Item("tot_amt")
                                    tax_loc = tax_loc + row.Item("tot_gst_val")
                                Else
                                    cnt_cen = cnt_cen + 1
                                    amt_cen = amt_cen + row.Item("tot_amt")
                                    tax_cen = tax_cen + row.Item("tot_gst_val")
                                End If
                            End If
                        Next
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                ElseIf myTitle = "B2C(Large)" Then
                    Try
                        sl = 0
                        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Clear()
                        For Each row As DataRow In srcfil
                            ' CDbl throws on a non-numeric grand total, which ends the loop
                            ' through the Catch. An invoice of exactly 250000 fails this
                            ' test and is left to the "<= 250000" test in the small branch.
                            If CDbl(row.Item("grnd_tot")) > 250000 Then
                                Dim invdate As Date = row.Item("inv_date")
                                Dim dtstr As String = invdate.ToShortDateString()
                                Dim dateobj As DateTime = DateTime.ParseExact(dtstr, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                                ' Besides the size test, the large branch keeps only invoices
                                ' without a gstin ("N.A."), and it does not look at bill_to.
                                If invdate.ToShortDateString() = todat And row.Item("gstin") = "N.A." Then
                                    sl = sl + 1
                                    Dim inp As String() = New String() {sl, row.Item("cust_name"), row.Item("gstin"), row.Item("bill_to"), dtstr, row.Item("invoice_no"), row.Item("tot_amt"), row.Item("tot_gst_val")}
                                    frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Add(inp)
                                    If row.Item("bill_to") = "Home" Then
                                        cnt_loc = cnt_loc + 1
                                        amt_loc = amt_loc + row.Item("tot_amt")
                                        tax_loc = tax_loc + row.Item("tot_gst_val")
                                    Else
                                        cnt_cen = cnt_cen + 1
                                        amt_cen = amt_cen + row.Item("tot_amt")
                                        tax_cen = tax_cen + row.Item("tot_gst_val")
                                    End If
                                ElseIf dateobj >= frmcutdate And dateobj <= cutdate And row.Item("gstin") = "N.A." Then
                                    sl = sl + 1
                                    Dim inp As String() = New String() {sl, row.Item("cust_name"), row.Item("gstin"), row.Item("bill_to"), dtstr, row.Item("invoice_no"), row.Item("tot_amt"), row.Item("tot_gst_val")}
                                    frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Add(inp)
                                    If row.Item("bill_to") = "Home" Then
                                        cnt_loc = cnt_loc + 1
                                        amt_loc = amt_loc + row.Item("tot_amt")
                                        tax_loc = tax_loc + row.Item("tot_gst_val")
                                    Else
                                        cnt_cen = cnt_cen + 1
                                        amt_cen = amt_cen + row.Item("tot_amt")
                                        tax_cen = tax_cen + row.Item("tot_gst_val")
                                    End If
                                End If
                            End If
                        Next
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                ElseIf myTitle = "B2C(Small)" Then
                    Try
                        sl = 0
                        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Clear()
                        For Each row As DataRow In srcfil
                            ' The small branch keeps "Home" and "Away" invoices; Home ones fall
                            ' into the local totals and Away ones into the central totals.
                            If row.Item("bill_to") = "Home" Or row.Item("bill_to") = "Away" Then
                                ' For example, a grand total of 120000 passes here and one of
                                ' 300000 is left to the large branch.
                                If CDbl(row.Item("grnd_tot")) <= 250000 Then
                                    Dim invdate As Date = row.Item("inv_date")
                                    Dim dtstr As String = invdate.ToShortDateString()
                                    Dim dateobj As DateTime = DateTime.ParseExact(dtstr, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                                    If invdate.ToShortDateString() = todat And row.Item("gstin") = "N.A." Then
                                        sl = sl + 1
                                        Dim inp As String() = New String() {sl, row.Item("cust_name"), row.Item("gstin"), row.Item("bill_to"), dtstr, row.Item("invoice_no"), row.Item("tot_amt"), row.Item("tot_gst_val")}
                                        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Add(inp)
                                        If row.Item("bill_to") = "Home" Then
                                            cnt_loc = cnt_loc + 1
                                            amt_loc = amt_loc + row.Item("tot_amt")
                                            tax_loc = tax_loc + row.Item("tot_gst_val")
                                        Else
                                            cnt_cen = cnt_cen + 1
                                            amt_cen = amt_cen + row.Item("tot_amt")
                                            tax_cen = tax_cen + row.Item("tot_gst_val")
                                        End If
                                    ElseIf dateobj >= frmcutdate And dateobj <= cutdate And row.Item("gstin") = "N.A." Then
                                        sl = sl + 1
                                        Dim inp As String() = New String() {sl, row.Item("cust_name"), row.Item("gstin"), row.Item("bill_to"), dtstr, row.Item("invoice_no"), row.Item("tot_amt"), row.Item("tot_gst_val")}
                                        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Add(inp)
                                        If row.Item("bill_to") = "Home" Then
                                            cnt_loc = cnt_loc + 1
                                            amt_loc = amt_loc + row.Item("tot_amt")
                                            tax_loc = tax_loc + row.Item("tot_gst_val")
                                        Else
                                            cnt_cen = cnt_cen + 1
                                            amt_cen = amt_cen + row.Item("tot_amt")
                                            tax_cen = tax_cen + row.Item("tot_gst_val")
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                ElseIf myTitle = "NIL Rated" Then
                    Try
                        sl = 0
                        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Clear()
                        For Each row As DataRow In srcfil
                            Dim invdate As Date = row.Item("inv_date")
                            Dim dtstr As String = invdate.ToShortDateString()
                            Dim dateobj As DateTime = DateTime.ParseExact(dtstr, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                            ' NIL Rated applies the same date rule as the other branches but
                            ' checks no gstin, so both registered and unregistered invoices with
                            ' zero tax are listed.
                            If invdate.ToShortDateString() = todat Then
                                ' The zero-tax test sits inside each date branch, so an invoice
                                ' with nonzero tax is skipped rather than tried under the range
                                ' condition.
                                If CDbl(row.Item("tot_gst_val")) = 0 Then
                                    sl = sl + 1
                                    ' This branch stores dateobj rather than the date string, so
                                    ' the date column gets the DateTime converted to text by the
                                    ' String array.
                                    Dim inp As String() = New String() {sl, row.Item("cust_name"), row.Item("gstin"), row.Item("bill_to"), dateobj, row.Item("invoice_no"), row.Item("tot_amt"), row.Item("tot_gst_val")}
                                    frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Add(inp)
                                    If row.Item("bill_to") = "Home" Then
                                        cnt_loc = cnt_loc + 1
                                        amt_loc = amt_loc + row.Item("tot_amt")
                                        tax_loc = tax_loc + row.Item("tot_gst_val")
                                    Else
                                        cnt_cen = cnt_cen + 1
                                        amt_cen = amt_cen + row.Item("tot_amt")
                                        tax_cen = tax_cen + row.Item("tot_gst_val")
                                    End If
                                End If
                            ElseIf dateobj >= frmcutdate And dateobj <= cutdate Then
                                ' Same zero-tax test as the exact-date branch above, applied to
                                ' invoices reached through the date range.
                                If CDbl(row.Item("tot_gst_val")) = 0 Then
                                    sl = sl + 1
                                    Dim inp As String() = New String() {sl, row.Item("cust_name"), row.Item("gstin"), row.Item("bill_to"), dateobj, row.Item("invoice_no"), row.Item("tot_amt"), row.Item("tot_gst_val")}
                                    frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Add(inp)
                                    If row.Item("bill_to") = "Home" Then
                                        cnt_loc = cnt_loc + 1
                                        amt_loc = amt_loc + row.Item("tot_amt")
                                        tax_loc = tax_loc + row.Item("tot_gst_val")
                                    Else
                                        cnt_cen = cnt_cen + 1
                                        amt_cen = amt_cen + row.Item("tot_amt")
                                        tax_cen = tax_cen + row.Item("tot_gst_val")
                                    End If
                                End If
                            End If
                        Next
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If

                ' When no invoice matched, the total labels are not touched here, so they keep
                ' whatever values they already had.
                If frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Count > 0 Then
                    Try
                        For i = 0 To frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Count - 1
                            ' cnt_tot is set to the grid row count on every pass, which gives the
                            ' same value each time.
                            cnt_tot = frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Count
                            ' The grand totals are summed back from the billamt and taxamt cells
                            ' and added to the values amt_tot and tax_tot already hold. For
                            ' example, starting from zero, a Home invoice of 1000 with tax 180 and
                            ' another invoice of 500 with tax 90 give amt_tot 1500 and tax_tot
                            ' 270, while amt_loc is 1000 and amt_cen is 500.
                            amt_tot = amt_tot + frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows(i).Cells("billamt").Value
                            tax_tot = tax_tot + frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows(i).Cells("taxamt").Value
                        Next
                        ' The numeric totals are converted to text by the label assignment, with
                        ' no number format applied.
                        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lblbillamt.Text = amt_tot
                        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbltaxamt.Text = tax_tot
                        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lblin_no.Text = cnt_tot
                        ' The local and central figures come from the loop counters, not from the
                        ' grid, so they add up to the grand totals only when both start in step.
                        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_localbillamt.Text = amt_loc
                        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_localtaxamt.Text = tax_loc
                        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_localin_no.Text = cnt_loc
                        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_centralbillamt.Text = amt_cen
                        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_centraltaxamt.Text = tax_cen
                        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_centralin_no.Text = cnt_cen
                    Catch ex As Exception

                    End Try
                End If
            End If
        Else
            ' This message appears only when the selected summary row's count is blank or "0".
            MessageBox.Show("No data has been found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub
End Module
