Imports Microsoft.Reporting.WinForms
Module Modules_credit_details
    ''' <summary>
    ''' Module-level loop counter. Every `For i = ...` in this module that has no local `i` uses
    ''' this one shared field, so its value after any loop is whatever that loop left behind.
    ''' </summary>
    Dim i As Integer = 0

    ''' <summary>
    ''' Opens the payment panel, but only after a transaction type is chosen and the grid holds at
    ''' least one credit row. Otherwise it shows a warning and the panel stays hidden.
    ''' </summary>
    Sub Payment_PageShow()
        ' Index 0 is handled the same as no selection (-1). PaymodeLoad sets index 0 on load, so
        ' the page starts in the "choose a type" state until the user picks another entry.
        If frmMain.Uc_credit_return1.cmbTransaction_type.SelectedIndex = 0 Or frmMain.Uc_credit_return1.cmbTransaction_type.SelectedIndex = -1 Then 'selected value check
            MessageBox.Show("Please select transaction type.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_credit_return1.cmbTransaction_type.Focus()
        Else
            ' The check is on the grid, not on the data tables. The grid must already have been
            ' filled by one of the display or search routines before the panel can open.
            If frmMain.Uc_credit_return1.dgvCredit_details.Rows.Count >= 1 Then

                frmMain.Uc_credit_return1.Uc_Payment1.Show()
            Else

                MessageBox.Show("No data has been exist for sales or purchase in credit.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Meant to be called on each change of the payment text box. It rejects any character that is
    ''' not a digit 0-9, so a decimal point or minus sign is refused as well.
    ''' </summary>
    Sub regexamt()
        ' The pattern matches if any single non-digit appears anywhere in the text. An empty box
        ' never matches, so the Remove below never runs on an empty string.
        If System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_credit_return1.Uc_Payment1.txtbPayment.Text, "[^0-9]") Then
            MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Drops only the last character, on the assumption that the bad character was just
            ' typed at the end. For example "12a" becomes "12", but a letter pasted in the middle
            ' stays and the warning repeats on the next change.
            frmMain.Uc_credit_return1.Uc_Payment1.txtbPayment.Text = frmMain.Uc_credit_return1.Uc_Payment1.txtbPayment.Text.Remove(frmMain.Uc_credit_return1.Uc_Payment1.txtbPayment.Text.Length - 1)

        Else

        End If
    End Sub
    ''' <summary>
    ''' Hides the payment panel and clears the amount and pay mode, so the next PageShow starts from
    ''' an empty form.
    ''' </summary>
    Sub Payment_PageHide()
        frmMain.Uc_credit_return1.Uc_Payment1.Hide()
        frmMain.Uc_credit_return1.Uc_Payment1.txtbPayment.Text = ""
        frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedIndex = -1
    End Sub
    ''' <summary>
    ''' Sets the caption of the name search box to match the transaction type. Label3 is given
    ''' "Date" in both known cases, and it is left unchanged when neither Sales nor Purchase is
    ''' selected.
    ''' </summary>
    Sub type_select()
        If frmMain.Uc_credit_return1.cmbTransaction_type.SelectedItem = "Sales" Then

            frmMain.Uc_credit_return1.Label3.Text = "Date"
            frmMain.Uc_credit_return1.Label2.Text = "Customer"
        ElseIf frmMain.Uc_credit_return1.cmbTransaction_type.SelectedItem = "Purchase" Then
            frmMain.Uc_credit_return1.Label3.Text = "Date"
            frmMain.Uc_credit_return1.Label2.Text = "Supplier"

        Else
            frmMain.Uc_credit_return1.Label2.Text = "Customer/Supplier"
        End If

    End Sub
    ''' <summary>
    ''' Builds the autocomplete list for the name search box from invoices that still have credit.
    ''' Customers are taken from the sales table when Sales is selected; any other selection,
    ''' including none, falls to the supplier names in the purchase table.
    ''' </summary>
    Sub FillSearch_Cust_Supp()
        If frmMain.Uc_credit_return1.cmbTransaction_type.SelectedItem = "Sales" Then
            Dim salesList As New AutoCompleteStringCollection
            ' A row counts as open credit when its credit text is not exactly "0", its paymode is
            ' "Credit" and it belongs to the company in My.Settings.company_selected. The same
            ' three-part filter is repeated throughout this module.
            Dim result = From txt As DataRow In frmMain.dtsaleinfo.Rows
                         Where txt.Field(Of String)("credit") <> "0" And txt.Field(Of String)("paymode") = "Credit" And txt("cmpny_name") = My.Settings.company_selected


            If result.Count > 0 Then

                ' One entry is added per matching invoice, so a customer with three open invoices
                ' appears three times in the source list. result(i) indexes the query by position,
                ' using the shared field i as the counter.
                For i = 0 To result.Count - 1
                    salesList.Add(result(i).Item("cust_name"))
                Next

            End If
            frmMain.Uc_credit_return1.txtbName.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_credit_return1.txtbName.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_credit_return1.txtbName.AutoCompleteCustomSource = salesList
        Else
            ' Purchase branch: same filter, but over dtpurinfo and collecting sup_name. Any
            ' selection other than "Sales" lands here.
            Dim purchaseList As New AutoCompleteStringCollection
            Dim result = From txt As DataRow In frmMain.dtpurinfo.Rows
                         Where txt.Field(Of String)("credit") <> "0" And txt.Field(Of String)("paymode") = "Credit" And txt("cmpny_name") = My.Settings.company_selected


            If result.Count > 0 Then

                For i = 0 To result.Count - 1
                    purchaseList.Add(result(i).Item("sup_name"))
                Next

            End If
            frmMain.Uc_credit_return1.txtbName.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_credit_return1.txtbName.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_credit_return1.txtbName.AutoCompleteCustomSource = purchaseList

        End If

    End Sub
    ''' <summary>
    ''' Same as FillSearch_Cust_Supp, but the suggestions are the invoice numbers of open credit
    ''' invoices. The list goes to the invoice search box instead of the name box.
    ''' </summary>
    Sub FillSearch_Invoice_no()

        If frmMain.Uc_credit_return1.cmbTransaction_type.SelectedItem = "Sales" Then
            Dim salesList As New AutoCompleteStringCollection
            Dim result = From txt As DataRow In frmMain.dtsaleinfo.Rows
                         Where txt.Field(Of String)("credit") <> "0" And txt.Field(Of String)("paymode") = "Credit" And txt("cmpny_name") = My.Settings.company_selected


            If result.Count > 0 Then

                For i = 0 To result.Count - 1
                    salesList.Add(result(i).Item("invoice_no"))
                Next

            End If

            frmMain.Uc_credit_return1.txtbInvoice_name.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_credit_return1.txtbInvoice_name.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_credit_return1.txtbInvoice_name.AutoCompleteCustomSource = salesList
        Else
            Dim purchaseList As New AutoCompleteStringCollection
            Dim result = From txt As DataRow In frmMain.dtpurinfo.Rows
                         Where txt.Field(Of String)("credit") <> "0" And txt.Field(Of String)("paymode") = "Credit" And txt("cmpny_name") = My.Settings.company_selected


            If result.Count > 0 Then

                For i = 0 To result.Count - 1
                    purchaseList.Add(result(i).Item("invoice_no"))
                Next

            End If
            frmMain.Uc_credit_return1.txtbInvoice_name.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_credit_return1.txtbInvoice_name.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_credit_return1.txtbInvoice_name.AutoCompleteCustomSource = purchaseList

        End If

    End Sub
    ''' <summary>
    ''' After an invoice number is entered, fills the name box with the customer (sales) or supplier
    ''' (purchase) of that invoice in the selected company. If nothing matches, the name box is left
    ''' unchanged.
    ''' </summary>
    Sub Cust_name_set()
        If frmMain.Uc_credit_return1.cmbTransaction_type.SelectedItem = "Sales" Then
            Dim saleRows() As DataRow

            ' DataTable.Select takes a filter expression in which text literals are quoted with
            ' single quotes. Each quote in the user's text or the company name is therefore
            ' doubled; for example "A'B" becomes 'A''B', so it is read as text and does not end
            ' the literal.
            saleRows = frmMain.dtsaleinfo.Select("invoice_no ='" & Replace(frmMain.Uc_credit_return1.txtbInvoice_name.Text, "'", "''") & "'and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
            ' If several rows share the invoice number, only the first returned row supplies the
            ' name.
            If saleRows.Count > 0 Then
                frmMain.Uc_credit_return1.txtbName.Text = saleRows(0).Item("cust_name")
            End If
        Else
            Dim purRows As DataRow()
            purRows = frmMain.dtpurinfo.Select("invoice_no ='" & Replace(frmMain.Uc_credit_return1.txtbInvoice_name.Text, "'", "''") & "'and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
            If purRows.Count > 0 Then
                frmMain.Uc_credit_return1.txtbName.Text = purRows(0).Item("sup_name")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Refills the grid with open credit invoices of one type, picked by combo index: 1 reads the
    ''' sales table and 2 reads the purchase table. For any other index the grid is simply left
    ''' cleared, with no message.
    ''' </summary>
    Sub displayTransTypeWise()
        frmMain.Uc_credit_return1.dgvCredit_details.Rows.Clear()
        Dim sln As Integer = 0


        ' Both queries are only defined here. LINQ runs them when Count or For Each reads them, so
        ' only the query for the selected type is actually evaluated.
        Dim result1 = From txt As DataRow In frmMain.dtsaleinfo.Rows
                     Where txt.Field(Of String)("credit") <> "0" And txt.Field(Of String)("paymode") = "Credit" And txt("cmpny_name") = My.Settings.company_selected Select txt


        Dim result2 = From txt As DataRow In frmMain.dtpurinfo.Rows
                    Where txt.Field(Of String)("credit") <> "0" And txt.Field(Of String)("paymode") = "Credit" And txt("cmpny_name") = My.Settings.company_selected Select txt
        If frmMain.Uc_credit_return1.cmbTransaction_type.SelectedIndex = 1 Then
            sln = 0
            If result1.Count > 0 Then
                For Each items As DataRow In result1
                    sln += 1
                    ' Grid columns, in order: serial, invoice no, name, invoice date, grand total,
                    ' paid, credit. Paid is not stored; it is derived as grand total minus credit.
                    ' For example grnd_tot "1500" and credit "400" give paid 1100. CDbl throws if
                    ' either column does not hold a number.
                    Dim row As String() = New String() {sln, items("invoice_no").ToString(), items("cust_name").ToString(), items("inv_date").ToString(), items("grnd_tot").ToString(), CDbl(items("grnd_tot")) - CDbl(items("credit")), items("credit").ToString()}
                    frmMain.Uc_credit_return1.dgvCredit_details.Rows.Add(row)
                Next
            Else
                MessageBox.Show("No data found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf frmMain.Uc_credit_return1.cmbTransaction_type.SelectedIndex = 2 Then
            sln = 0
            If result2.Count > 0 Then
                For Each items As DataRow In result2
                    sln += 1
                    Dim row As String() = New String() {sln, items("invoice_no").ToString(), items("sup_name").ToString(), items("inv_date").ToString(), items("grnd_tot").ToString(), CDbl(items("grnd_tot")) - CDbl(items("credit")), items("credit").ToString()}
                    frmMain.Uc_credit_return1.dgvCredit_details.Rows.Add(row)
                Next
            Else
                MessageBox.Show("No data found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If


    End Sub
    ''' <summary>
    ''' Shows open credit invoices of both types together: sales first, then purchases, with one
    ''' continuous serial. For example 3 sales and 2 purchase rows are numbered 1 to 5. The name
    ''' column header and search label are set from the current type selection before the rows are
    ''' added.
    ''' </summary>
    Sub displayAll()
        frmMain.Uc_credit_return1.dgvCredit_details.Rows.Clear()
        Dim sln As Integer = 0
        Dim result1 = From txt As DataRow In frmMain.dtsaleinfo.Rows
                       Where txt.Field(Of String)("credit") <> "0" And txt.Field(Of String)("paymode") = "Credit" And txt("cmpny_name") = My.Settings.company_selected Select txt

        Dim result2 = From txt As DataRow In frmMain.dtpurinfo.Rows
                         Where txt.Field(Of String)("credit") <> "0" And txt.Field(Of String)("paymode") = "Credit" And txt("cmpny_name") = My.Settings.company_selected Select txt

        sln = 0
        ' The warning appears only when both queries are empty. If either has rows, both loops
        ' run; an empty one just adds nothing.
        If result1.Count <> 0 Or result2.Count <> 0 Then
            ' With no Sales or Purchase selected, these two calls set the combined captions
            ' "Cust/Sup" and "Customer/Supplier", which fit the mixed list.
            datagridview_ColumnHeader_name_select()
            type_select()
            For Each items As DataRow In result1
                sln += 1
                Dim row As String() = New String() {sln, items("invoice_no").ToString(), items("cust_name").ToString(), items("inv_date").ToString(), items("grnd_tot").ToString(), CDbl(items("grnd_tot")) - CDbl(items("credit")), items("credit").ToString()}
                frmMain.Uc_credit_return1.dgvCredit_details.Rows.Add(row)
            Next
            For Each items As DataRow In result2

                sln += 1
                Dim row As String() = New String() {sln, items("invoice_no").ToString(), items("sup_name").ToString(), items("inv_date").ToString(), items("grnd_tot").ToString(), CDbl(items("grnd_tot")) - CDbl(items("credit")), items("credit").ToString()}
                frmMain.Uc_credit_return1.dgvCredit_details.Rows.Add(row)
            Next
        Else
            MessageBox.Show("You don't have any information in Credit.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If


    End Sub
    ''' <summary>
    ''' Column index 2 is the name column of the grid, so its header follows the selected type.
    ''' Sales gives "Customer", Purchase gives "Supplier", and anything else gives "Cust/Sup".
    ''' </summary>
    Sub datagridview_ColumnHeader_name_select()
        If frmMain.Uc_credit_return1.cmbTransaction_type.SelectedItem = "Purchase" Then
            frmMain.Uc_credit_return1.dgvCredit_details.Columns(2).HeaderText = "Supplier"
        ElseIf frmMain.Uc_credit_return1.cmbTransaction_type.SelectedItem = "Sales" Then
            frmMain.Uc_credit_return1.dgvCredit_details.Columns(2).HeaderText = "Customer"
        Else
            frmMain.Uc_credit_return1.dgvCredit_details.Columns(2).HeaderText = "Cust/Sup"
        End If
    End Sub
    ''' <summary>
    ''' Narrows the grid to open credit invoices whose customer (Sales) or supplier (otherwise)
    ''' exactly equals the name box text, in the selected company. The match is case-sensitive.
    ''' </summary>
    Sub Show_gridview_for_custname_invoice_no()
        If frmMain.Uc_credit_return1.cmbTransaction_type.SelectedItem = "Sales" Then

            ' With a blank name box nothing is queried and the grid keeps its current rows.
            If frmMain.Uc_credit_return1.txtbName.Text <> "" Then
                Dim sln As Integer = 0

                Dim result = From txt As DataRow In frmMain.dtsaleinfo.Rows
                             Where txt.Field(Of String)("credit") <> "0" And txt.Field(Of String)("cust_name") = frmMain.Uc_credit_return1.txtbName.Text And txt.Field(Of String)("paymode") = "Credit" And txt("cmpny_name") = My.Settings.company_selected
                If result.Count > 0 Then
                    ' The grid is cleared only when there is at least one match. When there is
                    ' none, the rows shown before the search stay in place.
                    frmMain.Uc_credit_return1.dgvCredit_details.Rows.Clear()
                    For Each items As DataRow In result
                        sln += 1
                        Dim row As String() = New String() {sln, items("invoice_no").ToString(), items("cust_name").ToString(), items("inv_date").ToString(), items("grnd_tot").ToString(), CDbl(items("grnd_tot")) - CDbl(items("credit")), items("credit").ToString()}
                        frmMain.Uc_credit_return1.dgvCredit_details.Rows.Add(row)
                    Next
                End If
            End If

        Else
            If frmMain.Uc_credit_return1.txtbName.Text <> "" Then
                Dim sln As Integer = 0

                Dim result = From txt As DataRow In frmMain.dtpurinfo.Rows
                             Where txt.Field(Of String)("credit") <> "0" And txt.Field(Of String)("sup_name") = frmMain.Uc_credit_return1.txtbName.Text And txt.Field(Of String)("paymode") = "Credit" And txt("cmpny_name") = My.Settings.company_selected
                If result.Count > 0 Then
                    frmMain.Uc_credit_return1.dgvCredit_details.Rows.Clear()
                    For Each items As DataRow In result
                        sln += 1
                        Dim row As String() = New String() {sln, items("invoice_no").ToString(), items("sup_name").ToString(), items("inv_date").ToString(), items("grnd_tot").ToString(), CDbl(items("grnd_tot")) - CDbl(items("credit")), items("credit").ToString()}
                        frmMain.Uc_credit_return1.dgvCredit_details.Rows.Add(row)
                    Next
                End If
            End If

        End If
        ' The "not found" warning is based on the grid being empty afterwards, not on the query
        ' result. It therefore appears only if the grid held nothing before and nothing was added.
        If frmMain.Uc_credit_return1.dgvCredit_details.Rows.Count < 1 Then

            MessageBox.Show("No data has been found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as the name search, but matching the invoice number box exactly against
    ''' invoice_no. Serials restart at 1 for the filtered rows.
    ''' </summary>
    Sub Show_gridview_for_invoice_no()
        If frmMain.Uc_credit_return1.cmbTransaction_type.SelectedItem = "Sales" Then

            If frmMain.Uc_credit_return1.txtbInvoice_name.Text <> "" Then
                Dim sln As Integer = 0

                Dim result = From txt As DataRow In frmMain.dtsaleinfo.Rows
                             Where txt.Field(Of String)("credit") <> "0" And txt.Field(Of String)("invoice_no") = frmMain.Uc_credit_return1.txtbInvoice_name.Text And txt.Field(Of String)("paymode") = "Credit" And txt("cmpny_name") = My.Settings.company_selected
                If result.Count > 0 Then
                    frmMain.Uc_credit_return1.dgvCredit_details.Rows.Clear()
                    For Each items As DataRow In result
                        sln += 1
                        Dim row As String() = New String() {sln, items("invoice_no").ToString(), items("cust_name").ToString(), items("inv_date").ToString(), items("grnd_tot").ToString(), CDbl(items("grnd_tot")) - CDbl(items("credit")), items("credit").ToString()}
                        frmMain.Uc_credit_return1.dgvCredit_details.Rows.Add(row)
                    Next
                End If
            End If
        Else
            If frmMain.Uc_credit_return1.txtbInvoice_name.Text <> "" Then
                Dim sln As Integer = 0
                Dim result = From txt As DataRow In frmMain.dtpurinfo.Rows
                             Where txt.Field(Of String)("credit") <> "0" And txt.Field(Of String)("invoice_no") = frmMain.Uc_credit_return1.txtbInvoice_name.Text And txt.Field(Of String)("paymode") = "Credit" And txt("cmpny_name") = My.Settings.company_selected
                If result.Count > 0 Then

                    frmMain.Uc_credit_return1.dgvCredit_details.Rows.Clear()
                    For Each items As DataRow In result
                        sln += 1
                        Dim row As String() = New String() {sln, items("invoice_no").ToString(), items("sup_name").ToString(), items("inv_date").ToString(), items("grnd_tot").ToString(), CDbl(items("grnd_tot")) - CDbl(items("credit")), items("credit").ToString()}
                        frmMain.Uc_credit_return1.dgvCredit_details.Rows.Add(row)
                    Next
                End If
            End If

        End If
        If frmMain.Uc_credit_return1.dgvCredit_details.Rows.Count < 1 Then

            MessageBox.Show("No data has been found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
    ''' <summary>
    ''' Date search: the start of the range comes from the date picker, the end is today (Now), and
    ''' both bounds are inclusive. Each open credit invoice's inv_date is compared against that
    ''' range.
    ''' </summary>
    Sub Show_gridview_Datewise()
        Dim sample_dt As Date
        Dim new_date As Date = Now()

        If frmMain.Uc_credit_return1.cmbTransaction_type.SelectedItem = "Sales" Then

            ' This emptiness test on the picker text applies to the Sales branch only.
            If frmMain.Uc_credit_return1.dtpDate.Text <> "" Then


                ' A ListBox is created here but never shown. It only serves as a list that holds
                ' each matching row's inv_date.
                Dim fDate As New ListBox


                Dim result = From txt As DataRow In frmMain.dtsaleinfo.Rows
                             Where txt.Field(Of String)("credit") <> "0" And txt.Field(Of String)("paymode") = "Credit" And txt("cmpny_name") = My.Settings.company_selected Select txt
                If result.Count > 0 Then
                    For i = 0 To result.Count - 1
                        fDate.Items.Add(result(i).Item("inv_date"))

                    Next
                    Dim sln As Integer = 0
                    frmMain.Uc_credit_return1.dgvCredit_details.Rows.Clear()
                    For i = 0 To fDate.Items.Count - 1

                        ' Each stored item is converted back to a Date by implicit conversion.
                        ' inv_date must therefore hold a value that converts to a date, or this
                        ' line throws.
                        sample_dt = fDate.Items(i)
                        Dim str1 As String = frmMain.Uc_credit_return1.dtpDate.Text
                        ' ParseExact with "dd-MMM-yy" and invariant culture requires text such as
                        ' "05-Mar-24". The picker display and the system short date format must
                        ' both produce that form; otherwise a FormatException is raised.
                        Dim cltStD As Date = Date.ParseExact(str1, "dd-MMM-yy", Globalization.DateTimeFormatInfo.InvariantInfo)
                        Dim cltEnD As Date = Date.ParseExact(new_date.ToShortDateString(), "dd-MMM-yy", Globalization.DateTimeFormatInfo.InvariantInfo)
                        Dim dtUserDate As Date = Date.ParseExact(sample_dt.ToShortDateString(), "dd-MMM-yy", Globalization.DateTimeFormatInfo.InvariantInfo)
                        ' Inclusive range test: a date equal to the picked start date or to today
                        ' passes.
                        If dtUserDate >= cltStD And dtUserDate <= cltEnD Then
                            Dim items As DataRow = result(i)
                            sln += 1
                            Dim row As String() = New String() {sln, items("invoice_no").ToString(), items("cust_name").ToString(), dtUserDate.ToShortDateString(), items("grnd_tot").ToString(), CDbl(items("grnd_tot")) - CDbl(items("credit")), items("credit").ToString()}
                            frmMain.Uc_credit_return1.dgvCredit_details.Rows.Add(row)
                        End If
                    Next
                End If
            End If
        Else

            Dim fDate As New ListBox

            Dim result = From txt As DataRow In frmMain.dtpurinfo.Rows
                         Where txt.Field(Of String)("credit") <> "0" And txt.Field(Of String)("paymode") = "Credit" And txt("cmpny_name") = My.Settings.company_selected Select txt
            If result.Count > 0 Then
                For i = 0 To result.Count - 1
                    fDate.Items.Add(result(i).Item("inv_date"))

                Next
                Dim sln As Integer = 0
                frmMain.Uc_credit_return1.dgvCredit_details.Rows.Clear()
                For i = 0 To fDate.Items.Count - 1

                    sample_dt = fDate.Items(i)
                    Dim str1 As String = frmMain.Uc_credit_return1.dtpDate.Text
                    Dim cltStD As Date = Date.ParseExact(str1, "dd-MMM-yy", Globalization.DateTimeFormatInfo.InvariantInfo)
                    Dim cltEnD As Date = Date.ParseExact(new_date.ToShortDateString(), "dd-MMM-yy", Globalization.DateTimeFormatInfo.InvariantInfo)
                    Dim dtUserDate As Date = Date.ParseExact(sample_dt.ToShortDateString(), "dd-MMM-yy", Globalization.DateTimeFormatInfo.InvariantInfo)
                    If dtUserDate >= cltStD And dtUserDate <= cltEnD Then
                        Dim items As DataRow = result(i)
                        sln += 1
                        Dim row As String() = New String() {sln, items("invoice_no").ToString(), items("sup_name").ToString(), dtUserDate.ToShortDateString(), items("grnd_tot").ToString(), CDbl(items("grnd_tot")) - CDbl(items("credit")), items("credit").ToString()}
                        frmMain.Uc_credit_return1.dgvCredit_details.Rows.Add(row)
                    End If
                Next
            End If
        End If
        If frmMain.Uc_credit_return1.dgvCredit_details.Rows.Count < 1 Then

            MessageBox.Show("No data has been found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' Copies the current grid row into the payment panel labels and assigns the next receipt
    ''' number. This must run while the grid has a current row, since CurrentRow is dereferenced
    ''' directly.
    ''' </summary>
    Sub Payment_slip_display()
        Dim Receipt_no As Integer = 1
        ' Grid cells are read by column name (Invoice_no, Sales_date, Customer_name, Grand_tot,
        ' Paid_amt, Credit_amt). Those names must match the grid's column Name properties.
        frmMain.Uc_credit_return1.Uc_Payment1.lblinvoice_no.Text = frmMain.Uc_credit_return1.dgvCredit_details.Rows.Item(frmMain.Uc_credit_return1.dgvCredit_details.CurrentRow.Index).Cells("Invoice_no").Value
        frmMain.Uc_credit_return1.Uc_Payment1.lblinvoice_date.Text = frmMain.Uc_credit_return1.dgvCredit_details.Rows.Item(frmMain.Uc_credit_return1.dgvCredit_details.CurrentRow.Index).Cells("Sales_date").Value
        frmMain.Uc_credit_return1.Uc_Payment1.lblNameselect.Text = frmMain.Uc_credit_return1.dgvCredit_details.Rows.Item(frmMain.Uc_credit_return1.dgvCredit_details.CurrentRow.Index).Cells("Customer_name").Value
        ' The receipt date is the current local date and time converted to text in the current
        ' culture's format. That text is later stored in the receipt row and passed to the report.
        frmMain.Uc_credit_return1.Uc_Payment1.lblReciptdate.Text = Date.Now
        If frmMain.Uc_credit_return1.cmbTransaction_type.SelectedItem = "Sales" Then

            ' Sales and purchase receipts share one sequence per company: both branches count the
            ' same receipt table with the same filter.
            Dim result = From txt As DataRow In frmMain.dtrecpt.Rows
                         Where txt("cmpny_name") = My.Settings.company_selected Select txt.Item("auto_id")


            Dim distinctIds As IEnumerable(Of Object) = result.Distinct()
            ' The next number is the count of distinct auto_id values for the company plus one.
            ' For example, 4 distinct ids give 5, and the label reads "RC5".
            Dim res As Integer = distinctIds.Count + 1
            Dim resu As String = res
            frmMain.Uc_credit_return1.Uc_Payment1.lblReceiptno.Text = "RC" & resu

        Else
            Dim result = From txt As DataRow In frmMain.dtrecpt.Rows
                         Where txt("cmpny_name") = My.Settings.company_selected Select txt.Item("auto_id")


            Dim distinctIds As IEnumerable(Of Object) = result.Distinct()
            Dim res As Integer = distinctIds.Count + 1
            Dim resu As String = res
            frmMain.Uc_credit_return1.Uc_Payment1.lblReceiptno.Text = "RC" & resu

        End If

        ' Payable, paid and credit are taken as shown in the grid. updatedvalue later uses them as
        ' the base for the new payment arithmetic.
        frmMain.Uc_credit_return1.Uc_Payment1.lblPayable.Text = frmMain.Uc_credit_return1.dgvCredit_details.Rows.Item(frmMain.Uc_credit_return1.dgvCredit_details.CurrentRow.Index).Cells("Grand_tot").Value
        frmMain.Uc_credit_return1.Uc_Payment1.lblpaid.Text = frmMain.Uc_credit_return1.dgvCredit_details.Rows.Item(frmMain.Uc_credit_return1.dgvCredit_details.CurrentRow.Index).Cells("Paid_amt").Value
        frmMain.Uc_credit_return1.Uc_Payment1.lblcredit.Text = frmMain.Uc_credit_return1.dgvCredit_details.Rows.Item(frmMain.Uc_credit_return1.dgvCredit_details.CurrentRow.Index).Cells("Credit_amt").Value

    End Sub
    ''' <summary>
    ''' Applies the entered payment. It checks that an amount and a pay mode are present, recomputes
    ''' paid and credit, writes them back to the grid, appends a receipt row and updates the
    ''' invoice's source row. It then hands over to Credit_History_Report.
    ''' </summary>
    Sub updatedvalue()

        ' The amount check comes before the pay-mode check. With both missing, only the amount
        ' warning is shown and nothing is changed.
        If frmMain.Uc_credit_return1.Uc_Payment1.txtbPayment.Text = "" Then

            MessageBox.Show("Enter Paid Amount", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        ElseIf frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedIndex = -1 Then
            MessageBox.Show("Select Payment type.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedItem <> "Cash" And (frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbNo.Text = "" Or frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbbankno.Text = "") Then
            ' The bank details are checked before paid and credit change, so pressing Pay again once
            ' they are filled does not add the payment twice.
            MessageBox.Show("Enter your bank details.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else

            ' Val reads the leading numeric part of each text and returns 0 for blank text. For
            ' example paid "1100" plus payment "300" gives "1400".
            frmMain.Uc_credit_return1.Uc_Payment1.lblpaid.Text = Val(frmMain.Uc_credit_return1.Uc_Payment1.lblpaid.Text) + Val(frmMain.Uc_credit_return1.Uc_Payment1.txtbPayment.Text)
            ' Credit is recomputed from payable minus the new paid rather than by subtracting the
            ' payment from the old credit. For example 1500 - 1400 = 100.
            frmMain.Uc_credit_return1.Uc_Payment1.lblcredit.Text = Val(frmMain.Uc_credit_return1.Uc_Payment1.lblPayable.Text) - Val(frmMain.Uc_credit_return1.Uc_Payment1.lblpaid.Text)
            ' Every grid row whose invoice number equals the panel's invoice gets the updated
            ' figures. The loop runs over all rows, so duplicate invoice numbers are all updated.
            Dim row As Integer = frmMain.Uc_credit_return1.dgvCredit_details.RowCount - 1
            For i = 0 To row
                If frmMain.Uc_credit_return1.Uc_Payment1.lblinvoice_no.Text = frmMain.Uc_credit_return1.dgvCredit_details.Rows.Item(i).Cells("Invoice_no").Value Then
                    frmMain.Uc_credit_return1.dgvCredit_details.Rows.Item(i).Cells("Grand_tot").Value = frmMain.Uc_credit_return1.Uc_Payment1.lblPayable.Text
                    frmMain.Uc_credit_return1.dgvCredit_details.Rows.Item(i).Cells("Paid_amt").Value = frmMain.Uc_credit_return1.Uc_Payment1.lblpaid.Text
                    frmMain.Uc_credit_return1.dgvCredit_details.Rows.Item(i).Cells("Credit_amt").Value = frmMain.Uc_credit_return1.Uc_Payment1.lblcredit.Text
                    frmMain.Uc_credit_return1.dgvCredit_details.Rows.Item(i).Cells("Invoice_no").Value = frmMain.Uc_credit_return1.Uc_Payment1.lblinvoice_no.Text
                    frmMain.Uc_credit_return1.dgvCredit_details.Rows.Item(i).Cells("Sales_date").Value = frmMain.Uc_credit_return1.Uc_Payment1.lblinvoice_date.Text
                    frmMain.Uc_credit_return1.dgvCredit_details.Rows.Item(i).Cells("Customer_name").Value = frmMain.Uc_credit_return1.Uc_Payment1.lblNameselect.Text

                End If
            Next
            ' The receipt row goes to the same table in both branches. Sales fills cust_name and
            ' sets sup_name to "N.A."; Purchase fills sup_name only.
            If frmMain.Uc_credit_return1.cmbTransaction_type.SelectedItem = "Sales" Then

                Dim rw As DataRow
                rw = frmMain.dtrecpt.NewRow

                rw("invoice_no") = frmMain.Uc_credit_return1.Uc_Payment1.lblinvoice_no.Text
                rw("invoice_date") = frmMain.Uc_credit_return1.Uc_Payment1.lblinvoice_date.Text
                rw("receipt_no") = frmMain.Uc_credit_return1.Uc_Payment1.lblReceiptno.Text
                rw("receipt_date") = frmMain.Uc_credit_return1.Uc_Payment1.lblReciptdate.Text
                rw("cust_name") = frmMain.Uc_credit_return1.Uc_Payment1.lblNameselect.Text
                rw("sup_name") = "N.A."
                rw("paymode") = frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedItem
                rw("tot_amt") = frmMain.Uc_credit_return1.Uc_Payment1.lblPayable.Text
                rw("paid") = frmMain.Uc_credit_return1.Uc_Payment1.lblpaid.Text
                rw("credit") = frmMain.Uc_credit_return1.Uc_Payment1.lblcredit.Text
                rw("cmpny_name") = My.Settings.company_selected
                ' Cheque and RTGS payments require both the number box and the bank box to
                ' be filled; the check at the top has already refused an empty one.
                If frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedItem = "On Cheque" Then
                    If frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbNo.Text = "" Or frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbbankno.Text = "" Then
                        MessageBox.Show("Enter your bank details.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                        Exit Sub
                    Else

                        ' The cheque number goes to cheque_no, while the RTGS branch below
                        ' stores the same box in ref_no.
                        rw("cheque_no") = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbNo.Text
                        rw("bank_name") = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbbankno.Text
                        rw("trans_date") = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.dtpdateofissuse.Text
                        ' These shared easysell_class fields carry the bank details to
                        ' Credit_History_Report, which reads them when building the cheque
                        ' receipt. They must be set before that call.
                        easysell_class.bnk = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbbankno.Text
                        easysell_class.chkno = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbNo.Text
                        easysell_class.dtcre = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.dtpdateofissuse.Text


                    End If


                ElseIf frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedItem = "RTGS" Then
                    If frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbNo.Text = "" Or frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbbankno.Text = "" Then
                        MessageBox.Show("Enter your bank details.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                        Exit Sub
                    Else

                        rw("ref_no") = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbNo.Text
                        rw("bank_name") = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbbankno.Text
                        rw("trans_date") = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.dtpdateofissuse.Text
                        easysell_class.bnk = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbbankno.Text
                        easysell_class.chkno = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbNo.Text
                        easysell_class.dtcre = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.dtpdateofissuse.Text


                    End If
                End If

                ' Adding the row to the receipt table raises the distinct auto_id count, so the
                ' next Payment_slip_display issues the following RC number.
                frmMain.dtrecpt.Rows.Add(rw)

                ' Cell 1 of each selected grid row holds the invoice number. The matching sales
                ' row, with quotes doubled for the filter, gets the new paid and credit. Once
                ' credit reaches "0", the row no longer passes the open-credit filter used by the
                ' searches.
                For Each items In frmMain.Uc_credit_return1.dgvCredit_details.SelectedRows
                    Dim row_ As DataRow() = frmMain.dtsaleinfo.Select("invoice_no='" & Replace(CStr(frmMain.Uc_credit_return1.dgvCredit_details.Rows(items.Index).Cells(1).Value), "'", "''") & "'and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                    If row_.Count > 0 Then

                        row_(0).Item("paid") = frmMain.Uc_credit_return1.Uc_Payment1.lblpaid.Text
                        row_(0).Item("credit") = frmMain.Uc_credit_return1.Uc_Payment1.lblcredit.Text
                    End If

                Next
            Else
                ' Purchase receipt row, built the same way as the sales one, with the supplier
                ' taken from the same name label.
                Dim rw As DataRow
                rw = frmMain.dtrecpt.NewRow
                rw("invoice_no") = frmMain.Uc_credit_return1.Uc_Payment1.lblinvoice_no.Text
                rw("invoice_date") = frmMain.Uc_credit_return1.Uc_Payment1.lblinvoice_date.Text
                rw("receipt_no") = frmMain.Uc_credit_return1.Uc_Payment1.lblReceiptno.Text
                rw("receipt_date") = frmMain.Uc_credit_return1.Uc_Payment1.lblReciptdate.Text
                rw("sup_name") = frmMain.Uc_credit_return1.Uc_Payment1.lblNameselect.Text
                rw("paymode") = frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedItem
                rw("tot_amt") = frmMain.Uc_credit_return1.Uc_Payment1.lblPayable.Text
                rw("paid") = frmMain.Uc_credit_return1.Uc_Payment1.lblpaid.Text
                rw("credit") = frmMain.Uc_credit_return1.Uc_Payment1.lblcredit.Text
                rw("cmpny_name") = My.Settings.company_selected
                If frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedItem = "On Cheque" Then
                    If frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbNo.Text = "" Or frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbbankno.Text = "" Then
                        MessageBox.Show("Enter your bank details.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                        Exit Sub
                    Else
                        rw("cheque_no") = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbNo.Text
                        rw("bank_name") = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbbankno.Text
                        rw("trans_date") = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.dtpdateofissuse.Text
                        easysell_class.bnk = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbbankno.Text
                        easysell_class.chkno = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbNo.Text
                        easysell_class.dtcre = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.dtpdateofissuse.Text


                    End If

                ElseIf frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedItem = "RTGS" Then
                    If frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbNo.Text = "" Or frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbbankno.Text = "" Then
                        MessageBox.Show("Enter your bank details.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                        Exit Sub
                    Else
                        rw("ref_no") = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbNo.Text
                        rw("bank_name") = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbbankno.Text
                        rw("trans_date") = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.dtpdateofissuse.Text
                        easysell_class.bnk = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbbankno.Text
                        easysell_class.chkno = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.txtbNo.Text
                        easysell_class.dtcre = frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.dtpdateofissuse.Text


                    End If

                End If
                frmMain.dtrecpt.Rows.Add(rw)


                For Each items In frmMain.Uc_credit_return1.dgvCredit_details.SelectedRows
                    ' Same write-back as the sales branch, but into the purchase table.
                    Dim row_ As DataRow() = frmMain.dtpurinfo.Select("invoice_no='" & Replace(CStr(frmMain.Uc_credit_return1.dgvCredit_details.Rows(items.Index).Cells(1).Value), "'", "''") & "'and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                    If row_.Count > 0 Then
                        If row_.Count > 0 Then

                            row_(0).Item("paid") = frmMain.Uc_credit_return1.Uc_Payment1.lblpaid.Text
                            row_(0).Item("credit") = frmMain.Uc_credit_return1.Uc_Payment1.lblcredit.Text
                        End If

                    End If

                Next

            End If
            ' Runs only after a receipt row was added, because every early exit above returns
            ' before this point.
            Credit_History_Report()
        End If

    End Sub

    ''' <summary>
    ''' Initial state of the credit page: the transaction combo is set to index 0, the bank-detail
    ''' panel is hidden, and the pay-mode list is rebuilt. Clearing the list first avoids duplicate
    ''' entries when this runs more than once.
    ''' </summary>
    Sub PaymodeLoad()
        frmMain.Uc_credit_return1.cmbTransaction_type.SelectedIndex = 0
        frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.Visible = False
        frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.Items.Clear()
        frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.Items.Add("Cash")
        frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.Items.Add("On Cheque")
        ' Pay mode order here is Cash, On Cheque, RTGS. Payment_Mode_choose and the report match
        ' on these exact strings.
        frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.Items.Add("RTGS")

    End Sub

    ''' <summary>
    ''' Only hides the payment panel; the amount and pay mode keep their values, unlike
    ''' Payment_PageHide.
    ''' </summary>
    Sub PaymentReceipt()
        frmMain.Uc_credit_return1.Uc_Payment1.Hide()

    End Sub

    ''' <summary>
    ''' Builds the receipt report from the payment panel labels and shows it modally in the layout
    ''' chosen by My.Settings.rpt_select ("1" to "5"). It then resets the credit page.
    ''' </summary>
    Sub Credit_History_Report()

        ' Needs both an amount and a pay mode, the same conditions updatedvalue checks. If either
        ' is missing, nothing happens.
        If frmMain.Uc_credit_return1.Uc_Payment1.txtbPayment.Text <> "" And frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedIndex <> -1 Then

            ' The report's print date uses a fixed day-month-four-digit-year pattern, independent
            ' of the culture used for the receipt date label.
            Dim date_ As String = Now.ToString("dd-MM-yyyy")
            Dim invoice_noP As String = frmMain.Uc_credit_return1.Uc_Payment1.lblinvoice_no.Text
            Dim invoice_dateP As String = frmMain.Uc_credit_return1.Uc_Payment1.lblinvoice_date.Text
            Dim nameP As String = frmMain.Uc_credit_return1.Uc_Payment1.lblNameselect.Text
            Dim receipt_noP As String = frmMain.Uc_credit_return1.Uc_Payment1.lblReceiptno.Text
            Dim receipt_dateP As String = frmMain.Uc_credit_return1.Uc_Payment1.lblReciptdate.Text
            Dim Tot_amtP As String = frmMain.Uc_credit_return1.Uc_Payment1.lblPayable.Text
            Dim creditP As String = frmMain.Uc_credit_return1.Uc_Payment1.lblcredit.Text
            Dim paidP As String = frmMain.Uc_credit_return1.Uc_Payment1.lblpaid.Text
            ' paid_amtP is the amount of this payment alone, while paidP is the running total
            ' after it.
            Dim paid_amtP As String = frmMain.Uc_credit_return1.Uc_Payment1.txtbPayment.Text

            Dim shopaddrP As String
            Dim shopnamP As String
            Dim shopconP As String
            shopnamP = My.Settings.shop_name
            shopaddrP = My.Settings.address
            shopconP = My.Settings.contact
            ' Empty settings fall back to built-in shop name, address and contact texts, so the
            ' receipt header is never blank.
            If shopnamP = "" Then
                shopnamP = "BeltaRen Technology  Pvt. Ltd."
            Else
                shopnamP = My.Settings.shop_name
            End If
            If shopaddrP = "" Then
                shopaddrP = "Rivertown"
            Else
                shopaddrP = My.Settings.address
            End If
            If shopconP = "" Then
                shopconP = "-"
            Else
                shopconP = My.Settings.contact
            End If

            ' Bank fields default to "N.A." under a combined caption. Only "On Cheque" replaces
            ' them with the values stored by updatedvalue; Cash and every other mode keep the
            ' defaults.
            Dim nop As String = "Cheque/Ref No. :"
            Dim bnkp As String = "N.A."
            Dim chkp As String = "N.A."
            Dim datp As String = "N.A."
            If frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedItem = "On Cheque" Then

                nop = "Cheque No. :"
                bnkp = easysell_class.bnk
                chkp = easysell_class.chkno
                datp = easysell_class.dtcre
            ElseIf frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedItem = "Cash" Then
                nop = "Cheque/Ref No. :"
                bnkp = "N.A."
                chkp = "N.A."
                datp = "N.A."
            End If

            ' The parameter names must match those defined in each report layout, because
            ' SetParameters fails for a name the report does not declare.
            Dim p2 As New ReportParameter("dateP", date_.ToString)
            Dim p3 As New ReportParameter("invoice_noP", invoice_noP.ToString)
            Dim p4 As New ReportParameter("invoice_dateP", invoice_dateP.ToString)
            Dim p5 As New ReportParameter("nameP", nameP.ToString)
            Dim p6 As New ReportParameter("receipt_noP", receipt_noP.ToString)
            Dim p7 As New ReportParameter("receipt_dateP", receipt_dateP.ToString)
            Dim p8 As New ReportParameter("Tot_amtP", Tot_amtP.ToString)
            Dim p9 As New ReportParameter("creditP", creditP.ToString)
            Dim p10 As New ReportParameter("paidP", paidP.ToString)
            Dim p11 As New ReportParameter("paid_amtP", paid_amtP.ToString)
            Dim p12 As New ReportParameter("shopaddrP", shopaddrP.ToString)
            Dim p13 As New ReportParameter("shopnamP", shopnamP.ToString)
            Dim p14 As New ReportParameter("shopconP", shopconP.ToString)

            Dim p15 As New ReportParameter("bnkp", bnkp.ToString)
            Dim p16 As New ReportParameter("chkp", chkp.ToString)
            Dim p17 As New ReportParameter("nop", nop.ToString)
            Dim p18 As New ReportParameter("datp", datp.ToString)

            ' hide_rpts runs first so that only the chosen viewer is visible. Each branch then
            ' sets all seventeen parameters on that viewer before RefreshReport renders it.
            If My.Settings.rpt_select = "1" Then
                hide_rpts()

                ' If rpt_select holds any other value, no viewer is prepared, but the form below
                ' is still shown.
                frm_credit_history_rpt.ReportViewer1.Show()
                frm_credit_history_rpt.ReportViewer1.LocalReport.SetParameters(p18)
                frm_credit_history_rpt.ReportViewer1.LocalReport.SetParameters(p17)
                frm_credit_history_rpt.ReportViewer1.LocalReport.SetParameters(p16)
                frm_credit_history_rpt.ReportViewer1.LocalReport.SetParameters(p15)
                frm_credit_history_rpt.ReportViewer1.LocalReport.SetParameters(p2)
                frm_credit_history_rpt.ReportViewer1.LocalReport.SetParameters(p3)
                frm_credit_history_rpt.ReportViewer1.LocalReport.SetParameters(p4)
                frm_credit_history_rpt.ReportViewer1.LocalReport.SetParameters(p5)
                frm_credit_history_rpt.ReportViewer1.LocalReport.SetParameters(p6)
                frm_credit_history_rpt.ReportViewer1.LocalReport.SetParameters(p7)
                frm_credit_history_rpt.ReportViewer1.LocalReport.SetParameters(p8)
                frm_credit_history_rpt.ReportViewer1.LocalReport.SetParameters(p9)
                frm_credit_history_rpt.ReportViewer1.LocalReport.SetParameters(p10)
                frm_credit_history_rpt.ReportViewer1.LocalReport.SetParameters(p12)
                frm_credit_history_rpt.ReportViewer1.LocalReport.SetParameters(p13)
                frm_credit_history_rpt.ReportViewer1.LocalReport.SetParameters(p14)
                frm_credit_history_rpt.ReportViewer1.LocalReport.SetParameters(p11)
                frm_credit_history_rpt.ReportViewer1.RefreshReport()

            ElseIf My.Settings.rpt_select = "2" Then

                hide_rpts()

                frm_credit_history_rpt.ReportViewer2.Show()
                frm_credit_history_rpt.ReportViewer2.LocalReport.SetParameters(p18)
                frm_credit_history_rpt.ReportViewer2.LocalReport.SetParameters(p17)
                frm_credit_history_rpt.ReportViewer2.LocalReport.SetParameters(p16)
                frm_credit_history_rpt.ReportViewer2.LocalReport.SetParameters(p15)
                frm_credit_history_rpt.ReportViewer2.LocalReport.SetParameters(p2)
                frm_credit_history_rpt.ReportViewer2.LocalReport.SetParameters(p3)
                frm_credit_history_rpt.ReportViewer2.LocalReport.SetParameters(p4)
                frm_credit_history_rpt.ReportViewer2.LocalReport.SetParameters(p5)
                frm_credit_history_rpt.ReportViewer2.LocalReport.SetParameters(p6)
                frm_credit_history_rpt.ReportViewer2.LocalReport.SetParameters(p7)
                frm_credit_history_rpt.ReportViewer2.LocalReport.SetParameters(p8)
                frm_credit_history_rpt.ReportViewer2.LocalReport.SetParameters(p9)
                frm_credit_history_rpt.ReportViewer2.LocalReport.SetParameters(p10)
                frm_credit_history_rpt.ReportViewer2.LocalReport.SetParameters(p12)
                frm_credit_history_rpt.ReportViewer2.LocalReport.SetParameters(p13)
                frm_credit_history_rpt.ReportViewer2.LocalReport.SetParameters(p14)
                frm_credit_history_rpt.ReportViewer2.LocalReport.SetParameters(p11)
                frm_credit_history_rpt.ReportViewer2.RefreshReport()
            ElseIf My.Settings.rpt_select = "3" Then
                hide_rpts()

                frm_credit_history_rpt.ReportViewer3.Show()
                frm_credit_history_rpt.ReportViewer3.LocalReport.SetParameters(p18)
                frm_credit_history_rpt.ReportViewer3.LocalReport.SetParameters(p17)
                frm_credit_history_rpt.ReportViewer3.LocalReport.SetParameters(p16)
                frm_credit_history_rpt.ReportViewer3.LocalReport.SetParameters(p15)
                frm_credit_history_rpt.ReportViewer3.LocalReport.SetParameters(p2)
                frm_credit_history_rpt.ReportViewer3.LocalReport.SetParameters(p3)
                frm_credit_history_rpt.ReportViewer3.LocalReport.SetParameters(p4)
                frm_credit_history_rpt.ReportViewer3.LocalReport.SetParameters(p5)
                frm_credit_history_rpt.ReportViewer3.LocalReport.SetParameters(p6)
                frm_credit_history_rpt.ReportViewer3.LocalReport.SetParameters(p7)
                frm_credit_history_rpt.ReportViewer3.LocalReport.SetParameters(p8)
                frm_credit_history_rpt.ReportViewer3.LocalReport.SetParameters(p9)
                frm_credit_history_rpt.ReportViewer3.LocalReport.SetParameters(p10)
                frm_credit_history_rpt.ReportViewer3.LocalReport.SetParameters(p12)
                frm_credit_history_rpt.ReportViewer3.LocalReport.SetParameters(p13)
                frm_credit_history_rpt.ReportViewer3.LocalReport.SetParameters(p14)
                frm_credit_history_rpt.ReportViewer3.LocalReport.SetParameters(p11)
                frm_credit_history_rpt.ReportViewer3.RefreshReport()
            ElseIf My.Settings.rpt_select = "4" Then

                hide_rpts()

                frm_credit_history_rpt.ReportViewer4.Show()
                frm_credit_history_rpt.ReportViewer4.LocalReport.SetParameters(p18)
                frm_credit_history_rpt.ReportViewer4.LocalReport.SetParameters(p17)
                frm_credit_history_rpt.ReportViewer4.LocalReport.SetParameters(p16)
                frm_credit_history_rpt.ReportViewer4.LocalReport.SetParameters(p15)
                frm_credit_history_rpt.ReportViewer4.LocalReport.SetParameters(p2)
                frm_credit_history_rpt.ReportViewer4.LocalReport.SetParameters(p3)
                frm_credit_history_rpt.ReportViewer4.LocalReport.SetParameters(p4)
                frm_credit_history_rpt.ReportViewer4.LocalReport.SetParameters(p5)
                frm_credit_history_rpt.ReportViewer4.LocalReport.SetParameters(p6)
                frm_credit_history_rpt.ReportViewer4.LocalReport.SetParameters(p7)
                frm_credit_history_rpt.ReportViewer4.LocalReport.SetParameters(p8)
                frm_credit_history_rpt.ReportViewer4.LocalReport.SetParameters(p9)
                frm_credit_history_rpt.ReportViewer4.LocalReport.SetParameters(p10)
                frm_credit_history_rpt.ReportViewer4.LocalReport.SetParameters(p12)
                frm_credit_history_rpt.ReportViewer4.LocalReport.SetParameters(p13)
                frm_credit_history_rpt.ReportViewer4.LocalReport.SetParameters(p14)
                frm_credit_history_rpt.ReportViewer4.LocalReport.SetParameters(p11)
                frm_credit_history_rpt.ReportViewer4.RefreshReport()
            ElseIf My.Settings.rpt_select = "5" Then
                hide_rpts()

                frm_credit_history_rpt.ReportViewer5.Show()
                frm_credit_history_rpt.ReportViewer5.LocalReport.SetParameters(p18)
                frm_credit_history_rpt.ReportViewer5.LocalReport.SetParameters(p17)
                frm_credit_history_rpt.ReportViewer5.LocalReport.SetParameters(p16)
                frm_credit_history_rpt.ReportViewer5.LocalReport.SetParameters(p15)
                frm_credit_history_rpt.ReportViewer5.LocalReport.SetParameters(p2)
                frm_credit_history_rpt.ReportViewer5.LocalReport.SetParameters(p3)
                frm_credit_history_rpt.ReportViewer5.LocalReport.SetParameters(p4)
                frm_credit_history_rpt.ReportViewer5.LocalReport.SetParameters(p5)
                frm_credit_history_rpt.ReportViewer5.LocalReport.SetParameters(p6)
                frm_credit_history_rpt.ReportViewer5.LocalReport.SetParameters(p7)
                frm_credit_history_rpt.ReportViewer5.LocalReport.SetParameters(p8)
                frm_credit_history_rpt.ReportViewer5.LocalReport.SetParameters(p9)
                frm_credit_history_rpt.ReportViewer5.LocalReport.SetParameters(p10)
                frm_credit_history_rpt.ReportViewer5.LocalReport.SetParameters(p12)
                frm_credit_history_rpt.ReportViewer5.LocalReport.SetParameters(p13)
                frm_credit_history_rpt.ReportViewer5.LocalReport.SetParameters(p14)
                frm_credit_history_rpt.ReportViewer5.LocalReport.SetParameters(p11)
                frm_credit_history_rpt.ReportViewer5.RefreshReport()
            End If

            ' The page is reset before the dialog opens: type selection, grid, amount and pay mode
            ' are cleared and the credit page is hidden.
            frmMain.Uc_credit_return1.cmbTransaction_type.SelectedIndex = -1
            frmMain.Uc_credit_return1.dgvCredit_details.Rows.Clear()
            frmMain.Uc_credit_return1.Uc_Payment1.txtbPayment.Text = ""
            frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedIndex = -1
            frmMain.Uc_credit_return1.Hide()

            ' ShowDialog blocks until the report form is closed, so code after a call to this
            ' method runs only once the receipt window is gone.
            frm_credit_history_rpt.ShowDialog()
        Else

        End If


    End Sub
    ''' <summary>
    ''' Hides all five report viewers, so the caller can then show exactly one.
    ''' </summary>
    Sub hide_rpts()
        frm_credit_history_rpt.ReportViewer1.Hide()
        frm_credit_history_rpt.ReportViewer2.Hide()
        frm_credit_history_rpt.ReportViewer3.Hide()
        frm_credit_history_rpt.ReportViewer4.Hide()
        frm_credit_history_rpt.ReportViewer5.Hide()
    End Sub
    ''' <summary>
    ''' Caps the payment at the remaining credit. For example, with credit 100, typing 250 shows a
    ''' warning and the box is reset to "100". An empty box reads as 0 and passes.
    ''' </summary>
    Sub Payment_limit_set()
        ' Val compares the numeric values, so "0100" and "100" count as equal.
        If Val(frmMain.Uc_credit_return1.Uc_Payment1.txtbPayment.Text) <= Val(frmMain.Uc_credit_return1.Uc_Payment1.lblcredit.Text) Then

        Else
            MessageBox.Show("Payment is greater than Credit Amount ", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmMain.Uc_credit_return1.Uc_Payment1.txtbPayment.Text = frmMain.Uc_credit_return1.Uc_Payment1.lblcredit.Text
        End If
    End Sub
    ''' <summary>
    ''' Clears both search boxes and the grid, but not the type selection or the payment panel.
    ''' </summary>
    Sub clearAll()
        frmMain.Uc_credit_return1.txtbInvoice_name.Text = ""
        frmMain.Uc_credit_return1.txtbName.Text = ""
        frmMain.Uc_credit_return1.dgvCredit_details.Rows.Clear()
    End Sub
    ''' <summary>
    ''' Shows the bank-detail panel for non-cash modes and sets its number caption: "Cheque No" for
    ''' cheques, "Ref No" for debit card and RTGS. Cash hides the panel.
    ''' </summary>
    Sub Payment_Mode_choose()
        If frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedItem = "On Cheque" Then

            frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.Visible = True
            frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.lblNo.Text = "Cheque No"

        ElseIf frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedItem = "Debit Card" Then
            frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.Visible = True
            frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.lblNo.Text = "Ref No"

        ElseIf frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedItem = "Cash" Then
            frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.Visible = False
        ElseIf frmMain.Uc_credit_return1.Uc_Payment1.cmbpaymode.SelectedItem = "RTGS" Then
            frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.Visible = True
            frmMain.Uc_credit_return1.Uc_Payment1.Uc_payment_type1.lblNo.Text = "Ref No"
        End If
    End Sub
    Function keydown_chking(ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.Escape Then
            frm_credit_history_rpt.Hide()
        End If
    End Function

End Module
