Module Module_Company_master
    ''' <summary>
    ''' Result of the last GSTIN check on the entry form, set by regexGSTIN. Save_Company_info
    ''' refuses to save while it is False. It starts True, so a form whose GST box was never checked
    ''' can still be saved.
    ''' </summary>
    Private flaggst As Boolean = True
    ''' <summary>
    ''' Result of the last GSTIN check on the edit view, set by regexForGSTIN. cmpny_update shows a
    ''' warning instead of updating while it is False.
    ''' </summary>
    Public checkGST As Boolean = True
    ''' <summary>
    ''' Result of the last email check on the edit view, set by regexEmail. cmpny_update refuses to
    ''' update while it is False.
    ''' </summary>
    Private emailCheck As Boolean = True
    ''' <summary>
    ''' Resets every entry field on the user control to its blank state. Country and state go to
    ''' index 0, which Save_Company_info treats as "not chosen", so the user must pick them again
    ''' before saving.
    ''' </summary>
    Public Sub ClearData()
        frm_Company_Master.Uc_Company_Master1.cmbNO_of_decimals.SelectedIndex = -1
        frm_Company_Master.Uc_Company_Master1.txtbCom_name.Text = ""
        frm_Company_Master.Uc_Company_Master1.txtbShortname.Text = ""
        frm_Company_Master.Uc_Company_Master1.txtbArea.Text = ""
        frm_Company_Master.Uc_Company_Master1.txtbStreet.Text = ""
        frm_Company_Master.Uc_Company_Master1.txtbPin.Text = ""
        frm_Company_Master.Uc_Company_Master1.txtbPlace.Text = ""
        frm_Company_Master.Uc_Company_Master1.cmbCountry.SelectedIndex = 0
        frm_Company_Master.Uc_Company_Master1.txtbPhone.Text = ""
        frm_Company_Master.Uc_Company_Master1.txtbWebsite.Text = ""
        frm_Company_Master.Uc_Company_Master1.txtbMobile.Text = ""
        frm_Company_Master.Uc_Company_Master1.txtbEmail.Text = ""
        frm_Company_Master.Uc_Company_Master1.cmb_state.SelectedIndex = 0
        frm_Company_Master.Uc_Company_Master1.cmbF_yr_from.SelectedIndex = -1
        frm_Company_Master.Uc_Company_Master1.cmbF_yr_to.SelectedIndex = -1
        frm_Company_Master.Uc_Company_Master1.cmbBooks_begin_from.SelectedIndex = -1
        frm_Company_Master.Uc_Company_Master1.txtbPan.Text = ""
        frm_Company_Master.Uc_Company_Master1.txtbGST.Text = ""
        frm_Company_Master.Uc_Company_Master1.txtbC_name.Text = ""
        frm_Company_Master.Uc_Company_Master1.txtbC_symbol.Text = ""
        frm_Company_Master.Uc_Company_Master1.txtbDecimal_symbol.Text = ""
        ' This second assignment overrides the -1 set at the top, so the decimals box ends on its
        ' first item, which fillNumOfDecimal fills as 1. The box must already hold items;
        ' companyload fills it before calling ClearData.
        frm_Company_Master.Uc_Company_Master1.cmbNO_of_decimals.SelectedIndex = 0
        frm_Company_Master.Uc_Company_Master1.chkb_GST.Checked = False
    End Sub

    ''' <summary>
    ''' Puts the example hint in lblemail only while the email box is empty. A non-empty box leaves
    ''' whatever message the label already shows.
    ''' </summary>
    Public Sub txtEmailShowDefault()
        Try
            If frm_Company_Master.Uc_Company_Master1.txtbEmail.Text = "" Then
                frm_Company_Master.Uc_Company_Master1.lblemail.Text = "e.g. abc@gmail.com"
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Gives visible feedback only. The result of emailaddresscheck changes lblemail, but
    ''' Save_Company_info never looks at email validity, so a bad address does not block saving.
    ''' </summary>
    Public Sub regexForEmail()
        Try
            Dim email As String = frm_Company_Master.Uc_Company_Master1.txtbEmail.Text
            If emailaddresscheck(email) Then
                frm_Company_Master.Uc_Company_Master1.lblemail.Text = ""
            Else
                frm_Company_Master.Uc_Company_Master1.lblemail.Show()
                frm_Company_Master.Uc_Company_Master1.lblemail.Text = "not correct"
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each validation branch in Save_Company_info calls this before setting its own error. That
    ''' way only one error icon is visible at a time, even though providers 2 and 3 are reused for
    ''' different controls.
    ''' </summary>
    Public Sub ErrorProvClear()
        frm_Company_Master.Uc_Company_Master1.ErrorProvider1.Clear()
        frm_Company_Master.Uc_Company_Master1.ErrorProvider2.Clear()
        frm_Company_Master.Uc_Company_Master1.ErrorProvider3.Clear()
        frm_Company_Master.Uc_Company_Master1.ErrorProvider4.Clear()
        frm_Company_Master.Uc_Company_Master1.ErrorProvider5.Clear()
        frm_Company_Master.Uc_Company_Master1.ErrorProvider6.Clear()
    End Sub
    ''' <summary>
    ''' The checks run in a fixed order and stop at the first failure. That failure gets its error
    ''' icon and the focus. Only when every check passes is a new row added to dtcom_info, the
    ''' settings updated, the list refreshed and the form cleared.
    ''' </summary>
    Public Sub Save_Company_info()
        If frm_Company_Master.Uc_Company_Master1.txtbCom_name.Text = "" Then
            ErrorProvClear()
            frm_Company_Master.Uc_Company_Master1.ErrorProvider2.SetError(frm_Company_Master.Uc_Company_Master1.txtbCom_name, "Enter Company name.")
            frm_Company_Master.Uc_Company_Master1.txtbCom_name.Focus()
        ElseIf frm_Company_Master.Uc_Company_Master1.cmb_state.SelectedIndex = 0 Then
            ErrorProvClear()
            frm_Company_Master.Uc_Company_Master1.ErrorProvider3.SetError(frm_Company_Master.Uc_Company_Master1.cmb_state, "Select State.")
            frm_Company_Master.Uc_Company_Master1.cmb_state.Focus()
        ElseIf frm_Company_Master.Uc_Company_Master1.txtbPin.Text = "" Then
            ErrorProvClear()
            frm_Company_Master.Uc_Company_Master1.ErrorProvider4.SetError(frm_Company_Master.Uc_Company_Master1.txtbPin, "Enter Pincode.")
            frm_Company_Master.Uc_Company_Master1.txtbPin.Focus()
        ElseIf frm_Company_Master.Uc_Company_Master1.cmbCountry.SelectedIndex = 0 Or frm_Company_Master.Uc_Company_Master1.cmbCountry.SelectedIndex = -1 Then
            ErrorProvClear()
            frm_Company_Master.Uc_Company_Master1.ErrorProvider5.SetError(frm_Company_Master.Uc_Company_Master1.cmbCountry, "Select your country.")
            frm_Company_Master.Uc_Company_Master1.cmbCountry.Focus()
        ElseIf frm_Company_Master.Uc_Company_Master1.txtbMobile.Text = "" Then
            ErrorProvClear()
            frm_Company_Master.Uc_Company_Master1.ErrorProvider6.SetError(frm_Company_Master.Uc_Company_Master1.txtbMobile, "Enter your mobile no.")
            frm_Company_Master.Uc_Company_Master1.txtbMobile.Focus()
        ElseIf frm_Company_Master.Uc_Company_Master1.cmbF_yr_from.SelectedIndex = -1 Then
            ErrorProvClear()
            frm_Company_Master.Uc_Company_Master1.ErrorProvider2.SetError(frm_Company_Master.Uc_Company_Master1.cmbF_yr_from, "Select Financial Year.")
            frm_Company_Master.Uc_Company_Master1.cmbF_yr_from.Focus()
        ElseIf frm_Company_Master.Uc_Company_Master1.cmbF_yr_to.SelectedIndex = -1 Then
            ErrorProvClear()
            frm_Company_Master.Uc_Company_Master1.ErrorProvider3.SetError(frm_Company_Master.Uc_Company_Master1.cmbF_yr_to, "Select Financial Year.")
            frm_Company_Master.Uc_Company_Master1.cmbF_yr_to.Focus()
        ElseIf flaggst = False Then
            ErrorProvClear()
            frm_Company_Master.Uc_Company_Master1.ErrorProvider1.SetError(frm_Company_Master.Uc_Company_Master1.txtbGST, "Enter valid gstin no.")
            frm_Company_Master.Uc_Company_Master1.txtbGST.Focus()
        Else
            Try
                ' NewRow only builds a row with the table's columns. The row joins dtcom_info at
                ' Rows.Add below, so any failure before then leaves the table unchanged.
                Dim dr As DataRow = frm_Company_Master.dtcom_info.NewRow()
                dr("cmpny_name") = frm_Company_Master.Uc_Company_Master1.txtbCom_name.Text
                dr("short_name") = frm_Company_Master.Uc_Company_Master1.txtbShortname.Text
                dr("area") = frm_Company_Master.Uc_Company_Master1.txtbArea.Text
                dr("street") = frm_Company_Master.Uc_Company_Master1.txtbStreet.Text
                dr("pincode") = frm_Company_Master.Uc_Company_Master1.txtbPin.Text
                dr("place") = frm_Company_Master.Uc_Company_Master1.txtbPlace.Text
                ' SelectedItem stores the combo's item object, not its text. For the year boxes
                ' these are the Integer values added by the fill routines.
                dr("country") = frm_Company_Master.Uc_Company_Master1.cmbCountry.SelectedItem
                dr("fin_yr_from") = frm_Company_Master.Uc_Company_Master1.cmbF_yr_from.SelectedItem
                dr("fin_yr_to") = frm_Company_Master.Uc_Company_Master1.cmbF_yr_to.SelectedItem
                ' The books-begin box is not validated, so this stores whatever is selected,
                ' including no selection.
                dr("begin_date") = frm_Company_Master.Uc_Company_Master1.cmbBooks_begin_from.SelectedItem
                dr("phn") = frm_Company_Master.Uc_Company_Master1.txtbPhone.Text
                dr("website") = frm_Company_Master.Uc_Company_Master1.txtbWebsite.Text
                dr("mob") = frm_Company_Master.Uc_Company_Master1.txtbMobile.Text
                dr("email") = frm_Company_Master.Uc_Company_Master1.txtbEmail.Text
                ' addr and term are not captured on this form and are always stored as the fixed
                ' text N.A.
                dr("addr") = "N.A"
                dr("term") = "N.A"
                dr("state") = frm_Company_Master.Uc_Company_Master1.cmb_state.SelectedItem
                dr("PAN") = frm_Company_Master.Uc_Company_Master1.txtbPan.Text
                dr("cur_name") = frm_Company_Master.Uc_Company_Master1.txtbC_name.Text
                dr("cur_symbol") = frm_Company_Master.Uc_Company_Master1.txtbC_symbol.Text
                dr("dec_symbol") = frm_Company_Master.Uc_Company_Master1.txtbDecimal_symbol.Text
                dr("no_of_dec") = frm_Company_Master.Uc_Company_Master1.cmbNO_of_decimals.SelectedItem
                ' When rdbBranchYes is checked, the branch columns get placeholders. Otherwise the
                ' branch text boxes are stored; chkBranch shows those boxes in exactly this case.
                ' The ElseIf covers every remaining state, so one branch always runs.
                If frm_Company_Master.Uc_Company_Master1.rdbBranchYes.Checked = True Then
                    dr("chk_brnch") = "yes"
                    dr("brnch_name") = "N.A"
                    dr("brnch_addr") = "N.A"
                ElseIf frm_Company_Master.Uc_Company_Master1.rdbBranchYes.Checked = False Then
                    dr("chk_brnch") = "No"
                    dr("brnch_name") = frm_Company_Master.Uc_Company_Master1.txtbBraanchname.Text
                    dr("brnch_addr") = frm_Company_Master.Uc_Company_Master1.txtbBranchaddr.Text
                End If

                ' With the GST checkbox off, a fixed marker text is stored instead of the box
                ' contents, whatever the box holds.
                If frm_Company_Master.Uc_Company_Master1.chkb_GST.Checked = True Then
                    dr("gstin") = frm_Company_Master.Uc_Company_Master1.txtbGST.Text
                Else
                    dr("gstin") = "GST not Enabled"
                End If
                ' From here on the new company is visible to CheckCompanyExist, Show_Companylist
                ' and the lookups by cmpny_name. Those lookups take the first match, so names are
                ' expected to be unique.
                frm_Company_Master.dtcom_info.Rows.Add(dr)
                ' The success message appears before the settings are written. An exception in the
                ' later steps is swallowed by the Catch after the row has already been added.
                MessageBox.Show("Saved Successfully", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' company_selected becomes the new name and cmp becomes "1". CheckingPackage uses
                ' cmp to refuse a second company in the gold edition, and nextOfInfo requires it
                ' before opening the main form. company_created "True" makes showCompanyInfo_page
                ' open tab 0.
                My.Settings.company_selected = frm_Company_Master.Uc_Company_Master1.txtbCom_name.Text
                My.Settings.cmp = "1"
                My.Settings.company_created = "True"
                My.Settings.abv = frm_Company_Master.Uc_Company_Master1.txtbShortname.Text
                My.Settings.Save()
                ' The list is refreshed before ClearData empties the name box, so the new company
                ' appears in lstbCompany_details.
                Show_Companylist()
                ClearData()
                ErrorProvClear()
            Catch ex As Exception
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Chooses the save path from the edition string stored as Data4 under a LocalMachine key.
    ''' diamond always saves. gold saves only while cmp is not "1", which allows a single company.
    ''' silver hides the form without saving, and any other value does nothing. There is no Try
    ''' here, so a missing key or value raises an exception to the caller.
    ''' </summary>
    Public Sub CheckingPackage()
        Dim chk As Microsoft.Win32.RegistryKey
        chk = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
        Dim val As Object = chk.GetValue("Data4")
        Dim str As String = val.ToString()
        If str.Equals("diamond") Then
            Save_Company_info()
        ElseIf str.Equals("gold") Then
            If My.Settings.cmp = "1" Then
                MessageBox.Show("Company already exist.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            Else
                Save_Company_info()
            End If
        ElseIf (str.Equals("silver")) Then
            frm_Company_Master.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Compares the typed name with every stored cmpny_name after upper-casing both. For example,
    ''' "Acme" against a stored "ACME" gives "ACME" = "ACME", which counts as a duplicate; the box
    ''' is then emptied and focused. A stored value that cannot be cast to String raises an
    ''' exception that the Catch swallows, so no message is shown.
    ''' </summary>
    Public Sub CheckCompanyExist()
        Try
            Dim chkbr As Boolean
            chkbr = False
            Dim value1 As String
            value1 = frm_Company_Master.Uc_Company_Master1.txtbCom_name.Text
            Dim value2 As String
            Dim value3 As String
            Dim compareinfo As IEnumerable(Of Object)
            ' This projects each row to its cmpny_name value. The query is evaluated lazily by the
            ' For Each below, so it always reads the table's current rows.
            compareinfo = frm_Company_Master.dtcom_info.Rows.Cast(Of Object).Select(Function(txt) CType(txt, DataRow)).Select(Function(txt) txt.Item("cmpny_name"))
            For Each b In compareinfo
                value2 = CType(b, String)
                value3 = value1.ToUpper()
                ' The loop does not stop at a match. It only sets the flag, so one match anywhere
                ' is enough.
                If value3 = value2.ToUpper() Then
                    chkbr = True
                End If
            Next

            If chkbr = True Then
                MessageBox.Show("The name is already in use.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frm_Company_Master.Uc_Company_Master1.txtbCom_name.Text = ""
                frm_Company_Master.Uc_Company_Master1.txtbCom_name.Focus()
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Any character other than a digit is removed wherever it stands; "9a8" becomes "98". The
    ''' caret then goes to the end. Empty text never matches. MaxLength only limits typing, not text
    ''' set by code.
    ''' </summary>
    Public Sub regexForMobile()
        Try
            If System.Text.RegularExpressions.Regex.IsMatch(frm_Company_Master.Uc_Company_Master1.txtbMobile.Text, "[^0-9]") Then
                MessageBox.Show("Please enter only numbers in Mobile", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frm_Company_Master.Uc_Company_Master1.txtbMobile.Text = System.Text.RegularExpressions.Regex.Replace(frm_Company_Master.Uc_Company_Master1.txtbMobile.Text, "[^0-9]", "")
                frm_Company_Master.Uc_Company_Master1.txtbMobile.SelectionStart = frm_Company_Master.Uc_Company_Master1.txtbMobile.Text.Length
            End If
            frm_Company_Master.Uc_Company_Master1.txtbMobile.SelectionLength = 0
            frm_Company_Master.Uc_Company_Master1.txtbMobile.MaxLength = 10
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Digits only, like regexForMobile. Applied to the
    ''' phone box with an 11-character typing limit.
    ''' </summary>
    Public Sub regexForPhone()
        Try
            If System.Text.RegularExpressions.Regex.IsMatch(frm_Company_Master.Uc_Company_Master1.txtbPhone.Text, "[^0-9]") Then
                MessageBox.Show("Please enter only numbers in phone", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frm_Company_Master.Uc_Company_Master1.txtbPhone.Text = System.Text.RegularExpressions.Regex.Replace(frm_Company_Master.Uc_Company_Master1.txtbPhone.Text, "[^0-9]", "")
                frm_Company_Master.Uc_Company_Master1.txtbPhone.SelectionStart = frm_Company_Master.Uc_Company_Master1.txtbPhone.Text.Length
            End If
            frm_Company_Master.Uc_Company_Master1.txtbPhone.SelectionLength = 0
            frm_Company_Master.Uc_Company_Master1.txtbPhone.MaxLength = 11
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The negated class allows digits and letters. Any other character drops the last
    ''' character, for example "AB-" becomes "AB". The caret is not repositioned here, and typing is
    ''' capped at 10 characters.
    ''' </summary>
    Public Sub regexPAN()
        Try
            If System.Text.RegularExpressions.Regex.IsMatch(frm_Company_Master.Uc_Company_Master1.txtbPan.Text, "[^0-9A-Za-z]") Then
                MessageBox.Show("Please enter only numbers in Pan Number", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frm_Company_Master.Uc_Company_Master1.txtbPan.Text = frm_Company_Master.Uc_Company_Master1.txtbPan.Text.Remove(frm_Company_Master.Uc_Company_Master1.txtbPan.Text.Length - 1)
            End If
            frm_Company_Master.Uc_Company_Master1.txtbPan.MaxLength = 10
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The pattern is 2 digits, 5 capitals, 4 digits, 1 capital, 1 digit, a literal Z and one
    ''' capital or digit, 15 characters in all. For example, 27ABCDE1234F1Z5 passes. The pattern is
    ''' anchored, so the whole text must match. Empty text counts as valid, and
    ''' chkb_GST is not consulted.
    ''' </summary>
    Public Sub regexGSTIN()
        Try
            Dim pattern As String = "^\d{2}[A-Z]{5}\d{4}[A-Z]{1}\d[Z]{1}[A-Z\d]{1}$"
            If System.Text.RegularExpressions.Regex.IsMatch(frm_Company_Master.Uc_Company_Master1.txtbGST.Text, pattern) Then
                frm_Company_Master.Uc_Company_Master1.ErrorProvider1.Clear()
                flaggst = True
            Else
                If frm_Company_Master.Uc_Company_Master1.txtbGST.Text = "" Then
                    frm_Company_Master.Uc_Company_Master1.ErrorProvider1.Clear()
                    flaggst = True
                Else
                    frm_Company_Master.Uc_Company_Master1.ErrorProvider1.SetError(frm_Company_Master.Uc_Company_Master1.txtbGST, "Not a valid GST Number!")
                    flaggst = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Public Sub regexForPIN()
        Try
            If System.Text.RegularExpressions.Regex.IsMatch(frm_Company_Master.Uc_Company_Master1.txtbPin.Text, "[^0-9]") Then
                MessageBox.Show("Please enter only numbers in Pin number", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frm_Company_Master.Uc_Company_Master1.txtbPin.Text = System.Text.RegularExpressions.Regex.Replace(frm_Company_Master.Uc_Company_Master1.txtbPin.Text, "[^0-9]", "")
                frm_Company_Master.Uc_Company_Master1.txtbPin.SelectionStart = frm_Company_Master.Uc_Company_Master1.txtbPin.Text.Length
            End If
            ' The pin box allows digits only and is capped at 7 typed characters.
            frm_Company_Master.Uc_Company_Master1.txtbPin.MaxLength = 7
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Picks the opening tab from the same Data4 edition string. diamond shows the entry tab when
    ''' no company is listed, and the list tab otherwise. gold removes TabPage1 altogether, leaving
    ''' only the entry page. Other editions, and any registry failure, leave the tabs as they are
    ''' because exceptions are swallowed.
    ''' </summary>
    Public Sub tabSwitch()
        Try
            Dim chk As Microsoft.Win32.RegistryKey
            chk = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
            Dim val As Object = chk.GetValue("Data4")
            Dim str As String = val.ToString()
            If str.Equals("diamond") Then
                If frm_Company_Master.lstbCompany_details.Items.Count = 0 Then
                    frm_Company_Master.TabControl1.SelectedTab = frm_Company_Master.TabPage2
                Else
                    frm_Company_Master.TabControl1.SelectedTab = frm_Company_Master.TabPage1
                End If

            ElseIf str.Equals("gold") Then
                frm_Company_Master.TabControl1.SelectedTab = frm_Company_Master.TabPage2
                frm_Company_Master.TabControl1.TabPages.Remove(frm_Company_Master.TabPage1)
                frm_Company_Master.Uc_Company_Master1.Show()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The currency name allows letters, digits and whitespace. Anything else drops
    ''' the last character and moves the caret to the end.
    ''' </summary>
    Public Sub regexForCurName()
        Try
            If System.Text.RegularExpressions.Regex.IsMatch(frm_Company_Master.Uc_Company_Master1.txtbC_name.Text, "[^A-Za-z\s0-9]") Then
                MessageBox.Show("Please enter only alphabet in Currency name", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frm_Company_Master.Uc_Company_Master1.txtbC_name.Text = frm_Company_Master.Uc_Company_Master1.txtbC_name.Text.Remove(frm_Company_Master.Uc_Company_Master1.txtbC_name.Text.Length - 1)
                frm_Company_Master.Uc_Company_Master1.txtbC_name.SelectionStart = frm_Company_Master.Uc_Company_Master1.txtbC_name.Text.Length
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' With the clock year Y, this fills Y through Y+9 as Integer items. The Text is set to Y
    ''' before the items are added. ClearData later sets SelectedIndex to -1, so the user still has
    ''' to pick a year.
    ''' </summary>
    Public Sub fillFinancialYearFrom()
        Try
            frm_Company_Master.Uc_Company_Master1.cmbF_yr_from.Items.Clear()
            frm_Company_Master.Uc_Company_Master1.cmbF_yr_from.Text = System.DateTime.Now.Year
            For a = 0 To 9
                frm_Company_Master.Uc_Company_Master1.cmbF_yr_from.Items.Add(System.DateTime.Now.Year + a)
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Holds the same ten years as the from-box. No default text is set, and nothing ties the
    ''' chosen to-year to the chosen from-year.
    ''' </summary>
    Public Sub fillFinancialYearto()
        Try
            frm_Company_Master.Uc_Company_Master1.cmbF_yr_to.Items.Clear()
            For a = 0 To 9
                frm_Company_Master.Uc_Company_Master1.cmbF_yr_to.Items.Add(System.DateTime.Now.Year + a)
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The SelectedText assignment is overwritten by the Text assignment two lines below, which
    ''' replaces the whole text. In each item, + binds tighter than &amp;, so the year is added
    ''' first; a=2 gives "1-Apr-" &amp; (Y+2).
    ''' </summary>
    Public Sub fillBookingBegin()
        Try
            frm_Company_Master.Uc_Company_Master1.cmbBooks_begin_from.Items.Clear()
            frm_Company_Master.Uc_Company_Master1.cmbBooks_begin_from.SelectedText = Val(System.DateTime.Now.ToString("1/04yyyy"))
            Dim s As String = "1-Apr-"
            frm_Company_Master.Uc_Company_Master1.cmbBooks_begin_from.Text = System.DateTime.Now.Year
            For a = 0 To 9
                frm_Company_Master.Uc_Company_Master1.cmbBooks_begin_from.Items.Add(s & System.DateTime.Now.Year + a)
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The items are the Integers 1 to 5, so index 0, which ClearData selects, is 1 decimal place.
    ''' </summary>
    Public Sub fillNumOfDecimal()
        Try
            frm_Company_Master.Uc_Company_Master1.cmbNO_of_decimals.Items.Clear()

            For a = 1 To 5
                frm_Company_Master.Uc_Company_Master1.cmbNO_of_decimals.Items.Add(a)
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Only acts when the GST checkbox is off. It then empties the GSTIN box, shows a message and
    ''' moves focus to the checkbox, so a GSTIN can only be kept while GST is enabled.
    ''' </summary>
    Public Sub GST_enabled_chk()
        Try
            If frm_Company_Master.Uc_Company_Master1.chkb_GST.Checked Then

            Else
                frm_Company_Master.Uc_Company_Master1.txtbGST.Text = ""
                MessageBox.Show("Please checked on gst enabled to enter gstin no.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frm_Company_Master.Uc_Company_Master1.chkb_GST.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the main form only for the gold and diamond editions, and only once a company has been
    ''' saved and selected. Silver or any other edition does nothing, with no message. Registry
    ''' errors are swallowed.
    ''' </summary>
    Public Sub nextOfInfo()
        Try
            Dim chk As Microsoft.Win32.RegistryKey
            chk = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\UTI5a1pXRmphR2s9\UTI5a1pXRmphR2tnUldGemVWTmxiR3c9", True)
            Dim val As Object = chk.GetValue("Data4")
            Dim str As String = val.ToString()

            If str.Equals("gold") Or str.Equals("diamond") Then

                ' And does not short-circuit, so all three conditions are evaluated. The
                ' saved-company flag, a selected name other than N.A. and a non-empty dtcom_info
                ' are all required.
                If My.Settings.cmp = "1" And My.Settings.company_selected <> "N.A." And frm_Company_Master.dtcom_info.Count <> 0 Then
                    frmMain.lblshopname.Text = My.Settings.company_selected
                    frmMain.Timer1.Start()
                    mainformAsPerUsertype()
                    frm_Company_Master.Hide()
                    frmMain.Show()
                Else
                    MessageBox.Show("Enter your company information.", "Beltaren EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Unlike nextOfInfo, this checks neither the edition nor whether a company exists. It hides
    ''' this form and opens the main form with whatever name is in company_selected.
    ''' </summary>
    Public Sub nextOfList()
        frm_Company_Master.Hide()
        frmMain.Timer1.Start()
        mainformAsPerUsertype()
        frmMain.lblshopname.Text = My.Settings.company_selected
        frmMain.Show()
    End Sub

    ''' <summary>
    ''' The order matters here. The combos are filled before ClearData selects index 0 in the
    ''' decimals box. The list is rebuilt before the saved company is selected in it. A saved name
    ''' not in the list leaves SelectedIndex at -1, so showCompanyInfo is skipped.
    ''' </summary>
    Public Sub companyload()
        frm_Company_Master.Uc_Company_Master1.cmbCountry.SelectedIndex = 0
        fillFinancialYearFrom()
        fillFinancialYearto()
        fillBookingBegin()
        fillNumOfDecimal()
        Show_Companylist()
        ClearData()
        showCompanyInfo_page()
        ' Fills the year combos of the edit view on the form itself. The fill routines above
        ' target the entry user control.
        finan_yr_update()
        frm_Company_Master.lstbCompany_details.SelectedItem = My.Settings.company_selected
        If frm_Company_Master.lstbCompany_details.SelectedIndex <> -1 Then
            showCompanyInfo()
        End If
    End Sub
    ''' <summary>
    ''' Shows the branch name and address fields only while rdbBranchYes is unchecked, which matches
    ''' the case in which Save_Company_info stores those fields.
    ''' </summary>
    Public Sub chkBranch()
        If frm_Company_Master.Uc_Company_Master1.rdbBranchYes.Checked = False Then
            frm_Company_Master.Uc_Company_Master1.lblBranchname.Visible = True
            frm_Company_Master.Uc_Company_Master1.lblBranchaddr.Visible = True
            frm_Company_Master.Uc_Company_Master1.txtbBraanchname.Visible = True
            frm_Company_Master.Uc_Company_Master1.txtbBranchaddr.Visible = True
        Else
            frm_Company_Master.Uc_Company_Master1.lblBranchname.Visible = False
            frm_Company_Master.Uc_Company_Master1.lblBranchaddr.Visible = False
            frm_Company_Master.Uc_Company_Master1.txtbBraanchname.Visible = False
            frm_Company_Master.Uc_Company_Master1.txtbBranchaddr.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Finds the selected company's row with DataTable.Select. Single quotes are doubled, so O'Neil
    ''' becomes cmpny_name= 'O''Neil'. With nothing selected, the filter becomes cmpny_name= '',
    ''' which matches only empty names. The update is gated by checkGST, then emailCheck, then a
    ''' Yes/No confirmation.
    ''' </summary>
    Public Sub cmpny_update()
        Dim dr1List() = frm_Company_Master.dtcom_info.Select("cmpny_name= '" & Replace(CStr(frm_Company_Master.lstbCompany_details.SelectedItem), "'", "''") & "'")
        If dr1List.Count > 0 Then
            If checkGST = False Then
                MessageBox.Show("Please enter a valid GSTIN number", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                checkGST = True
                frm_Company_Master.ErrorProvider1.Clear()
                If emailCheck = False Then
                    MessageBox.Show("Please enter a valid email id.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    emailCheck = True
                    If MessageBox.Show("Do you want to update?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        Try
                            ' The lbl-prefixed controls are edited like text boxes elsewhere in
                            ' this module, which sets MaxLength and SelectionStart on them. Only
                            ' the first matching row is written. cmpny_name, the currency columns
                            ' and the branch columns keep their stored values.
                            dr1List(0)("short_name") = frm_Company_Master.lblShort_name.Text
                            dr1List(0)("area") = frm_Company_Master.lstbArea.Text
                            dr1List(0)("country") = frm_Company_Master.lblCountry.Text
                            dr1List(0)("street") = frm_Company_Master.lblStreet.Text
                            dr1List(0)("pincode") = frm_Company_Master.lblPincode.Text
                            ' State and the year columns take SelectedItem. Text that matches no
                            ' item in these combos is not written back as typed.
                            dr1List(0)("state") = frm_Company_Master.cmb_state.SelectedItem
                            dr1List(0)("phn") = frm_Company_Master.lblPhone.Text
                            dr1List(0)("website") = frm_Company_Master.lblWebsite.Text
                            dr1List(0)("mob") = frm_Company_Master.lblMobile.Text
                            dr1List(0)("email") = frm_Company_Master.lblEmail.Text
                            dr1List(0)("fin_yr_from") = frm_Company_Master.cmbF_yr_from.SelectedItem
                            dr1List(0)("fin_yr_to") = frm_Company_Master.cmbF_yr_to.SelectedItem
                            dr1List(0)("begin_date") = frm_Company_Master.cmbBooks_begin_from.SelectedItem
                            dr1List(0)("gstin") = frm_Company_Master.lblGST.Text
                            dr1List(0)("pan") = frm_Company_Master.lblPAN.Text
                            ' Re-records the updated company as the selected one, so the main form
                            ' opened afterwards shows it.
                            My.Settings.company_selected = frm_Company_Master.lstbCompany_details.SelectedItem
                            My.Settings.Save()
                            MessageBox.Show("Successfully Updated.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Catch ex As Exception

                        End Try
                    End If
                End If

            End If

        Else
            ' This runs when no row has the selected name, including when the list has no
            ' selection.
            MsgBox("Company does not exist..")
        End If
    End Sub

    ''' <summary>
    ''' Shows the update and next controls, then copies the selected company's row into the edit
    ''' view. The selection is saved to settings before the fields are copied, so it stays recorded
    ''' even if copying fails part way. A failure stops the copy at that field, and the Catch hides
    ''' it.
    ''' </summary>
    Public Sub showCompanyInfo()
        frm_Company_Master.btn_update.Show()
        frm_Company_Master.btnnext.Show()
        frm_Company_Master.Label1.Show()
        frm_Company_Master.Panel1.Show()
        Dim dr1List() = frm_Company_Master.dtcom_info.Select("cmpny_name= '" & Replace(CStr(frm_Company_Master.lstbCompany_details.SelectedItem), "'", "''") & "'")
        If dr1List.Count > 0 Then
            Try
                My.Settings.company_selected = frm_Company_Master.lstbCompany_details.SelectedItem
                My.Settings.Save()
                frm_Company_Master.lblCom_name.Text = dr1List(0)("cmpny_name")
                frm_Company_Master.lblShort_name.Text = dr1List(0)("short_name")
                frm_Company_Master.lstbArea.Text = dr1List(0)("area")
                frm_Company_Master.lblCountry.Text = dr1List(0)("country")
                frm_Company_Master.lblStreet.Text = dr1List(0)("street")
                frm_Company_Master.lblPincode.Text = dr1List(0)("pincode")
                frm_Company_Master.cmb_state.Text = dr1List(0)("state")
                frm_Company_Master.lblPhone.Text = dr1List(0)("phn")
                frm_Company_Master.lblWebsite.Text = dr1List(0)("website")
                frm_Company_Master.lblMobile.Text = dr1List(0)("mob")
                frm_Company_Master.lblEmail.Text = dr1List(0)("email")
                frm_Company_Master.cmbF_yr_from.Text = dr1List(0)("fin_yr_from")
                frm_Company_Master.cmbF_yr_to.Text = dr1List(0)("fin_yr_to")
                frm_Company_Master.cmbBooks_begin_from.Text = dr1List(0)("begin_date").ToString()
                frm_Company_Master.lblGST.Text = dr1List(0)("gstin")
                frm_Company_Master.lblPAN.Text = dr1List(0)("pan")

                My.Settings.company_selected = frm_Company_Master.lstbCompany_details.SelectedItem
                My.Settings.Save()
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Only the exact text "False" opens tab 1, the entry page. Any other value, including the
    ''' "True" written by Save_Company_info, opens tab 0.
    ''' </summary>
    Public Sub showCompanyInfo_page()

        If My.Settings.company_created = "False" Then
            frm_Company_Master.TabControl1.SelectedIndex = 1
        Else
            frm_Company_Master.TabControl1.SelectedIndex = 0
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds the list from the table each time. Names whose ToString is empty, which includes
    ''' DBNull, are left out, so rows without a name never appear and cannot be selected.
    ''' </summary>
    Public Sub Show_Companylist()
        Try
            frm_Company_Master.lstbCompany_details.Items.Clear()
            Dim result As IEnumerable(Of Object)
            result = frm_Company_Master.dtcom_info.Rows.Cast(Of Object).Select(Function(txt) CType(txt, DataRow)).Select(Function(txt) txt.Item("cmpny_name"))
            For Each b In result
                If b.ToString() = "" Then
                Else
                    frm_Company_Master.lstbCompany_details.Items.Add(b.ToString)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Refills the three year combos of the edit view in one call. companyload uses it so
    ''' showCompanyInfo can show stored years against a fresh list.
    ''' </summary>
    Public Sub finan_yr_update()
        update_finan_frm()
        update_finan_to()
        update_finan_beg_frm()
    End Sub
    Public Sub update_finan_frm()
        frm_Company_Master.cmbF_yr_from.Items.Clear()
        ' Shows the current year as default text before the items Y to Y+9 are added.
        frm_Company_Master.cmbF_yr_from.Text = System.DateTime.Now.Year
        For a = 0 To 9
            frm_Company_Master.cmbF_yr_from.Items.Add(System.DateTime.Now.Year + a)
        Next
    End Sub
    Public Sub update_finan_to()
        frm_Company_Master.cmbF_yr_to.Items.Clear()
        ' Unlike fillFinancialYearto, this also sets the current year as default text.
        frm_Company_Master.cmbF_yr_to.Text = System.DateTime.Now.Year
        For a = 0 To 9
            frm_Company_Master.cmbF_yr_to.Items.Add(System.DateTime.Now.Year + a)
        Next
    End Sub
    Public Sub update_finan_beg_frm()
        frm_Company_Master.cmbBooks_begin_from.Items.Clear()
        ' This is overwritten by the Text assignment below. The items follow the same "1-Apr-" &
        ' (Y+a) rule as fillBookingBegin.
        frm_Company_Master.cmbBooks_begin_from.SelectedText = Val(System.DateTime.Now.ToString("1/04yyyy"))
        Dim s As String = "1-Apr-"
        frm_Company_Master.cmbBooks_begin_from.Text = System.DateTime.Now.Year
        For a = 0 To 9
            frm_Company_Master.cmbBooks_begin_from.Items.Add(s & System.DateTime.Now.Year + a)
        Next
    End Sub
    ''' <summary>
    ''' This is the edit-view counterpart of regexPAN. Its class allows digits and letters, and
    ''' the last character is dropped on a mismatch.
    ''' </summary>
    Public Sub regexForPAN()
        Try
            If System.Text.RegularExpressions.Regex.IsMatch(frm_Company_Master.lblPAN.Text, "[^0-9A-Za-z]") Then
                MessageBox.Show("Please enter only numbers in Pan Number", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frm_Company_Master.lblPAN.Text = frm_Company_Master.lblPAN.Text.Remove(frm_Company_Master.lblPAN.Text.Length - 1)
            End If
            frm_Company_Master.lblPAN.MaxLength = 10
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The 15-character anchored pattern of regexGSTIN, for the edit view. Empty text
    ''' and the text "GST NOT ENABLED" in any letter case are also accepted. The result goes to checkGST for
    ''' cmpny_update, not to flaggst.
    ''' </summary>
    Public Sub regexForGSTIN()
        Try
            Dim pattern As String = "^\d{2}[A-Z]{5}\d{4}[A-Z]{1}\d[Z]{1}[A-Z\d]{1}$"
            If System.Text.RegularExpressions.Regex.IsMatch(frm_Company_Master.lblGST.Text, pattern) Then
                frm_Company_Master.ErrorProvider1.Clear()
                checkGST = True
            Else
                If frm_Company_Master.lblGST.Text = "" Or frm_Company_Master.lblGST.Text.ToUpper() = "GST NOT ENABLED" Then
                    frm_Company_Master.ErrorProvider1.Clear()
                    checkGST = True
                Else
                    frm_Company_Master.ErrorProvider1.SetError(frm_Company_Master.lblGST, "Not a valid GST Number!")
                    checkGST = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This is the edit-view check for the mobile box, with digits only and a 10-character typing
    ''' cap.
    ''' </summary>
    Public Sub regexMobile()
        Try
            If System.Text.RegularExpressions.Regex.IsMatch(frm_Company_Master.lblMobile.Text, "[^0-9]") Then
                MessageBox.Show("Please enter only numbers in Mobile", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frm_Company_Master.lblMobile.Text = System.Text.RegularExpressions.Regex.Replace(frm_Company_Master.lblMobile.Text, "[^0-9]", "")
                frm_Company_Master.lblMobile.SelectionStart = frm_Company_Master.lblMobile.Text.Length
            End If
            frm_Company_Master.lblMobile.SelectionLength = 0
            frm_Company_Master.lblMobile.MaxLength = 10
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This is the edit-view copy of regexForPhone, with digits only and an 11-character typing
    ''' cap.
    ''' </summary>
    Public Sub regexPhone()
        Try
            If System.Text.RegularExpressions.Regex.IsMatch(frm_Company_Master.lblPhone.Text, "[^0-9]") Then
                MessageBox.Show("Please enter only numbers in phone", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frm_Company_Master.lblPhone.Text = System.Text.RegularExpressions.Regex.Replace(frm_Company_Master.lblPhone.Text, "[^0-9]", "")
                frm_Company_Master.lblPhone.SelectionStart = frm_Company_Master.lblPhone.Text.Length
            End If
            frm_Company_Master.lblPhone.SelectionLength = 0
            frm_Company_Master.lblPhone.MaxLength = 11
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Unlike regexForEmail, this shows nothing. It only sets emailCheck for cmpny_update. Empty
    ''' text counts as valid, so email stays optional on update.
    ''' </summary>
    Public Sub regexEmail()
        Try
            If frm_Company_Master.lblEmail.Text = "" Then
                emailCheck = True
            Else
                Dim email As String = frm_Company_Master.lblEmail.Text
                If emailaddresscheck(email) Then
                    emailCheck = True
                Else
                    emailCheck = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
End Module
