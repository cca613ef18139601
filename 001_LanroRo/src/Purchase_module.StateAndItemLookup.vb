Imports System.Text.RegularExpressions
Imports System.Data.OleDb
Imports System.Data
Imports System.Linq
Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic
Partial Module Purchase_module

    ''' <summary>
    ''' Compares the selected state text against a fixed list, so the spelling must match the combo
    ''' items exactly. Any other selection, or none, leaves the state code box empty.
    ''' </summary>
    Public Sub st_code()
        If frmMain.Uc_purchase1.cmbstate.SelectedItem = "Jammu and Kashmir" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "01"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Himachal Pradesh" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "02"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Punjab" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "03"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Chandigarh" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "04"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Uttarakhand" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "05"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Haryana" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "06"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Delhi" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "07"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Rajasthan" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "08"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Uttar Pradesh" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "09"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Bihar" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "10"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Sikkim" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "11"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Arunachal Pradesh" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "12"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Nagaland" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "13"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Manipur" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "14"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Mizoram" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "15"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Tripura" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "16"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Meghalaya" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "17"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Assam" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "18"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "West Bengal" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "19"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Jharkhand" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "20"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Odisha" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "21"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Chhattisgarh" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "22"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Madhya Pradesh" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "23"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Gujarat" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "24"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Daman and Diu" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "25"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Dadar and Nagar Haveli" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "26"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Maharashtra" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "27"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Andhra Pradesh" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "28"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Karnataka" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "29"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Goa" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "30"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Lakshadweep" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "31"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Kerala" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "32"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Tamil Nadu" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "33"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Pondicherry" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "34"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Andaman and Nicobar Islands" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "35"
        ElseIf frmMain.Uc_purchase1.cmbstate.SelectedItem = "Telangana" Then
            frmMain.Uc_purchase1.txtstatcode.Text = "36"
        Else
            frmMain.Uc_purchase1.txtstatcode.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The item name is split before the lookup, so the filter uses the name as the split leaves it
    ''' in txtitemname. Any exception is caught and ignored, which can leave the form partly filled.
    ''' </summary>
    Public Sub displayItemByName()

        splitItemName()

        Dim selectedRows() As DataRow
        ' The dead_stock flag decides whether only dead-stock rows ('yes') or only live rows
        ' ('no') are searched. When no row is found, dead-stock mode just clears the entry fields,
        ' while normal mode prepares a new item.
        If easysell_class.dead_stock = True Then
            Try

                ' Single quotes are doubled because DataTable.Select uses quoted string literals.
                ' For example, a name like Men's Shirt becomes Men''s Shirt, so it still matches
                ' instead of breaking the filter. Only the first matching row is used.
                selectedRows = frmMain.dtstock.Select("item_name = '" & frmMain.Uc_purchase1.txtitemname.Text.Replace("'", "''") & "' AND deadstock = 'yes' AND cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                If selectedRows.Count > 0 Then
                    frmMain.Uc_purchase1.cmbgst.SelectedItem = selectedRows(0)("gst")
                    ' This value is temporary. The line price is computed again after the purchase
                    ' price and quantity are loaded.
                    frmMain.Uc_purchase1.txtprice.Text = frmMain.Uc_purchase1.txtprc.Text
                    frmMain.Uc_purchase1.cmb_category.SelectedItem = selectedRows(0)("category")
                    frmMain.Uc_purchase1.cmbunit.SelectedItem = selectedRows(0)("unit")
                    frmMain.Uc_purchase1.txtitemcode.Text = selectedRows(0)("item_code")
                    frmMain.Uc_purchase1.txtsize.Text = selectedRows(0)("itemsize")
                    frmMain.Uc_purchase1.txtbHSN.Text = selectedRows(0)("hsn_code")
                    frmMain.Uc_purchase1.txtqty.Text = selectedRows(0)("qty_unit")
                    frmMain.Uc_purchase1.txtprc.Text = selectedRows(0)("pur_price")
                    frmMain.Uc_purchase1.txtdisc.Text = selectedRows(0)("disc")
                    frmMain.Uc_purchase1.cmbgst.SelectedItem = selectedRows(0)("gst")
                    frmMain.Uc_purchase1.txtselprc.Text = selectedRows(0)("sale_price")
                    ' A null expiry in the row makes this assignment throw. The catch then skips
                    ' the line total below.
                    frmMain.Uc_purchase1.dtpitem_exp.Value = selectedRows(0)("item_exp")
                    ' Line total is the purchase price times the quantity per unit. For example,
                    ' pur_price 12.5 and qty_unit 4 give txtprice "50". CDbl uses the current
                    ' culture to parse the text.
                    frmMain.Uc_purchase1.txtprice.Text = (CDbl(frmMain.Uc_purchase1.txtprc.Text) * CDbl(selectedRows(0)("qty_unit")))
                Else
                    clearBeforeAddGrid()
                End If
            Catch ex As Exception

            End Try
        Else
            Try

                selectedRows = frmMain.dtstock.Select("item_name = '" & frmMain.Uc_purchase1.txtitemname.Text.Replace("'", "''") & "' AND deadstock = 'no' AND cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                If selectedRows.Count > 0 Then
                    frmMain.Uc_purchase1.cmbgst.SelectedItem = selectedRows(0)("gst")
                    frmMain.Uc_purchase1.txtprice.Text = frmMain.Uc_purchase1.txtprc.Text
                    frmMain.Uc_purchase1.cmb_category.SelectedItem = selectedRows(0)("category")
                    frmMain.Uc_purchase1.cmbunit.SelectedItem = selectedRows(0)("unit")
                    frmMain.Uc_purchase1.txtsize.Text = selectedRows(0)("itemsize")
                    frmMain.Uc_purchase1.txtitemcode.Text = selectedRows(0)("item_code")
                    frmMain.Uc_purchase1.txtbHSN.Text = selectedRows(0)("hsn_code")
                    frmMain.Uc_purchase1.txtqty.Text = selectedRows(0)("qty_unit")
                    frmMain.Uc_purchase1.txtprc.Text = selectedRows(0)("pur_price")
                    frmMain.Uc_purchase1.txtdisc.Text = selectedRows(0)("disc")
                    frmMain.Uc_purchase1.cmbgst.SelectedItem = selectedRows(0)("gst")
                    frmMain.Uc_purchase1.txtselprc.Text = selectedRows(0)("sale_price")
                    frmMain.Uc_purchase1.dtpitem_exp.Value = selectedRows(0)("item_exp")
                    frmMain.Uc_purchase1.txtprice.Text = (CDbl(frmMain.Uc_purchase1.txtprc.Text) * CDbl(selectedRows(0)("qty_unit")))
                Else
                    ' A barcode_id of 1 skips the settings write. Otherwise the saved id moves one
                    ' step toward barcode_id. For example, barcode_id 5 with bar_id "3" saves 4,
                    ' and barcode_id 2 with bar_id "7" saves 3.
                    If barcode_id = 1 Then
                    Else
                        If barcode_id > Val(My.Settings.bar_id) Then
                            My.Settings.bar_id = barcode_id - 1
                            My.Settings.Save()
                        Else
                            My.Settings.bar_id = barcode_id + 1
                            My.Settings.Save()
                        End If
                    End If
                    ' barcode_id is reset to 1 before Barcode_generate runs, so the next unmatched
                    ' lookup skips the settings write unless other code changes it.
                    barcode_id = 1
                    Barcode_generate()
                    frmMain.Uc_purchase1.txtqty.Text = "1"
                    frmMain.Uc_purchase1.txtprc.Text = "0"
                    frmMain.Uc_purchase1.txtdisc.Text = "0"
                    ' SelectedIndex 0 picks the first entry of each combo. If a combo is empty
                    ' this throws, and the catch stops the remaining resets.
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

                    ' Sets the radio button options to their default choices for a new item.
                    frmMain.Uc_purchase1.rdb_no.Checked = True
                    frmMain.Uc_purchase1.rdb_serial_n.Checked = True
                    frmMain.Uc_purchase1.rdb_size_n.Checked = True

                    ErrorProvClear()
                End If
            Catch ex As Exception

            End Try

        End If
    End Sub
    ''' <summary>
    ''' Looks for the typed bill number among invoice_no values in dtpurinfo for the current
    ''' company, and shows a warning when it is already used.
    ''' </summary>
    Public Sub checkBillExist()
        Dim selectedRows() As DataRow
        Try

            selectedRows = frmMain.dtpurinfo.Select("invoice_no = '" & frmMain.Uc_purchase1.txtbillno.Text.Replace("'", "''") & "' AND cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
            If selectedRows.Count > 0 Then
                MessageBox.Show("Bill no. already exist.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' DataTable.Select compares case-insensitively by default, so this writes back the
                ' stored spelling of the matched number. Focus then returns to the box so the user
                ' can change it.
                frmMain.Uc_purchase1.txtbillno.Text = selectedRows(0)("invoice_no")
                frmMain.Uc_purchase1.txtbillno.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Sub regexGSTIN()
        Try
            If frmMain.Uc_purchase1.txtgstin.Text <> "" Then
                ' The pattern is anchored, so only a matching 15-character
                ' text passes. For example, "27ABCDE1234F1Z5" matches: 2 digits, 5 letters, 4
                ' digits, a letter, a digit, Z, then a letter or digit. Letters must be uppercase
                ' because the match is case-sensitive.
                Dim pattern As String = "^\d{2}[A-Z]{5}\d{4}[A-Z]{1}\d[Z]{1}[A-Z\d]{1}$"

                If Regex.IsMatch(frmMain.Uc_purchase1.txtgstin.Text, pattern) Then
                    ' ErrorProvider.Clear removes every error shown by this provider, not only the
                    ' one on the GSTIN box.
                    frmMain.Uc_purchase1.ErrorProvider1.Clear()
                Else
                    frmMain.Uc_purchase1.ErrorProvider1.SetError(frmMain.Uc_purchase1.txtgstin, "Not a valid GST Number!")
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' regexGSTIN skips empty text, so this clears any GSTIN error left over after the box is
    ''' emptied.
    ''' </summary>
    Public Sub blankGSTIN()
        If frmMain.Uc_purchase1.txtgstin.Text = "" Then
            frmMain.Uc_purchase1.ErrorProvider1.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the list from scratch on every call so repeated calls add no duplicates. "-select-"
    ''' stays at index 0 as the first choice.
    ''' </summary>
    Public Sub fillOrderID()
        Try

            frmMain.Uc_purchase1.cmbordid.Items.Clear()
            frmMain.Uc_purchase1.cmbordid.Items.Add("-select-")

            ' The query is deferred and only runs in the loop below. An exception there leaves the
            ' combo with only the order ids added so far. Distinct keeps one entry per Ord_id
            ' value.
            Dim ord_id = From txt As DataRow In frmMain.dtorder.Rows Where txt("cmpny_name") = My.Settings.company_selected Select txt("Ord_id") Distinct

            For Each itm In ord_id
                frmMain.Uc_purchase1.cmbordid.Items.Add(itm)
            Next
        Catch ex As Exception

        End Try
    End Sub
End Module
