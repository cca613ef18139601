Partial Module module_gstreturn_smry
    ''' <summary>
    ''' Fills the GST summary grid with four category rows (B2B, B2C large, B2C small, nil rated),
    ''' then writes grand, local and interstate totals into the control's labels. Counters and sums
    ''' live at module level and every loop shares them. The per-category ones (cnt, ttl_tax,
    ''' ttl_amt, htax, atax and the ttl_*gst values) are zeroed after each category row is added.
    ''' The local and central ones (cnt_loc, htax_loc, tax_loc, amt_loc, cnt_cen, atax_cen, tax_cen,
    ''' amt_cen) keep growing across all four loops, so the footer sees every category.
    ''' </summary>
    Public Sub showdatewise()
        ' The first category loop starts from the module-level counters as they stand after this
        ' call, because this method zeroes none of them before the B2B loop.
        setzr()
        ' Each array becomes one grid row, in the column order label, count, SGST, CGST, IGST,
        ' total tax, invoice amount. Because these are String arrays, every number is turned into
        ' text when the array is built.
        Dim b2b, b2cl, b2cs, others As String()

        ' The picker texts stay as strings. The one-day branch compares them with each invoice
        ' date's short-date text, and the range branch parses them with the dd-MMM-yy pattern, so
        ' the pickers' display format must fit that pattern.
        todat = frmMain.Uc_gst_return_summary1.dtpTo.Text
        frmdat = frmMain.Uc_gst_return_summary1.dtpFrom.Text
        frmMain.Uc_gst_return_summary1.lbldate.Text = frmdat + "  to  " + todat
        ' Equal picker texts select the one-day path, which matches dates by string. Any
        ' difference selects the range path, which compares parsed dates.
        If frmdat = todat Then
            Dim invdate As Date
            Try
                ' The query is deferred, so Count and each of the four For Each loops below run it
                ' again over dtsaleinfo. Each run keeps only rows whose cmpny_name equals the
                ' company selected in settings.
                Dim filtersameda = From txt In frmMain.dtsaleinfo.Rows
                        Let datarw = CType(txt, DataRow)
                        Where datarw.Item("cmpny_name") = My.Settings.company_selected
                        Select datarw
                ' With no rows for the company, nothing is added and the grid and labels are
                ' cleared, so the footer below finds no rows to total.
                If filtersameda.Count > 0 Then
                    cnt = 0
                    For Each row As DataRow In filtersameda
                        ' The Object-to-Date conversion throws on a value that is not a date, and
                        ' that ends the whole block through the Catch.
                        invdate = row("inv_date")
                        ' B2B takes every invoice of the day that carries a GSTIN, meaning any
                        ' gstin other than the text N.A., whatever its amount or tax. The day
                        ' match needs invdate's short-date text in the current culture to equal
                        ' the picker text exactly.
                        If invdate.ToShortDateString = todat And row("gstin") <> "N.A." Then
                            cnt = cnt + 1
                            ttl_tax = ttl_tax + row("tot_gst_val")
                            ttl_amt = ttl_amt + row("grnd_tot")
                            ' Home invoices feed htax, which is later halved into SGST and CGST,
                            ' and the local sums. Away invoices feed atax, reported whole as IGST,
                            ' and the central sums. A bill_to with any other value still counts in
                            ' cnt, ttl_tax and ttl_amt, but in neither side.
                            If row("bill_to") = "Home" Then
                                cnt_loc = cnt_loc + 1
                                htax_loc = htax_loc + row("tot_gst_val")
                                htax = htax + row("tot_gst_val")
                                tax_loc = tax_loc + row("tot_gst_val")
                                amt_loc = amt_loc + row("grnd_tot")
                            ElseIf row("bill_to") = "Away" Then
                                cnt_cen = cnt_cen + 1
                                atax_cen = atax_cen + row("tot_gst_val")
                                atax = atax + row("tot_gst_val")
                                tax_cen = tax_cen + row("tot_gst_val")
                                amt_cen = amt_cen + row("grnd_tot")
                            End If
                        End If
                    Next
                    ' Intra-state tax is split evenly between state and central. For example, Home
                    ' invoices with 180 and 90 of tax give htax 270, so SGST and CGST are 135
                    ' each. An Away invoice with 50 of tax gives IGST 50, and the row's total tax
                    ' is 320.
                    ttl_sgst = htax / 2
                    ttl_cgst = htax / 2
                    ttl_igst = atax
                    ' Clearing here, after the B2B sums are done and before the first Add, removes
                    ' rows from any earlier run, so the grid holds only this run's rows.
                    frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows.Clear()
                    b2b = {"B2B", cnt, ttl_sgst, ttl_cgst, ttl_igst, ttl_tax, ttl_amt}
                    frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows.Add(b2b)

                    ' Only the per-category values are reset. The local and central sums are left
                    ' as they are, so they keep adding up for the footer.
                    ttl_sgst = 0
                    ttl_cgst = 0
                    ttl_igst = 0
                    ttl_tax = 0
                    ttl_amt = 0
                    htax = 0.0
                    atax = 0.0
                    cnt = 0

                    'CALC FOR B2cl---------------
                    For Each row As DataRow In filtersameda

                        ' B2C large takes invoices without a GSTIN (gstin N.A.) whose grand total
                        ' is above 250000, for both Home and Away. The amount test comes first,
                        ' and CDbl throws on a grnd_tot it cannot convert, which the Catch
                        ' reports.
                        If CDbl(row("grnd_tot")) > 250000 Then
                            invdate = row("inv_date")

                            If invdate.ToShortDateString = todat And row("gstin") = "N.A." Then
                                cnt = cnt + 1
                                ttl_tax = ttl_tax + row("tot_gst_val")
                                ttl_amt = ttl_amt + row("grnd_tot")
                                If row("bill_to") = "Home" Then

                                    tax_loc = tax_loc + row("tot_gst_val")
                                    amt_loc = amt_loc + row("grnd_tot")
                                    cnt_loc = cnt_loc + 1
                                    htax_loc = htax_loc + row("tot_gst_val")
                                    htax = htax + row("tot_gst_val")
                                ElseIf row("bill_to") = "Away" Then
                                    cnt_cen = cnt_cen + 1
                                    atax_cen = atax_cen + row("tot_gst_val")
                                    atax = atax + row("tot_gst_val")
                                    tax_cen = tax_cen + row("tot_gst_val")
                                    amt_cen = amt_cen + row("grnd_tot")
                                End If
                            End If
                        End If

                    Next

                    ttl_sgst = htax / 2
                    ttl_cgst = htax / 2
                    ttl_igst = atax
                    b2cl = {"B2C(Large)", cnt, ttl_sgst, ttl_cgst, ttl_igst, ttl_tax, ttl_amt}
                    frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows.Add(b2cl)

                    ttl_sgst = 0
                    ttl_cgst = 0
                    ttl_igst = 0
                    ttl_tax = 0
                    ttl_amt = 0
                    htax = 0.0
                    atax = 0.0
                    cnt = 0

                    'CALC FOR B2cs---------------
                    For Each row As DataRow In filtersameda
                        ' B2C small takes Home and Away invoices up to 250000 without a GSTIN. For
                        ' example, a Home invoice of 1200 with 216 of tax adds 1 to cnt and gives
                        ' SGST 108 and CGST 108.
                        If row("bill_to") = "Home" Or row("bill_to") = "Away" Then
                            If CDbl(row("grnd_tot")) <= 250000 Then
                                invdate = row("inv_date")

                                If invdate.ToShortDateString = todat And row("gstin") = "N.A." Then
                                    cnt = cnt + 1
                                    ttl_tax = ttl_tax + row("tot_gst_val")
                                    ttl_amt = ttl_amt + row("grnd_tot")
                                    If row("bill_to") = "Home" Then
                                        tax_loc = tax_loc + row("tot_gst_val")
                                        amt_loc = amt_loc + row("grnd_tot")
                                        cnt_loc = cnt_loc + 1
                                        htax_loc = htax_loc + row("tot_gst_val")
                                        htax = htax + row("tot_gst_val")
                                    ElseIf row("bill_to") = "Away" Then
                                        cnt_cen = cnt_cen + 1
                                        atax_cen = atax_cen + row("tot_gst_val")
                                        atax = atax + row("tot_gst_val")
                                        tax_cen = tax_cen + row("tot_gst_val")
                                        amt_cen = amt_cen + row("grnd_tot")
                                    End If

                                End If
                            End If

                        End If
                    Next

                    ttl_sgst = htax / 2
                    ttl_cgst = htax / 2
                    ttl_igst = atax
                    b2cs = {"B2C(Small)", cnt, ttl_sgst, ttl_cgst, ttl_igst, ttl_tax, ttl_amt}
                    frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows.Add(b2cs)

                    'CALC FOR others---------------

                    ttl_sgst = 0
                    ttl_cgst = 0
                    ttl_igst = 0
                    ttl_tax = 0
                    ttl_amt = 0
                    htax = 0.0
                    atax = 0.0
                    cnt = 0
                    For Each row As DataRow In filtersameda
                        invdate = row("inv_date")
                        If invdate.ToShortDateString = todat Then
                            ' Nil rated takes every invoice of the day whose total GST is exactly
                            ' zero, with or without a GSTIN and at any amount. Its tax columns are
                            ' therefore always zero, and only count and amount carry values.
                            If CDbl(row("tot_gst_val")) = 0.0 Then
                                cnt = cnt + 1
                                ttl_tax = ttl_tax + row("tot_gst_val")
                                ttl_amt = ttl_amt + row("grnd_tot")
                                If row("bill_to") = "Home" Then
                                    tax_loc = tax_loc + row("tot_gst_val")
                                    amt_loc = amt_loc + row("grnd_tot")
                                    cnt_loc = cnt_loc + 1
                                    htax_loc = htax_loc + row("tot_gst_val")
                                    htax = htax + row("tot_gst_val")
                                ElseIf row("bill_to") = "Away" Then
                                    cnt_cen = cnt_cen + 1
                                    atax_cen = atax_cen + row("tot_gst_val")
                                    atax = atax + row("tot_gst_val")
                                    tax_cen = tax_cen + row("tot_gst_val")
                                    amt_cen = amt_cen + row("grnd_tot")
                                End If
                            End If

                        End If
                    Next
                    ttl_sgst = htax / 2
                    ttl_cgst = htax / 2
                    ttl_igst = atax
                    others = {"NIL Rated", cnt, ttl_sgst, ttl_cgst, ttl_igst, ttl_tax, ttl_amt}

                    ' Any exception in this block, such as a failed conversion, ends it through
                    ' the Catch, which clears the grid and shows the error.
                    frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows.Add(others)
                Else
                    frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows.Clear()
                    lblclear()
                End If
            Catch ex As Exception
                frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows.Clear()
                lblclear()
                MsgBox(ex.Message)
            End Try

        ElseIf frmdat <> todat Then
            Try
                setzr()
                Dim todt, frmdt As Date
                ' ParseExact with the invariant culture accepts only a two-digit day, a
                ' three-letter English month and a two-digit year joined by hyphens. A picker text
                ' in any other shape throws, and the Catch then clears the grid and shows the
                ' error.
                todt = Date.ParseExact(todat, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                frmdt = Date.ParseExact(frmdat, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                Dim invdate As Date
                Dim myrw_date As String
                Dim sale_dt As Date
                ' This is the same deferred company filter as in the one-day path, and it is run
                ' again by Count and by each loop below.
                Dim filtersamedate = From txt In frmMain.dtsaleinfo.Rows
                        Let datarw = CType(txt, DataRow)
                        Where datarw.Item("cmpny_name") = My.Settings.company_selected
                        Select datarw
                If filtersamedate.Count > 0 Then

                    cnt = 0

                    'B2B
                    For Each row In filtersamedate
                        invdate = row("inv_date")
                        ' Round-tripping the invoice date through its short-date text drops the
                        ' time of day, so an invoice late on the last day still passes sale_dt <=
                        ' todt. It also needs the current culture's short-date pattern to be
                        ' dd-MMM-yy; otherwise ParseExact throws on the first row and the Catch
                        ' clears the grid.
                        myrw_date = invdate.ToShortDateString
                        sale_dt = Date.ParseExact(myrw_date, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                        ' Both ends of the range are inclusive. The GSTIN rule is the same as in
                        ' the one-day B2B loop.
                        If sale_dt >= frmdt And sale_dt <= todt And row("gstin") <> "N.A." Then
                            cnt = cnt + 1
                            ttl_tax = ttl_tax + row("tot_gst_val")
                            ttl_amt = ttl_amt + row("grnd_tot")
                            If row("bill_to") = "Home" Then
                                cnt_loc = cnt_loc + 1
                                htax_loc = htax_loc + row("tot_gst_val")
                                htax = htax + row("tot_gst_val")
                                tax_loc = tax_loc + row("tot_gst_val")
                                amt_loc = amt_loc + row("grnd_tot")
                            ElseIf row("bill_to") = "Away" Then
                                cnt_cen = cnt_cen + 1
                                atax_cen = atax_cen + row("tot_gst_val")
                                atax = atax + row("tot_gst_val")
                                tax_cen = tax_cen + row("tot_gst_val")
                                amt_cen = amt_cen + row("grnd_tot")
                            End If

                        End If
                    Next
                    ttl_sgst = htax / 2
                    ttl_cgst = htax / 2
                    ttl_igst = atax


                    frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows.Clear()
                    b2b = {"B2B", cnt, ttl_sgst, ttl_cgst, ttl_igst, ttl_tax, ttl_amt}
                    frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows.Add(b2b)


                    ttl_sgst = 0
                    ttl_cgst = 0
                    ttl_igst = 0
                    ttl_tax = 0
                    ttl_amt = 0
                    htax = 0.0
                    atax = 0.0
                    cnt = 0

                    'CALC FOR B2cl---------------


                    For Each row In filtersamedate


                        ' The date is parsed only for invoices over 250000, so in this loop a date
                        ' that cannot be parsed on a smaller invoice never stops it.
                        If CDbl(row("grnd_tot")) > 250000 Then
                            invdate = row("inv_date")
                            myrw_date = invdate.ToShortDateString
                            sale_dt = Date.ParseExact(myrw_date, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)

                            If sale_dt >= frmdt And sale_dt <= todt And row("gstin") = "N.A." Then
                                cnt = cnt + 1
                                ttl_tax = ttl_tax + row("tot_gst_val")
                                ttl_amt = ttl_amt + row("grnd_tot")
                                If row("bill_to") = "Home" Then
                                    cnt_loc = cnt_loc + 1
                                    htax_loc = htax_loc + row("tot_gst_val")
                                    htax = htax + row("tot_gst_val")
                                    tax_loc = tax_loc + row("tot_gst_val")
                                    amt_loc = amt_loc + row("grnd_tot")

                                ElseIf row("bill_to") = "Away" Then
                                    cnt_cen = cnt_cen + 1
                                    atax_cen = atax_cen + row("tot_gst_val")
                                    atax = atax + row("tot_gst_val")
                                    tax_cen = tax_cen + row("tot_gst_val")
                                    amt_cen = amt_cen + row("grnd_tot")
                                End If

                            End If

                        End If
                    Next


                    ttl_sgst = htax / 2
                    ttl_cgst = htax / 2
                    ttl_igst = atax
                    b2cl = {"B2C(Large)", cnt, ttl_sgst, ttl_cgst, ttl_igst, ttl_tax, ttl_amt}
                    frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows.Add(b2cl)


                    ttl_sgst = 0
                    ttl_cgst = 0
                    ttl_igst = 0
                    ttl_tax = 0
                    ttl_amt = 0
                    htax = 0.0
                    atax = 0.0

                    'CALC FOR B2CS------------


                    cnt = 0
                    For Each row In filtersamedate
                        ' This takes Home and Away invoices up to 250000 without a GSTIN, so
                        ' ttl_igst here comes from the Away tax gathered in atax.
                        If row("bill_to") = "Home" Or row("bill_to") = "Away" Then
                            If CDbl(row("grnd_tot")) <= 250000 Then
                                invdate = row("inv_date")
                                myrw_date = invdate.ToShortDateString
                                sale_dt = Date.ParseExact(myrw_date, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)


                                If sale_dt >= frmdt And sale_dt <= todt And row("gstin") = "N.A." Then
                                    cnt = cnt + 1
                                    ttl_tax = ttl_tax + row("tot_gst_val")
                                    ttl_amt = ttl_amt + row("grnd_tot")
                                    If row("bill_to") = "Home" Then
                                        cnt_loc = cnt_loc + 1
                                        htax_loc = htax_loc + row("tot_gst_val")
                                        htax = htax + row("tot_gst_val")
                                        tax_loc = tax_loc + row("tot_gst_val")
                                        amt_loc = amt_loc + row("grnd_tot")
                                    ElseIf row("bill_to") = "Away" Then
                                        cnt_cen = cnt_cen + 1
                                        atax_cen = atax_cen + row("tot_gst_val")
                                        atax = atax + row("tot_gst_val")
                                        tax_cen = tax_cen + row("tot_gst_val")
                                        amt_cen = amt_cen + row("grnd_tot")
                                    End If

                                End If
                            End If
                        End If

                    Next

                    ttl_sgst = htax / 2
                    ttl_cgst = htax / 2
                    ttl_igst = atax
                    b2cs = {"B2C(Small)", cnt, ttl_sgst, ttl_cgst, ttl_igst, ttl_tax, ttl_amt}
                    frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows.Add(b2cs)


                    'CALC FOR others---------------


                    ttl_sgst = 0
                    ttl_cgst = 0
                    ttl_igst = 0
                    ttl_tax = 0
                    ttl_amt = 0
                    htax = 0.0
                    atax = 0.0

                    cnt = 0
                    ' This loop parses every row's date before testing the tax, so one row that
                    ' fails to parse stops it before the NIL Rated row is added.
                    For Each row In filtersamedate
                        invdate = row("inv_date")
                        myrw_date = invdate.ToShortDateString
                        sale_dt = Date.ParseExact(myrw_date, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                        If sale_dt >= frmdt And sale_dt <= todt Then


                            If CDbl(row("tot_gst_val")) = 0.0 Then

                                cnt = cnt + 1
                                ttl_tax = ttl_tax + row("tot_gst_val")
                                ttl_amt = ttl_amt + row("grnd_tot")
                                If row("bill_to") = "Home" Then
                                    cnt_loc = cnt_loc + 1
                                    htax_loc = htax_loc + row("tot_gst_val")
                                    htax = htax + row("tot_gst_val")
                                    tax_loc = tax_loc + row("tot_gst_val")
                                    amt_loc = amt_loc + row("grnd_tot")
                                ElseIf row("bill_to") = "Away" Then
                                    cnt_cen = cnt_cen + 1
                                    atax_cen = atax_cen + row("tot_gst_val")
                                    atax = atax + row("tot_gst_val")
                                    tax_cen = tax_cen + row("tot_gst_val")
                                    amt_cen = amt_cen + row("grnd_tot")
                                End If

                            End If
                        End If


                    Next


                    ttl_sgst = htax / 2
                    ttl_cgst = htax / 2
                    ttl_igst = atax
                    others = {"NIL Rated", cnt, ttl_sgst, ttl_cgst, ttl_igst, ttl_tax, ttl_amt}

                    frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows.Add(others)
                Else
                    frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows.Clear()
                    lblclear()
                End If
            Catch ex As Exception
                frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows.Clear()
                lblclear()
                MsgBox(ex.Message)
            End Try

        End If

        ' The footer sums the grid rather than the accumulators, so its grand totals match the
        ' rows shown. cnt_tot and the other *_tot values are added to as they stand after setzr;
        ' this method does not zero them. Each cell holds text, which the late-bound additions
        ' turn back into numbers.
        If frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows.Count > 0 Then
            Try

                ' The cell names count, sgst, cgst, igst, invoice_amt and total_tax must match the
                ' grid's column names. A name that does not match throws, and the empty Catch then
                ' leaves every label as it was.
                For ucrow As Integer = 0 To frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows.Count - 1
                    cnt_tot = cnt_tot + frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows(ucrow).Cells("count").Value()
                    sgst_tot = sgst_tot + frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows(ucrow).Cells("sgst").Value()
                    cgst_tot = cgst_tot + frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows(ucrow).Cells("cgst").Value()
                    igst_tot = igst_tot + frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows(ucrow).Cells("igst").Value()
                    amt_tot = amt_tot + frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows(ucrow).Cells("invoice_amt").Value()
                    tax_tot = tax_tot + frmMain.Uc_gst_return_summary1.dgv_gst_summary.Rows(ucrow).Cells("total_tax").Value()
                Next
                ' Local SGST and CGST come from htax_loc, which gathered Home tax from every
                ' category loop. With 270 of Home tax across all categories, each label shows 135.
                ' Central IGST is atax_cen taken whole.
                sgst_loc = htax_loc / 2
                cgst_loc = htax_loc / 2
                igst_cen = atax_cen

                frmMain.Uc_gst_return_summary1.lblsgst.Text = sgst_tot
                frmMain.Uc_gst_return_summary1.lblcgst.Text = cgst_tot
                frmMain.Uc_gst_return_summary1.lbligst.Text = igst_tot
                frmMain.Uc_gst_return_summary1.lblamount.Text = amt_tot
                frmMain.Uc_gst_return_summary1.lbltax.Text = tax_tot
                frmMain.Uc_gst_return_summary1.lblcount.Text = cnt_tot
                frmMain.Uc_gst_return_summary1.lbl_localsgst.Text = sgst_loc
                frmMain.Uc_gst_return_summary1.lbl_localcgst.Text = cgst_loc
                ' Local sales carry no integrated tax, and interstate sales carry no state or
                ' central tax, so those labels show a dash instead of a number.
                frmMain.Uc_gst_return_summary1.lbl_localigst.Text = "  -"
                frmMain.Uc_gst_return_summary1.lbl_localamt.Text = amt_loc
                frmMain.Uc_gst_return_summary1.lbl_localtax.Text = tax_loc
                frmMain.Uc_gst_return_summary1.lbl_localcount.Text = cnt_loc

                frmMain.Uc_gst_return_summary1.lbl_centralsgst.Text = "  -"
                frmMain.Uc_gst_return_summary1.lbl_centralcgst.Text = "  -"
                frmMain.Uc_gst_return_summary1.lbl_centraligst.Text = igst_cen
                frmMain.Uc_gst_return_summary1.lbl_centralamt.Text = amt_cen
                frmMain.Uc_gst_return_summary1.lbl_centraltax.Text = tax_cen
                frmMain.Uc_gst_return_summary1.lbl_centralcount.Text = cnt_cen

            Catch ex As Exception

            End Try
        End If

    End Sub


End Module
