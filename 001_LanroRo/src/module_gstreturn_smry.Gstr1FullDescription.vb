Partial Module module_gstreturn_smry
    ''' <summary>
    ''' Takes no parameters and reads everything from frmMain's controls and table. If the combo has
    ''' no selection, or text other than the four tested values, no branch matches and the grid
    ''' stays empty.
    ''' </summary>
    Public Sub ful_descrption()
        setzr()
        Call lblbrfzr()
        ' The grid is cleared before any input is read, so an empty result never leaves the
        ' previous listing on screen.
        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Clear()
        todat = frmMain.Uc_gst_return_summary1.dtpTo.Text
        frmdat = frmMain.Uc_gst_return_summary1.dtpFrom.Text
        Dim dat As Date
        Dim getsel As String = frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.cmb_desc.SelectedItem
        ' Both picker texts must be in dd-MMM-yy form with invariant (English) month
        ' abbreviations. Any other text throws here, outside every Try, so the exception leaves
        ' this method.
        Dim tod_ins As Date = Date.ParseExact(todat, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
        Dim frmd_ins As Date = Date.ParseExact(frmdat, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)

        ' Deferred query: the Count below and each For Each run it again over dtsaleinfo, so each
        ' pass sees the table's current rows.
        Dim checkdt = From txt As DataRow In frmMain.dtsaleinfo.Rows
                      Where txt("cmpny_name") = My.Settings.company_selected

        ' With no rows for the selected company, control goes straight to the totals block, which
        ' finds an empty grid and leaves the labels as they are.
        If checkdt.Count > 0 Then
            If getsel = "B2B" Then
                ' Any exception inside the loop ends it and is discarded; rows and sums already
                ' added stay in place.
                Try


                    frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Clear()
                    sl = 0
                    For Each row In checkdt
                        dat = row("inv_date")
                        Dim fdt = dat.ToShortDateString
                        ' fdt comes from ToShortDateString, which uses the current culture, so
                        ' this parse only succeeds when that culture's short date pattern gives
                        ' dd-MMM-yy text. Otherwise it throws and the Catch ends the loop.
                        Dim dttimm = Date.ParseExact(fdt, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                        ' An invoice whose short date text equals the To picker text is taken
                        ' without the range test. The ElseIf covers the range from frmd_ins to
                        ' tod_ins, inclusive at both ends. B2B here means any gstin other than the
                        ' literal "N.A.".
                        If (dat.ToShortDateString = todat) And (row("gstin") <> "N.A.") Then
                            sl += 1
                            ' The array is typed String, so sl and the row values are converted to
                            ' text on assignment.
                            Dim arowval() As String = {sl, row("cust_name"), row("gstin"), row("bill_to"), fdt, row("invoice_no"), row("tot_amt"), row("tot_gst_val")}
                            frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Add(arowval)

                            If row("bill_to") = "Home" Then
                                cnt_loc += 1
                                amt_loc += row("tot_amt")
                                tax_loc += row("tot_gst_val")
                            Else
                                cnt_cen += 1
                                amt_cen += row("tot_amt")
                                tax_cen += row("tot_gst_val")
                            End If

                        ElseIf (dttimm >= frmd_ins And dttimm <= tod_ins) And (row("gstin") <> "N.A.") Then
                            sl += 1
                            Dim arowval() As String = {sl, row("cust_name"), row("gstin"), row("bill_to"), fdt, row("invoice_no"), row("tot_amt"), row("tot_gst_val")}
                            frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Add(arowval)

                            If row("bill_to") = "Home" Then
                                cnt_loc += 1
                                amt_loc += row("tot_amt")
                                tax_loc += row("tot_gst_val")
                            Else
                                cnt_cen += 1
                                amt_cen += row("tot_amt")
                                tax_cen += row("tot_gst_val")
                            End If


                        End If
                    Next
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

            ElseIf getsel = "B2C(Large)" Then
                Try
                    sl = 0
                    frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Clear()
                    For Each row In checkdt
                        ' Large B2C needs a grand total strictly above 250000 and gstin "N.A.".
                        ' For example, 300000 qualifies here, while exactly 250000 is left to the
                        ' small list.
                        If row("grnd_tot") > 250000 Then

                            dat = row("inv_date")
                            Dim fdt = dat.ToShortDateString
                            Dim dttimm = Date.ParseExact(fdt, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                            If (dat.ToShortDateString = todat) And (row("gstin") = "N.A.") Then
                                sl += 1
                                Dim arowval() As String = {sl, row("cust_name"), row("gstin"), row("bill_to"), fdt, row("invoice_no"), row("tot_amt"), row("tot_gst_val")}
                                frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Add(arowval)

                                If row("bill_to") = "Home" Then
                                    cnt_loc += 1
                                    amt_loc += row("tot_amt")
                                    tax_loc += row("tot_gst_val")
                                Else
                                    cnt_cen += 1
                                    amt_cen += row("tot_amt")
                                    tax_cen += row("tot_gst_val")
                                End If

                            ElseIf (dttimm >= frmd_ins And dttimm <= tod_ins) And (row("gstin") = "N.A.") Then

                                sl += 1
                                Dim arowval() As String = {sl, row("cust_name"), row("gstin"), row("bill_to"), fdt, row("invoice_no"), row("tot_amt"), row("tot_gst_val")}
                                frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Add(arowval)
                                If row("bill_to") = "Home" Then
                                    cnt_loc += 1
                                    amt_loc += row("tot_amt")
                                    tax_loc += row("tot_gst_val")
                                Else
                                    cnt_cen += 1
                                    amt_cen += row("tot_amt")
                                    tax_cen += row("tot_gst_val")
                                End If

                            End If
                        End If
                    Next
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

            ElseIf getsel = "B2C(Small)" Then
                Try
                    sl = 0
                    frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Clear()
                    For Each row In checkdt
                        ' Small B2C takes Home and Away invoices with a grand total up to 250000;
                        ' the gstin and date conditions are tested inside.
                        If row("bill_to") = "Home" Or row("bill_to") = "Away" Then
                            If row("grnd_tot") <= 250000 Then

                                dat = row("inv_date")
                                Dim fdt = dat.ToShortDateString
                                Dim dttimm = Date.ParseExact(fdt, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                                If (dat.ToShortDateString = todat) And (row("gstin") = "N.A.") Then
                                    sl += 1
                                    Dim arowval() As String = {sl, row("cust_name"), row("gstin"), row("bill_to"), fdt, row("invoice_no"), row("tot_amt"), row("tot_gst_val")}
                                    frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Add(arowval)
                                    If row("bill_to") = "Home" Then
                                        cnt_loc += 1
                                        amt_loc += row("tot_amt")
                                        tax_loc += row("tot_gst_val")
                                    Else
                                        cnt_cen += 1
                                        amt_cen += row("tot_amt")
                                        tax_cen += row("tot_gst_val")
                                    End If

                                ElseIf (dttimm >= frmd_ins And dttimm <= tod_ins) And (row("gstin") = "N.A.") Then

                                    sl += 1
                                    Dim arowval() As String = {sl, row("cust_name"), row("gstin"), row("bill_to"), fdt, row("invoice_no"), row("tot_amt"), row("tot_gst_val")}
                                    frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Add(arowval)

                                    If row("bill_to") = "Home" Then
                                        cnt_loc += 1
                                        amt_loc += row("tot_amt")
                                        tax_loc += row("tot_gst_val")
                                    Else
                                        cnt_cen += 1
                                        amt_cen += row("tot_amt")
                                        tax_cen += row("tot_gst_val")
                                    End If

                                End If
                            End If
                        End If
                    Next
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

            ElseIf getsel = "NIL Rated" Then
                Try
                    sl = 0
                    frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Clear()
                    For Each row In checkdt
                        dat = row("inv_date")

                        Dim fdt = dat.ToShortDateString
                        Dim dttimm = Date.ParseExact(fdt, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                        If dat.ToShortDateString = todat Then
                            ' Nil rated means tot_gst_val equals 0, whatever the gstin, so these
                            ' rows add nothing to either tax total.
                            If row("tot_gst_val") = 0 Then
                                sl += 1

                                ' This branch fills the date column with dttimm, the parsed Date
                                ' converted to text in the current culture, instead of the fdt
                                ' string used by the other categories.
                                Dim arowval() As String = {sl, row("cust_name"), row("gstin"), row("bill_to"), dttimm, row("invoice_no"), row("tot_amt"), row("tot_gst_val")}
                                frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Add(arowval)

                                If row("bill_to") = "Home" Then
                                    cnt_loc += 1
                                    amt_loc += row("tot_amt")
                                    tax_loc += row("tot_gst_val")
                                Else
                                    cnt_cen += 1
                                    amt_cen += row("tot_amt")
                                    tax_cen += row("tot_gst_val")
                                End If

                            End If
                        ElseIf (dttimm >= frmd_ins And dttimm <= tod_ins) Then
                            If row("tot_gst_val") = 0 Then
                                sl += 1
                                Dim arowval() As String = {sl, row("cust_name"), row("gstin"), row("bill_to"), dttimm, row("invoice_no"), row("tot_amt"), row("tot_gst_val")}
                                frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Add(arowval)

                                If row("bill_to") = "Home" Then
                                    cnt_loc += 1
                                    amt_loc += row("tot_amt")
                                    tax_loc += row("tot_gst_val")
                                Else
                                    cnt_cen += 1
                                    amt_cen += row("tot_amt")
                                    tax_cen += row("tot_gst_val")
                                End If

                            End If
                        End If

                    Next
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

            End If
        End If
        ' The totals are derived only when the grid holds at least one row.
        If frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Count > 0 Then
            Try
                For i As Integer = 0 To frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Count - 1
                    ' cnt_tot is set to the grid row count on every pass, so it ends as the number
                    ' of listed invoices. amt_tot and tax_tot are summed from the grid cells named
                    ' billamt and taxamt, not from the local and central fields.
                    cnt_tot = frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows.Count

                    amt_tot += frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows(i).Cells("billamt").Value
                    tax_tot += frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.dgv_gst_brfsummary.Rows(i).Cells("taxamt").Value

                Next

                ' Overall totals come from the grid cells, while the local and central labels show
                ' the loop's tot_amt and tot_gst_val sums; all are Doubles converted to text on
                ' assignment.
                frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lblbillamt.Text = amt_tot
                frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbltaxamt.Text = tax_tot
                frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lblin_no.Text = cnt_tot
                frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_localbillamt.Text = amt_loc
                frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_localtaxamt.Text = tax_loc
                frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_localin_no.Text = cnt_loc
                frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_centralbillamt.Text = amt_cen
                frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_centraltaxamt.Text = tax_cen
                frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_centralin_no.Text = cnt_cen

            Catch ex As Exception

            End Try

        End If
        ' setzr runs again after the labels are written, so between calls the shared fields hold
        ' whatever it leaves rather than necessarily the totals just displayed.
        Call setzr()
    End Sub
End Module
