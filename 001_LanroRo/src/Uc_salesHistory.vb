Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing

''' <summary>
''' Event code for the screen. Every control it touches is created and laid out by
''' InitializeComponent in the designer part of this partial class, so renaming a control there
''' means renaming it here too.
''' </summary>
Public Class Uc_salesHistory


    ''' <summary>
    ''' Focus and key handling for the three search boxes is passed straight to frmMain with the box
    ''' as sender, so the shared main-window routines decide the behaviour.
    ''' </summary>
    Private Sub txtb_customername_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtb_customername_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_itemnm_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtb_itemnm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtinvoice_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtinvoice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub Uc_salesHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btn_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_print.Click

    End Sub

    Private Sub txtinvoice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtinvoice.TextChanged

    End Sub

    ''' <summary>
    ''' TextChanged fires on every edit, including text set from code, so charInName sees each
    ''' change; the invoice box is not sent through it.
    ''' </summary>
    Private Sub txtb_itemnm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtb_itemnm.TextChanged
        frmMain.charInName(sender)
    End Sub

    Private Sub txtb_customername_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtb_customername.TextChanged
        frmMain.charInName(sender)
    End Sub
End Class
