Imports System.Text.RegularExpressions
Partial Module Sales_module
    ''' <summary>
    ''' Clears all ten error providers on the sales control, removing every validation icon at once.
    ''' </summary>
    Sub ErrorProvClear()
        frmMain.UcSales1.ErrorProvider1.Clear()
        frmMain.UcSales1.ErrorProvider2.Clear()
        frmMain.UcSales1.ErrorProvider3.Clear()
        frmMain.UcSales1.ErrorProvider4.Clear()
        frmMain.UcSales1.ErrorProvider5.Clear()
        frmMain.UcSales1.ErrorProvider6.Clear()
        frmMain.UcSales1.ErrorProvider7.Clear()
        frmMain.UcSales1.ErrorProvider8.Clear()
        frmMain.UcSales1.ErrorProvider9.Clear()
        frmMain.UcSales1.ErrorProvider10.Clear()
    End Sub
    ''' <summary>
    ''' Locks the serial, name, GST and amount cells of every bill row so only the other columns
    ''' stay editable.
    ''' </summary>
    Sub dgentr()
        Dim x As Integer
        x = 0
        Do While x <= frmMain.UcSales1.dgvbill.RowCount - 1
            frmMain.UcSales1.dgvbill.Rows(x).Cells("SNO").ReadOnly = True
            frmMain.UcSales1.dgvbill.Rows(x).Cells("ITEM_NAME").ReadOnly = True
            frmMain.UcSales1.dgvbill.Rows(x).Cells("GST_VALUE").ReadOnly = True
            frmMain.UcSales1.dgvbill.Rows(x).Cells("AMOUNT").ReadOnly = True
            ' Rewrites each row's GST value as a two-decimal string, e.g. 36 becomes "36.00".
            frmMain.UcSales1.dgvbill.Rows(x).Cells("GST_VALUE").Value = Format(CDbl(frmMain.UcSales1.dgvbill.Rows(x).Cells("GST_VALUE").Value), "0.00")
            x += 1
        Loop
    End Sub
    Sub regexQty()
        ' The class matches any character other than a digit, comma, caret or dot, so text made
        ' only of those characters passes if it also converts to a number.
        If Regex.IsMatch(frmMain.UcSales1.txtqty.Text, "[^0-9,^.]") OrElse Not IsNumeric(frmMain.UcSales1.txtqty.Text & "0") Then
            MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Only the last typed character is dropped, which suits a check run after each
            ' keystroke; an empty box never matches, so Remove is not reached with length zero.
            frmMain.UcSales1.txtqty.Text = frmMain.UcSales1.txtqty.Text.Remove(frmMain.UcSales1.txtqty.Text.Length - 1)
        Else
        End If
    End Sub
    Sub regexHSN()
        If Regex.IsMatch(frmMain.UcSales1.txthsn.Text, "[^0-9]") Then
            MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.UcSales1.txthsn.Text = frmMain.UcSales1.txthsn.Text.Remove(frmMain.UcSales1.txthsn.Text.Length - 1)
        Else
        End If
        ' Re-applied on every call, capping the HSN code at eight characters.
        frmMain.UcSales1.txthsn.MaxLength = 8
    End Sub
    Sub regexDiscount()
        Try
            If Regex.IsMatch(frmMain.UcSales1.txtdisc.Text, "[^0-9,^.]") OrElse Not IsNumeric(frmMain.UcSales1.txtdisc.Text & "0") Then
                MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                frmMain.UcSales1.txtdisc.Text = frmMain.UcSales1.txtdisc.Text.Remove(frmMain.UcSales1.txtdisc.Text.Length - 1)
                ' After a rejected character the discount is reset to "0" instead of keeping the
                ' trimmed text; any exception here is swallowed.
                frmMain.UcSales1.txtdisc.Text = "0"
            Else
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Lists stock items that belong to the selected company, are not dead stock and have expiry
    ''' tracking set to "yes", numbered from 1 in the expiry grid.
    ''' </summary>
    Sub fillExpItemInGrid()
        sn = 0
        ' Runs before the grid is cleared, so anything it adds to dgvitems_exp is removed by the
        ' next line.
        displayExpItem()
        frmMain.Uc_item_exp1.dgvitems_exp.Rows.Clear()
        For Each dr As DataRow In frmMain.dtstock.Rows
            If dr.Item("cmpny_name") = My.Settings.company_selected Then
                If dr.Item("deadstock") = "no" Then
                    If dr.Item("item_exp_chk").ToString = "yes" Then
                        sn = sn + 1
                        ' Columns are serial number, item name, quantity unit and expiry value,
                        ' all passed as strings.
                        Dim row As String() = {sn, dr.Item("item_name").ToString, dr.Item("qty_unit").ToString, dr.Item("item_exp").ToString}
                        frmMain.Uc_item_exp1.dgvitems_exp.Rows.Add(row)
                    End If
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' An empty show_expired setting skips the fill and leaves the expiry panel as it is; any other
    ''' value fills the grid, and only "yes" shows the panel.
    ''' </summary>
    Sub ShowExpItemInLoad()
        If My.Settings.show_expired <> "" Then
            fillExpItemInGrid()
            If My.Settings.show_expired = "yes" Then
                frmMain.Uc_item_exp1.Show()
            Else
                frmMain.Uc_item_exp1.Hide()
            End If
        Else

        End If
    End Sub
    ''' <summary>
    ''' Same check as the discount field: a rejected entry resets the price to "0".
    ''' </summary>
    Sub regexItemPrice()
        Try
            If Regex.IsMatch(frmMain.UcSales1.txtprc.Text, "[^0-9,^.]") OrElse Not IsNumeric(frmMain.UcSales1.txtprc.Text & "0") Then
                MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                frmMain.UcSales1.txtprc.Text = frmMain.UcSales1.txtprc.Text.Remove(frmMain.UcSales1.txtprc.Text.Length - 1)
                frmMain.UcSales1.txtprc.Text = "0"
            Else
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Normalises the entered price to two decimals, then sets the line price from the quantity
    ''' split into whole units and sub-units.
    ''' </summary>
    Sub priceChange()
        If frmMain.UcSales1.txtprc.Text = "" Then
            frmMain.UcSales1.txtprc.Text = "0"
        End If
        frmMain.UcSales1.txtprc.Text = Format(CDbl(frmMain.UcSales1.txtprc.Text), "0.00")
        Dim unitqty As Double = 0
        Dim subunitvalue As Double = 1
        Dim subunitqty As Double = 0
        ' Index 0 is read as the count of whole units and index 1 as the count of sub-units.
        Dim access As String() = splitQty(frmMain.UcSales1.txtqty.Text)
        unitqty = CDbl(access(0))
        subunitqty = CDbl(access(1))
        prcperunit = frmMain.UcSales1.txtprc.Text
        ' Finds the chosen unit for the selected company; if several rows match, the last one sets
        ' subunitvalue.
        Dim unitselect = From txt As DataRow In frmMain.dtunit.Rows Where txt("unit") = frmMain.UcSales1.cmb_unit.SelectedItem And txt("cmpny_name") = My.Settings.company_selected
        For Each dr As DataRow In unitselect
            ' A unit without a sub-unit gets a factor of 1, which sends the calculation below down
            ' the whole-unit branch.
            If dr.Item("subunit") = "" Then
                subunitvalue = "1"
            Else
                subunitvalue = Val(dr.Item("subunit_value"))
            End If
        Next
        ' Example with price 120 and 12 sub-units per unit: 2 units and 0 sub-units gives 240; 0
        ' units and 3 sub-units gives 120/12*3 = 30; 2 units and 3 sub-units gives 240 + 30 = 270.
        If subunitqty = "0" Or subunitvalue = "1" Then
            frmMain.UcSales1.txtprc.Text = prcperunit
            frmMain.UcSales1.txtprice.Text = prcperunit * Val(unitqty)
        ElseIf unitqty = "0" Then
            frmMain.UcSales1.txtprc.Text = prcperunit
            frmMain.UcSales1.txtprice.Text = (prcperunit / subunitvalue) * Val(subunitqty)
        Else
            frmMain.UcSales1.txtprc.Text = prcperunit
            frmMain.UcSales1.txtprice.Text = (prcperunit * Val(unitqty) + (prcperunit / subunitvalue) * subunitqty)
        End If
    End Sub
    ''' <summary>
    ''' Shows the line price with two decimals; text that is not a number is left unchanged because
    ''' the exception is ignored.
    ''' </summary>
    Sub formatAmount()
        Try
            frmMain.UcSales1.txtprice.Text = Format(CDbl(frmMain.UcSales1.txtprice.Text), "0.00")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The four format helpers below work the same way for CGST, SGST, IGST and the tax total.
    ''' </summary>
    Sub formatCGST()
        Try
            frmMain.UcSales1.txtcgst.Text = Format(CDbl(frmMain.UcSales1.txtcgst.Text), "0.00")
        Catch ex As Exception
        End Try
    End Sub
    Sub formatSGST()
        Try
            frmMain.UcSales1.txtsgst.Text = Format(CDbl(frmMain.UcSales1.txtsgst.Text), "0.00")
        Catch ex As Exception
        End Try
    End Sub
    Sub formatIGST()
        Try
            frmMain.UcSales1.txtigst.Text = Format(CDbl(frmMain.UcSales1.txtigst.Text), "0.00")
        Catch ex As Exception
        End Try
    End Sub
    Sub formatTotalGST()
        Try
            frmMain.UcSales1.txttaxtot.Text = Format(CDbl(frmMain.UcSales1.txttaxtot.Text), "0.00")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' A rejected character resets the freight charge to "0".
    ''' </summary>
    Sub regexfreightCharge()
        Try
            If Regex.IsMatch(frmMain.UcSales1.txtfrchr.Text, "[^0-9,^.]") Then
                MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                frmMain.UcSales1.txtfrchr.Text = frmMain.UcSales1.txtfrchr.Text.Remove(frmMain.UcSales1.txtfrchr.Text.Length - 1)
                frmMain.UcSales1.txtfrchr.Text = "0"
            Else
            End If
        Catch ex As Exception
        End Try
    End Sub
    Sub regexLoadingPack()
        Try
            If Regex.IsMatch(frmMain.UcSales1.txtload.Text, "[^0-9,^.]") Then
                MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                frmMain.UcSales1.txtload.Text = frmMain.UcSales1.txtload.Text.Remove(frmMain.UcSales1.txtload.Text.Length - 1)
                frmMain.UcSales1.txtload.Text = "0"
            Else
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other charge fields, only the last character is removed and the rest of the text
    ''' is kept.
    ''' </summary>
    Sub regexOtherCharge()
        Try
            If Regex.IsMatch(frmMain.UcSales1.txtother.Text, "[^0-9,^.]") Then
                MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                frmMain.UcSales1.txtother.Text = frmMain.UcSales1.txtother.Text.Remove(frmMain.UcSales1.txtother.Text.Length - 1)
            Else
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Sums discount, GST and amount over all bill rows using Val, so a blank or non-numeric cell
    ''' counts as 0.
    ''' </summary>
    Sub calculationForTotal()
        Dim x As Double = 0
        Dim y As Double = 0
        Dim z As Double = 0
        Dim i As Integer = 0
        Do While i <= frmMain.UcSales1.dgvbill.RowCount - 1
            x = x + Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("DISCamt").Value)
            y = y + Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("GST_VALUE").Value)
            z = z + Val(frmMain.UcSales1.dgvbill.Rows(i).Cells("AMOUNT").Value)
            i = i + 1
        Loop
        frmMain.UcSales1.txttaxtot.Text = y
        frmMain.UcSales1.txtdisctot.Text = x
        ' For a "Home" bill the tax is split evenly, e.g. 36 gives CGST 18 and SGST 18; any other
        ' choice puts the whole 36 in IGST. The fields of the other case are set to 0.
        If frmMain.UcSales1.cmb_billto.SelectedItem = "Home" Then
            frmMain.UcSales1.txtcgst.Text = y / 2
            frmMain.UcSales1.txtsgst.Text = y / 2
            frmMain.UcSales1.txtigst.Text = 0
        Else
            frmMain.UcSales1.txtigst.Text = y
            frmMain.UcSales1.txtcgst.Text = 0
            frmMain.UcSales1.txtsgst.Text = 0
        End If
        frmMain.UcSales1.txttot.Text = z
        ' Grand total is tax plus amount minus discount, e.g. 36 + 200 - 10 = 226; extra charges
        ' are added afterwards by the add helpers.
        frmMain.UcSales1.txtgrndtot.Text = y + z - x
    End Sub
    ''' <summary>
    ''' Deletes the selected bill rows, renumbers the rest and recomputes the totals; an empty grid
    ''' only shows a warning.
    ''' </summary>
    Sub removeFromGrid()
        If frmMain.UcSales1.dgvbill.RowCount >= 1 Then
            For Each row In frmMain.UcSales1.dgvbill.SelectedRows
                frmMain.UcSales1.dgvbill.Rows.Remove(row)
            Next
            ' Renumbering writes 1..n into the "sno" column, so no gaps remain after a deletion.
            sn = 0
            Dim i = 0
            Do While i <= frmMain.UcSales1.dgvbill.Rows.Count - 1
                sn = sn + 1
                frmMain.UcSales1.dgvbill.Rows(i).Cells("sno").Value = sn
                i += 1
            Loop
            ' Resets the grand total, dropping any freight, loading or other charges added earlier
            ' until those helpers run again.
            calculationForTotal()
        Else
            MessageBox.Show("Enter item details.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
    ''' <summary>
    ''' Each call adds the charge to whatever the grand total currently shows. Calling it twice
    ''' counts the charge twice, so the result depends on calculationForTotal having just reset the
    ''' total.
    ''' </summary>
    Sub addFreightCharge()
        Try
            frmMain.UcSales1.txtgrndtot.Text = Val(frmMain.UcSales1.txtgrndtot.Text) + Val(frmMain.UcSales1.txtfrchr.Text)
        Catch ex As Exception
        End Try
    End Sub
    Sub addLoadCharge()
        Try
            frmMain.UcSales1.txtgrndtot.Text = Val(frmMain.UcSales1.txtgrndtot.Text) + Val(frmMain.UcSales1.txtload.Text)
        Catch ex As Exception
        End Try
    End Sub
    Sub addOtherCharge()
        Try
            frmMain.UcSales1.txtgrndtot.Text = Val(frmMain.UcSales1.txtgrndtot.Text) + Val(frmMain.UcSales1.txtother.Text)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' "Credit" shows the paid and credit fields, focuses the paid box and hides the RTGS panel;
    ''' "RTGS" shows the panel and the same fields; any other choice hides them all.
    ''' </summary>
    Sub paymentType()
        If frmMain.UcSales1.cmbpay.SelectedItem = "Credit" Then
            frmMain.UcSales1.lblpaid.Show()
            frmMain.UcSales1.lblcredit.Show()
            frmMain.UcSales1.txtpaid.Show()
            frmMain.UcSales1.txtcredit.Show()
            frmMain.UcSales1.txtpaid.Focus()
            frmMain.UcSales1.Uc_RTGS1.Hide()
        ElseIf frmMain.UcSales1.cmbpay.SelectedItem = "RTGS" Then
            frmMain.UcSales1.Uc_RTGS1.Show()
            frmMain.UcSales1.lblpaid.Show()
            frmMain.UcSales1.lblcredit.Show()
            frmMain.UcSales1.txtpaid.Show()
            frmMain.UcSales1.txtcredit.Show()
        Else
            frmMain.UcSales1.Uc_RTGS1.Hide()
            frmMain.UcSales1.lblpaid.Hide()
            frmMain.UcSales1.lblcredit.Hide()
            frmMain.UcSales1.txtpaid.Hide()
            frmMain.UcSales1.txtcredit.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Credit is the grand total minus the amount paid, e.g. 226 - 100 = 126; the paid amount is
    ''' then shown with two decimals.
    ''' </summary>
    Sub paidAmountChanges()
        Try
            ' An empty or non-numeric paid box counts as 0 and shows 0.00; if the grand total
            ' is not a number, the exception is swallowed and both fields keep their old text.
            Dim paidAmt As Double = If(IsNumeric(frmMain.UcSales1.txtpaid.Text), CDbl(frmMain.UcSales1.txtpaid.Text), 0)
            Dim credit As Double = frmMain.UcSales1.txtgrndtot.Text - paidAmt
            frmMain.UcSales1.txtcredit.Text = credit
            frmMain.UcSales1.txtpaid.Text = Format(paidAmt, "0.00")
        Catch ex As Exception
        End Try
    End Sub

End Module
