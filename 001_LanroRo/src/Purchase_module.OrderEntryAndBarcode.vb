Imports System.Data.SqlClient
Partial Module Purchase_module

    ''' <summary>
    ''' Runs only when cmbordid holds a real order, not the placeholder at index 0 and not an empty
    ''' selection (-1). It rebuilds the bill grid with one row per line of that order and restarts
    ''' the serial number at 1.
    ''' </summary>
    Sub ordchng()
        If frmMain.Uc_purchase1.cmbordid.SelectedIndex <> 0 And frmMain.Uc_purchase1.cmbordid.SelectedIndex <> -1 Then
            sn = 0
            clearBeforeAddGrid()
            Dim row() As DataRow
            ' The DataTable.Select filter needs both the order id and the current company to
            ' match. The result is an array, which is empty when no row matches; then nothing
            ' below runs and the grid is left as clearBeforeAddGrid made it.
            row = frmMain.dtorder.Select("Ord_id= '" & frmMain.Uc_purchase1.cmbordid.SelectedItem & "' AND cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
            If row.Count > 0 Then
                ' The supplier name comes from the first matched row only.
                frmMain.Uc_purchase1.txtsupname.Text = row(0)("sup_name")
                frmMain.Uc_purchase1.dgvbill.Rows.Clear()
                Dim a, clctd_price As Double
                a = 0
                clctd_price = 0
                For i As Integer = 0 To row.Count - 1
                    sn = sn + 1
                    ' Rows.Add fills cells by position, so this 24-value layout must match the
                    ' grid's column order. Serial, code, name, quantity and size come first, unit
                    ' sits at index 10 and chk_size at index 22. The remaining cells start as "0",
                    ' "-" or "no". For example, the third matched line gets serial 3.
                    Dim dataen() As String = New String() {sn, row(i)("item_code"), row(i)("item_name"), row(i)("qty"), row(i)("itemsize"), "0", "0", "0", "0", "0", row(i)("unit"), "0", "0", "0", "0", "0", "-", "-", "0", "0", "no", "-", row(i)("chk_size"), "no"}
                    frmMain.Uc_purchase1.dgvbill.Rows.Add(dataen)
                Next
                frmMain.Uc_purchase1.lbl_mandatory.Show()
                ' Totals are only recomputed when at least one row was added.
                If frmMain.Uc_purchase1.dgvbill.RowCount > 0 Then
                    calculationForTotal()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the CGST box to two decimals, so "9" becomes "9.00" and "7.456" becomes "7.46".
    ''' Empty or non-numeric text makes CDbl throw, and the text is left as typed.
    ''' </summary>
    Sub formatCGST()
        Try
            frmMain.Uc_purchase1.txtcgst.Text = Format(CDbl(frmMain.Uc_purchase1.txtcgst.Text), "0.00")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same two-decimal rewrite for the SGST box; bad input is left unchanged.
    ''' </summary>
    Sub formatSGST()
        Try
            frmMain.Uc_purchase1.txtsgst.Text = Format(CDbl(frmMain.Uc_purchase1.txtsgst.Text), "0.00")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same two-decimal rewrite for the IGST box; bad input is left unchanged.
    ''' </summary>
    Sub formatIGST()
        Try
            frmMain.Uc_purchase1.txtigst.Text = Format(CDbl(frmMain.Uc_purchase1.txtigst.Text), "0.00")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Finds a supplier by the typed name and address within the selected company, then fills code,
    ''' address, GSTIN and state from the first match. With no match the fields keep their current
    ''' values, and any error is swallowed.
    ''' </summary>
    Sub displaySupplierByName()
        Try
            Dim row() As DataRow
            ' Apostrophes in the typed name and address are doubled so the quote does not end the
            ' filter string early.
            row = frmMain.dtsup.Select("sup_name = '" & frmMain.Uc_purchase1.txtsupname.Text.Replace("'", "''") & "' AND cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'AND addr='" & frmMain.Uc_purchase1.txtsupadr.Text.Replace("'", "''") & "'")
            If row.Count > 0 Then
                frmMain.Uc_purchase1.txtsupcode.Text = row(0)("sup_code")
                frmMain.Uc_purchase1.txtsupadr.Text = row(0)("addr")
                frmMain.Uc_purchase1.txtgstin.Text = row(0)("gstin")
                frmMain.Uc_purchase1.cmbstate.SelectedItem = row(0)("state")
            Else

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Credit shows the paid and credit boxes and puts the cursor in paid. RTGS shows only the RTGS
    ''' panel. Any other choice, or no selection, hides all of them.
    ''' </summary>
    Sub paymentType()
        If frmMain.Uc_purchase1.cmbpay.SelectedItem = "Credit" Then
            frmMain.Uc_purchase1.lblpaid.Show()
            frmMain.Uc_purchase1.lblcredit.Show()
            frmMain.Uc_purchase1.txtpaid.Show()
            frmMain.Uc_purchase1.txtcredit.Show()
            frmMain.Uc_purchase1.txtpaid.Focus()
            frmMain.Uc_purchase1.Uc_RTGS1.Hide()
        ElseIf frmMain.Uc_purchase1.cmbpay.SelectedItem = "RTGS" Then
            frmMain.Uc_purchase1.Uc_RTGS1.Show()
            frmMain.Uc_purchase1.lblpaid.Hide()
            frmMain.Uc_purchase1.lblcredit.Hide()
            frmMain.Uc_purchase1.txtpaid.Hide()
            frmMain.Uc_purchase1.txtcredit.Hide()
        Else
            frmMain.Uc_purchase1.Uc_RTGS1.Hide()
            frmMain.Uc_purchase1.lblpaid.Hide()
            frmMain.Uc_purchase1.lblcredit.Hide()
            frmMain.Uc_purchase1.txtpaid.Hide()
            frmMain.Uc_purchase1.txtcredit.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Credit left is grand total minus paid, for example 1180 - 500 = 680. If paid exceeds the
    ''' total, the result goes negative, as in -200. An empty or non-numeric paid box counts as 0
    ''' and shows 0.00; if the total is empty or not numeric, CDbl throws before any assignment,
    ''' so neither box changes.
    ''' </summary>
    Sub calCreditAmount()
        Try
            Dim crdamt As Double
            Dim paidAmt As Double = If(IsNumeric(frmMain.Uc_purchase1.txtpaid.Text), CDbl(frmMain.Uc_purchase1.txtpaid.Text), 0)
            crdamt = CDbl(frmMain.Uc_purchase1.txtgrndtot.Text) - paidAmt
            ' The credit box gets the Double's plain ToString, so 680.5 shows as "680.5", not
            ' "680.50". Only the paid box is reformatted to two decimals afterwards.
            frmMain.Uc_purchase1.txtcredit.Text = crdamt

            frmMain.Uc_purchase1.txtpaid.Text = Format(paidAmt, "0.00")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Two-decimal rewrite of the total box; non-numeric text is left as typed.
    ''' </summary>
    Sub formatAmount()
        Try
            frmMain.Uc_purchase1.txttot.Text = Format(CDbl(frmMain.Uc_purchase1.txttot.Text), "0.00")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' When a GST number is set, its first two characters are compared with txtstatcode. An equal
    ''' value selects Home and an unequal one selects Away, and both lock the combo. Without a GST
    ''' number the combo defaults to Home and stays editable.
    ''' </summary>
    Sub SelectBill_to()
        If My.Settings.gst_no <> "" Then
            Dim stcs As String = My.Settings.gst_no.Substring(0, 2)
            If stcs = frmMain.Uc_purchase1.txtstatcode.Text Then
                frmMain.Uc_purchase1.cmb_billfrm.SelectedItem = "Home"
                frmMain.Uc_purchase1.cmb_billfrm.Enabled = False
            Else
                frmMain.Uc_purchase1.cmb_billfrm.SelectedItem = "Away"
                frmMain.Uc_purchase1.cmb_billfrm.Enabled = False
            End If
        Else
            frmMain.Uc_purchase1.cmb_billfrm.SelectedItem = "Home"
            frmMain.Uc_purchase1.cmb_billfrm.Enabled = True
        End If
    End Sub

    ' barcode generate
    Sub Barcode_generate()
        ' Builds an item code from a prefix and a 7-digit counter. The prefix is My.Settings.abv,
        ' or "ITE" (the first three letters of "ITEM") when abv is empty. For example, an empty
        ' abv with barcode_id 42 writes "ITE0000042" and leaves barcode_id at 43.
        Dim abvation As String
        Dim row As IEnumerable(Of DataRow)
        If My.Settings.abv = "" Then
            Dim Varname As String = "ITEM"
            Dim substr As String
            substr = Varname.Substring(0, 3)
            abvation = substr
        Else
            abvation = My.Settings.abv
        End If

        ' A counter value of exactly 1 is replaced by the stored My.Settings.bar_id; any other
        ' value is used as it stands.
        If barcode_id = 1 Then
            barcode_id = My.Settings.bar_id
        End If

        ' Checks whether the code now in txtitemcode already exists in stock for this company. If
        ' it does, the counter steps back one first. Trace: barcode_id 43 with a matching code
        ' gives 42, writes "ITE0000042", then returns to 43, so the counter does not advance.
        row = frmMain.dtstock.Rows.Cast(Of Object).Select(Function(txt) CType(txt, DataRow)).Where(Function(txt) txt("cmpny_name") = My.Settings.company_selected And txt("item_code") = frmMain.Uc_purchase1.txtitemcode.Text)
        If row.Count > 0 Then
            barcode_id -= 1
        End If
        ' Val gives a Double that is padded to seven digits. Larger values are not cut, so
        ' 12345678 stays "12345678".
        frmMain.Uc_purchase1.txtitemcode.Text = abvation & Val(barcode_id).ToString("0000000")
        barcode_id += 1
    End Sub

    ''' <summary>
    ''' Same prefix, counter and stock check as Barcode_generate, but it reads and writes the
    ''' purchase order screen's item code box.
    ''' </summary>
    Sub Barcode_generateInOrder()
        Dim abvation As String
        Dim row As IEnumerable(Of DataRow)
        If My.Settings.abv = "" Then
            Dim Varname As String = "ITEM"
            Dim substr As String
            substr = Varname.Substring(0, 3)
            abvation = substr
        Else
            abvation = My.Settings.abv
        End If
        If barcode_id = 1 Then
            barcode_id = My.Settings.bar_id
        End If

        row = frmMain.dtstock.Rows.Cast(Of Object).Select(Function(txt) CType(txt, DataRow)).Where(Function(txt) txt("cmpny_name") = My.Settings.company_selected And txt("item_code") = frmMain.Uc_purchase_order1.txtbItemcode.Text)
        If row.Count > 0 Then
            barcode_id -= 1
        End If
        frmMain.Uc_purchase_order1.txtbItemcode.Text = abvation & Val(barcode_id).ToString("0000000")
        barcode_id += 1
    End Sub
    'purchase order

    Sub err_clr()
        ' Each validation branch clears all seven providers before setting its own, so only one
        ' field shows an error at a time.
        frmMain.Uc_purchase_order1.ErrorProvider1.Clear()
        frmMain.Uc_purchase_order1.ErrorProvider2.Clear()
        frmMain.Uc_purchase_order1.ErrorProvider3.Clear()
        frmMain.Uc_purchase_order1.ErrorProvider4.Clear()
        frmMain.Uc_purchase_order1.ErrorProvider5.Clear()
        frmMain.Uc_purchase_order1.ErrorProvider6.Clear()
        frmMain.Uc_purchase_order1.ErrorProvider7.Clear()
    End Sub

    ''' <summary>
    ''' Fields are checked in a fixed order: supplier, name, code, quantity, order id, size and
    ''' unit. The first failure gets an error and focus. A row is added only when all checks pass.
    ''' Quantity is checked only for emptiness. Size is required only when rdb_size_y is checked.
    ''' </summary>
    Sub addToGridInOrd()
        If frmMain.Uc_purchase_order1.cmbSupplier.SelectedIndex = 0 Or frmMain.Uc_purchase_order1.cmbSupplier.SelectedIndex = -1 Then
            err_clr()
            frmMain.Uc_purchase_order1.ErrorProvider1.SetError(frmMain.Uc_purchase_order1.cmbSupplier, "Select Supplier name.")
            frmMain.Uc_purchase_order1.cmbSupplier.Focus()
        ElseIf frmMain.Uc_purchase_order1.txtbItemname.Text = "" Then
            err_clr()
            frmMain.Uc_purchase_order1.ErrorProvider2.SetError(frmMain.Uc_purchase_order1.txtbItemname, "Enter Item name.")
            frmMain.Uc_purchase_order1.txtbItemname.Focus()
        ElseIf frmMain.Uc_purchase_order1.txtbItemcode.Text = "" Then
            err_clr()
            frmMain.Uc_purchase_order1.ErrorProvider3.SetError(frmMain.Uc_purchase_order1.txtbItemcode, "Enter Item code.")
            frmMain.Uc_purchase_order1.txtbItemcode.Focus()
        ElseIf frmMain.Uc_purchase_order1.txtbQuantity.Text = "" Then
            err_clr()
            frmMain.Uc_purchase_order1.ErrorProvider4.SetError(frmMain.Uc_purchase_order1.txtbQuantity, "Enter Item Quantity.")
            frmMain.Uc_purchase_order1.txtbQuantity.Focus()
        ElseIf frmMain.Uc_purchase_order1.txtbOrderid.Text = "" Then
            err_clr()
            frmMain.Uc_purchase_order1.ErrorProvider5.SetError(frmMain.Uc_purchase_order1.txtbOrderid, "Enter Order Id.")
            frmMain.Uc_purchase_order1.txtbOrderid.Focus()
        ElseIf frmMain.Uc_purchase_order1.rdb_size_y.Checked = True And frmMain.Uc_purchase_order1.txtsize.Text = "" Then
            err_clr()
            frmMain.Uc_purchase_order1.ErrorProvider6.SetError(frmMain.Uc_purchase_order1.txtsize, "Enter Item Size.")
            frmMain.Uc_purchase_order1.txtsize.Focus()
        ElseIf frmMain.Uc_purchase_order1.cmbunit.SelectedIndex = 0 Or frmMain.Uc_purchase_order1.cmbunit.SelectedIndex = -1 Or frmMain.Uc_purchase_order1.cmbunit.SelectedItem = "Add Unit" Then
            err_clr()
            frmMain.Uc_purchase_order1.ErrorProvider7.SetError(frmMain.Uc_purchase_order1.cmbunit, "Select unit.")
            frmMain.Uc_purchase_order1.cmbunit.Focus()
        Else
            ' The new row's serial is one more than the grid's current row count.
            sn = frmMain.Uc_purchase_order1.dgvIteminfo.Rows.Count + 1
            ' Without a size the row stores "-" and flag "no". With a size it stores the typed
            ' size and "yes". The seven values must follow the grid's column order.
            If frmMain.Uc_purchase_order1.rdb_size_n.Checked = True Then
                Dim row() As String = New String() {sn, frmMain.Uc_purchase_order1.txtbItemcode.Text, frmMain.Uc_purchase_order1.txtbItemname.Text, frmMain.Uc_purchase_order1.txtbQuantity.Text, "-", frmMain.Uc_purchase_order1.cmbunit.SelectedItem, "no"}
                frmMain.Uc_purchase_order1.dgvIteminfo.Rows.Add(row)
            Else
                Dim arr() As String = New String() {sn, frmMain.Uc_purchase_order1.txtbItemcode.Text, frmMain.Uc_purchase_order1.txtbItemname.Text, frmMain.Uc_purchase_order1.txtbQuantity.Text, frmMain.Uc_purchase_order1.txtsize.Text, frmMain.Uc_purchase_order1.cmbunit.SelectedItem, "yes"}
                frmMain.Uc_purchase_order1.dgvIteminfo.Rows.Add(arr)
            End If

            ' Clears the entry fields for the next line while keeping supplier and order id.
            ' Quantity goes back to 1, and a fresh item code is generated.
            frmMain.Uc_purchase_order1.txtbItemname.Text = ""
            frmMain.Uc_purchase_order1.txtbQuantity.Text = "1"
            frmMain.Uc_purchase_order1.txtsize.Text = ""
            frmMain.Uc_purchase_order1.cmbunit.SelectedIndex = 0
            frmMain.Uc_purchase_order1.rdb_size_n.Checked = True
            Barcode_generateInOrder()
            err_clr()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the unit list. "--select--" goes at index 0, "Add Unit" at index 1, then every unit
    ''' in dtunit for the selected company. If a row fails mid-loop, the error is swallowed and the
    ''' list stays partly filled.
    ''' </summary>
    Sub stunit()
        Try
            frmMain.Uc_purchase_order1.cmbunit.Items.Clear()
            frmMain.Uc_purchase_order1.cmbunit.Items.Add("--select--")
            frmMain.Uc_purchase_order1.cmbunit.Items.Add("Add Unit")
            For Each txt In frmMain.dtunit.Rows
                If txt("cmpny_name") = My.Settings.company_selected Then
                    frmMain.Uc_purchase_order1.cmbunit.Items.Add(txt("unit"))
                End If
            Next
            frmMain.Uc_purchase_order1.cmbunit.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Always removes the last grid row, whatever row is selected. On an empty grid RemoveAt(-1)
    ''' throws, the error is swallowed and nothing changes.
    ''' </summary>
    Sub items_remove()
        Try
            Dim ordr() As String = New String() {frmMain.Uc_purchase_order1.txtbItemname.Text, frmMain.Uc_purchase_order1.txtbQuantity.Text}
            frmMain.Uc_purchase_order1.dgvIteminfo.Rows.RemoveAt(frmMain.Uc_purchase_order1.dgvIteminfo.Rows.Count - 1)
        Catch ex As Exception

        End Try
    End Sub

End Module
