Partial Module module_gstreturn_smry


    ''' <summary>
    ''' Clears the grid, then filters the company's purchase rows by date range and by the selected
    ''' description. It adds the matching rows to the grid while adding to the local or inter-state
    ''' totals, then writes all totals to the labels.
    ''' </summary>
    Public Sub ful_descrption_gstr2()
        setzr()
        lblgstr2_setblk()
        frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Clear()

        ' Both picker texts must be in dd-MMM-yy form with an English month name; otherwise
        ' ParseExact throws here, outside any Try, before any bill is read.
        todat = frmMain.Uc_gstr2_smry1.dtpTo.Text
        frmdat = frmMain.Uc_gstr2_smry1.dtpFrom.Text
        Dim billdate As Date
        Dim uptoDte, frmDte As Date
        Dim sel_item As String
        sel_item = frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.cmb_desc.SelectedItem
        uptoDte = Date.ParseExact(todat, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
        'CALCULATE THE FROM DATE
        frmDte = Date.ParseExact(frmdat, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)


        ' The query is deferred, so it is evaluated by Count and again by each For Each loop; only
        ' rows for the company in My.Settings.company_selected pass.
        Dim result = From txt As DataRow In frmMain.dtpurinfo.Rows
                     Where txt.Item("cmpny_name") = My.Settings.company_selected
        If result.Count > 0 Then

            ' Any selection other than "B2B" or "NIL Rated" leaves the grid empty, so nothing
            ' further happens except the closing setzr call.
            If sel_item = "B2B" Then
                Try
                    frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Clear()
                    sl = 0
                    Dim bind As String

                    For Each es As DataRow In result

                        '                               DATE TAKEN FROM DATABASE

                        billdate = CDate(es("inv_date"))
                        bind = (billdate.ToShortDateString()) 'date loaded in datatable as shortdate
                        ' The machine's short date format must also be dd-MMM-yy; if not,
                        ' ParseExact throws and the Catch ends the loop, clears the grid and shows
                        ' the error.
                        Dim cnv As Date = Date.ParseExact(bind, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)

                        ' A bill dated on the to-date is taken by this text match; any other bill
                        ' is then tested against the inclusive range below. Example: for a range
                        ' from the 1st to the 31st, a bill on the 31st matches here and a bill on
                        ' the 15th matches the range test. B2B bills must carry a gstin other than
                        ' "N.A.".
                        If billdate.ToShortDateString = todat And es("gstin") <> "N.A." Then
                            sl += 1
                            ' Column order is serial, supplier, gstin, bill_from, date, invoice
                            ' number, bill amount, tax; the later total loop reads the last two
                            ' columns back by name.
                            Dim arr As String() = {sl, es("sup_name"), es("gstin"), es("bill_from"), bind, es("invoice_no"), es("tot_amt"), es("tot_gst_val")}
                            frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Add(arr)

                            If es("bill_from") = "Home" Then
                                cnt_loc += 1
                                amt_loc += es("tot_amt")
                                tax_loc += es("tot_gst_val")
                            Else
                                cnt_cen += 1
                                amt_cen += es("tot_amt")
                                tax_cen += es("tot_gst_val")
                            End If


                        ElseIf cnv >= frmDte And cnv <= uptoDte And es("gstin") <> "N.A." Then
                            sl += 1

                            Dim arr As String() = {sl, es("sup_name"), es("gstin"), es("bill_from"), bind, es("invoice_no"), es("tot_amt"), es("tot_gst_val")}
                            frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Add(arr)

                            If es("bill_from") = "Home" Then
                                cnt_loc += 1
                                amt_loc += es("tot_amt")
                                tax_loc += es("tot_gst_val")
                            Else
                                cnt_cen += 1
                                amt_cen += es("tot_amt")
                                tax_cen += es("tot_gst_val")
                            End If

                        End If
                    Next
                Catch ex As Exception
                    frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Clear()
                    MsgBox(ex.Message)
                End Try


            ElseIf sel_item = "NIL Rated" Then
                Dim bind As String
                Try
                    sl = 0
                    frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Clear()

                    For Each es As DataRow In result

                        '                               DATE TAKEN FROM DATABASE

                        billdate = CDate(es("inv_date"))
                        bind = (billdate.ToShortDateString()) 'date loaded in datatable as shortdate
                        Dim cnv As Date = Date.ParseExact(bind, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                        If billdate.ToShortDateString = todat Then
                            ' Nil-rated means total GST value equal to 0; unlike B2B, there is no
                            ' gstin test, so bills with gstin "N.A." are included.
                            If CDbl(es("tot_gst_val")) = 0 Then

                                sl += 1
                                ' The date column receives cnv, a Date converted to text, rather
                                ' than the bind string used by B2B.
                                Dim arr As String() = {sl, es("sup_name"), es("gstin"), es("bill_from"), cnv, es("invoice_no"), es("tot_amt"), es("tot_gst_val")}
                                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Add(arr)

                                If es("bill_from") = "Home" Then
                                    cnt_loc += 1
                                    amt_loc += es("tot_amt")
                                    tax_loc += es("tot_gst_val")
                                Else
                                    cnt_cen += 1
                                    amt_cen += es("tot_amt")
                                    tax_cen += es("tot_gst_val")
                                End If


                            End If
                        ElseIf cnv >= frmDte And cnv <= uptoDte Then
                            If CDbl(es("tot_gst_val")) = 0 Then

                                sl += 1

                                Dim arr As String() = {sl, es("sup_name"), es("gstin"), es("bill_from"), cnv, es("invoice_no"), es("tot_amt"), es("tot_gst_val")}
                                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Add(arr)

                                If es("bill_from") = "Home" Then
                                    cnt_loc += 1
                                    amt_loc += es("tot_amt")
                                    tax_loc += es("tot_gst_val")
                                Else
                                    cnt_cen += 1
                                    amt_cen += es("tot_amt")
                                    tax_cen += es("tot_gst_val")
                                End If


                            End If
                        End If

                    Next
                Catch ex As Exception
                    frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Clear()
                    MsgBox(ex.Message)
                End Try
            End If
        End If
        ' The totals are only written when at least one row was listed; with an empty grid the
        ' labels keep their earlier text.
        If frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Count > 0 Then
            Try
                For i As Integer = 0 To frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Count - 1
                    ' The assignment repeats on every pass with the same row count.
                    cnt_tot = frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows.Count
                    ' The cell text is converted to Double by late binding; a non-numeric cell
                    ' throws, and the Catch then skips writing every label below.
                    amt_tot += (frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows(i).Cells("billamt").Value)
                    tax_tot += (frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.dgv_gst_brfsummary.Rows(i).Cells("taxamt").Value)

                Next
                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lblbillamt.Text = amt_tot
                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbltaxamt.Text = tax_tot
                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lblin_no.Text = cnt_tot

                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_localbillamt.Text = amt_loc
                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_localtaxamt.Text = tax_loc
                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_localin_no.Text = cnt_loc

                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_centralbillamt.Text = amt_cen
                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_centraltaxamt.Text = tax_cen
                frmMain.Uc_gstr2_smry1.Uc_gstr2_smrybrf1.lbl_centralin_no.Text = cnt_cen
            Catch ex As Exception
            End Try
        End If
        ' setzr runs again after the labels are written.
        setzr()
    End Sub

    'gstr3

    Public Sub fillDescInGSTR3()
        ' Clearing first means repeated calls leave exactly six title rows, each placed in the
        ' grid's first column.
        frmMain.Uc_gstr3B1.dgvGSTR.Rows.Clear()
        frmMain.Uc_gstr3B1.dgvGSTR.Rows.Add("3.1 Details of outward supplies & inward supplies liable to reverse charges")
        frmMain.Uc_gstr3B1.dgvGSTR.Rows.Add("3.2 Inter-State supplies")
        frmMain.Uc_gstr3B1.dgvGSTR.Rows.Add("4 ELIGIBLE ITC")
        frmMain.Uc_gstr3B1.dgvGSTR.Rows.Add("5 Value of exempt , nil-rated & non-gst inward supplies")
        frmMain.Uc_gstr3B1.dgvGSTR.Rows.Add("6.1 Payment of Tax")
        frmMain.Uc_gstr3B1.dgvGSTR.Rows.Add("6.2 TDS/TCS Credit")


    End Sub

End Module
