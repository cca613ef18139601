' Tests the GST screens by filling the main form's tables with bills, driving the summary controls
' as a user would, and comparing grid rows, labels, messages and written CSV files with expected
' text. Sale, Purchase, Expense and ReturnRow add rows to frmMain's tables before a screen is
' shown. Raise fires protected event methods by reflection, and Rows flattens a grid into
' pipe-joined strings for comparison. Each test runs its screen work inside Ui.Run and asserts
' afterwards on the captured values. Bills dated the day before ThisMonth sit outside the chosen
' range and must be left out.
Imports System.Reflection
Imports LanroRo.My

''' <summary>
''' Job 19: the GSTR-1, GSTR-2 and GSTR-3B summaries with their detail views, and the GST return
''' CSV files. The bills are rows in the program's tables, laid out as its sales, purchase and
''' expense screens save them.
''' </summary>
Public Class GstTests
    ''' <summary>
    ''' First day of the current month; ThisMonth.AddDays(-1) is the last day of the previous month,
    ''' used for bills the range must exclude.
    ''' </summary>
    Private Shared ReadOnly ThisMonth As Date = New Date(Date.Today.Year, Date.Today.Month, 1)

    ''' <summary>
    ''' Adds three linked rows: the bill header, a customer row sharing the code "C-" plus the
    ''' invoice number, and one detail line. Amount and tax are stored as text with two decimals,
    ''' and the grand total is their sum.
    ''' </summary>
    Private Shared Sub Sale(invoice As String, day As Date, billTo As String, customer As String, gstin As String, amount As Double, tax As Double, Optional company As String = "Sai Traders")
        Dim main = MyProject.Forms.frmMain
        Dim r = main.dtsaleinfo.NewRow()
        r("bill_to") = billTo : r("invoice_no") = invoice : r("inv_date") = day : r("cmpny_name") = company
        r("cust_code") = "C-" & invoice : r("cust_name") = customer : r("gstin") = gstin
        r("tot_amt") = Format(amount, "0.00") : r("tot_gst_val") = Format(tax, "0.00") : r("grnd_tot") = Format(amount + tax, "0.00")
        main.dtsaleinfo.Rows.Add(r)
        Dim c = main.dtcust.NewRow()
        c("cust_code") = "C-" & invoice : c("cust_name") = customer : c("gstin") = gstin : c("taxableType") = "N.A"
        ' The customer's state follows the bill side, one state for "Home" and another for any
        ' other value, so interstate bills get a different state.
        c("state") = If(billTo = "Home", "Kerala", "Tamil Nadu") : c("cmpny_name") = company
        main.dtcust.Rows.Add(c)
        Dim d = main.dtsaledet.NewRow()
        d("invoice_no") = invoice : d("item_name") = "Soap" : d("hsn_code") = "3401" : d("unit") = "PCS" : d("qty") = "5"
        ' The item's rate is worked back from the bill: 90 tax on 500 gives 90*100/500 = 18,
        ' formatted with no decimals.
        d("gst") = Format(tax * 100 / amount, "0") : d("item_tot_amt") = Format(amount, "0.00") : d("cmpny_name") = company
        main.dtsaledet.Rows.Add(d)
    End Sub

    ''' <summary>
    ''' Adds a purchase header and one detail line, but unlike Sale it adds no supplier row, and
    ''' every purchase has the same supplier name and company.
    ''' </summary>
    Private Shared Sub Purchase(invoice As String, day As Date, billFrom As String, gstin As String, amount As Double, tax As Double)
        Dim main = MyProject.Forms.frmMain
        Dim r = main.dtpurinfo.NewRow()
        r("bill_from") = billFrom : r("invoice_no") = invoice : r("inv_date") = day : r("cmpny_name") = "Sai Traders"
        r("sup_code") = "S-" & invoice : r("sup_name") = "Fresh Farms" : r("gstin") = gstin
        r("tot_amt") = Format(amount, "0.00") : r("tot_gst_val") = Format(tax, "0.00") : r("grnd_tot") = Format(amount + tax, "0.00")
        main.dtpurinfo.Rows.Add(r)
        Dim d = main.dtpurdet.NewRow()
        ' Purchase details use the qty_unit column where sales details use qty.
        d("invoice_no") = invoice : d("item_name") = "Rice 5kg" : d("hsn_code") = "1006" : d("unit") = "BOX" : d("qty_unit") = "10"
        d("gst") = Format(tax * 100 / amount, "0") : d("item_tot_amt") = Format(amount, "0.00") : d("cmpny_name") = "Sai Traders"
        main.dtpurdet.Rows.Add(d)
    End Sub

    ''' <summary>An expense as the expenses screen saves it (supplier without GSTIN: "Not registered").</summary>
    Private Shared Sub Expense(day As Date, billFrom As String, amount As Double, gst As String, rcmType As String)
        Dim main = MyProject.Forms.frmMain
        Dim r = main.dtexp.NewRow()
        ' The date is written as day, English month abbreviation and two-digit year whatever the
        ' thread culture is.
        r("inv_date") = day.ToString("dd-MMM-yy", Globalization.CultureInfo.InvariantCulture) : r("bill_from") = billFrom
        r("gstin") = "Not registered" : r("rcmType") = rcmType : r("gst") = gst : r("vat") = "N.A"
        r("tot_amt") = CStr(amount) : r("cmpny_name") = "Sai Traders" : r("particulars") = "Loading" : r("sup_name") = "N.A" : r("paymode") = "Cash"
        main.dtexp.Rows.Add(r)
    End Sub

    ''' <summary>The GST return row that saving a sales ("gstr1") or purchase ("gstr2") bill adds.</summary>
    Private Shared Sub ReturnRow(gstType As String, transType As String, gstin As String, invoice As String, day As Date, value As String, place As String, taxable As String)
        Dim main = MyProject.Forms.frmMain
        Dim r = main.puras.NewRow()
        r("gst_type") = gstType : r("trans_type") = transType : r("gstin") = gstin : r("invoice_no") = invoice
        ' The "/" in this pattern is the culture's date separator, and the export test expects the
        ' same dd/MM/yyyy text back in the CSV files.
        r("inv_date") = day.ToString("dd/MM/yyyy") : r("inv_val") = value : r("plc_supply") = place : r("taxable_value") = taxable
        main.puras.Rows.Add(r)
    End Sub

    ''' <summary>A double-click, a cell double-click or a key, raised on the control as the user's would be.</summary>
    Private Shared Sub Raise(control As Control, handler As String, e As EventArgs)
        ' Looks up a non-public instance method such as OnDoubleClick on the control's runtime
        ' type and invokes it with e; a misspelt handler name makes GetMethod return Nothing and
        ' the Invoke call fail.
        control.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>
    ''' Each grid row becomes one string of its cell values joined by "|", so whole rows can be
    ''' compared as text.
    ''' </summary>
    Private Shared Function Rows(grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))).ToArray()
    End Function

    <Fact>
    Public Sub Gstr1ShowsTheMonthsBillsByCategoryAndTheBriefSummaryOfEach()
        Dim summary As String() = Nothing, totals As String = "", small As String() = Nothing, b2b As String() = Nothing, brief As String = ""
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("gold")
                   Sale("1", Date.Now, "Away", "Beena Traders", "33AAACB1234C1Z9", 1000, 180)
                   Sale("2", Date.Now, "Home", "Anil Kumar", "N.A.", 500, 90)
                   ' Dated the day before the month starts, so the month's summary must not count
                   ' it.
                   Sale("3", ThisMonth.AddDays(-1), "Home", "Anil Kumar", "N.A.", 700, 126)
                   main.menu_gstr1.PerformClick()
                   With main.Uc_gst_return_summary1
                       .dtpFrom.Value = ThisMonth
                       .btnshow.PerformClick()
                       summary = Rows(.dgv_gst_summary)
                       totals = String.Join(" ", .lblcount.Text, .lblamount.Text, .lbltax.Text, .lbl_localamt.Text, .lbl_localsgst.Text, .lbl_centralamt.Text, .lbl_centraligst.Text)
                       ' Row 2 is the B2C(Small) category; double-clicking it opens the brief
                       ' summary already filtered to that category.
                       .dgv_gst_summary.CurrentCell = .dgv_gst_summary.Rows(2).Cells(0)
                       Raise(.dgv_gst_summary, "OnDoubleClick", EventArgs.Empty)
                       small = Rows(.Uc_gst_return_briefsmry1.dgv_gst_brfsummary)
                       ' Changing the category combo refills the brief grid and its labels, so b2b
                       ' and brief describe the B2B bill, not the small one.
                       .Uc_gst_return_briefsmry1.cmb_desc.SelectedItem = "B2B"
                       b2b = Rows(.Uc_gst_return_briefsmry1.dgv_gst_brfsummary)
                       With .Uc_gst_return_briefsmry1
                           brief = String.Join(" ", .Visible, .lblin_no.Text, .lblbillamt.Text, .lbltaxamt.Text, .lbl_localbillamt.Text, .lbl_centralbillamt.Text)
                       End With
                   End With
               End Sub)
        Dim today = Date.Today.ToString("dd-MMM-yy")
        ' Trace of the B2B row: one interstate bill with a GSTIN, no CGST or SGST, 180 IGST, tax
        ' 180, value 1000+180 = 1180. The local bill without a GSTIN lands in B2C(Small) with its
        ' 90 split 45 and 45.
        Assert.Equal({"B2B|1|0|0|180|180|1180", "B2C(Large)|0|0|0|0|0|0", "B2C(Small)|1|45|45|0|90|590", "NIL Rated|0|0|0|0|0|0"}, summary)
        ' Totals over both month bills: count 2, value 1180+590 = 1770, tax 270, local value 590
        ' with SGST 45, central value 1180 with IGST 180.
        Assert.Equal("2 1770 270 590 45 1180 180", totals)
        Assert.Equal({"1|Anil Kumar|N.A.|Home|" & today & "|2|500.00|90.00"}, small)
        Assert.Equal({"1|Beena Traders|33AAACB1234C1Z9|Away|" & today & "|1|1000.00|180.00"}, b2b)
        ' The brief labels show taxable amount 1000, not the 1180 grand total, all of it central.
        Assert.Equal("True 1 1000 180 0 1000", brief)
    End Sub

    <Fact>
    Public Sub Gstr1GroupsBillsByGstinAmountAndTaxWithinTheDates()
        Dim range As String() = Nothing, totals As String = "", oneDay As String() = Nothing, empty As String() = Nothing, emptyTotals As String = "", hindi As String = "", noData As String = ""
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("gold")
                   Sale("L1", #3/12/2025#, "Away", "Kiran", "N.A.", 300000, 54000)
                   ' Dated on the range's last day but in the evening, so it is counted only if
                   ' the end date covers the whole day.
                   Sale("L2", #3/20/2025 6:30:00 PM#, "Home", "Latha", "N.A.", 260000, 46800)
                   ' A zero-tax bill with a GSTIN; the expected rows count it both under B2B and
                   ' under NIL Rated.
                   Sale("N1", #3/10/2025#, "Home", "Mohan Stores", "32AAACM1234C1Z9", 800, 0)
                   ' Dated the day after the range ends, so it is excluded.
                   Sale("X1", #3/21/2025#, "Home", "Nisha", "N.A.", 500, 90)
                   ' Inside the range but under another company, so it is excluded too.
                   Sale("X2", #3/15/2025#, "Home", "Omana", "N.A.", 400, 72, "Other Shop")
                   main.menu_gstr1.PerformClick()
                   With main.Uc_gst_return_summary1
                       .dtpFrom.Value = #3/10/2025#
                       .dtpTo.Value = #3/20/2025#
                       .btnshow.PerformClick()
                       range = Rows(.dgv_gst_summary)
                       totals = String.Join(" ", .lblcount.Text, .lblamount.Text, .lbl_localcount.Text, .lbl_localamt.Text, .lbl_localcgst.Text, .lbl_centralcount.Text, .lbl_centralamt.Text)
                       .dtpFrom.Value = #3/12/2025#
                       .dtpTo.Value = #3/12/2025#
                       .btnshow.PerformClick()
                       oneDay = Rows(.dgv_gst_summary)
                       .dtpFrom.Value = #4/1/2025#
                       .dtpTo.Value = #4/30/2025#
                       .btnshow.PerformClick()
                       empty = Rows(.dgv_gst_summary)
                       emptyTotals = String.Join(" ", .lblcount.Text, .lblamount.Text, .lbl_localamt.Text, .lbl_centralamt.Text)
                       .dgv_gst_summary.CurrentCell = .dgv_gst_summary.Rows(0).Cells(0)
                       ' The OK answer is set up before the key is raised, because the message box
                       ' it answers opens during that call.
                       Ui.Press("OK")
                       Raise(.dgv_gst_summary, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                       noData = Ui.Messages.Last()
                   End With
                   ' a start on a machine set to Hindi, whose month names are not English
                   Dim machine = Threading.Thread.CurrentThread.CurrentCulture
                   ' Reopens the program under a culture whose month names are not English, to
                   ' check the date filter still finds the large bill.
                   Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("hi-IN")
                   Try
                       main = Program.OpenMain("gold")
                       Sale("L1", #3/12/2025#, "Away", "Kiran", "N.A.", 300000, 54000)
                       main.menu_gstr1.PerformClick()
                       With main.Uc_gst_return_summary1
                           .dtpFrom.Value = #3/10/2025#
                           .dtpTo.Value = #3/20/2025#
                           .btnshow.PerformClick()
                           hindi = Rows(.dgv_gst_summary)(1)
                       End With
                   Finally
                       ' Both the thread's culture and the default for new threads are set back so
                       ' later tests do not run under Hindi.
                       Threading.Thread.CurrentThread.CurrentCulture = machine
                       Globalization.CultureInfo.DefaultThreadCurrentCulture = machine
                   End Try
               End Sub)
        ' B2C(Large) holds two unregistered bills: the interstate one (300000, IGST 54000) and the
        ' local one (260000, CGST and SGST 23400 each). Tax is 54000+46800 = 100800 and value
        ' 354000+306800 = 660800.
        Assert.Equal({"B2B|1|0|0|0|0|800", "B2C(Large)|2|23400|23400|54000|100800|660800", "B2C(Small)|0|0|0|0|0|0", "NIL Rated|1|0|0|0|0|800"}, range)
        Assert.Equal("B2C(Large)|1|0|0|54000|54000|354000", hindi)
        ' Totals add the category rows, so the zero-tax bill counts twice: count 4, value
        ' 660800+800+800 = 662400, local count 3 with value 306800+1600 = 308400.
        Assert.Equal("4 662400 3 308400 23400 1 354000", totals)
        Assert.Equal({"B2B|0|0|0|0|0|0", "B2C(Large)|1|0|0|54000|54000|354000", "B2C(Small)|0|0|0|0|0|0", "NIL Rated|0|0|0|0|0|0"}, oneDay)
        Assert.Equal({"B2B|0|0|0|0|0|0", "B2C(Large)|0|0|0|0|0|0", "B2C(Small)|0|0|0|0|0|0", "NIL Rated|0|0|0|0|0|0"}, empty)
        Assert.Equal("0 0 0 0", emptyTotals)
        Assert.Equal("No data has been found.", noData)
    End Sub

    <Fact>
    Public Sub Gstr2ShowsTheMonthsPurchasesAndTheBriefSummaryOfEach()
        Dim summary As String() = Nothing, totals As String = "", b2b As String() = Nothing, nil As String() = Nothing, brief As String = ""
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("gold")
                   Purchase("P1", Date.Now, "Home", "32AAACF1234C1Z9", 2400, 120)
                   Purchase("P2", Date.Now, "Away", "33AAACG1234C1Z9", 1000, 50)
                   Purchase("P3", Date.Now, "Home", "32AAACH1234C1Z9", 300, 0)
                   ' Previous month's purchase, excluded from the month.
                   Purchase("P4", ThisMonth.AddDays(-1), "Home", "32AAACF1234C1Z9", 900, 45)
                   main.menu_gstr2.PerformClick()
                   With main.Uc_gstr2_smry1
                       .dtpFrom.Value = ThisMonth
                       .btnshow.PerformClick()
                       summary = Rows(.dgv_gst_summary)
                       totals = String.Join(" ", .lblcount.Text, .lblamount.Text, .lbl_localamt.Text, .lbl_localsgst.Text, .lbl_centralamt.Text, .lbl_centraligst.Text)
                       .dgv_gst_summary.CurrentCell = .dgv_gst_summary.Rows(0).Cells(0)
                       Raise(.dgv_gst_summary, "OnDoubleClick", EventArgs.Empty)
                       ' Only the sixth cell of each brief row is kept, which here holds the
                       ' invoice number.
                       b2b = Rows(.Uc_gstr2_smrybrf1.dgv_gst_brfsummary).Select(Function(r) r.Split("|"c)(5)).ToArray()
                       brief = String.Join(" ", .Uc_gstr2_smrybrf1.Visible, .Uc_gstr2_smrybrf1.lblin_no.Text, .Uc_gstr2_smrybrf1.lblbillamt.Text, .Uc_gstr2_smrybrf1.lbl_localbillamt.Text, .Uc_gstr2_smrybrf1.lbl_centralbillamt.Text)
                       .Uc_gstr2_smrybrf1.cmb_desc.SelectedItem = "NIL Rated"
                       nil = Rows(.Uc_gstr2_smrybrf1.dgv_gst_brfsummary).Select(Function(r) r.Split("|"c)(5)).ToArray()
                   End With
               End Sub)
        ' B2B has all three month purchases: value 2520+1050+300 = 3870; local tax 120 splits 60
        ' and 60, and interstate IGST is 50. The zero-tax one also forms the NIL Rated row.
        Assert.Equal({"B2B|3|60|60|50|170|3870", "NIL Rated|1|0|0|0|0|300"}, summary)
        ' Totals count the zero-tax purchase twice: 3870+300 = 4170, local value 2520+300+300 =
        ' 3120.
        Assert.Equal("4 4170 3120 60 1050 50", totals)
        Assert.Equal({"P1", "P2", "P3"}, b2b)
        ' The brief labels use taxable amounts: 2400+1000+300 = 3700, of which 2700 is local.
        Assert.Equal("True 3 3700 2700 1000", brief)
        Assert.Equal({"P3"}, nil)
    End Sub

    <Fact>
    Public Sub Gstr3BShowsTheSectionsAndTheDetailOfEach()
        Dim sections As String() = Nothing, outward As String() = Nothing, interstate As String() = Nothing, withoutExpenses As String = ""
        Dim both As String() = Nothing
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("gold")
                   Sale("1", Date.Now, "Home", "Anil Kumar", "N.A.", 500, 90)
                   Sale("2", Date.Now, "Away", "Chitra", "N.A.", 1000, 180)
                   Sale("3", Date.Now, "Home", "Devi", "N.A.", 200, 0)
                   main.menu_gstr3B.PerformClick()
                   With main.Uc_gstr3B1
                       .dtpFrom.Value = ThisMonth
                       .btnshow.PerformClick()
                       Raise(.dgvGSTR, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 0))
                       ' Read before any expense exists, so the reverse-charge line (d) must be
                       ' all zeros.
                       withoutExpenses = Rows(.Uc_gstr3BSmry1.dgv_gst_brfsummary)(3)
                       Expense(Date.Today, "Home", 1000, "18", "Compulsory Expenses")
                       Expense(Date.Today, "Home", 4000, "5", "Daily Basis")
                       Expense(Date.Today, "Away", 6000, "5", "Daily Basis")
                       ' The one expense outside the month, left out of every section.
                       Expense(ThisMonth.AddDays(-1), "Away", 9000, "5", "Compulsory Expenses")
                       .btnshow.PerformClick()
                       ' Keeps only the first three characters of each section label, plus
                       ' everything from the first "|", so long labels need not be matched.
                       sections = Rows(.dgvGSTR).Select(Function(r) r.Substring(0, 3) & r.Substring(r.IndexOf("|"c))).ToArray()
                       .dgvGSTR.CurrentCell = .dgvGSTR.Rows(0).Cells(0)
                       Raise(.dgvGSTR, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 0))
                       outward = Rows(.Uc_gstr3BSmry1.dgv_gst_brfsummary).Select(Function(r) r.Substring(0, 3) & r.Substring(r.IndexOf("|"c))).ToArray()
                       .dgvGSTR.CurrentCell = .dgvGSTR.Rows(1).Cells(0)
                       Raise(.dgvGSTR, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 1))
                       interstate = Rows(.Uc_gstr3BSmry1.dgv_gst_brfsummary)
                       ' two sections chosen together: the grid holds the last one handled
                       .dgvGSTR.Rows(0).Selected = True
                       Raise(.dgvGSTR, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 1))
                       both = Rows(.Uc_gstr3BSmry1.dgv_gst_brfsummary)
                       ' The detail grid may show either selected section, so the outward shape
                       ' (five rows) is trimmed like outward before comparing.
                       If both.Length = outward.Length Then both = both.Select(Function(r) r.Substring(0, 3) & r.Substring(r.IndexOf("|"c))).ToArray()
                       .dgvGSTR.CurrentCell = .dgvGSTR.Rows(3).Cells(0)
                       Ui.Press("OK")
                       ' Row 3 is the all-zero section, so opening it is expected to show the
                       ' no-data message.
                       Raise(.dgvGSTR, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 3))
                   End With
               End Sub)
        ' Line (d) expects 7000: the 1000 compulsory local expense and the 6000 interstate daily
        ' one, but not the 4000 local daily one. 6000 at 5% gives IGST 300, and 1000 at 18% gives
        ' 180, split 90 and 90. Section 3.1 adds (a), (c) and (d): 1500+200+7000 = 8700, IGST
        ' 180+300 = 480.
        Assert.Equal({"3.1|8700.00|480.00|135.00|135.00", "3.2|1000.00|180.00|0.00|0.00", "4 E|7000.00|300.00|90.00|90.00",
                      "5 V|0.00|0.00|0.00|0.00", "6.1|270.00|300.00|90.00|90.00", "6.2|-|-|-|-"}, sections)
        Assert.Equal("(d)Inward Supplies(Liable to reverse charges)|0|0|0|0", withoutExpenses)
        Assert.Equal({"(a)|1500|180|45|45", "(b)|0|0|0|0", "(c)|200|0|0|0", "(d)|7000|300|90|90", "(e)|0|0|0|0"}, outward)
        ' Only the interstate unregistered sale appears, with its customer's state, 1000 taxable
        ' and 180 tax.
        Assert.Equal({"Supplies made to Unregistered Person|Tamil Nadu|1000|180", "Supplies made to UIN Holder|-|0.00|0.00"}, interstate)
        Assert.Equal(If(both.Length = outward.Length, outward, interstate), both)
        Assert.Equal("No data has been found.", Ui.Messages.Last())
    End Sub

    <Fact>
    Public Sub ExportWritesTheReturnFilesOfTheMonthIntoTheChosenFolderAndReplacesThem()
        Dim folder As String = Nothing, first As New Dictionary(Of String, String())
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("gold")
                   ' Export target inside the test data folder; the files are written under its
                   ' GST_Return subfolder.
                   folder = Path.Combine(Program.DataFolder, "returns")
                   Directory.CreateDirectory(folder)
                   Sale("1", Date.Now, "Away", "Beena Traders", "33AAACB1234C1Z9", 1000, 180)
                   Sale("2", Date.Now, "Home", "Anil Kumar", "N.A.", 500, 90)
                   Purchase("P1", Date.Now, "Home", "32AAACF1234C1Z9", 2400, 120)
                   ReturnRow("gstr1", "B2B", "33AAACB1234C1Z9", "1", Date.Today, "1180.00", "Tamil Nadu", "1000.00")
                   ReturnRow("gstr1", "OE", "N.A", "2", Date.Today, "590.00", "N.A", "500.00")
                   ReturnRow("gstr2", "B2B", "32AAACF1234C1Z9", "P1", Date.Today, "2520.00", "N.A", "2400")
                   Ui.ClickOn(main.btn_gstreturn)
                   main.Uc_gst_return1.dtm_from.Value = ThisMonth
                   ' The folder choice and the OK answer are queued before Export is clicked,
                   ' since both dialogs open during that click.
                   Ui.ChooseFolder(folder)
                   Ui.Press("OK")
                   main.Uc_gst_return1.btn_Export.PerformClick()
                   ' Snapshot of every CSV after the first export, compared later with the files
                   ' left by the second.
                   For Each f In Directory.GetFiles(folder, "*.csv", SearchOption.AllDirectories)
                       first(f) = File.ReadAllLines(f)
                   Next
                   Ui.Press("OK")
                   main.Uc_gst_return1.btn_Export.PerformClick()
               End Sub)
        ' Both exports must report success, checked from the last two messages.
        Assert.Equal({"Exported Successfully", "Exported Successfully"}, Ui.Messages.Skip(Ui.Messages.Count - 2).ToArray())
        Dim returns = Path.Combine(folder, "GST_Return")
        Dim read = Function(name As String) File.ReadAllLines(Path.Combine(returns, name))
        Dim today = Date.Today.ToString("dd/MM/yyyy")
        Assert.Equal("33AAACB1234C1Z9 , 1 ,  " & today & " ,  1180.00 , Tamil Nadu ,  N  ,  Regular ,   ,  , 1000.00 ,  , ", read("gstr1/B2B.csv").Single(Function(l) Not l.StartsWith("GSTIN")))
        Assert.Equal("OE ,N.A , , 500.00 ,  , ", read("gstr1/B2CS.csv").Single(Function(l) Not l.StartsWith("Type")))
        ' One HSN line per sale: the interstate one carries IGST 180 on 1180, the local one 45 and
        ' 45 on 590.
        Assert.Equal({"3401,Soap,PCS ,  5 ,  1180 , 1000.00 , 180,", "3401,Soap,PCS ,  5 ,590, 500.00 , , 45, 45"}, read("gstr1/hsn.csv").Skip(1).ToArray())
        Assert.StartsWith("32AAACF1234C1Z9 , P1 ,  " & today & " ,  2520.00 ,", read("gstr2/B2B.csv").Last())
        Assert.Equal("1006,Rice 5kg,BOX ,  10 ,2520, 2400.00 , , 60, 60", read("gstr2/hsn.csv").Last())
        Dim gstr3b = read("gstr3/GSTR3B.csv")
        Assert.Contains("(a)Outward taxable supplies(other than zero rated ; nil rated & exempted),1500,180 ,  45 ,45", gstr3b)
        Assert.Contains("(d)Inward Supplies(Liable to reverse charges),0,0 ,  0 ,0", gstr3b)
        Assert.Equal("State Tax,45,,,0", gstr3b.Last())
        ' Identical contents after the second export show that files are rewritten, not appended
        ' to.
        For Each f In first.Keys
            Assert.Equal(first(f), File.ReadAllLines(f))
        Next
    End Sub

    <Fact>
    Public Sub ExportWithoutReturnRowsInTheDatesFindsNoData()
        Dim folder As String = Nothing
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("gold")
                   folder = Path.Combine(Program.DataFolder, "returns")
                   Directory.CreateDirectory(folder)
                   ' The only return row is dated in the previous month, so the month's range
                   ' holds nothing to export.
                   ReturnRow("gstr1", "B2B", "33AAACB1234C1Z9", "1", ThisMonth.AddDays(-1), "1180.00", "Tamil Nadu", "1000.00")
                   Ui.ClickOn(main.btn_gstreturn)
                   main.Uc_gst_return1.dtm_from.Value = ThisMonth
                   Ui.ChooseFolder(folder)
                   Ui.Press("OK")
                   main.Uc_gst_return1.btn_Export.PerformClick()
               End Sub)
        Assert.Equal("No data found.", Ui.Messages.Last())
        ' B2B.csv is still written but with exactly one line, so no bill row reached it.
        Assert.Single(File.ReadAllLines(Path.Combine(folder, "GST_Return", "gstr1", "B2B.csv")))
    End Sub
End Class
