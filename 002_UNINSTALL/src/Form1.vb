''' <summary>
''' The uninstaller's start form. Yes opens frmBackup, which backs up the data files and then
''' uninstalls; No uninstalls at once through frmBackup.uninstallProduct without a backup; Cancel
''' closes the uninstaller. loadWorks sets the form up each time frmBackup's Go Back shows it again.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadWorks()
    End Sub

    Public Sub loadWorks()
        Me.Text = Application.ProductName.Substring(0, Len(Application.ProductName) - 2) & " Setup"
        Label1.Text = "Do you want to backup your data before uninstalling?"
        uninst = False
        btnYes.Focus()
    End Sub

    Private Sub btnYes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnYes.Click
        frmBackup.Show()
        Me.Hide()
    End Sub

    Private Sub btnNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNo.Click
        Label1.Text = "Uninstalling Product. Please wait..."
        uninst = True
        frmBackup.uninstallProduct()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
