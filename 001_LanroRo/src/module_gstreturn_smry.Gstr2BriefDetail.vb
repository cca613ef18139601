Imports System.Globalization
Imports System.Linq
Partial Module module_gstreturn_smry

    ''' <summary>
    ''' Entry point for the detail view; its output depends on which rows are selected in
    ''' dgv_gst_summary and on the text format of the two date pickers.
    ''' </summary>
    Public Sub smry_detailgstr2()
        Dim hasdata As Boolean = True
        For Each row As DataGridViewRow In frmMain.Uc_gstr2_smry1.dgv_gst_summary.SelectedRows
            ' hasdata is overwritten on every pass, so only the last selected row decides; an
            ' empty or "0" count blocks the listing, and no selected rows leaves it True.
            If frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows(row.Index).Cells("count").Value = "" Or frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows(row.Index).Cells("count").Value = "0" Then hasdata = False Else hasdata = True
        Next
        If hasdata = True Then
            ' Runs before any of the accumulators below are added to.
            setzr()
            Dim desc As String
            lblgstr2_setblk()
            frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Clear()
            ' Dates are kept as picker text because the To date is later compared as a string with
            ' each invoice's short date string.
            todat = frmMain.Uc_gstr2_smry1.dtpTo.Text
            frmdat = frmMain.Uc_gstr2_smry1.dtpFrom.Text
            frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.Show()
            ' When several rows are selected, desc and the combo end up holding the last row's
            ' description, and only that one is listed.
            For Each row As DataGridViewRow In frmMain.Uc_gstr2_smry1.dgv_gst_summary.SelectedRows
                desc = frmMain.Uc_gstr2_smry1.dgv_gst_summary.Rows(row.Index).Cells("description").Value
                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.cmb_desc.SelectedItem = desc
                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbldate.Text = frmMain.Uc_gstr2_smry1.dtpFrom.Text + "  to  " + frmMain.Uc_gstr2_smry1.dtpTo.Text
            Next
            ' ParseExact requires a two-digit day, a three-letter invariant month abbreviation and
            ' a two-digit year; picker text in any other shape throws here.
            Dim todat1 As DateTime = DateTime.ParseExact(todat, "dd-MMM-yy", CultureInfo.InvariantCulture)
            Dim frmdat1 As DateTime = DateTime.ParseExact(frmdat, "dd-MMM-yy", CultureInfo.InvariantCulture)
            ' Deferred LINQ query; Count and each For Each below enumerate the company's purchase
            ' rows again.
            Dim query As IEnumerable(Of DataRow) = (From txt As DataRow In frmMain.dtpurinfo.Rows Where txt("cmpny_name") = My.Settings.company_selected)
            If query.Count > 0 Then
                ' desc must be exactly "B2B" or "NIL Rated"; any other description lists nothing,
                ' and the labels keep their dashes.
                If desc = "B2B" Then
                    frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Clear()
                    sl = 0
                    For Each row As DataRow In query
                        Dim pur_dat As Date = row("inv_date")
                        Dim purdat As String = pur_dat.ToShortDateString()
                        ' The short date string must also fit "dd-MMM-yy", so the invoice date
                        ' shape is tied to the current culture's short date pattern.
                        Dim purdate As DateTime = DateTime.ParseExact(purdat, "dd-MMM-yy", CultureInfo.InvariantCulture)
                        ' An exact text match with the To date is tried first; otherwise the
                        ' ElseIf below checks the inclusive From..To range, and both branches add
                        ' the row in the same way. Rows whose gstin is "N.A." are excluded from
                        ' both.
                        If pur_dat.ToShortDateString = todat And row("gstin") <> "N.A." Then
                            sl = sl + 1
                            ' Every value is converted to String for Rows.Add, so the grid holds
                            ' text and the totals loop later converts it back to numbers.
                            Dim b2b() As String = {sl, row("sup_name"), row("gstin"), row("bill_from"), purdat, row("invoice_no"), row("tot_amt"), row("tot_gst_val")}
                            frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Add(b2b)
                            If row("bill_from") = "Home" Then
                                cnt_loc = cnt_loc + 1
                                amt_loc = amt_loc + row("tot_amt")
                                tax_loc = tax_loc + row("tot_gst_val")
                            Else
                                cnt_cen = cnt_cen + 1
                                amt_cen = amt_cen + row("tot_amt")
                                tax_cen = tax_cen + row("tot_gst_val")
                            End If
                        ElseIf purdate >= frmdat1 And purdate <= todat1 And row("gstin") <> "N.A." Then
                            sl = sl + 1
                            Dim b2b() As String = {sl, row("sup_name"), row("gstin"), row("bill_from"), purdat, row("invoice_no"), row("tot_amt"), row("tot_gst_val")}
                            frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Add(b2b)
                            If row("bill_from") = "Home" Then
                                cnt_loc = cnt_loc + 1
                                amt_loc = amt_loc + row("tot_amt")
                                tax_loc = tax_loc + row("tot_gst_val")
                            Else
                                cnt_cen = cnt_cen + 1
                                amt_cen = amt_cen + row("tot_amt")
                                tax_cen = tax_cen + row("tot_gst_val")
                            End If
                        End If
                    Next

                ElseIf desc = "NIL Rated" Then
                    sl = 0
                    frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Clear()
                    For Each row As DataRow In query
                        Dim pur_dat As Date = row("inv_date")
                        Dim purdat As String = pur_dat.ToShortDateString()
                        Dim purdate As DateTime = DateTime.ParseExact(purdat, "dd-MMM-yy", CultureInfo.InvariantCulture)
                        If pur_dat.ToShortDateString = todat Then
                            ' Zero tax is the only NIL test, so rows with gstin "N.A." are listed
                            ' here, unlike in B2B.
                            If CDbl(row("tot_gst_val")) = 0 Then
                                sl = sl + 1
                                ' This uses the parsed DateTime purdate, not the purdat text used
                                ' in B2B, so the date column shows the DateTime's default string
                                ' form.
                                Dim nil() As String = {sl, row("sup_name"), row("gstin"), row("bill_from"), purdate, row("invoice_no"), row("tot_amt"), row("tot_gst_val")}
                                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Add(nil)
                                If row("bill_from") = "Home" Then
                                    cnt_loc = cnt_loc + 1
                                    amt_loc = amt_loc + row("tot_amt")
                                    tax_loc = tax_loc + row("tot_gst_val")
                                Else
                                    cnt_cen = cnt_cen + 1
                                    amt_cen = amt_cen + row("tot_amt")
                                    tax_cen = tax_cen + row("tot_gst_val")
                                End If
                            End If
                        ElseIf purdate >= frmdat1 And purdate <= todat1 Then
                            If CDbl(row("tot_gst_val")) = 0 Then
                                sl = sl + 1
                                Dim nil() As String = {sl, row("sup_name"), row("gstin"), row("bill_from"), purdate, row("invoice_no"), row("tot_amt"), row("tot_gst_val")}
                                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Add(nil)
                                If row("bill_from") = "Home" Then
                                    cnt_loc = cnt_loc + 1
                                    amt_loc = amt_loc + row("tot_amt")
                                    tax_loc = tax_loc + row("tot_gst_val")
                                Else
                                    cnt_cen = cnt_cen + 1
                                    amt_cen = amt_cen + row("tot_amt")
                                    tax_cen = tax_cen + row("tot_gst_val")
                                End If
                            End If
                        End If
                    Next

                End If
            End If

            ' Without grid rows, this block is skipped and every label keeps the dash from
            ' lblgstr2_setblk.
            If frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Count > 0 Then
                For i As Integer = 0 To frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Count - 1
                    ' The count is set to the row count on every pass, so it ends equal to the
                    ' number of listed rows.
                    cnt_tot = frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Count
                    ' Cells are summed onto the current amt_tot; for example, bill amounts of 100
                    ' and 250 add 350, while cnt_tot becomes 2.
                    amt_tot = amt_tot + frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows(i).Cells("billamt").Value
                    tax_tot = tax_tot + frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows(i).Cells("taxamt").Value
                Next
                ' Double values are converted implicitly to label text.
                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lblbillamt.Text = amt_tot
                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbltaxamt.Text = tax_tot
                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lblin_no.Text = cnt_tot

                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_localbillamt.Text = amt_loc
                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_localtaxamt.Text = tax_loc
                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_localin_no.Text = cnt_loc

                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_centralbillamt.Text = amt_cen
                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_centraltaxamt.Text = tax_cen
                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_centralin_no.Text = cnt_cen
            End If

        Else
            MessageBox.Show("No data has been found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub
    ''' <summary>
    ''' Puts "  -" into all nine total labels so that figures from an earlier summary do not stay
    ''' visible when the new listing is empty.
    ''' </summary>
    Public Sub lblgstr2_setblk()
        frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lblbillamt.Text = "  -"
        frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbltaxamt.Text = "  -"
        frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lblin_no.Text = "  -"
        frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_localbillamt.Text = "  -"
        frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_localtaxamt.Text = "  -"
        frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_localin_no.Text = "  -"
        frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_centralbillamt.Text = "  -"
        frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_centraltaxamt.Text = "  -"
        frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_centralin_no.Text = "  -"
    End Sub
End Module
