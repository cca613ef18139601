Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar

Partial Module module_gstreturn_smry
    'for gstr3B
    Public Sub gstr3B()
        ' Every section below adds into module-level totals with += and then turns them into a
        ' row, so setzr is called before each section and each section's figures depend on what
        ' setzr leaves in those totals.
        setzr()

        frmMain.Uc_gstr3B1.txtcmpny.Text = My.Settings.company_selected
        frmMain.Uc_gstr3B1.txtgstin.Text = My.Settings.gst_no


        ' This routine adds no rows to this grid; clearing it only removes whatever an earlier run
        ' left there.
        frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Clear()
        ' The picker text must read exactly as dd-MMM-yy, such as 05-Mar-24, because ParseExact
        ' below throws a FormatException for any other layout.
        todat = frmMain.Uc_gstr3B1.dtpTo.Text
        frmdat = frmMain.Uc_gstr3B1.dtpFrom.Text

        Dim di1 As Date
        ' Both ends of the range are inclusive in every filter below, so an invoice dated on the
        ' To date is counted.
        Dim todatee As Date = Date.ParseExact(todat, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
        Dim frdatee As Date = Date.ParseExact(frmdat, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)

        ' These queries are deferred, so each Count and each For Each below walks the company's
        ' rows again, and a later change to the tables shows up in later sections.
        Dim possalesmry = From txt As DataRow In frmMain.dtsaleinfo.Rows
                          Where txt("cmpny_name") = My.Settings.company_selected
        Dim possalescsmry = From txt As DataRow In frmMain.dtexp.Rows
                            Where txt("cmpny_name") = My.Settings.company_selected
        Dim posinvc = From txt As DataRow In frmMain.dtpurinfo.Rows
                      Where txt("cmpny_name") = My.Settings.company_selected

        If possalesmry.Count > 0 Then
            For Each txt As DataRow In possalesmry
                Dim salesdate As String
                Dim res As Date
                ' The invoice date goes through ToShortDateString and back through ParseExact, so
                ' this works only while the machine's short date pattern also produces dd-MMM-yy
                ' text; otherwise every row throws.
                di1 = txt("inv_date")
                salesdate = CDate(di1).ToShortDateString
                'sasleinfo
                res = DateTime.ParseExact(salesdate, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                ' Rows outside the range are skipped whole, and this same test is repeated in
                ' every loop of the routine.
                If res >= frdatee And res <= todatee Then
                    '***************************b2b************************'
                    'GST type sales
                    If txt("tot_gst_val") <> 0 Then
                        'GET ALL VALUE FOR FOR GSTR 3B IN 3.1 : : 3rd rule
                        outwardTotAmt += txt("tot_amt")
                        ' Home sales add their GST to totalLocal, which is later halved into
                        ' central and state tax. Away sales add it to totalCen, the integrated
                        ' tax. Any other bill_to value adds its amount to the taxable total but no
                        ' tax.
                        If txt("bill_to") = "Home" Then
                            'local = stateTax + centralTax
                            totalLocal += txt("tot_gst_val")
                        ElseIf txt("bill_to") = "Away" Then
                            'central = integratedTax
                            totalCen += txt("tot_gst_val")
                        End If
                    End If


                    'GST type sales new
                    If txt("tot_gst_val") = 0 Then
                        'GET ALL VALUE FOR FOR GSTR 3B IN 3.1 : : 3rd rule
                        outwardTotAmt += txt("tot_amt")
                        ' Zero-GST sales still add their amount to the 3.1 taxable total. The tax
                        ' added here is zero, so with the block above every in-range sale counts
                        ' toward taxable value whatever its GST.
                        If txt("bill_to") = "Home" Then
                            'local = stateTax + centralTax
                            totalLocal += txt("tot_gst_val")
                        ElseIf txt("bill_to") = "Away" Then
                            'central = integratedTax
                            totalCen += txt("tot_gst_val")
                        End If
                    End If
                    '***************************b2b************************'
                End If
            Next
        End If
        If possalescsmry.Count > 0 Then
            For Each amt As DataRow In possalescsmry
                Dim purdate As String
                Dim res As Date
                di1 = amt("inv_date")
                purdate = CDate(di1).ToShortDateString
                res = DateTime.ParseExact(purdate, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                If res >= frdatee And res <= todatee Then
                    '***************************b2b************************'
                    If amt("gstin") = "Not registered" Then
                        ' Only expenses whose gstin reads "Not registered" are considered.
                        ' Compulsory ones always count, and the others count only when Val of
                        ' tot_amt is above 5000, so 6000 is taken and 5000 is not.
                        If amt("rcmType") = "Compulsory Expenses" Then
                            outwardTotAmt += amt("tot_amt")
                            ' A gst of "N.A" still adds the amount to the taxable total but adds
                            ' no tax.
                            If amt("gst") <> "N.A" Then
                                If amt("bill_from") = "Home" Then
                                    Dim igst As Double = 0.0
                                    ' gst is read as a percentage rate of tot_amt. For example, 18
                                    ' on 10000 gives 1800, which goes to the intra-state total
                                    ' because the supplier is Home.
                                    igst = (amt("gst") * amt("tot_amt")) / 100
                                    totalLocal += igst
                                ElseIf amt("bill_from") = "Away" Then
                                    Dim cgst As Double = 0.0
                                    cgst = (amt("gst") * amt("tot_amt")) / 100
                                    ' Away suppliers' reverse-charge tax goes to the integrated
                                    ' total, just as Away sales do above.
                                    totalCen += cgst
                                End If

                            End If
                        ElseIf Val(amt("tot_amt")) > Val(5000) Then
                            outwardTotAmt += amt("tot_amt")
                            If amt("gst") <> "N.A" Then
                                If amt("bill_from") = "Home" Then
                                    Dim igst As Double = 0.0
                                    igst = (amt("gst") * amt("tot_amt")) / 100
                                    totalLocal += igst
                                ElseIf amt("bill_from") = "Away" Then
                                    Dim cgst As Double = 0.0
                                    cgst = (amt("gst") * amt("tot_amt")) / 100
                                    totalCen += cgst
                                End If

                            End If
                        End If
                    End If
                    '***************************b2b************************'
                End If
            Next
        End If

        frmMain.Uc_gstr3B1.dgvGSTR.Rows.Clear()


        Dim srno As String = "3.1 Details of outward supplies & inward supplies liable to reverse charges"
        ' The intra-state tax is split evenly. Taking the 1800 from the example above gives 900
        ' central and 900 state, while Away tax stays whole as integrated tax.
        totalTaxable = outwardTotAmt
        integratedTax = totalCen
        stateTax = totalLocal / 2
        centralTax = totalLocal / 2

        Dim grd() As String
        ' The array is String, so the numbers enter the grid as text. They are formatted to two
        ' decimals at the end of the routine.
        grd = {srno, totalTaxable, integratedTax, centralTax, stateTax}
        frmMain.Uc_gstr3B1.dgvGSTR.Rows.Add(grd)

        setzr()


        ' Only Away sales count toward 3.2, and each is matched to its customer record to pick up
        ' the place of supply.
        If possalesmry.Count > 0 Then

            ' These two grids are never shown. They only buffer state, amount and GST rows so that
            ' they can be summed afterwards.
            Dim dgvs As New DataGridView
            Dim dgvs_near As New DataGridView
            dgvs.Rows.Clear()
            dgvs.Columns.Clear()
            dgvs.ColumnCount = 3
            dgvs.Columns(0).Name = "state"
            dgvs.Columns(1).Name = "tot_amt"
            dgvs.Columns(2).Name = "tot_gst_val"

            dgvs_near.Rows.Clear()
            dgvs_near.Columns.Clear()
            dgvs_near.ColumnCount = 3
            dgvs_near.Columns(0).Name = "state"
            dgvs_near.Columns(1).Name = "tot_amt"
            dgvs_near.Columns(2).Name = "tot_gst_val"


            For Each txt As DataRow In possalesmry
                Dim salesdate As String
                Dim res As Date
                di1 = txt("inv_date")
                salesdate = CDate(di1).ToShortDateString
                'sasleinfo
                res = DateTime.ParseExact(salesdate, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                If res >= frdatee And res <= todatee Then
                    '***************************b2b************************'
                    'IGST as with charge slap
                    If txt("bill_to") = "Away" Then
                        ' The customer is found by name, and only the first match is used. A sale
                        ' whose customer name has no match is left out of 3.2 entirely.
                        Dim possale = From text As DataRow In frmMain.dtcust.Rows
                                      Where text("cust_name").ToString = txt("cust_name").ToString
                        If possale.Count > 0 Then
                            Dim supp As String = possale(0)("taxableType")
                            ' Sales with no customer GSTIN ("N.A" or "N.A.") go to dgvs.
                            ' Registered sales go to dgvs_near unless the customer's taxableType
                            ' is "N.A", in which case they are dropped.
                            If txt("gstin") = "N.A" Or txt("gstin") = "N.A." Then
                                Dim row As String() = {possale(0)("state"), txt("tot_amt"), txt("tot_gst_val")}
                                dgvs.Rows.Add(row)
                            Else
                                If supp = "N.A" Then
                                Else
                                    Dim row As String() = {possale(0)("state"), txt("tot_amt"), txt("tot_gst_val")}
                                    dgvs_near.Rows.Add(row)
                                End If

                            End If
                        End If
                    End If
                    '***************************b2b************************'
                End If
            Next

            ' The bound stops at RowCount - 2 to skip the blank new-row entry a DataGridView keeps
            ' at the end by default. Both buffers add their amounts to the taxable total and their
            ' GST to the integrated total in the same way.
            For i = 0 To dgvs.RowCount - 2
                outwardTotAmt = CDbl(dgvs.Rows(i).Cells("tot_amt").Value) + outwardTotAmt
                totalCen = CDbl(dgvs.Rows(i).Cells("tot_gst_val").Value) + totalCen
            Next


            For i = 0 To dgvs_near.RowCount - 2
                outwardTotAmt = CDbl(dgvs_near.Rows(i).Cells("tot_amt").Value) + outwardTotAmt
                totalCen = CDbl(dgvs_near.Rows(i).Cells("tot_gst_val").Value) + totalCen
            Next
        End If

        ' This section only ever adds to outwardTotAmt and totalCen, so the central and state
        ' columns come from whatever totalLocal holds after setzr.
        srno = "3.2 Inter-state Supplies"
        totalTaxable = outwardTotAmt
        integratedTax = totalCen
        stateTax = totalLocal / 2
        centralTax = totalLocal / 2


        Dim grd_31() As String
        grd_31 = {srno, totalTaxable, integratedTax, centralTax, stateTax}
        frmMain.Uc_gstr3B1.dgvGSTR.Rows.Add(grd_31)

        setzr()

        ' Section 4 applies the same unregistered-supplier reverse-charge rules as the expense
        ' part of 3.1. The amounts go to the taxable total and the computed tax is split by
        ' bill_from.
        If possalescsmry.Count > 0 Then
            setzr()
            For Each txt As DataRow In possalescsmry
                Dim purdate As String
                Dim res As Date
                di1 = txt("inv_date")
                purdate = CDate(di1).ToShortDateString
                res = DateTime.ParseExact(purdate, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                If res >= frdatee And res <= todatee Then
                    '***************************b2b************************'

                    If txt("gstin") = "Not registered" Then
                        ' Compulsory reverse-charge expenses are counted at any amount. The ElseIf
                        ' below admits other unregistered expenses only above 5000.
                        If txt("rcmType") = "Compulsory Expenses" Then
                            outwardTotAmt += txt("tot_amt")
                            If txt("gst") <> "N.A" Then
                                If txt("bill_from") = "Home" Then
                                    Dim igst As Double = 0.0
                                    ' Worked the same way as in 3.1: 5 percent on 4000 gives 200
                                    ' of intra-state tax, shown later as 100 central and 100
                                    ' state.
                                    igst = (txt("gst") * txt("tot_amt")) / 100
                                    totalLocal += igst
                                ElseIf txt("bill_from") = "Away" Then
                                    Dim cgst As Double = 0.0
                                    cgst = (txt("gst") * txt("tot_amt")) / 100
                                    totalCen += cgst
                                End If

                            End If
                            '-- Front  Check
                        ElseIf Val(txt("tot_amt")) > Val(5000) Then
                            outwardTotAmt += txt("tot_amt")
                            If txt("gst") <> "N.A" Then
                                If txt("bill_from") = "Home" Then
                                    Dim igst As Double = 0.0
                                    igst = (txt("gst") * txt("tot_amt")) / 100
                                    totalLocal += igst
                                ElseIf txt("bill_from") = "Away" Then
                                    Dim cgst As Double = 0.0
                                    cgst = (txt("gst") * txt("tot_amt")) / 100
                                    totalCen += cgst
                                End If

                            End If

                        End If
                    End If


                    '***************************b2b************************'
                End If
            Next
        End If

        ' The credit row takes its taxable value and tax from the totals built by the loop above,
        ' with Home tax halved as in the other rows.
        srno = "4 ELIGIBLE ITC"
        totalTaxable = outwardTotAmt
        integratedTax = totalCen
        stateTax = totalLocal / 2
        centralTax = totalLocal / 2
        Dim grd6_sp() As String
        grd6_sp = {srno, totalTaxable, integratedTax, centralTax, stateTax}
        frmMain.Uc_gstr3B1.dgvGSTR.Rows.Add(grd6_sp)

        setzr()
        ' These two accumulators are kept apart from totalLocal and totalCen. They hold non-GST
        ' items, the ones with gst "N.A", while zero-rated items go to the usual totals. All four
        ' are added together in row 5.
        Dim totalLocal_rc, totalCen_rc As Double
        totalLocal_rc = 0.0
        totalCen_rc = 0.0
        ''''''''''''''''''''RCM RECIEVABLE WITH GST
        If possalescsmry.Count > 0 Then
            For Each amt As DataRow In possalescsmry
                Dim purdate As String
                Dim res As Date
                di1 = amt("inv_date")
                purdate = CDate(di1).ToShortDateString
                res = DateTime.ParseExact(purdate, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                If res >= frdatee And res <= todatee Then
                    '***************************b2b************************'
                    If amt("gst") = "0" Then
                        If amt("bill_from") = "Home" Then
                            totalLocal += amt("tot_amt")
                        ElseIf amt("bill_from") = "Away" Then
                            totalCen += amt("tot_amt")
                        End If
                    ElseIf amt("gst") = "N.A" Then

                        ' The vat value is added to the amount as a sum, not applied as a rate.
                        ' For example, 1000 with vat 50 adds 1050.
                        If amt("vat") <> "N.A" Then
                            If amt("bill_from") = "Home" Then
                                Dim igst_vat As Double = 0.0
                                igst_vat = CDbl(amt("tot_amt")) + CDbl(amt("vat"))
                                totalLocal_rc += igst_vat
                            ElseIf amt("bill_from") = "Away" Then
                                Dim cgst_vat As Double = 0.0
                                cgst_vat = CDbl(amt("tot_amt")) + CDbl(amt("vat"))
                                totalCen_rc += cgst_vat
                            End If
                        Else
                            ' Non-GST items without VAT add only their amount, again split by
                            ' bill_from into the Home or Away accumulator.
                            If amt("bill_from") = "Home" Then
                                totalLocal_rc += amt("tot_amt")
                            ElseIf amt("bill_from") = "Away" Then
                                totalCen_rc += amt("tot_amt")
                            End If

                        End If

                    End If
                    '***************************b2b************************'
                End If
            Next
        End If
        srno = "5 Value of exempt,nil-rated & non-gst inward supplies"
        ' Row 5 reports only a value with no tax. For example, a Home zero-GST item of 2000 plus
        ' an Away "N.A" item of 1000 with vat 50 gives 3050.
        totalTaxable = totalLocal + totalCen + totalLocal_rc + totalCen_rc
        integratedTax = "0.00"
        centralTax = "0.00"
        stateTax = "0.00"
        Dim grd7() As String
        grd7 = {srno, totalTaxable, integratedTax, centralTax, stateTax}
        frmMain.Uc_gstr3B1.dgvGSTR.Rows.Add(grd7)

        ' Row 6.1 pairs the output GST on sales with the reverse-charge tax on expenses, in two
        ' separate passes.
        srno = "6.1 Payment of Tax"
        setzr()

        If possalesmry.Count > 0 Then
            For Each txt As DataRow In possalesmry
                Dim salesdate As String
                Dim res As Date
                di1 = txt("inv_date")
                salesdate = CDate(di1).ToShortDateString
                'sasleinfo
                res = DateTime.ParseExact(salesdate, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                If res >= frdatee And res <= todatee Then
                    '***************************b2b************************'
                    'GST type sales
                    If txt("tot_gst_val") <> 0 Then
                        outwardTotAmt += txt("tot_amt")
                        If txt("bill_to") = "Home" Then
                            totalLocal += txt("tot_gst_val")
                        ElseIf txt("bill_to") = "Away" Then
                            totalCen += txt("tot_gst_val")
                        End If
                    End If

                    '***************************b2b************************'
                End If
            Next
        End If

        ' Reverse-charge tax is kept in its own totals so that it fills the tax columns, while the
        ' sales tax fills the taxable column.
        Dim totLocalExp, totCenExp As Double
        totLocalExp = 0.0
        totCenExp = 0.0
        If possalescsmry.Count > 0 Then
            For Each amt As DataRow In possalescsmry
                Dim purdate As String
                Dim res As Date
                di1 = amt("inv_date")
                purdate = CDate(di1).ToShortDateString
                res = DateTime.ParseExact(purdate, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
                If res >= frdatee And res <= todatee Then
                    '***************************b2b************************'
                    If amt("gstin") = "Not registered" Then
                        ' Same supplier and threshold rules as in 3.1 and 4, but only the tax is
                        ' accumulated and amounts are not added to any total.
                        If amt("rcmType") = "Compulsory Expenses" Then
                            If amt("gst") <> "N.A" Then
                                If amt("bill_from") = "Home" Then
                                    Dim igst As Double = 0.0
                                    igst = (amt("gst") * amt("tot_amt")) / 100
                                    totLocalExp += igst
                                ElseIf amt("bill_from") = "Away" Then
                                    Dim cgst As Double = 0.0
                                    cgst = (amt("gst") * amt("tot_amt")) / 100
                                    totCenExp += cgst
                                End If

                            End If
                            '-- Front  Check
                        ElseIf Val(amt("tot_amt")) > Val(5000) Then
                            If amt("gst") <> "N.A" Then
                                If amt("bill_from") = "Home" Then
                                    Dim igst As Double = 0.0
                                    igst = (amt("gst") * amt("tot_amt")) / 100
                                    totLocalExp += igst
                                ElseIf amt("bill_from") = "Away" Then
                                    Dim cgst As Double = 0.0
                                    cgst = (amt("gst") * amt("tot_amt")) / 100
                                    totCenExp += cgst
                                End If

                            End If

                        End If
                    End If
                    '***************************b2b************************'
                End If
            Next
        End If

        ' The taxable column is the total GST on sales, and outwardTotAmt, although accumulated
        ' above, is not used in this row. The Home reverse-charge tax is halved into central and
        ' state as elsewhere.
        totalTaxable = totalCen + totalLocal
        integratedTax = totCenExp
        centralTax = totLocalExp / 2
        stateTax = totLocalExp / 2

        Dim grd6() As String
        grd6 = {srno, totalTaxable, integratedTax, centralTax, stateTax}
        frmMain.Uc_gstr3B1.dgvGSTR.Rows.Add(grd6)
        'gst credit

        srno = "6.2 TDS/TCS Credit"
        ' Row 6.2 is always filled with dashes, and it is added last so that no section total
        ' feeds it.
        Dim zr5() As String
        zr5 = {srno, "-", "-", "-", "-"}
        frmMain.Uc_gstr3B1.dgvGSTR.Rows.Add(zr5)

        ' Each amount cell is rounded to two decimals, so 1234.5 becomes "1234.50". The cell names
        ' must match dgvGSTR's column names.
        If frmMain.Uc_gstr3B1.dgvGSTR.Rows.Count > 0 Then
            ' The loop stops one row before the end, so the last row is never converted. That
            ' matters because the dash cells of row 6.2 are not numbers that CDbl could read.
            For i = 0 To frmMain.Uc_gstr3B1.dgvGSTR.Rows.Count - 2
                frmMain.Uc_gstr3B1.dgvGSTR.Rows(i).Cells("totalTaxable").Value = Format(CDbl(frmMain.Uc_gstr3B1.dgvGSTR.Rows(i).Cells("totalTaxable").Value), "0.00")
                frmMain.Uc_gstr3B1.dgvGSTR.Rows(i).Cells("IntegratedTax").Value = Format(CDbl(frmMain.Uc_gstr3B1.dgvGSTR.Rows(i).Cells("IntegratedTax").Value), "0.00")
                frmMain.Uc_gstr3B1.dgvGSTR.Rows(i).Cells("CentralTax").Value = Format(CDbl(frmMain.Uc_gstr3B1.dgvGSTR.Rows(i).Cells("CentralTax").Value), "0.00")
                frmMain.Uc_gstr3B1.dgvGSTR.Rows(i).Cells("StateTax").Value = Format(CDbl(frmMain.Uc_gstr3B1.dgvGSTR.Rows(i).Cells("StateTax").Value), "0.00")
            Next
        End If

        '----========================================================================================================
    End Sub

End Module
