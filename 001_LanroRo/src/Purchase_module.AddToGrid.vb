Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Drawing.Printing
Partial Module Purchase_module

    ''' <summary>
    ''' Checks the entry form in a fixed order and stops at the first failure, showing one error and
    ''' leaving the grid untouched. After that it works out the sub-unit count and either merges the
    ''' entry into every matching bill row or appends a new row. It then recomputes the totals
    ''' through calculationForTotal and resets the form with clearBeforeAddGrid.
    ''' </summary>
    Sub addToGrid()
        Dim status As Boolean = False
        Dim key As Microsoft.Win32.RegistryKey
        ' The key is opened writable, though only the Data4 value is read from it.
        key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim key_value As Object
        key_value = key.GetValue("Data4")
        Dim key_data = key_value.ToString
        ' Only these two exact values let the rest of the sub run. Any other value makes addToGrid
        ' do nothing, not even clear the form.
        If key_data.Equals("diamond") Or key_data.Equals("gold") Then
            ' checkCodeExist runs before any of the field checks below.
            checkCodeExist()

            ' Every check calls ErrorProvClear before setting its own error, so only one error
            ' icon shows at a time. Exit Sub leaves both the grid and the form as they are.
            If frmMain.Uc_purchase1.txtsupname.Text = "" Then
                ErrorProvClear()
                frmMain.Uc_purchase1.ErrorProvider1.SetError(frmMain.Uc_purchase1.txtsupname, "Enter Supplier details")
                frmMain.Uc_purchase1.txtsupname.Focus()
                Exit Sub
            End If
            If frmMain.Uc_purchase1.txtitemname.Text = "" Then
                ErrorProvClear()
                frmMain.Uc_purchase1.ErrorProvider2.SetError(frmMain.Uc_purchase1.txtitemname, "Enter item name.")
                frmMain.Uc_purchase1.txtitemname.Focus()
                frmMain.Uc_purchase1.btnadd.Enabled = True
                Exit Sub
            End If
            If frmMain.Uc_purchase1.txtitemcode.Text = "" Then
                ErrorProvClear()
                frmMain.Uc_purchase1.ErrorProvider3.SetError(frmMain.Uc_purchase1.txtitemcode, "Enter item code")

                frmMain.Uc_purchase1.txtitemcode.Focus()
                Exit Sub
            End If
            ' Index 0, no selection (-1) and the "Add Unit" entry all count as no unit, so
            ' placeholder items cannot reach the bill.
            If frmMain.Uc_purchase1.cmbunit.SelectedIndex = 0 Or frmMain.Uc_purchase1.cmbunit.SelectedIndex = -1 Or frmMain.Uc_purchase1.cmbunit.SelectedItem = "Add Unit" Then
                ErrorProvClear()
                frmMain.Uc_purchase1.ErrorProvider4.SetError(frmMain.Uc_purchase1.cmbunit, "Select unit")
                frmMain.Uc_purchase1.cmbunit.Focus()
                Exit Sub
            End If

            ' The check compares text, so only the exact strings "0" and "0.00" are rejected here.
            If frmMain.Uc_purchase1.txtprc.Text = "0" Or frmMain.Uc_purchase1.txtprc.Text = "0.00" Then
                ErrorProvClear()
                frmMain.Uc_purchase1.ErrorProvider6.SetError(frmMain.Uc_purchase1.txtprc, "Enter Cost Price.")
                frmMain.Uc_purchase1.txtprc.Focus()
                Exit Sub
            End If

            If frmMain.Uc_purchase1.txtselprc.Text = "0" Or frmMain.Uc_purchase1.txtselprc.Text = "0.00" Then
                ErrorProvClear()
                frmMain.Uc_purchase1.ErrorProvider8.SetError(frmMain.Uc_purchase1.txtselprc, "Enter Sell Price.")
                frmMain.Uc_purchase1.txtselprc.Focus()
                Exit Sub
            End If
            ' Val reads the leading number of the profit text. A negative profit blocks the add,
            ' and focus goes to the sell-price box rather than the profit box.
            If Val(frmMain.Uc_purchase1.txtprofit.Text) < 0 Then
                ErrorProvClear()
                frmMain.Uc_purchase1.ErrorProvider9.SetError(frmMain.Uc_purchase1.txtprofit, "Sell price must be greater than cost price.")
                frmMain.Uc_purchase1.txtselprc.Focus()

                Exit Sub

            End If

            If frmMain.Uc_purchase1.cmbgst.SelectedIndex = 0 Or frmMain.Uc_purchase1.cmbgst.SelectedIndex = -1 Or frmMain.Uc_purchase1.cmbgst.SelectedItem = "Add GST" Then
                ErrorProvClear()
                frmMain.Uc_purchase1.ErrorProvider7.SetError(frmMain.Uc_purchase1.cmbgst, "Select gst")
                frmMain.Uc_purchase1.cmbgst.Focus()
                Exit Sub
            End If

            ' Only the "Add Category" entry is blocked. Index 0 passes here and is later stored as
            ' "N.A".
            If frmMain.Uc_purchase1.cmb_category.SelectedItem = "Add Category" Then
                ErrorProvClear()
                frmMain.Uc_purchase1.ErrorProvider7.SetError(frmMain.Uc_purchase1.cmb_category, "Select category")
                frmMain.Uc_purchase1.cmb_category.Focus()
                Exit Sub
            End If

            ' setGroupWisePrice is called here and again just before a new row is built.
            setGroupWisePrice()
            Dim number As Integer = 0

            ' Selects the unit-table rows for the chosen unit that belong to the currently
            ' selected company.
            Dim dt = From txt As DataRow In frmMain.dtunit.Rows()
                     Where txt("unit") = frmMain.Uc_purchase1.cmbunit.SelectedItem And txt("cmpny_name") = My.Settings.company_selected

            ' If several rows match, the last one decides the count. An empty subunit gives 0.
            ' Otherwise the count is subunit_value times qty, for example 12 × 3 = 36. Because
            ' number is an Integer, a fractional product is rounded, so 2.5 × 3 becomes 8.
            For Each row As DataRow In dt
                If row("subunit") = "" Then
                    number = "0"
                Else
                    number = (Val(row("subunit_value")) * Val(frmMain.Uc_purchase1.txtqty.Text))
                End If
            Next

            ' And binds tighter than Or, so a row matches when both name and size match, or when
            ' the item code matches. Every matching row is updated, not just the first one.
            For i = 0 To frmMain.Uc_purchase1.dgvbill.Rows.Count - 1

                If frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("ITEM_NAME").Value = frmMain.Uc_purchase1.txtitemname.Text And frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("itemsize").Value = frmMain.Uc_purchase1.txtsize.Text Or frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("item_code").Value = frmMain.Uc_purchase1.txtitemcode.Text Then

                    ' Worked example: an existing row with QTY 2, PRICE 50, disc 10 and gst 18
                    ' gets 3 more. It becomes QTY 5 and AMOUNT 250, with discamt 25, a taxable prc
                    ' of 225 and GST_VALUE 40.5.
                    frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("QTY").Value = Val(frmMain.Uc_purchase1.txtqty.Text) + Val(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("QTY").Value)
                    frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("AMOUNT").Value = Val(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("QTY").Value) * CDbl(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("PRICE").Value)
                    frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("qty_subunit").Value = Val(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("qty_subunit").Value) + Val(number)

                    frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("discamt").Value = Val(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("QTY").Value) * Val(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("PRICE").Value) * CDbl(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("disc").Value) / 100
                    Dim prc As Double = (CDbl(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("QTY").Value) * CDbl(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("PRICE").Value)) - CDbl(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("discamt").Value)
                    frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("GST_VALUE").Value = (prc * (CDbl(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("gst").Value) / 100))
                    status = True

                    ' Totals are recomputed once per matching row. A row has just matched, so
                    ' RowCount is above 0 here.
                    If frmMain.Uc_purchase1.dgvbill.RowCount > 0 Then
                        calculationForTotal()
                    End If

                End If
            Next

            ' status is still False only when no existing row matched, and only then is a new row
            ' built.
            If status = False Then
                Dim Racked As String
                If frmMain.Uc_purchase1.txt_rack.Text = "" Then
                    Racked = "N.A."
                Else
                    Racked = frmMain.Uc_purchase1.txt_rack.Text
                End If

                Dim txtitem_amt As Double = 0.0
                Dim txttot_tax_amt As Double = 0.0

                ' The text values are converted to Double implicitly. txtitem_amt is the discount
                ' amount, not the line amount. Example: qty 2, prc 100 and disc 5 give 10; then
                ' GST 12 gives (200 − 10) × 12 / 100 = 22.8.
                txtitem_amt = (frmMain.Uc_purchase1.txtqty.Text * frmMain.Uc_purchase1.txtprc.Text * frmMain.Uc_purchase1.txtdisc.Text / 100)
                txttot_tax_amt = ((frmMain.Uc_purchase1.txtqty.Text * frmMain.Uc_purchase1.txtprc.Text) - txtitem_amt) * CDbl(frmMain.Uc_purchase1.cmbgst.SelectedItem) / 100

                ' sn is incremented before the row is built, so the first appended row gets 1.
                sn = sn + 1
                priceChange()
                Dim cat As String
                ' No selection or index 0 is stored as "N.A", while an empty rack is stored as
                ' "N.A.".
                If frmMain.Uc_purchase1.cmb_category.SelectedIndex = -1 Or frmMain.Uc_purchase1.cmb_category.SelectedIndex = 0 Then
                    cat = "N.A"
                Else
                    cat = frmMain.Uc_purchase1.cmb_category.SelectedItem
                End If

                Dim adr As String

                ' adr, amt and andar each hold "yes" or "no" from a pair of radio buttons. If
                ' neither button of a pair is checked, that variable stays Nothing.
                If frmMain.Uc_purchase1.rdb_no.Checked = True Then
                    adr = "no"
                ElseIf frmMain.Uc_purchase1.rdb_yes.Checked = True Then
                    adr = "yes"
                End If
                Dim amt As String
                If frmMain.Uc_purchase1.rdb_serial_n.Checked = True Then
                    amt = "no"
                ElseIf frmMain.Uc_purchase1.rdb_serial_y.Checked = True Then
                    amt = "yes"


                End If

                Dim andar As String
                If frmMain.Uc_purchase1.rdb_size_n.Checked = True Then
                    andar = "no"
                ElseIf frmMain.Uc_purchase1.rdb_size_y.Checked = True Then
                    andar = "yes"
                End If
                setGroupWisePrice()

                ' An empty HSN is written back into the textbox as "0", so the row receives "0".
                If frmMain.Uc_purchase1.txtbHSN.Text = "" Then
                    frmMain.Uc_purchase1.txtbHSN.Text = "0"
                End If
                ' The array order must match the grid's column order. The two branches differ only
                ' in the size value, and an empty size is shown as "-".
                If frmMain.Uc_purchase1.txtsize.Text = "" Then
                    frmMain.Uc_purchase1.dgvbill.Rows.Add(New String() {sn, frmMain.Uc_purchase1.txtitemcode.Text, frmMain.Uc_purchase1.txtitemname.Text, frmMain.Uc_purchase1.txtqty.Text, "-", frmMain.Uc_purchase1.txtprc.Text, frmMain.Uc_purchase1.txtdisc.Text, frmMain.Uc_purchase1.cmbgst.SelectedItem, txttot_tax_amt, Val(frmMain.Uc_purchase1.txtprice.Text), frmMain.Uc_purchase1.cmbunit.SelectedItem, frmMain.Uc_purchase1.txtbHSN.Text, frmMain.Uc_purchase1.txtprofit.Text, frmMain.Uc_purchase1.txtselprc.Text, frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpB.Text, frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpC.Text, frmMain.Uc_purchase1.dtpitem_exp.Text, cat, number, txtitem_amt, adr, Racked, andar, amt})

                Else
                    frmMain.Uc_purchase1.dgvbill.Rows.Add(New String() {sn, frmMain.Uc_purchase1.txtitemcode.Text, frmMain.Uc_purchase1.txtitemname.Text, frmMain.Uc_purchase1.txtqty.Text, frmMain.Uc_purchase1.txtsize.Text, frmMain.Uc_purchase1.txtprc.Text, frmMain.Uc_purchase1.txtdisc.Text, frmMain.Uc_purchase1.cmbgst.SelectedItem, txttot_tax_amt, Val(frmMain.Uc_purchase1.txtprice.Text), frmMain.Uc_purchase1.cmbunit.SelectedItem, frmMain.Uc_purchase1.txtbHSN.Text, frmMain.Uc_purchase1.txtprofit.Text, frmMain.Uc_purchase1.txtselprc.Text, frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpB.Text, frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpC.Text, frmMain.Uc_purchase1.dtpitem_exp.Text, cat, number, txtitem_amt, adr, Racked, andar, amt})

                End If


                If frmMain.Uc_purchase1.dgvbill.RowCount > 0 Then
                    calculationForTotal()
                End If
            End If

            ' Reached after a merge and after an append alike, once every check has passed.
            clearBeforeAddGrid()

        End If

    End Sub
    ''' <summary>
    ''' Calls Barcode_generate first, then resets the entry fields to their defaults: qty "1",
    ''' prices "0", and the radio pairs set to their "no" buttons. The price checks in addToGrid
    ''' reject these "0" defaults until the user types real values. The item code box is not cleared
    ''' here.
    ''' </summary>
    Sub clearBeforeAddGrid()
        Barcode_generate()
        frmMain.Uc_purchase1.txtitemname.Text = ""
        frmMain.Uc_purchase1.txtqty.Text = "1"
        frmMain.Uc_purchase1.txtprc.Text = "0"
        frmMain.Uc_purchase1.txtdisc.Text = "0"
        frmMain.Uc_purchase1.cmbgst.SelectedIndex = 0
        frmMain.Uc_purchase1.txtprice.Text = "0"
        frmMain.Uc_purchase1.txtbHSN.Text = ""
        frmMain.Uc_purchase1.cmbunit.SelectedIndex = 0
        frmMain.Uc_purchase1.txtprofit.Text = "0"
        frmMain.Uc_purchase1.txtselprc.Text = "0"
        frmMain.Uc_purchase1.txtsize.Text = ""
        frmMain.Uc_purchase1.txt_rack.Text = ""
        frmMain.Uc_purchase1.cmb_category.SelectedIndex = 0

        frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpA.Text = ""
        frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpB.Text = ""
        frmMain.Uc_purchase1.Uc_customerGroupAdd1.txtb_prcGrpC.Text = ""
        frmMain.Uc_purchase1.rdb_no.Checked = True
        frmMain.Uc_purchase1.rdb_serial_n.Checked = True
        frmMain.Uc_purchase1.rdb_size_n.Checked = True

        ErrorProvClear()
        frmMain.Uc_purchase1.txtitemname.Focus()

    End Sub


    ''' <summary>
    ''' Sums discamt, GST_VALUE and AMOUNT over all rows with Val, so an empty cell counts as 0. The
    ''' grand total is tax plus amount minus discount. For example, AMOUNT 250, discamt 25 and
    ''' GST_VALUE 40.5 give 265.5. For a "Home" bill that tax is split 20.25 / 20.25.
    ''' </summary>
    Sub calculationForTotal()
        '*********************cal TOTAL****************************
        Dim totdisc As Double = 0.0
        Dim tottax As Double = 0.0
        Dim grndtot As Double = 0.0
        For i = 0 To frmMain.Uc_purchase1.dgvbill.RowCount - 1
            totdisc = totdisc + Val(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("discamt").Value)
            tottax = tottax + Val(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("GST_VALUE").Value)
            grndtot = grndtot + Val(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("AMOUNT").Value)
        Next
        frmMain.Uc_purchase1.txttaxtot.Text = tottax
        frmMain.Uc_purchase1.txtdisctot.Text = totdisc
        ' The fields for the current branch are written. The CGST/SGST or IGST boxes from the
        ' other branch are set to 0.
        If frmMain.Uc_purchase1.cmb_billfrm.SelectedItem = "Home" Then
            frmMain.Uc_purchase1.txtcgst.Text = tottax / 2
            frmMain.Uc_purchase1.txtsgst.Text = tottax / 2
            frmMain.Uc_purchase1.txtigst.Text = 0
        Else
            frmMain.Uc_purchase1.txtigst.Text = tottax
            frmMain.Uc_purchase1.txtcgst.Text = 0
            frmMain.Uc_purchase1.txtsgst.Text = 0

        End If
        frmMain.Uc_purchase1.txttot.Text = grndtot
        frmMain.Uc_purchase1.txtgrndtot.Text = tottax + grndtot - totdisc

    End Sub

    ''' <summary>
    ''' Locks four columns in each row that exists when it runs, so rows added later stay editable
    ''' until it runs again. Any exception is swallowed silently.
    ''' </summary>
    Sub dgentr()
        Try
            For i = 0 To frmMain.Uc_purchase1.dgvbill.RowCount - 1
                frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("SNO").ReadOnly = True
                frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("ITEM_NAME").ReadOnly = True
                frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("GST_VALUE").ReadOnly = True
                frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("AMOUNT").ReadOnly = True
            Next
        Catch ex As Exception

        End Try

    End Sub

End Module
