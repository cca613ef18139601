Partial Module Purchase_module

    ''' <summary>
    ''' Asks for confirmation, then puts the screen into bill-picking mode. Saving is disabled and
    ''' the bill-number combo replaces the text box, filled with the distinct column-1 values of the
    ''' selected company's purchase rows.
    ''' </summary>
    Public Sub selectBillNumInmodify()
        Try
            If MessageBox.Show("Do you want to update? Please Select your Bill no.", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ClearData()
                frmMain.Uc_purchase1.btnsave.Enabled = False
                frmMain.Uc_purchase1.cmb_billfrm.Enabled = True

                frmMain.Uc_purchase1.cmb_billno.Show()
                frmMain.Uc_purchase1.txtbillno.Hide()
                frmMain.Uc_purchase1.cmb_billno.Items.Clear()
                ' Distinct keeps a bill number that appears on several purchase rows from being
                ' listed more than once.
                Dim qrs = From Sales As DataRow In frmMain.dtpurinfo.Rows
                 Where Sales("cmpny_name") = My.Settings.company_selected
                 Select Sales.Field(Of String)(1) Distinct
                For Each value In qrs
                    frmMain.Uc_purchase1.cmb_billno.Items.Add(value)
                Next
            End If


        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the unit combo from the selected company's units. The two fixed entries always
    ''' occupy indexes 0 and 1, ahead of any company units.
    ''' </summary>
    Public Sub fillUnit()
        Try
            frmMain.Uc_purchase1.cmbunit.Items.Clear()
            frmMain.Uc_purchase1.cmbunit.Items.Add("--select--")
            frmMain.Uc_purchase1.cmbunit.Items.Add("Add Unit")
            For Each unitrw As DataRow In frmMain.dtunit.Rows
                If unitrw("cmpny_name") = My.Settings.company_selected Then
                    frmMain.Uc_purchase1.cmbunit.Items.Add(unitrw("unit"))
                End If

            Next
            ' Index 0 is the "--select--" entry, so the combo starts with no real unit chosen.
            frmMain.Uc_purchase1.cmbunit.SelectedIndex = 0
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads the bill chosen in cmb_billno: header fields first, then the supplier's state and
    ''' details, then one grid row per matching line item. It ends by recalculating totals.
    ''' </summary>
    Public Sub displayPurDataInMod()
        Try
            frmMain.Uc_purchase1.cmb_billno.Hide()
            frmMain.Uc_purchase1.btnmodify.Hide()
            frmMain.Uc_purchase1.btnmod.Show()
            frmMain.Uc_purchase1.txtbillno.Show()

            ' Single quotes are doubled so a bill number or company name containing one stays a
            ' valid DataTable filter literal.
            Dim drs() As DataRow = frmMain.dtpurinfo.Select("invoice_no = '" + Replace(CStr(frmMain.Uc_purchase1.cmb_billno.SelectedItem), "'", "''") + "' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")

            If drs.Count > 0 Then
                frmMain.Uc_purchase1.cmb_billfrm.SelectedItem = drs(0)("bill_from")
                frmMain.Uc_purchase1.txtbillno.Text = drs(0)("invoice_no")
                frmMain.Uc_purchase1.txtbillno.Enabled = False
                frmMain.Uc_purchase1.txtgstin.Text = drs(0)("gstin")
                frmMain.Uc_purchase1.dtpbilldate.Value = drs(0)("inv_date")
                frmMain.Uc_purchase1.txtsupcode.Text = drs(0)("sup_code")
                frmMain.Uc_purchase1.txtsupname.Text = drs(0)("sup_name")

                ' The supplier is matched on company, code and name together. If nothing matches,
                ' cmbstate is left unchanged.
                Dim state = From txt As DataRow In frmMain.dtsup.Rows
                 Where (txt("cmpny_name") = My.Settings.company_selected) _
                 And (txt("sup_code") = frmMain.Uc_purchase1.txtsupcode.Text) _
                 And (txt("sup_name") = frmMain.Uc_purchase1.txtsupname.Text)

                If state.Count > 0 Then
                    frmMain.Uc_purchase1.cmbstate.SelectedItem = state(0)("state")
                Else
                End If

                frmMain.Uc_purchase1.txtsupadr.Text = drs(0)("bill_addr")
                frmMain.Uc_purchase1.txttaxtot.Text = drs(0)("tot_gst_val")
                frmMain.Uc_purchase1.txtdisctot.Text = drs(0)("tot_disc_val")
                frmMain.Uc_purchase1.txttot.Text = drs(0)("tot_amt")
                frmMain.Uc_purchase1.txtother.Text = drs(0)("other_chrg")
                frmMain.Uc_purchase1.txtgrndtot.Text = drs(0)("grnd_tot")
                sn = sn + 1



                displaySupplierByName()

                Dim disc_val As Double
                Dim gst_val As Double
                For Each dr As DataRow In frmMain.dtpurdet.Rows
                    If dr("cmpny_name") = My.Settings.company_selected Then
                        If dr("invoice_no") = frmMain.Uc_purchase1.txtbillno.Text Then
                            ' Discount amount for the whole quantity, e.g. qty 2, disc 10, price
                            ' 100 gives 2*10*100/100 = 20.
                            disc_val = CDbl(dr("qty_unit") * dr("disc") * dr("price")) / 100
                            ' GST is applied to the whole-quantity price less disc_val, e.g. with the
                            ' numbers above and gst 18: 18*(2*100-20)/100 = 32.4.
                            gst_val = CDbl(dr("gst") * (CDbl(dr("qty_unit") * dr("price")) - disc_val)) / 100

                            ' Values must follow the grid's column order. The fixed "0", "-" and
                            ' "N.A" entries fill columns that the stored line item doesn't supply,
                            ' and disc_val goes in the last column.
                            Dim str() As String = {sn, dr("item_code"), dr("item_name"), dr("qty_unit"), dr("itemsize"), dr("price"), dr("disc"), dr("gst"), gst_val, dr("item_tot_amt"), dr("unit"), "0", "0", "0", "0", "0", "-", "N.A", "0", disc_val}
                            frmMain.Uc_purchase1.dgvbill.Rows.Add(str)
                            sn = sn + 1
                        End If
                    End If

                Next
            End If
            ' Totals are recalculated only when at least one line item was added.
            If frmMain.Uc_purchase1.dgvbill.RowCount > 0 Then
                calculationForTotal()

            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Module
