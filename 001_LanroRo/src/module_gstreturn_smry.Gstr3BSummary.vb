Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Module module_gstreturn_smry

    ''' <summary>
    ''' Fills the summary grid for the sections picked in dgvGSTR, where each selected row's index
    ''' decides which part of the return is built and the grid's columns are renamed to suit that
    ''' part before rows are added. Sales come from frmMain.dtsaleinfo and expense purchases from
    ''' frmMain.dtexp, both limited to the selected company and to invoice dates inside the From and
    ''' To pickers, inclusive. Each part sums into shared module totals (outwardTotAmt, totalLocal,
    ''' totalCen and the outward tax fields), calling setzr before a new block of sums, then splits
    ''' local tax into equal central and state halves while interstate tax stays whole as integrated
    ''' tax. Index 5, or a section whose totalTaxable cell reads "0.00", shows a warning and ends
    ''' the whole call; otherwise the summary control is shown after its rows are added.
    ''' </summary>
    Public Sub gst3BSmry()
        setzr()
        ' Each section clears the rows before it shapes the columns, so when several rows are
        ' selected the grid shows the last section handled, under that section's headers.
        frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Clear()
        ' The picker text is kept in the shared todat and frmdat fields and also shown on the
        ' label, so it must already read in the dd-MMM-yy form that the parses below demand.
        todat = frmMain.Uc_gstr3B1.dtpTo.Text
        frmdat = frmMain.Uc_gstr3B1.dtpFrom.Text
        frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.lbldate.Text = frmdat & "  to  " & todat

        ' ParseExact with no time part gives midnight, so with both bounds at midnight an invoice
        ' dated on the To day still passes the inclusive check; text not in dd-MMM-yy form, such
        ' as 2018-04-05, throws FormatException.
        Dim toDate1 As DateTime = DateTime.ParseExact(todat, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
        Dim fromdate1 As DateTime = DateTime.ParseExact(frmdat, "dd-MMM-yy", System.Globalization.DateTimeFormatInfo.InvariantInfo)

        Dim adtinvdate As Date
        Dim adtinvdate1 As String
        Dim adtdateconv As DateTime

        Dim supplyDesc As String

        Dim unregGrid As DataGridView
        Dim compGrid As DataGridView


        ' Both queries are deferred LINQ, so every Count and every For Each below runs the company
        ' filter over the whole table again and sees the table as it stands at that moment.
        Dim result = From txt As DataRow In frmMain.dtsaleinfo.Rows Where txt("cmpny_name") = My.Settings.company_selected

        Dim result1 = From txt As DataRow In frmMain.dtexp.Rows Where txt("cmpny_name") = My.Settings.company_selected

        ' Every selected row is handled in turn; the If chain below keys on its position in
        ' dgvGSTR, so the row order of that grid fixes which section each index means.
        For Each row As DataGridViewRow In frmMain.Uc_gstr3B1.dgvGSTR.SelectedRows

            ' The And here is not short-circuit, so the totalTaxable cell is read for every
            ' selected row, whatever its index; a cell reading exactly "0.00" drops the row to the
            ' final Else and ends the call.
            If row.Index = 0 And frmMain.Uc_gstr3B1.dgvGSTR.Rows(row.Index).Cells("totalTaxable").Value <> "0.00" Then

                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.lbldesc.Text = frmMain.Uc_gstr3B1.dgvGSTR.Rows(row.Index).Cells("description").Value

                ' Setting ColumnCount reshapes the existing grid, and the names given next are
                ' what later code and the user see as headers.
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Clear()
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.ColumnCount = 5

                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(0).Name = "Nature of Supplies"
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(1).Name = "Total Taxable Value"
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(2).Name = "Integrated Tax"
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(3).Name = "Central Tax"
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(4).Name = "State Tax"

                If result.Count > 0 Then
                    supplyDesc = "(a)Outward taxable supplies(other than zero rated,nil rated & exempted)"
                    ' First pass over sales: only invoices carrying GST go into row (a); the
                    ' zero-GST ones are taken in the (c) pass.
                    For Each txt In result
                        adtinvdate = txt("inv_date")
                        adtinvdate1 = adtinvdate.ToShortDateString()
                        ' The date goes through ToShortDateString and back, so this parse only
                        ' succeeds when the current culture's short date pattern prints dd-MMM-yy
                        ' text such as 05-Apr-18; any other pattern throws FormatException here
                        ' and in every loop below.
                        adtdateconv = DateTime.ParseExact(adtinvdate1, "dd-MMM-yy",
                                                            System.Globalization.DateTimeFormatInfo.InvariantInfo)
                        If adtdateconv >= fromdate1 And adtdateconv <= toDate1 Then
                            ' tot_gst_val is compared as a number with 0, so a row holding "0.00" goes
                            ' to (c) while any other value counts as taxed here.
                            If txt("tot_gst_val") <> 0 Then
                                outwardTotAmt = outwardTotAmt + txt("tot_amt")
                                ' bill_to picks the tax kind: "Home" tax is summed as local and
                                ' later halved into central and state, "Away" tax stays whole as
                                ' integrated; any other value adds its tot_amt to the taxable
                                ' value but adds no tax.
                                If txt("bill_to") = "Home" Then
                                    totalLocal = totalLocal + txt("tot_gst_val")
                                ElseIf txt("bill_to") = "Away" Then
                                    totalCen = totalCen + txt("tot_gst_val")
                                End If
                            End If
                        End If
                    Next
                    outwardIgst = totalCen
                    ' Local tax is split evenly, so a totalLocal of 360 after the loop gives 180
                    ' central and 180 state, while a totalCen of 90 goes whole into the integrated
                    ' column.
                    outwardCgst = totalLocal / 2
                    outwardSgst = totalLocal / 2

                    ' The Double totals are turned into text by late binding as they enter the
                    ' String array, so the grid shows the default number form, such as 180 rather
                    ' than 180.00.
                    Dim result21 As String() = New String() {supplyDesc, outwardTotAmt, outwardIgst, outwardCgst, outwardSgst}
                    frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(result21)
                End If


                ' setzr is called before each block of sums, and row (b) below is built straight
                ' from the outward fields as setzr leaves them, since no invoices are read for it.
                setzr()

                supplyDesc = "(b)Outward taxable supplies(Zero rated)"
                Dim result2 As String() = New String() {supplyDesc, outwardTotAmt, outwardIgst, "0", "0"}
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(result2)

                If result.Count > 0 Then
                    setzr()
                    supplyDesc = "(c)Other Outward Supplies(Nil rated,Exempted)"
                    ' Second pass over the same sales, this time taking only invoices whose
                    ' tot_gst_val is 0; their tax additions are zero, so only the taxable value
                    ' in outwardTotAmt moves.
                    For Each txt In result

                        adtinvdate = txt("inv_date")
                        adtinvdate1 = adtinvdate.ToShortDateString()
                        adtdateconv = DateTime.ParseExact(adtinvdate1, "dd-MMM-yy",
                                                            System.Globalization.DateTimeFormatInfo.InvariantInfo)
                        If adtdateconv >= fromdate1 And adtdateconv <= toDate1 Then

                            If txt("tot_gst_val") = 0 Then

                                outwardTotAmt = outwardTotAmt + txt("tot_amt")
                                If txt("bill_to") = "Home" Then
                                    totalLocal = totalLocal + txt("tot_gst_val")
                                ElseIf txt("bill_to") = "Away" Then
                                    totalCen = totalCen + txt("tot_gst_val")
                                End If
                            End If
                        End If
                    Next
                    outwardIgst = totalCen
                    outwardCgst = totalLocal / 2
                    outwardSgst = totalLocal / 2

                    Dim result21 As String() = New String() {supplyDesc, outwardTotAmt, outwardIgst, outwardCgst, outwardSgst}
                    frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(result21)
                End If

                ' Row (d) sums expense purchases under reverse charge, using the same rules as the
                ' ITC and tax payable sections further down.
                setzr()
                supplyDesc = "(d)Inward Supplies(Liable to reverse charges)"
                If result1.Count > 0 Then


                    For Each txt In result1
                        adtinvdate = txt("inv_date")
                        adtinvdate1 = adtinvdate.ToShortDateString()
                        adtdateconv = DateTime.ParseExact(adtinvdate1, "dd-MMM-yy",
                                                            System.Globalization.DateTimeFormatInfo.InvariantInfo)

                        If adtdateconv >= fromdate1 And adtdateconv <= toDate1 Then

                            ' Only suppliers marked "Not registered" count; among them a
                            ' "Compulsory Expenses" rcmType always counts, and any other type
                            ' counts only when tot_amt is above 5000.
                            If txt("gstin") = "Not registered" Then
                                If txt("rcmType") = "Compulsory Expenses" Then

                                    outwardTotAmt = outwardTotAmt + txt("tot_amt")
                                    If txt("gst") <> "N.A" Then
                                        If txt("bill_from") = "Home" Then
                                            Dim tax As Double = 0
                                            ' Tax is the rate times the amount over 100, so gst 18
                                            ' on a tot_amt of 10000 gives 1800, added to local tax
                                            ' for a "Home" supplier or to integrated tax for an
                                            ' "Away" one.
                                            tax = (txt("gst") * txt("tot_amt")) / 100
                                            totalLocal = totalLocal + tax
                                        ElseIf txt("bill_from") = "Away" Then
                                            Dim tax As Double = 0
                                            tax = (txt("gst") * txt("tot_amt")) / 100
                                            totalCen = totalCen + tax
                                        End If

                                    End If
                                ElseIf Val(txt("tot_amt")) > Val(5000) Then
                                    outwardTotAmt = outwardTotAmt + txt("tot_amt")
                                    ' A gst of "N.A" still adds the amount to the taxable value
                                    ' just above but adds no tax.
                                    If txt("gst") <> "N.A" Then
                                        If txt("bill_from") = "Home" Then
                                            Dim tax As Double = 0
                                            tax = (txt("gst") * txt("tot_amt")) / 100
                                            totalLocal = totalLocal + tax
                                        ElseIf txt("bill_from") = "Away" Then
                                            Dim tax As Double = 0
                                            tax = (txt("gst") * txt("tot_amt")) / 100
                                            totalCen = totalCen + tax
                                        End If
                                    End If
                                End If
                            End If
                        End If

                    Next
                    outwardIgst = totalCen
                    outwardCgst = totalLocal / 2
                    outwardSgst = totalLocal / 2
                End If

                ' The row is added after the If, so with no expense rows it shows the zeros setzr
                ' left.
                Dim result211d As String() = New String() {supplyDesc, outwardTotAmt, outwardIgst, outwardCgst, outwardSgst}

                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(result211d)


                ' Row (e) is built like row (b): no data is read for it, and the values are those
                ' the outward fields hold after setzr.
                setzr()
                supplyDesc = "(e)Non-GST Outward Supplies"


                Dim result222 As String() = New String() {supplyDesc, outwardTotAmt, outwardIgst, outwardCgst, outwardSgst}
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(result222)

            ElseIf row.Index = 1 And frmMain.Uc_gstr3B1.dgvGSTR.Rows(row.Index).Cells("totalTaxable").Value <> "0.00" Then

                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.lbldesc.Text = frmMain.Uc_gstr3B1.dgvGSTR.Rows(row.Index).Cells("description").Value

                ' The interstate section uses four columns, and its merge step below looks cells
                ' up by the names "Place of Supply" and "Description", so renaming these columns
                ' changes what that step finds.
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Clear()
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.ColumnCount = 4

                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(0).Name = "Description"
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(1).Name = "Place of Supply"
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(2).Name = "Total Taxable Value"
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(3).Name = "Amount of Integrated Tax"

                'summary
                If result.Count > 0 Then

                    ' Two grids that are never shown serve as scratch tables, one for sales to
                    ' unregistered buyers and one for sales to composition dealers, each holding
                    ' state, amount and tax per invoice.
                    unregGrid = New DataGridView
                    compGrid = New DataGridView
                    unregGrid.Rows.Clear()
                    unregGrid.Columns.Clear()
                    unregGrid.ColumnCount = 3
                    unregGrid.Columns(0).Name = "state"
                    unregGrid.Columns(1).Name = "tot_amt"
                    unregGrid.Columns(2).Name = "tot_gst_val"

                    compGrid.Rows.Clear()
                    compGrid.Columns.Clear()
                    compGrid.ColumnCount = 3
                    compGrid.Columns(0).Name = "state"
                    compGrid.Columns(1).Name = "tot_amt"
                    compGrid.Columns(2).Name = "tot_gst_val"

                    For Each atm In result
                        adtinvdate = atm("inv_date")
                        adtinvdate1 = adtinvdate.ToShortDateString()
                        adtdateconv = DateTime.ParseExact(adtinvdate1, "dd-MMM-yy",
                                                            System.Globalization.DateTimeFormatInfo.InvariantInfo)

                        If adtdateconv >= fromdate1 And adtdateconv <= toDate1 Then
                            ' Only "Away" invoices count here, since this section lists supplies
                            ' made to other states.
                            If atm("bill_to") = "Away" Then
                                ' The buyer is found in frmMain.dtcust by cust_code and the first
                                ' match is used; an invoice whose customer is not found is
                                ' skipped.
                                Dim result31 = From txt As DataRow In frmMain.dtcust.Rows Where txt("cust_code") = atm("cust_code")
                                If result31.Count > 0 Then
                                    Dim b2cInd As String = result31(0)("taxableType")
                                    ' A gstin of "N.A" or "N.A." marks an unregistered buyer;
                                    ' otherwise a customer taxableType of "N.A" leaves the invoice
                                    ' out of both lists, and any other type puts it in the
                                    ' composition list.
                                    If atm("gstin") = "N.A" Or atm("gstin") = "N.A." Then
                                        Dim data As String()
                                        data = {result31(0)("state"), atm("tot_amt"), atm("tot_gst_val")}
                                        unregGrid.Rows.Add(data)
                                    ElseIf b2cInd = "N.A" Then

                                    Else
                                        Dim data As String()
                                        data = {result31(0)("state"), atm("tot_amt"), atm("tot_gst_val")}
                                        compGrid.Rows.Add(data)
                                    End If

                                End If
                            End If
                        End If
                    Next

                    Dim flag1 As Boolean = True

                    ' A new DataGridView allows user-added rows by default, so its RowCount
                    ' includes a blank new-row placeholder at the end; stopping at RowCount - 2
                    ' leaves that placeholder out.
                    For i As Integer = 0 To unregGrid.RowCount - 2
                        supplyDesc = "Supplies made to Unregistered Person"
                        Dim stateName As String = unregGrid.Rows(i).Cells("state").Value
                        ' Each unregistered state is merged into the summary: a row already there
                        ' for that state gets the amounts added, and only when none matches is a
                        ' new row added.
                        For z As Integer = 0 To frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.RowCount - 1
                            ' Matching on state alone works here because unregistered rows are
                            ' merged first, so at this point every summary row is an unregistered
                            ' one.
                            If frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(z).Cells("Place of Supply").Value = stateName Then
                                ' The cell text is converted with CDbl before adding, so two
                                ' invoices for one state worth 1000 with 180 tax and 500 with 90
                                ' tax end up as a single row of 1500 and 270.
                                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(z).Cells("Total Taxable Value").Value = CDbl(frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(z).Cells("Total Taxable Value").Value) + CDbl(unregGrid.Rows(i).Cells("tot_amt").Value)
                                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(z).Cells("Amount of Integrated Tax").Value = CDbl(frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(z).Cells("Amount of Integrated Tax").Value) + CDbl(unregGrid.Rows(i).Cells("tot_gst_val").Value)
                                flag1 = False
                                Exit For
                            Else
                                ' The flag becomes False on a match and the loop exits, so after
                                ' the loop it is True only when no summary row matched; it starts
                                ' True so that the first state is added to the empty grid.
                                flag1 = True
                            End If
                        Next
                        If flag1 = True Then
                            Dim data As String()
                            data = {supplyDesc, stateName, CDbl(unregGrid.Rows(i).Cells("tot_amt").Value), CDbl(unregGrid.Rows(i).Cells("tot_gst_val").Value)}
                            frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(data)
                        End If
                    Next
                    Dim flag2 As Boolean = True
                    For i As Integer = 0 To compGrid.RowCount - 2
                        supplyDesc = "Supplies made to Composition Taxable Person"
                        Dim stateName As String = compGrid.Rows(i).Cells("state").Value
                        For z As Integer = 0 To frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.RowCount - 1
                            ' Composition rows must match on both state and description, so that a
                            ' composition total for a state does not merge into the unregistered
                            ' row for the same state.
                            If frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(z).Cells("Place of Supply").Value = stateName And frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(z).Cells("Description").Value = supplyDesc Then
                                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(z).Cells("Total Taxable Value").Value = CDbl(frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(z).Cells("Total Taxable Value").Value) + CDbl(compGrid.Rows(i).Cells("tot_amt").Value)
                                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(z).Cells("Amount of Integrated Tax").Value = CDbl(frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(z).Cells("Amount of Integrated Tax").Value) + CDbl(compGrid.Rows(i).Cells("tot_gst_val").Value)
                                flag2 = False
                                Exit For
                            Else
                                flag2 = True
                            End If
                        Next
                        If flag2 = True Then
                            Dim data As String()
                            data = {supplyDesc, stateName, CDbl(compGrid.Rows(i).Cells("tot_amt").Value), CDbl(compGrid.Rows(i).Cells("tot_gst_val").Value)}
                            frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(data)
                        End If
                    Next

                    ' The UIN holder row always shows fixed zeros; no invoices are read for it.
                    Dim res As String() = New String() {"Supplies made to UIN Holder", "-", "0.00", "0.00"}
                    frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(res)

                End If

            ElseIf row.Index = 2 And frmMain.Uc_gstr3B1.dgvGSTR.Rows(row.Index).Cells("totalTaxable").Value <> "0.00" Then

                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.lbldesc.Text = frmMain.Uc_gstr3B1.dgvGSTR.Rows(row.Index).Cells("description").Value

                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Clear()
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.ColumnCount = 4

                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(0).Name = "Details"
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(1).Name = "IGST"
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(2).Name = "CGST"
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(3).Name = "SGST"

                ' Heading rows such as A and B carry empty strings in every number column and act
                ' as labels for the numbered rows beneath them.
                Dim column1 As String() = New String() {"A. ITC Available(whether in full or part)", "", "", ""}
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(column1)

                Dim column2 As String() = New String() {"(1)Import of goods", "0", "0", "0"}
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(column2)

                Dim column3 As String() = New String() {"(2)Import of services", "0", "0", "0"}
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(column3)

                ' Row (3) uses the reverse charge rules from row (d): unregistered suppliers with
                ' a "Compulsory Expenses" type or an amount above 5000, taxed at gst percent and
                ' split by bill_from.
                If result1.Count > 0 Then
                    setzr()
                    For Each txt In result1
                        adtinvdate = txt("inv_date")
                        adtinvdate1 = adtinvdate.ToShortDateString()
                        adtdateconv = DateTime.ParseExact(adtinvdate1, "dd-MMM-yy",
                                                            System.Globalization.DateTimeFormatInfo.InvariantInfo)

                        If adtdateconv >= fromdate1 And adtdateconv <= toDate1 Then

                            If txt("gstin") = "Not registered" Then
                                If txt("rcmType") = "Compulsory Expenses" Then

                                    outwardTotAmt = outwardTotAmt + txt("tot_amt")
                                    If txt("gst") <> "N.A" Then
                                        If txt("bill_from") = "Home" Then
                                            Dim tax As Double = 0
                                            tax = (txt("gst") * txt("tot_amt")) / 100
                                            totalLocal = totalLocal + tax
                                        ElseIf txt("bill_from") = "Away" Then
                                            Dim tax As Double = 0
                                            tax = (txt("gst") * txt("tot_amt")) / 100
                                            totalCen = totalCen + tax
                                        End If

                                    End If
                                ElseIf Val(txt("tot_amt")) > Val(5000) Then
                                    outwardTotAmt = outwardTotAmt + txt("tot_amt")
                                    If txt("gst") <> "N.A" Then
                                        If txt("bill_from") = "Home" Then
                                            Dim tax As Double = 0
                                            tax = (txt("gst") * txt("tot_amt")) / 100
                                            totalLocal = totalLocal + tax
                                        ElseIf txt("bill_from") = "Away" Then
                                            Dim tax As Double = 0
                                            tax = (txt("gst") * txt("tot_amt")) / 100
                                            totalCen = totalCen + tax
                                        End If
                                    End If
                                End If
                            End If

                        End If


                    Next
                    outwardIgst = totalCen
                    outwardCgst = totalLocal / 2
                    outwardSgst = totalLocal / 2

                    ' Only the three tax figures are shown here; outwardTotAmt is added up in this
                    ' loop but is not placed in any row.
                    Dim result231 As String() = New String() {"(3)Inward Supplies(Liable to reverse charges)", outwardIgst, outwardCgst, outwardSgst}
                    frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(result231)

                Else

                    ' With no expense rows for the company, row (3) shows zeros, and so does
                    ' Net ITC below.
                    setzr()
                    Dim result231 As String() = New String() {"(3)Inward Supplies(Liable to reverse charges)", "0", "0", "0"}
                    frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(result231)

                End If
                Dim column6 As String() = New String() {"(4)Inward Supplies from ISD", "0", "0", "0"}
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(column6)

                Dim column7 As String() = New String() {"(5)All other ITC", "0", "0", "0"}
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(column7)

                Dim column8 As String() = New String() {"B. ITC Reversal", "", "", ""}
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(column8)

                Dim column9 As String() = New String() {"(1)As per rules 42 & 43 of CGST Rules", "0", "0", "0"}
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(column9)

                Dim column10 As String() = New String() {"(2)Others(Debit Notes)", "0", "0", "0"}
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(column10)

                ' Net ITC takes the outward tax fields as they stand, which after the branch above
                ' are the row (3) figures when there are expense rows, since every other A and B
                ' row is a fixed 0.
                Dim column11 As String() = New String() {"C. Net ITC (A)-(B)", outwardIgst, outwardCgst, outwardSgst}
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(column11)

                Dim column12 As String() = New String() {"D. Ineligible ITC", "0", "0", "0"}
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(column12)


            ElseIf row.Index = 3 And frmMain.Uc_gstr3B1.dgvGSTR.Rows(row.Index).Cells("totalTaxable").Value <> "0.00" Then

                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.lbldesc.Text = frmMain.Uc_gstr3B1.dgvGSTR.Rows(row.Index).Cells("description").Value

                supplyDesc = "5. Value of exempt,nil-rated & non-gst inward supplies"
                ' Three columns: the interstate column takes "Away" purchases and the intrastate
                ' column takes "Home" purchases.
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Clear()
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.ColumnCount = 3

                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(0).Name = "Nature of supplies"
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(1).Name = "InterState"
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(2).Name = "IntraState"


                ' Non-GST amounts are kept in these two locals, apart from the shared totals used
                ' for exempt and nil-rated purchases.
                Dim localgst As Double = 0
                Dim cengst As Double = 0


                If result1.Count > 0 Then
                    setzr()
                    For Each txt In result1
                        adtinvdate = txt("inv_date")
                        adtinvdate1 = adtinvdate.ToShortDateString()
                        adtdateconv = DateTime.ParseExact(adtinvdate1, "dd-MMM-yy",
                                                            System.Globalization.DateTimeFormatInfo.InvariantInfo)

                        If adtdateconv >= fromdate1 And adtdateconv <= toDate1 Then

                            ' A gst of "0" marks exempt or nil-rated purchases, whose full amounts
                            ' go into the shared totals; a gst of "N.A" marks non-GST purchases;
                            ' any other rate is ignored here.
                            If txt("gst") = "0" Then
                                If txt("bill_from") = "Home" Then
                                    totalLocal = totalLocal + txt("tot_amt")
                                ElseIf txt("bill_from") = "Away" Then
                                    totalCen = totalCen + txt("tot_amt")
                                End If
                            ElseIf txt("gst") = "N.A" Then
                                ' For non-GST purchases a vat figure, when present, is added onto
                                ' the amount, so 1000 with a vat of 50 counts as 1050; with a vat
                                ' of "N.A" the amount alone counts.
                                If txt("vat") <> "N.A" Then

                                    If txt("bill_from") = "Home" Then
                                        Dim tax As Double = 0
                                        tax = (CDbl(txt("tot_amt")) + CDbl(txt("vat")))
                                        localgst = localgst + tax
                                    ElseIf txt("bill_from") = "Away" Then
                                        Dim tax As Double = 0
                                        tax = (CDbl(txt("tot_amt")) + CDbl(txt("vat")))
                                        cengst = cengst + tax
                                    End If
                                Else
                                    If txt("bill_from") = "Home" Then
                                        localgst = localgst + txt("tot_amt")
                                    ElseIf txt("bill_from") = "Away" Then
                                        cengst = cengst + txt("tot_amt")
                                    End If
                                End If
                            End If
                        End If

                    Next

                    supplyDesc = "From supplier under composition scheme,exempt and nil-rated supply"
                    ' The InterState column gets totalCen and the IntraState column gets
                    ' totalLocal, matching the "Away" and "Home" split made in the loop.
                    Dim data = New String() {supplyDesc, totalCen, totalLocal}
                    frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(data)

                    supplyDesc = "Non GST Supply"
                    Dim data1 = New String() {supplyDesc, cengst, localgst}
                    frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(data1)


                End If



            ElseIf row.Index = 4 And frmMain.Uc_gstr3B1.dgvGSTR.Rows(row.Index).Cells("totalTaxable").Value <> "0.00" Then

                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.lbldesc.Text = frmMain.Uc_gstr3B1.dgvGSTR.Rows(row.Index).Cells("description").Value

                ' This section clears the columns too, so it starts from an empty grid even when
                ' other sections were built earlier in the same call.
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Clear()
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns.Clear()


                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.ColumnCount = 5

                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(0).Name = "Description"
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(1).Name = "Tax Payable"
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(2).Name = "IGST(Paid through ITC)"
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(3).Name = "CGST(Paid through ITC)"
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(4).Name = "SGST(Paid through ITC)"


                setzr()

                ' Tax payable comes from the sales with GST, found with the same rules as row (a)
                ' of the outward section.
                If result.Count > 0 Then
                    For Each txt In result
                        adtinvdate = txt("inv_date")
                        adtinvdate1 = adtinvdate.ToShortDateString()
                        adtdateconv = DateTime.ParseExact(adtinvdate1, "dd-MMM-yy",
                                                            System.Globalization.DateTimeFormatInfo.InvariantInfo)

                        If adtdateconv >= fromdate1 And adtdateconv <= toDate1 Then
                            If txt("tot_gst_val") <> 0 Then
                                outwardTotAmt = outwardTotAmt + txt("tot_amt")
                                If txt("bill_to") = "Home" Then
                                    totalLocal = totalLocal + txt("tot_gst_val")
                                ElseIf txt("bill_to") = "Away" Then
                                    totalCen = totalCen + txt("tot_gst_val")
                                End If
                            End If
                        End If

                    Next

                End If

                ' Reverse charge tax for this section goes into these locals rather than the
                ' shared totals, so the tax payable figures from sales stay unchanged.
                Dim totcengstb As Double = 0
                Dim totlocgstb As Double = 0

                If result1.Count > 0 Then

                    ' The reverse charge rules match row (d): unregistered suppliers, with
                    ' "Compulsory Expenses" or an amount above 5000, and tax at gst percent of
                    ' tot_amt.
                    For Each txt In result1

                        adtinvdate = txt("inv_date")
                        adtinvdate1 = adtinvdate.ToShortDateString()
                        adtdateconv = DateTime.ParseExact(adtinvdate1, "dd-MMM-yy",
                                                            System.Globalization.DateTimeFormatInfo.InvariantInfo)

                        If adtdateconv >= fromdate1 And adtdateconv <= toDate1 Then

                            If txt("gstin") = "Not registered" Then
                                If txt("rcmType") = "Compulsory Expenses" Then

                                    If txt("gst") <> "N.A" Then
                                        If txt("bill_from") = "Home" Then
                                            Dim tax As Double = 0
                                            tax = (txt("gst") * txt("tot_amt")) / 100
                                            totlocgstb = totlocgstb + tax
                                        ElseIf txt("bill_from") = "Away" Then
                                            Dim tax As Double = 0
                                            tax = (txt("gst") * txt("tot_amt")) / 100
                                            totcengstb = totcengstb + tax
                                        End If

                                    End If
                                ElseIf Val(txt("tot_amt")) > Val(5000) Then
                                    If txt("gst") <> "N.A" Then
                                        If txt("bill_from") = "Home" Then
                                            Dim tax As Double = 0
                                            tax = (txt("gst") * txt("tot_amt")) / 100
                                            totlocgstb = totlocgstb + tax
                                        ElseIf txt("bill_from") = "Away" Then
                                            Dim tax As Double = 0
                                            tax = (txt("gst") * txt("tot_amt")) / 100
                                            totcengstb = totcengstb + tax
                                        End If
                                    End If
                                End If
                            End If

                        End If


                    Next

                End If

                ' Payable tax is split the same way as in the outward section, so a local sales
                ' tax of 360 gives 180 central and 180 state payable.
                outwardIgst = totalCen
                outwardCgst = totalLocal / 2
                outwardSgst = totalLocal / 2

                supplyDesc = "Integrated Tax"
                ' Each tax row fills only its own paid-through-ITC column, and the other two stay
                ' empty strings.
                Dim data5 As String() = New String() {supplyDesc, outwardIgst, totcengstb, "", ""}
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(data5)

                supplyDesc = "Central Tax"
                ' Local reverse charge tax is split evenly, so 100 of it shows 50 under CGST here
                ' and 50 under SGST on the next row.
                Dim data6 As String() = New String() {supplyDesc, outwardCgst, "", totlocgstb / 2, ""}
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(data6)


                supplyDesc = "State Tax"
                Dim data7 As String() = New String() {supplyDesc, outwardSgst, "", "", totlocgstb / 2}
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(data7)
            ElseIf row.Index = 5 Then
                MessageBox.Show("TDS/TCS Credit not applicable yet.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            Else
                ' A selected row with a taxable total of "0.00", or an index above 5, ends up
                ' here, and Exit Sub also skips the rows still waiting in the loop.
                MessageBox.Show("No data has been found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' Show is called after each handled section, so the control appears once a section's
            ' rows are in the grid.
            frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.Show()


        Next

    End Sub
End Module
