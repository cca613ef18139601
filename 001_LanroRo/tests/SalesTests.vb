' Drives the sales screens of the main form end to end through their own controls, then checks the
' results. Each test builds a company with units, stock and customers, fills in a bill as a user
' would, clicks buttons, and reads back grids, text boxes, data tables, report text and exported
' CSV files. SalesOpen seeds the tables and settings, SalesCustomerPick and SalesLine enter a
' bill, and SalesLeave raises the Leave events the screen reacts to. All control work runs inside
' Ui.Run and is copied into local variables, which are asserted after Run returns. Each Ui.Press
' comes before the click that brings up the prompt it answers.
Imports LanroRo.My

''' <summary>Jobs 11–13: the sales bill, sales history and returns, sales analysis.</summary>
Public Class SalesTests

    ''' <summary>
    ''' A fresh gold start whose company is in Kerala (state code 32), with units (BOX of 10 PKT,
    ''' PCS), stock (18 BOX "Rice 5kg" at 250 with 5% GST, 100 PCS "Soap" at 30 with 18% GST) and
    ''' two customers: "Anil Kumar" in Kerala and "Beena Traders" in Tamil Nadu with a GSTIN.
    ''' </summary>
    Private Shared Function SalesOpen() As LanroRo.frmMain
        ' The settings are written after the main form opens but before the sales menu click at
        ' the end, so the sales screen is shown with them in place. Tests that need another value,
        ' such as show_expired or a credit limit, set it themselves afterwards.
        Dim main = Program.OpenMain("gold")
        With MySettings.Default
            .gst_no = "32ABCDE1234F1Z5"
            .savePrint = "no"
            .rptPos = ""
            .rpt_select = "1"
            .creadited_amount = ""
            .creadited_bill_no = ""
            .show_expired = ""
        End With
        Dim cmp = MySettings.Default.company_selected
        ' Unit rows are given positionally: the id as Nothing, then the unit, its sub-unit, the
        ' sub-units per unit and the company. BOX holds 10 PKT, and PCS has no sub-unit.
        main.dtunit.Rows.Add(Nothing, "BOX", "PKT", "10", cmp)
        main.dtunit.Rows.Add(Nothing, "PCS", "", "", cmp)
        SalesStock(main, "ITEM1", "Rice 5kg", "BOX", "PKT", "5", "18", "250")
        SalesStock(main, "ITEM2", "Soap", "PCS", "", "18", "100", "30")
        SalesCustomer(main, "CUS1", "Anil Kumar", "MG Road", "", "Kerala", "32")
        SalesCustomer(main, "CUS2", "Beena Traders", "Anna Salai", "33ABCDE1234F1Z5", "Tamil Nadu", "33")
        ' The menu is clicked only after every unit, stock and customer row exists, so the screen
        ' opens on the seeded data.
        main.menu_sales.PerformClick()
        Return main
    End Function

    Private Shared Function SalesStock(main As LanroRo.frmMain, code$, name$, unit$, subunit$, gst$, qty$, price$) As DataRow
        Dim r = main.dtstock.NewRow()
        ' Every string column first gets "N.A", so columns this helper does not set are not left
        ' null. The assignments below then overwrite the columns the tests depend on.
        For Each c As DataColumn In main.dtstock.Columns
            If c.DataType Is GetType(String) Then r(c) = "N.A"
        Next
        r("item_code") = code : r("item_name") = name : r("unit") = unit : r("subunit") = subunit : r("gst") = gst
        ' The sub-unit stock is the unit count times 10, matching the BOX row of 10 PKT. For
        ' example, 18 BOX of Rice gives 180 PKT, while Soap, with no sub-unit, gets "0".
        r("qty_unit") = qty : r("qty_subunit") = If(subunit = "", "0", CStr(Val(qty) * 10)) : r("sale_price") = price
        ' Both price groups repeat the sale price, so a line's price does not depend on which
        ' group the customer is in.
        r("prcgrpb") = price : r("prcgrpc") = price : r("pur_price") = "1" : r("deadstock") = "no" : r("itemsize") = "-"
        r("cmpny_name") = MySettings.Default.company_selected : r("hsn_code") = "1006" : r("item_exp_chk") = "no"
        r("item_serial_chk") = "no" : r("disc") = "0"
        main.dtstock.Rows.Add(r)
        Return r
    End Function

    Private Shared Sub SalesCustomer(main As LanroRo.frmMain, code$, name$, addr$, gstin$, state$, statecode$)
        Dim r = main.dtcust.NewRow()
        For Each c As DataColumn In main.dtcust.Columns
            ' Customers are filled the same way: "N.A" in every string column, then the named
            ' fields. Every seeded customer is put in "Group A" under the selected company.
            If c.DataType Is GetType(String) Then r(c) = "N.A"
        Next
        r("cust_code") = code : r("cust_name") = name : r("addr") = addr : r("gstin") = gstin : r("state") = state
        r("state_code") = statecode : r("cust_type") = "Group A" : r("cmpny_name") = MySettings.Default.company_selected
        main.dtcust.Rows.Add(r)
    End Sub

    ''' <summary>Picks a suggestion of the customer box, as a user picks "name  (address)".</summary>
    Private Shared Sub SalesCustomerPick(main As LanroRo.frmMain, suggestion$)
        ' A suggestion has the form "name  (address)", with two spaces, exactly as the box offers
        ' it. Setting the text alone raises no Leave, so the GSTIN box's Leave is raised next, as
        ' when a user tabs through it.
        main.UcSales1.txtcustname.Text = suggestion
        SalesLeave(main.UcSales1.txtgstin)
    End Sub

    ''' <summary>Picks an item suggestion "name  (code)", types quantity and discount, presses Add.</summary>
    Private Shared Sub SalesLine(main As LanroRo.frmMain, item$, qty$, Optional disc$ = "0")
        With main.UcSales1
            .txtitemname.Text = item
            .txtqty.Text = qty
            ' Leaving the quantity box comes before the discount is typed and Add is pressed. The
            ' screen therefore handles the quantity, including the stock check, before the line is
            ' added.
            SalesLeave(.txtqty)
            .txtdisc.Text = disc
            .btnadd.PerformClick()
        End With
    End Sub

    ''' <summary>Focus leaving a box, as when the user tabs on.</summary>
    Private Shared Sub SalesLeave(c As Control)
        ' OnLeave is a protected member of Control, so it is reached by reflection. It raises the
        ' control's Leave event without moving focus, which a hidden test window could not do
        ' reliably.
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>The next showing of a report window (a fresh default instance): its text, then it closes.</summary>
    Private Shared Function SalesReport(Of T As Form)(make As Func(Of T)) As Func(Of String)
        ' The text stays Nothing until the form is shown. The returned function reads the captured
        ' variable, so it must be called after Ui.Run has let the form appear.
        Dim text As String = Nothing
        Dim f = make()
        ' On Shown, the text of every non-empty text box is joined with line feeds, and the form
        ' is closed at once so the test goes on.
        AddHandler f.Shown, Sub()
                                text = String.Join(vbLf, SalesTexts(f))
                                f.Close()
                            End Sub
        Return Function() text
    End Function

    Private Shared Iterator Function SalesTexts(c As Control) As IEnumerable(Of String)
        For Each k As Control In c.Controls
            ' The search is depth first: a control's own text box text comes before the texts
            ' nested inside it, and this repeats at every level.
            If TypeOf k Is TextBox AndAlso k.Text <> "" Then Yield k.Text
            For Each t In SalesTexts(k)
                Yield t
            Next
        Next
    End Function

    Private Shared Function SalesCsv(name$) As String
        ' The data folder is searched recursively and the first match wins. If there is no match,
        ' an empty string is returned, so Contains and StartsWith fail with a clear message
        ' instead of throwing.
        Dim f = IO.Directory.GetFiles(Program.DataFolder, name, IO.SearchOption.AllDirectories)
        Return If(f.Length = 0, "", IO.File.ReadAllText(f(0)))
    End Function

    <Fact>
    Public Sub NewBillSplitsGstByPlaceOfSupplySavesPrintsAndKeepsAfterRestart()
        ' Results are kept in outer variables because the assertions run after Ui.Run. main2 holds
        ' the form created after the restart, and its tables are read once Run has finished.
        Dim report As Func(Of String) = Nothing
        Dim cgst$ = "", igst$ = "", grand1$ = "", grand2$ = ""
        Dim expiring As New List(Of String)
        Dim main2 As LanroRo.frmMain = Nothing
        Ui.Run(Sub()
                   Dim main = SalesOpen()
                   Dim s = main.UcSales1
                   ' Anil Kumar is in Kerala like the company, so his bill takes the CGST and SGST
                   ' path. Beena Traders later takes the other-state path.
                   SalesCustomerPick(main, "Anil Kumar  (MG Road)")
                   SalesLine(main, "Rice 5kg  (ITEM1)", "2")
                   ' Soap gets 5 % off, which is where the 7.5 in the worked total comes from: 5 %
                   ' of 5 × 30.
                   SalesLine(main, "Soap  (ITEM2)", "5", "5")
                   s.cmbpay.SelectedItem = "Cash"
                   cgst = s.txtcgst.Text & "/" & s.txtsgst.Text & "/" & s.txtigst.Text
                   grand1 = s.txtgrndtot.Text
                   report = SalesReport(Function()
                                            ' Setting the default instance to Nothing makes
                                            ' My.Forms build a new form on the next read. The
                                            ' Shown handler is therefore attached to the instance
                                            ' that save is about to show.
                                            MyProject.Forms.frm_sale_cust = Nothing
                                            Return MyProject.Forms.frm_sale_cust
                                        End Function)
                   ' "Yes" answers the print prompt of this save, so the report is shown; the
                   ' second bill answers "No" and prints nothing.
                   Ui.Press("Yes")
                   s.btnsave.PerformClick()
                   ' New clears the screen for a second bill under the same settings.
                   s.btnnew.PerformClick()
                   SalesCustomerPick(main, "Beena Traders  (Anna Salai)")
                   SalesLine(main, "Soap  (ITEM2)", "10")
                   s.cmbpay.SelectedItem = "Cash"
                   igst = s.txtcgst.Text & "/" & s.txtsgst.Text & "/" & s.txtigst.Text
                   grand2 = s.txtgrndtot.Text
                   Ui.Press("No")
                   s.btnsave.PerformClick()
                   ' Milk is added with an expiry date after both bills are saved and show_expired
                   ' is turned on. Its expiry list entry can only appear once the app is restarted
                   ' and the user logs in again.
                   Dim expiry = SalesStock(main, "ITEM3", "Milk", "PCS", "", "5", "4", "20")
                   expiry("item_exp_chk") = "yes" : expiry("item_exp") = "20-Dec-26"
                   MySettings.Default.show_expired = "yes"
                   main.Close()
                   ' The restart reloads everything from storage. The bill, ledger and stock
                   ' checks on main2 therefore show what was persisted, not what was held in
                   ' memory.
                   Program.Restart()
                   Program.LogIn("owner", "pw1", "ADMIN")
                   main2 = MyProject.Forms.frmMain
                   ' Cells 1 and 3 of each expiry row are joined as "name date". The expected
                   ' single entry shows that only Milk is listed.
                   For Each r As DataGridViewRow In main2.Uc_item_exp1.dgvitems_exp.Rows
                       expiring.Add(CStr(r.Cells(1).Value) & " " & CStr(r.Cells(3).Value))
                   Next
               End Sub)
        ' Same state: the line taxes (25 and 25.65 after 5% off 150) split into CGST and SGST;
        ' 650 − 7.5 + 50.65 = 693.15 rounds to 693.
        Assert.Equal("25.33/25.33/0", cgst)
        Assert.Equal("693", grand1)
        ' Other state: all of 10 × 30 × 18% as IGST.
        Assert.Equal("0.00/0.00/54.00", igst)
        Assert.Equal("354", grand2)
        Assert.Contains("LanroRo.sal_report_1.rdlc", report())
        Assert.Contains("cgstp = 25.33", report())
        Assert.Contains("grdp = 693", report())
        Assert.Contains("Soap", report())
        Dim bill1 = main2.dtsaleinfo.Select("cust_name = 'Anil Kumar'").Single()
        ' The paymode, bill_to and total GST are read together with the grand total from the
        ' header row of the home bill.
        Assert.Equal({"693", "Cash", "Home", "50.65"}, {bill1("grnd_tot"), bill1("paymode"), bill1("bill_to"), bill1("tot_gst_val")})
        Assert.Equal("354", main2.dtsaleinfo.Select("cust_name = 'Beena Traders'").Single()("grnd_tot"))
        Assert.Equal(2, main2.dtsaledet.Select("invoice_no = '" & bill1("invoice_no") & "'").Length)
        ' The ledger rows of bill 1 are mapped, Sales to its debit and any other row to its
        ' credit. The two values are expected to be equal, so the sale and its cash payment
        ' balance at 693.
        Assert.Equal({"693", "693"}, main2.dtcustled.Select("invoice_no = '" & bill1("invoice_no") & "'").Select(Function(r) CStr(If(r("description") = "Sales", r("debit"), r("credit")))))
        ' Rice falls from 18 to 16 after the 2 sold; Soap falls from 100 by 5 and then 10 to 85.
        Assert.Equal("16", main2.dtstock.Select("item_code = 'ITEM1'").Single()("qty_unit"))
        Assert.Equal("85", main2.dtstock.Select("item_code = 'ITEM2'").Single()("qty_unit"))
        ' The home bill is expected in the B2CS export. The other-state bill's B2B line begins
        ' with the GSTIN picked with Beena Traders.
        Assert.Contains("OE ,N.A , , 650", SalesCsv("B2CS.csv"))
        Assert.StartsWith("33ABCDE1234F1Z5 , ", SalesCsv("B2B.csv"))
        Assert.Equal({"Milk 20-Dec-26"}, expiring)
    End Sub
    <Fact>
    Public Sub BillOfANewCustomerIsSavedModifiedThenDeleted()
        Dim before$ = "", after$ = "", ledger$ = "", stock$ = "", customer$ = "", left As Integer = -1
        Ui.Run(Sub()
                   Dim main = SalesOpen()
                   Dim s = main.UcSales1
                   ' a customer not known yet is added on save
                   s.txtcustname.Text = "Chitra"
                   s.txtbilladr.Text = "Park Street"
                   s.cmbstate.SelectedItem = "Kerala"
                   SalesLine(main, "Soap  (ITEM2)", "5")
                   s.cmbpay.SelectedItem = "Cash"
                   Ui.Press("No")
                   s.btnsave.PerformClick()
                   customer = String.Join(" ", main.dtcust.Select("cust_name = 'Chitra'").Select(Function(r) r("cust_code") & " " & r("state_code")))
                   Dim bill = main.dtsaleinfo.Rows(0)("invoice_no")
                   before = main.dtsaleinfo.Rows(0)("grnd_tot")
                   ' "Yes" confirms switching to modify mode. The bill is then chosen from the
                   ' bill number list, and the other charge is entered with its Leave raised so
                   ' the total is worked out again.
                   Ui.Press("Yes")
                   s.btnmodify.PerformClick()
                   s.cmb_billno.SelectedItem = bill
                   s.txtother.Text = "50"
                   SalesLeave(s.txtother)
                   Ui.Press("No")
                   s.btnmod.PerformClick()
                   after = main.dtsaleinfo.Rows(0)("grnd_tot")
                   ledger = main.dtcustled.Select("description = 'Sales'").Single()("debit")
                   stock = main.dtstock.Select("item_code = 'ITEM2'").Single()("qty_unit")
                   ' "OK" acknowledges the dialog that comes up on opening delete mode. "Yes" then
                   ' confirms the deletion of the chosen bill.
                   Ui.Press("OK")
                   s.btndel.PerformClick()
                   s.cmbdel.SelectedItem = bill
                   Ui.Press("Yes")
                   s.btndelete.PerformClick()
                   ' Select("") returns every row. A sum of 0 means both the header and its lines
                   ' were removed.
                   left = main.dtsaleinfo.Select("").Length + main.dtsaledet.Select("").Length
               End Sub)
        Assert.Equal("CUS3 32", customer)
        ' 5 × 30 + 18% = 177; the other charge of 50 makes 227.
        Assert.Equal("177", before)
        Assert.Equal("227", after)
        Assert.Equal("227", ledger)
        ' the 5 sold go back to stock and the 5 of the modified bill come out again
        Assert.Equal("95", stock)
        Assert.Equal(0, left)
    End Sub

    <Fact>
    Public Sub DiscountedBillWithChargesReopenedAndSavedUnchangedKeepsItsGstAndTotal()
        Dim saved$ = "", reopened$ = "", resaved$ = ""
        Ui.Run(Sub()
                   Dim main = SalesOpen()
                   Dim s = main.UcSales1
                   SalesCustomerPick(main, "Anil Kumar  (MG Road)")
                   SalesLine(main, "Rice 5kg  (ITEM1)", "3", "10")
                   SalesLine(main, "Soap  (ITEM2)", "2")
                   ' Each charge gets its own Leave, so the grand total is recalculated after
                   ' every one, as when a user tabs through the boxes.
                   s.txtfrchr.Text = "20" : SalesLeave(s.txtfrchr)
                   s.txtload.Text = "10" : SalesLeave(s.txtload)
                   s.txtother.Text = "5" : SalesLeave(s.txtother)
                   Ui.Press("No")
                   s.btnsave.PerformClick()
                   Dim bill = main.dtsaleinfo.Rows(0)
                   saved = bill("tot_gst_val") & " " & bill("grnd_tot")
                   Ui.Press("Yes")
                   s.btnmodify.PerformClick()
                   s.cmb_billno.SelectedItem = bill("invoice_no")
                   ' The reopened values are the first line's GST, 33.75 for the discounted Rice,
                   ' then the bill's GST total and grand total. These show the saved discount was
                   ' loaded back and not worked out again without it.
                   reopened = s.dgvbill.Rows(0).Cells("GST_VALUE").Value & " " & s.txttaxtot.Text & " " & s.txtgrndtot.Text
                   Ui.Press("No")
                   s.btnmod.PerformClick()
                   resaved = bill("tot_gst_val") & " " & bill("grnd_tot")
               End Sub)
        ' 3 × 250 less 10 % is 675 with 5 % GST 33.75; 2 × 30 with 18 % is 10.80: GST 44.55, and
        ' 675 + 60 + 44.55 = 779.55 → 780, with the charges 20 + 10 + 5 makes 815.
        Assert.Equal("44.55 815", saved)
        Assert.Equal("33.75 44.55 815", reopened)
        ' Saving the reopened bill without changes must leave the header's GST and total as they
        ' were first saved.
        Assert.Equal(saved, resaved)
    End Sub

    <Fact>
    Public Sub ChangedLineOfASavedBillIsWorkedOutAgain()
        Dim seen$ = ""
        Dim main As LanroRo.frmMain = Nothing
        Ui.Run(Sub()
                   main = SalesOpen()
                   Dim s = main.UcSales1
                   SalesCustomerPick(main, "Anil Kumar  (MG Road)")
                   SalesLine(main, "Soap  (ITEM2)", "5")
                   s.cmbpay.SelectedItem = "Cash"
                   Ui.Press("No")
                   s.btnsave.PerformClick()
                   Ui.Press("Yes")
                   s.btnmodify.PerformClick()
                   s.cmb_billno.SelectedItem = main.dtsaleinfo.Rows(0)("invoice_no")
                   ' The user types 6 over the line's quantity 5 and leaves the cell.
                   s.dgvbill.CurrentCell = s.dgvbill.Rows(0).Cells("viewqty")
                   s.dgvbill.Rows(0).Cells("viewqty").Value = "6"
                   GetType(DataGridView).GetMethod("OnCellEndEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(s.dgvbill, {New DataGridViewCellEventArgs(s.dgvbill.CurrentCell.ColumnIndex, 0)})
                   seen = String.Join("|", s.dgvbill.Rows(0).Cells("AMOUNT").Value, s.dgvbill.Rows(0).Cells("GST_VALUE").Value, s.txtgrndtot.Text)
                   Ui.Press("No")
                   s.btnmod.PerformClick()
               End Sub)
        ' 6 × 30 = 180 and 18 % GST 32.4: 212.4, rounded off to 212; the stock gives up one more.
        Assert.Equal("180|32.4|212", seen)
        Dim line = main.dtsaledet.Rows(0)
        ' Stock went 100 − 5 = 95 on the first save; modifying to 6 leaves 94.
        Assert.Equal({"6", "212", "94"}, {line("qty"), main.dtsaleinfo.Rows(0)("grnd_tot"), main.dtstock.Select("item_code = 'ITEM2'").Single()("qty_unit")})
    End Sub

    <Fact>
    Public Sub HistoryFindsPrintsReturnsAndDeletesSoldLines()
        Dim found As New List(Of String), pos As Func(Of String) = Nothing
        Dim soapDetail$ = "", soapStock$ = "", returned$ = "", bills As Integer = -1, analysis$ = ""
        Ui.Run(Sub()
                   Dim main = SalesOpen()
                   Dim s = main.UcSales1
                   SalesCustomerPick(main, "Anil Kumar  (MG Road)")
                   SalesLine(main, "Rice 5kg  (ITEM1)", "2")
                   SalesLine(main, "Soap  (ITEM2)", "5")
                   Ui.Press("No")
                   s.btnsave.PerformClick()
                   SalesCustomerPick(main, "Beena Traders  (Anna Salai)")
                   SalesLine(main, "Soap  (ITEM2)", "10")
                   ' The second bill is dated 30 days back, so the this-month and last-month
                   ' filters select different bills.
                   s.dtpbilldate.Value = Date.Today.AddDays(-30)
                   Ui.Press("No")
                   s.btnsave.PerformClick()
                   main.menu_saleshistory.PerformClick()
                   Dim h = main.Uc_salesHistory1
                   ' Each search adds its label with the grid's row count at that moment, giving
                   ' an ordered trace that is checked in one assertion.
                   Dim count = Sub(what$)
                                   found.Add(what & " " & h.dgv_saleshistry.RowCount)
                               End Sub
                   ' Bill 1 has two lines, so the customer search counts 2. Soap appears once in
                   ' each bill, so the item search also counts 2, and "all" shows 3 lines.
                   h.txtb_customername.Text = "Anil Kumar" : h.btn_seach.PerformClick() : count("customer")
                   h.txtb_customername.Text = "" : h.txtb_itemnm.Text = "Soap" : h.btn_seach.PerformClick() : count("item")
                   h.txtb_itemnm.Text = "" : h.txtinvoice.Text = "2" : h.btn_seach.PerformClick() : count("invoice")
                   h.btn_thismonth.PerformClick() : count("this month")
                   h.btn_lastmonth.PerformClick() : count("last month")
                   h.btn_Showall.PerformClick() : count("all")
                   ' print bill 1 again as the POS receipt
                   MySettings.Default.rptPos = "yes"
                   h.dgv_saleshistry.ClearSelection()
                   ' Row 1 is the Soap line of bill 1. Making it current is what tells print and
                   ' the double-click return which bill and line to use.
                   h.dgv_saleshistry.CurrentCell = h.dgv_saleshistry.Rows(1).Cells(0)
                   pos = SalesReport(Function()
                                         MyProject.Forms.frmPosReport = Nothing
                                         Return MyProject.Forms.frmPosReport
                                     End Function)
                   Ui.Press("Yes")
                   h.btn_print.PerformClick()
                   ' return 1 of the 5 Soap of bill 1
                   GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(h.dgv_saleshistry, {New DataGridViewCellEventArgs(0, 1)})
                   h.Uc_salesReturn1.txtbReturnedQnty.Text = "1"
                   Ui.Press("OK")
                   h.Uc_salesReturn1.btn_Update.PerformClick()
                   returned = h.Uc_salesReturn1.lblAmntReturn.Text
                   ' After returning 1 of 5, the sold line keeps 4. Stock goes from 85 back up to
                   ' 86, and the refund is 1 × 30.
                   soapDetail = main.dtsaledet.Select("invoice_no = '1' and item_name = 'Soap'").Single()("qty")
                   soapStock = main.dtstock.Select("item_code = 'ITEM2'").Single()("qty_unit")
                   ' delete the line of bill 2, its only line
                   h.btn_Showall.PerformClick()
                   h.dgv_saleshistry.ClearSelection()
                   ' After Show all, row 2 is the single line of bill 2. Deleting it leaves only
                   ' bill 1 in the header table.
                   h.dgv_saleshistry.Rows(2).Selected = True
                   Ui.Press("Yes")
                   h.btn_Delete.PerformClick()
                   bills = main.dtsaleinfo.Select("").Length
                   ' analysis of today's sales
                   main.menu_saleany.PerformClick()
                   main.Uc_salesAnalysisvb1.btnview.PerformClick()
                   analysis = String.Join(";", main.Uc_salesAnalysisvb1.dgv_salesForecast.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(" ", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))))
               End Sub)
        Assert.Equal({"customer 2", "item 2", "invoice 1", "this month 2", "last month 1", "all 3"}, found)
        Assert.Contains("invoicep = 1", pos())
        ' Bill 1 totals 2 × 250 + 5 % = 525 plus 5 × 30 + 18 % = 177, which makes 702.
        Assert.Contains("grndtotp = 702", pos())
        Assert.Contains("Soap", pos())
        Assert.True(IO.File.Exists(IO.Path.Combine(IO.Path.GetTempPath(), "barcodes1", "1.Jpeg")))
        Assert.Equal("30", returned)
        Assert.Equal("4", soapDetail)
        Assert.Equal("86", soapStock)
        Assert.Equal(1, bills)
        ' Cells of each analysis row are joined with spaces and rows with semicolons. Because bill
        ' 2 is deleted, Soap shows 4 sold, the 5 of bill 1 less the 1 returned.
        Assert.Equal("1 Rice 5kg 2 16 0;2 Soap 4 86 0", analysis)
    End Sub
    <Fact>
    Public Sub BillRefusesWhatItMustAndCountsSubUnitsChargesAndRoundOff()
        Dim noCustomer$ = "", overStock$ = "", subLine$ = "", grand$ = "", rows As Integer = -1, stock$ = "", cut$ = "", mended$ = ""
        Ui.Run(Sub()
                   Dim main = SalesOpen()
                   Dim s = main.UcSales1
                   ' no customer: the line is refused
                   SalesLine(main, "Soap  (ITEM2)", "2")
                   ' With no customer chosen, Add puts this error on the name box. The line is not
                   ' added, as the row count of 0 below shows.
                   noCustomer = s.ErrorProvider2.GetError(s.txtcustname)
                   SalesCustomerPick(main, "Anil Kumar  (MG Road)")
                   ' more than the stock: refused with the quantity in stock
                   Ui.Press("OK")
                   ' 150 is over the 100 Soap in stock. "OK" answers the warning, the line stays
                   ' out, and the quantity box is reset to the stock, with the price worked out
                   ' for it.
                   SalesLine(main, "Soap  (ITEM2)", "150")
                   rows = s.dgvbill.RowCount
                   overStock = s.txtqty.Text & " " & s.txtprice.Text
                   ' 1 BOX and 5 PKT of 10 to a BOX: 250 + 5 × 25, and 5% GST on it
                   SalesLine(main, "Rice 5kg  (ITEM1)", "1.5")
                   subLine = s.dgvbill.Rows(0).Cells("AMOUNT").Value & " " & s.dgvbill.Rows(0).Cells("GST_VALUE").Value
                   ' 375 + 18.75 = 393.75 → 394; freight 10.4 → 404.4 → 404; loading 5 → 409
                   s.txtfrchr.Text = "10.4" : SalesLeave(s.txtfrchr)
                   s.txtload.Text = "5" : SalesLeave(s.txtload)
                   grand = s.txtgrndtot.Text
                   Ui.Press("No")
                   s.btnsave.PerformClick()
                   stock = main.dtstock.Select("item_code = 'ITEM1'").Single()("qty_subunit")
                   SalesCustomerPick(main, "Beena Traders  (Anna Salai)")
                   ' a line typed over the stock while the cursor is on another line is cut to the
                   ' stock; a quantity or price typed as letters is put back to 1 or 0
                   SalesLine(main, "Soap  (ITEM2)", "2")
                   SalesLine(main, "Rice 5kg  (ITEM1)", "1")
                   ' Each call sets a cell and raises the protected OnCellEndEdit by reflection,
                   ' so the grid handles the change as if the user had finished editing it.
                   Dim endEdit = Sub(row%, column$, text$)
                                     s.dgvbill.Rows(row).Cells(column).Value = text
                                     GetType(DataGridView).GetMethod("OnCellEndEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(s.dgvbill, {New DataGridViewCellEventArgs(s.dgvbill.Columns(column).Index, row)})
                                 End Sub
                   s.dgvbill.CurrentCell = s.dgvbill.Rows(0).Cells("viewqty")
                   Ui.Press("OK")
                   ' The edit is on row 1 (Rice) while the current cell stays on row 0, which is
                   ' the case the comment above describes.
                   endEdit(1, "viewqty", "30")
                   cut = CStr(s.dgvbill.Rows(1).Cells("viewqty").Value)
                   ' Text that is not a number in the quantity or price cell is expected to be put
                   ' back to 1 and 0 respectively.
                   endEdit(0, "viewqty", "two")
                   endEdit(0, "PRICE", "x")
                   mended = s.dgvbill.Rows(0).Cells("viewqty").Value & " " & s.dgvbill.Rows(0).Cells("PRICE").Value
                   ' a bill number that another customer's bill has
                   s.txtbillno.Text = "1"
                   Ui.Press("OK")
                   SalesLeave(s.txtbillno)
               End Sub)
        Assert.Equal("Enter Customer details", noCustomer)
        ' The messages starting with "Only" or "Bill no" are filtered, and Reverse, Take(3),
        ' Reverse keeps the last three in the order they appeared.
        Assert.Equal({"Only 100 in stock.", "Only 17 in stock.", "Bill no. already exist."}, Ui.Messages.Where(Function(m) m.StartsWith("Only") Or m.StartsWith("Bill no")).Reverse().Take(3).Reverse())
        Assert.Equal("17", cut)
        Assert.Equal("1 0", mended)
        Assert.Equal(0, rows)
        ' the price is worked out for the 100 in stock at 30 each
        Assert.Equal("100 3000.00", overStock)
        Assert.Equal("375.00 18.75", subLine)
        Assert.Equal("409", grand)
        ' Rice started with 180 PKT; selling 1.5 BOX, which is 15 PKT, leaves 165.
        Assert.Equal("165", stock)
    End Sub

    <Fact>
    Public Sub CreditLimitsAndGstReturnRoutesOnSave()
        Dim bills As New List(Of Integer), types$ = "", rtgs$ = ""
        Ui.Run(Sub()
                   Dim main = SalesOpen()
                   Dim s = main.UcSales1
                   ' Generator is priced high enough that one unit with 18 % GST, 354000, is over
                   ' the 250000 that sends an other-state bill without a GSTIN to B2CL.
                   SalesStock(main, "ITEM9", "Generator", "PCS", "", "18", "5", "300000")
                   MySettings.Default.creadited_amount = "1000"
                   MySettings.Default.creadited_bill_no = "1"
                   ' Each credit attempt repeats the same steps: pick the customer, add one line,
                   ' choose Credit, enter the amount paid with its Leave, save, and then record
                   ' how many bills exist.
                   Dim credit = Sub(item$, paid$)
                                    SalesCustomerPick(main, "Anil Kumar  (MG Road)")
                                    SalesLine(main, item, "1")
                                    s.cmbpay.SelectedItem = "Credit"
                                    s.txtpaid.Text = paid
                                    SalesLeave(s.txtpaid)
                                    s.btnsave.PerformClick()
                                    ' A bill count that stays at 1 shows that the save was
                                    ' refused.
                                    bills.Add(main.dtsaleinfo.Rows.Count)
                                End Sub
                   ' 1 Soap is 35.40 → 35 on credit: within 1000 and the first credit bill
                   Ui.Press("No")
                   credit("Soap  (ITEM2)", "0")
                   ' a second credit bill is one too many
                   Ui.Press("OK")
                   credit("Soap  (ITEM2)", "0")
                   s.btnnew.PerformClick()
                   ' a home bill of 354000 leaves 352000 unpaid: over the limit
                   MySettings.Default.creadited_bill_no = "5"
                   Ui.Press("OK")
                   credit("Generator  (ITEM9)", "2000")
                   s.btnnew.PerformClick()
                   ' RTGS needs its reference number before it saves
                   SalesCustomerPick(main, "Anil Kumar  (MG Road)")
                   SalesLine(main, "Soap  (ITEM2)", "1")
                   s.cmbpay.SelectedItem = "RTGS"
                   Ui.Press("OK")
                   ' The first RTGS save, without a reference, is refused and its count recorded.
                   ' The second, after the reference and bank are filled in, saves.
                   s.btnsave.PerformClick()
                   bills.Add(main.dtsaleinfo.Rows.Count)
                   s.Uc_RTGS1.txtbNo.Text = "UTR123"
                   s.Uc_RTGS1.txtbbankno.Text = "SBI"
                   Ui.Press("No")
                   s.btnsave.PerformClick()
                   ' The RTGS bill keeps its reference and bank, and the bank account ledger row
                   ' takes the bill's 35 as credit.
                   rtgs = String.Join(" ", main.dtsaleinfo.Select("paymode = 'RTGS'").Select(Function(r) r("ref_no") & " " & r("bank_name"))) & " " & main.dtcustled.Select("particular = 'Bank Account'").Single()("credit")
                   ' the same as a cash bill goes to B2CS: a home bill, whatever its total
                   SalesCustomerPick(main, "Anil Kumar  (MG Road)")
                   SalesLine(main, "Generator  (ITEM9)", "1")
                   Ui.Press("No")
                   s.btnsave.PerformClick()
                   ' to another state without a GSTIN and over 250000: B2CL
                   SalesCustomerPick(main, "Beena Traders  (Anna Salai)")
                   s.txtgstin.Text = ""
                   SalesLine(main, "Generator  (ITEM9)", "1")
                   Ui.Press("No")
                   s.btnsave.PerformClick()
                   ' The last two return-route rows are read in save order: the home Generator
                   ' bill as OE, then the other-state bill with its GSTIN cleared as B2CL.
                   types = String.Join(" ", main.puras.Rows.Cast(Of DataRow).Reverse().Take(2).Reverse().Select(Function(r) CStr(r("trans_type"))))
               End Sub)
        ' The count stays at 1 across all four recorded saves, so the second credit bill, the
        ' over-limit bill and the RTGS bill without a reference were each refused.
        Assert.Equal({1, 1, 1, 1}, bills)
        Assert.Equal("Please Enter Your Reference No.", Ui.Messages.Last(Function(m) m.StartsWith("Please Enter")))
        Assert.Equal("UTR123 SBI 35", rtgs)
        Assert.Equal({"No. of Credited bill Exceeded.", "Credit Limit Already Exceeded."}, Ui.Messages.Where(Function(m) m.Contains("Exceeded")).Reverse().Take(2).Reverse())
        Assert.Contains("OE ,N.A , , 300000", SalesCsv("B2CS.csv"))
        Assert.Contains(" ,  354000 , N.A , , 300000", SalesCsv("B2CL.csv"))
        Assert.Equal("OE B2CL", types)
    End Sub
    <Fact>
    Public Sub SilverEditionBillsItemsOfTheItemListWithoutStock()
        Dim header As DataRow = Nothing, lines As Integer = -1, cgst$ = "", units$ = "", discount$ = ""
        Ui.Run(Sub()
                   ' The silver edition bills from the item list, dtitem, instead of stock. Its
                   ' rows are added positionally, with "N.A." as the company.
                   Dim main = Program.OpenMain("silver")
                   MySettings.Default.savePrint = "no"
                   main.dtunit.Rows.Add(Nothing, "PCS", "", "", "N.A.")
                   ' Soap is priced 30 with 18 % GST. 5 of them make 150 and 27 GST, which splits
                   ' into 13.50 each for CGST and SGST, and the bill rounds to 177.
                   main.dtitem.Rows.Add(Nothing, "ITEM1", "Soap", "3401", "PCS", "30", "18", "N.A", "N.A.", "-", "", "", "")
                   main.menu_sales.PerformClick()
                   Dim s = main.UcSales1
                   s.txtcustname.Text = "Anil Kumar"
                   s.txtbilladr.Text = "MG Road"
                   s.cmbstate.SelectedItem = "Kerala"
                   SalesLine(main, "Soap  (ITEM1)", "5")
                   cgst = s.txtcgst.Text & "/" & s.txtsgst.Text
                   units = CStr(s.dgvbill.Rows(0).Cells("QTY").Value) & "/" & CStr(s.dgvbill.Rows(0).Cells("qty_subunit").Value)
                   Ui.Press("No")
                   s.btnsave.PerformClick()
                   header = main.dtsaleinfo.Rows(0)
                   lines = main.dtsaledet.Select("invoice_no = '" & header("invoice_no") & "'").Length
                   ' 1 BOX and 6 PKT of 12 is 1.5 BOX: 10 % off 1.5 × 240, and 5 % GST on the rest
                   main.dtunit.Rows.Add(Nothing, "BOX", "PKT", "12", "N.A.")
                   main.dtitem.Rows.Add(Nothing, "ITEM2", "Rice", "1006", "BOX", "240", "5", "N.A", "N.A.", "-", "", "", "")
                   s.txtcustname.Text = "Anil Kumar"
                   s.txtbilladr.Text = "MG Road"
                   ' "1.6" is read as 1 BOX and 6 PKT. With 12 PKT to the BOX that is 1.5 BOX, so
                   ' 1.5 × 240 = 360, less 10 % is 36, and 5 % GST on 324 gives 16.2.
                   SalesLine(main, "Rice  (ITEM2)", "1.6", "10")
                   discount = s.dgvbill.Rows(0).Cells("discamt").Value & " " & s.dgvbill.Rows(0).Cells("GST_VALUE").Value
               End Sub)
        Assert.Equal("36 16.2", discount)
        Assert.Equal("13.50/13.50", cgst)
        ' the line keeps its whole units and sub-units apart, as in the other editions
        Assert.Equal("5/0", units)
        ' Silver invoice numbers have the form "BL/year/serial", and the header takes the company
        ' of the item rows.
        Assert.Equal({"BL/" & Date.Today.Year & "/1", "177", "N.A."}, {header("invoice_no"), header("grnd_tot"), header("cmpny_name")})
        Assert.Equal(1, lines)
    End Sub
End Class
