' Drives the credit-return and expense screens of a logged-in main window through their controls,
' as a user would, and checks the tables, receipts and messages that result. Each test runs its
' steps inside Ui.Run, gathers what it sees into strings or lists, and asserts on them after the
' run returns. CreditBill seeds unpaid bills, CreditDoubleClick opens one in the payment panel,
' and CreditPay presses Pay and captures the receipt text. Tests that close the window, restart
' and log in again check that the changes were written out and read back.
Imports System.Reflection
Imports LanroRo.My

''' <summary>Jobs 17 and 18: credit return (payments on credit bills) and expenses.</summary>
Public Class CreditTests

    ''' <summary>A bill on credit as the sales or purchase screen leaves it in its table.</summary>
    Private Shared Sub CreditBill(table As DataTable, invoice As String, name As String, total As Integer, paid As Integer, Optional daysAgo As Integer = 0)
        Dim r = table.NewRow()
        r("invoice_no") = invoice
        ' One helper serves both tables: the name goes into cust_name when the table has that
        ' column, and into sup_name otherwise.
        r(If(table.Columns.Contains("cust_name"), "cust_name", "sup_name")) = name
        ' Dated daysAgo days back in the current short date format, so the date filter can tell
        ' bills apart; 10 gives a bill ten days old.
        r("inv_date") = Date.Today.AddDays(-daysAgo).ToShortDateString()
        r("grnd_tot") = CStr(total)
        r("paid") = CStr(paid)
        ' Credit is what is still owed: a total of 1000 with 400 paid stores 600. Every amount is
        ' kept as a string.
        r("credit") = CStr(total - paid)
        r("paymode") = "Credit"
        ' Every seeded bill belongs to the same company; one test moves a bill to another company
        ' to show that it is not listed.
        r("cmpny_name") = "Sai Traders"
        table.Rows.Add(r)
    End Sub

    ''' <summary>A double-click on a row of the credit grid: DoubleClick, then CellDoubleClick.</summary>
    Private Shared Sub CreditDoubleClick(grid As DataGridView, row As Integer)
        ' Column 1 holds the invoice number, which the listing test's grid helper reads; setting
        ' the current cell first makes this row the current one when the events are raised.
        grid.CurrentCell = grid.Rows(row).Cells(1)
        ' OnDoubleClick and OnCellDoubleClick are not public, so reflection raises them, in the
        ' order a real double-click does, and handlers on either event run.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(1, row)})
    End Sub

    ''' <summary>
    ''' Presses Pay; when the payment receipt window shows, reads its report text and closes it,
    ''' as a user closes the window. Returns the text ("" when no receipt showed).
    ''' </summary>
    Private Shared Function CreditPay(main As LanroRo.frmMain) As String
        Dim text As String = ""
        ' The default instance is the one the pay step shows, so the handler below sees its
        ' VisibleChanged.
        Dim report = MyProject.Forms.frm_credit_history_rpt
        Dim shown As EventHandler = Sub(s, e)
                                        If report.Visible Then
                                            ' Reads the first child control of the viewer; the
                                            ' asserts then look for parameter text such as
                                            ' "creditP = 350" in it.
                                            text = report.ReportViewer1.Controls(0).Text
                                            ' The window is closed as soon as it shows, as a user
                                            ' would close it, so the rest of the test carries on.
                                            report.Close()
                                        End If
                                    End Sub
        AddHandler report.VisibleChanged, shown
        main.Uc_credit_return1.Uc_Payment1.btnpay.PerformClick()
        ' Removed again, so a receipt shown by a later call is not caught by this closure.
        RemoveHandler report.VisibleChanged, shown
        Return text
    End Function

    Private Shared Function CreditOpenMain() As LanroRo.frmMain
        Dim main = Program.OpenMain("gold")
        ' Chooses receipt template "1" of the five the receipt form holds, so every payment test
        ' reads the same layout.
        MySettings.Default.rpt_select = "1"
        Return main
    End Function

    <Fact>
    Public Sub CustomerCreditBillIsPaidPartByChequeAndStaysAfterRestart()
        Dim panel As String = "", receipt As String = "", after As String = ""
        Ui.Run(Sub()
                   Dim main = CreditOpenMain()
                   CreditBill(main.dtsaleinfo, "S1", "Anil Kumar", 1000, 400)
                   ' Opens the credit-return screen from its top menu, as a user does.
                   main.menu_crereturn.PerformClick()
                   With main.Uc_credit_return1
                       .cmbTransaction_type.SelectedItem = "Sales"
                       CreditDoubleClick(.dgvCredit_details, 0)
                       With .Uc_Payment1
                           ' Snapshot of the payment panel before paying: visible, invoice, name,
                           ' receipt number RC1 while no receipts exist, then total, paid and
                           ' credit of 1000, 400 and 600.
                           panel = String.Join("|", .Visible, .lblinvoice_no.Text, .lblNameselect.Text, .lblReceiptno.Text, .lblPayable.Text, .lblpaid.Text, .lblcredit.Text)
                           .cmbpaymode.SelectedItem = "On Cheque"
                           .Uc_payment_type1.txtbNo.Text = "123456"
                           .Uc_payment_type1.txtbbankno.Text = "SBI"
                           ' Paying 250 of the 600 owed leaves 350.
                           .txtbPayment.Text = "250"
                       End With
                       receipt = CreditPay(main)
                   End With
                   ' Closing the main window writes every table to its XML file. Restart and LogIn
                   ' then load a new frmMain, which is why main is fetched again.
                   main.Close()
                   Program.Restart()
                   Program.LogIn("owner", "pw1", "ADMIN")
                   main = MyProject.Forms.frmMain
                   Dim bill = main.dtsaleinfo.Select("invoice_no='S1'")(0)
                   ' The receipt row records the bill's totals after the payment (paid 650, credit
                   ' 350), not the 250 just paid, as the last assert shows.
                   Dim rc = main.dtrecpt(0)
                   after = String.Join("|", bill("paid"), bill("credit"), rc.receipt_no, rc.cust_name, rc.paymode, rc.cheque_no, rc.bank_name, rc.paid, rc.credit)
               End Sub)
        Assert.Equal("True|S1|Anil Kumar|RC1|1000|400|600", panel)
        Assert.Contains("chkp = 123456", receipt)
        Assert.Contains("bnkp = SBI", receipt)
        Assert.Contains("paid_amtP = 250", receipt)
        Assert.Contains("creditP = 350", receipt)
        ' 400 paid before plus 250 now gives 650, and 1000 less 650 leaves 350; both survive the
        ' restart.
        Assert.Equal("650|350|RC1|Anil Kumar|On Cheque|123456|SBI|650|350", after)
    End Sub

    <Fact>
    Public Sub PaymentAmountMustBeANumberWithinTheCreditAndAModeWithBankDetails()
        Dim typed As String = "", limited As String = "", unchanged As String = "", paidAll As String = ""
        Ui.Run(Sub()
                   Dim main = CreditOpenMain()
                   CreditBill(main.dtsaleinfo, "S1", "Anil Kumar", 1000, 400)
                   main.menu_crereturn.PerformClick()
                   With main.Uc_credit_return1
                       .cmbTransaction_type.SelectedItem = "Sales"
                       CreditDoubleClick(.dgvCredit_details, 0)
                       With .Uc_Payment1
                           Ui.Press("OK")
                           ' Pay with no amount gives the first of the five messages checked at
                           ' the end.
                           .btnpay.PerformClick()
                           .txtbPayment.Text = "25"
                           Ui.Press("OK")
                           ' A letter is refused with a message, and the box goes back to 25.
                           .txtbPayment.Text = "25a"
                           typed = .txtbPayment.Text
                           Ui.Press("OK")
                           ' 700 is more than the 600 owed, so after the message the box is cut
                           ' back to 600.
                           .txtbPayment.Text = "700"
                           limited = .txtbPayment.Text
                           Ui.Press("OK")
                           ' Pay with no pay mode chosen gives "Select Payment type.".
                           .btnpay.PerformClick()
                           .cmbpaymode.SelectedItem = "On Cheque"
                           .Uc_payment_type1.txtbNo.Text = "123456"
                           Ui.Press("OK")
                           ' A cheque without a bank name gives "Enter your bank details.". No
                           ' receipt shows, so CreditPay returns "", and neither the bill nor the
                           ' receipt table changes.
                           Assert.Equal("", CreditPay(main))
                           unchanged = main.dtsaleinfo(0).credit & "|" & main.dtrecpt.Count
                           .Uc_payment_type1.txtbbankno.Text = "SBI"
                           ' With the bank name filled in, the 600 is paid in full and the receipt
                           ' shows no credit left.
                           Assert.Contains("creditP = 0", CreditPay(main))
                       End With
                   End With
                   paidAll = main.dtsaleinfo(0).paid & "|" & main.dtsaleinfo(0).credit
               End Sub)
        Assert.Equal("25", typed)
        Assert.Equal("600", limited)
        Assert.Equal("600|0", unchanged)
        Assert.Equal("1000|0", paidAll)
        ' Only the last five messages are compared, so earlier ones do not count. The trailing
        ' space in the third message is part of its text.
        Assert.Equal({"Enter Paid Amount", "Please enter only numbers.", "Payment is greater than Credit Amount ",
                      "Select Payment type.", "Enter your bank details."}, Ui.Messages.Skip(Ui.Messages.Count - 5))
    End Sub

    <Fact>
    Public Sub SupplierCreditBillIsPaidByRtgsWithItsReference()
        Dim cash As Boolean, rtgs As String = "", receipt As String = "", after As String = ""
        Ui.Run(Sub()
                   Dim main = CreditOpenMain()
                   ' A purchase bill with nothing paid, so the whole 5000 is owed.
                   CreditBill(main.dtpurinfo, "P7", "Metro Agencies", 5000, 0)
                   main.menu_crereturn.PerformClick()
                   With main.Uc_credit_return1
                       .cmbTransaction_type.SelectedItem = "Purchase"
                       CreditDoubleClick(.dgvCredit_details, 0)
                       With .Uc_Payment1
                           ' Cash needs no payment details, so the details panel is hidden. RTGS
                           ' shows it, with its number label reading "Ref No".
                           .cmbpaymode.SelectedItem = "Cash"
                           cash = .Uc_payment_type1.Visible
                           .cmbpaymode.SelectedItem = "RTGS"
                           rtgs = .Uc_payment_type1.Visible & "|" & .Uc_payment_type1.lblNo.Text
                           .Uc_payment_type1.txtbNo.Text = "UTR998877"
                           .Uc_payment_type1.txtbbankno.Text = "HDFC"
                           .txtbPayment.Text = "5000"
                       End With
                       receipt = CreditPay(main)
                   End With
                   Dim rc = main.dtrecpt(0)
                   ' For RTGS the number lands in ref_no, where the first test's cheque number
                   ' lands in cheque_no.
                   after = String.Join("|", main.dtpurinfo(0).paid, main.dtpurinfo(0).credit, rc.sup_name, rc.paymode, rc.ref_no, rc.bank_name)
               End Sub)
        Assert.False(cash)
        Assert.Equal("True|Ref No", rtgs)
        Assert.Contains("creditP = 0", receipt)
        Assert.Equal("5000|0|Metro Agencies|RTGS|UTR998877|HDFC", after)
    End Sub

    <Fact>
    Public Sub CreditBillsAreListedByTypeNameInvoiceAndDate()
        ' unreadable stays Nothing if the run fails before it is set, so the assert on "" fails
        ' too.
        Dim seen As New List(Of String), unreadable As String = Nothing
        Ui.Run(Sub()
                   Dim main = CreditOpenMain()
                   CreditBill(main.dtsaleinfo, "S1", "Anil Kumar", 1000, 400)
                   ' Ten days old, so the date filter below can leave it out.
                   CreditBill(main.dtsaleinfo, "S2", "Binu Das", 800, 0, 10)
                   ' the same customer's bill in another company is not listed
                   CreditBill(main.dtsaleinfo, "X9", "Binu Das", 500, 0)
                   ' Row 2 is X9; moving it to another company keeps it out of every listing
                   ' below.
                   main.dtsaleinfo.Rows(2)("cmpny_name") = "Other Shop"
                   main.menu_crereturn.PerformClick()
                   With main.Uc_credit_return1
                       ' the title and the boxes' labels stand on the screen's white (under Mono, ActiveCaptionText is white too)
                       unreadable = String.Join(",", { .Label4, .Label11, .Label3, .Label1, .Label2}.Where(Function(l) l.ForeColor.ToArgb() = .BackColor.ToArgb()).Select(Function(l) l.Text))
                       ' Joins column 1 of each grid row with commas, giving for example "S1,S2".
                       Dim grid = Function() String.Join(",", .dgvCredit_details.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)))
                       ' View all lists both bills of the company before any transaction type is
                       ' chosen.
                       .btnviewall.PerformClick()
                       seen.Add(grid())
                       Ui.Press("OK")
                       ' Double-clicking with no transaction type chosen gives "Please select
                       ' transaction type.".
                       CreditDoubleClick(.dgvCredit_details, 0)
                       Ui.Press("OK")
                       ' There are no purchase bills, so the grid is empty and "No data found." is
                       ' shown.
                       .cmbTransaction_type.SelectedItem = "Purchase"
                       seen.Add(grid())
                       .cmbTransaction_type.SelectedItem = "Sales"
                       seen.Add(grid())
                       .txtbName.Text = "Binu Das"
                       seen.Add(grid())
                       ' Searching by invoice S1 shows S1 and puts that bill's customer name into
                       ' the name box.
                       .txtbInvoice_name.Text = "S1"
                       seen.Add(grid() & "/" & .txtbName.Text)
                       ' A date three days back, with S1 still in the invoice box, leaves only S1,
                       ' which is dated today.
                       .dtpDate.Value = Date.Today.AddDays(-3)
                       seen.Add(grid())
                   End With
               End Sub)
        Assert.Equal("", unreadable)
        Assert.Equal({"S1,S2", "", "S1,S2", "S2", "S1/Anil Kumar", "S1"}, seen)
        Assert.Equal({"Please select transaction type.", "No data found."}, Ui.Messages.Skip(Ui.Messages.Count - 2))
    End Sub

    <Fact>
    Public Sub ExpenseIsAddedModifiedDeletedAndStaysAfterRestart()
        Dim added As String = "", modified As String = "", left As Integer = -1, dated As String = "", boxes As Boolean() = Nothing
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("gold")
                   main.menu_addexp.PerformClick()
                   With main.Uc_expenses1
                       boxes = New Control() {.txtparticular, .txtamount, .txtgst, .txtvat}.Select(AddressOf Ui.Shown).ToArray()
                       ' Focus moves into each box before it is filled, as a user's tab order
                       ' would, so handlers tied to entering and leaving a box run.
                       .txt_invoice.Focus()
                       .txt_invoice.Text = "E1"
                       .txtparticular.Focus()
                       .txtparticular.Text = "Electricity"
                       .txtamount.Focus()
                       .txtamount.Text = "1200"
                       .cmbpay.Focus()
                       .cmbpay.SelectedItem = "Credit"
                       .txtpaid.Text = "1000"
                       ' Moving to the credit box fills it: 1200 owed less 1000 paid gives 200.
                       .txtcredit.Focus()
                       .cmb_rcm.SelectedItem = "Not Applicable"
                       Ui.Press("OK")
                       .btnsave.PerformClick()
                       ' Amounts come back with two decimals (1200.00 and 1000.00) while the
                       ' credit reads 200, as the assert on added shows.
                       added = String.Join("|", main.dtexp(0).invoice_no, main.dtexp(0).particulars, main.dtexp(0).tot_amt, main.dtexp(0).paid, main.dtexp(0).credit, main.dtexp(0).paymode, .dgvExpenses.Rows.Count)
                       ' The date is stored and shown in the dd-MMM-yy pattern, and the expense's
                       ' line is appended to the gstr2 B2B CSV under the data folder.
                       dated = main.dtexp(0).inv_date & "|" & CStr(.dgvExpenses.Rows(0).Cells("inv_date").Value) & "|" &
                               File.ReadAllLines(Path.Combine(Program.DataFolder, "BeltaRen EasySell GST Return CSV", "gstr2", "B2B.csv")).Last()
                       .dgvExpenses.Rows(0).Selected = True
                       ' The amount is changed by editing the grid cell and pressing Modify; after
                       ' the restart the credit still reads 200.
                       .dgvExpenses.Rows(0).Cells("amount").Value = "1000.00"
                       Ui.Press("OK")
                       .btn_modify.PerformClick()
                   End With
                   main.Close()
                   Program.Restart()
                   Program.LogIn("owner", "pw1", "ADMIN")
                   main = MyProject.Forms.frmMain
                   main.menu_addexp.PerformClick()
                   With main.Uc_expenses1
                       modified = CStr(.dgvExpenses.Rows(0).Cells("amount").Value) & "|" & main.dtexp(0).credit
                       ' A search by particulars finds the row again after the restart, and Yes
                       ' answers the delete confirmation.
                       .cmb_search.SelectedItem = "Particulars"
                       .txtsearch.Text = "Electricity"
                       .btn_search.PerformClick()
                       .dgvExpenses.Rows(0).Selected = True
                       Ui.Press("Yes")
                       .btn_delete.PerformClick()
                   End With
                   main.Close()
                   Program.Restart()
                   Program.LogIn("owner", "pw1", "ADMIN")
                   left = MyProject.Forms.frmMain.dtexp.Count
               End Sub)
        Assert.Equal({True, True, True, True}, boxes)
        Assert.Equal("E1|Electricity|1200.00|1000.00|200|Credit|1", added)
        ' Built with the invariant culture so the month abbreviation is in English, like the
        ' program's own date setup.
        Dim today = Date.Today.ToString("dd-MMM-yy", Globalization.CultureInfo.InvariantCulture)
        Assert.StartsWith(today & "|" & today & "|Not registered , E1 ,  " & today & " ,  ", dated)
        Assert.Equal("1000.00|200", modified)
        Assert.Equal(0, left)
        Assert.Contains("Expenses added successfully.", Ui.Messages)
        Assert.Contains("Updated Successfully.", Ui.Messages)
    End Sub

    <Fact>
    Public Sub ExpenseChecksRefuseBadEntries()
        Dim errors As New List(Of String), invoice As String = "", amount As String = "", credit As String = "", supplier As String = ""
        Dim rows As Integer = -1
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("gold")
                   ' The supplier added here has a GSTIN; picking it is followed by the "Enter
                   ' GST." error on save.
                   Dim s = main.dtsup.NewRow()
                   s("sup_code") = "SUP1" : s("sup_name") = "KSEB" : s("addr") = "Kochi" : s("gstin") = "32AAACK1234F1Z5" : s("cmpny_name") = "Sai Traders"
                   main.dtsup.Rows.Add(s)
                   ' An existing expense E1, so typing E1 again is a duplicate.
                   Dim e = main.dtexp.NewRow()
                   e("invoice_no") = "E1" : e("particulars") = "Rent" : e("sup_name") = "N.A" : e("cmpny_name") = "Sai Traders"
                   main.dtexp.Rows.Add(e)
                   main.menu_addexp.PerformClick()
                   With main.Uc_expenses1
                       .txt_invoice.Focus()
                       .txt_invoice.Text = "E1"
                       Ui.Press("OK")
                       ' Leaving the invoice box with a duplicate shows "Invoice No. already
                       ' exist." and empties the box.
                       .txtamount.Focus()
                       invoice = .txt_invoice.Text
                       ' Saving with no particulars sets its error through ErrorProvider3 and
                       ' saves nothing.
                       .btnsave.PerformClick()
                       errors.Add(.ErrorProvider3.GetError(.txtparticular))
                       .txtparticular.Text = "Electricity"
                       Ui.Press("OK")
                       .txtamount.Text = "12a"
                       amount = .txtamount.Text
                       .txtamount.Text = "1200"
                       .cmbpay.SelectedItem = "Credit"
                       .txtpaid.Focus()
                       ' Paying 1500 of 1200: moving on to the credit box shows the overpayment
                       ' message, and the credit reads 0.0.
                       .txtpaid.Text = "1500"
                       Ui.Press("OK")
                       .txtcredit.Focus()
                       credit = .txtcredit.Text
                       .txtpaid.Text = "1000"
                       .cmb_rcm.SelectedItem = "Not Applicable"
                       .txtsup.Focus()
                       ' The supplier is typed as its name followed by its address in parentheses,
                       ' matching the row added above.
                       .txtsup.Text = "KSEB  (Kochi)"
                       .btnsave.PerformClick()
                       errors.Add(.ErrorProvider2.GetError(.txtgst))
                       .txtgst.Text = "18"
                       .cmbpay.SelectedItem = "RTGS"
                       Ui.Press("OK")
                       ' RTGS without a reference number is refused, so the table keeps only the
                       ' seeded E1 row.
                       .btnsave.PerformClick()
                       rows = main.dtexp.Count
                       .txtsup.Focus()
                       ' An unknown supplier name asks whether to add it; Yes opens the supplier
                       ' screen with the typed name in its name box.
                       .txtsup.Text = "Kerala Water Authority"
                       Ui.Press("Yes")
                       .txtparticular.Focus()
                       supplier = main.Uc_supplier_adding1.Visible & "|" & main.Uc_supplier_adding1.txtb_suppliername.Text
                   End With
               End Sub)
        Assert.Equal("", invoice)
        Assert.Equal("12", amount)
        Assert.Equal("0.0", credit)
        Assert.Equal({"Enter description about particular.", "Enter GST."}, errors)
        Assert.Equal(1, rows)
        Assert.Equal("True|Kerala Water Authority", supplier)
        Assert.Equal({"Invoice No. already exist.", "Please enter only numbers.", "Your paid amount is more than the amount has to be paid.",
                      "Please Enter Your Reference No.", "Do you want to add new supplier?"}, Ui.Messages.Skip(Ui.Messages.Count - 5))
    End Sub
End Class
