' Runs the login and signup screens on frmLogin and the logout step of the main form. An edition
' string read from a fixed registry value decides the user-type choices at load and which form
' opens after a good login. Accounts live as rows of frmLogin.dtlogin, which signup adds to and
' login searches, and the remembered login is kept in My.Settings. The literal texts USERNAME,
' PASSWORD and CONFIRM PASSWORD act as placeholders: the toRemove and toShow_default routines swap
' them with empty text, and validation treats them as empty. Logout writes every in-memory table
' to XML under db_path and restarts the application.
Imports LanroRo.easysell_class
Imports System.Linq
Imports Microsoft.Win32
Imports System.Security.Cryptography
Module Signin_Module
    ''' <summary>
    ''' Prepares the login and signup controls before first use: user-type lists, remembered
    ''' credentials, placeholders and initial focus.
    ''' </summary>
    Sub loginLoad()
        Dim localmachine As RegistryKey
        ' The key and its Data4 value must exist, because nothing here handles a Nothing result,
        ' so a missing one ends loginLoad with an exception.
        localmachine = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim pro_ver As Object = localmachine.GetValue("Data4")
        Dim pro_ver1 As String = pro_ver.ToString()

        ' Only the silver edition rebuilds both lists, to a placeholder at index 0 plus two types;
        ' signup and login both read index 0 as nothing chosen.
        If pro_ver1.Equals("silver") Then
            frmLogin.Uc_login1.cmb_usertype.Items.Clear()
            frmLogin.Uc_login1.cmb_usertype.Items.Add("-SELECT USERTYPE-")
            frmLogin.Uc_login1.cmb_usertype.Items.Add("ADMIN")
            frmLogin.Uc_login1.cmb_usertype.Items.Add("SALES EXECUTIVE")

            frmLogin.Uc_Signup1.cmb_usertype.Items.Clear()
            frmLogin.Uc_Signup1.cmb_usertype.Items.Add("-SELECT USERTYPE-")
            frmLogin.Uc_Signup1.cmb_usertype.Items.Add("ADMIN")
            frmLogin.Uc_Signup1.cmb_usertype.Items.Add("SALES EXECUTIVE")

            frmLogin.Uc_login1.lbl_restore.Hide()

            ' The placeholder is selected only when no user type is remembered, so that a
            ' remembered type can be set further down.
            If My.Settings.user_type = "" Then
                frmLogin.Uc_login1.cmb_usertype.SelectedIndex = 0
            End If
        End If

        'Remmber Username
        If My.Settings.username = "" And My.Settings.pwd = "" Then

            ' Reached only when both settings are empty; the empty boxes get their placeholders
            ' from the calls at the end of this Sub.
            frmLogin.Uc_login1.txtbusername.Text = ""
            frmLogin.Uc_login1.txtbpwd.PasswordChar = "*"

            frmLogin.Uc_login1.txtbpwd.Text = My.Settings.pwd
        Else
            frmLogin.Uc_login1.txtbusername.Text = My.Settings.username

            frmLogin.Uc_login1.txtbpwd.PasswordChar = "*"

            ' The remembered password is kept protected for this Windows user; one kept in plain
            ' text by an earlier version is not filled in.
            Try
                ' Reverses what login stores: Base64 text, then DPAPI unprotect for the current
                ' Windows user, then UTF-8 bytes to text; any failure leaves the box empty.
                frmLogin.Uc_login1.txtbpwd.Text = Text.Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(My.Settings.pwd), Nothing, DataProtectionScope.CurrentUser))
            Catch ex As Exception
                frmLogin.Uc_login1.txtbpwd.Text = ""
            End Try

            ' Setting Text picks the matching list item when one exists.
            frmLogin.Uc_login1.cmb_usertype.Text = My.Settings.user_type
            frmLogin.Uc_login1.chkremember.Checked = True
        End If

        ' Runs after the boxes are filled, so only boxes still empty get a placeholder, and the
        ' password placeholder is shown unmasked.
        toShow_default_pass()
        toShow_default_uname()

        frmLogin.Uc_login1.txtbusername.Select()
    End Sub
    ''' <summary>
    ''' Checks the fields in order and stops at the first problem; each branch clears all error
    ''' providers first, so only one message is ever shown.
    ''' </summary>
    Sub signup()
        If frmLogin.Uc_Signup1.txtbname.Text = "USERNAME" Or frmLogin.Uc_Signup1.txtbname.Text = "" Then
            ErrorProvClr()
            frmLogin.Uc_Signup1.ErrorProvider2.SetError(frmLogin.Uc_Signup1.txtbname, "Enter User name.")
            frmLogin.Uc_Signup1.txtbname.Focus()
        ElseIf frmLogin.Uc_Signup1.txtbpwd.Text = "PASSWORD" Or frmLogin.Uc_Signup1.txtbpwd.Text = "" Then
            ErrorProvClr()
            frmLogin.Uc_Signup1.ErrorProvider3.SetError(frmLogin.Uc_Signup1.txtbpwd, "Enter password.")
            frmLogin.Uc_Signup1.txtbpwd.Focus()
        ElseIf frmLogin.Uc_Signup1.txtbconfirmpass.Text = "CONFIRM PASSWORD" Or frmLogin.Uc_Signup1.txtbconfirmpass.Text = "" Then
            ErrorProvClr()
            frmLogin.Uc_Signup1.ErrorProvider4.SetError(frmLogin.Uc_Signup1.txtbconfirmpass, "Enter Confirm password.")
            frmLogin.Uc_Signup1.txtbconfirmpass.Focus()
        ElseIf frmLogin.Uc_Signup1.cmb_usertype.SelectedIndex = 0 Then
            ErrorProvClr()
            frmLogin.Uc_Signup1.ErrorProvider5.SetError(frmLogin.Uc_Signup1.cmb_usertype, "Select User Type.")
            frmLogin.Uc_Signup1.cmb_usertype.Focus()
        Else
            ' When the two entries differ, the error is put on the confirm box and no row is
            ' added.
            If frmLogin.Uc_Signup1.txtbpwd.Text = frmLogin.Uc_Signup1.txtbconfirmpass.Text Then
                Try
                    frmLogin.Uc_Signup1.ErrorProvider2.Clear()
                    Dim newrow As DataRow
                    newrow = frmLogin.dtlogin.NewRow
                    newrow("user_name") = frmLogin.Uc_Signup1.txtbname.Text
                    newrow("pwd") = frmLogin.Uc_Signup1.txtbpwd.Text
                    newrow("cmpny_name") = My.Settings.company_selected
                    newrow("user_type") = frmLogin.Uc_Signup1.cmb_usertype.SelectedItem
                    ' Only the first account can approve itself: an ADMIN signup into an empty
                    ' table is approved. For example, if a SALES EXECUTIVE signs up first, a later
                    ' ADMIN finds Count = 1 and is not approved.
                    If frmLogin.dtlogin.Count = 0 And frmLogin.Uc_Signup1.cmb_usertype.SelectedItem = "ADMIN" Then
                        newrow("admin_appr") = "approved"
                        newrow("block_state") = "not block"
                    Else
                        newrow("admin_appr") = "not approved"
                        newrow("block_state") = "not block"
                    End If

                    ' The row exists only in memory until logout writes dtlogin to Signup.xml.
                    frmLogin.dtlogin.Rows.Add(newrow)
                    MessageBox.Show("Successfully Registered.Please login", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    frmLogin.Uc_login1.Show()
                    frmLogin.Uc_login1.txtbusername.Focus()
                    ErrorProvClr()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            Else
                ErrorProvClr()
                frmLogin.Uc_Signup1.ErrorProvider2.SetError(frmLogin.Uc_Signup1.txtbconfirmpass, "Password does not matching!")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Scans the accounts in row order; the first exact name match warns, marks and empties the
    ''' name box, and ends the scan. A row that does not match clears ErrorProvider1, and any
    ''' exception is swallowed.
    ''' </summary>
    Sub toCheckExistUsername()
        Try
            Dim dcheck_username = From txt As DataRow In frmLogin.dtlogin.Rows Select txt
            For Each d As DataRow In dcheck_username
                If d("user_name") = frmLogin.Uc_Signup1.txtbname.Text Then
                    MessageBox.Show("Username already exist", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    frmLogin.Uc_Signup1.ErrorProvider1.SetError(frmLogin.Uc_Signup1.txtbname, "Username already exits!")
                    frmLogin.Uc_Signup1.txtbname.Text = ""
                    Exit For
                Else
                    frmLogin.Uc_Signup1.ErrorProvider1.Clear()
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
    'Regex for username
    Sub regexForUsername()
        Try
            ' The pattern matches any character outside ASCII letters and digits; on a match the
            ' box ends up empty, because the trimmed text is replaced right after.
            If System.Text.RegularExpressions.Regex.IsMatch(frmLogin.Uc_Signup1.txtbname.Text, "[^A-Za-z0-9]") Then
                MessageBox.Show("Please enter only characters and numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                frmLogin.Uc_Signup1.txtbname.Text = frmLogin.Uc_Signup1.txtbname.Text.Remove(frmLogin.Uc_Signup1.txtbname.Text.Length - 1)
                frmLogin.Uc_Signup1.txtbname.Text = ""
            End If

        Catch ex As Exception

        End Try
    End Sub
    'regex for pwd
    Sub regexForPwd()
        Try
            ' The character class matches less-than, greater-than, slash and comma, and the box is
            ' likewise emptied on a match.
            If System.Text.RegularExpressions.Regex.IsMatch(frmLogin.Uc_Signup1.txtbpwd.Text, "[<,>,/]") Then
                MessageBox.Show("Please enter only characters and numbers.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                frmLogin.Uc_Signup1.txtbpwd.Text = frmLogin.Uc_Signup1.txtbpwd.Text.Remove(frmLogin.Uc_Signup1.txtbpwd.Text.Length - 1)
                frmLogin.Uc_Signup1.txtbpwd.Text = ""
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Clears all five signup providers and all four login providers, so a new message never sits
    ''' next to an old one.
    ''' </summary>
    Sub ErrorProvClr()
        frmLogin.Uc_Signup1.ErrorProvider1.Clear()
        frmLogin.Uc_Signup1.ErrorProvider2.Clear()
        frmLogin.Uc_Signup1.ErrorProvider3.Clear()
        frmLogin.Uc_Signup1.ErrorProvider4.Clear()
        frmLogin.Uc_Signup1.ErrorProvider5.Clear()
        frmLogin.Uc_login1.ErrorProvider1.Clear()
        frmLogin.Uc_login1.ErrorProvider2.Clear()
        frmLogin.Uc_login1.ErrorProvider3.Clear()
        frmLogin.Uc_login1.ErrorProvider4.Clear()

    End Sub
    ''' <summary>
    ''' Validates the three inputs like signup, then looks for a row whose name, password and user
    ''' type all match and acts on its approval and block state.
    ''' </summary>
    Sub login()
        Dim stat As Boolean = False
        If frmLogin.Uc_login1.txtbusername.Text = "USERNAME" Or frmLogin.Uc_login1.txtbusername.Text = "" Then
            ErrorProvClr()
            frmLogin.Uc_login1.ErrorProvider1.SetError(frmLogin.Uc_login1.txtbusername, "Enter username.")
            frmLogin.Uc_login1.txtbusername.Focus()
        ElseIf frmLogin.Uc_login1.txtbpwd.Text = "PASSWORD" Or frmLogin.Uc_login1.txtbpwd.Text = "" Then
            ErrorProvClr()
            frmLogin.Uc_login1.ErrorProvider2.SetError(frmLogin.Uc_login1.txtbpwd, "Enter password.")
            frmLogin.Uc_login1.txtbpwd.Focus()
        ElseIf frmLogin.Uc_login1.cmb_usertype.SelectedIndex = 0 Or frmLogin.Uc_login1.cmb_usertype.SelectedIndex = -1 Then
            ErrorProvClr()
            frmLogin.Uc_login1.ErrorProvider3.SetError(frmLogin.Uc_login1.cmb_usertype, "Select usertype.")
            frmLogin.Uc_login1.cmb_usertype.Focus()
        Else
            Try
                Dim dcheck_login = From txt As DataRow In frmLogin.dtlogin.Rows Select txt
                For Each r As DataRow In dcheck_login
                    ' Columns 1 and 2 are read by position as user name and password, so dtlogin
                    ' must keep that column order. An unapproved match sets stat so that the
                    ' generic failure message is skipped, and the scan goes on.
                    If r("user_name") = frmLogin.Uc_login1.txtbusername.Text And r.Field(Of String)(2) = frmLogin.Uc_login1.txtbpwd.Text And r("user_type") = frmLogin.Uc_login1.cmb_usertype.SelectedItem And r("admin_appr") <> "approved" Then
                        stat = True
                        MessageBox.Show("Username didn't get approval to use EasySell.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ElseIf r.Field(Of String)(1) = frmLogin.Uc_login1.txtbusername.Text And r.Field(Of String)(2) = frmLogin.Uc_login1.txtbpwd.Text And r("user_type") = frmLogin.Uc_login1.cmb_usertype.SelectedItem And r("admin_appr") = "approved" Then
                        ' A blocked account leaves at once, so no other message appears.
                        If r("block_state") = "blocked" Then
                            MessageBox.Show("UserName is currently blocked,access denied.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        Else
                            stat = True
                            ' Re-checks the same match and, for the ADMIN type only, shows
                            ' lbl_loginappr on the main form's settings control.
                            If frmLogin.Uc_login1.txtbusername.Text = r("user_name") And frmLogin.Uc_login1.txtbpwd.Text = r("pwd") And frmLogin.Uc_login1.cmb_usertype.SelectedItem = "ADMIN" And r("admin_appr") = "approved" Then
                                frmMain.Uc_settings1.lbl_loginappr.Show()
                                stat = True
                            End If
                            ' The entered name is stored in namm before the boxes are cleared.
                            namm = frmLogin.Uc_login1.txtbusername.Text
                            ' With Remember checked, the password is stored DPAPI-protected for
                            ' the current Windows user and Base64-encoded, the form loginLoad
                            ' decodes; Save writes the settings to disk.
                            If frmLogin.Uc_login1.chkremember.Checked = True Then
                                My.Settings.username = frmLogin.Uc_login1.txtbusername.Text
                                My.Settings.pwd = Convert.ToBase64String(ProtectedData.Protect(Text.Encoding.UTF8.GetBytes(frmLogin.Uc_login1.txtbpwd.Text), Nothing, DataProtectionScope.CurrentUser))
                                My.Settings.user_type = frmLogin.Uc_login1.cmb_usertype.SelectedItem
                                My.Settings.Save()
                            Else
                                ' Without Remember, the three settings are blanked in memory here.
                                My.Settings.user_type = ""
                                My.Settings.username = ""
                                My.Settings.pwd = ""
                            End If
                            ' Clears the boxes so the hidden login form no longer holds the
                            ' entered password.
                            frmLogin.Uc_login1.txtbusername.Text = ""
                            frmLogin.Uc_login1.txtbpwd.Text = ""

                            Dim localmachine As RegistryKey
                            localmachine = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
                            Dim pro_ver As Object = localmachine.GetValue("Data4")
                            Dim pro_ver1 As String = pro_ver.ToString()

                            ' Picks the next form by edition: diamond opens the company master;
                            ' gold opens the main form when cmp is "1", otherwise the company
                            ' master; silver opens the main form. Any other value only hides the
                            ' login form.
                            If pro_ver1.Equals("diamond") Then
                                'company info 
                                frm_Company_Master.Show()

                                'end company info
                            ElseIf pro_ver1.Equals("gold") Then

                                If My.Settings.cmp = "1" Then
                                    frmMain.SuspendLayout()
                                    frmMain.Show()
                                    frmMain.ResumeLayout()
                                Else
                                    frm_Company_Master.SuspendLayout()
                                    frm_Company_Master.Show()
                                    frm_Company_Master.ResumeLayout()
                                End If

                            ElseIf pro_ver1.Equals("silver") Then
                                frmMain.Show()
                                frmLogin.Hide()
                                Exit Sub
                            End If
                            ' Every successful path exits here, so the row scan stops at the first
                            ' good match.
                            frmLogin.Hide()

                            Exit Sub
                        End If
                    End If
                Next
                ' stat stays False only when no row matched on name, password and type; an
                ' exception during the scan is swallowed and shows nothing.
                If stat = False Then
                    MessageBox.Show("Username Or password Is Not correct.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)

                End If
            Catch ex As Exception
            End Try
        End If

    End Sub
    Sub toSignup()
        ' Focus is set before the swap, so the name box is active once the signup control shows.
        frmLogin.Uc_Signup1.txtbname.Select()
        frmLogin.Uc_Signup1.Show()
        frmLogin.Uc_login1.Hide()
    End Sub
    Sub toRemoveApperingUID()
        ' Clears the login name placeholder so typing starts from empty.
        If frmLogin.Uc_login1.txtbusername.Text = "USERNAME" Then
            frmLogin.Uc_login1.txtbusername.Text = ""
        End If
    End Sub
    Sub toRemoveApperinggPWD()
        ' Clears the password placeholder and turns masking on, because the placeholder is shown
        ' unmasked.
        If frmLogin.Uc_login1.txtbpwd.Text = "PASSWORD" Then
            frmLogin.Uc_login1.txtbpwd.Text = ""
            frmLogin.Uc_login1.txtbpwd.PasswordChar = "*"
        End If
    End Sub

    Sub toRemoveSignName()
        ' Clears the signup name placeholder so typing starts from empty.
        If frmLogin.Uc_Signup1.txtbname.Text = "USERNAME" Then
            frmLogin.Uc_Signup1.txtbname.Text = ""
        End If

    End Sub
    Sub toShow_default_signname()
        ' Puts the placeholder back when the signup name box is left empty.
        If frmLogin.Uc_Signup1.txtbname.Text = "" Then
            frmLogin.Uc_Signup1.txtbname.Text = "USERNAME"
        End If
    End Sub
    Sub toRemovesignpass()

        ' Same swap for the signup password box: empty text and masking on.
        If frmLogin.Uc_Signup1.txtbpwd.Text = "PASSWORD" Then
            frmLogin.Uc_Signup1.txtbpwd.Text = ""
            frmLogin.Uc_Signup1.txtbpwd.PasswordChar = "*"
        End If
    End Sub
    Sub toShow_default_signpass()


        If frmLogin.Uc_Signup1.txtbpwd.Text = "" Then
            ' A zero PasswordChar turns masking off, so the placeholder word stays readable.
            frmLogin.Uc_Signup1.txtbpwd.PasswordChar = Nothing
            frmLogin.Uc_Signup1.txtbpwd.Text = "PASSWORD"
        End If
    End Sub
    Sub toRemovesignpwd()

        ' Same swap for the confirm box: empty text and masking on.
        If frmLogin.Uc_Signup1.txtbconfirmpass.Text = "CONFIRM PASSWORD" Then
            frmLogin.Uc_Signup1.txtbconfirmpass.Text = ""
            frmLogin.Uc_Signup1.txtbconfirmpass.PasswordChar = "*"
        End If
    End Sub
    Sub toShow_default_signpwd()


        If frmLogin.Uc_Signup1.txtbconfirmpass.Text = "" Then
            ' Unmasked again so CONFIRM PASSWORD can be read.
            frmLogin.Uc_Signup1.txtbconfirmpass.PasswordChar = Nothing
            frmLogin.Uc_Signup1.txtbconfirmpass.Text = "CONFIRM PASSWORD"
        End If
    End Sub
    Sub toShow_default_pass()


        ' Unmasked again so PASSWORD can be read.
        If frmLogin.Uc_login1.txtbpwd.Text = "" Then
            frmLogin.Uc_login1.txtbpwd.PasswordChar = Nothing
            frmLogin.Uc_login1.txtbpwd.Text = "PASSWORD"
        End If
    End Sub

    Sub toShow_default_uname()
        ' Restores the login name placeholder when the box is empty.
        If frmLogin.Uc_login1.txtbusername.Text = "" Then
            frmLogin.Uc_login1.txtbusername.Text = "USERNAME"
        End If
    End Sub
    Sub toCancel()
        ' Returns from signup to login without clearing what was typed.
        frmLogin.Uc_Signup1.Hide()
        frmLogin.Uc_login1.Show()
    End Sub
    Sub toClear()
        ' Empties the three signup boxes; placeholders come back only through the toShow_default
        ' routines.
        frmLogin.Uc_Signup1.txtbname.Text = ""
        frmLogin.Uc_Signup1.txtbpwd.Text = ""
        frmLogin.Uc_Signup1.txtbconfirmpass.Text = ""
    End Sub
    Sub logoutt()
        ' Only a Yes answer saves; No leaves every table unsaved and the user logged in.
        If MessageBox.Show("Are You Sure Want to Logout?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            ' Each table overwrites its own file under db_path, one after another; an exception
            ' stops the remaining writes and the restart.
            frmMain.puras.WriteXml(My.Settings.db_path + "/Csv_purchase.xml")
            frmMain.dtstock.WriteXml(My.Settings.db_path + "/Stock_details.xml")
            frmMain.dtsupled.WriteXml(My.Settings.db_path + "/Supplier_Ledger.xml")
            frmMain.dtcustled.WriteXml(My.Settings.db_path + "/Customer_Ledger.xml")
            frmMain.dtcust.WriteXml(My.Settings.db_path + "/Customer_information.xml")
            frmMain.dtitem.WriteXml(My.Settings.db_path + "/Item_information.xml")
            frmMain.dtsaledet.WriteXml(My.Settings.db_path + "/Sales_Detail.xml")
            frmMain.dtsaleinfo.WriteXml(My.Settings.db_path + "/Sales_Info.xml")
            frmMain.dtpurdet.WriteXml(My.Settings.db_path + "/Purchase_Detail.xml")
            frmMain.dtpurinfo.WriteXml(My.Settings.db_path + "/Purchase_Info.xml")
            frmMain.dtsup.WriteXml(My.Settings.db_path + "/Supplier_information.xml")
            frmMain.dtorder.WriteXml(My.Settings.db_path + "/Order_information.xml")
            frmMain.dtunit.WriteXml(My.Settings.db_path + "/Unit_info.xml")
            frmLogin.dtlogin.WriteXml(My.Settings.db_path + "/Signup.xml")
            frmMain.dtitemdetail.WriteXml(My.Settings.db_path + "/Set_item_detail.xml")
            frmMain.dtrecpt.WriteXml(My.Settings.db_path + "/Receipt.xml")
            frm_Company_Master.dtcom_info.WriteXml(My.Settings.db_path + "/Company_Info.xml")
            frmMain.dtexp.WriteXml(My.Settings.db_path + "/Expenses.xml")

            ' Restart starts a new instance, so the login screen runs again and reloads from these
            ' files.
            frmMain.Close()
            System.Windows.Forms.Application.Restart()
        Else
            Exit Sub
        End If
    End Sub
End Module
