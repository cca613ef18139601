''' <summary>
''' Drives the settings screen. On load it fills the printer list and restores the saved printer,
''' and the side buttons change which child panels are visible or open dialogs. Text boxes send
''' their KeyDown, Enter and TextChanged events to helpers on frmMain, so that behaviour is defined
''' there. Printer choices are written to My.Settings as soon as a combo box selection changes, not
''' when SAVE is pressed. Company switching and database settings first read a registry value and
''' open frm_update unless that value is "diamond" or "gold". The visibility of Uc_Credit_Settinggs1
''' and frmMain.Uc_item_additional1 is shared state, and each handler resets it before showing its
''' own view.
''' </summary>
Public Class uc_settings

    Private Sub uc_settings_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Sets the default country every time the control loads, replacing whatever was picked
        ' before.
        Me.cmbCountry.SelectedItem = "India"
        frmMain.Uc_item_additional1.Hide()

        ' Clearing first stops a repeated Load from listing each printer twice.
        Me.cmbprinter.Items.Clear()
        For Each printer As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            Me.cmbprinter.Items.Add(printer)
        Next

        ' Restores a saved printer only when one is stored. Assigning SelectedItem raises
        ' cmbprinter_SelectedIndexChanged, which writes the same name back to My.Settings.
        If Not My.Settings.defaultNormalprinter = "" Then
            cmbprinter.SelectedItem = My.Settings.defaultNormalprinter
        End If
        ' The credit panel sits over Panel1 and starts hidden.
        Uc_Credit_Settinggs1.Hide()
    End Sub

    Private Sub Panel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs)

    End Sub
    ''' <summary>
    ''' All twelve KeyDown handlers pass the sender to frmMain.NavKeys, so key handling for these
    ''' boxes is changed there.
    ''' </summary>
    Private Sub txtabv_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtabv.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbAddress_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtbAddress.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbContact_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtbContact.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbEmail_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtbEmail.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbGST_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtbGST.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbLandline_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtbLandline.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbName_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtbName.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbWebsite_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtbWebsite.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtsubcurnm_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtsubcurnm.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtterm_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtterm.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub lblcurnm_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles lblcurnm.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub lblcursym_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles lblcursym.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    ''' <summary>
    ''' The Enter handlers likewise pass the box to frmMain.txt_select.
    ''' </summary>
    Private Sub txtabv_Enter(sender As Object, e As System.EventArgs) Handles txtabv.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtbAddress_Enter(sender As Object, e As System.EventArgs) Handles txtbAddress.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtbContact_Enter(sender As Object, e As System.EventArgs) Handles txtbContact.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtbEmail_Enter(sender As Object, e As System.EventArgs) Handles txtbEmail.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtbGST_Enter(sender As Object, e As System.EventArgs) Handles txtbGST.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtbLandline_Enter(sender As Object, e As System.EventArgs) Handles txtbLandline.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtbName_Enter(sender As Object, e As System.EventArgs) Handles txtbName.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtbWebsite_Enter(sender As Object, e As System.EventArgs) Handles txtbWebsite.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtsubcurnm_Enter(sender As Object, e As System.EventArgs) Handles txtsubcurnm.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtterm_Enter(sender As Object, e As System.EventArgs) Handles txtterm.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub lblcurnm_Enter(sender As Object, e As System.EventArgs) Handles lblcurnm.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub lblcursym_Enter(sender As Object, e As System.EventArgs) Handles lblcursym.Enter
        frmMain.txt_select(sender)
    End Sub

    ''' <summary>
    ''' Hides the other overlays first so the modal frm_admin dialog opens over the plain settings
    ''' panel.
    ''' </summary>
    Private Sub lbl_loginappr_Click(sender As Object, e As System.EventArgs) Handles lbl_loginappr.Click

        frmMain.Uc_item_additional1.Hide()
        Uc_Credit_Settinggs1.Hide()
        frm_admin.ShowDialog()

    End Sub

    Private Sub lblChoose_temple_Click(sender As Object, e As System.EventArgs) Handles lblChoose_temple.Click

        ' Hides this whole control and shows the report selector in its place on frmMain.
        frmMain.Uc_settings1.Hide()
        frmMain.Uc_item_additional1.Hide()
        Uc_Credit_Settinggs1.Hide()
        frmMain.Uc_Rpt_Select1.Show()
    End Sub

    Private Sub lblSet_credit_settings_Click(sender As Object, e As System.EventArgs) Handles lblSet_credit_settings.Click
        frmMain.Uc_item_additional1.Hide()
        ' Copies the stored credit values into the child control's boxes. This handler does not
        ' change that control's visibility.
        Uc_Credit_Settinggs1.txtbCreadited_bill_no.Text = My.Settings.creadited_bill_no
        Uc_Credit_Settinggs1.txtbCredited_amt.Text = My.Settings.creadited_amount

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

        Dim regsoft As Microsoft.Win32.RegistryKey
        ' Opened writable. The key must exist and hold Data4; otherwise regsoft or index is
        ' Nothing and the following member call throws, with no handler here.
        regsoft = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)

        Dim index As Object

        index = regsoft.GetValue("Data4")
        Dim ss As String
        ss = index.ToString

        ' The comparison is exact and case-sensitive, so "Gold" fails and opens frm_update. Or
        ' evaluates both sides, which does no harm here.
        If ss.Equals("diamond") Or ss.Equals("gold") Then
            frmMain.Uc_item_additional1.Hide()
            Uc_Credit_Settinggs1.Hide()
            frm_connectionSettings.ShowDialog()
        Else
            frm_update.ShowDialog()
        End If
    End Sub


    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

        Uc_Credit_Settinggs1.Hide()
        frmMain.Uc_item_additional1.Show()
    End Sub
    ''' <summary>
    ''' Works through late binding on sender, so any control with ForeColor and BackColor fits. It
    ''' sets the hover look.
    ''' </summary>
    Private Function chng_Btncolor(sender As Object, e As System.EventArgs)
        sender.ForeColor = Color.Black
        sender.backcolor = Color.FromArgb(224, 224, 224)

    End Function

    ''' <summary>
    ''' Restores the resting colours, matching the 94,100,110 BackColor the designer gives the side
    ''' buttons.
    ''' </summary>
    Private Function getSame_Btncolor(sender As Object, e As System.EventArgs)
        sender.ForeColor = Color.White
        sender.backcolor = Color.FromArgb(94, 100, 110)

    End Function
    Private Sub lbl_loginappr_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_loginappr.MouseEnter
        chng_Btncolor(sender, e)
    End Sub

    Private Sub lblChoose_temple_MouseEnter(sender As Object, e As System.EventArgs) Handles lblChoose_temple.MouseEnter
        chng_Btncolor(sender, e)
    End Sub

    Private Sub lblSet_credit_settings_MouseEnter(sender As Object, e As System.EventArgs) Handles lblSet_credit_settings.MouseEnter
        chng_Btncolor(sender, e)
    End Sub

    Private Sub Button4_MouseEnter(sender As Object, e As System.EventArgs) Handles Button4.MouseEnter
        chng_Btncolor(sender, e)
    End Sub

    Private Sub lbl_loginappr_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_loginappr.MouseLeave
        getSame_Btncolor(sender, e)
    End Sub

    Private Sub lblChoose_temple_MouseLeave(sender As Object, e As System.EventArgs) Handles lblChoose_temple.MouseLeave
        getSame_Btncolor(sender, e)
    End Sub

    Private Sub lblSet_credit_settings_MouseLeave(sender As Object, e As System.EventArgs) Handles lblSet_credit_settings.MouseLeave
        getSame_Btncolor(sender, e)
    End Sub

    Private Sub Button4_MouseLeave(sender As Object, e As System.EventArgs) Handles Button4.MouseLeave
        getSame_Btncolor(sender, e)
    End Sub

    Private Sub Button5_MouseLeave(sender As Object, e As System.EventArgs) Handles Button5.MouseLeave
        getSame_Btncolor(sender, e)
    End Sub

    Private Sub Button5_MouseEnter_1(sender As Object, e As System.EventArgs) Handles Button5.MouseEnter
        chng_Btncolor(sender, e)
    End Sub

    ''' <summary>
    ''' Both name boxes pass the changed box to frmMain.charInName on every keystroke.
    ''' </summary>
    Private Sub txtabv_TextChanged(sender As Object, e As System.EventArgs) Handles txtabv.TextChanged


        frmMain.charInName(sender)
    End Sub

    Private Sub txtbName_TextChanged(sender As Object, e As System.EventArgs) Handles txtbName.TextChanged

        frmMain.charInName(sender)
    End Sub

    Private Sub lblPath_MouseHover(sender As Object, e As System.EventArgs) Handles lblPath.MouseHover
        ' The tooltip is set on hover so it shows the full backup path, which can be wider than
        ' the box.
        ToolTip8.SetToolTip(lblPath, lblPath.Text)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim regsoft As Microsoft.Win32.RegistryKey
        regsoft = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)

        Dim index As Object

        index = regsoft.GetValue("Data4")
        Dim ss As String
        ss = index.ToString

        ' Same registry check as Button4_Click, with the same requirement that the key and value
        ' exist.
        If ss.Equals("diamond") Or ss.Equals("gold") Then
            Try

            Dim ba As IEnumerable(Of Object)
            lstbCompany_details.Items.Clear()

            ' Selects the cmpny_name column of every row in frm_Company_Master.dtcom_info. The
            ' query runs lazily, when the loop enumerates it.
            ba = From x As Object In frm_Company_Master.dtcom_info.Rows Select CType(x, DataRow)("cmpny_name")

            For Each vs In ba
                Dim ss1 As String
                ss1 = vs.ToString
                ' Skips blank names. A DBNull cell also gives "" from ToString, so rows with no
                ' name never reach the list.
                If ss1 = "" Then

                Else
                    Me.lstbCompany_details.Items.Add(vs.ToString)
                End If

            Next
            ' Preselects the saved company. Any exception before Show is reported to the user, and
            ' the panel stays hidden.
            lstbCompany_details.SelectedItem = My.Settings.company_selected
            pnl_cmpny.Show()

            Catch cc As Exception
                MsgBox(cc.Message)
            End Try

        Else
            frm_update.ShowDialog()
        End If

    End Sub

    Private Sub lstbCompany_details_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstbCompany_details.SelectedIndexChanged
        ' Stores the chosen name, copies it into frmMain's shop name label, then reloads the
        ' fields through show_Company_info. Clearing the list (Button1_Click) selects nothing,
        ' which keeps the saved company.
        If lstbCompany_details.SelectedIndex < 0 Then Exit Sub
        My.Settings.company_selected = lstbCompany_details.SelectedItem
        frmMain.lblshopname.Text = My.Settings.company_selected
        show_Company_info()
    End Sub

    Private Sub Button1_MouseEnter(sender As Object, e As EventArgs) Handles Button1.MouseEnter
        chng_Btncolor(sender, e)
    End Sub

    Private Sub Button1_MouseLeave(sender As Object, e As EventArgs) Handles Button1.MouseLeave
        getSame_Btncolor(sender, e)
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        pnl_pos.Hide()
    End Sub

    Private Sub cmbprinter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbprinter.SelectedIndexChanged
        ' Saves on every change, including the one raised during Load. SelectedItem is converted
        ' to String implicitly.
        My.Settings.defaultNormalprinter = cmbprinter.SelectedItem
    End Sub

    Private Sub cmb_pos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_pos.SelectedIndexChanged
        ' This selection is stored in defaultPrinter, separate from the defaultNormalprinter
        ' setting used by cmbprinter.
        My.Settings.defaultPrinter = cmb_pos.SelectedItem
    End Sub

    ''' <summary>
    ''' Closes the company list without changing the selected company.
    ''' </summary>
    Private Sub btnCan_Click_1(sender As Object, e As EventArgs) Handles btnCan.Click
        pnl_cmpny.Hide()
    End Sub
End Class
