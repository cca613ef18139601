' Covers starting the program: the install check that stops it, the first sign-up and log-in into
' the main window, the expired-trial path through the buy notice, the register link, and whether
' each screen's controls are visible. Cases about saving decrypt Signup.xml with
' encrypt_decrypt_file.decrypt_form_load and read it into a registerDataTable to find the stored
' user. The expired-trial case runs the log-in inside a message loop of its own, guarded by a
' timer, because its outcome is the end of that loop.
Imports LanroRo.My

''' <summary>Job 1 and the start: the install check, the first user, the main window, closing.</summary>
Public Class StartTests

    <Fact>
    Public Sub WithoutInstallerValuesTheProgramStops()
        Program.Uninstall()
        Dim shown As Boolean
        Ui.Run(Sub()
                   ' The answer is set before Start because Start shows the install message first.
                   Ui.Press("OK")
                   Program.Start()
                   ' Any visible log-in form among the open forms would mean the program went on
                   ' past the failed check.
                   shown = Application.OpenForms.OfType(Of LanroRo.frmLogin).Any(Function(f) f.Visible)
               End Sub)
        Assert.Equal("Product needs to install properly.", Ui.Messages.Last())
        Assert.False(shown)
    End Sub

    <Fact>
    Public Sub FirstUserSignsUpLogsInAndClosingSavesEncrypted()
        Program.Install("silver")
        Dim mainShown As Boolean, customersShown As Boolean
        Ui.Run(Sub()
                   Program.Start()
                   Program.SignUp("owner", "pw1", "ADMIN")
                   Program.LogIn("owner", "pw1", "ADMIN")
                   mainShown = MyProject.Forms.frmMain.Visible
                   MyProject.Forms.frmMain.Timer2.Stop()
                   ' OnKeyDown is protected, so it is called by reflection with F1, the key that
                   ' brings up the customer screen.
                   MyProject.Forms.frmMain.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(MyProject.Forms.frmMain, {New KeyEventArgs(Keys.F1)})
                   customersShown = MyProject.Forms.frmMain.Uc_customer_adding1.Visible
                   MyProject.Forms.frmMain.Close()
               End Sub)
        Assert.Equal("Successfully Registered.Please login", Ui.Messages.Last())
        Assert.True(mainShown)
        Assert.True(customersShown)
        Dim signup = File.ReadAllText(Path.Combine(Program.DataFolder, "Signup.xml"))
        ' Closing saved Signup.xml without "<", so it is not plain XML on disk.
        Assert.DoesNotContain("<", signup)
        Dim users As New LanroRo.dt_easysell.registerDataTable
        ' Decrypting the file and reading it into the register table shows that the first user was
        ' stored and is already approved.
        users.ReadXml(New StringReader(LanroRo.encrypt_decrypt_file.decrypt_form_load(Path.Combine(Program.DataFolder, "Signup.xml"), "ENCRYPTION_KEY_PLACEHOLDER")))
        Assert.Equal("owner", users(0).user_name)
        Assert.Equal("approved", users(0).admin_appr)
    End Sub

    <Fact>
    Public Sub AnExpiredTrialStopsAtTheBuyNoticeWhoseCancelEndsTheProgram()
        ' The trial end is given as yesterday, formatted as dd-MMM-yy in the invariant culture, so
        ' the text is the same on any machine locale.
        Program.Install("silver", Date.Today.AddDays(-1).ToString("dd-MMM-yy", Globalization.CultureInfo.InvariantCulture))
        Dim notice As String = "", mainShown As Boolean = True, ended As Boolean
        Ui.Run(Sub()
                   Program.Start()
                   Program.SignUp("owner", "pw1", "ADMIN")
                   Ui.Press("OK")
                   ' The buy-notice handler records the form's type and whether the main window is
                   ' visible yet, then presses Cancel, which must end the program.
                   Ui.Answer(Sub(f)
                                 notice = f.GetType().Name
                                 mainShown = MyProject.Forms.frmMain.Visible
                                 CType(f, LanroRo.frm_buy_prod).Btn_Cancel.PerformClick()
                             End Sub)
                   ' The log-in runs in the program's message loop, which must end with the program;
                   ' else the guard ends it (under Mono, once the loop's main form is gone, only a
                   ' context without one can).
                   Dim context As New ApplicationContext(MyProject.Forms.frmLogin)
                   ' The guard fires after 20 seconds if the loop has not ended by then.
                   Dim guard As New Timer With {.Interval = 20000, .Enabled = True}
                   ' On a tick the guard stops itself, clears the main form and exits the thread's
                   ' loop, so a loop that would not end still returns.
                   AddHandler guard.Tick, Sub()
                                              guard.Stop()
                                              context.MainForm = Nothing
                                              context.ExitThread()
                                          End Sub
                   ' BeginInvoke queues the log-in so that it runs only once Application.Run has
                   ' started the loop.
                   context.MainForm.BeginInvoke(Sub() Program.LogIn("owner", "pw1", "ADMIN"))
                   Windows.Forms.Application.Run(context)
                   ' Enabled is still true only when the loop ended before the guard ticked,
                   ' because the tick stops the timer.
                   ended = guard.Enabled
                   guard.Dispose()
               End Sub)
        Assert.StartsWith("Your trial period has been expired.", Ui.Messages.Last())
        Assert.Equal("frm_buy_prod", notice)
        Assert.False(mainShown)
        Assert.True(ended)
        Dim users As New LanroRo.dt_easysell.registerDataTable
        ' The signed-up user stays saved even though the program ended at the notice.
        users.ReadXml(New StringReader(LanroRo.encrypt_decrypt_file.decrypt_form_load(Path.Combine(Program.DataFolder, "Signup.xml"), "ENCRYPTION_KEY_PLACEHOLDER")))
        Assert.Equal("owner", users(0).user_name)
    End Sub

    <Fact>
    Public Sub RegisterLinkCancelKeepsTheProgramOpenAndClosingSavesEncrypted()
        Dim dialog As String = "", stillOpen As Boolean
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("silver")
                   Ui.Answer(Sub(f)
                                 dialog = f.GetType().Name
                                 ' The cancel button is found by name anywhere in the dialog's
                                 ' controls; Single throws unless exactly one control matches.
                                 CType(f.Controls.Find("Btn_Cancel", True).Single(), Button).PerformClick()
                             End Sub)
                   ' After the register dialog is cancelled, the main window must still be
                   ' visible.
                   Ui.ClickOn(main.btn_reg)
                   stillOpen = main.Visible
                   main.Close()
               End Sub)
        Assert.Equal("frmRegisterProduct", dialog)
        Assert.True(stillOpen)
        Dim users As New LanroRo.dt_easysell.registerDataTable
        users.ReadXml(New StringReader(LanroRo.encrypt_decrypt_file.decrypt_form_load(Path.Combine(Program.DataFolder, "Signup.xml"), "ENCRYPTION_KEY_PLACEHOLDER")))
        Assert.Equal("owner", users(0).user_name)
    End Sub

    ''' <summary>
    ''' Under Mono a screen scales itself by its font when it is built; where its parent then set it
    ''' back to its unscaled size (or, for the sales bill, its font scaled it wider than the window),
    ''' its lower and right-hand boxes and buttons were cut off or covered. Each menu's screen, and
    ''' each panel it opens, shows the controls its job needs.
    ''' </summary>
    <Fact>
    Public Sub EachScreenShowsTheBoxesAndButtonsItsJobNeeds()
        Dim hidden As New List(Of String)
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("gold")
                   ' check records each control that Ui.Shown rejects as its parent's name, a dot
                   ' and its own name, so the final join lists every hidden one.
                   Dim check = Sub(controls As Control())
                                   hidden.AddRange(controls.Where(Function(c) Not Ui.Shown(c)).Select(Function(c) c.Parent.Name & "." & c.Name))
                               End Sub
                   With main
                       .menu_cust.PerformClick()
                       check({ .Uc_customer_adding1.btn_modify, .Uc_customer_adding1.btn_delete})
                       .menu_item.PerformClick()
                       check({ .Uc_item_adding1.txtb_price, .Uc_item_adding1.cmbgst, .Uc_item_adding1.btn_modify, .Uc_item_adding1.btn_delete})
                       ' Choosing "Add Unit" in the unit list opens the additional-item panel with
                       ' the unit settings inside.
                       .Uc_item_adding1.cmb_unit.SelectedItem = "Add Unit"
                       check({ .Uc_item_additional1.pb_add_category, .Uc_item_additional1.Uc_unitSettings1.btnAdd})
                       .Uc_item_additional1.Uc_unitSettings1.btnAdd.PerformClick()
                       check({ .Uc_item_additional1.Uc_unitSettings1.Uc_addUnit1.btnSave})
                       .menu_stocks.PerformClick()
                       Ui.ClickOn(.Uc_stockAdd1.btnprc)
                       check({ .Uc_stockAdd1.Uc_customerGroupAdd1.btn_Assign, .Uc_stockAdd1.Uc_customerGroupAdd1.btncancel})
                       .menu_deadstock.PerformClick()
                       check({ .Uc_add_deadstock1.txtb_qty, .Uc_add_deadstock1.btn_save})
                       .menu_sales.PerformClick()
                       check({ .UcSales1.txtcustname, .UcSales1.btnsave, .UcSales1.btnmodify})
                       .menu_saleshistory.PerformClick()
                       check({ .Uc_salesHistory1.btn_seach})
                       ' the return and payment panels open as their grid handlers open them (those need a bill)
                       .Uc_salesHistory1.Uc_salesReturn1.Visible = True
                       check({ .Uc_salesHistory1.Uc_salesReturn1.txtbReturnedQnty})
                       .menu_purchase.PerformClick()
                       check({ .Uc_purchase1.txtsupname, .Uc_purchase1.btnsave, .Uc_purchase1.btnmodify})
                       .menu_placeord.PerformClick()
                       check({ .Uc_purchase_order1.dtpReceiptdate, .Uc_purchase_order1.btnRemove})
                       .menu_purchasehis.PerformClick()
                       check({ .Uc_PurchaseHistory1.btn_seach})
                       .Uc_PurchaseHistory1.Uc_PurchaseReturn1.Visible = True
                       check({ .Uc_PurchaseHistory1.Uc_PurchaseReturn1.txtbReturnedQnty})
                       .menu_crereturn.PerformClick()
                       .Uc_credit_return1.Uc_Payment1.Show()
                       check({ .Uc_credit_return1.Uc_Payment1.txtbPayment, .Uc_credit_return1.Uc_Payment1.btnpay})
                       .menu_gstr1.PerformClick()
                       .Uc_gst_return_summary1.Uc_gst_return_briefsmry1.Show()
                       check({ .Uc_gst_return_summary1.Uc_gst_return_briefsmry1.Button1})
                       ' The accounts menu is reopened before each report button. Then every
                       ' button of every visible user control other than the accounts screen is
                       ' checked, whichever report opened it.
                       For Each report In { .Uc_account1.btn_cust_rep, .Uc_account1.btn_party_ledger, .Uc_account1.btn_market, .Uc_account1.btn_overall,
                                           .Uc_account1.btn_party_payment, .Uc_account1.btn_datewiseSalesShort, .Uc_account1.btn_datewiseSalesDetail,
                                           .Uc_account1.btn_sup_rep, .Uc_account1.btn_gen_daybook, .Uc_account1.btn_vendor_led, .Uc_account1.btn_pur_daybook,
                                           .Uc_account1.btn_DatewiseProfit, .Uc_account1.btn_credeb, .Uc_account1.btn_trial, .Uc_account1.btn_gen_led}
                           .menu_account.PerformClick()
                           report.PerformClick()
                           check(.Controls.OfType(Of UserControl).Where(Function(u) u.Visible AndAlso u IsNot main.Uc_account1).SelectMany(Function(u) u.Controls.OfType(Of Button)).ToArray())
                       Next
                       .menu_dash.PerformClick()
                       check({ .Uc_dashboard1.dgvitems})
                       .menu_settings.PerformClick()
                       check({ .Uc_settings1.txtbEmail, .Uc_settings1.lblcursym, .Uc_settings1.rdb_posN})
                       ' The template label opens the report-selection panel on the main window
                       ' itself.
                       Ui.ClickOn(.Uc_settings1.lblChoose_temple)
                       check({ .Uc_Rpt_Select1.btnSet, .Uc_Rpt_Select1.btnclose})
                   End With
               End Sub)
        ' An empty join means no listed control was hidden; otherwise the failure message names
        ' each of them.
        Assert.Equal("", String.Join(", ", hidden))
    End Sub
End Class
