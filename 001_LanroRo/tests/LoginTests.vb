' Drives the login window, the company master and the main window through their controls inside
' Ui.Run, then checks the messages, error marks and saved tables they leave behind. Each test
' builds its start with FreshStart or Program.Install, then calls Program.SignUp and Program.LogIn
' in order. In these tests the first user signed up on a fresh install can log in at once, while
' later users, even a second ADMIN, must be approved through SetUser by a logged-in admin. Message
' boxes are answered by a Ui.Press queued before the step that raises them, and their texts are
' read afterwards from Ui.Messages. Whether data lasts is checked by logging out, or by closing
' the main window, and then calling Program.Restart, which starts again on the same data folder.
Imports LanroRo.My

''' <summary>
''' Jobs 1–3: the start checks, signing up, logging in, approving and blocking users, logging out,
''' and the companies (add, check, modify, choose).
''' </summary>
Public Class LoginTests

    ''' <summary>A new install of the edition: no company yet, nothing remembered. Call it inside Ui.Run.</summary>
    Friend Shared Sub FreshStart(edition As String)
        ' The settings are cleared after Install and before Start, so the login window loads with
        ' no remembered login and no chosen or created company carried over from an earlier test.
        Program.Install(edition)
        With MySettings.Default
            .cmp = "" : .company_selected = "" : .company_created = "" : .username = "" : .pwd = "" : .user_type = ""
        End With
        Program.Start()
    End Sub

    ''' <summary>
    ''' Returns the default frmLogin instance kept by My.Forms, so callers can read its controls and
    ''' its dtlogin table after Start or Restart.
    ''' </summary>
    Private Shared Function LoginWindow() As LanroRo.frmLogin
        Return MyProject.Forms.frmLogin
    End Function

    ''' <summary>Logs in and expects the answer to the message that refuses it.</summary>
    Private Shared Sub RefusedLogIn(name As String, password As String, userType As String)
        ' OK is queued before the login because the refusal comes as a message box raised while
        ' LogIn runs; callers read its text from Ui.Messages.Last afterwards.
        Ui.Press("OK")
        Program.LogIn(name, password, userType)
    End Sub

    ''' <summary>
    ''' Log out and "Yes": the program saves, closes and calls Application.Restart, which the test
    ''' host refuses (it has no entry assembly), so nothing is relaunched; the test starts the
    ''' program again on the same data, as the relaunch would.
    ''' </summary>
    Private Shared Sub LogOut()
        Ui.Press("Yes")
        ' The NotSupportedException is asserted rather than caught, so the helper fails if the Yes
        ' path stops reaching the restart call.
        Assert.Throws(Of NotSupportedException)(Sub() MyProject.Forms.frmMain.btnlogout.PerformClick())
        Program.Restart()
    End Sub

    ''' <summary>The admin's settings screen → login approval: tick the user's boxes, UPDATE, close.</summary>
    Private Shared Sub SetUser(name As String, approved As Boolean, blocked As Boolean)
        Dim main = MyProject.Forms.frmMain
        ' The settings menu brings up the page holding lbl_loginappr; clicking that label at the
        ' end of this helper is what opens frm_admin, so the answer below is registered before
        ' that click.
        main.menu_settings.PerformClick()
        Ui.Answer(Sub(f)
                      Dim admin = CType(f, LanroRo.frm_admin)
                      For Each row As DataGridViewRow In admin.dgvadmin.Rows
                          ' Every row is reassigned, so only the row whose username matches stays
                          ' selected; a name missing from the grid leaves no row selected.
                          row.Selected = CStr(row.Cells("username").Value) = name
                          If row.Selected Then
                              ' The check boxes are set only on the matched row; the saved table
                              ' shows these values as words such as approved, not block and
                              ' blocked.
                              row.Cells("approval").Value = approved
                              row.Cells("block_state").Value = blocked
                          End If
                      Next
                      admin.btn_update.PerformClick()
                      admin.Close()
                  End Sub)
        ' OK is queued for the message that the update button raises.
        Ui.Press("OK")
        Ui.ClickOn(main.Uc_settings1.lbl_loginappr)
    End Sub

    ''' <summary>Fills the new-company page of frm_Company_Master and presses SAVE.</summary>
    Friend Shared Sub AddCompany(name As String, state As String, Optional gstin As String = "")
        ' Only the name, state and GSTIN vary; the other fields get fixed values. The short name
        ' ST later starts bill numbers, for example ST plus the two-digit year plus 1 for the
        ' first bill.
        With MyProject.Forms.frm_Company_Master.Uc_Company_Master1
            .txtbCom_name.Text = name
            .txtbShortname.Text = "ST"
            .txtbArea.Text = "MG Road"
            .txtbPin.Text = "682001"
            .cmb_state.SelectedItem = state
            .cmbCountry.SelectedItem = "India"
            .txtbMobile.Text = "9876543210"
            .txtbPan.Text = "ABCDE1234F"
            ' Index 0 of the financial-year list is the year stored as fin_yr_from, which
            ' GoldKeepsItsCompanyOverLaterStarts expects to be the current year; index 1 fills the
            ' year it runs to.
            .cmbF_yr_from.SelectedIndex = 0
            .cmbF_yr_to.SelectedIndex = 1
            .cmbBooks_begin_from.SelectedIndex = 0
            ' An empty gstin leaves the GST box unticked, so a company is saved without a GSTIN.
            If gstin <> "" Then
                .chkb_GST.Checked = True
                .txtbGST.Text = gstin
                ' Focus moves into the GST box and then to SAVE, so any check tied to leaving the
                ' GST box runs before the click, as it would for a user.
                .txtbGST.Focus()
            End If
            .btn_save.Focus()
            .btn_save.PerformClick()
        End With
    End Sub

    <Fact>
    Public Sub StartRefusesFirstRunAndAnotherEdition()
        Dim dialog As String = Nothing, shown As Boolean, users As Integer
        Ui.Run(Sub()
                   ' No Data5 yet: the first-run dialog, and the login window stops loading behind it.
                   ' (Its closing calls Application.Exit, which under Mono fires that closing again
                   ' without end; Windows guards it. So the test takes the dialog away unclosed.)
                   Program.Install("gold", expiry:="")
                   Ui.Answer(Sub(f)
                                 dialog = CType(f, LanroRo.frmStartUp).Label2.Text
                                 f.Dispose()
                             End Sub)
                   Program.Start()
                   shown = LoginWindow().Visible
                   ' A dtlogin count of 0 shows that the login window stopped loading before it
                   ' read any users.
                   users = LoginWindow().dtlogin.Count
               End Sub)
        Assert.Equal("Please register the product before its first use.", dialog)
        Assert.False(shown)
        Assert.Equal(0, users)
        Ui.Run(Sub()
                   ' Install with its default expiry gives a registered install, so the refusal
                   ' below can only come from the edition set on the next line.
                   Program.Install("gold")
                   ' package is set to silver after a gold install, so the stored edition and the
                   ' installed one differ.
                   MySettings.Default.package = "silver"
                   Ui.Press("OK")
                   Program.Start()
                   shown = LoginWindow().Visible
               End Sub)
        Assert.Equal("Sorry! But we detected the access illegal. Please register properly.", Ui.Messages.Last())
        Assert.False(shown)
    End Sub

    <Fact>
    Public Sub NewUserWaitsForApprovalAndCanBeBlocked()
        Dim users As New List(Of String)
        Ui.Run(Sub()
                   ' The owner works first (silver: the company becomes "N.A."), then the clerk signs up.
                   FreshStart("silver")
                   ' The owner, as the first user, logs in straight away. In the silver edition no
                   ' company has to be chosen first.
                   Program.SignUp("owner", "pw1", "ADMIN")
                   Program.LogIn("owner", "pw1", "ADMIN")
                   LogOut()
                   Program.SignUp("clerk", "pw2", "SALES EXECUTIVE")
                   ' The clerk is saved as not approved, so this first login is refused with the
                   ' approval message.
                   RefusedLogIn("clerk", "pw2", "SALES EXECUTIVE")
                   Assert.Equal("Username didn't get approval to use EasySell.", Ui.Messages.Last())

                   Program.LogIn("owner", "pw1", "ADMIN")
                   SetUser("clerk", approved:=True, blocked:=False)
                   LogOut()
                   Program.LogIn("clerk", "pw2", "SALES EXECUTIVE")
                   Assert.True(MyProject.Forms.frmMain.Visible)
                   Assert.Equal("clerk", MyProject.Forms.frmMain.tool_name.Text)
                   LogOut()

                   Program.LogIn("owner", "pw1", "ADMIN")
                   ' approved stays True while blocked becomes True, so the refusal below comes
                   ' from the block alone.
                   SetUser("clerk", approved:=True, blocked:=True)
                   LogOut()
                   RefusedLogIn("clerk", "pw2", "SALES EXECUTIVE")
                   Assert.Equal("UserName is currently blocked,access denied.", Ui.Messages.Last())
                   Assert.False(MyProject.Forms.frmMain.Visible)

                   Program.LogIn("owner", "pw1", "ADMIN")
                   ' Closing the main window instead of logging out still saves the tables, and it
                   ' avoids the restart exception that LogOut has to expect.
                   MyProject.Forms.frmMain.Close()
                   Program.Restart()
                   ' dtlogin is read after Restart, so the strings come from the saved file and
                   ' not from the table held in memory.
                   users.AddRange(LoginWindow().dtlogin.Select(Function(u) u.user_name & " " & u.admin_appr & " " & u.block_state))
               End Sub)
        Assert.Equal({"owner approved not block", "clerk approved blocked"}, users)
    End Sub

    <Fact>
    Public Sub SignUpRefusesBadEntries()
        Dim errors As New List(Of String), users As New List(Of String)
        Ui.Run(Sub()
                   FreshStart("silver")
                   Program.SignUp("owner", "pw1", "ADMIN")
                   Dim signup = LoginWindow().Uc_Signup1
                   ' The sign-up page is reached through the login page's link, and the test fills
                   ' its controls directly instead of using Program.SignUp.
                   Ui.ClickOn(LoginWindow().Uc_login1.lbltosignup)
                   ' Empty name, and a password whose confirmation differs.
                   signup.txtbname.Text = ""
                   ' With the name empty, ErrorProvider2 marks the name box and the sign-up goes
                   ' no further.
                   signup.btnsign.PerformClick()
                   errors.Add(signup.ErrorProvider2.GetError(signup.txtbname))
                   signup.txtbname.Text = "clerk"
                   signup.txtbpwd.Text = "pw2"
                   signup.txtbconfirmpass.Text = "pw3"
                   signup.cmb_usertype.SelectedItem = "SALES EXECUTIVE"
                   ' The same ErrorProvider2 marks the confirmation box when the two passwords
                   ' differ, so one provider serves several fields.
                   signup.btnsign.PerformClick()
                   errors.Add(signup.ErrorProvider2.GetError(signup.txtbconfirmpass))
                   ' A symbol in the name is refused as it is typed.
                   Ui.Press("OK")
                   ' The symbol check runs as the text changes, not on the button, so the OK for
                   ' its message is queued before the text is set. The box is then emptied
                   ' entirely, which is why the collected text ends in [].
                   signup.txtbname.Text = "cl@"
                   errors.Add(Ui.Messages.Last() & " [" & signup.txtbname.Text & "]")
                   ' A name already taken is refused when the name box is left.
                   signup.txtbname.Focus()
                   ' Focus was put on the name box first, so moving it to the password box counts
                   ' as leaving the name box, and that runs the check for a taken name.
                   signup.txtbname.Text = "owner"
                   Ui.Press("OK")
                   signup.txtbpwd.Focus()
                   errors.Add(Ui.Messages.Last())
                   ' A second ADMIN waits for approval like any later user.
                   Program.SignUp("boss", "pw4", "ADMIN")
                   ' The second ADMIN comes out not approved, so choosing the ADMIN type gives no
                   ' approval by itself.
                   users.AddRange(LoginWindow().dtlogin.Select(Function(u) u.user_name & " " & u.admin_appr))
               End Sub)
        Assert.Equal({"Enter User name.", "Password does not matching!", "Please enter only characters and numbers. []", "Username already exist"}, errors)
        Assert.Equal({"owner approved", "boss not approved"}, users)
    End Sub

    <Fact>
    Public Sub LogInRefusesWrongPasswordAndRemembersTheUser()
        Dim remembered As String = Nothing, stored As String = Nothing
        Ui.Run(Sub()
                   FreshStart("silver")
                   Program.SignUp("owner", "pw1", "ADMIN")
                   RefusedLogIn("owner", "pw9", "ADMIN")
                   Assert.Equal("Username Or password Is Not correct.", Ui.Messages.Last())
                   Assert.False(MyProject.Forms.frmMain.Visible)
                   ' The remember box is ticked before the successful login, so that login stores
                   ' the name, password and type in MySettings.
                   LoginWindow().Uc_login1.chkremember.Checked = True
                   Program.LogIn("owner", "pw1", "ADMIN")
                   ' pwd is read at once, while it still holds what this login wrote.
                   stored = MySettings.Default.pwd
                   MyProject.Forms.frmMain.Close()
                   ' After Restart the login boxes are filled from the settings, and the password
                   ' shows as pw1 again, so its stored form is turned back into the typed text.
                   Program.Restart()
                   With LoginWindow().Uc_login1
                       remembered = .txtbusername.Text & " " & .txtbpwd.Text & " " & CStr(.cmb_usertype.SelectedItem) & " " & .chkremember.Checked
                   End With
               End Sub)
        Assert.Equal("owner pw1 ADMIN True", remembered)
        ' the remembered password is not kept as plain text
        Assert.NotEqual("pw1", stored)
        ' The remembered login is cleared outside Ui.Run, so none of it stays in the shared
        ' settings for later tests.
        With MySettings.Default
            .username = "" : .pwd = "" : .user_type = ""
        End With
    End Sub

    <Fact>
    Public Sub LogOutAsksThenSavesEncryptedAndGoesBackToLogin()
        ' saved is a temp file that receives a copy of Signup.xml as the logout wrote it, before
        ' Restart starts again on that data.
        Dim stayed As Boolean, loginShown As Boolean, saved = Path.GetTempFileName()
        Ui.Run(Sub()
                   FreshStart("silver")
                   Program.SignUp("owner", "pw1", "ADMIN")
                   Program.SignUp("clerk", "pw2", "SALES EXECUTIVE")
                   Program.LogIn("owner", "pw1", "ADMIN")
                   ' No leaves the main window shown, which stayed records.
                   Ui.Press("No")
                   MyProject.Forms.frmMain.btnlogout.PerformClick()
                   stayed = MyProject.Forms.frmMain.Visible
                   Ui.Press("Yes")
                   Assert.Throws(Of NotSupportedException)(Sub() MyProject.Forms.frmMain.btnlogout.PerformClick())
                   ' The copy is made right after the Yes path has run, so it holds what the
                   ' logout saved.
                   File.Copy(Path.Combine(Program.DataFolder, "Signup.xml"), saved, True)
                   Program.Restart()
                   loginShown = LoginWindow().Visible
               End Sub)
        Assert.Equal("Are You Sure Want to Logout?", Ui.Messages.Last())
        Assert.True(stayed)
        ' No "<" in the file shows it is not plain XML. decrypt_form_load turns it back into XML
        ' text, and ReadXml loads that text into a typed register table.
        Assert.DoesNotContain("<", File.ReadAllText(saved))
        Dim users As New LanroRo.dt_easysell.registerDataTable
        users.ReadXml(New StringReader(LanroRo.encrypt_decrypt_file.decrypt_form_load(saved, "ENCRYPTION_KEY_PLACEHOLDER")))
        ' Both users are present in sign-up order, and the unapproved clerk is included.
        Assert.Equal({"owner", "clerk"}, users.Select(Function(u) u.user_name))
        Assert.True(loginShown)
    End Sub

    <Fact>
    Public Sub CompanyIsAddedChosenModifiedAndKept()
        Dim title As String = Nothing, company As LanroRo.dt_easysell.Company_InfoRow = Nothing
        Ui.Run(Sub()
                   ' The diamond edition keeps more than one company, unlike gold, which refuses a
                   ' second one in GoldKeepsOneCompanyAndThenOpensTheMainWindow.
                   FreshStart("diamond")
                   Program.SignUp("owner", "pw1", "ADMIN")
                   Program.LogIn("owner", "pw1", "ADMIN")
                   Dim master = MyProject.Forms.frm_Company_Master
                   ' With no company yet, the login leads to the company master and not to the
                   ' main window.
                   Assert.True(master.Visible)
                   Ui.Press("OK")
                   AddCompany("Sai Traders", "Kerala", "32ABCDE1234F1Z5")
                   Ui.Press("OK")
                   AddCompany("Ravi Stores", "Goa")
                   Assert.Equal({"Sai Traders", "Ravi Stores"}, master.lstbCompany_details.Items.Cast(Of String))
                   ' Modify the first one on the list page.
                   master.TabControl1.SelectedIndex = 0
                   ' Tab 0 is the list page. Selecting a company there fills labels such as
                   ' lblMobile, and btn_update saves what they hold.
                   master.lstbCompany_details.SelectedItem = "Sai Traders"
                   master.lblMobile.Text = "9123456780"
                   ' Yes answers the update question and OK the success message, queued in the
                   ' order the two boxes appear.
                   Ui.Press("Yes")
                   Ui.Press("OK")
                   master.btn_update.PerformClick()
                   Assert.Equal("Successfully Updated.", Ui.Messages.Last())
                   ' Choose it and go on to the main window.
                   master.btnnext.PerformClick()
                   ' btnnext on the master form chooses the selected company and opens the main
                   ' window, whose shop name shows the company in capitals.
                   title = MyProject.Forms.frmMain.lblshopname.Text
                   MyProject.Forms.frmMain.Close()
                   Program.Restart()
                   Program.LogIn("owner", "pw1", "ADMIN")
                   ' dtcom_info is read after the restart and a new login, so mob, state and gstin
                   ' are the saved values, including the modified mobile.
                   company = MyProject.Forms.frm_Company_Master.dtcom_info.Single(Function(c) c.cmpny_name = "Sai Traders")
               End Sub)
        Assert.Equal("SAI TRADERS", title)
        Assert.Equal("Sai Traders", MySettings.Default.company_selected)
        Assert.Equal({"9123456780", "Kerala", "32ABCDE1234F1Z5"}, {company.mob, company.state, company.gstin})
    End Sub

    <Fact>
    Public Sub CompanyFieldChecksRefuseBadValues()
        Dim errors As New List(Of String)
        Ui.Run(Sub()
                   FreshStart("diamond")
                   Program.SignUp("owner", "pw1", "ADMIN")
                   Program.LogIn("owner", "pw1", "ADMIN")
                   Dim master = MyProject.Forms.frm_Company_Master
                   Dim entry = master.Uc_Company_Master1
                   ' A bad GSTIN stops the save.
                   AddCompany("Sai Traders", "Kerala", "32ABC")
                   ' The short GSTIN is marked on txtbGST through ErrorProvider1, and the next
                   ' line shows that nothing reached dtcom_info.
                   errors.Add(entry.ErrorProvider1.GetError(entry.txtbGST))
                   Assert.Equal(0, master.dtcom_info.Count)
                   ' Letters in mobile or phone, a symbol in the PAN: the last character is dropped.
                   Ui.Press("OK")
                   ' Only the offending last character is taken out: 98765x becomes 98765, and the
                   ' same happens to 0484y and ABCDE- below.
                   entry.txtbMobile.Text = "98765x"
                   errors.Add(Ui.Messages.Last() & " [" & entry.txtbMobile.Text & "]")
                   Ui.Press("OK")
                   entry.txtbPhone.Text = "0484y"
                   errors.Add(Ui.Messages.Last() & " [" & entry.txtbPhone.Text & "]")
                   Ui.Press("OK")
                   entry.txtbPan.Text = "ABCDE-"
                   errors.Add(Ui.Messages.Last() & " [" & entry.txtbPan.Text & "]")
                   ' On the list page a bad GSTIN stops the update.
                   Ui.Press("OK")
                   ' The same company is added again, this time with a valid GSTIN, so the list
                   ' page has a row to edit.
                   AddCompany("Sai Traders", "Kerala", "32ABCDE1234F1Z5")
                   master.TabControl1.SelectedIndex = 0
                   master.lstbCompany_details.SelectedItem = "Sai Traders"
                   ' Focus goes into lblGST before the edit and moves away after it, so the leave
                   ' handling sees the bad value before the update is tried.
                   master.lblGST.Focus()
                   master.lblGST.Text = "32ABC"
                   master.lblMobile.Focus()
                   Ui.Press("OK")
                   master.btn_update.PerformClick()
                   errors.Add(Ui.Messages.Last())
                   ' The refused update leaves the stored GSTIN as it was saved.
                   Assert.Equal("32ABCDE1234F1Z5", master.dtcom_info(0).gstin)
                   ' The GST label is emptied and left again before the run ends; the test makes
                   ' no assertion on this step.
                   master.lblGST.Focus()
                   master.lblGST.Text = ""
                   master.lblMobile.Focus()
               End Sub)
        Assert.Equal({"Enter valid gstin no.",
                      "Please enter only numbers in Mobile [98765]",
                      "Please enter only numbers in phone [0484]",
                      "Please enter only numbers in Pan Number [ABCDE]",
                      "Please enter a valid GSTIN number"}, errors)
    End Sub

    <Fact>
    Public Sub GoldKeepsOneCompanyAndThenOpensTheMainWindow()
        Dim mainFirst As Boolean, page As Boolean() = Nothing
        Ui.Run(Sub()
                   FreshStart("gold")
                   Program.SignUp("owner", "pw1", "ADMIN")
                   Program.LogIn("owner", "pw1", "ADMIN")
                   Dim master = MyProject.Forms.frm_Company_Master
                   Assert.True(master.Visible)
                   With master.Uc_Company_Master1
                       ' In gold the entry page is shown straight away, with its name box, SAVE
                       ' and NEXT all visible.
                       page = New Control() {.txtbCom_name, .btn_save, .btnnext}.Select(AddressOf Ui.Shown).ToArray()
                   End With
                   Ui.Press("OK")
                   AddCompany("Sai Traders", "Kerala")
                   Ui.Press("OK")
                   AddCompany("Ravi Stores", "Goa")
                   ' Gold refuses the second company with a message, and only the first one stays.
                   Assert.Equal("Company already exist.", Ui.Messages.Last())
                   ' This btnnext belongs to the entry page control, not to the list-page button
                   ' that the diamond test uses.
                   master.Uc_Company_Master1.btnnext.PerformClick()
                   Assert.True(MyProject.Forms.frmMain.Visible)
                   Assert.Equal("SAI TRADERS", MyProject.Forms.frmMain.lblshopname.Text)
                   LogOut()
                   Program.LogIn("owner", "pw1", "ADMIN")
                   ' On the next login the main window comes up and the company master stays
                   ' hidden, since gold's one company is already kept.
                   mainFirst = MyProject.Forms.frmMain.Visible AndAlso Not MyProject.Forms.frm_Company_Master.Visible
               End Sub)
        Assert.Equal({True, True, True}, page)
        Assert.True(mainFirst)
    End Sub

    <Fact>
    Public Sub GoldKeepsItsCompanyOverLaterStarts()
        Dim companies As String = "", billNo As String = ""
        Ui.Run(Sub()
                   FreshStart("gold")
                   Program.SignUp("owner", "pw1", "ADMIN")
                   Program.LogIn("owner", "pw1", "ADMIN")
                   Ui.Press("OK")
                   AddCompany("Sai Traders", "Kerala")
                   MyProject.Forms.frm_Company_Master.Uc_Company_Master1.btnnext.PerformClick()
                   ' The second and the third start go straight to the main window.
                   For n = 2 To 3
                       ' Each pass closes, restarts and logs in again, so the second and third
                       ' starts are both checked to skip the company master.
                       MyProject.Forms.frmMain.Close()
                       Program.Restart()
                       Program.LogIn("owner", "pw1", "ADMIN")
                   Next
                   ' Every company is joined with |, so the single expected string also proves
                   ' that exactly one company row exists.
                   companies = String.Join("|", MyProject.Forms.frm_Company_Master.dtcom_info.Select(Function(c) c.cmpny_name & " " & c.fin_yr_from))
                   billNo = MyProject.Forms.frmMain.UcSales1.txtbillno.Text
               End Sub)
        Assert.Equal("Sai Traders " & Date.Today.Year, companies)
        ' The first bill number is built from the short name, the two-digit year and 1, for
        ' example ST, then yy, then 1.
        Assert.Equal("ST" & Date.Today.ToString("yy") & "1", billNo)
    End Sub
End Class
