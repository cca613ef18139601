' Exercises the stock screens of the main window: adding stock with customer-group prices and its
' input checks, editing and deleting in the stock grid, the stock view's searches and barcode
' print, the stock-by-supplier report, and moving stock to and from dead stock, including a sale
' from dead stock. StockOpen seeds the unit, category and supplier tables the screens read.
' StockType, StockAddTwo, StockPick and StockMove replay a user's typing and clicks, raising
' protected event methods through StockRaise. Quantities are checked in main.dtstock, whose rows
' are told apart by the deadstock column, "no" for stock and "yes" for dead stock.
Imports System.Reflection
Imports LanroRo.My

''' <summary>Jobs 9 and 10: stock, stock view and barcode, stock by supplier, dead stock.</summary>
Public Class StockTests

    ''' <summary>
    ''' Opens the main window with what the masters screens (another job) would hold: units BOX
    ''' (10 PCS to a box) and PCS, categories with their GST rates, and the supplier.
    ''' </summary>
    Private Shared Function StockOpen() As LanroRo.frmMain
        ' Rows go straight into the main window's tables before any stock screen is opened, so its
        ' lists can offer them.
        Dim main = Program.OpenMain()
        ' BOX has PCS as its sub-unit with 10 to a box; PCS has none, shown by a blank sub-unit
        ' and 0.
        main.dtunit.Rows.Add(Nothing, "BOX", "PCS", "10", "Sai Traders")
        main.dtunit.Rows.Add(Nothing, "PCS", "", "0", "Sai Traders")
        ' Each category carries a GST rate, 5 and 12, matching the rates StockAddTwo chooses for
        ' it.
        main.dtitemdetail.Rows.Add(Nothing, "Grocery", "5", "Sai Traders")
        main.dtitemdetail.Rows.Add(Nothing, "Toiletries", "12", "Sai Traders")
        ' The supplier row is built by column name since only some of its columns are filled.
        Dim sup = main.dtsup.NewRow()
        sup("sup_code") = "S1" : sup("sup_name") = "Fresh Farms" : sup("addr") = "Market Rd" : sup("cmpny_name") = "Sai Traders"
        main.dtsup.Rows.Add(sup)
        Return main
    End Function

    ''' <summary>Raises a protected On... event method of a control, as a user's action would.</summary>
    Private Shared Sub StockRaise(control As Control, method As String, Optional args As EventArgs = Nothing)
        ' Without args the shared empty EventArgs is used, which matches the parameter of OnLeave.
        args = If(args, EventArgs.Empty)
        ' The method is looked up by the runtime type of args. The args passed must therefore be
        ' of exactly the type the On... method declares; otherwise GetMethod returns Nothing and
        ' Invoke throws.
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(control, {args})
    End Sub

    ''' <summary>Types an item on the Add Stock screen (menu Stocks) as a user does, leaving SAVE to the caller.</summary>
    Private Shared Sub StockType(main As LanroRo.frmMain, name As String, qty As String, unit As String,
                                 purchase As String, sale As String, gst As String, category As String)
        With main.Uc_stockAdd1
            .txtb_itemname.Text = name
            .txtb_suppliername.Text = "Fresh Farms  (Market Rd)"
            .txt_rack.Text = "A1"
            .cmbunit.SelectedItem = unit
            .txtb_qty.Text = qty
            .txtb_Purchase_price.Text = purchase
            .txt_sale.Text = sale
            ' Leaving the sale box is what works out the profit, e.g. sale 300 less purchase 250
            ' fills it with 50. It is raised before GST and category are chosen.
            StockRaise(.txt_sale, "OnLeave")
            .cmbgst.SelectedItem = gst
            .cmb_category.SelectedItem = category
        End With
    End Sub

    ''' <summary>Adds "Rice 5kg" 20 BOX at 250 (sale 300, 5 %) and "Soap" 100 PCS at 20 (sale 25, 12 %).</summary>
    Private Shared Sub StockAddTwo(main As LanroRo.frmMain)
        main.menu_stocks.PerformClick()
        StockType(main, "Rice 5kg", "20", "BOX", "250", "300", "5", "Grocery")
        Ui.Press("OK")
        ' Saving records 20 BOX as 20 units and 200 sub-units, from the 10 PCS to a box seeded in
        ' StockOpen.
        main.Uc_stockAdd1.btn_save.PerformClick()
        StockType(main, "Soap", "100", "PCS", "20", "25", "12", "Toiletries")
        Ui.Press("OK")
        main.Uc_stockAdd1.btn_save.PerformClick()
    End Sub

    ''' <summary>Double-clicks the item's row in a grid of the Dead Stock screen.</summary>
    Private Shared Sub StockPick(grid As DataGridView, name As String)
        ' Rows are matched on the second cell's text; First throws when the item is not in the
        ' grid.
        Dim row = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = name)
        ' The current cell and a selection of that row alone are set as a click would leave them,
        ' so no other row stays selected.
        grid.CurrentCell = row.Cells(0)
        grid.ClearSelection()
        row.Selected = True
        ' The double-click on cell 0 of that row is what loads the item into the screen's boxes.
        StockRaise(grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, row.Index))
    End Sub

    ''' <summary>Loads the item from the stock (or dead-stock) grid and moves this quantity across.</summary>
    Private Shared Sub StockMove(main As LanroRo.frmMain, name As String, qty As String, toDead As Boolean)
        With main.Uc_add_deadstock1
            ' Moving to dead stock picks from the stock grid, moving back picks from the
            ' dead-stock grid, and the two saves use different buttons.
            StockPick(If(toDead, .dgv_Stock, .dgv_deadstock), name)
            .txtb_qty.Text = qty
            ' OK answers whatever message the save shows, success or refusal alike.
            Ui.Press("OK")
            If toDead Then .btn_deadstocksave.PerformClick() Else .btn_save.PerformClick()
        End With
    End Sub

    ''' <summary>
    ''' Joins qty_unit/qty_subunit of each matching row with commas, e.g. "18/180". With no row it
    ''' returns an empty string, which is why several expected values below have a blank part.
    ''' </summary>
    Private Shared Function StockQty(main As LanroRo.frmMain, name As String, dead As String) As String
        Dim rows = main.dtstock.Select("item_name='" & name & "' and deadstock='" & dead & "'")
        Return String.Join(",", rows.Select(Function(r) r("qty_unit") & "/" & r("qty_subunit")))
    End Function

    ''' <summary>Rice on the Dead Stock screen's two grids, then in the table (units/sub-units).</summary>
    Private Shared Function StockShown(main As LanroRo.frmMain) As String
        With main.Uc_add_deadstock1
            ' Single throws unless the dead-stock grid has exactly one row, so this is only called
            ' after moves that leave one dead row.
            Return CStr(.dgv_Stock.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("item_name").Value) = "Rice 5kg").Cells("qty").Value) & " " &
                   CStr(.dgv_deadstock.Rows.Cast(Of DataGridViewRow).Single().Cells("ItemQty").Value) & " " &
                   StockQty(main, "Rice 5kg", "no") & " " & StockQty(main, "Rice 5kg", "yes")
        End With
    End Function

    ''' <summary>
    ''' Single throws unless exactly one row has this name and deadstock value, so states where a
    ''' row is gone are read through StockQty instead.
    ''' </summary>
    Private Shared Function StockRow(main As LanroRo.frmMain, name As String, dead As String) As DataRow
        Return main.dtstock.Select("item_name='" & name & "' and deadstock='" & dead & "'").Single()
    End Function

    <Fact>
    Public Sub AddStockWithCustomerGroupPrices()
        Dim rice As DataRow = Nothing, soap As DataRow = Nothing
        Dim profit As String = "", subunit As String = "", grid As String = "", nextCode As String = "", panelAfterAssign As Boolean
        Dim boxes As Boolean() = Nothing
        Dim before As Integer
        Ui.Run(Sub()
                   Dim main = StockOpen()
                   before = Ui.Messages.Count
                   main.menu_stocks.PerformClick()
                   With main.Uc_stockAdd1
                       ' Visibility of five boxes is taken right after opening the screen, before
                       ' any typing.
                       boxes = New Control() {.cmbgst, .txtb_qty, .txthsn, .dtpitem_exp, .txtb_suppliername}.Select(AddressOf Ui.Shown).ToArray()
                       StockType(main, "Rice 5kg", "20", "BOX", "250", "300", "5", "Grocery")
                       ' Profit reads 50 (300 − 250) and the sub-unit box reads PCS, from BOX's
                       ' row in dtunit.
                       profit = .txt_profit.Text
                       subunit = .txtsubunit.Text
                       Ui.ClickOn(.btnprc)
                       ' Group B and C prices of 290 and 280 replace the sale price for those
                       ' groups, and assigning hides the panel.
                       .Uc_customerGroupAdd1.txtb_prcGrpB.Text = "290"
                       .Uc_customerGroupAdd1.txtb_prcGrpC.Text = "280"
                       Ui.Press("OK")
                       .Uc_customerGroupAdd1.btn_Assign.PerformClick()
                       panelAfterAssign = .Uc_customerGroupAdd1.Visible
                       Ui.Press("OK")
                       .btn_save.PerformClick()
                       ' Manufacturing cost and HSN are typed before StockType, which does not
                       ' touch them, so they are saved with Soap: profit 25 − 20 − 2 = 3.
                       .txt_man_cost.Text = "2"
                       .txthsn.Text = "3401"
                       StockType(main, "Soap", "100", "PCS", "20", "25", "12", "Toiletries")
                       Ui.Press("OK")
                       .btn_save.PerformClick()
                       ' The grid lists each saved item with its quantity in its own unit: 20 for
                       ' Rice, 100 for Soap.
                       grid = String.Join("|", .dgv_StockAdd.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("item_name").Value & " " & r.Cells("qty").Value))
                       ' After a save the item-code box holds a new code, not the one just used.
                       nextCode = .txtb_itemid.Text
                   End With
                   rice = StockRow(main, "Rice 5kg", "no")
                   soap = StockRow(main, "Soap", "no")
               End Sub)
        Assert.Equal({"Item price has been set for different customers.", "Successfully Stock Added", "Successfully Stock Added"}, Ui.Messages.Skip(before))
        Assert.Equal({"50", "PCS"}, {profit, subunit})
        Assert.False(panelAfterAssign)
        ' Rice's 20 BOX is stored as 200 sub-units (20 × 10), and its group prices are the
        ' assigned 290 and 280.
        Assert.Equal({"Fresh Farms", "BOX", "20", "200", "250", "300", "50", "5", "Grocery", "A1", "290", "280"},
                     {"sup_name", "unit", "qty_unit", "qty_subunit", "pur_price", "sale_price", "profit", "gst", "category", "rack_no", "prcgrpb", "prcgrpc"}.Select(Function(c) rice(c)))
        ' Profit takes the manufacturing cost off too; group prices follow the sale price.
        Assert.Equal({"PCS", "100", "0", "2", "3", "3401", "12", "25", "25"},
                     {"unit", "qty_unit", "qty_subunit", "manuf_cost", "profit", "hsn_code", "gst", "prcgrpb", "prcgrpc"}.Select(Function(c) soap(c)))
        Assert.Equal({True, True, True, True, True}, boxes)
        Assert.Equal("Rice 5kg 20|Soap 100", grid)
        Assert.NotEqual(soap("item_code"), nextCode)
    End Sub

    <Fact>
    Public Sub StockEntryChecksPricesQuantitiesAndCodes()
        Dim errQty As String = "", qtyAfter As String = "", errPur As String = "", errUnit As String = "", codeAfter As String = ""
        Dim lowProfit As String = "", lowGroupB As String = "", rows As Integer, panelAfterCancel As Boolean
        Dim oil As DataRow = Nothing
        Dim before As Integer
        Ui.Run(Sub()
                   Dim main = StockOpen()
                   StockAddTwo(main)
                   before = Ui.Messages.Count
                   rows = main.dtstock.Rows.Count
                   With main.Uc_stockAdd1
                       Dim riceCode = CStr(StockRow(main, "Rice 5kg", "no")("item_code"))
                       ' Typing Rice's existing code and leaving the box is refused as a
                       ' duplicate, and the box is emptied.
                       .txtb_itemid.Text = riceCode
                       Ui.Press("OK")
                       StockRaise(.txtb_itemid, "OnLeave")
                       codeAfter = .txtb_itemid.Text
                       .txtb_itemid.Text = "OIL1"
                       ' Oil sells at 90, below its purchase price of 100, so profit shows 0
                       ' rather than a loss and group B takes 90.
                       StockType(main, "Oil", "5", "PCS", "100", "90", "12", "Grocery")
                       lowProfit = .txt_profit.Text
                       lowGroupB = .Uc_customerGroupAdd1.txtb_prcGrpB.Text
                       Ui.Press("OK")
                       ' The letter makes the box show a message and clear itself, so the
                       ' following save finds no quantity.
                       .txtb_qty.Text = "2x"
                       qtyAfter = .txtb_qty.Text
                       ' Each of these three saves is refused with an ErrorProvider text on the
                       ' box at fault: the empty quantity, the zero purchase price and the first
                       ' unit entry.
                       .btn_save.PerformClick()
                       errQty = .ErrorProvider1.GetError(.txtb_qty)
                       .txtb_qty.Text = "5"
                       .txtb_Purchase_price.Text = "0"
                       .btn_save.PerformClick()
                       errPur = .ErrorProvider1.GetError(.txtb_Purchase_price)
                       .txtb_Purchase_price.Text = "100"
                       .cmbunit.SelectedIndex = 0
                       .btn_save.PerformClick()
                       errUnit = .ErrorProvider1.GetError(.cmbunit)
                       ' The difference in row counts shows that none of the refused saves added a
                       ' row.
                       rows = main.dtstock.Rows.Count - rows
                       .cmbunit.SelectedItem = "PCS"
                       Ui.ClickOn(.btnprc)
                       ' Assigning blank group prices is refused with "Enter Price detail.", and
                       ' cancel then hides the panel before the save that succeeds.
                       .Uc_customerGroupAdd1.txtb_prcGrpB.Text = ""
                       .Uc_customerGroupAdd1.txtb_prcGrpC.Text = ""
                       Ui.Press("OK")
                       .Uc_customerGroupAdd1.btn_Assign.PerformClick()
                       .Uc_customerGroupAdd1.btncancel.PerformClick()
                       panelAfterCancel = .Uc_customerGroupAdd1.Visible
                       Ui.Press("OK")
                       .btn_save.PerformClick()
                   End With
                   oil = StockRow(main, "Oil", "no")
               End Sub)
        Assert.Equal({"Item Code already exist", "Please enter only numbers.", "Enter Price detail.", "Successfully Stock Added"}, Ui.Messages.Skip(before))
        Assert.Equal("", codeAfter)
        Assert.Equal("", qtyAfter)
        Assert.Equal("Enter Quantity.", errQty)
        Assert.Equal("Enter Purchase Price.", errPur)
        Assert.Equal("Enter Unit.", errUnit)
        Assert.Equal(0, rows)
        Assert.False(panelAfterCancel)
        ' A sale price below the purchase price: profit shows 0 and the group prices follow the sale price.
        Assert.Equal("0", lowProfit)
        Assert.Equal("90", lowGroupB)
        Assert.Equal({"OIL1", "90", "0"}, {oil("item_code"), oil("sale_price"), oil("profit")})
    End Sub

    <Fact>
    Public Sub StockUpdateSearchDeleteAndReset()
        Dim soap As Object() = Nothing
        Dim restored As String = "", found As Integer, soapLeft As Integer = -1, afterNo As Integer, gridAfter As Integer, nameAfterReset As String = Nothing
        Dim before As Integer
        Ui.Run(Sub()
                   Dim main = StockOpen()
                   StockAddTwo(main)
                   before = Ui.Messages.Count
                   With main.Uc_stockAdd1
                       Dim grid = .dgv_StockAdd
                       Dim pick = Function(name As String) grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("item_name").Value) = name)
                       grid.ClearSelection()
                       ' Cells are edited in the grid and the row selected, then Update writes
                       ' quantity 120 and sale price 26 to dtstock.
                       pick("Soap").Cells("qty").Value = "120"
                       pick("Soap").Cells("sell_price").Value = "26"
                       pick("Soap").Selected = True
                       Ui.Press("OK")
                       .btn_update.PerformClick()
                       soap = {StockRow(main, "Soap", "no")("qty_unit"), StockRow(main, "Soap", "no")("sale_price")}
                       grid.ClearSelection()
                       ' An empty quantity is refused and the cell is put back to the stored 120.
                       pick("Soap").Cells("qty").Value = ""
                       pick("Soap").Selected = True
                       Ui.Press("OK")
                       .btn_update.PerformClick()
                       restored = CStr(pick("Soap").Cells("qty").Value)
                       .cmb_search.SelectedItem = "Item Name"
                       .txtsearch.Text = "Soap"
                       .btn_search.PerformClick()
                       ' A search by item name leaves only Soap's row in the grid.
                       found = grid.Rows.Count
                       grid.Rows(0).Selected = True
                       ' The answer No to the delete question keeps the Soap row; the answer Yes
                       ' afterwards removes it.
                       Ui.Press("No")
                       .btn_delete.PerformClick()
                       afterNo = main.dtstock.Select("item_name='Soap'").Length
                       grid.Rows(0).Selected = True
                       Ui.Press("Yes")
                       .btn_delete.PerformClick()
                       soapLeft = main.dtstock.Select("item_name='Soap'").Length
                       ' The grid then holds one row.
                       gridAfter = grid.Rows.Count
                       .txtb_itemname.Text = "Tea"
                       ' Reset empties the boxes, checked here through the item name.
                       .btn_reset.PerformClick()
                       nameAfterReset = .txtb_itemname.Text
                   End With
               End Sub)
        Assert.Equal({"Modified Successfully", "Enter a valid quantity.", "Do you want to delete?", "Do you want to delete?"}, Ui.Messages.Skip(before))
        Assert.Equal({"120", "26"}, soap)
        Assert.Equal("120", restored)
        Assert.Equal(1, found)
        Assert.Equal(1, afterNo)
        Assert.Equal(0, soapLeft)
        Assert.Equal(1, gridAfter)
        Assert.Equal("", nameAfterReset)
    End Sub

    <Fact>
    Public Sub ViewStockSearchPrintBarcodeAndDelete()
        Dim suggestion As String = "", found As New List(Of String), barcode As String = "", panel As Boolean, soapLeft As String = ""
        Dim before As Integer
        Ui.Run(Sub()
                   Dim main = StockOpen()
                   StockAddTwo(main)
                   before = Ui.Messages.Count
                   main.menu_showstock.PerformClick()
                   With main.Uc_search_show_Stocks1
                       Dim grid = .dgv_StockAdd
                       ' "all 2" records both items shown when the screen opens.
                       found.Add("all " & grid.Rows.Count)
                       ' The user types "Ri" and takes the suggestion, which reads "name  (code)".
                       suggestion = .txtb_search.AutoCompleteCustomSource.Cast(Of String).Single(Function(x) x.StartsWith("Ri"))
                       ' Taking the suggestion finds only Rice and leaves the box holding the name
                       ' without its code.
                       .txtb_search.Text = suggestion
                       .btnsearch.PerformClick()
                       found.Add(.txtb_search.Text & " " & String.Join(",", grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("item_name").Value)))
                       Dim soapCode = CStr(StockRow(main, "Soap", "no")("item_code"))
                       ' Each pair is a search kind and its text. The label then names the kind,
                       ' and the row count is recorded, e.g. "Rack No. 2" since both items share
                       ' rack A1.
                       For Each search In {(.rdbtn_supplier, "Fresh Farms"), (.rdbtn_Category, "Toiletries"), (.rdb_barcode, soapCode), (.rdb_rack, "A1"), (.rdbtn_Category, "Shoes"), (.rdbtn_itemnm, "")}
                           search.Item1.PerformClick()
                           .txtb_search.Text = search.Item2
                           ' Only the unknown category and the empty name raise a message, so only
                           ' they get an OK answer.
                           If search.Item2 = "Shoes" OrElse search.Item2 = "" Then Ui.Press("OK")
                           .btnsearch.PerformClick()
                           found.Add(.lbl_seach.Text & " " & grid.Rows.Count)
                       Next
                       .rdbtn_itemnm.PerformClick()
                       .txtb_search.Text = "Rice 5kg"
                       .btnsearch.PerformClick()
                       ' Right-click on the row, Print Barcode, PRINT.
                       StockRaise(grid, "OnCellMouseUp", New DataGridViewCellMouseEventArgs(1, 0, 5, 5, New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0)))
                       .ContextMenuStrip1.Close()
                       ' A printer name is set only for this print and cleared in Finally, so a
                       ' failure does not leave it set for other cases.
                       MySettings.Default.defaultPrinter = "Label printer"
                       Try
                           .PrintBarcodeToolStripMenuItem.PerformClick()
                           panel = .pnl_bar.Visible
                           ' Yes answers "Do you want to print?" and OK answers the message that
                           ' follows it.
                           Ui.Press("Yes")
                           Ui.Press("OK")
                           .btn_prt.PerformClick()
                       Finally
                           MySettings.Default.defaultPrinter = ""
                       End Try
                       ' The barcode image is looked for in a barcodes folder under the temp path,
                       ' named by the grid row's item_id with a .Jpeg extension.
                       barcode = Path.Combine(Path.GetTempPath(), "barcodes", CStr(grid.Rows(0).Cells("item_id").Value) & ".Jpeg")
                       ' Another item of the same name, under another code: it stays.
                       Dim values = StockRow(main, "Soap", "no").ItemArray
                       ' A copy of Soap's row with auto_id cleared and code OTHER1 makes a second
                       ' item of the same name.
                       values(main.dtstock.Columns("auto_id").Ordinal) = Nothing
                       main.dtstock.Rows.Add(values)("item_code") = "OTHER1"
                       .rdbtn_itemnm.PerformClick()
                       .txtb_search.Text = "Soap"
                       .btnsearch.PerformClick()
                       grid.Rows(0).Selected = True
                       Ui.Press("Yes")
                       ' Deleting the selected row removes only the code in that row, so OTHER1 is
                       ' left.
                       .btndel.PerformClick()
                       soapLeft = String.Join(",", main.dtstock.Select("item_name='Soap'").Select(Function(r) r("item_code")))
                   End With
               End Sub)
        Assert.StartsWith("Rice 5kg  (", suggestion)
        Assert.Equal({"all 2", "Rice 5kg Rice 5kg", "Supplier Name 2", "Category 1", "Item Code 1", "Rack No. 2", "Category 0", "Item Name 0"}, found)
        Assert.Equal({"No records found.", "Please Enter Item Name.", "Do you want to print?", "Object reference not set to an instance of an object", "Are you sure want to delete?"}, Ui.Messages.Skip(before))
        Assert.True(panel)
        Using img = Drawing.Image.FromFile(barcode)
            Assert.True(img.Width > 50)
        End Using
        Assert.Equal("OTHER1", soapLeft)
    End Sub

    <Fact>
    Public Sub StockBySupplierReport()
        Dim report As String = "", leftover As Boolean
        Dim before As Integer
        Ui.Run(Sub()
                   Dim main = StockOpen()
                   ' A purchase bill from Fresh Farms, as the purchase screen (another job) saves it.
                   Dim info = main.dtpurinfo.NewRow()
                   ' The bill date is today's, formatted as dd-MMM-yy in the invariant culture,
                   ' and its one line is 20 of Rice.
                   info("invoice_no") = "P1" : info("inv_date") = Date.Today.ToString("dd-MMM-yy", Globalization.CultureInfo.InvariantCulture)
                   info("sup_name") = "Fresh Farms" : info("cmpny_name") = "Sai Traders"
                   main.dtpurinfo.Rows.Add(info)
                   Dim line = main.dtpurdet.NewRow()
                   line("invoice_no") = "P1" : line("item_name") = "Rice 5kg" : line("qty_unit") = "20" : line("itemsize") = "-" : line("gst") = "5" : line("cmpny_name") = "Sai Traders"
                   main.dtpurdet.Rows.Add(line)
                   before = Ui.Messages.Count
                   main.menu_stocksup.PerformClick()
                   With main.Uc_stock_rep_supplier1
                       ' An empty supplier box is refused with "Enter Supplier.".
                       Ui.Press("OK")
                       .btnView_report.PerformClick()
                       .txtb_supname.Text = "Green Valley"
                       Ui.Press("OK")
                       ' A supplier with no bills gives "No result found.".
                       .btnView_report.PerformClick()
                       .txtb_supname.Text = "Fresh Farms"
                       Ui.Answer(Sub(f)
                                     ' The report's text is read from the single TextBox inside
                                     ' the ReportViewer, with its columns separated by tabs.
                                     report = CType(f, LanroRo.frm_Sourace_by_singal_Supplier_Reprt).ReportViewer1.Controls.OfType(Of TextBox).Single().Text
                                     f.Close()
                                 End Sub)
                       .btnView_report.PerformClick()
                   End With
                   ' No file named Temp_supplier_stock_details.xml may be left in the data folder
                   ' once the report is closed.
                   leftover = File.Exists(Path.Combine(Program.DataFolder, "Temp_supplier_stock_details.xml"))
               End Sub)
        Assert.Equal({"Enter Supplier.", "No result found."}, Ui.Messages.Skip(before))
        Assert.Matches("Rice 5kg\t.*\t20\t.*\tFresh Farms", report)
        Assert.False(leftover)
    End Sub

    <Fact>
    Public Sub DeadStockMoveAndBackAfterRestart()
        Dim seen As New List(Of String)
        Dim before As Integer
        Ui.Run(Sub()
                   Dim main = StockOpen()
                   StockAddTwo(main)
                   before = Ui.Messages.Count
                   main.menu_deadstock.PerformClick()
                   ' 3 BOX go to dead stock and 1 comes back, so stock holds 20 − 3 + 1 = 18 (180
                   ' PCS) and dead stock holds 3 − 1 = 2 (20 PCS).
                   StockMove(main, "Rice 5kg", "3", True)
                   StockMove(main, "Rice 5kg", "1", False)
                   seen.Add(StockShown(main))
                   ' After the restart and a new log-in, the same figures must come back from the
                   ' saved data.
                   main.Close()
                   Program.Restart()
                   Program.LogIn("owner", "pw1", "ADMIN")
                   main = MyProject.Forms.frmMain
                   main.Timer2.Stop()
                   main.pb_loading.Hide()
                   main.menu_deadstock.PerformClick()
                   seen.Add(StockShown(main))
               End Sub)
        Assert.Equal({"Successfully DeadStock Added", "Successfully Stock Added ."}, Ui.Messages.Skip(before))
        Assert.Equal({"18 2 18/180 2/20", "18 2 18/180 2/20"}, seen)
    End Sub

    <Fact>
    Public Sub DeadStockQuantityChecksMergeAndEmptying()
        Dim seen As New List(Of String)
        Dim before As Integer, errCode As String = "", profit As String = ""
        Ui.Run(Sub()
                   Dim main = StockOpen()
                   StockAddTwo(main)
                   before = Ui.Messages.Count
                   main.menu_deadstock.PerformClick()
                   With main.Uc_add_deadstock1
                       ' Saving with nothing loaded sets the item-code error.
                       .btn_save.PerformClick()
                       errCode = .ErrorProvider1.GetError(.txtb_itemid)
                       StockPick(.dgv_Stock, "Rice 5kg")
                       ' A sale price of 280 on Rice gives profit 280 − 250 = 30.
                       .txt_sale.Text = "280"
                       StockRaise(.txt_sale, "OnLeave")
                       profit = .txt_profit.Text
                   End With
                   ' 25 is more than the 20 in stock, so nothing moves and dead stock stays empty,
                   ' hence "20/200 " with a blank part.
                   StockMove(main, "Rice 5kg", "25", True)
                   seen.Add(StockQty(main, "Rice 5kg", "no") & " " & StockQty(main, "Rice 5kg", "yes"))
                   ' "two" is refused with the conversion message, and nothing moves.
                   StockMove(main, "Rice 5kg", "two", True)
                   ' 3 and then 2 make 15/150 in stock and 5/50 dead.
                   StockMove(main, "Rice 5kg", "3", True)
                   StockMove(main, "Rice 5kg", "2", True)
                   seen.Add(StockQty(main, "Rice 5kg", "no") & " " & StockQty(main, "Rice 5kg", "yes"))
                   ' 6 is more than the 5 dead and is refused. Taking all 5 back removes the dead
                   ' row, so its part is blank and the grid has 0 rows.
                   StockMove(main, "Rice 5kg", "6", False)
                   StockMove(main, "Rice 5kg", "5", False)
                   seen.Add(StockQty(main, "Rice 5kg", "no") & " " & StockQty(main, "Rice 5kg", "yes") & " " & main.Uc_add_deadstock1.dgv_deadstock.Rows.Count)
                   ' All of it to dead stock and back, with another supplier's item moved in between.
                   StockRow(main, "Soap", "no")("sup_name") = "Green Valley"
                   ' With Soap under another supplier, that row is moved between Rice's two moves.
                   ' All 20 Rice leaves no stock row, hence the blank first part.
                   StockMove(main, "Rice 5kg", "20", True)
                   StockMove(main, "Soap", "1", True)
                   seen.Add(StockQty(main, "Rice 5kg", "no") & " " & StockQty(main, "Rice 5kg", "yes"))
                   ' Moving all 20 back makes a stock row again, carrying Rice's own supplier, not
                   ' Soap's.
                   StockMove(main, "Rice 5kg", "20", False)
                   seen.Add(StockQty(main, "Rice 5kg", "no") & " " & StockQty(main, "Rice 5kg", "yes") & " " & CStr(StockRow(main, "Rice 5kg", "no")("sup_name")))
               End Sub)
        Assert.Equal("Enter Item Code.", errCode)
        Assert.Equal("30", profit)
        Assert.Equal({"Quantity out of stock.", "Conversion from string ""two"" to type 'Double' is not valid.", "Successfully DeadStock Added", "Successfully DeadStock Added", "Quantity out of stock.", "Successfully Stock Added .",
                      "Successfully DeadStock Added", "Successfully DeadStock Added", "Successfully Stock Added ."}, Ui.Messages.Skip(before))
        Assert.Equal({"20/200 ", "15/150 5/50", "20/200  0", " 20/200", "20/200  Fresh Farms"}, seen)
    End Sub

    <Fact>
    Public Sub DeadStockSaleSellsFromDeadStockOnly()
        Dim soapName As String = Nothing, riceName As String = "", seen As String = "", sale As DataRow = Nothing
        Dim before As Integer
        Ui.Run(Sub()
                   Dim main = StockOpen()
                   StockAddTwo(main)
                   main.menu_deadstock.PerformClick()
                   StockMove(main, "Rice 5kg", "3", True)
                   before = Ui.Messages.Count
                   ' The dead-stock sale menu opens the sales screen, where an item code finds
                   ' only dead-stock rows.
                   main.menu_Dsale.PerformClick()
                   With main.UcSales1
                       .txtcustname.Text = "Ravi"
                       .txtbilladr.Text = "Main Rd"
                       .cmbstate.SelectedIndex = 3
                       ' Soap is in stock but not in dead stock: its code finds nothing here.
                       .txtitemcode.Text = CStr(StockRow(main, "Soap", "no")("item_code"))
                       StockRaise(.txtitemcode, "OnLeave")
                       soapName = .txtitemname.Text
                       ' Rice's code is taken from its dead-stock row.
                       .txtitemcode.Text = CStr(StockRow(main, "Rice 5kg", "yes")("item_code"))
                       StockRaise(.txtitemcode, "OnLeave")
                       riceName = .txtitemname.Text
                       .txtqty.Text = "2"
                       StockRaise(.txtqty, "OnLeave")
                       .btnadd.PerformClick()
                       .cmbpay.SelectedItem = "Cash"
                       ' No declines printing, which is the only message the sale shows.
                       Ui.Press("No")
                       .btnsave.PerformClick()
                   End With
                   seen = StockQty(main, "Rice 5kg", "no") & " " & StockQty(main, "Rice 5kg", "yes")
                   sale = main.dtsaleinfo.Rows.Cast(Of DataRow).Single()
               End Sub)
        Assert.Equal("", soapName)
        Assert.Equal("Rice 5kg", riceName)
        Assert.Equal({"Do you want to print?"}, Ui.Messages.Skip(before))
        ' Dead stock falls by the 2 sold, from 3 to 1 (10 PCS); stock stays at 17 from the earlier
        ' move.
        Assert.Equal("17/170 1/10", seen)
        ' The bill is marked deadstock "yes"; 630 is 2 × 300 plus 5 % GST.
        Assert.Equal({"yes", "630"}, {sale("deadstock"), sale("grnd_tot")})
    End Sub
End Class
