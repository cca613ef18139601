''' <summary>
''' Holds the company records for this screen in dtcom_info, reading them from Company_Info.xml
''' under the configured database path when the form loads and writing them back to the same file
''' when it closes. After loading, the form fills the company list and wires the update, next and
''' field-check handlers for the list tab and for the Uc_Company_Master control on the second tab.
''' Closing also finishes the session file, fills in a default selected company when none is set,
''' saves the settings and ends the application.
''' </summary>
Public Class frm_Company_Master
    Private listAllreadyDrawn As Boolean = False
    Private loadFailed As Boolean = False
    ''' <summary>
    ''' Shared table that Load fills from the XML file and FormClosing writes back; it is Public so
    ''' other code can reach the same rows.
    ''' </summary>
    Public dtcom_info As New dt_easysell.Company_InfoDataTable

    'Loading Form
    Private Sub frm_Company_Master_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception ends this handler and is reported, so every handler after the failing line
        ' stays unattached.
        Try

            'Reading information from XML file

            dtcom_info.ReadXml(My.Settings.db_path & "/Company_Info.xml")

            'Loading company on the list
            Call companyload()
            Call tabSwitch()

            AddHandler btn_update.Click, AddressOf cmpny_update
            ' btn_save.Click gets two handlers here and again below; delegates run in the order
            ' added, so CheckingPackage always runs before Show_Companylist on each click.
            AddHandler Uc_Company_Master1.btn_save.Click, AddressOf CheckingPackage
            AddHandler Uc_Company_Master1.txtbPhone.TextChanged, AddressOf regexForPhone
            AddHandler Uc_Company_Master1.txtbMobile.TextChanged, AddressOf regexForMobile
            AddHandler Uc_Company_Master1.txtbPan.TextChanged, AddressOf Module_Company_master.regexPAN
            AddHandler Uc_Company_Master1.txtbGST.TextChanged, AddressOf GST_enabled_chk
            AddHandler Uc_Company_Master1.txtbGST.Leave, AddressOf Module_Company_master.regexGSTIN
            AddHandler Uc_Company_Master1.txtbCom_name.Leave, AddressOf CheckCompanyExist
            AddHandler Uc_Company_Master1.txtbPin.TextChanged, AddressOf regexForPIN
            AddHandler Uc_Company_Master1.txtbC_name.TextChanged, AddressOf regexForCurName
            AddHandler Uc_Company_Master1.btnnew.Click, AddressOf Module_Company_master.ClearData
            ' Both radio buttons raise CheckedChanged on one switch, one turning off and one
            ' turning on, so chkBranch runs twice per change.
            AddHandler Uc_Company_Master1.rdbBranchYes.CheckedChanged, AddressOf chkBranch
            AddHandler Uc_Company_Master1.rdbBranchNo.CheckedChanged, AddressOf chkBranch
            AddHandler Uc_Company_Master1.txtbEmail.TextChanged, AddressOf regexForEmail
            AddHandler Uc_Company_Master1.txtbEmail.Leave, AddressOf txtEmailShowDefault
            AddHandler lstbCompany_details.SelectedIndexChanged, AddressOf showCompanyInfo
            AddHandler Uc_Company_Master1.btn_save.Click, AddressOf Show_Companylist
            AddHandler btnnext.Click, AddressOf nextOfList
            AddHandler Uc_Company_Master1.btnnext.Click, AddressOf nextOfInfo
            Uc_Company_Master1.txtbCom_name.Focus()
        Catch ex As Exception
            loadFailed = True
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    'Form Closing
    Private Sub frm_Company_Master_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Application.Exit raises FormClosing again for open forms, this one included; setting the
        ' flag first makes that second pass skip the save and exit.
        If easysell_class.flag = False Then
            easysell_class.flag = True
            'Saving info into XML Files
            If Not loadFailed Then
                dtcom_info.WriteXml(My.Settings.db_path & "/Company_Info.xml")
            End If

            'if session is not closed automatically
            If easysell_class.encryp = False Then
                ' Runs at most once per session: encryp and the saved encryptFile setting both
                ' record that the file has been closed.
                encrypt_decrypt_file.write_file_close()
                easysell_class.encryp = True
                My.Settings.encryptFile = "True"
                My.Settings.Save()
            End If
            If My.Settings.company_selected = "" Then
                My.Settings.company_selected = "N.A."
                My.Settings.Save()
            End If

            ' Ends the whole application, not just this form, once the records and settings are
            ' saved.
            Application.Exit()
        End If
    End Sub

    'List company active color
    Private Sub lstbCompany_details_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles lstbCompany_details.DrawItem
        Dim brushBG2 As New SolidBrush(Color.FloralWhite)
        Dim brushA2 As New SolidBrush(Color.White)
        Dim brushASel2 As New SolidBrush(Color.FromArgb(86, 86, 86))
        ' Index is -1 when the list has no items, and reading Items(-1) would throw.
        If e.Index < 0 Then
            brushBG2.Dispose()
            brushA2.Dispose()
            brushASel2.Dispose()
            Exit Sub
        End If
        ' Selection is matched by text, so two rows with the same company name are both painted
        ' FloralWhite when one is selected.
        If lstbCompany_details.Items(e.Index).ToString = lstbCompany_details.SelectedItem Then
            e.Graphics.FillRectangle(brushBG2, e.Bounds)
        Else
            e.Graphics.FillRectangle(brushA2, e.Bounds)
        End If
        ' Text is drawn with its own dark brush because the list's ForeColor is white on a white
        ' background.
        e.Graphics.DrawString(lstbCompany_details.Items(e.Index).ToString, e.Font, brushASel2, New PointF(e.Bounds.X, e.Bounds.Y))
        e.DrawFocusRectangle()
        brushBG2.Dispose()
        brushA2.Dispose()
        brushASel2.Dispose()
    End Sub
    Private Sub lstbCompany_details_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstbCompany_details.KeyDown
        ' Pressing Enter in the list does the same as clicking NEXT.
        If e.KeyCode = Keys.Enter Then
            nextOfList()
        End If
    End Sub

    Private Sub btnnext_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnnext.KeyDown
        If e.KeyCode = Keys.Enter Then
            nextOfList()
        End If
    End Sub


    'Checking Name TextBox Have Character or Not
    Private Sub lblCom_name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCom_name.TextChanged
        frmmain.charInName(sender)
    End Sub
    Private Sub lblShort_name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblShort_name.TextChanged
        frmmain.charInName(sender)
    End Sub

    'Regular Expersion for PAN Textbox
    Private Sub lblPAN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPAN.TextChanged
        ' PAN, mobile and phone are checked on every keystroke, while GSTIN and email are checked
        ' only when focus leaves the box.
        regexForPAN()
    End Sub

    'Regular Expersion for GSTIN Textbox
    Private Sub lblGST_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGST.Leave
        Module_Company_master.regexForGSTIN()
    End Sub

    'Regular Expersion for Mobile Textbox
    Private Sub lblMobile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMobile.TextChanged
        Module_Company_master.regexMobile()
    End Sub

    'Regular Expersion for Phone Textbox
    Private Sub lblPhone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPhone.TextChanged
        Module_Company_master.regexPhone()
    End Sub

    'Regular Expersion for Email Textbox
    Private Sub lblEmail_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEmail.Leave
        regexEmail()
    End Sub
End Class
