Imports System.Windows.Forms
Imports System.Net
''' <summary>
''' Shows an upgrade notice over the main window: loading it resets every main-menu item to white
''' text, and both buttons end the dialog with Cancel without disposing it, so the same instance
''' stays alive and can be shown again, with the upgrade button also opening the product page in the
''' default browser.
''' </summary>
Public Class frm_update
    Dim rquest As WebRequest

    Private Sub btn_ask_Click(sender As Object, e As EventArgs) Handles btn_ask.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub frm_update_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' These go through frmMain's default form instance.
        frmMain.menu_help.ForeColor = Color.White
        frmMain.menu_master.ForeColor = Color.White
        frmMain.menu_settings.ForeColor = Color.White

        frmMain.menu_dash.ForeColor = Color.White
        frmMain.menu_stock.ForeColor = Color.White
        frmMain.menu_report.ForeColor = Color.White
        frmMain.menu_sale.ForeColor = Color.White
        frmMain.menu_purchases.ForeColor = Color.White
        frmMain.menu_ord.ForeColor = Color.White
        frmMain.menu_account.ForeColor = Color.White
    End Sub

    Private Sub btn_update_Click(sender As Object, e As EventArgs) Handles btn_update.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Hide()
        System.Diagnostics.Process.Start("https://www.vendor.example/products/easy-sell.html")
    End Sub
End Class
