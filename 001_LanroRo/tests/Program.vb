Imports System.Reflection
Imports LanroRo.My
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The installer's part and a fresh start of the program, for the tests alone: the installer's
''' registry values go into a private MONO_REGISTRY_PATH, the matching edition into the settings
''' (kept in a private folder), and each start lays a new data folder holding the data files the
''' program ships, then shows frmLogin as the program's start does.
''' </summary>
Public Module Program
    Public Const LicenceKey As String = "SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9"
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "lanroro-" & Guid.NewGuid().ToString("N"))
    ''' <summary>The data folder of the current start.</summary>
    Public DataFolder As String

    Sub New()
        Directory.CreateDirectory(Path.Combine(root, "registry"))
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(root, "registry"))
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(root, "settings"))
    End Sub

    ''' <summary>Writes what the installer writes, and the matching edition in the settings.</summary>
    Public Sub Install(edition As String, Optional expiry As String = Nothing)
        Using key = Registry.LocalMachine.CreateSubKey(LicenceKey)
            key.SetValue("Data1", "")
            key.SetValue("Data2", "")
            key.SetValue("Data4", edition)
            key.SetValue("Data5", If(expiry, Date.Today.AddYears(1).ToString("dd-MMM-yy", Globalization.CultureInfo.InvariantCulture)))
        End Using
        MySettings.Default.package = edition
    End Sub

    Public Sub Uninstall()
        Registry.LocalMachine.DeleteSubKeyTree(LicenceKey, False)
    End Sub

    ''' <summary>
    ''' Closes what an earlier test left open and shows frmLogin on a new data folder holding the
    ''' shipped data files. Call it inside Ui.Run.
    ''' </summary>
    Public Sub Start()
        Quit()
        DataFolder = Path.Combine(root, Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(DataFolder)
        For Each name In {"Csv_purchase", "Receipt", "Customer_Ledger", "Sales_Detail", "Sales_Info", "Purchase_Detail",
                          "Purchase_Info", "Item_information", "Customer_information", "Supplier_information", "Order_information",
                          "Stock_details", "Supplier_Ledger", "Set_item_detail", "Unit_info", "Expenses", "Signup", "Company_Info"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name & ".xml"), Path.Combine(DataFolder, name & ".xml"))
        Next
        ' A new install's settings (the shipped files are encrypted, as they say nothing yet), but
        ' for the edition and company choice the test gave.
        With MySettings.Default
            Dim edition = .package, cmp = .cmp, company = .company_selected
            .Reset()
            .package = edition
            .cmp = cmp
            .company_selected = company
            .db_path = DataFolder
            .csvfilestorage = DataFolder
            .backup_path = Path.Combine(DataFolder, "backup")
        End With
        Restart()
    End Sub

    ''' <summary>Starts the program again with the same settings, as a user would after closing it.</summary>
    Public Sub Restart()
        Quit()
        ' A new process: every shared field of the program as its type first sets it.
        For Each t In GetType(easysell_class).Assembly.GetTypes().Where(Function(x) x.Namespace <> "LanroRo.My" AndAlso Not x.ContainsGenericParameters)
            For Each field In t.GetFields(BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
                If Not field.IsLiteral AndAlso Not field.IsInitOnly Then field.SetValue(Nothing, If(field.FieldType.IsValueType, Activator.CreateInstance(field.FieldType), Nothing))
            Next
            If t.TypeInitializer IsNot Nothing Then t.TypeInitializer.Invoke(Nothing, Nothing)
        Next
        MyApplication.SetDateFormat()
        MyProject.Forms.frmLogin.Show()
    End Sub

    ''' <summary>Disposes every form, so the next use of a default instance makes a new one.</summary>
    Public Sub Quit()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        ' Under Mono the tool tips, calendars and menus that the forms opened keep their own windows,
        ' and through their handlers the forms: those go too.
        Dim windows = CType(GetType(NativeWindow).GetField("window_collection", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing), Hashtable)
        For Each c In windows.Values.Cast(Of NativeWindow).Select(Function(w) Control.FromHandle(w.Handle)).Where(Function(x) x IsNot Nothing).ToList()
            c.Dispose()
        Next
        For Each field In MyProject.Forms.GetType().GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
            If GetType(Form).IsAssignableFrom(field.FieldType) Then field.SetValue(MyProject.Forms, Nothing)
        Next
        ' The old forms' fonts are freed now, while this thread waits: under Mono, libgdiplus is not
        ' safe for the finalizer thread freeing fonts while this thread makes the next start's.
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ''' <summary>Signs up a user on the login window, answering its message.</summary>
    Public Sub SignUp(name As String, password As String, userType As String)
        Dim login = MyProject.Forms.frmLogin
        Ui.ClickOn(login.Uc_login1.lbltosignup)
        With login.Uc_Signup1
            .txtbname.Text = name
            .txtbpwd.Text = password
            .txtbconfirmpass.Text = password
            .cmb_usertype.SelectedItem = userType
            .btnsign.Focus()
            Ui.Press("OK")
            .btnsign.PerformClick()
        End With
    End Sub

    ''' <summary>Logs in on the login window.</summary>
    Public Sub LogIn(name As String, password As String, userType As String)
        With MyProject.Forms.frmLogin.Uc_login1
            .txtbusername.Text = name
            .txtbpwd.Text = password
            .cmb_usertype.SelectedItem = userType
            .btnlog.Focus()
            .btnlog.PerformClick()
        End With
    End Sub

    ''' <summary>
    ''' A fresh start up to the main window: the installer's values for the edition, an ADMIN
    ''' "owner" signed up and logged in, working in the company "Sai Traders" (the setting a gold
    ''' user keeps once a company is chosen). Returns the main window, its loading picture gone.
    ''' </summary>
    Public Function OpenMain(Optional edition As String = "gold") As LanroRo.frmMain
        Install(edition)
        MySettings.Default.cmp = "1"
        MySettings.Default.company_selected = "Sai Traders"
        Start()
        SignUp("owner", "pw1", "ADMIN")
        LogIn("owner", "pw1", "ADMIN")
        Dim main = MyProject.Forms.frmMain
        main.Timer2.Stop()
        main.pb_loading.Hide()
        Return main
    End Function
End Module
