' Tests drive the uninstaller end to end through the start form on the Ui thread. Each test gets a
' new temp install folder holding notes.txt, a sibling backup folder and an Uninstall key whose
' InstallLocation points at the install folder. Button clicks run inside Ui.Run, with dialog
' answers queued before the click that opens them. Afterwards the test checks the zip entries, the
' leftover files, whether the key still exists and the last message box text. Parallel runs are
' off because every test shares the default form instances, the one UI thread and the registry
' folder.
Imports Microsoft.Win32
Imports UNINSTALL.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Jobs 27 and 28 from the uninstaller's start form. Each test lays an install folder and writes
''' the installer's Uninstall key (under a private MONO_REGISTRY_PATH) as the installer would.
''' </summary>
Public Class UninstallTests
    ''' <summary>
    ''' The fresh GUID gives each test instance its own install folder, and the backup folder is
    ''' that path plus "-backup".
    ''' </summary>
    Private ReadOnly install As String = Path.Combine(Path.GetTempPath(), "uninst-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly backupFolder As String = install & "-backup"
    Private ReadOnly uninstallKey As String

    ''' <summary>
    ''' This runs once before any test and points Mono's registry at an empty temp folder, so the
    ''' keys these tests write never touch a shared store.
    ''' </summary>
    Shared Sub New()
        Dim registryPath = Path.Combine(Path.GetTempPath(), "uninst-registry-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(registryPath)
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", registryPath)
    End Sub

    Public Sub New()
        Directory.CreateDirectory(install)
        Directory.CreateDirectory(backupFolder)
        File.WriteAllText(Path.Combine(install, "notes.txt"), "notes")
        ' The program's product name, less its last two characters, names its Uninstall key.
        Dim product = GetType(Form1).Assembly.GetCustomAttributes(GetType(Reflection.AssemblyProductAttribute), False).Cast(Of Reflection.AssemblyProductAttribute).First().Product
        ' Example: a product "AbcXY" gives the key name "Abc", the same trimming Form1.loadWorks
        ' uses for its title.
        uninstallKey = "Software\Microsoft\Windows\CurrentVersion\Uninstall\" & product.Substring(0, product.Length - 2)
        Using key = Registry.LocalMachine.CreateSubKey(uninstallKey)
            key.SetValue("InstallLocation", install)
        End Using
    End Sub

    ''' <summary>
    ''' These are the two files the backup should zip; tests that skip this call leave only
    ''' notes.txt, which is not a data file.
    ''' </summary>
    Private Sub AddDataFiles()
        File.WriteAllText(Path.Combine(install, "Receipt.xml"), "<Receipt />")
        File.WriteAllText(Path.Combine(install, "Stock_details.xml"), "<Stock />")
    End Sub

    ''' <summary>
    ''' OpenSubKey returns Nothing for a missing key, so this tells whether the uninstall deleted
    ''' it.
    ''' </summary>
    Private Function KeyExists() As Boolean
        Using key = Registry.LocalMachine.OpenSubKey(uninstallKey)
            Return key IsNot Nothing
        End Using
    End Function

    <Fact>
    Public Sub BackupZipsTheDataFilesThenUninstalls()
        AddDataFiles()
        Ui.Run(Sub()
                   MyProject.Forms.Form1.Show()
                   MyProject.Forms.Form1.btnYes.PerformClick()
                   ' The folder dialog takes the first queued answer and the next message box
                   ' takes OK; both block inside the btnBackup click.
                   Ui.ChooseFolder(backupFolder)
                   Ui.Press("OK")
                   MyProject.Forms.frmBackup.btnBackup.PerformClick()
               End Sub)
        Using zip = Ionic.Zip.ZipFile.Read(Path.Combine(backupFolder, "EasySell_Backup.zip"))
            Assert.Equal({"Receipt.xml", "Stock_details.xml"}, zip.EntryFileNames.OrderBy(Function(n) n).ToArray())
        End Using
        ' notes.txt is gone too, so the uninstall clears the whole folder and not just the data
        ' files.
        Assert.Empty(Directory.GetFiles(install))
        Assert.False(KeyExists())
        Assert.Equal("Uninstalled Successfully!", Ui.Messages.Last())
    End Sub

    <Fact>
    Public Sub BackupWithoutDataFilesRemovesNothing()
        Ui.Run(Sub()
                   MyProject.Forms.Form1.Show()
                   MyProject.Forms.Form1.btnYes.PerformClick()
                   Ui.ChooseFolder(backupFolder)
                   Ui.Press("OK")
                   MyProject.Forms.frmBackup.btnBackup.PerformClick()
                   ' Button1 takes the Go Back path, so the run ends with nothing uninstalled.
                   MyProject.Forms.frmBackup.Button1.PerformClick()
               End Sub)
        Assert.Equal("No database file found!", Ui.Messages.Last())
        Assert.True(File.Exists(Path.Combine(install, "notes.txt")))
        Assert.Empty(Directory.GetFiles(backupFolder))
        Assert.True(KeyExists())
    End Sub

    <Fact>
    Public Sub GoBackShowsTheStartFormAgain()
        Dim shown As Boolean, backupHidden As Boolean, text As String = ""
        Ui.Run(Sub()
                   MyProject.Forms.Form1.Show()
                   MyProject.Forms.Form1.btnYes.PerformClick()
                   Assert.False(MyProject.Forms.Form1.Visible)
                   ' Clearing the label lets the later read prove that going back ran loadWorks
                   ' again.
                   MyProject.Forms.Form1.Label1.Text = ""
                   MyProject.Forms.frmBackup.Button1.PerformClick()
                   shown = MyProject.Forms.Form1.Visible
                   backupHidden = Not MyProject.Forms.frmBackup.Visible
                   text = MyProject.Forms.Form1.Label1.Text
                   ' Hiding the shared default form keeps it from staying open into the next test.
                   MyProject.Forms.Form1.Hide()
               End Sub)
        Assert.True(shown)
        Assert.True(backupHidden)
        Assert.Equal("Do you want to backup your data before uninstalling?", text)
    End Sub

    <Fact>
    Public Sub NoUninstallsWithoutBackup()
        AddDataFiles()
        Ui.Run(Sub()
                   MyProject.Forms.Form1.Show()
                   ' OK is queued before btnNo, because uninstallProduct shows its success box
                   ' modally during that click.
                   Ui.Press("OK")
                   MyProject.Forms.Form1.btnNo.PerformClick()
               End Sub)
        Assert.Empty(Directory.GetFiles(install))
        Assert.Empty(Directory.GetFiles(backupFolder))
        Assert.False(KeyExists())
        Assert.Equal("Uninstalled Successfully!", Ui.Messages.Last())
    End Sub
End Class
