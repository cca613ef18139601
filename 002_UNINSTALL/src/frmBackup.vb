Imports System.Text
Imports Ionic.Zip
Imports Microsoft.Win32
''' <summary>
''' Backs up XML data files from the install folder into a zip and then removes the product. The
''' Backup button reads InstallLocation from the product's Uninstall registry key, zips the
''' qualifying XML files into a chosen folder, sets the shared uninst flag and calls
''' uninstallProduct. uninstallProduct reads the same key again, deletes files, subfolders,
''' shortcuts and registry keys, and then exits the application. Every key and shortcut name uses
''' the product name with its last two characters removed. Go Back hides this form and shows Form1
''' again.
''' </summary>
Public Class frmBackup

    Private Sub frmBackup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The product name loses its last two characters, so "Demo10" gives the title "Demo
        ' Setup"; Substring throws if the name is shorter than two characters.
        Me.Text = Application.ProductName.Substring(0, Len(Application.ProductName) - 2) & " Setup"
        Label1.Text = "Click on Backup to create a Backup."
        fileName.Text = ""
    End Sub

    Private Sub btnBackup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        Dim regUninst As String = "Software\Microsoft\Windows\CurrentVersion\Uninstall\" & _
            Application.ProductName.Substring(0, Len(Application.ProductName) - 2)
        Dim installPath As String = ""
        ' If the key under HKLM is absent, installPath stays empty.
        Using registryKey As RegistryKey = Registry.LocalMachine.OpenSubKey(regUninst)
            If registryKey IsNot Nothing Then
                Try
                    Dim pathValue = registryKey.GetValue("InstallLocation")
                    installPath = pathValue.ToString
                Catch ex As Exception
                    ' Any failure reading InstallLocation, such as a missing value, leaves
                    ' installPath empty.
                End Try
            End If
        End Using
        ' Without an install path the uninstaller shows an error, clears uninst and asks the
        ' application to exit.
        If installPath = "" Then
            MessageBox.Show("Unable to continue! Please try again", "Uninstaller", MessageBoxButtons.OK, MessageBoxIcon.Error)
            uninst = False
            Application.Exit()
            Return
        End If
        Dim fbDialogue As New FolderBrowserDialog
        If fbDialogue.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Using backup As New ZipFile
                Dim listOfFiles As String()
                ' Only top-level .xml files are found; subfolders are not searched.
                listOfFiles = IO.Directory.GetFiles(installPath, "*.xml")
                If listOfFiles.Length > 0 Then
                    For Each fileName As String In listOfFiles
                        Label1.Text = "Backing up...."
                        Me.fileName.Text = fileName
                        ' Entries are full paths, so a file is skipped when its file name
                        ' starts with the trimmed product name. Every other file is added at the
                        ' zip root, because the archive directory is empty.
                        If IO.Path.GetFileName(fileName).StartsWith(Application.ProductName.Substring(0, Len(Application.ProductName) - 2)) _
                            And fileName.EndsWith(".xml") Then
                            Continue For
                        Else
                            backup.AddFile(fileName, "")
                        End If
                    Next
                    ' The zip always gets this fixed name in the chosen folder. Uninstalling
                    ' starts only after Save returns, so a Save that throws leaves the product
                    ' installed.
                    backup.Save(fbDialogue.SelectedPath & "/EasySell_Backup.zip")
                    Label1.Text = "Backup Completed Successfully."
                    Label1.Text = "Uninstalling Product. Please wait..."
                    uninst = True
                    uninstallProduct()
                Else
                    ' With no XML files, nothing is saved and nothing is uninstalled.
                    MessageBox.Show("No database file found!", "Uninstaller", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                backup.Dispose()
            End Using
        End If
        fileName.Text = ""
    End Sub
    Public Sub uninstallProduct()
        Dim regUninst As String = "Software\Microsoft\Windows\CurrentVersion\Uninstall\" & _
            Application.ProductName.Substring(0, Len(Application.ProductName) - 2)
        Dim installPath As String = ""
        Using registryKey As RegistryKey = Registry.LocalMachine.OpenSubKey(regUninst)
            If registryKey IsNot Nothing Then
                Try
                    Dim pathValue = registryKey.GetValue("InstallLocation")
                    installPath = pathValue.ToString
                Catch ex As Exception
                    ' Without an install path, the file and shortcut steps are skipped and only
                    ' the registry keys are removed.
                    GoTo removeRegistry
                End Try
            End If
        End Using
        Dim listOfFiles As String()
        listOfFiles = IO.Directory.GetFiles(installPath)
        Dim file As String
        ' Subfolders are deleted recursively once, before the top-level files.
        Dim dir() As String = IO.Directory.GetDirectories(installPath)
        For Each myDir As String In dir
            IO.Directory.Delete(myDir, True)
        Next
        For Each file In listOfFiles
            ' Paths containing these names survive this loop; the batch file below names
            ' UNINSTALL.exe and DotNetZip.dll for deletion.
            If file.ToString.Contains("UNINSTALL") Or file.ToString.Contains("uninstall") Or file.ToString.Contains("DotNetZip") Then
                Continue For
            End If
            IO.File.Delete(file)
        Next
        Dim sitesBatch As New StringBuilder()
        sitesBatch.AppendLine("cd " + installPath)
        sitesBatch.AppendLine("del UNINSTALL.exe")
        sitesBatch.AppendLine("del DotNetZip.dll")
        ' This method only writes the batch file to the temp folder; nothing here runs it.
        IO.File.WriteAllText(IO.Path.GetTempPath() & "uninstall.bat", sitesBatch.ToString)
        Dim deskDir As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Dim stDir As String = Environment.GetFolderPath(Environment.SpecialFolder.StartMenu)
        Dim ProductT As String = Application.ProductName.Substring(0, Len(Application.ProductName) - 2)
        If IO.File.Exists(deskDir & "\" & ProductT & ".lnk") Then
            IO.File.Delete(deskDir & "\" & ProductT & ".lnk")
        End If
        If IO.Directory.Exists(stDir & "\" & ProductT) Then
            IO.Directory.Delete(stDir & "\" & ProductT, True)
        End If
removeRegistry:
        ' Both deletes ignore any error, such as a key that is already gone. The child key goes
        ' first because DeleteSubKey fails on a key that still has subkeys.
        Try
            My.Computer.Registry.LocalMachine.DeleteSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Catch ex As Exception

        End Try
        Try
            My.Computer.Registry.LocalMachine.DeleteSubKey("SOFTWARE\UTI5a1pXRmphR2s9", True)
        Catch ex As Exception

        End Try
        ' throwOnMissingSubKey is True, so a missing Uninstall key throws, and the message and
        ' exit are never reached.
        My.Computer.Registry.LocalMachine.DeleteSubKey("Software\Microsoft\Windows\CurrentVersion\Uninstall\" & _
            Application.ProductName.Substring(0, Len(Application.ProductName) - 2), True)
        MessageBox.Show("Uninstalled Successfully!", "Uninstaller", MessageBoxButtons.OK, MessageBoxIcon.Information)
        uninst = True
        Application.Exit()
    End Sub

    Private Sub frmBackup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Form1 is shown before this form hides, and its loadWorks is called afterwards.
        Form1.Show()
        Me.Hide()
        Form1.loadWorks()
    End Sub
End Class
