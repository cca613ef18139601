' Tests that drive the purchase screens of the main window the way a user would, by filling boxes,
' clicking buttons and menus, and raising the controls' protected Leave and cell handlers by
' reflection. PurOpen must come first in each test: it opens the main window and adds the unit,
' category and supplier rows the screens offer. The screens' own handlers run only when an event
' is raised, so each box is filled before its Leave is raised. What the screens show is gathered
' into locals inside Ui.Run and asserted afterwards, and saved results are read from the main
' window's data tables.
Imports System.Reflection
Imports LanroRo.My

''' <summary>Jobs 14-16: purchase bill, purchase orders, purchase history and returns.</summary>
Public Class PurchaseTests

    ''' <summary>
    ''' Finds a non-public instance method by name whose single parameter takes the argument's
    ''' runtime type, then invokes it on the control. OnLeave is called with EventArgs, and the cell
    ''' handlers are called with DataGridViewCellEventArgs. If no method matches, GetMethod returns
    ''' Nothing and the Invoke call throws.
    ''' </summary>
    Private Shared Sub PurRaise(control As Control, method As String, Optional args As EventArgs = Nothing)
        ' With no arguments given, EventArgs.Empty is passed, so the lookup asks for an overload
        ' that takes plain EventArgs.
        Dim a = If(args, EventArgs.Empty)
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {a.GetType()}, Nothing).Invoke(control, {a})
    End Sub

    ''' <summary>
    ''' Makes a row current and the only selected row, then raises a cell handler for column 1 of
    ''' that row. Handlers that read CurrentCell, SelectedRows or the event's row all see the same
    ''' row.
    ''' </summary>
    Private Shared Sub PurPick(grid As DataGridView, row As Integer, method As String)
        grid.CurrentCell = grid.Rows(row).Cells(1)
        ' Setting CurrentCell can select cells by itself, so the selection is cleared before the
        ' one row is selected.
        grid.ClearSelection()
        grid.Rows(row).Selected = True
        PurRaise(grid, method, New DataGridViewCellEventArgs(1, row))
    End Sub

    ''' <summary>
    ''' The masters other jobs make: unit BOX (or BOX of 10 PCS), GST 5 % for Grocery, the shop's
    ''' GSTIN in Kerala, and the suppliers Fresh Farms (Kerala) and Hill Spices (Karnataka).
    ''' </summary>
    Private Shared Function PurOpen(Optional subunits As Boolean = False) As LanroRo.frmMain
        ' OpenMain gives a fresh data folder, the gold edition, the ADMIN owner logged in and the
        ' company chosen.
        Dim main = Program.OpenMain()
        ' The shop's GSTIN starts with 32, the state code given to the first supplier. The tests
        ' expect CGST plus SGST for that supplier and IGST for the supplier with code 29.
        MySettings.Default.gst_no = "32AAAAA0000A1Z5"
        ' With subunits, a BOX holds 10 PCS, so 12 BOX become 120 PCS in stock. Without subunits,
        ' the unit has no subunit and a count of 0. The leading Nothing leaves the first column
        ' empty.
        main.dtunit.Rows.Add(Nothing, "BOX", If(subunits, "PCS", ""), If(subunits, "10", "0"), "Sai Traders")
        main.dtitemdetail.Rows.Add(Nothing, "Grocery", "5", "Sai Traders")
        ' The values follow the supplier table's column order: code, name, address, GSTIN, state
        ' and state code, then the company OpenMain selects.
        main.dtsup.Rows.Add(Nothing, "SUP1", "Fresh Farms", "Market Road", "", "", "32ABCDE1234F1Z5", "Kerala", "32", "", "", "", "Sai Traders", "")
        main.dtsup.Rows.Add(Nothing, "SUP2", "Hill Spices", "Ring Road", "", "", "29ABCDE1234F1Z5", "Karnataka", "29", "", "", "", "Sai Traders", "")
        Return main
    End Function

    ''' <summary>Types one bill line as a user does, leaving each box, and presses ADD.</summary>
    Private Shared Sub PurLine(p As LanroRo.uc_purchase, name$, qty$, price$, sell$, Optional before As Action = Nothing)
        ' An empty name skips the item, quantity and unit, so values the caller already placed in
        ' those boxes, or loaded from an order or a grid line, are kept.
        If name <> "" Then
            p.txtitemname.Text = name
            ' Leaving the name box lets the screen react to the item before the quantity is typed.
            ' One test raises the code box's Leave next and sees a code and a barcode picture.
            PurRaise(p.txtitemname, "OnLeave")
            p.txtqty.Text = qty
            p.cmbunit.SelectedItem = "BOX"
        End If
        ' The purchase price and the selling price each get their own Leave, in the order a user
        ' tabs through them.
        p.txtprc.Text = price
        PurRaise(p.txtprc, "OnLeave")
        p.txtselprc.Text = sell
        PurRaise(p.txtselprc, "OnLeave")
        p.cmbgst.SelectedItem = "5"
        p.cmb_category.SelectedItem = "Grocery"
        ' The hook runs after every box is set and just before ADD, so it can add a discount or
        ' set group prices that belong to this line.
        If before IsNot Nothing Then before()
        p.btnadd.PerformClick()
    End Sub

    ''' <summary>Pays part of the bill, leaving the rest on credit.</summary>
    Private Shared Sub PurCredit(p As LanroRo.uc_purchase, paid$)
        ' The Credit mode is chosen before the paid box is left. With a total of 3024 and 2000
        ' paid, the credit box then shows 1024.
        p.cmbpay.SelectedItem = "Credit"
        p.txtpaid.Text = paid
        PurRaise(p.txtpaid, "OnLeave")
    End Sub

    ''' <summary>Saves a cash bill SL1 of Rice 5kg from Fresh Farms and opens it again to modify.</summary>
    Private Shared Sub PurSaveAndReopen(p As LanroRo.uc_purchase, qty$)
        ' The supplier box takes the name, two spaces and the address in brackets. Setting that
        ' text alone fills the address, GSTIN, state code and billing choice.
        p.txtsupname.Text = "Fresh Farms  (Market Road)"
        PurLine(p, "Rice 5kg", qty, "240", "260")
        p.cmbpay.SelectedItem = "Cash"
        Ui.Press("No")
        ' This is the first bill saved in a fresh data folder, and the tests find it as SL1.
        p.btnsave.PerformClick()
        Ui.Press("Yes")
        ' Modify mode is opened and SL1 chosen, which loads the bill's supplier, lines and total
        ' back into the screen.
        p.btnmodify.PerformClick()
        p.cmb_billno.SelectedItem = "SL1"
    End Sub

    ''' <summary>
    ''' Closes the main window as a user does, then Restart clears every shared field and shows the
    ''' login window again. Logging in opens a new main window, so assertions on it check only what
    ''' outlasts a new start.
    ''' </summary>
    Private Shared Function PurRestart() As LanroRo.frmMain
        MyProject.Forms.frmMain.Close()
        Program.Restart()
        Program.LogIn("owner", "pw1", "ADMIN")
        Return MyProject.Forms.frmMain
    End Function

    <Fact>
    Public Sub NewPurchaseOnCreditRaisesStockDrawsBarcodePrintsAndStays()
        ' These locals are filled inside Ui.Run and asserted only after it returns.
        Dim seen As New List(Of String), report$ = ""
        Dim main2 As LanroRo.frmMain = Nothing
        Ui.Run(Sub()
                   Dim main = PurOpen()
                   main.menu_purchase.PerformClick()
                   Dim p = main.Uc_purchase1
                   p.txtsupname.Text = "Fresh Farms  (Market Road)"
                   seen.Add(String.Join("|", p.txtsupname.Text, p.txtsupadr.Text, p.txtgstin.Text, p.txtstatcode.Text, p.cmb_billfrm.SelectedItem))
                   p.txtitemname.Text = "Rice 5kg"
                   PurRaise(p.txtitemname, "OnLeave")
                   ' Leaving the code box gives the item a code and draws its barcode. The code is
                   ' kept in the second entry and later compared with the stock row's code.
                   PurRaise(p.txtitemcode, "OnLeave")
                   seen.Add(p.txtitemcode.Text & "|" & (p.pb_barcode.Image IsNot Nothing))
                   ' Quantity and unit are typed here, so PurLine is called with an empty name to
                   ' leave them as they are.
                   p.txtqty.Text = "12"
                   p.cmbunit.SelectedItem = "BOX"
                   PurLine(p, "", "", "240", "260")
                   PurCredit(p, "2000")
                   seen.Add(String.Join("|", p.txtcgst.Text, p.txtsgst.Text, p.txtigst.Text, p.txtgrndtot.Text, p.txtcredit.Text))
                   Dim chkl = MyProject.Forms.chkl
                   ' The print window is read as soon as it is shown. The text of every text box
                   ' on its visible controls is joined into the report, and then the window is
                   ' closed.
                   AddHandler chkl.Shown, Sub()
                                              report = String.Join(vbLf, chkl.Controls.OfType(Of Control).Where(Function(c) c.Visible).SelectMany(Function(c) c.Controls.OfType(Of TextBox)).Select(Function(t) t.Text))
                                              chkl.Close()
                                          End Sub
                   Ui.Press("Yes")
                   p.btnsave.PerformClick()
                   ' Everything below is checked on the restarted main window.
                   main2 = PurRestart()
               End Sub)
        Assert.Equal("Fresh Farms|Market Road|32ABCDE1234F1Z5|32|Home", seen(0))
        Assert.EndsWith("|True", seen(1))
        ' 12 × 240 = 2880 and 5 % GST 144 split as CGST + SGST (Kerala to Kerala): 3024, 1024 on credit.
        Assert.Equal("72.00|72.00|0|3024|1024", seen(2))
        Assert.Contains("Rice 5kg", report)
        Assert.Contains("gdtl1 = 3024", report)
        ' The bill keeps its grand total, the Credit mode, the 2000.00 paid and the 1024 still
        ' owed.
        Dim bill = main2.dtpurinfo.Select("invoice_no = 'SL1'").Single()
        Assert.Equal({"Fresh Farms", "3024", "Credit", "2000.00", "1024"}, {bill("sup_name"), bill("grnd_tot"), bill("paymode"), bill("paid"), bill("credit")})
        Dim line = main2.dtpurdet.Select("invoice_no = 'SL1'").Single()
        Assert.Equal({"Rice 5kg", "12", "240.00", "5"}, {line("item_name"), line("qty_unit"), line("price"), line("gst")})
        Dim ledger = main2.dtsupled.Select("invoice_no = 'SL1'").Select(Function(r) r("credit") & "/" & r("debit"))
        ' The supplier ledger holds two rows for the bill, in order: the 3024 owed, then the
        ' 2000.00 paid.
        Assert.Equal({"3024/0", "0/2000.00"}, ledger)
        Dim stock = main2.dtstock.Select("item_name = 'Rice 5kg'").Single()
        Assert.Equal({seen(1).Split("|"c)(0), "12", "260", "Fresh Farms"}, {stock("item_code"), stock("qty_unit"), stock("sale_price"), stock("sup_name")})
    End Sub

    <Fact>
    Public Sub OrderPlacedViewedChangedPurchasedFromAndDeleted()
        Dim seen As New List(Of String), orderId$ = ""
        Dim main As LanroRo.frmMain = Nothing
        Ui.Run(Sub()
                   main = PurOpen()
                   main.menu_placeord.PerformClick()
                   Dim o = main.Uc_purchase_order1
                   o.cmbSupplier.SelectedItem = "Fresh Farms"
                   ' Two items of 10 BOX are added. Remove then takes Dal out, so the saved order
                   ' lists only Rice 10.
                   For Each item In {"Rice 5kg", "Dal 1kg"}
                       o.txtbItemname.Text = item
                       o.txtbQuantity.Text = "10"
                       o.cmbunit.SelectedItem = "BOX"
                       o.btnAddite.PerformClick()
                   Next
                   o.btnRemove.PerformClick()
                   ' The order id is read before saving so the purchase screen can pick the same
                   ' order later.
                   orderId = o.txtbOrderid.Text
                   Ui.Press("OK")
                   o.btnSave.PerformClick()
                   main.menu_vieword.PerformClick()
                   Dim v = main.Uc_show_orders1
                   seen.Add(String.Join("|", v.dgvshow_orders.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Itemname").Value & " " & r.Cells("Quantity").Value)))
                   ' Setting a cell's value in code raises no end-edit event, so the handler is
                   ' raised by hand for row 0 to take the new quantity of 12.
                   v.dgvshow_orders.Rows(0).Cells("Quantity").Value = "12"
                   PurRaise(v.dgvshow_orders, "OnCellEndEdit", New DataGridViewCellEventArgs(7, 0))
                   Ui.Press("OK")
                   v.btnupdate.PerformClick()
                   main.menu_purchase.PerformClick()
                   Dim p = main.Uc_purchase1
                   ' Choosing the order fills the supplier and places the order's one line in the
                   ' bill grid.
                   p.cmbordid.SelectedItem = orderId
                   seen.Add(p.txtsupname.Text & "|" & p.dgvbill.RowCount)
                   p.txtsupname.Text = "Fresh Farms  (Market Road)"
                   ' A double-click moves the grid line into the entry boxes with its quantity 12
                   ' and BOX, which leaves the grid empty.
                   PurPick(p.dgvbill, 0, "OnCellDoubleClick")
                   seen.Add(String.Join("|", p.txtitemname.Text, p.txtqty.Text, p.cmbunit.SelectedItem, p.dgvbill.RowCount))
                   PurLine(p, "", "", "240", "260")
                   PurCredit(p, "2000")
                   Ui.Press("No")
                   p.btnsave.PerformClick()
                   main.menu_vieword.PerformClick()
                   ' The order row is selected with a cell click before Delete. Afterwards the
                   ' grid and the order table are both empty.
                   PurPick(v.dgvshow_orders, 0, "OnCellClick")
                   Ui.Press("OK")
                   v.btnDelete.PerformClick()
                   seen.Add(v.dgvshow_orders.RowCount & "|" & main.dtorder.Rows.Count)
               End Sub)
        Assert.Equal({"Order placed successfully.", "Information updated successfully.", "Do you want to print?", "Information deleted successfully."}, Ui.Messages.Skip(Ui.Messages.Count - 4))
        Assert.Equal("Rice 5kg 10", seen(0))
        Assert.Equal("Fresh Farms|1", seen(1))
        Assert.Equal("Rice 5kg|12|BOX|0", seen(2))
        Dim stock = main.dtstock.Select("item_name = 'Rice 5kg'").Single()
        Assert.Equal("12", stock("qty_unit"))
        ' 12 × 240 = 2880, plus 144 GST, gives 3024. With 2000 paid, 1024 is left on credit.
        Assert.Equal("1024", main.dtpurinfo.Rows(0)("credit"))
        Assert.Equal("0|0", seen(3))
    End Sub

    <Fact>
    Public Sub HistorySearchesReturnAndDeleteALine()
        Dim seen As New List(Of String)
        Dim main As LanroRo.frmMain = Nothing
        Ui.Run(Sub()
                   main = PurOpen()
                   main.menu_purchase.PerformClick()
                   Dim p = main.Uc_purchase1
                   p.txtsupname.Text = "Fresh Farms  (Market Road)"
                   PurLine(p, "Rice 5kg", "12", "240", "260")
                   PurCredit(p, "2000")
                   Ui.Press("No")
                   p.btnsave.PerformClick()
                   main.menu_purchasehis.PerformClick()
                   Dim h = main.Uc_PurchaseHistory1
                   Dim rows = Function() h.dgv_Purchase_histry.RowCount.ToString()
                   ' Each box is filled in turn with the term at the index of seen.Count, which is
                   ' 0, 1 and 2 because each pass adds one entry. The box is emptied after its
                   ' search, so every search uses one term only.
                   For Each box In {h.txtb_suppliername, h.txtb_itemnm, h.txtinvoice}
                       box.Text = {"Fresh Farms", "Rice 5kg", "SL1"}(seen.Count)
                       h.btn_seach.PerformClick()
                       seen.Add(rows())
                       box.Text = ""
                   Next
                   h.btn_thismonth.PerformClick()
                   seen.Add(rows())
                   h.btn_lastmonth.PerformClick()
                   seen.Add(rows())
                   h.btn_Showall.PerformClick()
                   seen.Add(rows())
                   ' A double-click on the line opens the return control for it.
                   PurPick(h.dgv_Purchase_histry, 0, "OnCellDoubleClick")
                   Dim r = h.Uc_PurchaseReturn1
                   r.txtbReturnedQnty.Text = "2"
                   Ui.Press("OK")
                   r.btn_Update.PerformClick()
                   seen.Add(r.lblAmntReturn.Text & "|" & r.lblUpdatedTotalPrice.Text)
                   r.btn_back.PerformClick()
                   h.btn_Showall.PerformClick()
                   ' Back in the full list, the line is selected and deleted after a Yes to the
                   ' question. The grid, the bill lines and the bill are then empty.
                   PurPick(h.dgv_Purchase_histry, 0, "OnCellClick")
                   Ui.Press("Yes")
                   h.btn_Delete.PerformClick()
                   seen.Add(rows())
               End Sub)
        ' Supplier, item and invoice each find the line; last month finds nothing.
        Assert.Equal({"1", "1", "1", "1", "0", "1"}, seen.Take(6))
        ' 2 of 12 BOX at 240 go back: 480 returned, 2400 left on the line, stock down to 10.
        Assert.Equal("480|2400", seen(6))
        Assert.Equal("0", seen(7))
        Assert.Equal("10", main.dtstock.Select("item_name = 'Rice 5kg'").Single()("qty_unit"))
        Assert.Empty(main.dtpurdet.Select("invoice_no = 'SL1'"))
        Assert.Empty(main.dtpurinfo.Select("invoice_no = 'SL1'"))
    End Sub

    <Fact>
    Public Sub PurchaseAfterTheGstExportSavesWithoutANewStart()
        Dim folder$ = ""
        Dim main As LanroRo.frmMain = Nothing
        Ui.Run(Sub()
                   main = PurOpen()
                   ' The folder lies inside this start's own data folder, so every run exports
                   ' into a folder of its own.
                   folder = Path.Combine(Program.DataFolder, "returns")
                   Directory.CreateDirectory(folder)
                   ' The GST return screen is opened, the folder chosen and the export run first.
                   ' The purchase saved afterwards still writes its B2B line under that folder's
                   ' export subfolders.
                   Ui.ClickOn(main.btn_gstreturn)
                   Ui.ChooseFolder(folder)
                   Ui.Press("OK")
                   main.Uc_gst_return1.btn_Export.PerformClick()
                   main.menu_purchase.PerformClick()
                   Dim p = main.Uc_purchase1
                   p.txtsupname.Text = "Fresh Farms  (Market Road)"
                   PurLine(p, "Rice 5kg", "12", "240", "260")
                   p.cmbpay.SelectedItem = "Cash"
                   Ui.Press("No")
                   p.btnsave.PerformClick()
               End Sub)
        ' The export keeps the chosen folder; the bill's return line goes under it.
        Assert.Single(main.dtpurinfo.Select("invoice_no = 'SL1'"))
        ' The single CSV line starts with the supplier's GSTIN and the bill number.
        Assert.StartsWith("32ABCDE1234F1Z5 , SL1 ,", File.ReadAllLines(Path.Combine(folder, "BeltaRen EasySell GST Return CSV", "gstr2", "B2B.csv")).Single())
    End Sub

    <Fact>
    Public Sub ModifyAndDeleteASavedPurchase()
        Dim seen As New List(Of String)
        Dim main As LanroRo.frmMain = Nothing
        Ui.Run(Sub()
                   main = PurOpen()
                   main.menu_purchase.PerformClick()
                   Dim p = main.Uc_purchase1
                   ' The cash bill of 12 BOX at 240 totals 3024 and is reopened as SL1.
                   PurSaveAndReopen(p, "12")
                   seen.Add(p.txtsupname.Text & "|" & p.dgvbill.RowCount & "|" & p.txtgrndtot.Text)
                   ' Changing to Credit with 1000 paid leaves 2024 owed once the bill is modified.
                   PurCredit(p, "1000")
                   Ui.Press("OK")
                   p.btnmod.PerformClick()
                   Dim bill = main.dtpurinfo.Rows(0)
                   seen.Add(String.Join("|", bill("paymode"), bill("paid"), bill("credit"), main.dtstock.Rows(0)("qty_unit")))
                   seen.Add(String.Join("|", main.dtsupled.Rows.Cast(Of DataRow).Select(Function(r) r("credit") & "/" & r("debit"))))
                   Ui.Press("OK")
                   ' Delete mode is opened, SL1 chosen and the delete confirmed, which removes
                   ' both the bill and its lines.
                   p.btndel.PerformClick()
                   p.cmbdel.SelectedItem = "SL1"
                   Ui.Press("Yes")
                   Ui.Press("OK")
                   p.btndelete.PerformClick()
               End Sub)
        Assert.Equal("Fresh Farms|1|3024", seen(0))
        ' Paid in cash, then changed to 1000 paid: 2024 on credit; the stock stays at 12, and the
        ' ledger still owes the supplier the bill with 1000 paid.
        Assert.Equal("Credit|1000.00|2024|12", seen(1))
        Assert.Equal("3024/0|0/1000.00", seen(2))
        Assert.Empty(main.dtpurinfo.Select("invoice_no = 'SL1'"))
        Assert.Empty(main.dtpurdet.Select("invoice_no = 'SL1'"))
    End Sub

    <Fact>
    Public Sub NewItemIsBoughtAfterTheDeadStockSaleScreen()
        Dim seen As New List(Of String)
        Ui.Run(Sub()
                   Dim main = PurOpen()
                   ' Opening the dead stock sale screen first must not stop a new item from being
                   ' added. The bill still shows a single Sugar line.
                   main.menu_Dsale.PerformClick()
                   main.menu_purchase.PerformClick()
                   Dim p = main.Uc_purchase1
                   p.txtsupname.Text = "Fresh Farms  (Market Road)"
                   PurLine(p, "Sugar 1kg", "4", "40", "45")
                   seen.Add(p.dgvbill.RowCount & "|" & CStr(p.dgvbill.Rows(0).Cells("ITEM_NAME").Value))
               End Sub)
        Assert.Equal("1|Sugar 1kg", seen(0))
    End Sub

    <Fact>
    Public Sub ChangedLineOfASavedPurchaseIsWorkedOutAgain()
        Dim seen$ = ""
        Dim main As LanroRo.frmMain = Nothing
        Ui.Run(Sub()
                   main = PurOpen()
                   main.menu_purchase.PerformClick()
                   Dim p = main.Uc_purchase1
                   PurSaveAndReopen(p, "10")
                   ' The user types 20 over the line's quantity 10 and leaves the cell.
                   p.dgvbill.Rows(0).Cells("QTY").Value = "20"
                   ' The end-edit event for the QTY column works the line out again from the new
                   ' quantity. 20 × 240 gives 4800 and 5 % gives 240.
                   PurRaise(p.dgvbill, "OnCellEndEdit", New DataGridViewCellEventArgs(p.dgvbill.Columns("QTY").Index, 0))
                   seen = String.Join("|", p.dgvbill.Rows(0).Cells("AMOUNT").Value, p.dgvbill.Rows(0).Cells("GST_VALUE").Value, p.txtgrndtot.Text)
                   Ui.Press("OK")
                   ' Modifying saves the new quantity. Because the bill is paid in cash, paid
                   ' becomes 5040, and the stock rises from 10 to 20.
                   p.btnmod.PerformClick()
               End Sub)
        ' 20 × 240 = 4800 and 5 % GST 240: 5040, paid in cash; the stock takes the 10 more.
        Assert.Equal("4800|240|5040", seen)
        Dim line = main.dtpurdet.Select("invoice_no = 'SL1'").Single()
        Dim bill = main.dtpurinfo.Select("invoice_no = 'SL1'").Single()
        Assert.Equal({"20", "4800", "5040", "5040", "20"}, {line("qty_unit"), line("item_tot_amt"), bill("grnd_tot"), bill("paid"), main.dtstock.Rows(0)("qty_unit")})
        Assert.Equal("Updated Sucessfully.", Ui.Messages.Last())
    End Sub

    <Fact>
    Public Sub ReopenedBillShowsTheGstOfItsDiscountedLine()
        Dim added As Double, shown As Double
        Ui.Run(Sub()
                   Dim main = PurOpen()
                   main.menu_purchase.PerformClick()
                   Dim p = main.Uc_purchase1
                   p.txtsupname.Text = "Fresh Farms  (Market Road)"
                   PurLine(p, "Rice 5kg", "2", "100", "120", Sub() p.txtdisc.Text = "10")
                   added = Val(p.dgvbill.Rows(0).Cells("GST_VALUE").Value)
                   p.cmbpay.SelectedItem = "Cash"
                   Ui.Press("No")
                   p.btnsave.PerformClick()
                   Ui.Press("Yes")
                   p.btnmodify.PerformClick()
                   p.cmb_billno.SelectedItem = "SL1"
                   ' The GST is read from the grid after the bill is loaded back in modify mode.
                   ' It is compared with the value shown when the line was added.
                   shown = Val(p.dgvbill.Rows(0).Cells("GST_VALUE").Value)
               End Sub)
        ' 2 × 100 less 10 %: 180, and 5 % GST on it: 9, as when the line was added.
        Assert.Equal({9.0, 9.0}, {added, shown})
    End Sub

    <Fact>
    Public Sub RulesOtherStateGroupPricesSubunitsAndRefusals()
        Dim seen As New List(Of String)
        Dim main As LanroRo.frmMain = Nothing
        Ui.Run(Sub()
                   main = PurOpen(subunits:=True)
                   main.menu_purchase.PerformClick()
                   Dim p = main.Uc_purchase1
                   ' With no supplier yet, both the line and the later save are refused. The
                   ' supplier box gets an error mark and the grid stays empty.
                   Ui.Press("OK")
                   PurLine(p, "Pepper 1kg", "12", "100", "120")
                   seen.Add(p.ErrorProvider1.GetError(p.txtsupname) & "|" & p.dgvbill.RowCount)
                   Ui.Press("OK")
                   p.btnsave.PerformClick()
                   p.txtsupname.Text = "Hill Spices  (Ring Road)"
                   ' A supplier with state code 29 sets the billing choice to Away and disables
                   ' it.
                   seen.Add(p.txtstatcode.Text & "|" & p.cmb_billfrm.SelectedItem & "|" & p.cmb_billfrm.Enabled)
                   PurLine(p, "Pepper 1kg", "12", "100", "120",
                           Sub()
                               ' The price link opens the group price control, where group B is
                               ' set to 115 and group C to 110 before Assign. These prices reach
                               ' the stock row.
                               Ui.ClickOn(p.linkForPrice)
                               p.Uc_customerGroupAdd1.txtb_prcGrpB.Text = "115"
                               p.Uc_customerGroupAdd1.txtb_prcGrpC.Text = "110"
                               Ui.Press("OK")
                               p.Uc_customerGroupAdd1.btn_Assign.PerformClick()
                           End Sub)
                   ' 12 × 100 = 1200. The 5 % GST of 60 is all IGST because the bill is Away,
                   ' which makes a total of 1260.
                   seen.Add(String.Join("|", p.txtcgst.Text, p.txtsgst.Text, p.txtigst.Text, p.txtgrndtot.Text))
                   Dim code = CStr(p.dgvbill.Rows(0).Cells("Item_Code").Value)
                   p.cmbpay.SelectedItem = "Cash"
                   Ui.Press("No")
                   p.btnsave.PerformClick()
                   ' SL1 is already saved, so leaving the bill number box with SL1 is refused. SL9
                   ' is then used.
                   p.txtbillno.Text = "SL1"
                   Ui.Press("OK")
                   PurRaise(p.txtbillno, "OnLeave")
                   p.txtbillno.Text = "SL9"
                   p.txtsupname.Text = "Hill Spices  (Ring Road)"
                   p.txtitemname.Text = "Cumin 1kg"
                   PurRaise(p.txtitemname, "OnLeave")
                   ' The code of the saved Pepper line is typed for a new item. Leaving the box is
                   ' refused and empties it, so the recorded code is empty.
                   p.txtitemcode.Text = code
                   Ui.Press("OK")
                   PurRaise(p.txtitemcode, "OnLeave")
                   seen.Add(p.txtitemcode.Text)
               End Sub)
        ' No supplier: the line is refused with its mark, and so is the bill.
        Assert.Equal("Enter Supplier details|0", seen(0))
        Assert.Equal({"Enter Supplier Name.", "Enter Supplier deatils.", "Item price has been Set For different customers.", "Do you want to print?", "Bill no. already exist.", "Item Code already exist"}, Ui.Messages.Skip(Ui.Messages.Count - 6))
        ' A supplier in Karnataka bills a Kerala shop "Away": 12 × 100 with 5 % all IGST.
        Assert.Equal("29|Away|False", seen(1))
        Assert.Equal("0|0|60.00|1260", seen(2))
        Assert.Equal("", seen(3))
        ' The group prices and the 12 BOX of 10 PCS reach the stock.
        Dim stock = main.dtstock.Select("item_name = 'Pepper 1kg'").Single()
        ' 12 BOX of 10 PCS give 120 in the subunit column, along with the selling price and the
        ' two group prices.
        Assert.Equal({"12", "120", "120", "115", "110"}, {stock("qty_unit"), stock("qty_subunit"), stock("sale_price"), stock("prcgrpb"), stock("prcgrpc")})
        Assert.Equal("1260", main.dtpurinfo.Rows(0)("paid"))
    End Sub
End Class
