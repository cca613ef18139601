Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports Microsoft.Win32

Partial Public Class ucSales
    Inherits System.Windows.Forms.UserControl

    ''''''''''''''''''''''''''''''''''''''''''''FILL DATA'''''''''''''''''''''''''''''''

    Private Sub cmb_unit_Click(sender As Object, e As EventArgs) Handles cmb_unit.Click
        ' Reads the edition on every click, so a changed machine-wide setting applies without a
        ' restart; the key is opened writable but only read.
        Dim regKey As RegistryKey
        regKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim ValueData4 = regKey.GetValue("Data4")
        Dim version As String = ValueData4.ToString()
        ' Equals is ordinal and case-sensitive, so "Silver" skips the refill and the list keeps
        ' its items.
        If version.Equals("silver") Then
            Sales_module.fillUnit()
        End If
    End Sub


    Private Sub cmbgst_Click(sender As Object, e As EventArgs) Handles cmbgst.Click
        Dim regKey As RegistryKey
        ' An absent key or Data4 value gives Nothing, and the next member call throws.
        regKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim ValueData4 = regKey.GetValue("Data4")
        Dim version As String = ValueData4.ToString()
        If version.Equals("silver") Then
            Sales_module.fillgst()
        End If
    End Sub

    Private Sub txtbilladr_TextChanged(sender As Object, e As EventArgs) Handles txtbilladr.TextChanged
        ' Passes the sender so the shared check acts on whichever box raised the event.
        frmMain.charInName(sender)
    End Sub

    Private Sub txtship_TextChanged(sender As Object, e As EventArgs) Handles txtship.TextChanged
        frmMain.charInName(sender)
    End Sub

End Class
