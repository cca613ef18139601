Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Data
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions

Partial Module Purchase_module
    ''' <summary>
    ''' Every routine here reads and writes controls on frmMain.Uc_purchase1 directly, so each needs
    ''' that purchase control to exist, and none takes arguments or returns a value. Most wrap their
    ''' work in a Try with an empty Catch, so a non-numeric box or a missing column leaves the
    ''' screen as it was, with no message. gstTypeChange moves the tax amount between the IGST box
    ''' and the CGST/SGST pair. fillgst rebuilds the GST rate list from frmMain.dtitemdetail, and
    ''' defaultSupCode derives the next code from frmMain.dtsup, both filtered on
    ''' My.Settings.company_selected.
    ''' </summary>
    Private mob As String
    Public sn As Integer = 0
    Private slNo As Integer = 0
    Dim dt9 As New dt_easysell.report_tableDataTable
    Public barcode_id As Integer = 1
    Public Sub roundoffGrandTotal()
        Try
            Dim grndTot As Double = frmMain.Uc_purchase1.txtgrndtot.Text

            ' Math.Round with no mode rounds halves to the nearest even number, so 1234.5 becomes
            ' 1234 while 1235.5 becomes 1236.
            Dim rndedGrndTot As Double = Math.Round(grndTot)

            frmMain.Uc_purchase1.txtgrndtot.Text = rndedGrndTot


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Each control is switched only when one radio of its pair is checked, so with neither checked
    ''' it keeps its current Enabled state.
    ''' </summary>
    Public Sub chk_item_info()
        If frmMain.Uc_purchase1.rdb_size_n.Checked = True Then
            frmMain.Uc_purchase1.txtsize.Enabled = False
        ElseIf frmMain.Uc_purchase1.rdb_size_y.Checked = True Then
            frmMain.Uc_purchase1.txtsize.Enabled = True
        End If
        If frmMain.Uc_purchase1.rdb_yes.Checked = True Then
            frmMain.Uc_purchase1.dtpitem_exp.Enabled = True
        ElseIf frmMain.Uc_purchase1.rdb_no.Checked = True Then
            frmMain.Uc_purchase1.dtpitem_exp.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Any selection other than "Home" or "Away" leaves every GST box untouched.
    ''' </summary>
    Public Sub gstTypeChange()
        If frmMain.Uc_purchase1.cmb_billfrm.SelectedItem = "Home" Then
            Try
                ' Both halves are read before IGST is zeroed, so IGST 18 gives CGST 9 and SGST 9.
                ' If IGST is not numeric, the enabled states and amounts are left as they were.
                frmMain.Uc_purchase1.txtcgst.Text = frmMain.Uc_purchase1.txtigst.Text / 2
                frmMain.Uc_purchase1.txtsgst.Text = frmMain.Uc_purchase1.txtigst.Text / 2
                frmMain.Uc_purchase1.txtigst.Text = 0.0

                frmMain.Uc_purchase1.txtigst.Enabled = False
                frmMain.Uc_purchase1.lbligst.Enabled = False

                frmMain.Uc_purchase1.txtcgst.Enabled = True
                frmMain.Uc_purchase1.lblcgst.Enabled = True
                frmMain.Uc_purchase1.txtsgst.Enabled = True
                frmMain.Uc_purchase1.lblsgst.Enabled = True

            Catch ex As Exception
            End Try

        ElseIf frmMain.Uc_purchase1.cmb_billfrm.SelectedItem = "Away" Then
            Try
                ' CDbl makes this numeric addition rather than string joining, so 9 and 9 give 18,
                ' not "99".
                frmMain.Uc_purchase1.txtigst.Text = CDbl(frmMain.Uc_purchase1.txtcgst.Text) + CDbl(frmMain.Uc_purchase1.txtsgst.Text)
                frmMain.Uc_purchase1.txtcgst.Text = 0.0
                frmMain.Uc_purchase1.txtsgst.Text = 0.0

                frmMain.Uc_purchase1.txtigst.Enabled = True
                frmMain.Uc_purchase1.lbligst.Enabled = True

                frmMain.Uc_purchase1.txtcgst.Enabled = False
                frmMain.Uc_purchase1.lblcgst.Enabled = False
                frmMain.Uc_purchase1.txtsgst.Enabled = False
                frmMain.Uc_purchase1.lblsgst.Enabled = False
            Catch ex As Exception
            End Try
        End If

    End Sub
    Public Sub defaultSupCode()
        Try

            ' Doubling single quotes keeps a company name with an apostrophe from breaking the
            ' Select filter expression.
            Dim empRows() As DataRow = frmMain.dtsup.Select("cmpny_name = '" & My.Settings.company_selected.Replace("'", "''") & "'")
            If empRows.Length = 0 Then
                ' A company with no suppliers yet starts at SUP1.
                frmMain.Uc_purchase1.txtsupcode.Text = "SUP" & 1
            Else
                ' The number comes from the last row Select returns, not the largest code. "sup12"
                ' is upper-cased to "SUP12", stripped to "12", and yields SUP13. A remainder that
                ' is not numeric throws, so the box keeps its old text.
                Dim supcode As Integer = empRows(empRows.Length - 1).Item("sup_code").ToString.ToUpper.Replace("SUP", "")
                supcode += 1
                frmMain.Uc_purchase1.txtsupcode.Text = "SUP" & supcode
            End If
        Catch ex As Exception
        End Try
    End Sub
    Public Sub formatTotalGST()
        Try
            ' "12.5" becomes "12.50", and an empty box throws, so it is left unformatted.
            frmMain.Uc_purchase1.txttaxtot.Text = Format(CDbl(frmMain.Uc_purchase1.txttaxtot.Text), "0.00")
        Catch ex As Exception

        End Try
    End Sub
    Public Sub fillgst()
        Try
            ' The two fixed entries go first so that index 0, chosen at the end, is "--select--".
            frmMain.Uc_purchase1.cmbgst.Items.Clear()
            frmMain.Uc_purchase1.cmbgst.Items.Add("--select--")
            frmMain.Uc_purchase1.cmbgst.Items.Add("Add GST")
            Dim gstT = (From Sales As DataRow In frmMain.dtitemdetail.Rows Where Sales("cmpny_name") = My.Settings.company_selected Select Sales("gst")).Distinct

            For Each gst In gstT
                ' Blank rates are skipped, so only distinct non-empty rates follow the fixed
                ' entries.
                If gst = "" Then
                    Continue For
                Else
                    frmMain.Uc_purchase1.cmbgst.Items.Add(gst)
                End If
            Next
            frmMain.Uc_purchase1.cmbgst.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub
    Public Sub regexHSN()

        Try
            ' Allow only numeric / numeric value 
            If (System.Text.RegularExpressions.Regex.IsMatch(frmMain.Uc_purchase1.txtbHSN.Text, "[^0-9]")) Then

                ' Replace is not working so using this method
                MessageBox.Show("Please enter only numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Only the final character is dropped, so "12a" becomes "12".
                frmMain.Uc_purchase1.txtbHSN.Text = frmMain.Uc_purchase1.txtbHSN.Text.Remove(frmMain.Uc_purchase1.txtbHSN.Text.Length - 1)

            Else

            End If
            frmMain.Uc_purchase1.txtbHSN.SelectionLength = 0
            ' MaxLength limits further typing to 8 characters. It is set again after each check.
            frmMain.Uc_purchase1.txtbHSN.MaxLength = 8 'for setting max length to 8
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Clears the validation icons of all twelve error providers on the purchase control.
    ''' </summary>
    Public Sub ErrorProvClear()
        frmMain.Uc_purchase1.ErrorProvider1.Clear()
        frmMain.Uc_purchase1.ErrorProvider2.Clear()
        frmMain.Uc_purchase1.ErrorProvider3.Clear()
        frmMain.Uc_purchase1.ErrorProvider4.Clear()
        frmMain.Uc_purchase1.ErrorProvider5.Clear()
        frmMain.Uc_purchase1.ErrorProvider6.Clear()
        frmMain.Uc_purchase1.ErrorProvider7.Clear()
        frmMain.Uc_purchase1.ErrorProvider8.Clear()
        frmMain.Uc_purchase1.ErrorProvider9.Clear()

        frmMain.Uc_purchase1.ErrorProvider10.Clear()
        frmMain.Uc_purchase1.ErrorProvider11.Clear()
        frmMain.Uc_purchase1.ErrorProvider12.Clear()
    End Sub

End Module
