Imports Microsoft.ReportingServices
Imports Microsoft.Win32
Imports System.Data.OleDb
Partial Module Sales_module

    Public Sub FillSearchResult_ItemCode()
        Dim auto As New AutoCompleteStringCollection
        Try

            ' Only rows of the selected company whose qty_unit is not "0" become suggestions, so
            ' out-of-stock codes are never offered.
            For Each dr As DataRow In frmMain.dtstock.Rows
                If dr("cmpny_name") = My.Settings.company_selected Then
                    If dr("qty_unit") = "0" Then

                    Else
                        auto.Add(dr("item_code"))

                    End If
                End If
            Next

            ' The list is built in full before it is attached, and it replaces any earlier
            ' suggestion source on the text box.
            frmMain.UcSales1.txtitemcode.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.UcSales1.txtitemcode.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.UcSales1.txtitemcode.AutoCompleteCustomSource = auto

        Catch ex As Exception

        End Try

    End Sub

    Public Sub transhistory()

        Try

            ' The chart and the grid are cleared first so that calling this again does not add
            ' duplicate rows or points.
            frmMain.Uc_dashboard1.Chart1.Series(0).Points.Clear()


            Dim crd_dt As String = Date.Now.ToShortDateString

            frmMain.Uc_dashboard1.dgvtranshistory.Rows.Clear()

            ' The nested loops join each sale header to its detail lines by invoice_no, so the
            ' work grows as headers times details.
            For Each dr As DataRow In frmMain.dtsaleinfo.Rows
                For Each dr2 As DataRow In frmMain.dtsaledet.Rows

                    If dr("invoice_no") = dr2("invoice_no") Then
                        ' The month test compares the month and year of inv_date with the
                        ' current date, so only sales from this month of this year are included.
                        If CDate(dr("inv_date")).Month = Date.Now.Month AndAlso CDate(dr("inv_date")).Year = Date.Now.Year Then
                            If dr("cmpny_name") = My.Settings.company_selected Then
                                Dim dt As Date
                                dt = dr("inv_date")
                                Dim d2() As String = {dt.ToShortDateString, dr2("item_name"), dr2("qty"), dr2("price"), dr("cust_name")}
                                frmMain.Uc_dashboard1.dgvtranshistory.Rows.Add(d2)

                            End If
                        End If

                    End If

                Next
            Next

            ' This second pass reads headers only, one per invoice, to build today's totals and
            ' chart.
            Dim scifn1 = From txt As DataRow In frmMain.dtsaleinfo.Rows Where txt("cmpny_name") = My.Settings.company_selected


            Dim tot As Double = 0.0
            Dim totgst As Double = 0.0
            For Each dr As DataRow In scifn1
                Dim dta As Date
                dta = dr("inv_date")
                Dim ddt As String = dta.ToShortDateString
                ' Today's invoices are found by comparing short-date strings with crd_dt, which is
                ' captured once at the start of the routine.
                If ddt = crd_dt Then
                    tot = tot + CDbl(dr("grnd_tot"))
                    totgst = totgst + CDbl(dr("tot_gst_val"))

                    ' Each of today's invoices adds one chart point, labelled by customer name,
                    ' with the unrounded grnd_tot value.
                    frmMain.Uc_dashboard1.Chart1.Series(0).Points.AddXY(dr("cust_name"), dr("grnd_tot"))
                End If
            Next

            ' The totals are rounded once, after all of today's invoices are summed. The labels
            ' are always set, so they show 0 when no invoice is dated today.
            tot = Math.Round(tot)
            totgst = Math.Round(totgst)
            frmMain.Uc_dashboard1.lbltotsale.Text = tot
            frmMain.Uc_dashboard1.lbltotgst.Text = totgst


        Catch ex As Exception

        End Try

    End Sub

    Public Sub formatTotalAmt()
        Try
            ' The total is rewritten with two decimals. Non-numeric text makes CDbl throw, the
            ' error is swallowed, and the text stays as it was.
            frmMain.UcSales1.txttot.Text = Format(CDbl(frmMain.UcSales1.txttot.Text), "0.00")

        Catch ex As Exception

        End Try

    End Sub

    Public Sub displayQtyGoingOutFromStock()
        Try
            frmMain.Uc_dashboard1.dgvitems.Rows.Clear()

            ' Low stock means a qty_unit of at most 10 for the selected company, and the loop
            ' below also skips any row whose deadstock is not "no".
            Dim fq1 = From txt As DataRow In frmMain.dtstock.Rows Where txt("qty_unit") <= 10 And txt("cmpny_name") = My.Settings.company_selected

            For Each dr As DataRow In fq1
                If dr("deadstock") = "no" Then


                    Dim d1() As String = {dr("item_name"), dr("pur_price"), dr("gst"), dr("qty_unit")}
                    frmMain.Uc_dashboard1.dgvitems.Rows.Add(d1)

                End If

            Next

        Catch ex As Exception

        End Try
    End Sub

    Public Sub defaultCustCode()
        ' Apostrophes in the company name are doubled so that the name cannot break the Select
        ' filter expression.
        Dim dr As DataRow() = frmMain.dtcust.Select("cmpny_name = '" & Replace(My.Settings.company_selected, "'", "''") & "'")
        If Val(dr.Length) = Val(0) Then
            frmMain.UcSales1.txtcustcode.Text = "CUS" & 1
        Else
            ' The next code comes from the last matching row, with CUS stripped after
            ' upper-casing, so "cus41" gives 41, then 42, then "CUS42". This depends on the last
            ' row holding the highest number, and a non-numeric remainder throws because this
            ' routine has no Catch.
            Dim a As Integer = dr(dr.Length - 1).Item("cust_code").ToString().ToUpper().Replace("CUS", "")
            a = a + 1
            frmMain.UcSales1.txtcustcode.Text = "CUS" & a
        End If
    End Sub

    Public Sub defaultItemCode()
        frmMain.Uc_item_adding1.cmb_unit.Items.Clear()

        ' The key is opened with write access under LocalMachine. If the key or the Data4 value is
        ' missing, the calls below throw, and nothing here catches the error.
        Dim pro_detail As Microsoft.Win32.RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim dt1 As Object
        dt1 = pro_detail.GetValue("Data4")
        Dim str As String
        str = dt1.ToString()
        ' The unit list above is cleared on every call, but an item code is proposed only when
        ' Data4 reads "silver".
        If str.Equals("silver") Then

            Dim dr As DataRow() = frmMain.dtitem.Select("cmpny_name = '" & Replace(My.Settings.company_selected, "'", "''") & "'")
            If Val(dr.Length) = Val(0) Then
                frmMain.UcSales1.txtitemcode.Text = "ITEM" & 1
            Else
                ' This uses the same numbering scheme as customer codes, with the ITEM prefix:
                ' "ITEM7" leads to "ITEM8"; a code in another form, such as "ITE0000042", counts as 0.
                Dim a As Integer = Val(dr(dr.Length - 1).Item("item_code").ToString().ToUpper().Replace("ITEM", ""))
                a = a + 1
                frmMain.UcSales1.txtitemcode.Text = "ITEM" & a
            End If
        End If

    End Sub

    Public Sub copyNameInShipping()
        frmMain.UcSales1.txtshipname.Text = frmMain.UcSales1.txtcustname.Text
    End Sub

    Public Sub copyAddrInShiping()
        frmMain.UcSales1.txtship.Text = frmMain.UcSales1.txtbilladr.Text
    End Sub

    Public Sub SelectBill_to()
        Try
            ' The first two characters of a GSTIN are its state code. When they equal the
            ' customer's state code the bill is Home, otherwise it is Away, and the choice is
            ' locked. Without a company GSTIN, Home is chosen and the user may still change it.
            If My.Settings.gst_no <> "" Then
                Dim bst As String = My.Settings.gst_no.Substring(0, 2)
                If bst = frmMain.UcSales1.txtstatcode.Text Then
                    frmMain.UcSales1.cmb_billto.SelectedItem = "Home"
                    frmMain.UcSales1.cmb_billto.Enabled = False
                Else
                    frmMain.UcSales1.cmb_billto.SelectedItem = "Away"
                    frmMain.UcSales1.cmb_billto.Enabled = False
                End If
            Else
                frmMain.UcSales1.cmb_billto.SelectedItem = "Home"
                frmMain.UcSales1.cmb_billto.Enabled = True
            End If


        Catch ex As Exception

        End Try
    End Sub
    Public Sub showReport()
        Try
            ' Answering No skips printing and calls ClearData instead.
            If MessageBox.Show("Do you want to print?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                dtReport.Clear()
                Dim i As Integer
                For i = 0 To frmMain.UcSales1.dgvbill.RowCount - 1
                    Dim row As DataRow = dtReport.NewRow()
                    ' A row whose serial_no is "N.A" prints only the item name. Any other value is
                    ' added on a second line, for example the name followed by "Serial (X1)".
                    If frmMain.UcSales1.dgvbill.Rows(i).Cells("serial_no").Value = "N.A" Then
                        row("item_name") = frmMain.UcSales1.dgvbill.Rows(i).Cells("ITEM_NAME").Value
                    Else
                        row("item_name") = frmMain.UcSales1.dgvbill.Rows(i).Cells("ITEM_NAME").Value & vbCrLf & "Serial (" & frmMain.UcSales1.dgvbill.Rows(i).Cells("serial_no").Value & ")"

                    End If

                    row("qty") = frmMain.UcSales1.dgvbill.Rows(i).Cells("viewqty").Value
                    row("price") = frmMain.UcSales1.dgvbill.Rows(i).Cells("PRICE").Value
                    row("gst") = frmMain.UcSales1.dgvbill.Rows(i).Cells("GST").Value
                    row("disc") = frmMain.UcSales1.dgvbill.Rows(i).Cells("DISC").Value
                    row("tot_amt") = frmMain.UcSales1.dgvbill.Rows(i).Cells("AMOUNT").Value
                    row("hsn_code") = frmMain.UcSales1.dgvbill.Rows(i).Cells("hsn").Value
                    row("itemsize") = frmMain.UcSales1.dgvbill.Rows(i).Cells("itemsize").Value
                    dtReport.Rows.Add(row)
                Next

                ' The XML file is overwritten on every print, so it holds only the lines of the
                ' current bill.
                dtReport.WriteXml(My.Settings.db_path + "/sal_temp.xml")

                ' When rptPos is "yes", only the values used by the compact POS dialog are filled,
                ' with amounts formatted to two decimals.
                If My.Settings.rptPos = "yes" Then
                    invc = frmMain.UcSales1.txtbillno.Text
                    gst_no = frmMain.UcSales1.txtgstin.Text
                    c_nm = frmMain.UcSales1.txtcustname.Text
                    c_add = frmMain.UcSales1.txtbilladr.Text
                    c_st = frmMain.UcSales1.cmbstate.SelectedItem.ToString
                    grndsal = Format(CDbl(frmMain.UcSales1.txtgrndtot.Text), "0.00")
                    tot = Format(CDbl(frmMain.UcSales1.txttot.Text), "0.00")
                    tl_gst = Format(CDbl(frmMain.UcSales1.txttaxtot.Text), "0.00")
                    disc = Format(CDbl(frmMain.UcSales1.txtdisctot.Text), "0.00")

                    s_nm = frmMain.UcSales1.txtshipname.Text
                    s_add = frmMain.UcSales1.txtship.Text

                    frmPosReport.ShowDialog()
                Else
                    ' Blank vehicle, transport, supply and shipping fields are replaced with "N.A"
                    ' in the text boxes themselves, so the sales form still shows "N.A" after
                    ' printing.
                    If frmMain.UcSales1.txtvehno.Text = "" Then
                        frmMain.UcSales1.txtvehno.Text = "N.A"
                    End If
                    If frmMain.UcSales1.txttrans.Text = "" Then
                        frmMain.UcSales1.txttrans.Text = "N.A"
                    End If

                    If frmMain.UcSales1.txtsupply.Text = "" Then
                        frmMain.UcSales1.txtsupply.Text = "N.A"
                    Else

                    End If
                    If frmMain.UcSales1.txtship.Text = "" Then
                        frmMain.UcSales1.txtship.Text = "N.A"
                    Else

                    End If

                    If frmMain.UcSales1.txtshipname.Text = "" Then
                        frmMain.UcSales1.txtshipname.Text = "N.A"
                    Else

                    End If


                    ' A payment index of 0 or the item "Cash" both record the paid amount with
                    ' zero credit. Any other index takes both paid and credit from their boxes.
                    If frmMain.UcSales1.cmbpay.SelectedIndex = 0 Then
                        paid = Format(CDbl(frmMain.UcSales1.txtpaid.Text), "0.00")
                        easysell_class.credit = "0.0"
                    End If

                    If frmMain.UcSales1.cmbpay.SelectedItem = "Cash" Then
                        paid = Format(CDbl(frmMain.UcSales1.txtpaid.Text), "0.00")
                        easysell_class.credit = "0.0"


                    ElseIf frmMain.UcSales1.cmbpay.SelectedIndex <> 0 Then
                        paid = Format(CDbl(frmMain.UcSales1.txtpaid.Text), "0.00")
                        easysell_class.credit = Format(CDbl(frmMain.UcSales1.txtcredit.Text), "0.00")
                    End If


                    ' disc, cgst, sgst, tl_gst and igs keep the text exactly as typed. Only
                    ' grndsal and tot are reformatted to two decimals further down.
                    disc = frmMain.UcSales1.txtdisctot.Text
                    invc = frmMain.UcSales1.txtbillno.Text
                    cgst = frmMain.UcSales1.txtcgst.Text
                    sgst = frmMain.UcSales1.txtsgst.Text
                    inv_dt = frmMain.UcSales1.dtpbilldate.Value
                    vh_no = frmMain.UcSales1.txtvehno.Text
                    place = frmMain.UcSales1.txtsupply.Text
                    gst_no = frmMain.UcSales1.txtgstin.Text
                    tot = frmMain.UcSales1.txttot.Text
                    tl_gst = frmMain.UcSales1.txttaxtot.Text
                    igs = frmMain.UcSales1.txtigst.Text

                    c_nm = frmMain.UcSales1.txtcustname.Text
                    c_add = frmMain.UcSales1.txtbilladr.Text
                    c_st = frmMain.UcSales1.cmbstate.SelectedItem.ToString
                    c_scd = frmMain.UcSales1.txtstatcode.Text

                    s_nm = frmMain.UcSales1.txtshipname.Text
                    s_add = frmMain.UcSales1.txtship.Text
                    grndsal = frmMain.UcSales1.txtgrndtot.Text
                    grndsal = Format(CDbl(frmMain.UcSales1.txtgrndtot.Text), "0.00")
                    tot = Format(CDbl(frmMain.UcSales1.txttot.Text), "0.00")

                    info = "Bill for Customer"
                    rep = True
                    ' The dialog is modal, so this routine continues only after the invoice form
                    ' closes.
                    frm_sale_cust.ShowDialog()

                End If

            Else
                ClearData()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' When Data4 reads "silver", the selected company is forced to "N.A." and saved. All the
    ''' company filters in this module then match only rows stored under that name.
    ''' </summary>
    Public Sub setcmpny()
        Dim pro_detail As Microsoft.Win32.RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim dt1 As Object
        dt1 = pro_detail.GetValue("Data4")
        Dim str As String
        str = dt1.ToString()
        If str.Equals("silver") Then
            My.Settings.company_selected = "N.A."
            My.Settings.Save()
        Else

        End If
    End Sub

End Module
