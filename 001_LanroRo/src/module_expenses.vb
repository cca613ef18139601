Module module_expenses

    ''' <summary>
    ''' Shared between splitSupName, which sets it, and addExpense, which reads it to look up the
    ''' supplier's GSTIN in dtsup. It is set to empty when the supplier text holds no bracketed
    ''' address.
    ''' </summary>
    Dim supcode As String
    ''' <summary>
    ''' Returns the entry form to its defaults after a save and then rebuilds everything that reads
    ''' dtexp. The grid and both autocomplete lists are rebuilt, so a just-added particular or
    ''' supplier shows up at once.
    ''' </summary>
    Sub ClearData()
        frmMain.Uc_expenses1.cmb_billto.SelectedIndex = 0
        frmMain.Uc_expenses1.txtamount.Text = "0.0"
        frmMain.Uc_expenses1.txtsup.Text = ""
        frmMain.Uc_expenses1.txt_invoice.Text = ""
        frmMain.Uc_expenses1.txtparticular.Text = ""
        frmMain.Uc_expenses1.txtpaid.Text = "0.0"
        frmMain.Uc_expenses1.txtcredit.Text = "0.0"
        ' Pay mode goes back to the second item. RCM goes to index 0, which addExpense refuses, so
        ' an RCM type has to be chosen again for every bill.
        frmMain.Uc_expenses1.cmbpay.SelectedIndex = 1
        frmMain.Uc_expenses1.cmb_rcm.SelectedIndex = 0
        frmMain.Uc_expenses1.txtgst.Text = ""
        frmMain.Uc_expenses1.cmb_search.SelectedIndex = 0
        frmMain.Uc_expenses1.dtp_date.Value = Now
        frmMain.Uc_expenses1.txtvat.Text = ""

        ' The bank-transfer panel stays hidden until paymentType shows it for the RTGS pay mode.
        frmMain.Uc_expenses1.Uc_RTGS1.Hide()
        ErrorProvClear()
        fillExpensesInGrid()

        FillSearchResult_Particular()
        FillSearchResult_SupplierForSearch()
    End Sub

    ''' <summary>
    ''' Checks the fields in a fixed order: bill-to, particulars, amount, then RCM type. The first
    ''' failure clears all error icons, marks only that field, and ends the sub without saving. All
    ''' checks must pass before the supplier's GSTIN is looked up and the row is built.
    ''' </summary>
    Sub addExpense()
        If frmMain.Uc_expenses1.cmb_billto.SelectedIndex = -1 Then
            ErrorProvClear()
            frmMain.Uc_expenses1.ErrorProvider1.SetError(frmMain.Uc_expenses1.cmb_billto, "Select Bill To.")
            frmMain.Uc_expenses1.cmb_billto.Focus()
        ElseIf frmMain.Uc_expenses1.txtparticular.Text = "" Then
            ErrorProvClear()
            frmMain.Uc_expenses1.ErrorProvider3.SetError(frmMain.Uc_expenses1.txtparticular, "Enter description about particular.")
            frmMain.Uc_expenses1.txtparticular.Focus()
        ElseIf frmMain.Uc_expenses1.txtamount.Text = "0.0" Or frmMain.Uc_expenses1.txtamount.Text = "0.00" Or frmMain.Uc_expenses1.txtamount.Text = "" Then
            ErrorProvClear()
            frmMain.Uc_expenses1.ErrorProvider4.SetError(frmMain.Uc_expenses1.txtamount, "Enter amount.")
            frmMain.Uc_expenses1.txtamount.Focus()

        ElseIf frmMain.Uc_expenses1.cmb_rcm.SelectedIndex = 0 Or frmMain.Uc_expenses1.cmb_rcm.SelectedIndex = -1 Then
            ErrorProvClear()
            frmMain.Uc_expenses1.ErrorProvider2.SetError(frmMain.Uc_expenses1.cmb_rcm, "Select RCM type.")
            frmMain.Uc_expenses1.cmb_rcm.Focus()
        Else

            ' Deferred LINQ query over dtsup. p(0) runs it and takes the gstin of the first
            ' supplier whose sup_code equals supcode.
            Dim p = (From sup As DataRow In frmMain.dtsup.Rows Where sup("sup_code") = supcode Select sup("gstin"))

            Dim gstin As String
            ' A blank GSTIN is recorded as "Not registered". The GST percentage is then optional
            ' and is stored as "N.A" when left empty. A registered supplier instead makes an empty
            ' txtgst an error, and the sub exits before any row is created.
            If p(0) = "" Then
                gstin = "Not registered"
            Else
                gstin = p(0)
            End If
            If gstin = "Not registered" Then

            Else
                If frmMain.Uc_expenses1.txtgst.Text = "" Then
                    ErrorProvClear()
                    frmMain.Uc_expenses1.ErrorProvider2.SetError(frmMain.Uc_expenses1.txtgst, "Enter GST.")
                    Exit Sub
                End If
            End If

            Dim dr As DataRow

            ' NewRow only gives a row with dtexp's columns. Nothing is in the table until Rows.Add
            ' further down, so every Exit Sub before that point discards the row.
            dr = frmMain.dtexp.NewRow()
            dr.Item("bill_from") = frmMain.Uc_expenses1.cmb_billto.SelectedItem
            dr.Item("gstin") = gstin
            If frmMain.Uc_expenses1.txt_invoice.Text = "" Then
                ' With no invoice number typed, the row count plus one is used, raised until no
                ' row holds it. For example, 4 rows in dtexp gives "5" when "5" is unused. The
                ' count covers all companies' rows, not just the selected one.
                Dim nextNo As Integer = frmMain.dtexp.Rows.Count + 1
                While frmMain.dtexp.Select("invoice_no='" & nextNo & "'").Length > 0
                    nextNo += 1
                End While
                dr.Item("invoice_no") = nextNo
            Else
                dr.Item("invoice_no") = frmMain.Uc_expenses1.txt_invoice.Text
            End If


            ' Placeholder "N.A" marks a bill with no supplier. FillSearchResult_SupplierForSearch
            ' skips rows holding it.
            If frmMain.Uc_expenses1.txtsup.Text = "" Then
                dr.Item("sup_name") = "N.A"
            Else
                dr.Item("sup_name") = frmMain.Uc_expenses1.txtsup.Text
            End If
            dr.Item("particulars") = frmMain.Uc_expenses1.txtparticular.Text
            If frmMain.Uc_expenses1.txtgst.Text = "" Then
                dr.Item("gst") = "N.A"
            Else
                dr.Item("gst") = frmMain.Uc_expenses1.txtgst.Text
            End If
            ' The date is stored as the picker's display text, not as a DateTime value.
            dr.Item("inv_date") = frmMain.Uc_expenses1.dtp_date.Text
            dr.Item("tot_amt") = frmMain.Uc_expenses1.txtamount.Text
            dr.Item("paymode") = frmMain.Uc_expenses1.cmbpay.SelectedItem
            dr.Item("cmpny_name") = My.Settings.company_selected
            dr.Item("rcmType") = frmMain.Uc_expenses1.cmb_rcm.SelectedItem


            If frmMain.Uc_expenses1.txtvat.Text = "" Then
                dr.Item("vat") = "N.A"
            Else
                dr.Item("vat") = frmMain.Uc_expenses1.txtvat.Text
            End If

            ' How much is paid and how much is owed depends on the pay mode. Cash marks the whole
            ' amount as paid with zero credit. Credit and RTGS take the paid and credit boxes that
            ' addCreditAmt keeps in step. Any other pay mode leaves the paid and credit columns
            ' unset.
            If frmMain.Uc_expenses1.cmbpay.SelectedItem = "Cash" Then
                dr.Item("paid") = frmMain.Uc_expenses1.txtamount.Text
                dr.Item("credit") = "0.0"
            ElseIf frmMain.Uc_expenses1.cmbpay.SelectedItem = "Credit" Then
                dr.Item("paid") = frmMain.Uc_expenses1.txtpaid.Text
                dr.Item("credit") = frmMain.Uc_expenses1.txtcredit.Text
            ElseIf frmMain.Uc_expenses1.cmbpay.SelectedItem = "RTGS" Then
                ' RTGS needs a reference number and a bank name. A missing one shows a warning,
                ' focuses that box and leaves without saving, even though every earlier check has
                ' already passed.
                If frmMain.Uc_expenses1.Uc_RTGS1.txtbNo.Text = "" Then
                    MessageBox.Show("Please Enter Your Reference No.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    frmMain.Uc_expenses1.Uc_RTGS1.txtbNo.Focus()
                    Exit Sub
                ElseIf frmMain.Uc_expenses1.Uc_RTGS1.txtbbankno.Text = "" Then
                    MessageBox.Show("Please Enter Your Bank Name.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    frmMain.Uc_expenses1.Uc_RTGS1.txtbbankno.Focus()
                    Exit Sub
                Else
                    dr.Item("bank_name") = frmMain.Uc_expenses1.Uc_RTGS1.txtbbankno.Text
                    dr.Item("ref_no") = frmMain.Uc_expenses1.Uc_RTGS1.txtbNo.Text
                    dr.Item("issuedate") = frmMain.Uc_expenses1.Uc_RTGS1.dtpdateofissuse.Text
                    dr.Item("paid") = frmMain.Uc_expenses1.txtpaid.Text
                    dr.Item("credit") = frmMain.Uc_expenses1.txtcredit.Text
                End If

            End If
            ' From here on the row counts as saved in memory. The CSV write below happens after
            ' this, so an exception while writing the CSV leaves the row in dtexp without a
            ' matching line in the file.
            frmMain.dtexp.Rows.Add(dr)
            ' Builds one comma-separated line for the B2B return. The fields are gstin, invoice,
            ' date, invoice value, the address setting, "N", "Regular", blanks, taxable amount and
            ' blanks. The invoice value adds the GST share to the amount. Because one operand is
            ' numeric, VB converts the amount text to a number. With amount "1000" and GST "18":
            ' 1000 + 18*1000/100 = 1180. An empty GST makes Val return 0, so the value equals the
            ' amount.
            Dim acc As String = gstin & " , " & dr.Item("invoice_no").ToString & " ,  " _
                                & frmMain.Uc_expenses1.dtp_date.Text & " ,  " & (frmMain.Uc_expenses1.txtamount.Text + (Val(frmMain.Uc_expenses1.txtgst.Text) * frmMain.Uc_expenses1.txtamount.Text / 100)) & " , " _
                                & My.Settings.address & " ,  N  ,  Regular ,   ,  , " & frmMain.Uc_expenses1.txtamount.Text & " ,  , "

            ' FileMode.Append creates B2B.csv if it is absent and otherwise positions after the
            ' existing lines. The folder path is built from the csvfilestorage setting and is not
            ' created here.
            Using sw = New IO.StreamWriter(IO.File.Open(My.Settings.csvfilestorage + "\BeltaRen EasySell GST Return CSV\gstr2\B2B.csv", IO.FileMode.Append))
                sw.WriteLine(acc)
                sw.Close()
            End Using

            MessageBox.Show("Expenses added successfully.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' ClearData also refreshes the grid and the autocomplete lists from dtexp.
            ClearData()
        End If
    End Sub

    ''' <summary>
    ''' Every validation branch calls this before setting its own error, so at most one field shows
    ''' an error icon at a time.
    ''' </summary>
    Sub ErrorProvClear()
        frmMain.Uc_expenses1.ErrorProvider1.Clear()
        frmMain.Uc_expenses1.ErrorProvider2.Clear()
        frmMain.Uc_expenses1.ErrorProvider3.Clear()
        frmMain.Uc_expenses1.ErrorProvider4.Clear()
        frmMain.Uc_expenses1.ErrorProvider5.Clear()
        frmMain.Uc_expenses1.ErrorProvider6.Clear()
        frmMain.Uc_expenses1.ErrorProvider7.Clear()
        frmMain.Uc_expenses1.ErrorProvider8.Clear()
    End Sub

    ''' <summary>
    ''' Suggests this company's suppliers as "name  (address)". That bracketed form is what
    ''' splitSupName later parses back into a name and an address to find sup_code. Two suppliers
    ''' with the same name but different addresses can therefore be told apart.
    ''' </summary>
    Sub FillSearchResult_SupName()
        Dim auto_Source As New AutoCompleteStringCollection()
        Try

            For Each dr As DataRow In frmMain.dtsup.Rows
                If dr("cmpny_name") = My.Settings.company_selected Then
                    ' For example, name "Supplier A" and address "Main Rd" give "Supplier A  (Main
                    ' Rd)".
                    auto_Source.Add(dr("sup_name") & "  " & "(" & dr("addr") & ")")
                End If
            Next
            ' These settings are applied only after the loop finishes. Any exception while reading
            ' rows is swallowed, and txtsup keeps its previous suggestions.
            frmMain.Uc_expenses1.txtsup.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_expenses1.txtsup.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_expenses1.txtsup.AutoCompleteCustomSource = auto_Source

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds particulars suggestions for the entry box from this company's past expense rows. The
    ''' same kind of list goes to the search box in FillSearchResult_ParticularForSearch.
    ''' </summary>
    Sub FillSearchResult_Particular()
        Dim auto_Source As New AutoCompleteStringCollection()
        Try

            For Each dr As DataRow In frmMain.dtexp.Rows
                If dr("cmpny_name") = My.Settings.company_selected Then

                    auto_Source.Add(dr("particulars"))
                End If
            Next

            frmMain.Uc_expenses1.txtparticular.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_expenses1.txtparticular.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_expenses1.txtparticular.AutoCompleteCustomSource = auto_Source
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Turns an autocomplete pick back into its parts and sets supcode, so it must run before
    ''' addExpense reads supcode. Splitting "Supplier A  (Main Rd)" at "(" gives "Supplier A  " and
    ''' "Main Rd)". The name is trimmed back into txtsup and the ")" is dropped from the address.
    ''' The supplier is then matched on name, address and company together.
    ''' </summary>
    Sub splitSupName()
        Try
            If frmMain.Uc_expenses1.txtsup.Text.Contains("(") Then
                Dim format As String() = frmMain.Uc_expenses1.txtsup.Text.Split("(")
                frmMain.Uc_expenses1.txtsup.Text = Trim(format(0))
                Dim address As String = format(1).Replace("(", "")
                address = address.Replace(")", "")

                Dim p = (From sup As DataRow In frmMain.dtsup.Rows Where sup("sup_name") = frmMain.Uc_expenses1.txtsup.Text And
                                                                  sup("addr") = address And sup("cmpny_name") = My.Settings.company_selected Select sup("sup_code"))

                supcode = p(0)
            Else
                ' Text without "(" is treated as a supplier not picked from the list, so no code
                ' is kept.
                supcode = ""
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Offers to register a supplier when txtsup holds a name that this company does not have yet.
    ''' The match is on the exact txtsup text, so text still carrying the bracketed address finds no
    ''' supplier.
    ''' </summary>
    Sub addNewSupplier()
        If frmMain.Uc_expenses1.txtsup.Text <> "" Then
            Try
                Dim p = (From txt As DataRow In frmMain.dtsup.Rows Where txt("sup_name") = frmMain.Uc_expenses1.txtsup.Text And txt("cmpny_name") = My.Settings.company_selected)
                If p.Count > 0 Then

                Else
                    Dim dlg As DialogResult = MessageBox.Show("Do you want to add new supplier?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If dlg = Windows.Forms.DialogResult.Yes Then
                        ' When the user agrees, msupplier is called and the typed name is copied
                        ' into the supplier-adding form's name box.
                        msupplier()
                        frmMain.Uc_supplier_adding1.txtb_suppliername.Text = frmMain.Uc_expenses1.txtsup.Text
                    Else

                    End If
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Enables or disables the paid and credit inputs to match the pay mode. Credit and RTGS allow
    ''' a part payment, and RTGS also shows the bank-transfer panel that addExpense checks. Any
    ''' other mode, such as Cash, disables both boxes and hides the panel, because addExpense then
    ''' records the full amount as paid.
    ''' </summary>
    Sub paymentType()
        If frmMain.Uc_expenses1.cmbpay.SelectedItem = "Credit" Then
            frmMain.Uc_expenses1.lblpaid.Enabled = True
            frmMain.Uc_expenses1.lblcredit.Enabled = True
            frmMain.Uc_expenses1.txtpaid.Enabled = True
            frmMain.Uc_expenses1.txtcredit.Enabled = True
            frmMain.Uc_expenses1.txtpaid.Focus()

            frmMain.Uc_expenses1.Uc_RTGS1.Hide()
        ElseIf frmMain.Uc_expenses1.cmbpay.SelectedItem = "RTGS" Then

            frmMain.Uc_expenses1.Uc_RTGS1.Show()
            frmMain.Uc_expenses1.lblpaid.Enabled = True
            frmMain.Uc_expenses1.lblcredit.Enabled = True
            frmMain.Uc_expenses1.txtpaid.Enabled = True
            frmMain.Uc_expenses1.txtcredit.Enabled = True
            frmMain.Uc_expenses1.txtpaid.Focus()


        Else
            frmMain.Uc_expenses1.Uc_RTGS1.Hide()
            frmMain.Uc_expenses1.lblpaid.Enabled = False
            frmMain.Uc_expenses1.lblcredit.Enabled = False
            frmMain.Uc_expenses1.txtpaid.Enabled = False
            frmMain.Uc_expenses1.txtcredit.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Warns when the amount contains a character the class excludes, such as a letter or a minus
    ''' sign. Digits, commas and dots pass, so "1,000.50" is accepted. It then removes only the
    ''' final character of the text. Empty text never matches, so Remove never runs on an empty
    ''' string.
    ''' </summary>
    Sub regexAmount()
        If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_expenses1.txtamount.Text, "[^0-9,^.]") Then
            MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_expenses1.txtamount.Text = frmMain.Uc_expenses1.txtamount.Text.Remove(frmMain.Uc_expenses1.txtamount.Text.Length - 1)
        Else

        End If
    End Sub

    ''' <summary>
    ''' GST accepts digits only, so "18" passes but "12.5" triggers the warning and loses its last
    ''' character.
    ''' </summary>
    Sub regexGST()
        If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_expenses1.txtgst.Text, "[^0-9]") Then
            MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_expenses1.txtgst.Text = frmMain.Uc_expenses1.txtgst.Text.Remove(frmMain.Uc_expenses1.txtgst.Text.Length - 1)
        Else

        End If
    End Sub

    ''' <summary>
    ''' Same rule as regexAmount, applied to the paid box.
    ''' </summary>
    Sub regexPaid()
        If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_expenses1.txtpaid.Text, "[^0-9,^.]") Then
            MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_expenses1.txtpaid.Text = frmMain.Uc_expenses1.txtpaid.Text.Remove(frmMain.Uc_expenses1.txtpaid.Text.Length - 1)
        Else

        End If
    End Sub

    ''' <summary>
    ''' VAT follows the same digits-only rule as GST.
    ''' </summary>
    Sub regexVAT()
        If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_expenses1.txtvat.Text, "[^0-9]") Then
            MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_expenses1.txtvat.Text = frmMain.Uc_expenses1.txtvat.Text.Remove(frmMain.Uc_expenses1.txtvat.Text.Length - 1)
        Else

        End If
    End Sub


    ''' <summary>
    ''' Every character is tested against &lt;, comma, &gt; and /.
    ''' For example, both "/x" and "x/" are refused.
    ''' </summary>
    Sub regexSup()
        If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_expenses1.txtsup.Text, "[<,>,/]") Then
            MessageBox.Show("Please enter valid name.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_expenses1.txtsup.Text = frmMain.Uc_expenses1.txtsup.Text.Remove(frmMain.Uc_expenses1.txtsup.Text.Length - 1)
        Else

        End If
    End Sub

    ''' <summary>
    ''' Same rule as regexSup, applied to the invoice number.
    ''' </summary>
    Sub regexInvoice()
        If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_expenses1.txt_invoice.Text, "[<,>,/]") Then
            MessageBox.Show("Please enter valid invoice no.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_expenses1.txt_invoice.Text = frmMain.Uc_expenses1.txt_invoice.Text.Remove(frmMain.Uc_expenses1.txt_invoice.Text.Length - 1)
        Else

        End If
    End Sub

    ''' <summary>
    ''' Same rule as regexAmount, applied to the credit box.
    ''' </summary>
    Sub regexCredit()
        If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_expenses1.txtcredit.Text, "[^0-9,^.]") Then
            MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_expenses1.txtcredit.Text = frmMain.Uc_expenses1.txtcredit.Text.Remove(frmMain.Uc_expenses1.txtcredit.Text.Length - 1)
        Else

        End If
    End Sub

    ''' <summary>
    ''' Rewrites the amount with two decimals, so "1000" becomes "1000.00". Text that CDbl cannot
    ''' convert throws, and the catch leaves it unchanged.
    ''' </summary>
    Sub formatAmt()
        Try

            frmMain.Uc_expenses1.txtamount.Text = Format(CDbl(frmMain.Uc_expenses1.txtamount.Text), "0.00")
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Same two-decimal formatting as formatAmt, for the credit box.
    ''' </summary>
    Sub formatCredit()
        Try

            frmMain.Uc_expenses1.txtcredit.Text = Format(CDbl(frmMain.Uc_expenses1.txtcredit.Text), "0.00")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Points the search box's suggestions at particulars. FillSearchResult_SupplierForSearch
    ''' replaces this same source, so only the list chosen last by fillSearchData is active.
    ''' </summary>
    Sub FillSearchResult_ParticularForSearch()
        Dim auto_Source As New AutoCompleteStringCollection()
        Try

            For Each dr As DataRow In frmMain.dtexp.Rows
                If dr("cmpny_name") = My.Settings.company_selected Then

                    auto_Source.Add(dr("particulars"))
                End If
            Next

            frmMain.Uc_expenses1.txtsearch.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_expenses1.txtsearch.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_expenses1.txtsearch.AutoCompleteCustomSource = auto_Source
        Catch ex As Exception

        End Try
    End Sub

    Sub FillSearchResult_SupplierForSearch()
        Dim auto_Source As New AutoCompleteStringCollection()
        Try

            For Each dr As DataRow In frmMain.dtexp.Rows
                ' Skips the "N.A" placeholder that addExpense stores for bills without a supplier,
                ' so it never appears as a search suggestion.
                If dr("cmpny_name") = My.Settings.company_selected And dr("sup_name") <> "N.A" Then
                    auto_Source.Add(dr("sup_name"))
                End If
            Next

            frmMain.Uc_expenses1.txtsearch.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_expenses1.txtsearch.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_expenses1.txtsearch.AutoCompleteCustomSource = auto_Source
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Writes edited grid cells back into dtexp. For each selected grid row, the matching data row
    ''' is found by particulars, invoice number and company. Single quotes are doubled for the
    ''' DataTable.Select filter, so "Tea's" becomes 'Tea''s'. Only supplier, date, amount and GST
    ''' are written back. Invoice number and particulars serve as the lookup key, so edits to those
    ''' cells find no row.
    ''' </summary>
    Sub updateExpenses()
        Try
            Dim Updated As Boolean = False
            For Each selectrow As DataGridViewRow In frmMain.Uc_expenses1.dgvExpenses.SelectedRows
                Dim invoice As String = frmMain.Uc_expenses1.dgvExpenses.Rows(selectrow.Index).Cells("invoice_no").Value
                Dim particular As String = frmMain.Uc_expenses1.dgvExpenses.Rows(selectrow.Index).Cells("particular").Value
                Dim result As DataRow() = frmMain.dtexp.Select("particulars='" & Replace(particular, "'", "''") & "' and invoice_no='" & Replace(invoice, "'", "''") & "' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                If result.Count > 0 Then
                    ' A blank cell is only refilled in the grid with "N.A" (or "0.00" for amount),
                    ' and the stored value stays. The grid is then redrawn from dtexp by
                    ' fillExpensesInGrid, so the old value shows again.
                    If frmMain.Uc_expenses1.dgvExpenses.Rows(selectrow.Index).Cells("sup_name").Value = "" Then
                        frmMain.Uc_expenses1.dgvExpenses.Rows(selectrow.Index).Cells("sup_name").Value = "N.A"
                    Else
                        result(0)("sup_name") = frmMain.Uc_expenses1.dgvExpenses.Rows(selectrow.Index).Cells("sup_name").Value
                    End If

                    result(0)("inv_date") = frmMain.Uc_expenses1.dgvExpenses.Rows(selectrow.Index).Cells("inv_date").Value
                    If frmMain.Uc_expenses1.dgvExpenses.Rows(selectrow.Index).Cells("amount").Value = "" Then
                        frmMain.Uc_expenses1.dgvExpenses.Rows(selectrow.Index).Cells("amount").Value = "0.00"

                    Else
                        result(0)("tot_amt") = frmMain.Uc_expenses1.dgvExpenses.Rows(selectrow.Index).Cells("amount").Value
                    End If

                    If frmMain.Uc_expenses1.dgvExpenses.Rows(selectrow.Index).Cells("gst").Value = "" Then

                        frmMain.Uc_expenses1.dgvExpenses.Rows(selectrow.Index).Cells("gst").Value = "N.A"

                    Else
                        result(0)("gst") = frmMain.Uc_expenses1.dgvExpenses.Rows(selectrow.Index).Cells("gst").Value
                    End If
                    MessageBox.Show("Updated Successfully.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Updated = True
                Else
                    Updated = False
                End If
            Next
            fillExpensesInGrid()
            ' Updated ends up as the outcome of the last selected row examined. With no selection
            ' the loop never runs, and this warning is shown.
            If Updated = False Then
                MessageBox.Show("Select row to update.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected bills after a yes/no confirmation for each row, using the same
    ''' three-column key as updateExpenses. A selected row with no match shows a warning and stops,
    ''' so any later selections are not processed.
    ''' </summary>
    Sub deleteExp()

        Try
            For Each selectrow As DataGridViewRow In frmMain.Uc_expenses1.dgvExpenses.SelectedRows
                Dim invoice As String = frmMain.Uc_expenses1.dgvExpenses.Rows(selectrow.Index).Cells("invoice_no").Value
                Dim particular As String = frmMain.Uc_expenses1.dgvExpenses.Rows(selectrow.Index).Cells("particular").Value
                Dim result As DataRow() = frmMain.dtexp.Select("particulars='" & Replace(particular, "'", "''") & "' and invoice_no='" & Replace(invoice, "'", "''") & "' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                If result.Count > 0 Then
                    frmMain.Uc_supplier_adding1.btn_save.Enabled = True
                    Dim delt As DialogResult = MessageBox.Show("Are you sure want to delete?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If delt = Windows.Forms.DialogResult.Yes Then
                        ' DataRow.Delete removes a row added since the last AcceptChanges at once,
                        ' and otherwise marks it Deleted.
                        result(0).Delete()
                    Else
                    End If

                Else
                    fillExpensesInGrid()
                    MessageBox.Show("Select row to delete.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

            Next
            fillExpensesInGrid()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the whole grid from dtexp, keeping only the selected company's rows. Rows.Add fills
    ''' cells by position, so the array's order must match the grid's column order, ending with
    ''' rcmType. An exception partway through is swallowed and leaves the grid partly filled.
    ''' </summary>
    Sub fillExpensesInGrid()
        Try
            frmMain.Uc_expenses1.dgvExpenses.Rows.Clear()
            For Each dr As DataRow In frmMain.dtexp.Rows
                If dr("cmpny_name") = My.Settings.company_selected Then
                    Dim dd As String() = New String() {dr("invoice_no").ToString, dr("sup_name").ToString, dr("inv_date").ToString, _
                                                       dr("particulars").ToString, dr("tot_amt").ToString, dr("gst").ToString,
                                                       dr("Vat").ToString, dr("paymode").ToString, dr("rcmType")}
                    frmMain.Uc_expenses1.dgvExpenses.Rows.Add(dd)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Runs when the search type changes. It empties the search text, restores the full grid and
    ''' swaps the search suggestions. "Invoice No." rebuilds no suggestions, so txtsearch keeps
    ''' whichever list was set last.
    ''' </summary>
    Sub fillSearchData()
        frmMain.Uc_expenses1.txtsearch.Text = ""
        fillExpensesInGrid()
        If frmMain.Uc_expenses1.cmb_search.SelectedItem = "Supplier Name" Then
            FillSearchResult_SupplierForSearch()
        ElseIf frmMain.Uc_expenses1.cmb_search.SelectedItem = "Particulars" Then
            FillSearchResult_ParticularForSearch()
        End If

        frmMain.Uc_expenses1.txtsearch.Focus()
    End Sub

    ''' <summary>
    ''' Filters the grid by exact equality on the chosen field, so "Tea" does not match "Tea bags".
    ''' Each result array has eight entries, leaving the RCM column empty. An unrecognised search
    ''' type leaves the grid as it was.
    ''' </summary>
    Sub search_bar()


        If frmMain.Uc_expenses1.txtsearch.Text = "" Then
            MessageBox.Show("Enter what you want to search.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_expenses1.txtsearch.Focus()
            Exit Sub
        End If

        ' The check for non-empty text repeats the guard above, which has already exited on empty
        ' input.
        If frmMain.Uc_expenses1.cmb_search.SelectedItem = "Invoice No." And frmMain.Uc_expenses1.txtsearch.Text <> "" Then
            Dim result = From txt As DataRow In frmMain.dtexp.Rows Where txt("cmpny_name") = My.Settings.company_selected And _
                 txt("invoice_no") = frmMain.Uc_expenses1.txtsearch.Text

            frmMain.Uc_expenses1.dgvExpenses.Rows.Clear()
            For Each dr As DataRow In result
                Dim dd As String() = New String() {dr("invoice_no").ToString, dr("sup_name").ToString, dr("inv_date").ToString, _
                                                   dr("particulars").ToString, dr("tot_amt").ToString, dr("gst").ToString,
                                                   dr("vat").ToString, dr("paymode").ToString}
                frmMain.Uc_expenses1.dgvExpenses.Rows.Add(dd)
            Next
        ElseIf frmMain.Uc_expenses1.cmb_search.SelectedItem = "Supplier Name" And frmMain.Uc_expenses1.txtsearch.Text <> "" Then
            Dim result = From txt As DataRow In frmMain.dtexp.Rows Where txt("cmpny_name") = My.Settings.company_selected And _
                 txt("sup_name") = frmMain.Uc_expenses1.txtsearch.Text

            frmMain.Uc_expenses1.dgvExpenses.Rows.Clear()
            For Each dr As DataRow In result
                Dim dd As String() = New String() {dr("invoice_no").ToString, dr("sup_name").ToString, dr("inv_date").ToString, _
                                                   dr("particulars").ToString, dr("tot_amt").ToString, dr("gst").ToString,
                                                    dr("vat").ToString, dr("paymode").ToString}
                frmMain.Uc_expenses1.dgvExpenses.Rows.Add(dd)
            Next
        ElseIf frmMain.Uc_expenses1.cmb_search.SelectedItem = "Particulars" And frmMain.Uc_expenses1.txtsearch.Text <> "" Then
            Dim result = From txt As DataRow In frmMain.dtexp.Rows Where txt("cmpny_name") = My.Settings.company_selected And _
                 txt("particulars") = frmMain.Uc_expenses1.txtsearch.Text

            frmMain.Uc_expenses1.dgvExpenses.Rows.Clear()
            For Each dr As DataRow In result
                Dim dd As String() = New String() {dr("invoice_no").ToString, dr("sup_name").ToString, dr("inv_date").ToString, _
                                                   dr("particulars").ToString, dr("tot_amt").ToString, dr("gst").ToString,
                                                    dr("vat").ToString, dr("paymode").ToString}
                frmMain.Uc_expenses1.dgvExpenses.Rows.Add(dd)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Compares the typed invoice number only against the selected company's bills. On a match it
    ''' shows an error, clears the box and focuses it, so a number already used by this company
    ''' cannot be kept.
    ''' </summary>
    Sub CheckInvoiceExist()

        Try
            Dim result = From txt As DataRow In frmMain.dtexp.Rows Where txt("cmpny_name") = My.Settings.company_selected
            For Each row As DataRow In result
                If row("invoice_no") = frmMain.Uc_expenses1.txt_invoice.Text Then
                    MessageBox.Show("Invoice No. already exist.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    frmMain.Uc_expenses1.txt_invoice.Text = ""
                    frmMain.Uc_expenses1.txt_invoice.Focus()
                Else

                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Keeps credit equal to amount minus paid. For example, amount 1000 and paid 400 give paid
    ''' "400.00" and credit 600. Overpaying, such as paid 600 on 500, gives the warning and credit
    ''' "0.0", while paid stays 600; the negative credit is never written into the box, whose
    ''' regexCredit would refuse its minus sign.
    ''' </summary>
    Sub addCreditAmt()

        If frmMain.Uc_expenses1.txtamount.Text <> "" And frmMain.Uc_expenses1.txtpaid.Text <> "" Then
            frmMain.Uc_expenses1.txtpaid.Text = Format(CDbl(frmMain.Uc_expenses1.txtpaid.Text), "0.00")
            If CDbl(frmMain.Uc_expenses1.txtamount.Text) - CDbl(frmMain.Uc_expenses1.txtpaid.Text) < 0 Then

                MessageBox.Show("Your paid amount is more than the amount has to be paid.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                frmMain.Uc_expenses1.txtcredit.Text = "0.0"
            Else
                frmMain.Uc_expenses1.txtcredit.Text = CDbl(frmMain.Uc_expenses1.txtamount.Text) - CDbl(frmMain.Uc_expenses1.txtpaid.Text)
            End If
        End If

    End Sub

End Module
