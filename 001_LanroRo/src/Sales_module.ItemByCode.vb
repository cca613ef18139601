Imports System.Data.SqlClient
Imports System.Data
Imports System.IO.Ports
Imports IDAutomation.Windows.Forms.LinearBarCode
Imports Microsoft.Win32

Partial Module Sales_module
    ''' <summary>
    ''' Fills the sales form from the code in txtitemcode; the source table and the filters depend
    ''' on the registry value Data4 and on easysell_class.dead_stock.
    ''' </summary>
    Public Sub displayItemDetailFromCode()
        Dim hkLocalMachine As RegistryKey = Registry.LocalMachine
        Dim SK2 = hkLocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True) ' open key in read write mode 
        Dim ver As Object = SK2.GetValue("Data4")
        Dim Version As String = ver.ToString ' this value will be taken from user

        ' Only the diamond and gold values search dtstock with stock and company filters; any
        ' other value falls through to the plain dtitem lookup in the Else branch.
        If Version.Equals("diamond") Or Version.Equals("gold") Then
            Dim drItem As DataRow()
            ' The dead_stock flag picks rows marked deadstock 'yes' here and 'no' in the Else
            ' branch; both filters also drop zero-quantity rows and keep only the selected
            ' company.
            If easysell_class.dead_stock = True Then
                ' Single quotes are doubled so the value stays one string literal in the Select
                ' filter, e.g. code A'1 becomes A''1.
                drItem = frmMain.dtstock.Select("item_code= '" + Replace(frmMain.UcSales1.txtitemcode.Text, "'", "''") + "' and " + "qty_unit<>'0' And deadstock = 'yes' and cmpny_name='" + Replace(My.Settings.company_selected, "'", "''") + "'")
                ' With no match the form is left as it was and the method returns before the add
                ' button gets focus.
                If drItem.Count = 0 Then
                    checkStock = False
                    Exit Sub
                ElseIf drItem.Count > 0 Then
                    ' The serial combo and its label follow the first matching row only; when that
                    ' row has any item_serial_chk value but "yes", they are hidden.
                    If "yes" = drItem(0)("item_serial_chk") Then
                        frmMain.UcSales1.cmb_serial.Show()
                        frmMain.UcSales1.lbl_ser.Show()
                    Else
                        frmMain.UcSales1.cmb_serial.Hide()
                        frmMain.UcSales1.lbl_ser.Hide()
                    End If
                    notAvailInStock = False
                    frmMain.UcSales1.txtitemname.Text = drItem(0)("item_name")
                    ' Group B takes prcgrpb and Group C takes prcgrpc; Group A, or no recognised
                    ' group, falls back to sale_price.
                    If frmMain.UcSales1.cmbgrp.SelectedItem = "Group A" Then
                        frmMain.UcSales1.txtprc.Text = drItem(0)("sale_price")
                    ElseIf frmMain.UcSales1.cmbgrp.SelectedItem = "Group B" Then
                        frmMain.UcSales1.txtprc.Text = drItem(0)("prcgrpb")
                    ElseIf frmMain.UcSales1.cmbgrp.SelectedItem = "Group C" Then
                        frmMain.UcSales1.txtprc.Text = drItem(0)("prcgrpc")
                    Else
                        frmMain.UcSales1.txtprc.Text = drItem(0)("sale_price")
                    End If

                    ' Quantity starts at one, which is why txtprice is later set equal to the unit
                    ' price.
                    frmMain.UcSales1.txtqty.Text = "1"
                    ' The gst list gets a placeholder and the item's rate, which is then selected
                    ' so the rate applies without user input.
                    frmMain.UcSales1.cmbgst.Items.Clear()
                    frmMain.UcSales1.cmbgst.Items.Add("-select-")
                    frmMain.UcSales1.cmbgst.Items.Add(drItem(0)("gst"))

                    frmMain.UcSales1.cmbgst.SelectedItem = drItem(0)("gst")
                    frmMain.UcSales1.txthsn.Text = drItem(0)("hsn_code")
                    ' Sizes are rebuilt as a placeholder plus one entry per matching row, so
                    ' several stock rows sharing a code give several size choices.
                    frmMain.UcSales1.cmbsize.Items.Clear()
                    frmMain.UcSales1.cmbsize.Items.Add("-select-")


                    For Each dr As DataRow In drItem


                        ' Only rows whose company equals the selected company add a size.
                        If dr("cmpny_name") = My.Settings.company_selected Then
                            frmMain.UcSales1.cmbsize.Items.Add(dr("itemsize"))

                        End If

                    Next
                    frmMain.UcSales1.txtprice.Text = frmMain.UcSales1.txtprc.Text
                    frmMain.UcSales1.cmb_unit.Items.Clear()
                    frmMain.UcSales1.cmb_unit.Items.Add("-select-")
                    frmMain.UcSales1.cmb_unit.Items.Add(drItem(0)("unit"))

                    'next update unit and size from selectd item
                    frmMain.UcSales1.cmbsize.SelectedItem = drItem(0)("itemsize")
                    frmMain.UcSales1.cmb_unit.SelectedItem = drItem(0)("unit")
                    ' The quantity column is compared as the text "0"; a match warns the user,
                    ' copies that zero into txtqty and clears checkStock.
                    If "0" = drItem(0)("qty_unit") Then
                        MessageBox.Show(drItem(0)("item_name") & " is not in stock.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.UcSales1.txtqty.Text = drItem(0)("qty_unit")
                        checkStock = False
                    Else
                        checkStock = True
                    End If
                End If

            Else
                ' Same lookup as the dead-stock branch, restricted to rows whose deadstock is
                ' 'no'.
                drItem = frmMain.dtstock.Select("item_code = '" + Replace(frmMain.UcSales1.txtitemcode.Text, "'", "''") + "' and " + "qty_unit<>'0' AND deadstock = 'no'and cmpny_name='" + Replace(My.Settings.company_selected, "'", "''") + "'")
                If drItem.Count = 0 Then
                    checkStock = False
                    Exit Sub
                ElseIf drItem.Count > 0 Then
                    If "yes" = drItem(0)("item_serial_chk") Then
                        frmMain.UcSales1.cmb_serial.Show()
                        frmMain.UcSales1.lbl_ser.Show()
                    Else
                        frmMain.UcSales1.cmb_serial.Hide()
                        frmMain.UcSales1.lbl_ser.Hide()
                    End If
                    frmMain.UcSales1.txtitemname.Text = drItem(0)("item_name")
                    If frmMain.UcSales1.cmbgrp.SelectedItem = "Group A" Then
                        frmMain.UcSales1.txtprc.Text = drItem(0)("sale_price")
                    ElseIf frmMain.UcSales1.cmbgrp.SelectedItem = "Group B" Then
                        frmMain.UcSales1.txtprc.Text = drItem(0)("prcgrpb")
                    ElseIf frmMain.UcSales1.cmbgrp.SelectedItem = "Group C" Then
                        frmMain.UcSales1.txtprc.Text = drItem(0)("prcgrpc")
                    Else
                        frmMain.UcSales1.txtprc.Text = drItem(0)("sale_price")
                    End If
                    notAvailInStock = False

                    frmMain.UcSales1.txtqty.Text = "1"
                    ' The gst list is cleared before the placeholder and rate are added, so
                    ' repeated lookups do not pile up entries here.
                    frmMain.UcSales1.cmbgst.Items.Clear()
                    frmMain.UcSales1.cmbgst.Items.Add("-select-")
                    frmMain.UcSales1.cmbgst.Items.Add(drItem(0)("gst"))

                    frmMain.UcSales1.cmbgst.SelectedItem = drItem(0)("gst")
                    frmMain.UcSales1.txthsn.Text = drItem(0)("hsn_code")
                    frmMain.UcSales1.cmbsize.Items.Clear()
                    frmMain.UcSales1.cmbsize.Items.Add("-select-")
                    ' Every matching row adds its size, in the order Select returned them.
                    For Each asd As DataRow In drItem
                        frmMain.UcSales1.cmbsize.Items.Add(asd("itemsize"))
                    Next

                    frmMain.UcSales1.cmb_unit.Items.Clear()
                    frmMain.UcSales1.cmb_unit.Items.Add("-select-")
                    frmMain.UcSales1.cmb_unit.Items.Add(drItem(0)("unit"))
                    'next update unit and size from selectd item
                    frmMain.UcSales1.cmbsize.SelectedItem = drItem(0)("itemsize")
                    frmMain.UcSales1.cmb_unit.SelectedItem = drItem(0)("unit")
                    ' Copied after the price-group choice so the line total starts at one unit's
                    ' price.
                    frmMain.UcSales1.txtprice.Text = frmMain.UcSales1.txtprc.Text
                    If "0" = drItem(0)("qty_unit") Then
                        MessageBox.Show(drItem(0)("item_name") & " is not in stock.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        frmMain.UcSales1.txtqty.Text = drItem(0)("qty_unit")
                        checkStock = False
                    Else
                        checkStock = True
                    End If
                Else

                End If

            End If
            ' Focus moves to the add button only on a successful lookup, since the empty cases
            ' exit earlier.
            frmMain.UcSales1.btnadd.Focus()
        Else
            ' This lookup matches on code alone, with no company, dead-stock or quantity filter.
            Dim adrow() As DataRow = frmMain.dtitem.Select("Item_code = '" + Replace(frmMain.UcSales1.txtitemcode.Text, "'", "''") + "'")
            If adrow.Count > 0 Then
                frmMain.UcSales1.txtitemcode.Text = CStr(adrow(0)("Item_code"))
                frmMain.UcSales1.txtprc.Text = CStr(adrow(0)("Price"))
                frmMain.UcSales1.cmbsize.Items.Clear()
                For Each adnew As DataRow In adrow
                    frmMain.UcSales1.cmbsize.Items.Add(adnew("itemsize"))
                Next
                ' The first row's size goes into txtsize, while every row's size fills cmbsize.
                frmMain.UcSales1.txtsize.Text = CStr(adrow(0)("itemsize"))
                frmMain.UcSales1.txtprice.Text = frmMain.UcSales1.txtprc.Text
                frmMain.UcSales1.txthsn.Text = CStr(adrow(0)("hsn_code"))
                frmMain.UcSales1.txtprice.Text = frmMain.UcSales1.txtprc.Text
                frmMain.UcSales1.cmb_unit.SelectedItem = adrow(0)("unit")
                frmMain.UcSales1.cmbgst.SelectedItem = adrow(0)("gst")
                frmMain.UcSales1.btnadd.Focus()
            Else
                ' With no item for the code, the method hands over to fillUnit.
                fillUnit()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Splits the typed quantity into whole units and sub-units, checks the whole units against
    ''' stock for the top tiers, and then recomputes the line price from the unit's sub-unit value.
    ''' </summary>
    Public Sub qtyChange()
        Dim qty As Double = 0
        Dim subunit As Double = 0
        Dim subunitnew As Double = 1
        Dim ans As String()
        ' Element 0 is used as whole units and element 1 as sub-units; both are converted
        ' implicitly to Double.
        ans = splitQty(frmMain.UcSales1.txtqty.Text)
        qty = ans(0)
        subunit = ans(1)

        Dim hkLocalMachine As RegistryKey = Registry.LocalMachine
        Dim SK2 = hkLocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True) ' open key in read write mode 
        Dim ver As Object = SK2.GetValue("Data4")
        Dim Version As String = ver.ToString ' this value will be taken from user

        If Version.Equals("diamond") Or Version.Equals("gold") Then
            ' An empty quantity skips the stock check, but the price recalculation below still
            ' runs.
            If (frmMain.UcSales1.txtqty.Text <> "") Then


                Dim qtynew As Double = 0
                Dim drItem As DataRow()
                If easysell_class.dead_stock = True Then
                    ' The stock row is matched by both name and code, within the chosen deadstock
                    ' set and company.
                    drItem = frmMain.dtstock.Select("item_name = '" + Replace(frmMain.UcSales1.txtitemname.Text, "'", "''") + "'AND item_code='" + Replace(frmMain.UcSales1.txtitemcode.Text, "'", "''") + "' AND deadstock = 'yes'and cmpny_name='" + Replace(My.Settings.company_selected, "'", "''") + "'")
                    If drItem.Count > 0 Then
                        ' Only the whole-unit part is compared with stock; e.g. stock 5 and
                        ' quantity 7 shows "Only 5 in stock.", resets txtqty to 5 and sets
                        ' not_stock.
                        If Val(qty) > Val(drItem(0)("qty_unit")) Then
                            frmMain.UcSales1.txtqty.Focus()
                            MessageBox.Show("Only " + CStr(Val(drItem(0)("qty_unit"))) + " in stock.", "Beltaren EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            frmMain.UcSales1.txtqty.Text = CStr(Val(drItem(0)("qty_unit")))
                            qty = Val(drItem(0)("qty_unit"))
                            subunit = 0
                            easysell_class.not_stock = True
                        Else
                            easysell_class.not_stock = False
                            qtynew = frmMain.UcSales1.txtqty.Text
                        End If

                    End If
                Else
                    drItem = frmMain.dtstock.Select("item_name = '" + Replace(frmMain.UcSales1.txtitemname.Text, "'", "''") + "'AND item_code='" + Replace(frmMain.UcSales1.txtitemcode.Text, "'", "''") + "' AND deadstock = 'no'and cmpny_name='" + Replace(My.Settings.company_selected, "'", "''") + "'")

                    If drItem.Count > 0 Then

                        If Val(qty) > Val(drItem(0)("qty_unit")) Then
                            frmMain.UcSales1.txtqty.Focus()

                            MessageBox.Show("Only " + CStr(Val(drItem(0)("qty_unit"))) + " in stock.", "Beltaren EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            frmMain.UcSales1.txtqty.Text = CStr(Val(drItem(0)("qty_unit")))
                            qty = Val(drItem(0)("qty_unit"))
                            subunit = 0

                            easysell_class.not_stock = True

                        Else
                            easysell_class.not_stock = False
                            qtynew = frmMain.UcSales1.txtqty.Text

                        End If
                    End If
                End If
            End If
        End If
        ' txtprc is read as the price of one whole unit and written back unchanged in every branch
        ' below.
        prcperunit = frmMain.UcSales1.txtprc.Text

        ' Finds the unit definitions for the selected unit and company, which give the sub-unit
        ' count.
        Dim qryUnit = (From txt As DataRow In frmMain.dtunit.Rows
                        Where txt("unit") = frmMain.UcSales1.cmb_unit.SelectedItem _
                       And txt("cmpny_name") = My.Settings.company_selected
                       Select txt)

        ' If several rows match, the last one decides subunitnew; if none match, it keeps its
        ' starting value of 1.
        For Each arow As DataRow In qryUnit

            ' An empty subunit means the unit has no sub-units, and it is treated as one per unit.
            If arow("subunit") = "" Then
                subunitnew = "1"
            Else
                subunitnew = Val(arow("subunit_value"))
            End If
        Next
        ' With price 120 and subunit_value 12: quantity 2 with 0 sub-units gives 240, 0 units with
        ' 3 sub-units gives 120/12*3 = 30, and 2 units with 3 sub-units gives 240 + 30 = 270.
        If subunit = "0" Or subunitnew = "1" Then
            frmMain.UcSales1.txtprc.Text = prcperunit
            frmMain.UcSales1.txtprice.Text = prcperunit * Val(qty)
        ElseIf qty = "0" Then
            frmMain.UcSales1.txtprc.Text = prcperunit
            frmMain.UcSales1.txtprice.Text = (prcperunit / subunitnew * Val(subunit))
        Else
            frmMain.UcSales1.txtprc.Text = prcperunit
            frmMain.UcSales1.txtprice.Text = prcperunit * Val(qty) + (prcperunit / subunitnew * subunit)
        End If

    End Sub
    ''' <summary>
    ''' When the typed item name is missing from stock for the selected company, this asks whether
    ''' to add it and calls the matching add routine.
    ''' </summary>
    Public Sub checkingForNewItem()
        'if items is not present in then stop
        'display that item is not present 
        'give a option for adding item
        Dim hkLocalMachine As RegistryKey = Registry.LocalMachine
        Dim SK2 = hkLocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True) ' open key in read write mode 
        Dim ver As Object = SK2.GetValue("Data4")
        Dim Version As String = ver.ToString ' this value will be taken from user

        If Version.Equals("diamond") Or Version.Equals("gold") Then
            ' Any exception from the lookup, the prompt or the add routines is caught and
            ' discarded, so the caller carries on.
            Try
                ' An empty name skips the check entirely, leaving notAvailInStock as it was.
                If (frmMain.UcSales1.txtitemname.Text <> "") Then

                    ' The match uses name and company only, across both deadstock values, so an
                    ' item held only in the other set counts as present.
                    Dim qryitem = (From txt As DataRow In frmMain.dtstock.Rows
                                                       Where txt("item_name") = frmMain.UcSales1.txtitemname.Text And
                                                       txt("cmpny_name") = My.Settings.company_selected
                                                       Select txt)
                    If qryitem.Count > 0 Then
                        notAvailInStock = False
                    Else
                        notAvailInStock = True
                        ' The dead_stock flag decides the prompt and the routine: mdeadstkadd for
                        ' dead stock and mstockadd otherwise; both run only after a Yes answer.
                        If easysell_class.dead_stock = True Then
                            If MessageBox.Show("Do you want to add item in deadstock?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                                mdeadstkadd()
                            End If
                        ElseIf easysell_class.dead_stock = False Then
                            If MessageBox.Show("Do you want to add item in stock?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                                mstockadd()
                            End If
                        End If
                    End If
                End If

            Catch ex As Exception

            End Try

        Else

        End If

    End Sub

End Module
