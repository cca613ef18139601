Imports IDAutomation.LinearBarCode
Imports Code39
Imports System.Drawing.Printing


Partial Module Purchase_module

    ''' <summary>
    ''' Finds the bill's header row and its line rows for the selected company, then fills the
    ''' header fields and the grid from them. Any exception is swallowed, so a failed load leaves
    ''' the form partly filled.
    ''' </summary>
    Public Sub displayPurDataInDelete()
        Try
            frmMain.Uc_purchase1.cmbdel.Hide()
            frmMain.Uc_purchase1.btndel.Hide()
            frmMain.Uc_purchase1.btndelete.Show()
            frmMain.Uc_purchase1.txtbillno.Show()
            ' Single quotes are doubled so that a value containing an apostrophe stays inside the
            ' quoted literal of the DataTable.Select filter. Only the first matching header row is
            ' used.
            Dim dr1() = frmMain.dtpurinfo.Select("invoice_no = '" & Replace(CStr(frmMain.Uc_purchase1.cmbdel.SelectedItem), "'", "''") & "' AND cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
            If dr1.Count > 0 Then
                frmMain.Uc_purchase1.cmb_billfrm.SelectedItem = dr1(0).Item("bill_from")
                frmMain.Uc_purchase1.txtbillno.Text = dr1(0).Item("invoice_no")
                ' The line rows below are matched against this text box, so it is locked to keep
                ' it equal to the loaded header.
                frmMain.Uc_purchase1.txtbillno.Enabled = False
                frmMain.Uc_purchase1.dtpbilldate.Value = dr1(0).Item("inv_date")
                frmMain.Uc_purchase1.txtsupcode.Text = dr1(0).Item("sup_code")
                frmMain.Uc_purchase1.txtsupname.Text = dr1(0).Item("sup_name")
                frmMain.Uc_purchase1.txtsupadr.Text = dr1(0).Item("bill_addr")
                frmMain.Uc_purchase1.txttaxtot.Text = dr1(0).Item("tot_gst_val")
                frmMain.Uc_purchase1.txtdisctot.Text = dr1(0).Item("tot_disc_val")
                frmMain.Uc_purchase1.txttot.Text = dr1(0).Item("tot_amt")
                frmMain.Uc_purchase1.txtother.Text = dr1(0).Item("other_chrg")
                frmMain.Uc_purchase1.txtgrndtot.Text = dr1(0).Item("grnd_tot")
                sn = sn + 1
                For Each row As DataRow In frmMain.dtpurdet.Rows
                    If row.Item("cmpny_name") = My.Settings.company_selected Then
                        If row.Item("invoice_no") = frmMain.Uc_purchase1.txtbillno.Text Then
                            Dim disamt As Double
                            ' Discount for the whole line: qty 2, disc 10 and price 50 give 2 × 10
                            ' × 50 / 100 = 10.
                            disamt = (row.Item("qty_unit") * row.Item("disc") * row.Item("price")) / 100
                            Dim tax As Double
                            ' With the values above and gst 5, this gives 5 × (2 × 50 − 10) / 100
                            ' = 4.5.
                            tax = (row.Item("gst") * (CDbl(row.Item("qty_unit") * row.Item("price")) - disamt)) / 100
                            ' The element order must match the dgvbill column order; price sits at
                            ' position 5, which dgchng relies on. The stored item_tot_amt is used
                            ' as it is, not recomputed.
                            Dim arr As String() = {sn, row.Item("item_code"), row.Item("item_name"), row.Item("qty_unit"), row.Item("itemsize"), row.Item("price"), row.Item("disc"), row.Item("gst"), tax, row.Item("item_tot_amt"), disamt}
                            frmMain.Uc_purchase1.dgvbill.Rows.Add(arr)
                            sn = sn + 1
                        End If
                    End If
                Next
            End If

            If frmMain.Uc_purchase1.dgvbill.RowCount > 0 Then
                calculationForTotal()
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' After confirmation, deletes the line rows first and then the header row for the bill number
    ''' and company, and rebuilds the delete list. DataRow.Delete only changes row state in the
    ''' in-memory tables.
    ''' </summary>
    Public Sub deleteBill()
        If MessageBox.Show("Are you sure want to delete?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Dim dr() As DataRow
            Dim dr1() As DataRow
            Try
                dr = frmMain.dtpurdet.Select("invoice_no ='" & Replace(frmMain.Uc_purchase1.txtbillno.Text, "'", "''") & "' AND cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                Dim t As Integer
                t = dr.Count - 1
                ' When nothing matches, t is −1 and the loop runs zero times.
                For i As Integer = 0 To t
                    ' The rows are deleted through the array returned by Select, not through the
                    ' Rows collection, so the indices stay stable.
                    dr(i).Delete()
                Next

                dr1 = frmMain.dtpurinfo.Select("invoice_no ='" & Replace(frmMain.Uc_purchase1.txtbillno.Text, "'", "''") & "' AND cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                Dim m As Integer
                m = dr1.Count - 1
                For i As Integer = 0 To m
                    dr1(i).Delete()
                Next
                MessageBox.Show("Deleted Successfully.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                frmMain.Uc_purchase1.cmbdel.Items.Clear()
                ' Reads column position 1 of every header row with no company filter, so the
                ' rebuilt list is not limited to the selected company.
                Dim data = (From Sales As DataRow In frmMain.dtpurinfo.Rows).Select(Function(Sales) Sales.Field(Of String)(1)).Distinct()
                For Each by In data
                    frmMain.Uc_purchase1.cmbdel.Items.Add(by)
                Next
            Catch ex As Exception

            End Try
        End If
        ' Runs whether or not the user confirmed the delete.
        ClearData()

    End Sub

    ''' <summary>
    ''' Recomputes every grid row's amount, discount, tax and sub-unit quantity from its qty, price,
    ''' disc and gst cells, then refreshes the totals.
    ''' </summary>
    Public Sub dgchng()
        Dim i As Integer
        Dim sze As String
        Dim tempsub As Integer
        For i = 0 To frmMain.Uc_purchase1.dgvbill.Rows.Count - 1
            ' Only one repair is made per row per pass. A row whose qty or price was reset is not
            ' recalculated until the next call.
            If Not IsNumeric(frmMain.Uc_purchase1.dgvbill.Item("QTY", i).Value) Then
                frmMain.Uc_purchase1.dgvbill.Item("QTY", i).Value = "1"
            ElseIf Not IsNumeric(frmMain.Uc_purchase1.dgvbill.Item("PRICE", i).Value) Then
                frmMain.Uc_purchase1.dgvbill.Item(5, i).Value = "0"
            Else
                tempsub = 0
                ' Matches the row's unit against dtunit. If several rows match, the last one wins;
                ' if none match, tempsub stays 0.
                Dim results As IEnumerable(Of DataRow) = From txt As DataRow In frmMain.dtunit.Rows Where txt("unit") = frmMain.Uc_purchase1.dgvbill.Item("unit", i).Value Select txt
                For Each row As DataRow In results
                    sze = row.Item("subunit")
                    If sze = "" Then
                        tempsub = "0"
                    Else
                        ' subunit_value 12 and qty 3 give 36. A fractional product is rounded on
                        ' assignment to Integer.
                        tempsub = Val(row.Item("subunit_value")) * Val(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("qty").Value)
                    End If
                Next
                ' With qty 2, price 50, disc 10 and gst 5, the next lines give amount 100, discamt
                ' 10 and gst_value (100 − 10) × 5 / 100 = 4.5.
                frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("amount").Value = Val(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("qty").Value) * frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("price").Value
                frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("discamt").Value = Val(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("qty").Value) * frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("price").Value * frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("disc").Value / 100
                frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("gst_value").Value = ((Val(frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("qty").Value) * frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("price").Value) - frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("discamt").Value) * frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("gst").Value / 100
                frmMain.Uc_purchase1.dgvbill.Rows(i).Cells("qty_subunit").Value = tempsub
                ' Called once per recalculated row, so the last call reflects every row.
                calculationForTotal()
            End If
        Next
    End Sub


    ''' <summary>
    ''' When an order other than index 0 is selected, moves each selected grid line into the entry
    ''' fields and removes it from the grid. If several lines are selected, the fields end up
    ''' holding the last one processed.
    ''' </summary>
    Public Sub ord_purchase()
        If frmMain.Uc_purchase1.cmbordid.SelectedIndex <> -1 And frmMain.Uc_purchase1.cmbordid.SelectedIndex <> 0 Then
            For Each rs As DataGridViewRow In frmMain.Uc_purchase1.dgvbill.SelectedRows
                Dim code As String = frmMain.Uc_purchase1.dgvbill.Rows(rs.Index).Cells("item_code").Value
                Dim itmname As String = frmMain.Uc_purchase1.dgvbill.Rows(rs.Index).Cells("item_name").Value
                Dim quantity As String = frmMain.Uc_purchase1.dgvbill.Rows(rs.Index).Cells("qty").Value
                frmMain.Uc_purchase1.txtitemcode.Text = code
                frmMain.Uc_purchase1.txtitemname.Text = itmname
                frmMain.Uc_purchase1.txtqty.Text = quantity
                frmMain.Uc_purchase1.txtprc.Text = frmMain.Uc_purchase1.dgvbill.Rows(rs.Index).Cells("price").Value
                frmMain.Uc_purchase1.txtprice.Text = frmMain.Uc_purchase1.dgvbill.Rows(rs.Index).Cells("amount").Value
                frmMain.Uc_purchase1.txtsize.Text = frmMain.Uc_purchase1.dgvbill.Rows(rs.Index).Cells("itemsize").Value
                ' Only the exact value "no" selects the no option; any other value, including
                ' empty, selects yes.
                If frmMain.Uc_purchase1.dgvbill.Rows(rs.Index).Cells("item_size_chk").Value = "no" Then
                    frmMain.Uc_purchase1.rdb_size_n.Checked = True
                Else
                    frmMain.Uc_purchase1.rdb_size_y.Checked = True
                End If
                frmMain.Uc_purchase1.cmbunit.SelectedItem = frmMain.Uc_purchase1.dgvbill.Rows(rs.Index).Cells("unit").Value
                ' After this, the line exists only in the entry fields until it is added back.
                frmMain.Uc_purchase1.dgvbill.Rows.Remove(rs)
                frmMain.Uc_purchase1.txtitemname.Focus()
            Next
        End If

    End Sub


End Module
