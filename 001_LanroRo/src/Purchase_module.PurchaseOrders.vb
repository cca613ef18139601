Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports System.Text.RegularExpressions
Imports Microsoft.Reporting.WinForms

Partial Module Purchase_module

    ''' <summary>
    ''' Validates the order form, then turns each grid line into a new row of frmMain.dtorder. Every
    ''' row gets the same order id, supplier, both dates, company and an ordRetrival of "False", so
    ''' one order is the group of rows that share Ord_id and cmpny_name. After the loop it stores
    ''' the item-code counter, confirms, and calls clear_txtboxes, which also makes the next order
    ''' id.
    ''' </summary>
    Sub save_items()
        ' Index 0 is the "--select--" entry that fillSupplierInOrder always puts first, so it
        ' counts as no supplier chosen.
        If frmMain.Uc_purchase_order1.cmbSupplier.SelectedIndex = -1 Or frmMain.Uc_purchase_order1.cmbSupplier.SelectedIndex = 0 Then
            err_clr()
            frmMain.Uc_purchase_order1.ErrorProvider1.SetError(frmMain.Uc_purchase_order1.cmbSupplier, "Select Supplier name.")
            frmMain.Uc_purchase_order1.cmbSupplier.Focus()
        ElseIf frmMain.Uc_purchase_order1.dgvIteminfo.Rows.Count < 1 Then
            err_clr()
            frmMain.Uc_purchase_order1.ErrorProvider2.SetError(frmMain.Uc_purchase_order1.txtbItemname, "Please add item")
            frmMain.Uc_purchase_order1.txtbItemname.Focus()
        Else
            Try

                ' Within an order, rows are told apart only by item name, because the show-orders
                ' routines find a row by item_name, Ord_id and cmpny_name.
                For i As Integer = 0 To frmMain.Uc_purchase_order1.dgvIteminfo.Rows.Count - 1
                    Dim ord_row As DataRow = frmMain.dtorder.NewRow

                    ord_row("Item_name") = frmMain.Uc_purchase_order1.dgvIteminfo.Rows(i).Cells("Itemname").Value
                    ord_row("item_code") = frmMain.Uc_purchase_order1.dgvIteminfo.Rows(i).Cells("code").Value
                    ord_row("qty") = frmMain.Uc_purchase_order1.dgvIteminfo.Rows(i).Cells("Quantity").Value
                    ord_row("chk_size") = frmMain.Uc_purchase_order1.dgvIteminfo.Rows(i).Cells("chk_size").Value
                    ord_row("itemsize") = frmMain.Uc_purchase_order1.dgvIteminfo.Rows(i).Cells("itemsize").Value
                    ord_row("unit") = frmMain.Uc_purchase_order1.dgvIteminfo.Rows(i).Cells("unit").Value
                    ord_row("Ord_id") = frmMain.Uc_purchase_order1.txtbOrderid.Text
                    ord_row("sup_name") = frmMain.Uc_purchase_order1.cmbSupplier.SelectedItem
                    ord_row("Issue_date") = frmMain.Uc_purchase_order1.dtpIssusedate.Value()
                    ord_row("Receipt_date") = frmMain.Uc_purchase_order1.dtpReceiptdate.Value()
                    ' The received flag is kept as the text "False" or "True", not a Boolean, and
                    ' show_order puts it straight into the first grid column.
                    ord_row("ordRetrival") = "False"
                    ord_row("cmpny_name") = My.Settings.company_selected

                    frmMain.dtorder.Rows.Add(ord_row)


                Next
            Catch ex As Exception

            End Try

            ' For example, a barcode_id of 5 stores bar_id as 4, so the next clear_txtboxes shows
            ' ITE0000004 when no abbreviation is set.
            My.Settings.bar_id = barcode_id - 1
            My.Settings.Save()


            MessageBox.Show("Order placed successfully.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
            clear_txtboxes()

        End If
    End Sub


    ''' <summary>
    ''' The pattern matches when the text holds any character outside 0-9. Only the last character
    ''' is then removed and the caret is moved to the end, which undoes one typed key. Empty text
    ''' does not match, so nothing happens.
    ''' </summary>
    Sub Quantity_txt()
        Try
            If (Regex.IsMatch(frmMain.Uc_purchase_order1.txtbQuantity.Text, "[^0-9]")) Then
                MessageBox.Show("Please enter only numbers in Quantity", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frmMain.Uc_purchase_order1.txtbQuantity.Text = frmMain.Uc_purchase_order1.txtbQuantity.Text.Remove(frmMain.Uc_purchase_order1.txtbQuantity.Text.Length - 1)
                frmMain.Uc_purchase_order1.txtbQuantity.SelectionStart = frmMain.Uc_purchase_order1.txtbQuantity.Text.Length
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Picking the "Add Unit" entry in the unit list shows the additional-item panel, and any other
    ''' choice hides it.
    ''' </summary>
    Sub unit_add()
        If frmMain.Uc_purchase_order1.cmbunit.SelectedItem = "Add Unit" Then
            frmMain.Uc_item_additional1.Show()
        Else

            frmMain.Uc_item_additional1.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Marks an order line received for every ticked grid row by setting ordRetrival to "True" on
    ''' the first dtorder row with the same item name, order id and company. Unticked rows are left
    ''' as they are, so this never sets a flag back to "False".
    ''' </summary>
    Sub dgvOrderUpdate()
        For i As Integer = 0 To frmMain.Uc_show_orders1.dgvshow_orders.Rows.Count - 1
            ' Single quotes are doubled because DataTable.Select filter strings use quoted
            ' literals. Without this, a name such as O'Brien would break the expression.
            Dim select_dtorder As DataRow() = frmMain.dtorder.Select("item_name='" & Replace(frmMain.Uc_show_orders1.dgvshow_orders.Rows(i).Cells("Itemname").Value.ToString, "'", "''") & "' and Ord_id = '" & Replace(CStr(frmMain.Uc_show_orders1.dgvshow_orders.Rows(i).Cells("Order_id").Value), "'", "''") & "' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
            If frmMain.Uc_show_orders1.dgvshow_orders.Rows(i).Cells("checkOrd").Value = True Then
                select_dtorder(0)("ordRetrival") = "True"
            End If
        Next
    End Sub



    ''' <summary>
    ''' Resets the entry fields and builds the next item code. The prefix is My.Settings.abv, or
    ''' "ITE" (the first three letters of "ITEM") when abv is empty. Then it refreshes the order id
    ''' and the supplier list and selects the first supplier and unit.
    ''' </summary>
    Sub clear_txtboxes()

        frmMain.Uc_purchase_order1.txtbItemname.Text = ""

        frmMain.Uc_purchase_order1.txtbQuantity.Text = "1"
        frmMain.Uc_purchase_order1.txtsize.Text = ""
        frmMain.Uc_purchase_order1.rdb_size_n.Checked = True
        Dim item_abv As String
        barcode_id = 1
        If My.Settings.abv = "" Then
            Dim str As String
            str = "ITEM"
            Dim subStr = str.Substring(0, 3)
            item_abv = subStr

        Else
            item_abv = My.Settings.abv
        End If
        ' barcode_id was set to 1 just above, so this branch always runs and the counter always
        ' comes from bar_id.
        If barcode_id = 1 Then
            barcode_id = My.Settings.bar_id
        End If

        ' The seven-digit format pads the counter, so bar_id 42 gives ITE0000042. Values longer
        ' than seven digits print in full.
        frmMain.Uc_purchase_order1.txtbItemcode.Text = item_abv & Val(barcode_id).ToString("0000000")

        frmMain.Uc_purchase_order1.dgvIteminfo.Rows.Clear()
        fillSupplierInOrder()
        err_clr()
        stunit()
        frmMain.Uc_purchase_order1.cmbSupplier.SelectedIndex = 0
        frmMain.Uc_purchase_order1.cmbunit.SelectedIndex = 0
        frmMain.Uc_purchase_order1.dgvIteminfo.Rows.Clear()


    End Sub
    ''' <summary>
    ''' The size box can be typed in only while the no-size option is off.
    ''' </summary>
    Sub chksize()
        If frmMain.Uc_purchase_order1.rdb_size_n.Checked = True Then
            frmMain.Uc_purchase_order1.txtsize.Enabled = False

        Else
            frmMain.Uc_purchase_order1.txtsize.Enabled = True

        End If
    End Sub


    ''' <summary>
    ''' The order id is the number of distinct Ord_id values for the current company plus one,
    ''' followed by today's date. With three existing orders it starts with 4. In the custom format,
    ''' "/" is replaced by the current culture's date separator.
    ''' </summary>
    Sub fillSupplierInOrder()
        Dim count As Integer
        Dim sort_list = frmMain.dtorder.Rows().Cast(Of Object)().Select(Function(txt) CType(txt, DataRow)).Where(Function(txt) txt("cmpny_name") = My.Settings.company_selected).Select(Function(txt) txt("Ord_id")).Distinct()
        count = sort_list.Count + 1

        Dim date_to_order As String = Now.ToString("yyyy/MM/dd")
        date_to_order = count & date_to_order
        frmMain.Uc_purchase_order1.txtbOrderid.Text = date_to_order
        frmMain.Uc_purchase_order1.cmbSupplier.Items.Clear()
        frmMain.Uc_purchase_order1.cmbSupplier.Items.Add("--select--")
        ' Only suppliers of the selected company are listed, after the placeholder entry.
        For Each sunrow As DataRow In frmMain.dtsup.Rows
            If sunrow("cmpny_name") = My.Settings.company_selected Then
                frmMain.Uc_purchase_order1.cmbSupplier.Items.Add(sunrow("sup_name"))
            End If


        Next
        frmMain.Uc_purchase_order1.cmbSupplier.SelectedIndex = 0

    End Sub


    ''' <summary>
    ''' Reads the tier text from value Data4 under the key below. "diamond" and "gold" change
    ''' nothing. "silver" disables the order panels, save, reset and issue date, makes the item grid
    ''' read-only, hides the category controls, and locks the paid, credit, payment, category and
    ''' expiry fields of the purchase control. Any other value also leaves everything enabled.
    ''' </summary>
    Sub Readonly_btns()
        Dim My_key As RegistryKey
        Dim var_key As Object
        'CHECKING CONDITION IF THEY HAVE LICENCE
        My_key = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        var_key = My_key.GetValue("Data4")
        Select Case var_key.ToString()

            Case "diamond", "gold"

            Case "silver"
                frmMain.Uc_purchase_order1.Panel2.Enabled = False
                frmMain.Uc_purchase_order1.Panel1.Enabled = False
                frmMain.Uc_purchase_order1.dgvIteminfo.ReadOnly = True
                frmMain.Uc_purchase_order1.btnSave.Enabled = False
                frmMain.Uc_purchase_order1.btnreset.Enabled = False
                frmMain.Uc_purchase_order1.dtpIssusedate.Enabled = False
                frmMain.Uc_purchase_order1.dgvIteminfo.ReadOnly = True

                'units
                frmMain.Uc_item_additional1.rdbcategory.Visible = False
                frmMain.Uc_item_additional1.Label8.Visible = False
                frmMain.Uc_item_additional1.txt_category.Visible = False

                frmMain.Uc_purchase1.txtpaid.ReadOnly = True
                frmMain.Uc_purchase1.cmb_category.Enabled = False
                frmMain.Uc_purchase1.cmbpay.Enabled = False
                frmMain.Uc_purchase1.txtcredit.ReadOnly = True
                frmMain.Uc_purchase1.dtpitem_exp.Enabled = False


        End Select

    End Sub
    ''' <summary>
    ''' Rebuilds the show-orders grid from dtorder for the current company. The array order must
    ''' match the grid columns: flag, order id, supplier, issue date, receipt date, code, name,
    ''' quantity, unit. Dates are shown in the culture's short form.
    ''' </summary>
    Sub show_order()

        Try
            frmMain.Uc_show_orders1.dgvshow_orders.Rows.Clear()
            For Each ordrow As DataRow In frmMain.dtorder.Rows
                If ordrow("cmpny_name") = My.Settings.company_selected Then

                    Dim get_issue_date As Date = CDate(ordrow("Issue_date"))

                    Dim get_recipt_date As Date = CDate(ordrow("Receipt_date"))

                    Dim row() As String = {ordrow("ordRetrival"), ordrow("ord_id").ToString, ordrow("sup_name").ToString, get_issue_date.ToShortDateString, get_recipt_date.ToShortDateString, ordrow("item_code").ToString, ordrow("item_name").ToString, ordrow("qty"), ordrow("unit").ToString}
                    frmMain.Uc_show_orders1.dgvshow_orders.Rows.Add(row)
                End If

            Next
        Catch ex As Exception

        End Try

    End Sub




    ''' <summary>
    ''' Copies supplier, both dates and quantity from every grid row, changed or not, onto the
    ''' matching dtorder row, then reloads the grid. Dates go back as the grid's short-date text,
    ''' which show_order later reads with CDate.
    ''' </summary>
    Sub update_values()
        Try

            If (frmMain.Uc_show_orders1.dgvshow_orders.RowCount > 0) Then
                Dim select_dtorder As DataRow() 'create array for datarows select from table
                For i As Integer = 0 To frmMain.Uc_show_orders1.dgvshow_orders.Rows.Count - 1
                    select_dtorder = frmMain.dtorder.Select("item_name='" & Replace(frmMain.Uc_show_orders1.dgvshow_orders.Rows(i).Cells("Itemname").Value.ToString, "'", "''") & "' and Ord_id = '" & Replace(CStr(frmMain.Uc_show_orders1.dgvshow_orders.Rows(i).Cells("Order_id").Value), "'", "''") & "' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                    select_dtorder(0)("sup_name") = frmMain.Uc_show_orders1.dgvshow_orders.Rows(i).Cells("Supplier").Value.ToString
                    select_dtorder(0)("Issue_date") = frmMain.Uc_show_orders1.dgvshow_orders.Rows(i).Cells("Issue_date").Value.ToString
                    select_dtorder(0)("Receipt_date") = frmMain.Uc_show_orders1.dgvshow_orders.Rows(i).Cells("Recipt_date").Value.ToString
                    select_dtorder(0)("qty") = frmMain.Uc_show_orders1.dgvshow_orders.Rows(i).Cells("Quantity").Value.ToString

                Next

                MessageBox.Show("Information updated successfully.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                show_order()
            Else
                MessageBox.Show("You have to select a row to continue.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Deletes only the dtorder row that matches the grid's current row, then reloads the grid.
    ''' </summary>
    Sub delete_values()
        Try

            If (frmMain.Uc_show_orders1.dgvshow_orders.RowCount > 0) Then
                Dim select_dtorder As DataRow() = frmMain.dtorder.Select("item_name='" & Replace(frmMain.Uc_show_orders1.dgvshow_orders.Rows(frmMain.Uc_show_orders1.dgvshow_orders.CurrentRow.Index).Cells("Itemname").Value.ToString, "'", "''") & "' and Ord_id = '" & Replace(frmMain.Uc_show_orders1.dgvshow_orders.Rows(frmMain.Uc_show_orders1.dgvshow_orders.CurrentRow.Index).Cells("Order_id").Value.ToString, "'", "''") & "' and cmpny_name='" & Replace(My.Settings.company_selected, "'", "''") & "'")
                ' DataRow.Delete marks a stored row as Deleted, or removes at once a row added
                ' since the last AcceptChanges.
                select_dtorder(0).Delete()
                MessageBox.Show("Information deleted successfully.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                show_order()
            Else
                MessageBox.Show("You have to select a row to continue.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Runs only when both the name and the barcode text are non-empty. It renders the barcode text
    ''' with the symbology and Code 128 set given as numeric enum values, at 96 DPI. It saves the
    ''' image as a JPEG named after the barcode text in a barcodes folder under the temp path, then
    ''' shows that file in the purchase control.
    ''' </summary>
    Sub cre_barcode(ByVal barcode_name, ByVal barcode)

        If barcode_name <> "" And barcode <> "" Then
            Dim code As New IDAutomation.Windows.Forms.LinearBarCode.Barcode
            code.DataToEncode = barcode

            code.SymbologyID = CType(3, IDAutomation.Windows.Forms.LinearBarCode.Symbologies)

            code.Code128Set = CType(1, IDAutomation.Windows.Forms.LinearBarCode.Code128CharacterSets)

            code.RotationAngle = IDAutomation.Windows.Forms.LinearBarCode.RotationAngles.No_Rotation

            code.RefreshImage()

            code.Resolution = CType(1, IDAutomation.Windows.Forms.LinearBarCode.Resolutions)

            code.ResolutionCustomDPI = 96.0F
            ' The image is rendered again so the saved file uses the custom 96 DPI set just
            ' before.
            code.RefreshImage()

            If Not (System.IO.Directory.Exists((Path.GetTempPath & "barcodes"))) Then
                System.IO.Directory.CreateDirectory((Path.GetTempPath & "barcodes"))
            Else

            End If

            code.SaveImageAs(Path.GetTempPath & "barcodes\" & barcode & ".Jpeg", Imaging.ImageFormat.Jpeg)

            code.Resolution = CType(0, IDAutomation.Windows.Forms.LinearBarCode.Resolutions)
            ' Image.FromFile keeps the file open while the image lives, so this JPEG stays locked
            ' while pb_barcode shows it.
            frmMain.Uc_purchase1.pb_barcode.Image = Image.FromFile(Path.GetTempPath & "barcodes\" & barcode & ".Jpeg")


        End If
    End Sub


End Module
