Partial Module Sales_module
    ''' <summary>
    ''' Picks the lookup from the registry value and the dead_stock flag. It then fills the sales
    ''' control's price, tax, HSN, size, unit and rack fields from the first matching row.
    ''' </summary>
    Public Sub displayItemDetailFromName()
        ' Runs before any lookup, because every filter below reads txtitemname, and the stock
        ' filters also read txtitemcode.
        spli_item_name()
        Dim key As Microsoft.Win32.RegistryKey
        key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)

        Dim Class_gp As Object

        ' The key and its Data4 value are used without a Nothing check, so both must exist before
        ' this method runs.
        Class_gp = key.GetValue("Data4")

        Dim cst_name As String = Class_gp.ToString
        ' Only the exact lowercase strings "diamond" or "gold" take the stock-table path. Any
        ' other value, including other casings, falls through to the dtitem lookup at the end.
        If cst_name.Equals("diamond") Or cst_name.Equals("gold") Then


            ' The flag decides which rows are searched: True matches only rows with deadstock =
            ' 'yes', otherwise only rows with 'no'.
            If easysell_class.dead_stock = True Then


                ' Single quotes are doubled to escape them in DataTable filter syntax, so a name
                ' like O'Neil is sent as O''Neil. Name, code, dead-stock flag and selected company
                ' must all match.
                Dim adding_ro2() As DataRow = frmMain.dtstock.Select("item_name = '" & frmMain.UcSales1.txtitemname.Text.Replace("'", "''") & "' And item_code='" & frmMain.UcSales1.txtitemcode.Text.Replace("'", "''") & "' And deadstock = 'yes'and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                ' With no match, only checkStock is cleared, and the fields keep whatever the
                ' previous item put in them.
                If adding_ro2.Count = 0 Then
                    checkStock = False

                ElseIf adding_ro2.Count > 0 Then

                    notAvailInStock = False


                    ' The serial picker and its label appear only when item_serial_chk is exactly
                    ' "yes".
                    If adding_ro2(0)("item_serial_chk") = "yes" Then
                        frmMain.UcSales1.cmb_serial.Show()
                        frmMain.UcSales1.lbl_ser.Show()
                    Else
                        frmMain.UcSales1.cmb_serial.Hide()
                        frmMain.UcSales1.lbl_ser.Hide()
                    End If
                    ' Group A and any unrecognised group both use sale_price. Group B uses prcgrpb
                    ' and Group C uses prcgrpc.
                    If frmMain.UcSales1.cmbgrp.SelectedItem = "Group A" Then
                        frmMain.UcSales1.txtprc.Text = adding_ro2(0)("sale_price")
                    ElseIf frmMain.UcSales1.cmbgrp.SelectedItem = "Group B" Then
                        frmMain.UcSales1.txtprc.Text = adding_ro2(0)("prcgrpb")
                    ElseIf frmMain.UcSales1.cmbgrp.SelectedItem = "Group C" Then
                        frmMain.UcSales1.txtprc.Text = adding_ro2(0)("prcgrpc")
                    Else
                        frmMain.UcSales1.txtprc.Text = adding_ro2(0)("sale_price")
                    End If
                    frmMain.UcSales1.txtqty.Text = "1"

                    ' The tax list is rebuilt as a placeholder plus this row's rate, and that rate
                    ' is then selected.
                    frmMain.UcSales1.cmbgst.Items.Clear()
                    frmMain.UcSales1.cmbgst.Items.Add("-select-")
                    frmMain.UcSales1.cmbgst.Items.Add(adding_ro2(0)("gst"))
                    frmMain.UcSales1.cmbgst.SelectedItem = adding_ro2(0)("gst")
                    frmMain.UcSales1.txthsn.Text = adding_ro2(0)("hsn_code")

                    frmMain.UcSales1.cmbsize.Items.Clear()
                    frmMain.UcSales1.cmbsize.Items.Add("-select-")
                    ' Each matching row adds one size entry, so an item stored as three rows with
                    ' different itemsize values lists three sizes.
                    For Each ads In adding_ro2


                        If ads("cmpny_name") = My.Settings.company_selected Then
                            frmMain.UcSales1.cmbsize.Items.Add(ads("itemsize"))
                        End If
                    Next
                    ' On this dead-stock path, size and unit are left on the "-select-"
                    ' placeholder at index 0.
                    frmMain.UcSales1.cmbsize.SelectedIndex = 0

                    frmMain.UcSales1.txt_rack.Text = adding_ro2(0)("rack_no")
                    ' Copied only after txtprc has been set from the price group, so both boxes
                    ' show the same price.
                    frmMain.UcSales1.txtprice.Text = frmMain.UcSales1.txtprc.Text
                    frmMain.UcSales1.cmb_unit.Items.Clear()
                    frmMain.UcSales1.cmb_unit.Items.Add("-select-")
                    frmMain.UcSales1.cmb_unit.Items.Add(adding_ro2(0)("unit"))

                    frmMain.UcSales1.cmb_unit.SelectedIndex = 0
                    ' The item counts as out of stock only when qty_unit equals the text "0". In
                    ' that case the quantity box is set to that value instead of "1" and
                    ' checkStock is cleared.
                    If adding_ro2(0)("qty_unit") = "0" Then
                        MessageBox.Show(adding_ro2(0)("item_name") & " is not in stock.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.UcSales1.txtqty.Text = adding_ro2(0)("qty_unit")
                        checkStock = False

                    Else

                        checkStock = True

                    End If
                End If

            Else
                ' Same filter as the dead-stock lookup, but restricted to rows with deadstock =
                ' 'no'.
                Dim adding_ro() As DataRow = frmMain.dtstock.Select("item_name = '" & frmMain.UcSales1.txtitemname.Text.Replace("'", "''") & "' And item_code='" & frmMain.UcSales1.txtitemcode.Text.Replace("'", "''") & "' And deadstock = 'no'and cmpny_name='" & My.Settings.company_selected.Replace("'", "''") & "'")
                If adding_ro.Count = 0 Then
                    checkStock = False

                ElseIf adding_ro.Count > 0 Then

                    notAvailInStock = False

                    If adding_ro(0)("item_serial_chk") = "yes" Then
                        frmMain.UcSales1.cmb_serial.Show()
                        frmMain.UcSales1.lbl_ser.Show()
                    Else
                        frmMain.UcSales1.cmb_serial.Hide()
                        frmMain.UcSales1.lbl_ser.Hide()
                    End If
                    ' Unlike the dead-stock path, this path overwrites the typed item code with
                    ' the stored one.
                    frmMain.UcSales1.txtitemcode.Text = adding_ro(0)("item_code")
                    If frmMain.UcSales1.cmbgrp.SelectedItem = "Group A" Then
                        frmMain.UcSales1.txtprc.Text = adding_ro(0)("sale_price")
                    ElseIf frmMain.UcSales1.cmbgrp.SelectedItem = "Group B" Then
                        frmMain.UcSales1.txtprc.Text = adding_ro(0)("prcgrpb")
                    ElseIf frmMain.UcSales1.cmbgrp.SelectedItem = "Group C" Then
                        frmMain.UcSales1.txtprc.Text = adding_ro(0)("prcgrpc")
                    Else
                        frmMain.UcSales1.txtprc.Text = adding_ro(0)("sale_price")
                    End If

                    frmMain.UcSales1.txtqty.Text = "1"

                    frmMain.UcSales1.txthsn.Text = adding_ro(0)("hsn_code")

                    frmMain.UcSales1.cmbsize.Items.Clear()
                    frmMain.UcSales1.cmbsize.Items.Add("-select-")
                    For Each ads In adding_ro

                        frmMain.UcSales1.cmbsize.Items.Add(ads("itemsize"))

                    Next

                    frmMain.UcSales1.cmbgst.Items.Clear()
                    frmMain.UcSales1.cmbgst.Items.Add("-select-")
                    frmMain.UcSales1.cmbgst.Items.Add(adding_ro(0)("gst"))
                    frmMain.UcSales1.cmbgst.SelectedItem = adding_ro(0)("gst")
                    ' Index 1 is the first listed size, taken from the first matching row. It
                    ' always exists here because at least one row matched.
                    frmMain.UcSales1.cmbsize.SelectedIndex = 1
                    frmMain.UcSales1.cmb_unit.Items.Clear()
                    frmMain.UcSales1.txt_rack.Text = adding_ro(0)("rack_no")
                    frmMain.UcSales1.cmb_unit.Items.Add("-select-")
                    frmMain.UcSales1.cmb_unit.Items.Add(adding_ro(0)("unit"))

                    ' Index 1 is the unit of the first row, added just above after the
                    ' placeholder.
                    frmMain.UcSales1.cmb_unit.SelectedIndex = 1
                    frmMain.UcSales1.txtprice.Text = frmMain.UcSales1.txtprc.Text
                    If adding_ro(0)("qty_unit") = "0" Then
                        MessageBox.Show(adding_ro(0)("item_name") & " is not in stock.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.UcSales1.txtqty.Text = adding_ro(0)("qty_unit")
                        checkStock = False
                    Else

                        checkStock = True

                    End If


                End If
            End If
        Else
            ' For any other registry value, the item table is searched by name alone, restricted
            ' to company "N.A.". No stock quantity is checked and checkStock is not changed.
            Dim adding_row0() As DataRow = frmMain.dtitem.Select("Item_name = '" & frmMain.UcSales1.txtitemname.Text.Replace("'", "''") & "' and cmpny_name='N.A.'")
            If adding_row0.Count > 0 Then
                frmMain.UcSales1.txtitemcode.Text = adding_row0(0)("Item_code")
                ' The Price column is used whatever price group is selected.
                frmMain.UcSales1.txtprc.Text = adding_row0(0)("Price")

                frmMain.UcSales1.cmbsize.Items.Clear()
                frmMain.UcSales1.cmbsize.Items.Add("-select-")
                For Each ads In adding_row0

                    frmMain.UcSales1.cmbsize.Items.Add(ads("itemsize"))

                Next

                ' txtsize gets the first row's size, while the size list holds every matching
                ' row's size.
                frmMain.UcSales1.txtsize.Text = adding_row0(0)("itemsize")

                frmMain.UcSales1.cmb_unit.Items.Clear()
                frmMain.UcSales1.cmbgst.Items.Clear()
                frmMain.UcSales1.cmbgst.Items.Add("-select-")
                frmMain.UcSales1.cmb_unit.Items.Add("-select-")
                frmMain.UcSales1.cmb_unit.Items.Add(adding_row0(0)("unit"))

                frmMain.UcSales1.cmbgst.Items.Add(adding_row0(0)("gst"))
                frmMain.UcSales1.txtprice.Text = frmMain.UcSales1.txtprc.Text
                frmMain.UcSales1.txthsn.Text = adding_row0(0)("hsn_code")
                frmMain.UcSales1.txtprice.Text = frmMain.UcSales1.txtprc.Text
                frmMain.UcSales1.cmb_unit.SelectedItem = adding_row0(0)("unit")
                frmMain.UcSales1.cmbgst.SelectedItem = adding_row0(0)("gst")

            Else
                ' When no item row matches, fillUnit is called and no other field is filled here.
                fillUnit()
            End If
        End If
    End Sub

End Module
