Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports System.IO
Imports Ionic.Zip
Imports System.Text.RegularExpressions

''' <summary>
''' Every method here works on the default instances of frmMain, frm_admin, frm_Company_Master,
''' frmLogin and frm_update, and on their controls, so these forms must already exist. Persistent
''' values live in My.Settings. Several methods read the registry value Data4 and enable features
''' only when it is exactly "diamond" or "gold"; show_path also accepts "silver". These are ordinal,
''' case-sensitive comparisons, so "Gold" does not match.
''' </summary>
Module Module_settings
    ''' <summary>
    ''' Module-level flag that show_path sets to True once a backup folder has been chosen and
    ''' saved.
    ''' </summary>
    Dim createbackuppath As Boolean = False

#Region "Error Clear Function"
    ''' <summary>
    ''' Clears all five error providers on the settings page. Savedata calls this before it sets a
    ''' new error, so only the field that failed most recently shows an error icon.
    ''' </summary>
    Public Sub ErrorProvClr()
        frmMain.Uc_settings1.ErrorProvider1.Clear()
        frmMain.Uc_settings1.ErrorProvider2.Clear()
        frmMain.Uc_settings1.ErrorProvider3.Clear()
        frmMain.Uc_settings1.ErrorProvider4.Clear()
        frmMain.Uc_settings1.ErrorProvider5.Clear()
    End Sub
#End Region

#Region "Save Changes In My.Settings"
    ''' <summary>
    ''' Saves the shop or company details. On the diamond and gold tiers, the name, address and
    ''' contact fields are checked in that order, and the first blank one gets an error and the
    ''' focus. When all three are filled, the matching company row in frm_Company_Master.dtcom_info
    ''' and My.Settings are both updated, and show_Company_info reloads the page. On any other tier
    ''' no field is checked, and only My.Settings is written.
    ''' </summary>
    Public Sub Savedata()

        ' The True argument opens the key for writing, although only reads follow. If the key or
        ' the Data4 value is absent, OpenSubKey or GetValue returns Nothing and the next call
        ' throws. Savedata has no Try block, so that exception reaches the caller.
        Dim rsetting As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim vers As Object
        vers = rsetting.GetValue("Data4")
        Dim str As String

        str = vers.ToString()
        Dim flag As Boolean = False

        ' Or evaluates both comparisons. Only these two exact lowercase strings select the
        ' validating branch; every other value, including an empty one, goes to the plain
        ' My.Settings save.
        If str.Equals("diamond") Or str.Equals("gold") Then

            ' The comparisons are with "" only, so a field that holds just spaces passes
            ' validation.
            If frmMain.Uc_settings1.txtbName.Text = "" Then

                ErrorProvClr()

                frmMain.Uc_settings1.ErrorProvider2.SetError(frmMain.Uc_settings1.txtbName, "Enter Company name")
                frmMain.Uc_settings1.txtbName.Focus()

            ElseIf frmMain.Uc_settings1.txtbAddress.Text = "" Then

                ErrorProvClr()

                frmMain.Uc_settings1.ErrorProvider3.SetError(frmMain.Uc_settings1.txtbAddress, "Enter Company address")
                frmMain.Uc_settings1.txtbAddress.Focus()

            ElseIf frmMain.Uc_settings1.txtbContact.Text = "" Then

                ErrorProvClr()

                frmMain.Uc_settings1.ErrorProvider4.SetError(frmMain.Uc_settings1.txtbContact, "Enter Contact no.")
                frmMain.Uc_settings1.txtbContact.Focus()

            Else

                ' The row is found by the working company, My.Settings.company_selected, as in
                ' show_Company_info, not by txtbName: the old name locates the row, then cmpny_name
                ' is overwritten with the new text. Single quotes are doubled for the DataTable
                ' filter syntax, so a name such as A'B becomes 'A''B' inside the expression.
                Dim st_Selectionbar() As DataRow = frm_Company_Master.dtcom_info.Select("cmpny_name= '" & Replace(My.Settings.company_selected, "'", "''") & "'")
                ' When no row matches, neither the table nor My.Settings changes. The message and
                ' the show_Company_info reload after the If still run in that case.
                If st_Selectionbar.Count > 0 Then
                    ' These assignments change the DataRow that dtcom_info holds in memory. Each
                    ' column must already exist in that table.
                    st_Selectionbar(0)("cmpny_name") = frmMain.Uc_settings1.txtbName.Text
                    st_Selectionbar(0)("short_name") = frmMain.Uc_settings1.txtabv.Text
                    st_Selectionbar(0)("addr") = frmMain.Uc_settings1.txtbAddress.Text
                    st_Selectionbar(0)("phn") = frmMain.Uc_settings1.txtbLandline.Text
                    st_Selectionbar(0)("website") = frmMain.Uc_settings1.txtbWebsite.Text
                    st_Selectionbar(0)("mob") = frmMain.Uc_settings1.txtbContact.Text
                    st_Selectionbar(0)("email") = frmMain.Uc_settings1.txtbEmail.Text
                    st_Selectionbar(0)("gstin") = frmMain.Uc_settings1.txtbGST.Text
                    st_Selectionbar(0)("term") = frmMain.Uc_settings1.txtterm.Text
                    ' The currency name and symbol come from labels that setCurName or
                    ' show_Company_info filled earlier, not from anything the user typed on this
                    ' path.
                    st_Selectionbar(0)("cur_name") = frmMain.Uc_settings1.lblcurnm.Text
                    st_Selectionbar(0)("cur_symbol") = frmMain.Uc_settings1.lblcursym.Text

                    ' The same values are mirrored into My.Settings, so other screens read the
                    ' current company's details from settings. sub_cur_name has no column in the
                    ' company row and is kept only here.
                    My.Settings.shop_name = frmMain.Uc_settings1.txtbName.Text
                    My.Settings.address = frmMain.Uc_settings1.txtbAddress.Text
                    My.Settings.gst_no = frmMain.Uc_settings1.txtbGST.Text
                    My.Settings.contact = frmMain.Uc_settings1.txtbContact.Text
                    My.Settings.landline = frmMain.Uc_settings1.txtbLandline.Text
                    My.Settings.email = frmMain.Uc_settings1.txtbEmail.Text
                    My.Settings.website = frmMain.Uc_settings1.txtbWebsite.Text
                    My.Settings.abv = frmMain.Uc_settings1.txtabv.Text
                    My.Settings.term = frmMain.Uc_settings1.txtterm.Text
                    My.Settings.cur_name = frmMain.Uc_settings1.lblcurnm.Text
                    My.Settings.sub_cur_name = frmMain.Uc_settings1.txtsubcurnm.Text
                    My.Settings.cur_symbol = frmMain.Uc_settings1.lblcursym.Text
                    ' Save writes the user-scoped settings to disk. Without it, the values above
                    ' would last only for the current run.
                    My.Settings.Save()

                End If
                MessageBox.Show("Your Company details has been set.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' show_Company_info looks the same row up by My.Settings.company_selected and
                ' refills the page from it.
                show_Company_info()

            End If

        Else

            ' On the lower tiers nothing is validated, so empty name, address or contact values
            ' are saved as typed.
            My.Settings.shop_name = frmMain.Uc_settings1.txtbName.Text
            My.Settings.address = frmMain.Uc_settings1.txtbAddress.Text
            My.Settings.gst_no = frmMain.Uc_settings1.txtbGST.Text
            My.Settings.contact = frmMain.Uc_settings1.txtbContact.Text
            My.Settings.landline = frmMain.Uc_settings1.txtbLandline.Text
            My.Settings.email = frmMain.Uc_settings1.txtbEmail.Text
            My.Settings.website = frmMain.Uc_settings1.txtbWebsite.Text
            My.Settings.abv = frmMain.Uc_settings1.txtabv.Text
            My.Settings.term = frmMain.Uc_settings1.txtterm.Text
            My.Settings.cur_name = frmMain.Uc_settings1.lblcurnm.Text
            My.Settings.sub_cur_name = frmMain.Uc_settings1.txtsubcurnm.Text
            My.Settings.cur_symbol = frmMain.Uc_settings1.lblcursym.Text
            My.Settings.Save()
            MessageBox.Show("Your Shop details has been set.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub
    ''' <summary>
    ''' Blanks the nine editable detail boxes. The currency labels and txtsubcurnm keep their text,
    ''' and My.Settings stays unchanged until Savedata runs.
    ''' </summary>
    Public Sub Cleardata()

        frmMain.Uc_settings1.txtbName.Text = ""
        frmMain.Uc_settings1.txtbAddress.Text = ""
        frmMain.Uc_settings1.txtbGST.Text = ""
        frmMain.Uc_settings1.txtabv.Text = ""
        frmMain.Uc_settings1.txtterm.Text = ""
        frmMain.Uc_settings1.txtbLandline.Text = ""
        frmMain.Uc_settings1.txtbEmail.Text = ""
        frmMain.Uc_settings1.txtbWebsite.Text = ""
        frmMain.Uc_settings1.txtbContact.Text = ""

    End Sub

    ''' <summary>
    ''' Writes the approval and block checkboxes of every selected grid row back into
    ''' frmLogin.dtlogin, and shows one message per updated user. adminappr then rebuilds the grid.
    ''' Any exception ends the loop silently and skips the rebuild, so rows already written stay
    ''' changed.
    ''' </summary>
    Sub adminupdt()
        Dim st_appr As String
        Dim st_block As String
        If frm_admin.dgvadmin.RowCount < 1 Then

            MessageBox.Show("No data found.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        Else

            Try
                For Each row As DataGridViewRow In frm_admin.dgvadmin.SelectedRows

                    ' The cell value is an Object and is converted implicitly to String. This
                    ' conversion, and the Boolean comparisons below, rely on late binding.
                    Dim col As String = frm_admin.dgvadmin.Rows(row.Index).Cells("username").Value 'find value
                    ' The filter matches both the user name and the current company, so a user
                    ' with the same name in another company is left alone. Quotes are doubled in
                    ' both values.
                    Dim st_group() As DataRow = frmLogin.dtlogin.Select("user_name='" + Replace(col, "'", "''") + "' and cmpny_name='" + Replace(My.Settings.company_selected, "'", "''") + "'")
                    ' adminappr loads the checkbox cells as the strings "True" and "False", and a
                    ' toggled cell may hold a Boolean. The comparison converts either form, so
                    ' "True" and True both give "approved".
                    If frm_admin.dgvadmin.Rows(row.Index).Cells("approval").Value = True Then
                        st_appr = "approved"
                    Else
                        st_appr = "not approved"
                    End If
                    ' This uses the same conversion as the approval cell. A ticked block box is
                    ' stored as "blocked", and anything else is stored as "not blocked".
                    If frm_admin.dgvadmin.Rows(row.Index).Cells("block_state").Value = True Then
                        st_block = "blocked"
                    Else
                        st_block = "not blocked"
                    End If
                    ' A selected user with no row in dtlogin for this company is skipped without
                    ' any message.
                    If st_group.Count > 0 Then
                        st_group(0)("admin_appr") = st_appr
                        st_group(0)("block_state") = st_block

                        ' The message sits inside the loop, so selecting three users that all
                        ' match shows three dialogs.
                        MessageBox.Show("Updated Successfully.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Next

                ' Rebuilding from dtlogin renumbers the rows from 1 and shows the values exactly
                ' as they are now stored.
                adminappr()
            Catch ex As Exception

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Checks the GST number against a 15-character layout: two digits, five capital letters, four
    ''' digits, one capital letter, one digit, a literal Z, then one letter or digit. For example,
    ''' 22AAAAA0000A1Z5 passes. The pattern is anchored, so the whole text must match.
    ''' Lowercase letters fail because the pattern is case-sensitive. An empty box and the
    ''' text "GST NOT ENABLED" skip the check.
    ''' </summary>
    Sub regexForGSTIN()

        Try

            If frmMain.Uc_settings1.txtbGST.Text <> "" And frmMain.Uc_settings1.txtbGST.Text <> "GST NOT ENABLED" Then
                Const str As String = "^\d{2}[A-Z]{5}\d{4}[A-Z]{1}\d[Z]{1}[A-Z\d]{1}$"
                If Regex.IsMatch(frmMain.Uc_settings1.txtbGST.Text, str) Then
                    ' A match clears only ErrorProvider1, the provider this check uses. Errors
                    ' from Savedata stay on the other providers.
                    frmMain.Uc_settings1.ErrorProvider1.Clear()

                Else

                    frmMain.Uc_settings1.ErrorProvider1.SetError(frmMain.Uc_settings1.txtbGST, "Not a valid GST Number!")
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Validates the website text. An optional scheme, user info or leading slash may come first.
    ''' Then comes a host that starts with a letter, has at least one label ending in a dot, and
    ''' ends in a 2 to 5 character suffix. Only the start is anchored, so extra trailing text still
    ''' passes. A mismatch shows a warning and removes the last character.
    ''' </summary>
    Sub regexForWebsite()

        Try

            If frmMain.Uc_settings1.txtbWebsite.Text <> "" Then

                Const str As String = "^((ht|f)tp(s?)\:\/\/|~/|/)?([\w]+:\w+@)?([a-zA-Z]{1}([\w\-]+\.)+([\w]{2,5}))(:[\d]{1,5})?((/?\w+/)+|/?)(\w+\.[\w]{3,4})?((\?\w+=\w+)?(&\w+=\w+)*)?"
                ' A successful match takes the empty branch, so nothing changes on the page.
                If Regex.IsMatch(frmMain.Uc_settings1.txtbWebsite.Text, str) Then

                Else
                    MessageBox.Show("Enter a valid website.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' Remove(Length - 1) drops only the final character. For example, a one-word
                    ' host with no dot fails, so "shopname" becomes "shopnam". The empty-text case
                    ' never reaches this line because of the outer check.
                    frmMain.Uc_settings1.txtbWebsite.Text = frmMain.Uc_settings1.txtbWebsite.Text.Remove(frmMain.Uc_settings1.txtbWebsite.Text.Length - 1)
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Puts the hint text back into lblemail when the email box is empty. A non-empty box leaves
    ''' the label as checkEmail last set it.
    ''' </summary>
    Sub blankEmail()

        Try

            If frmMain.Uc_settings1.txtbEmail.Text = "" Then
                frmMain.Uc_settings1.lblemail.Text = "e.g. abc@gmail.com"
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves the credit limit amount and the number of credit bills. Both boxes must be non-empty,
    ''' and the text is assigned to the settings unchanged. After saving, the boxes are cleared, and
    ''' show_Credit_amnt_and_Credited_bill fills them again from My.Settings.
    ''' </summary>
    Sub Credit_settings_set()
        If frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCredited_amt.Text = "" Or frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCreadited_bill_no.Text = "" Then
            MessageBox.Show("Please Fill amount and no. of bills on Credit.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else

            My.Settings.creadited_amount = frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCredited_amt.Text
            My.Settings.creadited_bill_no = frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCreadited_bill_no.Text
            My.Settings.Save()
            MessageBox.Show("Your Credit details has been set.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
            frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCredited_amt.Text = ""
            frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCreadited_bill_no.Text = ""

        End If
    End Sub

    ''' <summary>
    ''' Only the diamond and gold tiers get the credit settings panel. Every other Data4 value opens
    ''' frm_update as a modal dialog instead.
    ''' </summary>
    Sub creadit_settingsPageShow()
        Dim rsetting As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim Vers As Object
        Vers = rsetting.GetValue("Data4")
        Dim vers1 As String
        vers1 = Vers.ToString()

        If vers1.Equals("diamond") Or vers1.Equals("gold") Then
            frmMain.Uc_settings1.Uc_Credit_Settinggs1.Show()

        Else
            frm_update.ShowDialog()

        End If
    End Sub

    ''' <summary>
    ''' "[^0-9]" matches any single non-digit anywhere in the text, so decimal points and minus
    ''' signs are rejected too. For example, "10.5" contains '.', the last character is removed, and
    ''' "10." is left; the next check removes the dot. The caret is then moved to the end. Empty
    ''' text does not match, and any exception is swallowed.
    ''' </summary>
    Sub regexCreditAmount()

        Try

            If Regex.IsMatch(frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCredited_amt.Text, "[^0-9]") Then

                MessageBox.Show("Please enter only numbers in Credited Amount", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)

                frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCredited_amt.Text = frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCredited_amt.Text.Remove(frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCredited_amt.Text.Length - 1)

                frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCredited_amt.SelectionStart = frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCredited_amt.Text.Length
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses the same digit-only rule as regexCreditAmount, applied to the number of credit bills.
    ''' Each failed check removes one trailing character and puts the caret at the end.
    ''' </summary>
    Sub regexCreditBillNum()

        Try

            If Regex.IsMatch(frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCreadited_bill_no.Text, "[^0-9]") Then

                MessageBox.Show("Please enter only numbers in no. Of Credited Bills ", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)

                frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCreadited_bill_no.Text = frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCreadited_bill_no.Text.Remove(frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCreadited_bill_no.Text.Length - 1)

                frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCreadited_bill_no.SelectionStart = frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCreadited_bill_no.Text.Length

                frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCreadited_bill_no.SelectionStart = frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCreadited_bill_no.Text.Length

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Refills both credit boxes from My.Settings. This is the reverse of Credit_settings_set,
    ''' which clears them after saving.
    ''' </summary>
    Sub show_Credit_amnt_and_Credited_bill()
        frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCredited_amt.Text = My.Settings.creadited_amount
        frmMain.Uc_settings1.Uc_Credit_Settinggs1.txtbCreadited_bill_no.Text = My.Settings.creadited_bill_no

    End Sub

    ''' <summary>
    ''' Hides the credit panel that creadit_settingsPageShow shows.
    ''' </summary>
    Sub creadit_settingsPagehide()
        frmMain.Uc_settings1.Uc_Credit_Settinggs1.Hide()
    End Sub

    ''' <summary>
    ''' Stores the expired-item choice as the string "yes" or "no". When neither radio button is
    ''' checked, the setting is left as it was and nothing is saved.
    ''' </summary>
    Sub displayExpItem()
        If frmMain.Uc_settings1.rdbtnyes.Checked Then

            My.Settings.show_expired = "yes"
            My.Settings.Save()

        ElseIf frmMain.Uc_settings1.rdbtnno.Checked Then
            My.Settings.show_expired = "no"
            My.Settings.Save()

        End If

    End Sub

    ''' <summary>
    ''' Sets the matching radio button from the stored string. Any other stored value, such as an
    ''' empty one, leaves both radio buttons as they were.
    ''' </summary>
    Sub checkExpItem()
        If My.Settings.show_expired = "yes" Then
            frmMain.Uc_settings1.rdbtnyes.Checked = True
        ElseIf My.Settings.show_expired = "no" Then
            frmMain.Uc_settings1.rdbtnno.Checked = True

        End If
    End Sub

    ''' <summary>
    ''' Shows "not correct" in lblemail when emailaddresscheck rejects the text, and clears the
    ''' label when it accepts it. Any exception is swallowed, so the label then keeps its previous
    ''' text.
    ''' </summary>
    Sub checkEmail()

        Try
            Dim txt As String
            txt = frmMain.Uc_settings1.txtbEmail.Text
            If emailaddresscheck(txt) = True Then
                frmMain.Uc_settings1.lblemail.Text = ""
            Else
                frmMain.Uc_settings1.lblemail.Show()
                frmMain.Uc_settings1.lblemail.Text = "not correct"

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Any non-digit in the landline text shows an error. The text is first trimmed by one
    ''' character and then emptied completely, so after a bad entry the box is always blank.
    ''' </summary>
    Sub regexPhoneNum()

        Try

            If Regex.IsMatch(frmMain.Uc_settings1.txtbLandline.Text, "[^0-9]") Then

                MessageBox.Show("Enter valid phone no.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)

                frmMain.Uc_settings1.txtbLandline.Text = frmMain.Uc_settings1.txtbLandline.Text.Remove(frmMain.Uc_settings1.txtbLandline.Text.Length - 1)

                frmMain.Uc_settings1.txtbLandline.Text = ""

            End If

            ' SelectionLength 0 removes any highlighted range, so the next keystroke does not
            ' replace selected text.
            frmMain.Uc_settings1.txtbLandline.SelectionLength = 0

            ' MaxLength limits only what the user types. Text that code assigns, such as
            ' settingsLoad filling the box from My.Settings, can still be longer than 11
            ' characters.
            frmMain.Uc_settings1.txtbLandline.MaxLength = 11

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Admin approval"
    ''' <summary>
    ''' Rebuilds the approval grid from frmLogin.dtlogin, using only rows whose cmpny_name equals
    ''' My.Settings.company_selected. Each grid row gets a serial number, the user name, the user
    ''' type, and the approval and block states as "True" or "False" strings. The grid must have
    ''' five columns in that order.
    ''' </summary>
    Sub adminappr()

        Dim cnt As Integer = 0

        frm_admin.dgvadmin.Rows.Clear()

        Dim UserNames = From txt As DataRow In frmLogin.dtlogin.Rows Where txt("cmpny_name") = My.Settings.company_selected Select txt

        For Each upd As DataRow In UserNames

            Dim app, blk As String

            ' Any admin_appr value other than exactly "approved", such as an empty one, shows as
            ' unchecked.
            If upd("admin_appr") = "approved" Then
                app = "True"
            Else
                app = "False"
            End If

            ' Any block_state value other than exactly "blocked" shows as not blocked.
            If upd("block_state") = "blocked" Then
                blk = "True"
            Else
                blk = "False"
            End If

            cnt = cnt + 1

            ' cnt is converted to text for the string array, so the third matching user gets "3"
            ' in the first column.
            Dim row As String() = New String() {cnt, upd("user_name"), upd("user_type"), app, blk}
            frm_admin.dgvadmin.Rows.Add(row)

        Next

    End Sub
#End Region

    Sub regexMobile()

        Try

            If Regex.IsMatch(frmMain.Uc_settings1.txtbContact.Text, "[^0-9]") Then

                MessageBox.Show("Please enter only numbers in Mobile", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)

                frmMain.Uc_settings1.txtbContact.Text = Regex.Replace(frmMain.Uc_settings1.txtbContact.Text, "[^0-9]", "")

                frmMain.Uc_settings1.txtbContact.SelectionStart = frmMain.Uc_settings1.txtbContact.Text.Length

            End If

            frmMain.Uc_settings1.txtbContact.SelectionLength = 0

            ' As with the landline box, MaxLength 10 limits only typed input and is set again on
            ' every call.
            frmMain.Uc_settings1.txtbContact.MaxLength = 10

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the settings page from My.Settings when the page loads. Empty savePrint, cur_name and
    ''' cur_symbol values get the defaults "no", "Rupees" and "Rs.", which Save then writes. The
    ''' report template radio button and its preview are chosen next, then the detail boxes are
    ''' filled. Last, show_Company_info may replace those boxes and the settings with the selected
    ''' company's row.
    ''' </summary>
    Sub settingsLoad()

        ' This runs before rptPos gets its default further down. An empty value therefore selects
        ' rdb_posN, the same result as "no".
        If My.Settings.rptPos = "yes" Then
            frmMain.Uc_settings1.rdb_posY.Checked = True
        Else
            frmMain.Uc_settings1.rdb_posN.Checked = True
        End If
        If My.Settings.savePrint = "" Then
            My.Settings.savePrint = "no"
        End If
        If My.Settings.cur_name = "" Then
            My.Settings.cur_name = "Rupees"
        End If
        If My.Settings.cur_symbol = "" Then
            My.Settings.cur_symbol = "Rs."
        End If
        If My.Settings.savePrint = "no" Then

            frmMain.Uc_settings1.rdb_save_n.Checked = True
        Else
            frmMain.Uc_settings1.rdb_save_y.Checked = True
        End If

        ' The label shows the stored backup folder, which show_path sets. An empty path shows an
        ' empty label.
        frmMain.Uc_settings1.lblPath.Text = My.Settings.backup_path

        My.Settings.Save()
        ' The value "2" shows picb_pur_rpt2L rather than a picb_sal image. Any value other than
        ' "1" to "5", including an empty one, checks no radio button and shows only
        ' picb_sal_rpt5L.
        If My.Settings.rpt_select = "3" Then
            frmMain.Uc_Rpt_Select1.rdbtn_sal3.Checked = True
            frmMain.Uc_Rpt_Select1.picb_sal_rpt3L.Visible = True

        ElseIf My.Settings.rpt_select = "4" Then
            frmMain.Uc_Rpt_Select1.rdbtn_sal4.Checked = True
            frmMain.Uc_Rpt_Select1.picb_sal_rpt4L.Visible = True

        ElseIf My.Settings.rpt_select = "5" Then
            frmMain.Uc_Rpt_Select1.rdbtn_sal5.Checked = True
            frmMain.Uc_Rpt_Select1.picb_sal_rpt5L.Visible = True

        ElseIf My.Settings.rpt_select = "2" Then
            frmMain.Uc_Rpt_Select1.rdbtn_sal2.Checked = True
            frmMain.Uc_Rpt_Select1.picb_pur_rpt2L.Visible = True

        ElseIf My.Settings.rpt_select = "1" Then
            frmMain.Uc_Rpt_Select1.rdbtn_sal1.Checked = True
            frmMain.Uc_Rpt_Select1.picb_sal_rpt1L.Visible = True
        Else
            frmMain.Uc_Rpt_Select1.picb_sal_rpt5L.Visible = True
        End If

        ' This default is saved after the radio buttons are already set, so it affects only later
        ' reads of rptPos.
        If My.Settings.rptPos = "" Then
            My.Settings.rptPos = "no"
            My.Settings.Save()

        End If

        ' These values come from My.Settings. On the diamond and gold tiers, show_Company_info
        ' right after overwrites them from the company table.
        frmMain.Uc_settings1.txtbName.Text = My.Settings.shop_name
        frmMain.Uc_settings1.txtbAddress.Text = My.Settings.address
        frmMain.Uc_settings1.txtabv.Text = My.Settings.abv
        frmMain.Uc_settings1.txtterm.Text = My.Settings.term
        frmMain.Uc_settings1.lblcurnm.Text = My.Settings.cur_name
        frmMain.Uc_settings1.txtsubcurnm.Text = My.Settings.sub_cur_name
        frmMain.Uc_settings1.lblcursym.Text = My.Settings.cur_symbol
        frmMain.Uc_settings1.txtbGST.Text = My.Settings.gst_no
        frmMain.Uc_settings1.txtbContact.Text = My.Settings.contact
        frmMain.Uc_settings1.txtbLandline.Text = My.Settings.landline
        frmMain.Uc_settings1.txtbEmail.Text = My.Settings.email
        frmMain.Uc_settings1.txtbWebsite.Text = My.Settings.website

        show_Company_info()
    End Sub

    ''' <summary>
    ''' Lets the diamond, gold and silver tiers choose a backup folder; the dialog can create new
    ''' folders. Cancel leaves the stored path unchanged. Other tiers get frm_update instead. Every
    ''' exception is swallowed, including one from a missing registry key, so a failure ends the
    ''' method with nothing changed.
    ''' </summary>
    Sub show_path()
        Try

            Dim rsetting As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
            Dim Vers As Object
            Vers = rsetting.GetValue("Data4")
            Dim vers1 As String
            vers1 = Vers.ToString()

            If vers1.Equals("diamond") Or vers1.Equals("gold") Or vers1.Equals("silver") Then
                frmMain.Uc_settings1.FolderBrowserDialog1.ShowNewFolderButton = True

                If frmMain.Uc_settings1.FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
                    frmMain.Uc_settings1.lblPath.Text = frmMain.Uc_settings1.FolderBrowserDialog1.SelectedPath
                    My.Settings.backup_path = frmMain.Uc_settings1.lblPath.Text
                    My.Settings.Save()
                    createbackuppath = True

                End If
            Else
                frm_update.ShowDialog()
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Runs a backup on the diamond and gold tiers only. The silver tier can choose a folder in
    ''' show_path but reaches frm_update here. An empty path stops with a warning. Exceptions from
    ''' easysell_file_backup are not caught here, so the success message shows only when the copy
    ''' and zip steps all finished.
    ''' </summary>
    Sub Backup()

        Dim rsetting As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim vers As Object
        vers = rsetting.GetValue("Data4")
        Dim str As String

        str = vers.ToString()

        If str.Equals("diamond") Or str.Equals("gold") Then

            If My.Settings.backup_path = "" Then
                MessageBox.Show("Please enter a backup path.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                Exit Sub

            Else

                easysell_file_backup()

                MessageBox.Show("Backup Completed", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            frm_update.ShowDialog()

        End If
    End Sub

    ''' <summary>
    ''' The choice is "no" only when rdb_save_n is checked. Every other state, including neither
    ''' button checked, is stored as "yes".
    ''' </summary>
    Sub sav_print()
        If frmMain.Uc_settings1.rdb_save_n.Checked = True Then
            My.Settings.savePrint = "no"

        Else
            My.Settings.savePrint = "yes"

        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Builds backup.zip in the backup folder in four steps. It empties the folder, copies in the
    ''' xml files from the data folder, zips the whole folder into backup.zip, and then deletes
    ''' the loose xml copies. The chosen folder must be used only for backups, because every file at
    ''' its top level is deleted first.
    ''' </summary>
    Sub easysell_file_backup()

        If My.Settings.backup_path <> "" Then

            'Save a copy to backup path

            Dim defaultpath As String = My.Settings.db_path & "\"
            Dim backuppath As String = My.Settings.backup_path

            ' CreateDirectory also creates any missing parent folders, so a path whose parent
            ' folder does not exist yet still works.
            If Not Directory.Exists(backuppath) Then
                Directory.CreateDirectory(backuppath)

            End If

            'Delete all files in Backup path
            Dim fileNames() As String = Directory.GetFiles(defaultpath, "*.xml")
            ' Deleting every top-level file also removes the previous backup.zip, so each backup
            ' replaces the last one. Subfolders are not touched, and AddDirectory would zip them
            ' too.
            Dim files As String() = IO.Directory.GetFiles(backuppath, "*.*", System.IO.SearchOption.TopDirectoryOnly)
            For Each oldFile As String In files
                File.Delete(oldFile)
            Next

            'Copy to backup path
            For i = 0 To UBound(fileNames)
                Dim STR As String
                Dim indx As Integer
                ' Substring from the last backslash keeps the backslash itself, so
                ' "C:\App\stock.xml" gives "\stock.xml". Appending that to the backup path forms
                ' the target file name.
                indx = fileNames(i).LastIndexOf("\")
                STR = fileNames(i).Substring(indx)

                ' Contains is case-sensitive; files whose names include that text are left out of
                ' the backup.
                If Not STR.Contains("EasySell") Then
                    ' File.Copy is called without overwrite. It cannot hit an existing file here
                    ' because the folder was emptied just before.
                    System.IO.File.Copy(fileNames(i), backuppath & STR)

                End If

            Next

            'Zip function

            Using zip As New ZipFile
                ' AddDirectory puts the folder's contents at the root of the archive, which is the
                ' flat layout Restore_btn expects when it extracts into Debugtemp.
                zip.AddDirectory(backuppath)
                ' backup.zip did not exist when AddDirectory read the folder, so the archive does
                ' not contain itself.
                zip.Save(backuppath & "\backup.zip")
            End Using

            'Delete xml files from backup path
            Dim fileNames1() As String = Directory.GetFiles(backuppath & "\", "*.xml")
            Dim i1, indx1 As Integer
            For i1 = 0 To UBound(fileNames1)
                Dim STR1 As String

                indx1 = fileNames1(i1).LastIndexOf("\")
                STR1 = fileNames1(i1).Substring(indx1)
                System.IO.File.Delete(fileNames1(i1))
            Next

        End If
    End Sub

    ''' <summary>
    ''' Hides menus and buttons by the stored user type. ADMIN, and any value not listed here, hides
    ''' nothing. STOCK MANAGER loses the customer, sales, report, account and settings entries.
    ''' SALES EXECUTIVE loses the supplier, purchase, stock, order, report, account and settings
    ''' entries, and its credit-return type list is reduced to "Sales". Nothing here shows an item
    ''' again.
    ''' </summary>
    Sub mainformAsPerUsertype()
        If My.Settings.user_type = "ADMIN" Then
        ElseIf My.Settings.user_type = "STOCK MANAGER" Then
            frmMain.menu_cust.Visible = False
            frmMain.menu_report.Visible = False
            frmMain.menu_sales.Visible = False
            frmMain.menu_Dsale.Visible = False
            frmMain.menu_crereturn.Visible = False
            frmMain.menu_account.Visible = False
            frmMain.menu_settings.Visible = False
            frmMain.btn_reg.Hide()
            frmMain.btn_gstreturn.Hide()

        ElseIf My.Settings.user_type = "SALES EXECUTIVE" Then
            frmMain.menu_supplier.Visible = False
            frmMain.menu_report.Visible = False
            frmMain.menu_purchases.Visible = False
            frmMain.menu_stock.Visible = False
            frmMain.menu_ord.Visible = False
            frmMain.menu_account.Visible = False
            frmMain.menu_settings.Visible = False
            frmMain.btn_reg.Hide()
            frmMain.btn_gstreturn.Hide()
            frmMain.Uc_credit_return1.cmbTransaction_type.Items.Clear()
            frmMain.Uc_credit_return1.cmbTransaction_type.Items.Add("Sales")

        End If

    End Sub

    ''' <summary>
    ''' Restores the program's data files from backup.zip on the diamond and gold tiers. The archive
    ''' is extracted into a Debugtemp folder under the program folder. Files that are new to the
    ''' program folder are copied in, and files matching an existing xml file replace it. The
    ''' temporary folder is deleted at the end. Other tiers get frm_update.
    ''' </summary>
    Sub Restore_btn()
        Dim flg As Boolean
        Dim indx As Integer
        Dim str As String

        Dim rsetting As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim Vers As Object
        Vers = rsetting.GetValue("Data4")
        Dim vers1 As String
        vers1 = Vers.ToString()
        If vers1.Equals("diamond") Or vers1.Equals("gold") Then

            If My.Settings.backup_path <> "" Then
                ' If Debugtemp already exists, extraction is skipped and its current contents are
                ' restored. flg then keeps its default value of False.
                If Directory.Exists(Application.StartupPath & "\Debugtemp\") Then

                Else

                    If Not File.Exists(My.Settings.backup_path & "\backup.zip") Then
                        MessageBox.Show("No file in this path to restore.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        ' GoTo last jumps to the label at the end of this branch, skipping the
                        ' restore and the cleanup.
                        GoTo last
                    End If

                    Using zip1 As ZipFile = ZipFile.Read(My.Settings.backup_path & "\backup.zip")
                        zip1.ExtractAll(Application.StartupPath & "\Debugtemp")
                    End Using

                    flg = False
                End If

            Else
                MessageBox.Show("Your backup path is not set.Please take backup before restore.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                GoTo last

            End If

            ' Every extracted file is considered, but only the program folder's *.xml files are
            ' matched against. A non-xml file in the archive can therefore only be copied in as
            ' new.
            Dim fileNames() As String = Directory.GetFiles(Application.StartupPath & "\Debugtemp\")
            Dim fileNames1() As String = Directory.GetFiles(Application.StartupPath, "*.xml")
            ' Takes each extracted file in turn; the inner loop decides what to do with it. For
            ' example, an extracted "\new.xml" that the program folder lacks is copied in on the
            ' first inner pass. An extracted "\stock.xml" that already exists there is copied over
            ' only when the inner loop reaches the same name. If the program folder has no xml
            ' files at all, the inner loop never runs and nothing is copied.
            For i = 0 To fileNames.Count - 1
                indx = fileNames(i).LastIndexOf("\")
                str = fileNames(i).Substring(indx)

                For j = 0 To fileNames1.Count - 1

                    Dim i_str As String = ""

                    indx = fileNames1(j).LastIndexOf("\")
                    i_str = fileNames1(j).Substring(indx)

                    If Not File.Exists(Application.StartupPath & str) Then
                        Dim fname As String = Application.StartupPath & "\Debugtemp" & str
                        ' Copying with overwrite set to True means a file that appeared since the
                        ' check does not cause an exception.
                        System.IO.File.Copy(fname, Application.StartupPath & str, True)
                        Exit For

                    ElseIf str = i_str Then

                        ' flg is set only when an extracted file replaces an existing xml file.
                        ' Files copied in as new do not set it.
                        flg = True
                        Dim fname As String = Application.StartupPath & "\Debugtemp" & str

                        If File.Exists(Application.StartupPath & i_str) Then
                            System.IO.File.Delete(Application.StartupPath & i_str)
                        End If
                        System.IO.File.Copy(fname, Application.StartupPath & i_str, True)
                        Exit For
                    Else

                    End If

                Next

            Next

            ' The result message depends only on flg, so a restore that only added new files
            ' reports "Restore Unsuccessful".
            If Not flg Then
                MessageBox.Show("Restore Unsuccessful.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Restore completed.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

            'Delete temp folder
            Directory.Delete(Application.StartupPath & "\Debugtemp\", True)

last:
        Else
            frm_update.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Maps the selected country to a currency name and symbol, then saves both to My.Settings at
    ''' once. Most branches set an empty symbol; only East Caribbean ("$") and India ("₹") set one.
    ''' A country not in the list, or no selection, gives "N.A" for both. On the diamond and gold
    ''' tiers, the company row gets these values only at the next Savedata.
    ''' </summary>
    Sub setCurName()
        ' SelectedItem is an Object compared with a string by late binding, and the text must
        ' match exactly.
        If frmMain.Uc_settings1.cmbCountry.SelectedItem = "African" Then
            frmMain.Uc_settings1.lblcurnm.Text = "CFA Franc"
            frmMain.Uc_settings1.lblcursym.Text = ""

        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Argentina" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Peso"
            frmMain.Uc_settings1.lblcursym.Text = ""

        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Australia" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Dollar"
            frmMain.Uc_settings1.lblcursym.Text = ""

        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Bahamas" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Dollar"
            frmMain.Uc_settings1.lblcursym.Text = ""

        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Brazil" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Real"
            frmMain.Uc_settings1.lblcursym.Text = ""

        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Canada" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Dollar"
            frmMain.Uc_settings1.lblcursym.Text = ""

        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "China" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Yuan Renminbi"
            frmMain.Uc_settings1.lblcursym.Text = ""

        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Columbia" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Peso"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Denmark" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Krone"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "East Caribbean" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Dollar"
            frmMain.Uc_settings1.lblcursym.Text = "$"
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Egypt" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Pound"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Hong Kong" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Dollar"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Hungary" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Forint"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Iceland " Then
            frmMain.Uc_settings1.lblcurnm.Text = "Krona"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "India" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Rupee"
            frmMain.Uc_settings1.lblcursym.Text = "₹"

        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Indonesia" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Rupiah"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Japan" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Yen"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Liberia" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Dollar"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Malaysia" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Ringgit"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Mexico" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Peso"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Nepal" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Rupee"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "New Zealand" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Dollar"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Peru" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Sol"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Romania" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Leu"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Singapore" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Dollar"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "South Africa" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Rand"
            frmMain.Uc_settings1.lblcursym.Text = ""

        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Sri Lanka" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Rupee"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Switzerland " Then
            frmMain.Uc_settings1.lblcurnm.Text = "Franc"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "Thailand" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Baht"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "United Kingdom" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Pound"
            frmMain.Uc_settings1.lblcursym.Text = ""
        ElseIf frmMain.Uc_settings1.cmbCountry.SelectedItem = "United States" Then
            frmMain.Uc_settings1.lblcurnm.Text = "Dollar"
            frmMain.Uc_settings1.lblcursym.Text = ""

        Else
            frmMain.Uc_settings1.lblcurnm.Text = "N.A"
            frmMain.Uc_settings1.lblcursym.Text = "N.A"

        End If

        ' The values are taken from the labels just set, so settings and page stay identical,
        ' including the empty symbols.
        My.Settings.cur_name = frmMain.Uc_settings1.lblcurnm.Text
        My.Settings.cur_symbol = frmMain.Uc_settings1.lblcursym.Text

        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' On the diamond and gold tiers, this shows the company master's next button and panel. It
    ''' then loads the row for My.Settings.company_selected into the settings page and mirrors it
    ''' into My.Settings. sub_cur_name is copied from whatever txtsubcurnm already holds. Other
    ''' tiers change nothing. Exceptions are swallowed.
    ''' </summary>
    Sub show_Company_info()

        Try
            Dim col As String
            Dim rsetting As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
            Dim vers As Object
            vers = rsetting.GetValue("Data4")
            Dim str As String

            str = vers.ToString()

            If str.Equals("diamond") Or str.Equals("gold") Then

                frm_Company_Master.btnnext.Show()
                frm_Company_Master.Panel1.Show()
                ' Quotes in the selected company name are doubled for the filter, as in Savedata.
                Dim st_Selectionbar() As DataRow = frm_Company_Master.dtcom_info.Select("cmpny_name= '" + Replace(My.Settings.company_selected, "'", "''") + "'")
                If st_Selectionbar.Count > 0 Then

                    If st_Selectionbar.Count > 0 Then

                        ' Assigning a DBNull column value to Text throws InvalidCastException. The
                        ' catch then stops the copy at that field, leaving the earlier fields
                        ' filled and My.Settings not updated.
                        frmMain.Uc_settings1.txtbName.Text = st_Selectionbar(0)("cmpny_name")
                        col = frmMain.Uc_settings1.txtbName.Text
                        frmMain.Uc_settings1.txtbName.Text = st_Selectionbar(0)("cmpny_name")

                        frmMain.Uc_settings1.txtabv.Text = st_Selectionbar(0)("short_name")
                        frmMain.Uc_settings1.txtbAddress.Text = st_Selectionbar(0)("addr")
                        frmMain.Uc_settings1.txtbLandline.Text = st_Selectionbar(0)("phn")
                        frmMain.Uc_settings1.txtbWebsite.Text = st_Selectionbar(0)("website")
                        frmMain.Uc_settings1.txtbContact.Text = st_Selectionbar(0)("mob")
                        frmMain.Uc_settings1.txtbEmail.Text = st_Selectionbar(0)("email")
                        frmMain.Uc_settings1.txtbGST.Text = st_Selectionbar(0)("gstin")
                        frmMain.Uc_settings1.lblcurnm.Text = st_Selectionbar(0)("cur_name")
                        frmMain.Uc_settings1.lblcursym.Text = st_Selectionbar(0)("cur_symbol")
                        frmMain.Uc_settings1.txtterm.Text = st_Selectionbar(0)("term")

                        My.Settings.shop_name = frmMain.Uc_settings1.txtbName.Text
                        My.Settings.address = frmMain.Uc_settings1.txtbAddress.Text
                        My.Settings.gst_no = frmMain.Uc_settings1.txtbGST.Text
                        My.Settings.contact = frmMain.Uc_settings1.txtbContact.Text
                        My.Settings.landline = frmMain.Uc_settings1.txtbLandline.Text
                        My.Settings.email = frmMain.Uc_settings1.txtbEmail.Text
                        My.Settings.website = frmMain.Uc_settings1.txtbWebsite.Text
                        My.Settings.abv = frmMain.Uc_settings1.txtabv.Text
                        My.Settings.term = frmMain.Uc_settings1.txtterm.Text
                        My.Settings.cur_name = frmMain.Uc_settings1.lblcurnm.Text
                        My.Settings.sub_cur_name = frmMain.Uc_settings1.txtsubcurnm.Text
                        My.Settings.cur_symbol = frmMain.Uc_settings1.lblcursym.Text
                        ' This Save runs only when a row was found. With no match, the page keeps
                        ' the values settingsLoad put there.
                        My.Settings.Save()
                    End If
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' On tiers other than diamond and gold, this locks the currency fields, the country list and
    ''' the expired-item option. Nothing in this module unlocks them again.
    ''' </summary>
    Sub Readonly_btns()

        Dim rsetting As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim vers As Object
        vers = rsetting.GetValue("Data4")
        Dim str As String

        str = vers.ToString()
        If str.Equals("diamond") Or str.Equals("gold") Then
        Else
            frmMain.Uc_settings1.lblcurnm.ReadOnly = True
            frmMain.Uc_settings1.txtsubcurnm.ReadOnly = True
            frmMain.Uc_settings1.lblcursym.ReadOnly = True
            frmMain.Uc_settings1.cmbCountry.Enabled = False
            frmMain.Uc_settings1.rdbtnyes.Enabled = False
            frmMain.Uc_settings1.rdbtnno.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Shows the report template picker; mclose hides it and returns to the settings page.
    ''' </summary>
    Sub Rep_select()
        frmMain.Uc_Rpt_Select1.Visible = True
        frmMain.Uc_Rpt_Select1.Show()

    End Sub

    ''' <summary>
    ''' Stores the POS printing choice without calling My.Settings.Save, so the value is written
    ''' only when a later Save runs. Choosing yes fills cmb_pos with the names of the installed
    ''' printers and shows pnl_pos.
    ''' </summary>
    Sub rpt_posPrint()
        If frmMain.Uc_settings1.rdb_posN.Checked = True Then

            My.Settings.rptPos = "no"

        Else

            My.Settings.rptPos = "yes"

            ' The list is cleared first, so toggling the option several times does not add
            ' duplicate printer names.
            frmMain.Uc_settings1.cmb_pos.Items.Clear()

            For Each printerName As String In PrinterSettings.InstalledPrinters
                frmMain.Uc_settings1.cmb_pos.Items.Add(printerName)
            Next

            frmMain.Uc_settings1.pnl_pos.Show()

        End If
    End Sub

    ''' <summary>
    ''' image_hide has already hidden every preview, so after this call no preview image is visible.
    ''' </summary>
    Sub show_img6()
        image_hide()
        frmMain.Uc_Rpt_Select1.picb_sal_rpt5L.Visible = False

    End Sub

    ''' <summary>
    ''' Each show_img method calls image_hide first, then shows a single preview, so exactly one
    ''' image ends up visible.
    ''' </summary>
    Sub show_img3()
        image_hide()
        frmMain.Uc_Rpt_Select1.picb_sal_rpt3L.Visible = True
        frmMain.Uc_Rpt_Select1.picb_sal_rpt5L.Visible = False
    End Sub

    Sub show_img4()
        image_hide()

        frmMain.Uc_Rpt_Select1.picb_sal_rpt4L.Visible = True
        frmMain.Uc_Rpt_Select1.picb_sal_rpt5L.Visible = False
    End Sub

    Sub show_img5()
        image_hide()
        frmMain.Uc_Rpt_Select1.picb_sal_rpt5L.Visible = True

    End Sub

    ''' <summary>
    ''' This preview belongs to the option that SetRpt_temp stores as "2".
    ''' </summary>
    Sub show_img_p_1()
        image_hide()
        frmMain.Uc_Rpt_Select1.picb_pur_rpt2L.Visible = True
        frmMain.Uc_Rpt_Select1.picb_sal_rpt5L.Visible = False

    End Sub

    Sub show_img1()
        image_hide()
        frmMain.Uc_Rpt_Select1.picb_sal_rpt1L.Visible = True
        frmMain.Uc_Rpt_Select1.picb_sal_rpt5L.Visible = False

    End Sub

    ''' <summary>
    ''' Hides all five preview images. Every method that shows a preview calls this first, so two
    ''' previews never appear at once.
    ''' </summary>
    Sub image_hide()
        frmMain.Uc_Rpt_Select1.picb_sal_rpt3L.Visible = False
        frmMain.Uc_Rpt_Select1.picb_sal_rpt4L.Visible = False
        frmMain.Uc_Rpt_Select1.picb_sal_rpt5L.Visible = False
        frmMain.Uc_Rpt_Select1.picb_pur_rpt2L.Visible = False
        frmMain.Uc_Rpt_Select1.picb_sal_rpt1L.Visible = False

    End Sub

    Sub setReportDesign()

    End Sub

    ''' <summary>
    ''' This is the reverse of Rep_select: it hides the picker and shows the settings page again.
    ''' </summary>
    Sub mclose()
        frmMain.Uc_Rpt_Select1.Hide()
        frmMain.Uc_settings1.Show()

    End Sub

    ''' <summary>
    ''' Makes the preview image match the checked template radio button, using the same mapping as
    ''' settingsLoad. When no radio button is checked, picb_sal_rpt5L is shown.
    ''' </summary>
    Sub img_set()
        If frmMain.Uc_Rpt_Select1.rdbtn_sal3.Checked = True Then
            image_hide()
            frmMain.Uc_Rpt_Select1.picb_sal_rpt3L.Visible = True
            frmMain.Uc_Rpt_Select1.picb_sal_rpt5L.Visible = False
        ElseIf frmMain.Uc_Rpt_Select1.rdbtn_sal4.Checked = True Then
            image_hide()
            frmMain.Uc_Rpt_Select1.picb_sal_rpt4L.Visible = True
            frmMain.Uc_Rpt_Select1.picb_sal_rpt5L.Visible = False

        ElseIf frmMain.Uc_Rpt_Select1.rdbtn_sal5.Checked = True Then
            image_hide()
            frmMain.Uc_Rpt_Select1.picb_sal_rpt5L.Visible = True

        ElseIf frmMain.Uc_Rpt_Select1.rdbtn_sal2.Checked = True Then
            image_hide()
            frmMain.Uc_Rpt_Select1.picb_sal_rpt5L.Visible = False
            frmMain.Uc_Rpt_Select1.picb_pur_rpt2L.Visible = True

        ElseIf frmMain.Uc_Rpt_Select1.rdbtn_sal1.Checked = True Then
            image_hide()
            frmMain.Uc_Rpt_Select1.picb_sal_rpt5L.Visible = False
            frmMain.Uc_Rpt_Select1.picb_sal_rpt1L.Visible = True

        Else
            image_hide()
            frmMain.Uc_Rpt_Select1.picb_sal_rpt5L.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Stores the checked template as "1" to "5", which settingsLoad reads back on the next load.
    ''' When no radio button is checked, the setting is unchanged, but the success message still
    ''' shows.
    ''' </summary>
    Sub SetRpt_temp()

        If frmMain.Uc_Rpt_Select1.rdbtn_sal3.Checked = True Then
            My.Settings.rpt_select = "3"
            My.Settings.Save()
        ElseIf frmMain.Uc_Rpt_Select1.rdbtn_sal4.Checked = True Then
            My.Settings.rpt_select = "4"
            My.Settings.Save()

        ElseIf frmMain.Uc_Rpt_Select1.rdbtn_sal5.Checked = True Then
            My.Settings.rpt_select = "5"
            My.Settings.Save()

        ElseIf frmMain.Uc_Rpt_Select1.rdbtn_sal2.Checked = True Then
            My.Settings.rpt_select = "2"
            My.Settings.Save()

        ElseIf frmMain.Uc_Rpt_Select1.rdbtn_sal1.Checked = True Then
            My.Settings.rpt_select = "1"
            My.Settings.Save()

        End If
        MessageBox.Show("Report template set successfully.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Module
