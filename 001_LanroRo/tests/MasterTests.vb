' Drives the main window's customer, item, supplier and unit, category and GST-rate screens by
' setting control text, firing clicks and raising Leave and DoubleClick through reflection, then
' checks grids, error marks, messages and frmMain's tables. Each test opens the main window with
' Program.OpenMain for one edition and works inside Ui.Run, queueing message-box answers with
' Ui.Press before the step that shows them. Type feeds text one character at a time so per-key
' checks fire, and LeaveBox runs the checks tied to leaving a box. RestartMain closes, restarts
' and logs the owner in again, so the last assertions of a test read what was saved. The item
' tests first call AddUnitsAndRates, because the unit and GST lists have no choices until then.
Imports System.Reflection
Imports LanroRo.My

''' <summary>
''' Jobs 5–8: customers, items, suppliers, units / sub-units, categories and GST rates, each from
''' the main window's menu, and the field rules they rest on.
''' </summary>
Public Class MasterTests

    ''' <summary>Types the text one key at a time, as a user does (each key raises TextChanged).</summary>
    Private Shared Sub Type(box As TextBox, text As String)
        ' Each character is appended to the box's current text, so when a handler takes out a bad
        ' key the next one goes onto what is left: 98ab gives 9, 98, then 98a and 98b, each cut
        ' back to 98.
        For Each c In text
            box.Text &= c
        Next
    End Sub

    ''' <summary>Focus leaves the control, as when the user moves to the next box.</summary>
    Private Shared Sub LeaveBox(c As Control)
        ' OnLeave is protected on Control, so it is reached through reflection; it raises the
        ' Leave event without focus having to move.
        GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Sub SelectRow(grid As DataGridView, index As Integer)
        ' The selection is cleared first, so only the given row is selected; callers then add a
        ' second row themselves to test modify and delete on several rows.
        grid.ClearSelection()
        grid.Rows(index).Selected = True
    End Sub

    ''' <summary>
    ''' Cells are read by column name, so the grid's column names (cust_code, mob, addr, State,
    ''' price and others) are part of what the tests check.
    ''' </summary>
    Private Shared Function Cell(grid As DataGridView, row As Integer, column As String) As String
        Return CStr(grid.Rows(row).Cells(column).Value)
    End Function

    ''' <summary>Closes the main window (saving the tables), starts again and logs in.</summary>
    Private Shared Function RestartMain() As LanroRo.frmMain
        MyProject.Forms.frmMain.Close()
        Program.Restart()
        Program.LogIn("owner", "pw1", "ADMIN")
        Dim main = MyProject.Forms.frmMain
        ' Timer2 is stopped right after login so it does not tick while the test drives the
        ' screens.
        main.Timer2.Stop()
        Return main
    End Function

    Private Shared Sub AddCustomer(name As String, address As String, mobile As String, state As String, Optional gstin As String = "")
        With MyProject.Forms.frmMain.Uc_customer_adding1
            Type(.txtb_name, name)
            Type(.txtb_address, address)
            Type(.txtb_mobile, mobile)
            ' The mobile and GSTIN boxes are left explicitly because their checks run on leaving,
            ' not on typing.
            LeaveBox(.txtb_mobile)
            .cmb_state.SelectedItem = state
            Type(.txtb_gstinnum, gstin)
            LeaveBox(.txtb_gstinnum)
            ' One OK is queued for the message shown by the save. The customer code is not typed,
            ' so each customer keeps the proposed code.
            Ui.Press("OK")
            .btn_save.PerformClick()
        End With
    End Sub

    <Fact>
    Public Sub CustomersAreAddedSearchedModifiedDeletedAndKept()
        Dim names As New List(Of String), codes As New List(Of String)
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("silver")
                   main.menu_cust.PerformClick()
                   Dim uc = main.Uc_customer_adding1
                   Assert.True(uc.Visible)
                   ' On an empty table the proposed code is CUS1; after three saves it is CUS4.
                   Assert.Equal("CUS1", uc.txtb_code.Text)
                   AddCustomer("Anil Kumar", "MG Road Kochi", "9876543210", "Kerala")
                   AddCustomer("Beena Traders", "Anna Salai Chennai", "9123456780", "Tamil Nadu", "33ABCDE1234F1Z5")
                   AddCustomer("Chandra Stores", "Main Bazaar Puducherry", "9000000001", "Puducherry")
                   Assert.Equal("CUS4", uc.txtb_code.Text)
                   ' state_code is filled from the chosen state, in save order: Kerala 32, Tamil
                   ' Nadu 33, Puducherry 34.
                   Assert.Equal("32|33|34", String.Join("|", main.dtcust.Select(Function(c) c.state_code)))
                   Assert.Equal(3, uc.dgv_customer_name.Rows.Count)

                   ' each search kind fills the grid, every value in its own column
                   For Each search In {({"Name", "Beena Traders"}), ({"Address", "Anna Salai Chennai"}), ({"Mobile No.", "9123456780"}), ({"GSTIN No.", "33ABCDE1234F1Z5"})}
                       ' The item chosen in cmb_search decides which column txtsearch is matched
                       ' against; each of the four searches finds only the second customer.
                       uc.cmb_search.SelectedItem = search(0)
                       uc.txtsearch.Text = search(1)
                       uc.btn_search.PerformClick()
                       Assert.Equal(1, uc.dgv_customer_name.Rows.Count)
                       Assert.Equal("CUS2", Cell(uc.dgv_customer_name, 0, "cust_code"))
                       Assert.Equal("9123456780", Cell(uc.dgv_customer_name, 0, "mob"))
                       Assert.Equal("Anna Salai Chennai", Cell(uc.dgv_customer_name, 0, "addr"))
                       Assert.Equal("Tamil Nadu", Cell(uc.dgv_customer_name, 0, "state"))
                   Next

                   ' modify the found customer's address in the grid
                   SelectRow(uc.dgv_customer_name, 0)
                   ' The edited grid cell is the value that btn_modify writes back for the
                   ' selected row.
                   uc.dgv_customer_name.Rows(0).Cells("addr").Value = "T Nagar Chennai"
                   Ui.Press("OK")
                   uc.btn_modify.PerformClick()
                   Assert.Equal("Updated Successfully.", Ui.Messages.Last())
                   ' two selected rows are both modified
                   SelectRow(uc.dgv_customer_name, 0)
                   ' After the modify the grid lists all three customers again, which is why rows
                   ' 0 and 2 exist. They match dtcust rows 0 and 2, and two OKs are queued, one
                   ' per updated row.
                   uc.dgv_customer_name.Rows(2).Selected = True
                   uc.dgv_customer_name.Rows(0).Cells("addr").Value = "MG Road Ernakulam"
                   uc.dgv_customer_name.Rows(2).Cells("addr").Value = "Market Puducherry"
                   Ui.Press("OK")
                   Ui.Press("OK")
                   uc.btn_modify.PerformClick()
                   ' dtcust is read directly, so this proves that the grid edits reached the
                   ' table.
                   Assert.Equal("MG Road Ernakulam|Market Puducherry", main.dtcust.Rows(0)("addr") & "|" & main.dtcust.Rows(2)("addr"))

                   ' delete Chandra Stores: No keeps it, Yes removes it, together with a second selected row
                   SelectRow(uc.dgv_customer_name, 2)
                   ' No answers the delete question, and the third customer stays in the table.
                   Ui.Press("No")
                   uc.btn_delete.PerformClick()
                   Assert.Equal(3, main.dtcust.Rows.Count)
                   AddCustomer("Devi Stores", "Beach Road Kochi", "9000000002", "Kerala")
                   SelectRow(uc.dgv_customer_name, 2)
                   ' Rows 2 and 3 are the third and fourth customers; two Yes answers are queued
                   ' for the two selected rows.
                   uc.dgv_customer_name.Rows(3).Selected = True
                   Ui.Press("Yes")
                   Ui.Press("Yes")
                   uc.btn_delete.PerformClick()
                   Assert.Equal("Are you sure want to delete?", Ui.Messages.Last())

                   ' After the restart two customers remain, with their modified addresses. The
                   ' first has an empty GSTIN, and both have cust_type Group A, which the test
                   ' never chose.
                   main = RestartMain()
                   For Each row As DataRow In main.dtcust.Rows
                       names.Add(row("cust_name") & "|" & row("addr") & "|" & row("state") & "|" & row("state_code") & "|" & row("gstin") & "|" & row("cust_type"))
                   Next
               End Sub)
        Assert.Equal({"Anil Kumar|MG Road Ernakulam|Kerala|32||Group A", "Beena Traders|T Nagar Chennai|Tamil Nadu|33|33ABCDE1234F1Z5|Group A"}, names)
    End Sub

    <Fact>
    Public Sub CustomerFieldRules()
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("silver")
                   main.menu_cust.PerformClick()
                   Dim uc = main.Uc_customer_adding1

                   ' required fields in order, each with its own error mark
                   uc.btn_save.PerformClick()
                   ' Each save stops at the first missing field and clears the earlier mark, so
                   ' the marks appear one at a time: name, then address, then mobile.
                   Assert.Equal("Enter customer name.", uc.ErrorProvider2.GetError(uc.txtb_name))
                   Type(uc.txtb_name, "Anil Kumar")
                   uc.btn_save.PerformClick()
                   Assert.Equal("Enter customer address.", uc.ErrorProvider3.GetError(uc.txtb_address))
                   Assert.Equal("", uc.ErrorProvider2.GetError(uc.txtb_name))
                   Type(uc.txtb_address, "MG Road")
                   uc.btn_save.PerformClick()
                   Assert.Equal("Enter mobile no.", uc.ErrorProvider4.GetError(uc.txtb_mobile))

                   ' mobile: letters are taken out as typed, and a short number is refused
                   Ui.Press("OK")
                   ' Two OKs are queued, one for each letter (a and b) that is taken out of the
                   ' mobile as it is typed.
                   Ui.Press("OK")
                   Type(uc.txtb_mobile, "98ab")
                   Assert.Equal("98", uc.txtb_mobile.Text)
                   Assert.Equal("Please enter only numbers in Mobile", Ui.Messages.Last())
                   ' Leaving with two digits is accepted for now. The save below first asks for
                   ' the state, and the short number is refused only after that, with
                   ' ErrorProvider8.
                   LeaveBox(uc.txtb_mobile)
                   uc.btn_save.PerformClick()
                   Assert.Equal("Select State.", uc.ErrorProvider6.GetError(uc.cmb_state))
                   uc.cmb_state.SelectedItem = "Kerala"
                   uc.btn_save.PerformClick()
                   Assert.Equal("Not a valid mobile no.", uc.ErrorProvider8.GetError(uc.txtb_mobile))
                   Assert.Equal(0, main.dtcust.Rows.Count)

                   ' GSTIN in the wrong shape is refused
                   uc.txtb_mobile.Text = ""
                   ' The mobile is emptied before typing, or the new digits would be appended to
                   ' 98.
                   Type(uc.txtb_mobile, "9876543210")
                   LeaveBox(uc.txtb_mobile)
                   ' Lower-case letters make the GSTIN fail. The leave check marks it with
                   ' ErrorProvider1, and the save marks it again with ErrorProvider7.
                   Type(uc.txtb_gstinnum, "33abcde1234f1z5")
                   LeaveBox(uc.txtb_gstinnum)
                   Assert.Equal("Not a valid GST Number!", uc.ErrorProvider1.GetError(uc.txtb_gstinnum))
                   uc.btn_save.PerformClick()
                   Assert.Equal("Not a valid gstin no.", uc.ErrorProvider7.GetError(uc.txtb_gstinnum))
                   Assert.Equal(0, main.dtcust.Rows.Count)
                   ' The GSTIN is emptied and left again, so the empty value clears the marks and
                   ' the later save can go ahead.
                   uc.txtb_gstinnum.Text = ""
                   LeaveBox(uc.txtb_gstinnum)

                   ' phone, PAN and Aadhaar: a wrong key is taken out again
                   Ui.Press("OK")
                   ' One OK each is queued for the x in the phone and the # in the PAN. The hyphen
                   ' in 0484-23 is kept.
                   Type(uc.txtb_phone, "0484-23x")
                   Assert.Equal("0484-23", uc.txtb_phone.Text)
                   Ui.Press("OK")
                   Type(uc.txtb_pannum, "ABCDE1234F#")
                   Assert.Equal("ABCDE1234F", uc.txtb_pannum.Text)
                   ' Aadhaar is checked on leaving. 1234 5678 901 has eleven digits and is
                   ' refused; 1234 5678 9012, with twelve, passes.
                   Type(uc.txtb_aadharnum, "1234 5678 901")
                   Ui.Press("OK")
                   LeaveBox(uc.txtb_aadharnum)
                   Assert.Equal("Enter valid aadhar no.", Ui.Messages.Last())
                   uc.txtb_aadharnum.Text = ""
                   Type(uc.txtb_aadharnum, "1234 5678 9012")
                   LeaveBox(uc.txtb_aadharnum)

                   ' brackets in the name are refused and the typed values stay
                   uc.txtb_name.Text = "Anil (K)"
                   ' The bracket check is reached at save once the other fields pass, and nothing
                   ' is stored.
                   Ui.Press("OK")
                   uc.btn_save.PerformClick()
                   Assert.Equal("Do not use '(' and ')' symbols.", Ui.Messages.Last())
                   Assert.Equal(0, main.dtcust.Rows.Count)
                   ' The other typed values stay after the refusal, so this save stores the phone,
                   ' PAN and Aadhaar exactly as typed.
                   uc.txtb_name.Text = "Anil Kumar"
                   Ui.Press("OK")
                   uc.btn_save.PerformClick()
                   Assert.Equal("0484-23|ABCDE1234F|1234 5678 9012", main.dtcust(0).phn & "|" & main.dtcust(0).pan & "|" & main.dtcust(0).aadhar)

                   ' a code that already exists is refused on leaving the code box
                   uc.txtb_code.Text = "CUS1"
                   ' CUS1 now belongs to the saved customer, so leaving the code box refuses it
                   ' and empties the box.
                   Ui.Press("OK")
                   LeaveBox(uc.txtb_code)
                   Assert.Equal("Customer Code already exist.", Ui.Messages.Last())
                   Assert.Equal("", uc.txtb_code.Text)

                   ' reset clears the screen and proposes the next code
                   Type(uc.txtb_name, "Someone")
                   ' With one customer saved, reset proposes CUS2 as the next code.
                   uc.btn_reset.PerformClick()
                   Assert.Equal("", uc.txtb_name.Text)
                   Assert.Equal("CUS2", uc.txtb_code.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Through the item screen's "Add Unit" entry: unit BOX with sub-unit PCS (10), unit PCS,
    ''' category Grocery, GST 5 and 12; then the item menu again, which refills its lists.
    ''' </summary>
    Private Shared Sub AddUnitsAndRates(main As LanroRo.frmMain)
        main.menu_item.PerformClick()
        ' Choosing the Add Unit entry of the unit list opens the additional-settings panel instead
        ' of picking a unit.
        main.Uc_item_adding1.cmb_unit.SelectedItem = "Add Unit"
        Dim extra = main.Uc_item_additional1
        Assert.True(extra.Visible)
        Dim addUnit = extra.Uc_unitSettings1.Uc_addUnit1
        ' btnAdd shows the add-unit page inside the unit settings.
        extra.Uc_unitSettings1.btnAdd.PerformClick()
        Type(addUnit.txtbuname, "BOX")
        ' The name box is left so its duplicate check runs before saving.
        LeaveBox(addUnit.txtbuname)
        addUnit.chck_hassubunit.Checked = True
        Type(addUnit.txtbsubuname, "PCS")
        LeaveBox(addUnit.txtbsubuname)
        ' lblsubunitqty is typed into like a box; 10 becomes the subunit_value, meaning 10 PCS in
        ' a BOX.
        Type(addUnit.lblsubunitqty, "10")
        addUnit.btnSave.PerformClick()
        ' Type appends to what a box holds, so the save must have emptied txtbuname for this to
        ' give PCS; this unit has no sub-unit.
        extra.Uc_unitSettings1.btnAdd.PerformClick()
        Type(addUnit.txtbuname, "PCS")
        LeaveBox(addUnit.txtbuname)
        addUnit.btnSave.PerformClick()
        ' Each pass fills either the category or the GST box and leaves the other empty, which
        ' gives three detail rows: Grocery with no rate, then rates 5 and 12.
        For Each detail In {({"Grocery", ""}), ({"", "5"}), ({"", "12"})}
            Type(extra.txt_category, detail(0))
            Type(extra.txt_gst, detail(1))
            extra.pb_add_category.PerformClick()
        Next
        ' btnCan leaves the panel, and opening the item menu again refills cmb_unit and cmbgst
        ' with the new entries.
        Ui.ClickOn(extra.btnCan)
        main.menu_item.PerformClick()
    End Sub

    <Fact>
    Public Sub UnitsCategoriesAndGstRatesAreOfferedAndKept()
        Dim units As New List(Of String), details As New List(Of String)
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("silver")
                   AddUnitsAndRates(main)
                   ' Two fixed entries lead each list, a --select-- placeholder and an Add entry,
                   ' followed by the values in the order they were added.
                   Assert.Equal({"    --select--", "Add Unit", "BOX", "PCS"}, main.Uc_item_adding1.cmb_unit.Items.Cast(Of String))
                   Assert.Equal({"     --select--", "Add GST", "5", "12"}, main.Uc_item_adding1.cmbgst.Items.Cast(Of String))
                   ' Add GST opens the same additional panel that Add Unit does.
                   main.Uc_item_adding1.cmbgst.SelectedItem = "Add GST"
                   Dim extra = main.Uc_item_additional1
                   Dim settings = extra.Uc_unitSettings1
                   Assert.True(extra.Visible)
                   Assert.Equal({"BOX", "PCS"}, settings.Unitlist.Items.Cast(Of String))
                   ' The two radio buttons switch lstbitem between the category list and the
                   ' GST-rate list.
                   extra.rdbcategory.PerformClick()
                   Assert.Equal({"Grocery"}, extra.lstbitem.Items.Cast(Of String))
                   extra.rdbgst.PerformClick()
                   Assert.Equal({"5", "12"}, extra.lstbitem.Items.Cast(Of String))

                   ' an existing unit or sub-unit name is refused, whatever its case
                   Dim addUnit = settings.Uc_addUnit1
                   settings.btnAdd.PerformClick()
                   ' box matches the existing BOX, so the check ignores case; the box is emptied
                   ' after the message.
                   Type(addUnit.txtbuname, "box")
                   Ui.Press("OK")
                   LeaveBox(addUnit.txtbuname)
                   Assert.Equal("Unit already exists.", Ui.Messages.Last())
                   Assert.Equal("", addUnit.txtbuname.Text)
                   ' CASE is a new unit. Its sub-unit pcs is refused against the existing PCS in
                   ' the same way.
                   Type(addUnit.txtbuname, "CASE")
                   addUnit.chck_hassubunit.Checked = True
                   Type(addUnit.txtbsubuname, "pcs")
                   Ui.Press("OK")
                   LeaveBox(addUnit.txtbsubuname)
                   Assert.Equal("SubUnit already exists.", Ui.Messages.Last())
                   Assert.Equal("", addUnit.txtbsubuname.Text)
                   addUnit.btncan.PerformClick()
                   Assert.False(addUnit.Visible)

                   ' double-click shows the unit with its sub-unit and count; delete asks first
                   settings.Unitlist.SelectedItem = "BOX"
                   ' OnDoubleClick is protected, so it is raised by reflection. With BOX selected
                   ' it opens pnl_upd, filled from that unit's row.
                   GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(settings.Unitlist, {EventArgs.Empty})
                   Assert.True(extra.pnl_upd.Visible)
                   Assert.Equal("BOX|PCS|10", extra.txtbuname.Text & "|" & extra.txtbsubuname.Text & "|" & extra.lblsubunitqty.Text)
                   extra.btn_close.PerformClick()
                   settings.Unitlist.SelectedItem = "PCS"
                   GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(settings.Unitlist, {EventArgs.Empty})
                   ' Yes confirms deleting PCS, and BOX is left in the list.
                   Ui.Press("Yes")
                   extra.btn_del.PerformClick()
                   Assert.Equal({"BOX"}, settings.Unitlist.Items.Cast(Of String))

                   ' the sales screen offers them too
                   main.menu_sales.PerformClick()
                   ' The items are compared as strings because the sales lists may hold objects
                   ' other than strings.
                   Assert.Contains("BOX", main.UcSales1.cmb_unit.Items.Cast(Of Object).Select(Function(o) o.ToString()))
                   Assert.Contains("12", main.UcSales1.cmbgst.Items.Cast(Of Object).Select(Function(o) o.ToString()))

                   ' Only BOX with PCS and 10 is saved in the unit table. The detail table keeps
                   ' one row per category or rate, and the unused field of each is empty.
                   main = RestartMain()
                   For Each row As DataRow In main.dtunit.Rows
                       units.Add(row("unit") & "|" & row("subunit") & "|" & row("subunit_value"))
                   Next
                   For Each row As DataRow In main.dtitemdetail.Rows
                       details.Add(row("category") & "|" & row("gst"))
                   Next
               End Sub)
        Assert.Equal({"BOX|PCS|10"}, units)
        Assert.Equal({"Grocery|", "|5", "|12"}, details)
    End Sub

    Private Shared Sub AddItem(name As String, size As String, unit As String, gst As String, hsn As String, price As String)
        With MyProject.Forms.frmMain.Uc_item_adding1
            Type(.txtb_itemname, name)
            Type(.txtsize, size)
            .cmb_unit.SelectedItem = unit
            .cmbgst.SelectedItem = gst
            Type(.txtb_hsncode, hsn)
            Type(.txtb_price, price)
            ' Leaving the price box formats it to two decimals, so 35.5 is shown and stored as
            ' 35.50.
            LeaveBox(.txtb_price)
            Ui.Press("OK")
            .btn_save.PerformClick()
        End With
    End Sub

    <Fact>
    Public Sub ItemsAreAddedSearchedModifiedDeletedAndKept()
        Dim items As New List(Of String)
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("silver")
                   AddUnitsAndRates(main)
                   Dim uc = main.Uc_item_adding1
                   Assert.True(uc.Visible)
                   AddItem("Rice 5kg", "5kg", "BOX", "5", "1006", "250")
                   Assert.Equal("Item Added Successfully", Ui.Messages.Last())
                   AddItem("Soap", "100g", "PCS", "12", "3401", "35.5")
                   Assert.Equal(2, uc.dgv_view_item_id.Rows.Count)
                   Assert.Equal("35.50", Cell(uc.dgv_view_item_id, 1, "price"))

                   ' search while typing, by name, size and unit
                   For Each search In {({"1", "Soap"}), ({"2", "100g"}), ({"3", "PCS"})}
                       ' Index 1, 2 and 3 search by name, size and unit. The search runs while
                       ' typing, so no button is pressed.
                       uc.cmb_search.SelectedIndex = CInt(search(0))
                       Type(uc.txtsearch, search(1))
                       Assert.Equal(1, uc.dgv_view_item_id.Rows.Count)
                       Assert.Equal("Soap", Cell(uc.dgv_view_item_id, 0, "item_name"))
                       Ui.Press("OK")
                       ' Emptying the search box raises a message, so OK is queued before it.
                       uc.txtsearch.Text = ""
                       Assert.Equal("Enter what you want to search.", Ui.Messages.Last())
                   Next
                   ' Index 1 is chosen again with the box empty, and both items come back.
                   uc.cmb_search.SelectedIndex = 1
                   Assert.Equal(2, uc.dgv_view_item_id.Rows.Count)

                   ' modify Soap's price in the grid, delete Rice together with a second selected item
                   SelectRow(uc.dgv_view_item_id, 1)
                   ' The new price is typed in the same two-decimal form the table keeps.
                   uc.dgv_view_item_id.Rows(1).Cells("price").Value = "38.00"
                   Ui.Press("OK")
                   uc.btn_modify.PerformClick()
                   Assert.Equal("Updated Successfully", Ui.Messages.Last())
                   ' The third item goes last, so rows 0 and 2 are the first and third items;
                   ' deleting both leaves only the second.
                   AddItem("Salt 1kg", "1kg", "PCS", "5", "2501", "20")
                   SelectRow(uc.dgv_view_item_id, 2)
                   uc.dgv_view_item_id.Rows(0).Selected = True
                   Ui.Press("Yes")
                   Ui.Press("Yes")
                   uc.btn_delete.PerformClick()
                   Assert.Equal(1, uc.dgv_view_item_id.Rows.Count)

                   ' the item screen opens again from the menu with a new code
                   main.menu_item.PerformClick()
                   ' Only the ITEM prefix is checked, since the number after it depends on the
                   ' items added before.
                   Assert.StartsWith("ITEM", uc.txtb_itemcode.Text)

                   main = RestartMain()
                   For Each row As DataRow In main.dtitem.Rows
                       items.Add(row("item_name") & "|" & row("itemsize") & "|" & row("unit") & "|" & row("gst") & "|" & row("hsn_code") & "|" & row("price"))
                   Next
               End Sub)
        Assert.Equal({"Soap|100g|PCS|12|3401|38.00"}, items)
    End Sub

    <Fact>
    Public Sub ItemFieldRules()
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("silver")
                   AddUnitsAndRates(main)
                   Dim uc = main.Uc_item_adding1
                   ' required fields in order, each with its own error mark
                   uc.btn_save.PerformClick()
                   ' The save marks missing fields one at a time: name, then unit, then price,
                   ' then GST.
                   Assert.Equal("Enter item name.", uc.ErrorProvider2.GetError(uc.txtb_itemname))
                   Type(uc.txtb_itemname, "Rice")
                   uc.btn_save.PerformClick()
                   Assert.Equal("Select Unit.", uc.ErrorProvider3.GetError(uc.cmb_unit))
                   uc.cmb_unit.SelectedItem = "BOX"
                   uc.btn_save.PerformClick()
                   Assert.Equal("Enter item price.", uc.ErrorProvider4.GetError(uc.txtb_price))
                   ' HSN and price take digits only (price also its point); a wrong key is taken out
                   Ui.Press("OK")
                   ' One OK is queued for the a; the HSN code keeps only its digits.
                   Type(uc.txtb_hsncode, "10a")
                   Assert.Equal("10", uc.txtb_hsncode.Text)
                   Assert.Equal("Enter only numbers in HSN Code", Ui.Messages.Last())
                   Ui.Press("OK")
                   ' The x is taken out, and leaving the box formats 12.5 as 12.50.
                   Type(uc.txtb_price, "12.5x")
                   Assert.Equal("Enter only numbers in Price", Ui.Messages.Last())
                   LeaveBox(uc.txtb_price)
                   Assert.Equal("12.50", uc.txtb_price.Text)
                   ' With name, unit and price filled, GST is the last missing field.
                   uc.btn_save.PerformClick()
                   Assert.Equal("Select GST.", uc.ErrorProvider5.GetError(uc.cmbgst))
                   ' GST rate and category boxes refuse wrong keys too
                   Dim extra = main.Uc_item_additional1
                   Ui.Press("OK")
                   ' The GST-rate and category boxes of the additional panel also take out a wrong
                   ' key: % and - are dropped.
                   Type(extra.txt_gst, "5%")
                   Assert.Equal("5", extra.txt_gst.Text)
                   Ui.Press("OK")
                   Type(extra.txt_category, "Dal-")
                   Assert.Equal("Dal", extra.txt_category.Text)
                   ' brackets in the name are refused
                   uc.cmbgst.SelectedItem = "5"
                   ' GST is chosen first, so the brackets in the name are the only rule left to
                   ' fail.
                   uc.txtb_itemname.Text = "Rice (Old)"
                   Ui.Press("OK")
                   uc.btn_save.PerformClick()
                   Assert.Equal("Do not use '(' and ')' symbols.", Ui.Messages.Last())
                   Assert.Equal(0, main.dtitem.Rows.Count)
                   ' reset clears the screen
                   uc.btn_reset.PerformClick()
                   ' Reset empties the text boxes and sets the unit list back to index 0, the
                   ' --select-- placeholder.
                   Assert.Equal("", uc.txtb_itemname.Text & uc.txtb_price.Text & uc.txtb_hsncode.Text)
                   Assert.Equal(0, uc.cmb_unit.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub GoldItemIsListedWithItsUnitAndKept()
        Dim items As New List(Of String)
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("gold")
                   AddUnitsAndRates(main)
                   Dim uc = main.Uc_item_adding1
                   ' The size is left empty, and the gold item is still saved.
                   AddItem("Blue Pen", "", "PCS", "12", "9608", "10")
                   Assert.Equal("Item Added Successfully", Ui.Messages.Last())
                   Assert.Equal(1, uc.dgv_view_item_id.Rows.Count)
                   Assert.Equal("Blue Pen|PCS", Cell(uc.dgv_view_item_id, 0, "item_name") & "|" & Cell(uc.dgv_view_item_id, 0, "unit"))
                   ' The name box is emptied after a successful save.
                   Assert.Equal("", uc.txtb_itemname.Text)
                   main = RestartMain()
                   For Each row As DataRow In main.dtitem.Rows
                       items.Add(row("item_name") & "|" & row("unit") & "|" & row("price"))
                   Next
               End Sub)
        Assert.Equal({"Blue Pen|PCS|10.00"}, items)
    End Sub

    Private Shared Sub AddSupplier(name As String, mobile As String, state As String, gstin As String)
        With MyProject.Forms.frmMain.Uc_supplier_adding1
            Type(.txtb_suppliername, name)
            ' Every supplier gets the same address. The mobile and GSTIN are left, so their checks
            ' run before the save.
            Type(.txtb_address, "Market Road")
            Type(.txtb_mobile, mobile)
            LeaveBox(.txtb_mobile)
            .cmb_state.SelectedItem = state
            Type(.txtb_gstin_number, gstin)
            LeaveBox(.txtb_gstin_number)
            Ui.Press("OK")
            .btn_save.PerformClick()
        End With
    End Sub

    <Fact>
    Public Sub SuppliersAreAddedSearchedModifiedDeletedAndKept()
        Dim rows As New List(Of String)
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("gold")
                   main.menu_supplier.PerformClick()
                   Dim uc = main.Uc_supplier_adding1
                   Assert.True(uc.Visible)
                   ' On an empty table the proposed supplier code is SUP1.
                   Assert.Equal("SUP1", uc.txtb_suppliercode.Text)
                   AddSupplier("Fresh Farms", "9876501234", "Kerala", "32ABCDE1234F1Z5")
                   Assert.Equal("Successfully supplier Added", Ui.Messages.Last())
                   AddSupplier("Green Valley", "9876501235", "Puducherry", "34ABCDE1234F1Z5")
                   ' Two saves make SUP3 the next code, and the state codes follow the chosen
                   ' states, 32 and 34.
                   Assert.Equal("SUP3", uc.txtb_suppliercode.Text)
                   Assert.Equal("32|34", String.Join("|", main.dtsup.Select(Function(c) c.state_code)))

                   For Each search In {({"Name", "Fresh Farms"}), ({"Mobile No.", "9876501234"}), ({"GSTIN No.", "32ABCDE1234F1Z5"})}
                       uc.cmb_search.SelectedItem = search(0)
                       uc.txtsearch.Text = search(1)
                       uc.btn_search.PerformClick()
                       Assert.Equal(1, uc.dgv_supplier_name.Rows.Count)
                       Assert.Equal("SUP1", Cell(uc.dgv_supplier_name, 0, "sup_code"))
                       ' The state column is named State with a capital, unlike the customer
                       ' grid's state.
                       Assert.Equal("32ABCDE1234F1Z5|9876501234|Market Road|Kerala", Cell(uc.dgv_supplier_name, 0, "gstin") & "|" & Cell(uc.dgv_supplier_name, 0, "mob") & "|" & Cell(uc.dgv_supplier_name, 0, "addr") & "|" & Cell(uc.dgv_supplier_name, 0, "State"))
                   Next

                   ' a code that already exists is refused on leaving the code box
                   uc.txtb_suppliercode.Text = "SUP1"
                   ' SUP1 already exists, so leaving the code box refuses it with a message and
                   ' empties the box.
                   Ui.Press("OK")
                   LeaveBox(uc.txtb_suppliercode)
                   Assert.Equal("Supplier code already exist.", Ui.Messages.Last())
                   Assert.Equal("", uc.txtb_suppliercode.Text)

                   ' modify Fresh Farms' mobile in the grid; delete Green Valley and a second selected supplier
                   uc.btn_reset.PerformClick()
                   ' Reset restores a proposed code, and the third supplier is added so two rows
                   ' can be deleted together.
                   AddSupplier("Hill Spices", "9876501236", "Kerala", "32ABCDE1234F1Z6")
                   ' Row 0 is the first supplier, whose mobile is changed in the grid and saved
                   ' with btn_modify.
                   SelectRow(uc.dgv_supplier_name, 0)
                   uc.dgv_supplier_name.Rows(0).Cells("mob").Value = "9000011111"
                   Ui.Press("OK")
                   uc.btn_modify.PerformClick()
                   Assert.Equal("Updated Successfully.", Ui.Messages.Last())
                   ' Rows 1 and 2 are the second and third suppliers; a Yes is queued for each,
                   ' leaving one row.
                   SelectRow(uc.dgv_supplier_name, 1)
                   uc.dgv_supplier_name.Rows(2).Selected = True
                   Ui.Press("Yes")
                   Ui.Press("Yes")
                   uc.btn_delete.PerformClick()
                   Assert.Equal(1, uc.dgv_supplier_name.Rows.Count)

                   ' After the restart only SUP1 remains, with its new mobile and state code 32.
                   main = RestartMain()
                   For Each row As DataRow In main.dtsup.Rows
                       rows.Add(row("sup_code") & "|" & row("sup_name") & "|" & row("mob") & "|" & row("state_code"))
                   Next
               End Sub)
        Assert.Equal({"SUP1|Fresh Farms|9000011111|32"}, rows)
    End Sub

    <Fact>
    Public Sub SupplierFieldRules()
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("gold")
                   main.menu_supplier.PerformClick()
                   Dim uc = main.Uc_supplier_adding1
                   uc.btn_save.PerformClick()
                   ' For suppliers the name is marked by ErrorProvider3, not ErrorProvider2 as on
                   ' the customer screen.
                   Assert.Equal("Enter Supplier Name.", uc.ErrorProvider3.GetError(uc.txtb_suppliername))
                   Type(uc.txtb_suppliername, "Fresh Farms")
                   Type(uc.txtb_address, "Market Road")
                   Ui.Press("OK")
                   ' The x is taken out of the mobile, and below it the phone keeps its hyphen and
                   ' loses its x.
                   Type(uc.txtb_mobile, "98x")
                   Assert.Equal("98", uc.txtb_mobile.Text)
                   Ui.Press("OK")
                   Type(uc.txtb_phone, "0471-2x")
                   Assert.Equal("0471-2", uc.txtb_phone.Text)
                   LeaveBox(uc.txtb_mobile)
                   uc.cmb_state.SelectedItem = "Kerala"
                   ' Choosing the state fills txtb_statecode, here 32.
                   Assert.Equal("32", uc.txtb_statecode.Text)
                   uc.btn_save.PerformClick()
                   ' A GSTIN is required for suppliers; for customers the save went ahead without
                   ' one.
                   Assert.Equal("Enter GSTIN Number.", uc.ErrorProvider7.GetError(uc.txtb_gstin_number))
                   ' The short GSTIN is refused with a message at save, not by an error mark.
                   Type(uc.txtb_gstin_number, "32ABCDE1234")
                   LeaveBox(uc.txtb_gstin_number)
                   Ui.Press("OK")
                   uc.btn_save.PerformClick()
                   Assert.Equal("Enter a valid gstin no..", Ui.Messages.Last())
                   uc.txtb_gstin_number.Text = "32ABCDE1234F1Z5"
                   LeaveBox(uc.txtb_gstin_number)
                   Ui.Press("OK")
                   ' With the GSTIN right, the save now refuses the two-digit mobile 98, and no
                   ' supplier is stored.
                   uc.btn_save.PerformClick()
                   Assert.Equal("Enter a valid mobile no..", Ui.Messages.Last())
                   Assert.Equal(0, main.dtsup.Rows.Count)
                   ' PAN refuses symbols; Aadhaar takes only the spaced twelve digits
                   Ui.Press("OK")
                   ' The - is taken out of the PAN; then a twelve-digit Aadhaar in spaced form is
                   ' accepted on leaving.
                   Type(uc.txtb_pannum, "ABCDE1234F-")
                   Assert.Equal("ABCDE1234F", uc.txtb_pannum.Text)
                   Type(uc.txtb_aadharnum, "1234 5678 9012")
                   LeaveBox(uc.txtb_aadharnum)
                   ' 1234 5678 90x is refused when the box is left.
                   uc.txtb_aadharnum.Text = "1234 5678 90x"
                   Ui.Press("OK")
                   LeaveBox(uc.txtb_aadharnum)
                   Assert.Equal("Enter valid aadhar no.", Ui.Messages.Last())
                   ' reset clears the screen
                   uc.btn_reset.PerformClick()
                   ' Reset also clears the state code and proposes SUP1 again, since no supplier
                   ' was saved.
                   Assert.Equal("", uc.txtb_suppliername.Text & uc.txtb_mobile.Text & uc.txtb_gstin_number.Text & uc.txtb_statecode.Text)
                   Assert.Equal("SUP1", uc.txtb_suppliercode.Text)
               End Sub)
    End Sub
End Class
