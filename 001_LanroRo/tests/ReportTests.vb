' Checks the account reports and the dashboard against a fixed set of bills, purchases, ledger
' lines and stock that ReportsOpenMain writes straight into the main form's tables. Each report
' check follows the same order: open the Accounts menu, press the report's button, set the range
' or choice on the screen it shows, then press view through ReportsView. ReportsView returns the
' report viewer's text and lets a test read the opened form before it closes. ReportsSale and
' ReportsPurchase build every bill from one header row, one item row and two ledger rows, and
' ReportsAdd stamps each row with the same company name. Expected figures are sums of these seeded
' amounts, so changing one seeded value changes several assertions.
Imports LanroRo.My

''' <summary>
''' Jobs 20 and 21: the account reports of the Accounts menu (uc_account -> report screen ->
''' report_module -> report form, shown through the report-viewer stand-in) and the dashboard. The
''' bills, purchases and ledger lines they report on are laid in the program's tables as the sales
''' and purchase modules write them: this month two bills (a credit bill of Anil Kumar, a cash bill
''' of Bina Stores) and two purchases (cash, credit) of Ravi Agencies, and an older credit bill of
''' Anil Kumar of 7007, two months back, that a range over this month must leave out.
''' </summary>
Public Class ReportTests
    ''' <summary>
    ''' Written into the company column of every seeded row by ReportsAdd, so all seeded data
    ''' belongs to one company.
    ''' </summary>
    Private Const Co As String = "Sai Traders"
    ''' <summary>
    ''' Sixty days back always falls before MonthStart, since no month has more than 31 days; the
    ''' older credit bill is dated here, so any range starting at MonthStart must leave it out.
    ''' </summary>
    Private Shared ReadOnly Old As Date = Date.Today.AddDays(-60)
    ''' <summary>
    ''' First day of the current month at midnight; most report checks move their From picker here
    ''' so both of today's bills and both purchases fall inside the range.
    ''' </summary>
    Private Shared ReadOnly MonthStart As New Date(Date.Today.Year, Date.Today.Month, 1)

    <Fact>
    Public Sub EachAccountReportShowsThisMonthsFigures()
        ' Collects the form name of each report checked; its count is compared with the number of
        ' reports queued below.
        Dim seen As New List(Of String)
        Ui.Run(Sub()
                   Dim main = ReportsOpenMain()
                   Dim acc = main.Uc_account1
                   ' button of uc_account, screen set-up, view button, report form, what the report shows
                   Dim reports As New List(Of Tuple(Of Button, Action, Button, String, String()))
                   ' Keeps each report's five parts together in one tuple; Item1 to Item5 in the
                   ' loop follow the order of the parameters here.
                   Dim add = Sub(b As Button, prepare As Action, view As Button, form As String, shows As String())
                                 reports.Add(Tuple.Create(b, prepare, view, form, shows))
                             End Sub
                   ' Only From is moved; To keeps whatever the screen set. 840 is today's two
                   ' payment credits (400 on the credit bill, 440 on the cash bill), 1620 is
                   ' today's two bill totals (1180 + 440), and 780 is their difference.
                   add(acc.btn_gen_led, Sub() main.Uc_gen_ledger1.dtpFrom.Value = MonthStart, main.Uc_gen_ledger1.btnView_report,
                       "General_Ledger", {"crep = 840", "debtp = 1620", "subcredebp = 780"})
                   ' 8627 is 7007 + 1180 + 440, the totals of all three bills in the state, the
                   ' older bill included.
                   add(acc.btn_credeb, Sub() main.Uc_creditordebrep1.cmbstate.SelectedItem = "Kerala", main.Uc_creditordebrep1.btnviewdeb,
                       "frm_debitor", {"cityp = Kerala", "amtp = 8627", "Anil Kumar", "Bina Stores"})
                   ' 1590 is the two purchase totals, 590 + 1000.
                   add(acc.btn_credeb, Sub() main.Uc_creditordebrep1.cmbstate.SelectedItem = "Kerala", main.Uc_creditordebrep1.btnviewcre,
                       "frm_creditor", {"amtpp = 1590", "Ravi Agencies"})
                   ' 780 is what remains on today's credit bill: a total of 1180 less 400 paid.
                   add(acc.btn_credit_note, Sub() main.Uc_credit_note1.dtpFrom.Value = MonthStart, main.Uc_credit_note1.btnView_report,
                       "frm_credit_note_rep", {"Anil Kumar", "9876543210", "780"})
                   add(acc.btn_sup_rep, Sub()
                                            main.Uc_stock_rep_supplier1.dtpFrom.Value = MonthStart
                                            main.Uc_stock_rep_supplier1.txtb_supname.Text = "Ravi Agencies"
                                        End Sub, main.Uc_stock_rep_supplier1.btnView_report,
                       "frm_Sourace_by_singal_Supplier_Reprt", {"Rice", "Sugar", "Ravi Agencies"})
                   add(acc.btn_trial, Sub() main.Uc_trial_balance1.dtpFrom.Value = MonthStart, main.Uc_trial_balance1.btnView_report,
                       "Trial_Balance", {"Cash Account", "Debit Account", "Credit Account"})
                   ' Both purchases must be listed, along with the Debit Account payment line
                   ' written for the credit purchase.
                   add(acc.btn_vendor_led, Sub()
                                               main.Uc_supplier_ledger1.dtpFrom.Value = MonthStart
                                               main.Uc_supplier_ledger1.txtb_name.Text = "Ravi Agencies"
                                           End Sub, main.Uc_supplier_ledger1.btnView_report,
                       "frm_supplier_rep", {"idP = SUP1", "AddressP = Market St", "P1", "P2", "Debit Account"})
                   ' 1180 is today's credit bill total, and its part payment is booked against
                   ' Credit Account.
                   add(acc.btn_party_ledger, Sub()
                                                 main.Uc_customer_ledger1.dtpFrom.Value = MonthStart
                                                 main.Uc_customer_ledger1.txtb_name.Text = "Anil Kumar"
                                             End Sub, main.Uc_customer_ledger1.btnView_report,
                       "frm_customer_rpt", {"idP = CUS1", "contactnoP = 9876543210", "1180", "Credit Account"})
                   add(acc.btn_gen_daybook, Sub() main.Uc_daybook1.dtpFrom.Value = MonthStart, main.Uc_daybook1.btnView_report,
                       "frm_daybook", {"crep = 840", "debtp = 1620", "subcredebp = 780"})
                   add(acc.btn_overall, Sub() main.Uc_overall_report1.dtpFrom.Value = MonthStart, main.Uc_overall_report1.btnsub,
                       "frm_overall_rep", {"Anil Kumar", "Bina Stores", "1180", "440"})
                   ' cp 840 is the amounts paid, 590 + 250; dp 750 is the unpaid part of the
                   ' credit purchase; cbp 90 is their difference.
                   add(acc.btn_pur_daybook, Sub() main.Uc_pur_daybook1.dtp_From.Value = MonthStart, main.Uc_pur_daybook1.btn_view,
                       "purchase_day_book", {"cp = 840", "dp = 750", "cbp = 90"})
                   add(acc.btn_cust_rep, Sub()
                                             main.Uc_Report_History1.dtpFrom.Value = MonthStart
                                             main.Uc_Report_History1.txtcust.Text = "Anil Kumar"
                                         End Sub, main.Uc_Report_History1.btnView_report,
                       "frm_customerwise_rep", {"Anil Kumar", "1180", "Credit"})
                   add(acc.btn_market, Sub()
                                           main.Uc_marketwise_rep1.dtpFrom.Value = MonthStart
                                           main.Uc_marketwise_rep1.cmbAddress.SelectedItem = "MG Road"
                                       End Sub, main.Uc_marketwise_rep1.btnView_report,
                       "frm_Marketwise_report", {"Anil Kumar", "MG Road", "Rice"})
                   ' Invoice 1 is today's credit bill, so its date, its item and its GST of 180
                   ' must appear.
                   add(acc.btn_datewiseSalesShort, Sub() main.Uc_sales_rep_in_detail1.txtb_invoice.Text = "1", main.Uc_sales_rep_in_detail1.btnView_report,
                       "frm_sale_report_details", {"idp = 1", Date.Today.ToShortDateString(), "Rice", "180"})
                   add(acc.btn_datewiseSalesDetail, Sub() main.Uc_sales_rep_in_short1.dtpFrom.Value = MonthStart, main.Uc_sales_rep_in_short1.btnView_report,
                       "frm_sale_rep_short", {"Rice", "Sugar"})
                   ' 780 is the credit bill's outstanding amount and 400 is its part payment.
                   add(acc.btn_party_payment, Sub()
                                                  main.Uc_party_payment1.dtpFrom.Value = MonthStart
                                                  main.Uc_party_payment1.txtb_name.Text = "Anil Kumar"
                                              End Sub, main.Uc_party_payment1.btnView_report,
                       "frm_Datewise_party_payment", {"Anil Kumar", "780", "400"})
                   ' 1400 is the two bills' amounts before GST (1000 + 400) and 220 is their GST
                   ' (180 + 40).
                   add(acc.btn_datewise_col, Sub() main.Uc_datewise_sales_report1.dtpFrom.Value = MonthStart, main.Uc_datewise_sales_report1.btnView_report,
                       "frm_date_wise_collectn_rpt", {"total_saleP = 1400", "1400.00", "220"})
                   ' 30 is today's sales of 1620 less the purchases of 1590.
                   add(acc.btn_DatewiseProfit, Sub() main.Uc_datewise_profit_rpt1.dtpFrom.Value = MonthStart, main.Uc_datewise_profit_rpt1.btnView_report,
                       "frm_Datewise_profit_rpt", {"total_profitP = 30", "1620", "1590"})

                   ' Order matters: the menu click shows the account screen, the report button
                   ' then shows the report's own screen, and only after that are its pickers and
                   ' fields set, before view is pressed.
                   For Each r In reports
                       main.menu_account.PerformClick()
                       r.Item1.PerformClick()
                       r.Item2.Invoke()
                       Dim form As String = Nothing
                       ' The form's name is taken inside the callback because the report form is
                       ' already closed when ReportsView returns.
                       Dim text = ReportsView(r.Item3, Sub(f) form = f.Name)
                       Assert.Equal(r.Item4, form)
                       For Each s In r.Item5
                           ' The failure message carries the whole viewer text, so a missing
                           ' figure can be compared with what the report did show.
                           Assert.True(text.Contains(s), form & " lacks " & s & ":" & vbLf & text)
                       Next
                       ' Debtors and creditors take no range: the older bill counts in amtp.
                       If Not form.StartsWith("frm_debitor") Then Assert.DoesNotContain("7007", text)
                       seen.Add(form)
                   Next
               End Sub)
        ' Confirms the loop went through all eighteen reports queued above.
        Assert.Equal(18, seen.Count)
    End Sub

    <Fact>
    Public Sub PurchaseDayBookCountsATwoItemBillOnce()
        Dim text$ = ""
        Ui.Run(Sub()
                   Dim main = ReportsOpenMain()
                   ' Adds a second line, 5 units of salt, to purchase P2, so the day book sees P2
                   ' as a two-line bill.
                   ReportsAdd(main.dtpurdet, "invoice_no", "P2", "item_name", "Salt", "item_code", "Salt", "qty_unit", "5", "gst", "18", "item_tot_amt", "100", "itemsize", "")
                   main.menu_account.PerformClick()
                   main.Uc_account1.btn_pur_daybook.PerformClick()
                   main.Uc_pur_daybook1.dtp_From.Value = MonthStart
                   text = ReportsView(main.Uc_pur_daybook1.btn_view)
               End Sub)
        ' Both lines of P2 are listed; its paid 250 and credit 750 count once, with P1's 590 cash.
        Assert.Contains("Salt", text)
        ' These are the same totals as with one line per bill, so summing paid and credit once per
        ' line would make them fail.
        For Each total In {"cp = 840", "dp = 750", "cbp = 90"}
            Assert.Contains(total, text)
        Next
    End Sub

    <Fact>
    Public Sub MarketWiseListsEachItemOfATwoItemBill()
        Dim rows As String() = Nothing
        Ui.Run(Sub()
                   Dim main = ReportsOpenMain()
                   ' Adds a second item line, 3 units of salt, to today's credit bill, invoice 1.
                   ReportsAdd(main.dtsaledet, "invoice_no", "1", "item_name", "Salt", "item_code", "Salt", "qty", "3", "price", "20", "gst", "5", "disc", "0",
                              "item_tot_amt", "63", "hsn_code", "2501", "itemsize", "")
                   main.menu_account.PerformClick()
                   main.Uc_account1.btn_market.PerformClick()
                   main.Uc_marketwise_rep1.dtpFrom.Value = MonthStart
                   main.Uc_marketwise_rep1.cmbAddress.SelectedItem = "MG Road"
                   ReportsView(main.Uc_marketwise_rep1.btnView_report)
                   ' Reads the table the report fills rather than the viewer text, so the check
                   ' sees each line with its quantity in row order.
                   rows = main.dtMarketwise_sale.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("item_name") & " " & r("qty"))).ToArray()
               End Sub)
        ' Rice 2 comes from the bill's seeded line and Salt 3 from the line added above, which
        ' gives one row per item line.
        Assert.Equal({"Rice 2", "Salt 3"}, rows)
    End Sub

    <Fact>
    Public Sub LowerEditionsSeeTheUpgradeNotice()
        Dim shown As Boolean
        Ui.Run(Sub()
                   ' Opens with the silver edition instead of the gold one that the other tests
                   ' use.
                   Dim main = Program.OpenMain("silver")
                   Ui.Press("Ask Me Later")
                   main.menu_account.PerformClick()
                   ' Under this edition the account screen must stay hidden after the menu click.
                   shown = main.Uc_account1.Visible
               End Sub)
        Assert.False(shown)
    End Sub

    <Fact>
    Public Sub RangesAreInclusiveBalancesDoNotCarryOverAndTrialBalanceSidesAgree()
        Dim sameDay, fromOld, first, second As String
        Dim trial As DataTable = Nothing
        Ui.Run(Sub()
                   Dim main = ReportsOpenMain()
                   ' Equal From and To take the single-day branch; From on the old bill's day keeps it.
                   main.menu_account.PerformClick()
                   main.Uc_account1.btn_party_ledger.PerformClick()
                   main.Uc_customer_ledger1.txtb_name.Text = "Anil Kumar"
                   ' With From and To both set to today, only the 1180 bill matches, even though
                   ' its stored date carries the current time.
                   main.Uc_customer_ledger1.dtpFrom.Value = Date.Today
                   main.Uc_customer_ledger1.dtpTo.Value = Date.Today
                   sameDay = ReportsView(main.Uc_customer_ledger1.btnView_report)
                   ' Moving From back to the older bill's exact date must take that bill in as
                   ' well, which shows that the From bound is inclusive.
                   main.Uc_customer_ledger1.dtpFrom.Value = Old
                   fromOld = ReportsView(main.Uc_customer_ledger1.btnView_report)
                   ' The general ledger's totals are this run's only, however often it is viewed.
                   main.menu_account.PerformClick()
                   main.Uc_account1.btn_gen_led.PerformClick()
                   main.Uc_gen_ledger1.dtpFrom.Value = MonthStart
                   ' Viewing twice in a row must give the same totals, so the second run adds
                   ' nothing on top of the first.
                   first = ReportsView(main.Uc_gen_ledger1.btnView_report)
                   second = ReportsView(main.Uc_gen_ledger1.btnView_report)
                   ' Trial balance: supplier payments on the debit side, customer receipts on the credit side.
                   main.menu_account.PerformClick()
                   main.Uc_account1.btn_trial.PerformClick()
                   main.Uc_trial_balance1.dtpFrom.Value = MonthStart
                   ReportsView(main.Uc_trial_balance1.btnView_report,
                               Sub(f) trial = CType(CType(f, LanroRo.Trial_Balance).report_tableBindingSource.DataSource, DataTable).Copy())
               End Sub)
        Assert.Contains("1180", sameDay)
        Assert.DoesNotContain("7007", sameDay)
        Assert.Contains("7007", fromOld)
        Assert.Contains("1180", fromOld)
        For Each total In {"crep = 840", "debtp = 1620", "subcredebp = 780"}
            Assert.Contains(total, first)
            Assert.Contains(total, second)
        Next
        ' Val turns each cell's text into a number and gives 0 for empty text. Debit is 590 paid
        ' on P1 plus 250 paid on P2; credit is 440 from the cash bill plus 400 paid on the credit
        ' bill; both come to 840.
        Dim debit = trial.Rows.Cast(Of DataRow).Sum(Function(r) Val(r("debit").ToString()))
        Dim credit = trial.Rows.Cast(Of DataRow).Sum(Function(r) Val(r("credit").ToString()))
        Assert.Equal(840.0, debit)
        Assert.Equal(debit, credit)
        ' Supplier rows come before customer rows, and within each side the Cash Account row is
        ' listed before the other row.
        Assert.Equal({"Cash Account", "Debit Account", "Cash Account", "Credit Account"}, trial.Rows.Cast(Of DataRow).Select(Function(r) r("particular").ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub EmptyRangesAndMissingChoicesGiveTheCodesMessages()
        Ui.Run(Sub()
                   Dim main = ReportsOpenMain()
                   ' Sets a range from 20 days back to 10 days back, which holds no seeded date:
                   ' the older bill is 60 days back and every other row is dated today.
                   Dim past = Sub(from As DateTimePicker, [to] As DateTimePicker)
                                  from.Value = Date.Today.AddDays(-20)
                                  [to].Value = Date.Today.AddDays(-10)
                              End Sub
                   Dim cases As New List(Of Tuple(Of Button, Action, Button))
                   cases.Add(Tuple.Create(main.Uc_account1.btn_gen_led, CType(Sub() past(main.Uc_gen_ledger1.dtpFrom, main.Uc_gen_ledger1.dtpTo), Action), main.Uc_gen_ledger1.btnView_report))
                   cases.Add(Tuple.Create(main.Uc_account1.btn_trial, CType(Sub() past(main.Uc_trial_balance1.dtpFrom, main.Uc_trial_balance1.dtpTo), Action), main.Uc_trial_balance1.btnView_report))
                   cases.Add(Tuple.Create(main.Uc_account1.btn_pur_daybook, CType(Sub() past(main.Uc_pur_daybook1.dtp_From, main.Uc_pur_daybook1.dtp_To), Action), main.Uc_pur_daybook1.btn_view))
                   cases.Add(Tuple.Create(main.Uc_account1.btn_DatewiseProfit, CType(Sub() past(main.Uc_datewise_profit_rpt1.dtpFrom, main.Uc_datewise_profit_rpt1.dtpTo), Action), main.Uc_datewise_profit_rpt1.btnView_report))
                   cases.Add(Tuple.Create(main.Uc_account1.btn_datewise_col, CType(Sub() past(main.Uc_datewise_sales_report1.dtpFrom, main.Uc_datewise_sales_report1.dtpTo), Action), main.Uc_datewise_sales_report1.btnView_report))
                   ' The cases from here on leave a required entry empty instead of giving an
                   ' empty range.
                   cases.Add(Tuple.Create(main.Uc_account1.btn_party_ledger, CType(Sub() main.Uc_customer_ledger1.txtb_name.Text = "", Action), main.Uc_customer_ledger1.btnView_report))
                   cases.Add(Tuple.Create(main.Uc_account1.btn_credeb, CType(Sub() main.Uc_creditordebrep1.cmbstate.SelectedIndex = -1, Action), main.Uc_creditordebrep1.btnviewdeb))
                   cases.Add(Tuple.Create(main.Uc_account1.btn_market, CType(Sub() main.Uc_marketwise_rep1.cmbAddress.SelectedIndex = -1, Action), main.Uc_marketwise_rep1.btnView_report))
                   cases.Add(Tuple.Create(main.Uc_account1.btn_datewiseSalesShort, CType(Sub() main.Uc_sales_rep_in_detail1.txtb_invoice.Text = "", Action), main.Uc_sales_rep_in_detail1.btnView_report))
                   Ui.Messages.Clear()
                   ' Each case must add exactly one message, so the list below lines up with the
                   ' cases in order: five empty ranges, then four missing entries.
                   For Each c In cases
                       main.menu_account.PerformClick()
                       c.Item1.PerformClick()
                       c.Item2.Invoke()
                       Ui.Press("OK")
                       c.Item3.PerformClick()
                   Next
               End Sub)
        Assert.Equal({"No result found.", "No result found.", "No result found.", "No result found.", "No result found.",
                      "Enter Customer.", "Select State.", "Select Address.", "Enter invoice no."}, Ui.Messages.ToArray())
    End Sub

    <Fact>
    Public Sub ResetPutsTheRangeBackToTodayAlsoAfterMidnight()
        Dim dates As New List(Of Date)
        Ui.Run(Sub()
                   Dim main = ReportsOpenMain()
                   main.menu_account.PerformClick()
                   main.Uc_account1.btn_gen_led.PerformClick()
                   ' To is moved three days back so that reset has something to undo.
                   main.Uc_gen_ledger1.dtpTo.Value = Date.Today.AddDays(-3)
                   main.Uc_gen_ledger1.btnReset.PerformClick()
                   dates.Add(main.Uc_gen_ledger1.dtpTo.Value)
                   ' The day book as the program left it open since yesterday: its cap is yesterday.
                   main.menu_account.PerformClick()
                   main.Uc_account1.btn_gen_daybook.PerformClick()
                   ' Value goes to yesterday before MaxDate drops to yesterday, so Value already
                   ' lies within the new cap.
                   main.Uc_daybook1.dtpFrom.Value = Date.Today.AddDays(-1)
                   main.Uc_daybook1.dtpFrom.MaxDate = Date.Today.AddDays(-1)
                   ' Reset must still bring From to today; a DateTimePicker refuses a Value above
                   ' its MaxDate, so the cap has to be raised for this to pass.
                   main.Uc_daybook1.btnReset.PerformClick()
                   dates.Add(main.Uc_daybook1.dtpFrom.Value)
               End Sub)
        Assert.Equal({Date.Today, Date.Today}, dates)
    End Sub

    <Fact>
    Public Sub DashboardShowsTodaysSalesItemsTransactionsAndChart()
        Dim sale, gst As String
        Dim trans, items As String()
        Dim points As String()
        Ui.Run(Sub()
                   Dim main = ReportsOpenMain()
                   main.menu_dash.PerformClick()
                   With main.Uc_dashboard1
                       Assert.True(.Visible)
                       sale = .lbltotsale.Text
                       gst = .lbltotgst.Text
                       ' Skips the grid's blank new row; cells 1, 2 and 4 give the item, quantity
                       ' and customer of each of today's bill lines.
                       trans = .dgvtranshistory.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value & " x" & r.Cells(2).Value & " " & r.Cells(4).Value)).ToArray()
                       items = .dgvitems.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value & " " & r.Cells(3).Value)).ToArray()
                       points = .Chart1.Series(0).Points.Select(Function(p) CStr(p.XValue & "=" & p.YValue)).ToArray()
                   End With
               End Sub)
        ' 1620 is 1180 + 440 and 220 is 180 + 40, from today's bills only; the older bill adds
        ' nothing.
        Assert.Equal("1620", sale)
        Assert.Equal("220", gst)
        Assert.Equal({"Rice x2 Anil Kumar", "Sugar x4 Bina Stores"}, trans)
        ' Only the stock item with 5 units is expected; the items with 50 units, and with 3 units
        ' marked deadstock, are left out.
        Assert.Equal({"Rice 5"}, items)
        ' Each chart point pairs a customer with the total of that customer's bill today.
        Assert.Equal({"Anil Kumar=1180", "Bina Stores=440"}, points)
    End Sub

    ''' <summary>A gold start with the customers, supplier, bills, purchases, ledger lines and stock.</summary>
    Private Shared Function ReportsOpenMain() As LanroRo.frmMain
        ' Seeds two customers in one state, one supplier, three bills, two purchases and three
        ' stock items; every test that needs data starts here.
        Dim main = Program.OpenMain("gold")
        ReportsAdd(main.dtcust, "cust_code", "CUS1", "cust_name", "Anil Kumar", "addr", "MG Road", "mob", "9876543210", "state", "Kerala")
        ReportsAdd(main.dtcust, "cust_code", "CUS2", "cust_name", "Bina Stores", "addr", "Beach Road", "mob", "9000000002", "state", "Kerala")
        ReportsAdd(main.dtsup, "sup_code", "SUP1", "sup_name", "Ravi Agencies", "addr", "Market St", "mob", "9123456780", "state", "Kerala")
        ' Invoice 0 is the older credit bill: 6500 plus 507 GST gives 7007, with nothing paid.
        ReportsSale(main, "0", Old, "CUS1", "Anil Kumar", "MG Road", "Credit", "6500", "507", "7007", "0", "Oil", "1", "4000", "8")
        ' Invoice 1: 1000 plus 180 GST gives 1180, with 400 paid, so 780 stays on credit.
        ReportsSale(main, "1", Date.Now, "CUS1", "Anil Kumar", "MG Road", "Credit", "1000", "180", "1180", "400", "Rice", "2", "500", "18")
        ' Invoice 2 is a cash bill of 440, paid in full.
        ReportsSale(main, "2", Date.Now, "CUS2", "Bina Stores", "Beach Road", "Cash", "400", "40", "440", "440", "Sugar", "4", "100", "10")
        ' P1 is paid in full at 590; P2 totals 1000 with 250 paid, which leaves 750 on credit.
        ReportsPurchase(main, "P1", "Cash", "590", "590", "Rice", "10")
        ReportsPurchase(main, "P2", "Credit", "1000", "250", "Sugar", "20")
        ReportsAdd(main.dtstock, "item_code", "IT1", "item_name", "Rice", "qty_unit", "5", "pur_price", "50", "gst", "18", "deadstock", "no")
        ReportsAdd(main.dtstock, "item_code", "IT2", "item_name", "Sugar", "qty_unit", "50", "pur_price", "40", "gst", "10", "deadstock", "no")
        ReportsAdd(main.dtstock, "item_code", "IT3", "item_name", "Oil", "qty_unit", "3", "pur_price", "90", "gst", "8", "deadstock", "yes")
        Return main
    End Function

    ''' <summary>A bill as Sales_module saves it: header, one line, the sale debit and the payment credit.</summary>
    Private Shared Sub ReportsSale(main As LanroRo.frmMain, no As String, day As Date, code As String, name As String, addr As String, pay As String,
                                   amt As String, gst As String, total As String, paid As String, item As String, qty As String, price As String, rate As String)
        ReportsAdd(main.dtsaleinfo, "invoice_no", no, "inv_date", day, "cust_code", code, "cust_name", name, "bill_addr", addr, "tot_gst_val", gst,
                   "tot_amt", amt, "grnd_tot", total, "paymode", pay, "paid", paid, "credit", CStr(Val(total) - Val(paid)), "deadstock", "no")
        ' The single item line carries the bill's grand total as its amount.
        ReportsAdd(main.dtsaledet, "invoice_no", no, "item_name", item, "item_code", item, "qty", qty, "price", price, "gst", rate, "disc", "0",
                   "item_tot_amt", total, "hsn_code", "1006", "itemsize", "")
        ' The sale itself is a debit of the whole total against the customer.
        ReportsAdd(main.dtcustled, "invoice_no", no, "inv_date", day, "cust_code", code, "cust_name", name, "description", "Sales", "particular", name,
                   "credit", "0", "debit", total)
        ' The payment line credits the whole total on a cash bill but only the paid part on a
        ' credit bill, under Cash Account or Credit Account.
        ReportsAdd(main.dtcustled, "invoice_no", no, "inv_date", day, "cust_code", code, "cust_name", name, "description", "Payment",
                   "particular", If(pay = "Cash", "Cash Account", "Credit Account"), "credit", If(pay = "Cash", total, paid), "debit", "0")
    End Sub

    ''' <summary>A purchase of today as Purchase_module saves it, with its two supplier ledger lines.</summary>
    Private Shared Sub ReportsPurchase(main As LanroRo.frmMain, no As String, pay As String, total As String, paid As String, item As String, qty As String)
        ' Dated now, so purchases always fall inside today's range and this month's range.
        ReportsAdd(main.dtpurinfo, "invoice_no", no, "inv_date", Date.Now, "sup_code", "SUP1", "sup_name", "Ravi Agencies", "bill_addr", "Market St",
                   "grnd_tot", total, "paymode", pay, "paid", paid, "credit", CStr(Val(total) - Val(paid)))
        ReportsAdd(main.dtpurdet, "invoice_no", no, "item_name", item, "item_code", item, "qty_unit", qty, "gst", "18", "item_tot_amt", total, "itemsize", "")
        ' The purchase total is credited to the supplier; the line's description reads Sales, as
        ' in the sale ledger.
        ReportsAdd(main.dtsupled, "invoice_no", no, "inv_date", Date.Now, "sup_code", "SUP1", "sup_name", "Ravi Agencies", "description", "Sales",
                   "particular", "Ravi Agencies", "credit", total, "debit", "0")
        ' The paid amount is debited, under Cash Account for a cash purchase and Debit Account
        ' otherwise, so P2's 250 goes to the Debit Account side.
        ReportsAdd(main.dtsupled, "invoice_no", no, "inv_date", Date.Now, "sup_code", "SUP1", "sup_name", "Ravi Agencies", "description", "Payment",
                   "particular", If(pay = "Cash", "Cash Account", "Debit Account"), "credit", "0", "debit", paid)
    End Sub

    ''' <summary>
    ''' Fills one new row from name-value pairs. The company column is set first, so a pair that
    ''' names it overrides it. Pairs must come in an even number, otherwise reading the last value
    ''' runs past the array and throws. Columns that are not named keep the new row's defaults.
    ''' </summary>
    Private Shared Sub ReportsAdd(table As DataTable, ParamArray pairs() As Object)
        Dim row = table.NewRow()
        row("cmpny_name") = Co
        For i = 0 To pairs.Length - 1 Step 2
            row(CStr(pairs(i))) = pairs(i + 1)
        Next
        ' The row is added only after every column is set, so a bad column name throws before the
        ' table changes.
        table.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Presses a view button whose report form opens modally; returns the text the report viewer
    ''' shows, lets read look at the form, then closes it as a user would, and pauses as a user
    ''' would before the next click, long enough for Ui to see the dialog gone (the next view may
    ''' show the same form again).
    ''' </summary>
    Private Shared Function ReportsView(view As Button, Optional read As Action(Of Form) = Nothing) As String
        Dim text As String = Nothing
        Ui.Answer(Sub(f)
                      text = ReportsViewerText(f)
                      If read IsNot Nothing Then read(f)
                      f.Close()
                  End Sub)
        view.PerformClick()
        ' Keeps the message loop running for 150 ms in 10 ms steps, so the closed form is fully
        ' gone before the caller's next click, which may open the same form again.
        Dim pause = Date.Now.AddMilliseconds(150)
        Do While Date.Now < pause
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        ' Stays Nothing when the callback never ran or when no report viewer was found on the
        ' form.
        Return text
    End Function

    Private Shared Function ReportsViewerText(parent As Control) As String
        For Each c As Control In parent.Controls
            ' The search is depth-first in control order and stops at the first report viewer. The
            ' text comes from the viewer's first child control, so a viewer without children would
            ' throw here.
            If TypeOf c Is Microsoft.Reporting.WinForms.ReportViewer Then Return c.Controls(0).Text
            Dim inner = ReportsViewerText(c)
            If inner IsNot Nothing Then Return inner
        Next
        ' Nothing tells the caller that this branch holds no viewer, so the search moves on to the
        ' next sibling.
        Return Nothing
    End Function
End Class
