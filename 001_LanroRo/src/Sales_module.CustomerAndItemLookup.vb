Imports System.Text.RegularExpressions

Partial Module Sales_module

    '---------------------------------------------------------------Sales_module--------------------------------------
    '---------------------------------------------------------------Sales Region -------------------------------------

    Public Sub setStateCode()

        ' Compares the chosen state against a fixed list of names and writes the matching
        ' two-digit code as text, so "Punjab" gives "03" and "Telangana" gives "36"; the first
        ' equal name wins and the remaining branches are skipped.
        If frmMain.UcSales1.cmbstate.SelectedItem = "Jammu and Kashmir" Then
            frmMain.UcSales1.txtstatcode.Text = "01"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Himachal Pradesh" Then
            frmMain.UcSales1.txtstatcode.Text = "02"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Punjab" Then
            frmMain.UcSales1.txtstatcode.Text = "03"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Chandigarh" Then
            frmMain.UcSales1.txtstatcode.Text = "04"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Uttarakhand" Then
            frmMain.UcSales1.txtstatcode.Text = "05"
        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Haryana" Then
            frmMain.UcSales1.txtstatcode.Text = "06"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Delhi" Then
            frmMain.UcSales1.txtstatcode.Text = "07"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Rajasthan" Then
            frmMain.UcSales1.txtstatcode.Text = "08"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Uttar Pradesh" Then
            frmMain.UcSales1.txtstatcode.Text = "09"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Bihar" Then
            frmMain.UcSales1.txtstatcode.Text = "10"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Sikkim" Then
            frmMain.UcSales1.txtstatcode.Text = "11"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Arunachal Pradesh" Then
            frmMain.UcSales1.txtstatcode.Text = "12"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Nagaland" Then
            frmMain.UcSales1.txtstatcode.Text = "13"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Manipur" Then
            frmMain.UcSales1.txtstatcode.Text = "14"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Mizoram" Then
            frmMain.UcSales1.txtstatcode.Text = "15"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Tripura" Then
            frmMain.UcSales1.txtstatcode.Text = "16"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Meghalaya" Then
            frmMain.UcSales1.txtstatcode.Text = "17"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Assam" Then
            frmMain.UcSales1.txtstatcode.Text = "18"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "West Bengal" Then
            frmMain.UcSales1.txtstatcode.Text = "19"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Jharkhand" Then
            frmMain.UcSales1.txtstatcode.Text = "20"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Odisha" Then
            frmMain.UcSales1.txtstatcode.Text = "21"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Chhattisgarh" Then
            frmMain.UcSales1.txtstatcode.Text = "22"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Madhya Pradesh" Then
            frmMain.UcSales1.txtstatcode.Text = "23"
        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Gujarat" Then
            frmMain.UcSales1.txtstatcode.Text = "24"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Daman and Diu" Then
            frmMain.UcSales1.txtstatcode.Text = "25"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Dadar and Nagar Haveli" Then
            frmMain.UcSales1.txtstatcode.Text = "26"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Maharashtra" Then
            frmMain.UcSales1.txtstatcode.Text = "27"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Andhra Pradesh" Then
            frmMain.UcSales1.txtstatcode.Text = "28"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Karnataka" Then
            frmMain.UcSales1.txtstatcode.Text = "29"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Goa" Then
            frmMain.UcSales1.txtstatcode.Text = "30"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Lakshadweep" Then
            frmMain.UcSales1.txtstatcode.Text = "31"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Kerala" Then
            frmMain.UcSales1.txtstatcode.Text = "32"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Tamil Nadu" Then
            frmMain.UcSales1.txtstatcode.Text = "33"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Pondicherry" Then
            frmMain.UcSales1.txtstatcode.Text = "34"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Andaman and Nicobar Islands" Then
            frmMain.UcSales1.txtstatcode.Text = "35"

        ElseIf frmMain.UcSales1.cmbstate.SelectedItem = "Telangana" Then
            frmMain.UcSales1.txtstatcode.Text = "36"
        Else
            ' Any state not in the list, or no selection at all, empties the code box rather than
            ' leaving the previous state's code in place.
            frmMain.UcSales1.txtstatcode.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Fills a known customer's details into the sales form when both the typed name and the
    ''' billing address exactly match a row already held in the in-memory customer table.
    ''' </summary>
    Public Sub displayExistCust()
        ' Single quotes are doubled so the filter expression stays valid, e.g. a name O'Neil is
        ' sent as O''Neil; only the first matching row is used and nothing on the form changes
        ' when no row matches.
        Dim allrow As DataRow() = frmMain.dtcust.Select _
                       ("cust_name = '" & frmMain.UcSales1.txtcustname.Text.Replace("'", "''") & "' and addr='" & frmMain.UcSales1.txtbilladr.Text.Replace("'", "''") & "'")
        If allrow.Count > 0 Then
            frmMain.UcSales1.txtcustcode.Text = CStr(allrow(0)("Cust_code"))
            frmMain.UcSales1.txtbilladr.Text = CStr(allrow(0)("addr"))
            frmMain.UcSales1.txtgstin.Text = CStr(allrow(0)("gstin"))
            ' State and customer type are set by item value, so they show only when the stored
            ' text equals an entry in each combo box.
            frmMain.UcSales1.cmbstate.SelectedItem = allrow(0)("state")
            frmMain.UcSales1.cmbgrp.SelectedItem = allrow(0)("cust_type")
            ' Closes any drop-down list that may be open so the filled values are shown at once.
            frmMain.UcSales1.cmbstate.DroppedDown = False
            frmMain.UcSales1.cmbgrp.DroppedDown = False
            ' Runs only after every field has been filled from the row.
            ErrorProvClear()
        End If

    End Sub

    ''' <summary>
    ''' Warns when the typed invoice number already belongs to a different customer code within the
    ''' currently selected company.
    ''' </summary>
    Public Sub checkBillNumExist()
        Try
            ' Rows with the same customer code are excluded, so reopening that customer's own
            ' invoice number raises no warning.
            Dim allrow As DataRow() = frmMain.dtsaleinfo.Select _
            ("invoice_no = '" & frmMain.UcSales1.txtbillno.Text.Replace("'", "''") & "' and cust_code <> '" & frmMain.UcSales1.txtcustcode.Text.Replace("'", "''") & "'  and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
            ' Any exception raised while filtering or showing the warning is discarded, leaving
            ' the form as it was.
            If allrow.Count > 0 Then
                MessageBox.Show("Bill no. already exist.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' Writes back the matched invoice number, which equals the typed one, and returns
                ' focus so the user can change it.
                frmMain.UcSales1.txtbillno.Text = CStr(allrow(0)("invoice_no"))
                frmMain.UcSales1.txtbillno.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds the item-name suggestion list, choosing its source from the edition value stored
    ''' under "Data4" in the LocalMachine registry.
    ''' </summary>
    Public Sub FillSearchResult_ItemName()
        Dim objRegistry As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim obj As Object = objRegistry.GetValue("Data4")
        Dim rslt As String = obj.ToString()

        ' The comparison is case-sensitive; a value other than "diamond", "gold" or "silver"
        ' leaves the existing suggestions untouched.
        If (rslt.Equals("diamond") Or rslt.Equals("gold")) Then
            Dim REnewCode5 As New AutoCompleteStringCollection()
            Try
                ' The shared dead_stock flag selects which stock rows are offered: rows marked
                ' "no" when it is False, rows marked "yes" when it is True.
                If easysell_class.dead_stock = False Then
                    REnewCode5.Clear()

                    For Each drow As DataRow In frmMain.dtstock.Rows
                        If drow("cmpny_name") = My.Settings.company_selected And drow("deadstock") = "no" Then
                            ' Stock rows whose qty_unit is "0" are left out, so items with no
                            ' quantity are never suggested.
                            If drow("qty_unit") = "0" Then Continue For
                            ' Each suggestion reads as name, two spaces, then the code in
                            ' brackets, e.g. "Soap  (S01)"; spli_item_name later splits this text
                            ' at "(" to recover both parts.
                            REnewCode5.Add(drow("item_name") & "  " & "(" & drow("item_code") & ")")
                        End If
                    Next

                    frmMain.UcSales1.txtitemname.AutoCompleteMode = AutoCompleteMode.Suggest
                    frmMain.UcSales1.txtitemname.AutoCompleteSource = AutoCompleteSource.CustomSource
                    ' A new collection is assigned on every call, replacing the earlier
                    ' suggestions instead of adding to them.
                    frmMain.UcSales1.txtitemname.AutoCompleteCustomSource = REnewCode5
                Else
                    REnewCode5.Clear()

                    For Each drow As DataRow In frmMain.dtstock.Rows
                        If drow("cmpny_name") = My.Settings.company_selected And drow("deadstock") = "yes" Then
                            If drow("qty_unit") = "0" Then Continue For

                            ' Uses the same "name  (code)" format as the live-stock branch, so
                            ' spli_item_name works on either list.
                            REnewCode5.Add(drow("item_name") & "  " & "(" & drow("item_code") & ")")
                        End If
                    Next

                    frmMain.UcSales1.txtitemname.AutoCompleteMode = AutoCompleteMode.Suggest
                    frmMain.UcSales1.txtitemname.AutoCompleteSource = AutoCompleteSource.CustomSource
                    frmMain.UcSales1.txtitemname.AutoCompleteCustomSource = REnewCode5
                End If
            Catch ex As Exception

            End Try
        ElseIf (rslt.Equals("silver")) Then
            'fills items from item directly
            Dim REnewCode3 As New AutoCompleteStringCollection()

            ' The "silver" edition reads the item table instead of stock, so there is no quantity
            ' or dead-stock filter; every item of the selected company is suggested.
            For Each drow As DataRow In frmMain.dtitem.Rows
                If drow("cmpny_name") = My.Settings.company_selected Then
                    REnewCode3.Add(drow("Item_name") & "  " & "(" & drow("item_code") & ")")
                End If
            Next

            frmMain.UcSales1.txtitemname.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.UcSales1.txtitemname.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.UcSales1.txtitemname.AutoCompleteCustomSource = REnewCode3

        End If

    End Sub

    ''' <summary>
    ''' Checks the GST number text and marks the box with an error when it does not fit the expected
    ''' shape.
    ''' </summary>
    Public Sub regexGSTIN()
        Try
            ' Empty text is skipped here; blankGSTIN clears the marker in that case.
            If frmMain.UcSales1.txtgstin.Text <> "" Then
                ' Two digits, five capital letters, four digits, one letter, one digit, a literal
                ' Z, then one letter or digit: 15 characters, e.g. "27ABCDE1234F1Z5" matches.
                Dim pattern As String = "^\d{2}[A-Z]{5}\d{4}[A-Z]{1}\d[Z]{1}[A-Z\d]{1}$"
                If Regex.IsMatch(frmMain.UcSales1.txtgstin.Text, pattern) Then
                    ' Clear removes every error on this provider, not only the one on the GST box.
                    frmMain.UcSales1.ErrorProvider1.Clear()
                Else
                    frmMain.UcSales1.ErrorProvider1.SetError(
           frmMain.UcSales1.txtgstin, "Not a valid GST Number!")
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Pairs with regexGSTIN so that an emptied GST box loses any earlier error marker.
    ''' </summary>
    Public Sub blankGSTIN()
        If frmMain.UcSales1.txtgstin.Text = "" Then
            frmMain.UcSales1.ErrorProvider1.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Splits a chosen suggestion back into name and code: "Soap  (S01)" splits into "Soap  " and
    ''' "S01)", giving the name "Soap" and the code "S01".
    ''' </summary>
    Private splittingItemName As Boolean
    Public Sub spli_item_name()
        ' Text without "(" is left as typed, and the code box is not changed. Setting the name box
        ' runs this again through TextChanged, and that nested call leaves the name as it is.
        If frmMain.UcSales1.txtitemname.Text.Contains("(") AndAlso Not splittingItemName Then
            Dim parts As String()
            Dim entry As String = frmMain.UcSales1.txtitemname.Text
            Dim idx As Integer = entry.LastIndexOf("("c)
            parts = New String() {entry.Substring(0, idx), entry.Substring(idx + 1)}
            splittingItemName = True
            frmMain.UcSales1.txtitemname.Text = Trim(parts(0))
            splittingItemName = False
            ' parts(1) always exists here because the text is known to contain "(".
            frmMain.UcSales1.txtitemcode.Text = parts(1).TrimStart("("c)
            ' Removes the closing bracket that remains after the split.
            frmMain.UcSales1.txtitemcode.Text = frmMain.UcSales1.txtitemcode.Text.TrimEnd(")"c)

        End If
    End Sub


    '-----------------------------------------------------------Sales Ends--------------------------------------------------------
End Module
