Imports LanroRo.My

''' <summary>Job 1 and the start: the install check, the first user, the main window, closing.</summary>
Public Class StartTests

    <Fact>
    Public Sub WithoutInstallerValuesTheProgramStops()
        Program.Uninstall()
        Dim shown As Boolean
        Ui.Run(Sub()
                   Ui.Press("OK")
                   Program.Start()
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
                   MyProject.Forms.frmMain.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(MyProject.Forms.frmMain, {New KeyEventArgs(Keys.F1)})
                   customersShown = MyProject.Forms.frmMain.Uc_customer_adding1.Visible
                   MyProject.Forms.frmMain.Close()
               End Sub)
        Assert.Equal("Successfully Registered.Please login", Ui.Messages.Last())
        Assert.True(mainShown)
        Assert.True(customersShown)
        Dim signup = File.ReadAllText(Path.Combine(Program.DataFolder, "Signup.xml"))
        Assert.DoesNotContain("<", signup)
        Dim users As New LanroRo.dt_easysell.registerDataTable
        users.ReadXml(New StringReader(LanroRo.encrypt_decrypt_file.decrypt_form_load(Path.Combine(Program.DataFolder, "Signup.xml"), "ENCRYPTION_KEY_PLACEHOLDER")))
        Assert.Equal("owner", users(0).user_name)
        Assert.Equal("approved", users(0).admin_appr)
    End Sub

    <Fact>
    Public Sub AnExpiredTrialStopsAtTheBuyNotice()
        Program.Install("silver", Date.Today.AddDays(-1).ToString("dd-MMM-yy", Globalization.CultureInfo.InvariantCulture))
        Dim notice As String = "", mainShown As Boolean = True
        Ui.Run(Sub()
                   Program.Start()
                   Program.SignUp("owner", "pw1", "ADMIN")
                   Ui.Press("OK")
                   Ui.Answer(Sub(f)
                                 notice = f.GetType().Name
                                 f.Close()
                             End Sub)
                   Program.LogIn("owner", "pw1", "ADMIN")
                   mainShown = MyProject.Forms.frmMain.Visible
               End Sub)
        Assert.StartsWith("Your trial period has been expired.", Ui.Messages.Last())
        Assert.Equal("frm_buy_prod", notice)
        Assert.False(mainShown)
    End Sub
End Class
