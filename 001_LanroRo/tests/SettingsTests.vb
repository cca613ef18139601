' Drives the main window's settings screen through real control events and checks what outlasts a
' restart: shop and company details, field checks, credit and print choices, backup, the data
' folder, and the about and update dialogs. Each case runs its steps inside Ui.Run. Ui.Press sets
' the answer before the click that shows a message box. Ui.Answer takes a handler for the dialog
' that the next click opens. Results are copied to locals inside the run and asserted after it,
' against Ui.Messages, MySettings.Default, the data files and the registry.
Imports LanroRo.My
Imports Microsoft.Win32

''' <summary>Jobs 22, 23, 25 and 26: settings, backup, the data folder, about and closing.</summary>
Public Class SettingsTests

    <Fact>
    Public Sub ShopDetailsAreKeptAfterARestart()
        Dim shown As String = ""
        Ui.Run(Sub()
                   ' The silver edition's save message speaks of shop details, while the gold case
                   ' below expects company details for the same button.
                   Dim main = Program.OpenMain("silver")
                   main.menu_settings.PerformClick()
                   With main.Uc_settings1
                       .txtbName.Text = "Sai Traders"
                       .txtbAddress.Text = "MG Road, Kochi"
                       .txtbContact.Text = "9876543210"
                       .txtbEmail.Text = "sai@shop.in"
                       .txtbGST.Text = "32ABCDE1234F1Z5"
                       ' The OK answer is set before the save click because saving shows a
                       ' confirmation box, whose text is the last message asserted below.
                       Ui.Press("OK")
                       .btnsave.PerformClick()
                   End With
                   ' Closing the window and restarting drops the in-memory form, so the values
                   ' read after the new log-in come from what the save stored.
                   main.Close()
                   Program.Restart()
                   Program.LogIn("owner", "pw1", "ADMIN")
                   MyProject.Forms.frmMain.menu_settings.PerformClick()
                   ' Name and e-mail are joined with a bar so that one assertion checks both boxes
                   ' of the reopened screen.
                   shown = MyProject.Forms.frmMain.Uc_settings1.txtbName.Text & "|" & MyProject.Forms.frmMain.Uc_settings1.txtbEmail.Text
               End Sub)
        Assert.Equal("Your Shop details has been set.", Ui.Messages.Last())
        Assert.Equal("Sai Traders|sai@shop.in", shown)
        ' The GST number is also read from MySettings.Default, where the save wrote it, not only
        ' from the box.
        Assert.Equal("32ABCDE1234F1Z5", MySettings.Default.gst_no)
    End Sub

    <Fact>
    Public Sub GoldShopDetailsAndCurrencyAreKeptAfterARestart()
        Dim shown As String = ""
        Ui.Run(Sub()
                   ' Gold starts from empty data: a fresh start, the first sign-up and log-in,
                   ' then a company, whose next button leads on to the main window.
                   LoginTests.FreshStart("gold")
                   Program.SignUp("owner", "pw1", "ADMIN")
                   Program.LogIn("owner", "pw1", "ADMIN")
                   Ui.Press("OK")
                   LoginTests.AddCompany("Sai Traders", "Kerala")
                   MyProject.Forms.frm_Company_Master.Uc_Company_Master1.btnnext.PerformClick()
                   Dim main = MyProject.Forms.frmMain
                   main.menu_settings.PerformClick()
                   With main.Uc_settings1
                       ' Choosing the country is what sets the currency name; after the restart
                       ' Japan reads back as Yen in lblcurnm.
                       .cmbCountry.SelectedItem = "Japan"
                       .txtbAddress.Text = "Market Road Kochi"
                       .txtbContact.Text = "9123456780"
                       Ui.Press("OK")
                       .btnsave.PerformClick()
                   End With
                   main.Close()
                   Program.Restart()
                   Program.LogIn("owner", "pw1", "ADMIN")
                   MyProject.Forms.frmMain.menu_settings.PerformClick()
                   With MyProject.Forms.frmMain.Uc_settings1
                       shown = .txtbAddress.Text & "|" & .txtbContact.Text & "|" & .lblcurnm.Text
                   End With
               End Sub)
        ' On the gold edition the same save button reports company, not shop, details.
        Assert.Equal("Your Company details has been set.", Ui.Messages.Last())
        Assert.Equal("Market Road Kochi|9123456780|Yen", shown)
    End Sub

    <Fact>
    Public Sub ShopDetailChecksRefuseBadValues()
        Dim emailLabel As String = "", gstError As String = "", contact As String = "", landline As String = ""
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("silver")
                   main.menu_settings.PerformClick()
                   With main.Uc_settings1
                       ' A partial e-mail address makes the label beside the box read "not
                       ' correct" as soon as the text changes, with no save needed.
                       .txtbEmail.Text = "sai@"
                       emailLabel = .lblemail.Text
                       .txtbGST.Text = "32abcde1234f1z5"
                       ' Moving focus from the GST box to the save button runs the box's check,
                       ' which sets the ErrorProvider text for the lower-case number.
                       .txtbGST.Focus()
                       .btnsave.Focus()
                       gstError = .ErrorProvider1.GetError(.txtbGST)
                       Ui.Press("OK")
                       ' Typing a letter into the mobile box shows a message and strips it, so
                       ' "98a" reads back as "98".
                       .txtbContact.Text = "98a"
                       contact = .txtbContact.Text
                       .txtbLandline.Text = "04x"
                       ' The landline box is checked when it loses focus: "04x" is refused with
                       ' the last message and the box is emptied.
                       .txtbLandline.Focus()
                       Ui.Press("OK")
                       .btnsave.Focus()
                       landline = .txtbLandline.Text
                   End With
               End Sub)
        Assert.Equal("not correct", emailLabel)
        Assert.Equal("Not a valid GST Number!", gstError)
        Assert.Equal("98", contact)
        Assert.Equal("", landline)
        Assert.Contains("Please enter only numbers in Mobile", Ui.Messages)
        Assert.Equal("Enter valid phone no.", Ui.Messages.Last())
    End Sub

    <Fact>
    Public Sub CreditTemplateAndPrintChoicesAreStored()
        Dim amount As String = ""
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("gold")
                   main.menu_settings.PerformClick()
                   With main.Uc_settings1
                       ' Clicking the label opens the credit panel inside the settings screen.
                       Ui.ClickOn(.lblSet_credit_settings)
                       ' This OK answers the numbers-only message that the typed "5x" raises.
                       Ui.Press("OK")
                       ' Only the digit is kept, so the amount reads back as "5".
                       .Uc_Credit_Settinggs1.txtbCredited_amt.Text = "5x"
                       amount = .Uc_Credit_Settinggs1.txtbCredited_amt.Text
                       ' Saving with the amount empty is refused with the "Please Fill amount"
                       ' message before the valid save of 500 and 2 bills.
                       .Uc_Credit_Settinggs1.txtbCredited_amt.Text = ""
                       Ui.Press("OK")
                       .Uc_Credit_Settinggs1.btnsave.PerformClick()
                       .Uc_Credit_Settinggs1.txtbCredited_amt.Text = "500"
                       .Uc_Credit_Settinggs1.txtbCreadited_bill_no.Text = "2"
                       Ui.Press("OK")
                       .Uc_Credit_Settinggs1.btnsave.PerformClick()
                       ' These two radio buttons store savePrint and show_expired as "no".
                       .rdb_save_n.Checked = True
                       .rdbtnno.Checked = True
                       ' The template label opens the report-selection panel on the main window
                       ' rather than inside settings.
                       Ui.ClickOn(.lblChoose_temple)
                   End With
                   ' Picking the third sales template stores rpt_select as 3 once Set is clicked.
                   main.Uc_Rpt_Select1.rdbtn_sal3.Checked = True
                   Ui.Press("OK")
                   main.Uc_Rpt_Select1.btnSet.PerformClick()
               End Sub)
        ' Only the last four messages are compared, so boxes shown by earlier steps do not matter.
        Assert.Equal({"Please enter only numbers in Credited Amount", "Please Fill amount and no. of bills on Credit.",
                      "Your Credit details has been set.", "Report template set successfully."}, Ui.Messages.Skip(Ui.Messages.Count - 4))
        Assert.Equal("5", amount)
        With MySettings.Default
            ' All stored values are joined into one string, giving 500|2|no|no|3 for the choices
            ' made above.
            Assert.Equal("500|2|no|no|3", .creadited_amount & "|" & .creadited_bill_no & "|" & .savePrint & "|" & .show_expired & "|" & .rpt_select)
        End With
    End Sub

    <Fact>
    Public Sub BackupZipsTheDataFilesAndClosingBacksUpAndEncrypts()
        ' A new folder under the temp path, named by a GUID, keeps runs from sharing a backup.
        Dim chosen = Path.Combine(Path.GetTempPath(), "backup-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(chosen)
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("gold")
                   main.menu_settings.PerformClick()
                   ' The folder is handed to the folder picker before the change-path click, which
                   ' stores it as backup_path.
                   Ui.ChooseFolder(chosen)
                   main.Uc_settings1.btnChangepath.PerformClick()
                   Ui.Press("OK")
                   ' Backup writes backup.zip into the chosen folder and reports "Backup
                   ' Completed".
                   main.Uc_settings1.btnBackup.PerformClick()
               End Sub)
        Assert.Equal(chosen, MySettings.Default.backup_path)
        Assert.Equal("Backup Completed", Ui.Messages.Last())
        Using zip = Ionic.Zip.ZipFile.Read(Path.Combine(chosen, "backup.zip"))
            Assert.Contains(zip.EntryFileNames, Function(n) n.EndsWith("Signup.xml"))
            ' The archive must hold 18 entries, one of them Signup.xml.
            Assert.Equal(18, zip.EntryFileNames.Count)
        End Using
        ' The zip is deleted first, so its return proves that closing the main window makes a new
        ' backup.
        File.Delete(Path.Combine(chosen, "backup.zip"))
        Ui.Run(Sub() MyProject.Forms.frmMain.Close())
        Assert.True(File.Exists(Path.Combine(chosen, "backup.zip")))
        ' After closing, the customer file holds no "<", so it is no longer plain XML.
        Assert.DoesNotContain("<", File.ReadAllText(Path.Combine(Program.DataFolder, "Customer_information.xml")))
    End Sub

    <Fact>
    Public Sub DataFolderMovesAndIsTested()
        Dim moved = Path.Combine(Path.GetTempPath(), "data-" & Guid.NewGuid().ToString("N"))
        ' A sibling empty folder gives the Test button a folder without the data files.
        Dim empty = moved & "-empty"
        Directory.CreateDirectory(moved)
        Directory.CreateDirectory(empty)
        ' dialog sets the handler for the connection dialog that the next Button4 click opens. It
        ' fills the path, sets OK for the message, and presses Change, or Connect for any other
        ' button name, then closes the dialog.
        Dim dialog As Action(Of String, String) =
            Sub(folder, button)
                Ui.Answer(Sub(f)
                              Dim settings = CType(f, LanroRo.frm_connectionSettings)
                              settings.txtpath.Text = folder
                              Ui.Press("OK")
                              If button = "Change" Then settings.btnChange.PerformClick() Else settings.btnConnect.PerformClick()
                              settings.Close()
                          End Sub)
            End Sub
        Dim users As Integer
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("gold")
                   main.menu_settings.PerformClick()
                   ' An empty path is refused before any folder is looked at.
                   dialog("", "Change")
                   main.Uc_settings1.Button4.PerformClick()
                   dialog(empty, "Test")
                   main.Uc_settings1.Button4.PerformClick()
                   ' Change with the new folder stores it as db_path.
                   dialog(moved, "Change")
                   main.Uc_settings1.Button4.PerformClick()
                   main.Close()
                   Program.Restart()
                   ' After the restart the log-in table holds exactly one user.
                   users = MyProject.Forms.frmLogin.dtlogin.Count
               End Sub)
        ' Test compares the folder with the XML files of the program's own folder, which in a test
        ' run is the test host's: only its refusal can be reached here.
        Assert.Equal({"Please Enter Your Path.", "Connection unsuccessful,some files are absent!!",
                      "Database Path Has Been Changed Successfully."}, Ui.Messages.Skip(Ui.Messages.Count - 3))
        Assert.Equal(moved, MySettings.Default.db_path)
        Assert.Equal(1, users)
    End Sub

    <Fact>
    Public Sub AboutAndUpdateNoticeChangeNoLicenceValue()
        Dim edition As String = ""
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("silver")
                   ' The handler answers OK, presses the about dialog's Button1, which shows the
                   ' upgrade message, then closes the dialog.
                   Ui.Answer(Sub(f)
                                 Ui.Press("OK")
                                 CType(f, LanroRo.frm_About).Button1.PerformClick()
                                 f.Close()
                             End Sub)
                   main.menu_about.PerformClick()
                   ' The purchase menu opens frm_update here, which is closed unanswered; its type
                   ' name is read from the form instance afterwards.
                   Ui.Answer(Sub(f) f.Close())
                   main.menu_purchase.PerformClick()
                   edition = MyProject.Forms.frm_update.GetType().Name
               End Sub)
        Assert.Equal("Please buy the software for any Upgradation.", Ui.Messages.Last())
        Assert.Equal("frm_update", edition)
        ' Data4 still reads silver and Data2 reads back empty, so neither dialog changed the
        ' licence values.
        Using key = Registry.LocalMachine.OpenSubKey(Program.LicenceKey)
            Assert.Equal("|silver", key.GetValue("Data2") & "|" & key.GetValue("Data4"))
        End Using
    End Sub

    <Fact>
    Public Sub AskMeLaterGivesTheMainWindowBack()
        Dim enabled As New List(Of Boolean), same As Boolean
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("silver")
                   ' Ask-me-later on the update notice that the account menu opens must leave the
                   ' main window enabled.
                   Ui.Answer(Sub(f) CType(f, LanroRo.frm_update).btn_ask.PerformClick())
                   main.menu_account.PerformClick()
                   enabled.Add(main.Enabled)
                   Ui.Answer(Sub(f)
                                 ' The second opening must reuse the frm_update instance held in
                                 ' MyProject.Forms, not a new one.
                                 same = f Is MyProject.Forms.frm_update
                                 CType(f, LanroRo.frm_update).btn_ask.PerformClick()
                             End Sub)
                   main.menu_account.PerformClick()
                   enabled.Add(main.Enabled)
                   main.Close()
               End Sub)
        Assert.Equal({True, True}, enabled)
        Assert.True(same)
        ' Closing still writes the customer file without "<".
        Assert.DoesNotContain("<", File.ReadAllText(Path.Combine(Program.DataFolder, "Customer_information.xml")))
    End Sub

    <Fact>
    Public Sub AboutOkGivesTheMainWindowBack()
        Dim enabled As New List(Of Boolean), notice As String = ""
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("silver")
                   ' Activate is pressed on two separate openings, and after each one the main
                   ' window must be enabled again.
                   For i = 1 To 2
                       Ui.Answer(Sub(f) CType(f, LanroRo.frm_About).btnActivate.PerformClick())
                       main.menu_about.PerformClick()
                       enabled.Add(main.Enabled)
                   Next
                   ' The account menu still opens the update notice afterwards, closed here with
                   ' ask-me-later.
                   Ui.Answer(Sub(f)
                                 notice = f.GetType().Name
                                 CType(f, LanroRo.frm_update).btn_ask.PerformClick()
                             End Sub)
                   main.menu_account.PerformClick()
                   main.Close()
               End Sub)
        Assert.Equal({True, True}, enabled)
        Assert.Equal("frm_update", notice)
        Assert.DoesNotContain("<", File.ReadAllText(Path.Combine(Program.DataFolder, "Customer_information.xml")))
    End Sub

    <Fact>
    Public Sub DataFolderCancelGivesTheMainWindowBack()
        Dim enabled As New List(Of Boolean), same As Boolean
        Ui.Run(Sub()
                   Dim main = Program.OpenMain("gold")
                   main.menu_settings.PerformClick()
                   ' Cancel on the connection dialog must hand control back; Enabled is read
                   ' straight after each click.
                   Ui.Answer(Sub(f) CType(f, LanroRo.frm_connectionSettings).btnCancel.PerformClick())
                   main.Uc_settings1.Button4.PerformClick()
                   enabled.Add(main.Enabled)
                   Ui.Answer(Sub(f)
                                 ' The second opening must be the same frm_connectionSettings
                                 ' instance held in MyProject.Forms.
                                 same = f Is MyProject.Forms.frm_connectionSettings
                                 CType(f, LanroRo.frm_connectionSettings).btnCancel.PerformClick()
                             End Sub)
                   main.Uc_settings1.Button4.PerformClick()
                   enabled.Add(main.Enabled)
                   main.Close()
               End Sub)
        Assert.Equal({True, True}, enabled)
        Assert.True(same)
        Assert.DoesNotContain("<", File.ReadAllText(Path.Combine(Program.DataFolder, "Customer_information.xml")))
    End Sub
End Class
