Imports System.IO
Module Module_ConnectionSettings
    Dim dirpath As String
    ''' <summary>
    ''' Set to True by testchnge once a new folder has been applied.
    ''' </summary>
    Dim createbackuppath As Boolean = False


    ''' <summary>
    ''' Lets the user pick the data folder with the settings form's folder dialog and puts the
    ''' chosen path in txtpath, where testchnge and testconnect read it. Cancelling the dialog
    ''' leaves txtpath unchanged.
    ''' </summary>
    Public Sub testshow_path()
        frmMain.Uc_settings1.FolderBrowserDialog1.ShowNewFolderButton = True
        frm_connectionSettings.FolderBrowserDialog1.Description = "Please Select Your Path for Database."
        If frm_connectionSettings.FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            frm_connectionSettings.txtpath.Text = frm_connectionSettings.FolderBrowserDialog1.SelectedPath
        End If
    End Sub
    ''' <summary>
    ''' Ends the settings dialog with Cancel without disposing it, so the form and its txtpath value
    ''' stay available the next time it is shown.
    ''' </summary>
    Public Sub testcan()
        frm_connectionSettings.DialogResult = DialogResult.Cancel
    End Sub
    Public Sub testchnge()
        ' In VB an empty text box compares equal to Nothing, so this catches a blank path and
        ' sends focus to the browse button.
        If frm_connectionSettings.txtpath.Text = Nothing Then
            MessageBox.Show("Please Enter Your Path.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
            frm_connectionSettings.btnBrowse.Focus()

        Else
            dirpath = frm_connectionSettings.txtpath.Text
            ' The setting is saved before any file is written, so if a WriteXml call below throws,
            ' db_path already points at the new folder and only the earlier tables exist there.
            My.Settings.db_path = dirpath
            My.Settings.Save()
            createbackuppath = True
            ' Each in-memory table goes to its own XML file under the new folder, and a file of
            ' the same name is overwritten; the paths join folder and name with "/", which Windows
            ' accepts.
            frmMain.dtrecpt.WriteXml(My.Settings.db_path + "/Receipt.xml")
            frm_Company_Master.dtcom_info.WriteXml(My.Settings.db_path + "/Company_Info.xml")
            frmMain.dtstock.WriteXml(My.Settings.db_path + "/Stock_details.xml")
            frmMain.dtsupled.WriteXml(My.Settings.db_path + "/Supplier_Ledger.xml")
            frmMain.dtcustled.WriteXml(My.Settings.db_path + "/Customer_Ledger.xml")
            frmMain.dtcust.WriteXml(My.Settings.db_path + "/Customer_information.xml")
            frmMain.dtitem.WriteXml(My.Settings.db_path + "/Item_information.xml")
            frmMain.dtunit.WriteXml(My.Settings.db_path + "/Unit_info.xml")
            frmMain.dtsaledet.WriteXml(My.Settings.db_path + "/Sales_Detail.xml")
            frmMain.dtsaleinfo.WriteXml(My.Settings.db_path + "/Sales_Info.xml")
            frmMain.dtpurdet.WriteXml(My.Settings.db_path + "/Purchase_Detail.xml")
            frmMain.dtpurinfo.WriteXml(My.Settings.db_path + "/Purchase_Info.xml")
            frmMain.dtsup.WriteXml(My.Settings.db_path + "/Supplier_information.xml")
            frmMain.dtorder.WriteXml(My.Settings.db_path + "/Order_information.xml")
            frmMain.dtitemdetail.WriteXml(My.Settings.db_path + "/Set_item_detail.xml")
            frmLogin.dtlogin.WriteXml(My.Settings.db_path + "/Signup.xml")
            frmMain.puras.WriteXml(My.Settings.db_path + "/Csv_purchase.xml")
            frmMain.dtexp.WriteXml(My.Settings.db_path + "/Expenses.xml")
            ' The return CSV folder is copied only when it exists next to the executable; the True
            ' argument overwrites files that are already in the target.
            If Directory.Exists(Application.StartupPath + "/" + "BeltaRen EasySell GST Return CSV") Then
                My.Computer.FileSystem.CopyDirectory(Application.StartupPath + "/" + "BeltaRen EasySell GST Return CSV", My.Settings.db_path + "/" + "BeltaRen EasySell GST Return CSV", True)
            End If
            MessageBox.Show("Database Path Has Been Changed Successfully.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Passes only when the chosen folder holds an XML file with the same name as every XML file in
    ''' the startup folder; contents are never compared.
    ''' </summary>
    Public Sub testconnect()
        If frm_connectionSettings.txtpath.Text = Nothing Then
            MessageBox.Show("Please Enter Your Path.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            Dim somefile As Boolean = False
            ' If the startup folder has no XML files, UB is -1, the loop never runs, somefile
            ' stays False and the warning is shown.
            Dim allfiles() As String = Directory.GetFiles(Application.StartupPath & "\", "*.xml")
            Dim UB As Integer = UBound(allfiles)
            For c = 0 To UB
                ' Keeping the text from the last backslash and trimming it leaves the bare name,
                ' for example "C:\App\Receipt.xml" gives "\Receipt.xml" and then "Receipt.xml".
                Dim last_index = allfiles(c).LastIndexOf("\")
                Dim newStringWithSlash = allfiles(c).Substring(last_index)
                Dim newStringWithoutSlash As String
                newStringWithoutSlash = newStringWithSlash.Trim("\")
                'File path of new database.
                Dim files() As String = Directory.GetFiles(frm_connectionSettings.txtpath.Text & "\", "*.xml")
                Dim found As Boolean = False
                For Each file In files
                    Dim fileLastIndex = file.LastIndexOf("\")
                    Dim NewString = file.Substring(fileLastIndex)
                    Dim trimboth = NewString.Trim("\")

                    If trimboth = newStringWithoutSlash Then
                        found = True
                    End If
                Next
                ' somefile only holds the result for the file just checked, and the loop stops at
                ' the first miss, so it ends True only when every name was found. For example,
                ' with Receipt.xml and Stock_details.xml at startup and only Receipt.xml chosen,
                ' the second pass fails and the warning follows.
                somefile = found
                If Not found Then Exit For
            Next
            If somefile = False Then
                MessageBox.Show("Connection unsuccessful,some files are absent!!", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Connection Successful.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Return

            End If
        End If
    End Sub

End Module
''' <summary>
''' Shared fields that any form can read or set, used to carry values between screens; most are held
''' as strings.
''' </summary>
Public Class global_var
    Public Shared fm_dt As String
    Public Shared to_dt As String
    Public Shared totalrows As Integer
    Public Shared varGst As String
    Public Shared gstAmnt As String
    Public Shared cgstAmnt As String = "0.00"
    Public Shared sgstAmnt As String = "0.00"
    Public Shared grandtotal As String
    ''' <summary>
    ''' The numeric initializers are converted to text, so sl_id and purchs_id start as "0", and
    ''' totl and pur_tl also start as "0" because 0.0 converts to "0".
    ''' </summary>
    Public Shared sl_id As String = 0
    Public Shared totl As String = 0.0
    Public Shared pur_tl As String = 0.0
    Public Shared purchs_id As String = 0
    Public Shared regstr As Boolean = False
    Public Shared total_withour_gst As String
    Public Shared emp_name As String
    Public Shared login_time As String
    Public Shared gst_check As Boolean = (False)
    ''' <summary>
    ''' Payments default to "Cash", and the reference, date and bank fields default to "N.A".
    ''' </summary>
    Public Shared paymode As String = "Cash"
    Public Shared chk_ref_no As String = "N.A"
    Public Shared issue_trans_dt As String = "N.A"
    Public Shared bank_name As String = "N.A"
    Public Shared lbl_txt As String = Nothing
    Public Shared paid As String
    Public Shared credit As String
    ''' <summary>
    ''' The bound is the upper index, so the array has 50001 slots, 0 to 50000.
    ''' </summary>
    Public Shared ids(50000) As String
    Public Shared constring As String = Nothing
    Public Shared clos As Boolean = True
    Public Shared igst_amt As String
    Public Shared rcpt_no As String
    Public Shared qnty_sld As String
    Public Shared rtpr_qty As String
    Public Shared qty_rtrn As String
    Public Shared rtrn_amt As String
    Public Shared ttl_pay_amt As String
    Public Shared amt_paid As String
    Public Shared crdt_amt As String
    Public Shared amt_words As String
    Public Shared sup_name As String
    Public Shared cus_name As String
    Public Shared dt_90 As String
    Public Shared cus_id As String
    Public Shared cusgs As String
    Public Shared ld_nm As String
    Public Shared dt_from As String
    Public Shared dt_to As String

End Class
