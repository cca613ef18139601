Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports System.Drawing

Partial Module Purchase_module
   
    ''' <summary>
    ''' All three add routines toggle the same Uc_item_additional1 panel. Picking an ordinary entry
    ''' in any of these combo boxes hides the panel, even if another combo box opened it. Only the
    ''' exact sentinel item shows it.
    ''' </summary>
    Sub addCategory()
        If frmMain.Uc_purchase1.cmb_category.SelectedItem = "Add Category" Then
            frmMain.Uc_item_additional1.Show()
        Else
            frmMain.Uc_item_additional1.Hide()
        End If
    End Sub

    Sub addGST()
        If frmMain.Uc_purchase1.cmbgst.SelectedItem = "Add GST" Then
            frmMain.Uc_item_additional1.Show()
        Else
            frmMain.Uc_item_additional1.Hide()
        End If
    End Sub

    Sub addUnit()
        If frmMain.Uc_purchase1.cmbunit.SelectedItem = "Add Unit" Then
            frmMain.Uc_item_additional1.Show()
        Else
            frmMain.Uc_item_additional1.Hide()
        End If
    End Sub

   
    ''' <summary>
    ''' The fill routines run before the SelectedIndex assignments below, because setting index 0 on
    ''' an empty combo box throws. cmbpay is set to index 1, so its list must hold at least two
    ''' entries.
    ''' </summary>
    Sub purchaseLoad()
        fillUnit()
        fillCategory()
        fillgst()

        frmMain.Uc_Rpt_Select1.Hide()
        frmMain.Uc_purchase_order1.Hide()
        frmMain.Uc_purchase1.cmb_billno.Hide()
        frmMain.Uc_purchase1.cmbdel.Hide()
        frmMain.Uc_purchase1.btnmod.Hide()
        frmMain.Uc_purchase1.btndelete.Hide()
        frmMain.Uc_purchase1.Hide()
        frmMain.Uc_item_additional1.Hide()
        frmMain.Uc_item_additional1.Hide()
        frmMain.Uc_purchase1.Uc_RTGS1.Hide()
        frmMain.Uc_settings1.Hide()
        frmMain.Uc_show_orders1.Hide()
        frmMain.Uc_item_adding1.Hide()
        frmMain.Uc_customer_adding1.Hide()


        frmMain.Uc_purchase1.cmb_billfrm.SelectedIndex = 0
        frmMain.Uc_purchase1.rdb_no.Checked = True
        frmMain.Uc_purchase1.cmbstate.SelectedIndex = 0
        frmMain.Uc_purchase1.cmb_category.SelectedIndex = 0
        frmMain.Uc_purchase1.cmbgst.SelectedIndex = 0
        frmMain.Uc_purchase1.cmbunit.SelectedIndex = 0
        frmMain.Uc_purchase1.cmbpay.SelectedIndex = 1

        frmMain.Uc_Report_History1.Hide()
        frmMain.menu_dash.ForeColor = Color.Black
        ' cmbordid is rebuilt with only the '-select-' placeholder, so index 0 is always valid
        ' here.
        frmMain.Uc_purchase1.cmbordid.Items.Clear()
        frmMain.Uc_purchase1.cmbordid.Items.Add("-select-")
        frmMain.Uc_purchase1.cmbordid.SelectedIndex = 0

    End Sub


    ''' <summary>
    ''' Builds each suggestion as the name, two spaces, then the address in parentheses. For
    ''' example, sup_name 'Depot' with addr 'East Yard' gives 'Depot  (East Yard)', and splitSupName
    ''' later depends on this exact shape. Only rows whose cmpny_name equals the selected company
    ''' are included.
    ''' </summary>
    Sub FillSearchResult_SupName()
        Dim SearchData As New AutoCompleteStringCollection()
        Try
            For Each row1 As DataRow In frmMain.dtsup.Rows

                If row1("cmpny_name") = My.Settings.company_selected Then

                    SearchData.Add(row1("sup_name") & "  " & "(" & row1("addr") & ")")

                End If
            Next

            ' These are assigned only after the loop finishes. If any row throws, such as on a
            ' missing column, the Catch below swallows it and the textbox keeps its previous
            ' suggestion list.
            frmMain.Uc_purchase1.txtsupname.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_purchase1.txtsupname.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_purchase1.txtsupname.AutoCompleteCustomSource = SearchData
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Same pattern as FillSearchResult_SupName, but it lists 'item_name  (item_code)' from dtstock
    ''' for the purchase item box.
    ''' </summary>
    Sub FillSearchResult_Item()
        Dim SearchData As New AutoCompleteStringCollection()
        Try
            For Each row1 As DataRow In frmMain.dtstock.Rows

                If row1("cmpny_name") = My.Settings.company_selected Then


                    SearchData.Add(row1("item_name") & "  " & "(" & row1("item_code") & ")")
                End If
            Next
            

            frmMain.Uc_purchase1.txtitemname.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_purchase1.txtitemname.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_purchase1.txtitemname.AutoCompleteCustomSource = SearchData          
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Reverses the suggestion format: 'Bolt  (B12)' splits on '(' into 'Bolt  ' and 'B12)'. The
    ''' first part is trimmed to 'Bolt', and the second loses its ')' to give code 'B12'. Text
    ''' without '(' is left untouched. If the name itself holds another '(', only the text between
    ''' the first and second '(' becomes the code.
    ''' </summary>
    Sub splitItemName()

        Dim imn() As String
        Dim j As String
        Try
            If frmMain.Uc_purchase1.txtitemname.Text.Contains("(") Then

                j = frmMain.Uc_purchase1.txtitemname.Text
                imn = j.Split("(")
                frmMain.Uc_purchase1.txtitemname.Text = Trim(imn(0))
                frmMain.Uc_purchase1.txtitemcode.Text = imn(1).TrimStart("(")
                frmMain.Uc_purchase1.txtitemcode.Text = frmMain.Uc_purchase1.txtitemcode.Text.TrimEnd(")")
            End If

        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Same list as FillSearchResult_Item, aimed at the item box on Uc_purchase_order1.
    ''' </summary>
    Sub FillSearchResult_ItemInOrder()
        Dim SearchData As New AutoCompleteStringCollection()
        Try
            For Each row1 As DataRow In frmMain.dtstock.Rows

                If row1("cmpny_name") = My.Settings.company_selected Then


                    SearchData.Add(row1("item_name") & "  " & "(" & row1("item_code") & ")")
                End If
            Next

            frmMain.Uc_purchase_order1.txtbItemname.AutoCompleteMode = AutoCompleteMode.Suggest
            frmMain.Uc_purchase_order1.txtbItemname.AutoCompleteSource = AutoCompleteSource.CustomSource
            frmMain.Uc_purchase_order1.txtbItemname.AutoCompleteCustomSource = SearchData

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Same split as splitItemName for the purchase-order control, but without a Try block, so an
    ''' error here reaches the caller.
    ''' </summary>
    Sub splitItemInOrder()
        Dim imn() As String
        Dim j As String


        If frmMain.Uc_purchase_order1.txtbItemname.Text.Contains("(") Then

            j = frmMain.Uc_purchase_order1.txtbItemname.Text
            imn = j.Split("(")

            frmMain.Uc_purchase_order1.txtbItemname.Text = Trim(imn(0))
            frmMain.Uc_purchase_order1.txtbItemcode.Text = imn(1).TrimStart("(")
            frmMain.Uc_purchase_order1.txtbItemcode.Text = frmMain.Uc_purchase_order1.txtbItemcode.Text.TrimEnd(")")
        End If
    End Sub
    ''' <summary>
    ''' Splits 'Depot  (East Yard)' on '(' into the name 'Depot' and 'East Yard)', then cuts that at
    ''' ')' so only 'East Yard' lands in the address box. Anything after the closing bracket is
    ''' dropped.
    ''' </summary>
    Sub splitSupName()
        Dim imn() As String
        Dim j As String

        If frmMain.Uc_purchase1.txtsupname.Text.Contains("(") Then

            j = frmMain.Uc_purchase1.txtsupname.Text
            imn = j.Split("(")
            frmMain.Uc_purchase1.txtsupname.Text = Trim(imn(0))
            Dim daa() As String
            daa = imn(1).Split(")")
            frmMain.Uc_purchase1.txtsupadr.Text = daa(0)


        End If
    End Sub
    ''' <summary>
    ''' Only shows warnings and moves focus; it returns nothing, so a caller cannot learn from it
    ''' whether the details passed. The If/ElseIf reports just the first empty field, name before
    ''' code.
    ''' </summary>
    Sub sup_detail()

        If frmMain.Uc_purchase1.txtsupname.Text = "" Then
            MessageBox.Show("Enter Supplier Name.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            frmMain.Uc_purchase1.txtsupname.Focus()

        ElseIf frmMain.Uc_purchase1.txtsupcode.Text = "" Then
            MessageBox.Show("Enter Supplier Code.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            frmMain.Uc_purchase1.txtsupcode.Focus()


        End If


        ' Brackets are rejected in the name because supplier suggestions wrap the address in '('
        ' and ')', and splitSupName cuts at the first '('. This check runs only once both fields
        ' are filled, so an empty field never produces a second message.
        If frmMain.Uc_purchase1.txtsupname.Text <> "" And frmMain.Uc_purchase1.txtsupcode.Text <> "" Then

            If frmMain.Uc_purchase1.txtsupname.Text.Contains("(") Or frmMain.Uc_purchase1.txtsupname.Text.Contains(")") Then
                MessageBox.Show("Do not use '(' and ')' symbols.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                frmMain.Uc_purchase1.txtsupname.Focus()
            End If

        End If


    End Sub

    ''' <summary>
    ''' Scans the selected company's stock rows for the typed item code. A match counts as a clash
    ''' only when that row's item_name differs from the typed name, so re-entering an existing item
    ''' with its own code passes. On a clash the code box is cleared and focused.
    ''' </summary>
    Sub checkCodeExist()
        Try

            ' The untyped DataRowCollection is cast to Object so LINQ can query it, and the typed
            ' range variable turns each element back into a DataRow.
            Dim result As IEnumerable(Of DataRow) = From txt As DataRow In frmMain.dtstock.Rows.Cast(Of Object)() Where txt("cmpny_name") = My.Settings.company_selected Select txt

            For Each row As DataRow In result

                If row.Field(Of String)("item_code") = frmMain.Uc_purchase1.txtitemcode.Text And row("item_name") <> frmMain.Uc_purchase1.txtitemname.Text Then

                    MessageBox.Show("Item Code already exist", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    frmMain.Uc_purchase1.txtitemcode.Text = ""
                    frmMain.Uc_purchase1.txtitemcode.Focus()

                End If
            Next

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets the purchase form for a new bill, but only when registry value Data4 under the opened
    ''' LocalMachine key reads 'diamond' or 'gold'. Any other value leaves the form as it is.
    ''' </summary>
    Sub ClearData()
        ' The second argument True opens the key with write access.
        Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim dummy As Object = key.GetValue("Data4")
        Dim storedtxt1 As String = dummy.ToString()

        If storedtxt1.Equals("diamond") Or storedtxt1.Equals("gold") Then

            frmMain.Uc_purchase1.dgvbill.Rows.Clear()
            frmMain.Uc_purchase1.btnsave.Enabled = True


            Try

                Dim txt1 As String = "SL"
                ' The next bill number is derived from the selected company's rows in dtpurinfo.
                Dim billresult As IEnumerable(Of DataRow) = From txt As DataRow In frmMain.dtpurinfo.Rows.Cast(Of Object)() Where txt("cmpny_name") = My.Settings.company_selected Select txt

                ' With no purchase rows yet for this company, the first bill becomes 'SL1'.
                If billresult.Count = 0 Then
                    frmMain.Uc_purchase1.txtbillno.Text = txt1 & "1"
                Else
                    ' Every pass overwrites the text, so only the last matching row in table order
                    ' counts. Because + binds tighter than &, an auto_id of 7 gives 'SL' & 9,
                    ' which is 'SL9'.
                    For Each row As DataRow In billresult
                        frmMain.Uc_purchase1.txtbillno.Text = txt1 & Val(row("auto_id")) + 2

                    Next
                End If

            Catch ex As Exception

            End Try

            ' The lookup lists are refilled before the combo boxes further down are reset to index
            ' 0.
            fillgst()

            fillOrderID()
            chk_item_info()
            fillUnit()
            ErrorProvClear()
            fillCategory()
            barcode_id = 1
            Barcode_generate()
            frmMain.Uc_purchase1.lbl_mandatory.Hide()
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

            frmMain.Uc_purchase1.cmb_category.SelectedIndex = 0
            frmMain.Uc_purchase1.txtgstin.Text = ""
            frmMain.Uc_purchase1.txtbillno.Show()
            frmMain.Uc_purchase1.txtstatcode.Text = ""
            frmMain.Uc_purchase1.txtbillno.Enabled = True
            frmMain.Uc_purchase1.txtsupcode.Text = ""
            frmMain.Uc_purchase1.txtsupname.Text = ""
            frmMain.Uc_purchase1.txtbHSN.Text = ""
            frmMain.Uc_purchase1.txtother.Text = "0"
            frmMain.Uc_purchase1.txtgrndtot.Text = 0.0
            frmMain.Uc_purchase1.txtsupadr.Text = ""
            frmMain.Uc_purchase1.txtcgst.Text = 0.0
            frmMain.Uc_purchase1.txtsgst.Text = 0.0
            frmMain.Uc_purchase1.txtigst.Text = 0.0
            frmMain.Uc_purchase1.txttaxtot.Text = 0.0
            frmMain.Uc_purchase1.txtdisctot.Text = ""
            frmMain.Uc_purchase1.txttot.Text = "0.00"
            frmMain.Uc_purchase1.cmbstate.SelectedIndex = 0
            frmMain.Uc_purchase1.rdb_no.Checked = True
            frmMain.Uc_purchase1.rdb_serial_n.Checked = True
            frmMain.Uc_purchase1.cmb_category.SelectedIndex = 0
            frmMain.Uc_purchase1.txtother.Text = "0"
            frmMain.Uc_purchase1.cmb_billfrm.SelectedIndex = 0
            frmMain.Uc_purchase1.cmb_billfrm.Enabled = True
            frmMain.Uc_purchase1.cmb_billno.Hide()
            frmMain.Uc_purchase1.cmbdel.Hide()
            frmMain.Uc_purchase1.dgvbill.Rows.Clear()

            frmMain.Uc_purchase1.txtgstin.Text = ""

            frmMain.Uc_purchase1.txtitemname.Text = ""
            frmMain.Uc_purchase1.txtqty.Text = "1"
            frmMain.Uc_purchase1.txtprc.Text = "0"
            frmMain.Uc_purchase1.txtdisc.Text = "0"
            frmMain.Uc_purchase1.cmbpay.SelectedIndex = 1

            frmMain.Uc_purchase1.cmbgst.SelectedIndex = 0
            frmMain.Uc_purchase1.txtpaid.Text = "0"
            frmMain.Uc_purchase1.txtcredit.Text = "0"
            frmMain.Uc_purchase1.cmbordid.SelectedIndex = 0
            frmMain.Uc_purchase1.btnmod.Hide()
            frmMain.Uc_purchase1.btnmodify.Show()
            frmMain.Uc_purchase1.btndelete.Hide()
            frmMain.Uc_purchase1.btndel.Show()
            frmMain.Uc_purchase1.txtsize.Text = ""
            frmMain.Uc_purchase1.rdb_size_n.Checked = True
            sn = 0
            ' Rebuilds the item suggestions from dtstock as it stands after the reset.
            FillSearchResult_Item()
            defaultSupCode()


        Else

        End If
    End Sub

End Module
