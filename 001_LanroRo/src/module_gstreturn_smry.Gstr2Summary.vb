Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.DataTableExtensions
Imports Microsoft.Reporting.WinForms

Partial Module module_gstreturn_smry
    ''' <summary>
    ''' Puts the screen in its start state: two grid rows holding only a name, both pickers on
    ''' today, and the brief subcontrol hidden.
    ''' </summary>
    Public Sub descgstr2()
        frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows.Clear()
        frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows.Add(New String() {"B2B"})
        frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows.Add(New String() {"Nill Rated"})

        ' With both pickers on the same day, the next showdatewise_gstr2 call takes the single-day
        ' branch.
        frmMain.Uc_gstr2_smry1.dtpFrom.Value = Now
        frmMain.Uc_gstr2_smry1.dtpTo.Value = Now
        frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.Hide()
    End Sub
    Public Sub showdatewise_gstr2()
        setzr()
        todat = frmMain.Uc_gstr2_smry1.dtpTo.Text
        frmdat = frmMain.Uc_gstr2_smry1.dtpFrom.Text
        frmMain.Uc_gstr2_smry1.lbldate.Text = (frmdat) + "  to  " + (todat)
        ' Same From and To text means a single day, matched by plain string comparison with no
        ' parsing; otherwise the range branch runs.
        If frmdat = todat Then
            Try

                ' Deferred LINQ query over the company's purchase rows; Count and each For Each
                ' run the filter on dtpurinfo again.
                Dim UC_gstr2_smry = From txt As DataRow In frmMain.dtpurinfo.Rows Where txt("cmpny_name") = My.Settings.company_selected

                ' With no rows for the company, the grid keeps its current rows and only the label
                ' totals below are recomputed.
                If UC_gstr2_smry.Count > 0 Then
                    Dim dt As DateTime
                    cnt = 0
                    For Each r In UC_gstr2_smry
                        dt = r("inv_date")
                        ' B2B pass: invoices on the day whose gstin is not "N.A.". The day is
                        ' matched by comparing the short date string with the picker text, so both
                        ' must use the same format.
                        If dt.ToShortDateString = todat And r("gstin") <> "N.A." Then
                            cnt = cnt + 1
                            ttl_tax = ttl_tax + r("tot_gst_val")
                            ttl_amt = ttl_amt + r("grnd_tot")
                            ' Rows whose bill_from is neither "Home" nor "Away" still add to the
                            ' row count and totals, but not to the local or central figures.
                            If r("bill_from") = "Home" Then
                                cnt_loc = cnt_loc + 1
                                htax_loc = htax_loc + r("tot_gst_val")
                                htax = htax + r("tot_gst_val")
                                tax_loc = tax_loc + r("tot_gst_val")
                                amt_loc = amt_loc + r("grnd_tot")
                            ElseIf r("bill_from") = "Away" Then
                                cnt_cen = cnt_cen + 1
                                atax_cen = atax_cen + r("tot_gst_val")
                                atax = atax + r("tot_gst_val")
                                tax_cen = tax_cen + r("tot_gst_val")
                                amt_cen = amt_cen + r("grnd_tot")
                            End If
                        End If
                    Next
                    ' Home tax is split evenly into state and central shares, while away tax is
                    ' integrated tax only; for example, 180 home tax gives 90 sgst and 90 cgst.
                    ttl_sgst = htax / 2
                    ttl_cgst = htax / 2
                    ttl_igst = atax
                    ' The grid is cleared only after the first pass completes, so an exception
                    ' before this point leaves the earlier rows on screen.
                    frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows.Clear()
                    ' Values go in by position: name, count, sgst, cgst, igst, total tax, invoice
                    ' amount. The total loop reads them back by column name, so the column order
                    ' must match.
                    Dim row2() As String = {"B2B", cnt, ttl_sgst, ttl_cgst, ttl_igst, ttl_tax, ttl_amt}
                    frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows.Add(row2)
                    ' Clears the per-row totals before the NIL pass; local and central
                    ' accumulators carry on from the B2B pass.
                    ttl_sgst = 0
                    ttl_cgst = 0
                    ttl_igst = 0
                    ttl_tax = 0
                    ttl_amt = 0
                    htax = 0
                    atax = 0
                    cnt = 0
                    For Each r In UC_gstr2_smry
                        dt = r("inv_date")
                        If dt.ToShortDateString = todat Then
                            ' NIL pass picks invoices with zero tax whatever their gstin. Only
                            ' zero tax is added here, so this row's tax columns are always 0 and
                            ' only count and amount grow.
                            If CDbl(r("tot_gst_val")) = 0 Then
                                cnt = cnt + 1
                                ttl_tax = ttl_tax + r("tot_gst_val")
                                ttl_amt = ttl_amt + r("grnd_tot")
                                If r("bill_from") = "Home" Then
                                    tax_loc = tax_loc + r("tot_gst_val")
                                    amt_loc = amt_loc + r("grnd_tot")
                                    cnt_loc = cnt_loc + 1
                                    htax_loc = htax_loc + r("tot_gst_val")
                                    htax = htax + r("tot_gst_val")
                                ElseIf r("bill_from") = "Away" Then
                                    cnt_cen = cnt_cen + 1
                                    atax_cen = atax_cen + r("tot_gst_val")
                                    atax = atax + r("tot_gst_val")
                                    tax_cen = tax_cen + r("tot_gst_val")
                                    amt_cen = amt_cen + r("grnd_tot")
                                End If

                            End If
                        End If
                    Next
                    ' Always zero for the NIL row, because htax and atax were reset and received
                    ' only zero tax.
                    ttl_sgst = htax / 2
                    ttl_cgst = htax / 2
                    ttl_igst = atax
                    Dim row3() As String = {"NIL Rated", cnt, ttl_sgst, ttl_cgst, ttl_igst, ttl_tax, ttl_amt}
                    frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows.Add(row3)
                End If
            Catch ex As Exception
                frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows.Clear()
                MsgBox(ex.Message)
            End Try
        ElseIf frmdat <> todat Then
            Try
                setzr()
                Dim od As DateTime
                Dim nd As DateTime
                ' od is the range end (To) and nd the start (From). Both picker texts must be
                ' exactly in dd-MMM-yy form, or ParseExact throws and the Catch clears the grid
                ' and shows the error.
                od = DateTime.ParseExact(todat, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                nd = DateTime.ParseExact(frmdat, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)

                ' Same deferred company filter as the single-day branch, enumerated again in each
                ' pass.
                Dim UC_gstr2_smry = From txt As DataRow In frmMain.dtpurinfo.Rows Where txt("cmpny_name") = My.Settings.company_selected

                If UC_gstr2_smry.Count > 0 Then
                    Dim dt As DateTime
                    Dim db As String
                    Dim dout As DateTime
                    cnt = 0
                    For Each r In UC_gstr2_smry
                        dt = r("inv_date")
                        db = dt.ToShortDateString
                        ' Reformatting the date as short text and parsing it back drops the time
                        ' of day, so an invoice late on the To date still passes the inclusive <=
                        ' od test. This needs the short date format to be dd-MMM-yy as well.
                        dout = DateTime.ParseExact(db, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                        ' Inclusive range test plus the gstin filter; this is the range form of
                        ' the single-day B2B condition.
                        If dout >= nd And dout <= od And r("gstin") <> "N.A." Then
                            cnt = cnt + 1
                            ttl_tax = ttl_tax + r("tot_gst_val")
                            ttl_amt = ttl_amt + r("grnd_tot")
                            If r("bill_from") = "Home" Then
                                cnt_loc = cnt_loc + 1
                                htax_loc = htax_loc + r("tot_gst_val")
                                htax = htax + r("tot_gst_val")
                                tax_loc = tax_loc + r("tot_gst_val")
                                amt_loc = amt_loc + r("grnd_tot")
                            ElseIf r("bill_from") = "Away" Then
                                cnt_cen = cnt_cen + 1
                                atax_cen = atax_cen + r("tot_gst_val")
                                atax = atax + r("tot_gst_val")
                                tax_cen = tax_cen + r("tot_gst_val")
                                amt_cen = amt_cen + r("grnd_tot")
                            End If
                        End If
                    Next
                    ttl_sgst = htax / 2
                    ttl_cgst = htax / 2
                    ttl_igst = atax
                    frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows.Clear()
                    ' Same positional layout as the single-day B2B row, so the named cells read in
                    ' the total loop line up.
                    Dim row2() As String = {"B2B", cnt, ttl_sgst, ttl_cgst, ttl_igst, ttl_tax, ttl_amt}
                    frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows.Add(row2)
                    ' Resets the per-row totals before the NIL pass; local and central figures
                    ' keep accumulating.
                    ttl_sgst = 0
                    ttl_cgst = 0
                    ttl_igst = 0
                    ttl_tax = 0
                    ttl_amt = 0
                    htax = 0
                    atax = 0
                    cnt = 0
                    For Each r In UC_gstr2_smry
                        dt = r("inv_date")
                        db = dt.ToShortDateString
                        dout = DateTime.ParseExact(db, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                        If dout >= nd And dout <= od Then
                            ' Zero-tax test, as in the single-day NIL pass; gstin is not checked
                            ' here.
                            If CDbl(r("tot_gst_val")) = 0 Then
                                cnt = cnt + 1
                                ttl_tax = ttl_tax + r("tot_gst_val")
                                ttl_amt = ttl_amt + r("grnd_tot")
                                If r("bill_from") = "Home" Then
                                    cnt_loc = cnt_loc + 1
                                    htax_loc = htax_loc + r("tot_gst_val")
                                    htax = htax + r("tot_gst_val")
                                    tax_loc = tax_loc + r("tot_gst_val")
                                    amt_loc = amt_loc + r("grnd_tot")
                                ElseIf r("bill_from") = "Away" Then
                                    cnt_cen = cnt_cen + 1
                                    atax_cen = atax_cen + r("tot_gst_val")
                                    atax = atax + r("tot_gst_val")
                                    tax_cen = tax_cen + r("tot_gst_val")
                                    amt_cen = amt_cen + r("grnd_tot")
                                End If
                            End If
                        End If
                    Next
                    ' Home and away tax here are both zero, so the NIL row shows 0 for sgst, cgst
                    ' and igst.
                    ttl_sgst = htax / 2
                    ttl_cgst = htax / 2
                    ttl_igst = atax
                    Dim row3() As String = {"NIL Rated", cnt, ttl_sgst, ttl_cgst, ttl_igst, ttl_tax, ttl_amt}
                    frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows.Add(row3)
                End If
            Catch ex As Exception
                frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows.Clear()
                MsgBox(ex.Message)
            End Try
        End If

        ' Runs after either branch, even when a branch failed, so the labels reflect whatever rows
        ' the grid holds now.
        If frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows.Count > 0 Then
            Try
                For i As Integer = 0 To frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows.Count - 1
                    ' Cells hold strings and late binding converts them to numbers; both B2B and
                    ' NIL rows are added into each total.
                    cnt_tot = cnt_tot + frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows(i).Cells("count").Value
                    sgst_tot = sgst_tot + frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows(i).Cells("sgst").Value
                    cgst_tot = cgst_tot + frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows(i).Cells("cgst").Value
                    igst_tot = igst_tot + frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows(i).Cells("igst").Value
                    amt_tot = amt_tot + frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows(i).Cells("invoice_amt").Value
                    tax_tot = tax_tot + frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows(i).Cells("total_tax").Value
                Next
                ' Local state and central shares are halves of all home tax; for example, 500 home
                ' tax gives 250 each.
                sgst_loc = htax_loc / 2
                cgst_loc = htax_loc / 2
                igst_cen = atax_cen
                frmMain.Uc_gstr2_smry1.lblsgst.Text = sgst_tot
                frmMain.Uc_gstr2_smry1.lblcgst.Text = cgst_tot
                frmMain.Uc_gstr2_smry1.lbligst.Text = igst_tot
                frmMain.Uc_gstr2_smry1.lblamount.Text = amt_tot
                frmMain.Uc_gstr2_smry1.lbltax.Text = tax_tot
                frmMain.Uc_gstr2_smry1.lblcount.Text = cnt_tot
                frmMain.Uc_gstr2_smry1.lbl_localsgst.Text = sgst_loc
                frmMain.Uc_gstr2_smry1.lbl_localcgst.Text = cgst_loc
                ' Local purchases carry no integrated tax, and central ones carry only integrated
                ' tax, so those cells show a dash.
                frmMain.Uc_gstr2_smry1.lbl_localigst.Text = "  -"
                frmMain.Uc_gstr2_smry1.lbl_localamt.Text = amt_loc
                frmMain.Uc_gstr2_smry1.lbl_localtax.Text = tax_loc
                frmMain.Uc_gstr2_smry1.lbl_localcount.Text = cnt_loc
                frmMain.Uc_gstr2_smry1.lbl_centralsgst.Text = "  -"
                frmMain.Uc_gstr2_smry1.lbl_centralcgst.Text = "  -"
                frmMain.Uc_gstr2_smry1.lbl_centraligst.Text = igst_cen
                frmMain.Uc_gstr2_smry1.lbl_centralamt.Text = amt_cen
                frmMain.Uc_gstr2_smry1.lbl_centraltax.Text = tax_cen
                frmMain.Uc_gstr2_smry1.lbl_centralcount.Text = cnt_cen
            Catch ex As Exception

            End Try
        End If

    End Sub

End Module
