Imports System
Imports System.Data.SqlClient
Imports System.Globalization
Imports Ionic.Zip
Imports System.IO
Imports System.Linq

Public Class uc_gst_return
    ''' <summary>
    ''' Runs when the control loads. It caps the start picker at today and sets the end picker's
    ''' lower limit to today, then opens the tax portal login page in the embedded browser. Any
    ''' exception here is swallowed, so loading carries on without the page or the limits.
    ''' </summary>
    Private Sub uc_gst_return_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' With MaxDate today on the start and MinDate today on the end, the start can never
            ' pass the end. The day-by-day loop in the export therefore runs at least once.
            dtm_from.MaxDate = DateTime.Today
            dtp_to.MinDate = DateTime.Today
            WebBrowser1.Navigate("https://services.gst.gov.in/services/login")
            Exit Sub
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Builds every return file in one pass. It reloads puras from the XML store and makes sure an
    ''' output folder is known. It rewrites the CSV headers, scans the chosen range day by day to
    ''' append invoice rows, and writes HSN item lines. Last, it writes the GSTR3B summary section
    ''' by section. Each data row reopens its file in Append mode and closes it at once. A file held
    ''' open by another program therefore makes File.Open throw, and the catch at the end reports
    ''' it.
    ''' </summary>
    Private Sub btn_Export_Click(sender As Object, e As EventArgs) Handles btn_Export.Click
        ' i counts puras rows whose date falls in the range. It alone decides between the success
        ' and no-data messages at the end.
        Dim i As Integer = 0
        ' arr is reused as the row buffer for every Rows.Add call below. Each assignment replaces
        ' it with a new array.
        Dim arr As String()
        ' The rows saved in this session are written to the file first, then puras is cleared
        ' before ReadXml so that it holds only what the file holds after the load. These calls
        ' sit outside the Try, so an unreadable XML file raises out of this handler instead of
        ' reaching the catch message.
        frmMain.puras.WriteXml(My.Settings.db_path & "/Csv_purchase.xml")
        frmMain.puras.Clear()
        frmMain.puras.ReadXml(My.Settings.db_path & "/Csv_purchase.xml")

        Try

            ' An empty storage setting means no folder has been chosen yet. The empty Then branch
            ' falls through to the folder dialog.
            If My.Settings.csvfilestorage = "" Then

            Else

                ' gstr1\B2CS.csv serves as the sign that an earlier export set up the folders.
                ' When it exists, the dialog is skipped through GoTo xg.
                If File.Exists(My.Settings.csvfilestorage & "\GST_Return\gstr1\B2CS.csv") = True Then


                    ' Once B2CS.csv is found, the other two files are deleted without checking.
                    ' DeleteFile throws if B2B.csv or B2CL.csv is missing, which lands in the
                    ' catch and stops the export.
                    My.Computer.FileSystem.DeleteFile(My.Settings.csvfilestorage & "\GST_Return\gstr1\B2CS.csv")
                    My.Computer.FileSystem.DeleteFile(My.Settings.csvfilestorage & "\GST_Return\gstr1\B2B.csv")
                    My.Computer.FileSystem.DeleteFile(My.Settings.csvfilestorage & "\GST_Return\gstr1\B2CL.csv")
                    ' A StreamWriter opened on a path creates or overwrites the file, so each file
                    ' restarts with only its header row. Data rows are appended later in the day
                    ' loop.
                    Using writer As New StreamWriter(My.Settings.csvfilestorage & "\GST_Return\gstr1\B2CS.csv")
                        writer.WriteLine("Type,Place Of Supply,Rate,Taxable Value,Cess Amount,E-Commerce GSTIN")
                    End Using
                    Using writer As New StreamWriter(My.Settings.csvfilestorage & "\GST_Return\gstr1\B2B.csv")
                        writer.WriteLine("GSTIN/UIN of Recipient,Invoice Number,Invoice date,Invoice Value,Place Of Supply,Reverse Charge,Invoice Type,E-Commerce GSTIN,Rate,Taxable Value,Cess Amount")
                    End Using
                    Using writer As New StreamWriter(My.Settings.csvfilestorage & "\GST_Return\gstr1\B2CL.csv")
                        writer.WriteLine("Invoice Number,Invoice date,Invoice Value,Place Of Supply,Rate,Taxable Value,Cess Amount,E-Commerce GSTIN")
                    End Using
                    ' Jumps past the folder dialog to the gstr2 setup and keeps the stored folder.
                    GoTo xg
                End If

            End If

            ' Reached when no folder is stored or the gstr1 marker file is missing. If the user
            ' cancels, nothing in this block runs and execution continues at xg with the setting
            ' unchanged. Every later path is then built from that value.
            If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' The chosen folder is saved to user settings at once. The next export skips this
                ' dialog as long as gstr1\B2CS.csv is present.
                My.Settings.csvfilestorage = Me.FolderBrowserDialog1.SelectedPath
                My.Settings.Save()
                ' The folders that saving a bill appends to are made under the new folder too.
                frmMain.B2CS()

                ' Directory.CreateDirectory also creates any missing parent such as GST_Return, so
                ' one call builds both levels.
                Dim stocfile = My.Settings.csvfilestorage & "\GST_Return\gstr1"

                ' determine whether the directory exists.
                If Directory.Exists(stocfile) Then

                Else
                    ' Create the directory it does not exist.
                    Directory.CreateDirectory(stocfile)
                End If

                ' These are the same three headers as in the marker branch. The two branches must
                ' stay in step, since either one may be the path that runs.
                Using writer As New StreamWriter(My.Settings.csvfilestorage & "\GST_Return\gstr1\B2CS.csv")
                    writer.WriteLine("Type,Place Of Supply,Rate,Taxable Value,Cess Amount,E-Commerce GSTIN")
                End Using
                Using writer As New StreamWriter(My.Settings.csvfilestorage & "\GST_Return\gstr1\B2B.csv")
                    writer.WriteLine("GSTIN/UIN of Recipient,Invoice Number,Invoice date,Invoice Value,Place Of Supply,Reverse Charge,Invoice Type,E-Commerce GSTIN,Rate,Taxable Value,Cess Amount")
                End Using
                Using writer As New StreamWriter(My.Settings.csvfilestorage & "\GST_Return\gstr1\B2CL.csv")
                    writer.WriteLine("Invoice Number,Invoice date,Invoice Value,Place Of Supply,Rate,Taxable Value,Cess Amount,E-Commerce GSTIN")
                End Using
            End If
' Both branches meet here. Only B2B.csv and hsn.csv get headers under gstr2. The gstr2 B2CS and
' B2CL files that the day loop may append to are created by FileMode.Append with no header row.
xg:
            ' Deleting then recreating has the same effect as overwriting. The Else path differs
            ' only in making sure the gstr2 folder exists first.
            If File.Exists(My.Settings.csvfilestorage & "\GST_Return\gstr2\B2B.csv") = True Then
                My.Computer.FileSystem.DeleteFile(My.Settings.csvfilestorage & "\GST_Return\gstr2\B2B.csv")
                Using writer As New StreamWriter(My.Settings.csvfilestorage & "\GST_Return\gstr2\B2B.csv")
                    writer.WriteLine("GSTIN/UIN of Recipient,Invoice Number,Invoice date,Invoice Value,Place Of Supply,Reverse Charge,Invoice Type,E-Commerce GSTIN,Rate,Taxable Value,Cess Amount")
                End Using
            Else


                Dim stocfile = My.Settings.csvfilestorage & "\GST_Return\gstr2"

                'determine whether the directory exists.
                If Directory.Exists(stocfile) Then

                Else
                    'Create the directory it does not exist.
                    Directory.CreateDirectory(stocfile)
                End If

                Using writer As New StreamWriter(My.Settings.csvfilestorage & "\GST_Return\gstr2\B2B.csv")
                    writer.WriteLine("GSTIN/UIN of Recipient,Invoice Number,Invoice date,Invoice Value,Place Of Supply,Reverse Charge,Invoice Type,E-Commerce GSTIN,Rate,Taxable Value,Cess Amount")
                End Using
            End If

            ' gstr1\hsn.csv later receives sale item lines, and gstr2\hsn.csv receives purchase
            ' item lines, from the loops after the date scan.
            If File.Exists(My.Settings.csvfilestorage & "\GST_Return\gstr1\hsn.csv") = True Then

                My.Computer.FileSystem.DeleteFile(My.Settings.csvfilestorage & "\GST_Return\gstr1\hsn.csv")
                Using writer As New StreamWriter(My.Settings.csvfilestorage & "\GST_Return\gstr1\hsn.csv")
                    writer.WriteLine("HSN,Description,UQC,Total Quantity,Total Value,Taxable Value,Integrated Tax Amount,Central Tax Amount,State/UT Tax Amount" & vbTab & ",Cess Amount")
                End Using
            Else


                Dim stocfile = My.Settings.csvfilestorage & "\GST_Return\gstr1"

                ' determine whether the directory exists.
                If Directory.Exists(stocfile) Then

                Else
                    ' Create the directory it does not exist.
                    Directory.CreateDirectory(stocfile)
                End If

                Using writer As New StreamWriter(My.Settings.csvfilestorage & "\GST_Return\gstr1\hsn.csv")
                    writer.WriteLine("HSN,Description,UQC,Total Quantity,Total Value,Taxable Value,Integrated Tax Amount,Central Tax Amount,State/UT Tax Amount" & vbTab & ",Cess Amount")
                End Using
            End If

            If File.Exists(My.Settings.csvfilestorage & "\GST_Return\gstr2\hsn.csv") = True Then

                My.Computer.FileSystem.DeleteFile(My.Settings.csvfilestorage & "\GST_Return\gstr2\hsn.csv")
                Using writer As New StreamWriter(My.Settings.csvfilestorage & "\GST_Return\gstr2\hsn.csv")
                    writer.WriteLine("HSN,Description,UQC,Total Quantity,Total Value,Taxable Value,Integrated Tax Amount,Central Tax Amount,State/UT Tax Amount" & vbTab & ",Cess Amount")
                End Using
            Else

                Dim stocfile = My.Settings.csvfilestorage & "\GST_Return\gstr2"

                ' determine whether the directory exists.
                If Directory.Exists(stocfile) Then

                Else
                    ' Create the directory it does not exist.
                    Directory.CreateDirectory(stocfile)
                End If
                Using writer As New StreamWriter(My.Settings.csvfilestorage & "\GST_Return\gstr2\hsn.csv")
                    writer.WriteLine("HSN,Description,UQC,Total Quantity,Total Value,Taxable Value,Integrated Tax Amount,Central Tax Amount,State/UT Tax Amount" & vbTab & ",Cess Amount")
                End Using
            End If

            ' These two grids are made in code and never shown. They serve as lists of
            ' invoice-number and Home-or-Away pairs gathered in the date loop. A new DataGridView
            ' allows user-added rows by default, so Rows ends with an empty new-row entry. That is
            ' why the later loops stop at Count - 2.
            Dim dt_pur2 As New DataGridView,
                dt_sale2 As New DataGridView

            dt_pur2.Rows.Clear()
            ' The column names id and type are what the HSN loops read back through Cells.
            dt_pur2.ColumnCount = 2

            dt_pur2.Columns(0).Name = "id"
            dt_pur2.Columns(1).Name = "type"

            dt_sale2.Rows.Clear()
            dt_sale2.ColumnCount = 2

            dt_sale2.Columns(0).Name = "id"
            dt_sale2.Columns(1).Name = "type"

            ' Converting the picker value to a dd/MM/yyyy string and back drops the time of day,
            ' so the <= test below compares calendar days. The string is parsed back with the
            ' current culture, so the round trip relies on that culture reading the text in
            ' day-month order.
            Dim frmdte As Date = dtm_from.Value.ToString("dd/MM/yyyy")
            Dim todte As Date = dtp_to.Value.ToString("dd/MM/yyyy")

            ' Walks the range one day at a time, including both ends. For a three-day range,
            ' frmdte takes the start date, then the next day, then the one after. Each pass scans
            ' every row of dtpurinfo, dtsaleinfo and puras, so the work grows with days times
            ' rows.
            While (frmdte <= todte)


                ' Purchase headers dated this day add an invoice_no and bill_from pair. bill_from
                ' later selects the Home or Away HSN layout.
                For k = 0 To frmMain.dtpurinfo.Rows.Count - 1

                    ' inv_date is turned into text and back into a Date. Comparing the two
                    ' dd/MM/yyyy strings ignores the time of day.
                    Dim inv_dte As Date = frmMain.dtpurinfo.Rows(k).Item("inv_date").ToString
                    If frmdte.ToString("dd/MM/yyyy") = inv_dte.ToString("dd/MM/yyyy") Then

                        arr = {frmMain.dtpurinfo.Rows(k).Item("invoice_no").ToString, frmMain.dtpurinfo.Rows(k).Item("bill_from").ToString}
                        dt_pur2.Rows.Add(arr)

                    End If
                Next
                'For sale
                For k = 0 To frmMain.dtsaleinfo.Rows.Count - 1

                    ' The same scan for sales, keyed by bill_to instead of bill_from.
                    Dim inv_dte As Date = frmMain.dtsaleinfo.Rows(k).Item("inv_date").ToString
                    If frmdte.ToString("dd/MM/yyyy") = inv_dte.ToString("dd/MM/yyyy") Then

                        arr = {frmMain.dtsaleinfo.Rows(k).Item("invoice_no").ToString, frmMain.dtsaleinfo.Rows(k).Item("bill_to").ToString}
                        dt_sale2.Rows.Add(arr)

                    End If
                Next

                ' puras keeps inv_date as text and compares it directly with the day's dd/MM/yyyy
                ' string. Its dates must be stored in exactly that format to match.
                For k = 0 To frmMain.puras.Rows.Count - 1

                    If frmdte.ToString("dd/MM/yyyy") = frmMain.puras.Rows(k).Item("inv_date").ToString Then
                        ' Every matching puras row counts toward i, even when its gst_type or trans_type
                        ' matches none of the branches below.
                        i += 1
                        ' gst_type picks the return folder, and trans_type the row layout.
                        If frmMain.puras.Rows(k).Item("gst_type").ToString = "gstr1" Then
                            If frmMain.puras.Rows(k).Item("trans_type").ToString = "OE" Then
                                Dim txt As String = Nothing
                                ' OE rows fill Type, Place Of Supply and Taxable Value. Rate, Cess
                                ' and E-Commerce GSTIN are left blank, and the spaces around the
                                ' commas stay inside the field values.
                                txt = "OE" & " ," &
                              frmMain.puras.Rows(k).Item("plc_supply").ToString & " , , " &
                              frmMain.puras.Rows(k).Item("taxable_value").ToString & " ,  , "

                                ' File.Open with Append creates the file if it is missing and
                                ' positions at its end, so rows add below the header written
                                ' earlier.
                                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr1\B2CS.csv", FileMode.Append))
                                    writer.WriteLine(txt)
                                    writer.Close()
                                End Using

                            ElseIf frmMain.puras.Rows(k).Item("trans_type").ToString = "B2B" Then
                                Dim txt As String = Nothing
                                ' B2B row. Reverse Charge is written as N and Invoice Type as
                                ' Regular for every row, while E-Commerce GSTIN, Rate and Cess
                                ' stay empty. Values are joined without quoting, so a comma inside
                                ' any field would shift the columns after it.
                                txt = frmMain.puras.Rows(k).Item("gstin").ToString & " , " &
                                    frmMain.puras.Rows(k).Item("invoice_no").ToString & " ,  " &
                                    frmMain.puras.Rows(k).Item("inv_date").ToString & " ,  " &
                                    frmMain.puras.Rows(k).Item("inv_val").ToString & " , " &
                                    frmMain.puras.Rows(k).Item("plc_supply").ToString & " ,  N  , " &
                                    " Regular ,   ,  , " &
                                    frmMain.puras.Rows(k).Item("taxable_value").ToString & " ,  , "
                                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr1\B2B.csv", FileMode.Append))
                                    writer.WriteLine(txt)
                                    writer.Close()
                                End Using

                            ElseIf frmMain.puras.Rows(k).Item("trans_type").ToString = "B2CL" Then
                                Dim txt As String = Nothing

                                ' The B2CL row ends at Taxable Value with Rate left blank. The
                                ' trailing Cess and E-Commerce GSTIN columns are simply absent.
                                txt = frmMain.puras.Rows(k).Item("invoice_no").ToString & " ,  " &
                                   frmMain.puras.Rows(k).Item("inv_date").ToString & " ,  " &
                                   frmMain.puras.Rows(k).Item("inv_val").ToString & " , " &
                                    frmMain.puras.Rows(k).Item("plc_supply").ToString & " , , " &
                                    frmMain.puras.Rows(k).Item("taxable_value").ToString

                                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr1\B2CL.csv", FileMode.Append))
                                    writer.WriteLine(txt)
                                    writer.Close()
                                End Using

                            End If
                        ElseIf frmMain.puras.Rows(k).Item("gst_type").ToString = "gstr2" Then
                            ' gstr2 rows branch on trans_type rather than type.
                            If frmMain.puras.Rows(k).Item("trans_type").ToString = "OE" Then
                                Dim txt2 As String = Nothing
                                txt2 = "OE" & " ," &
                              frmMain.puras.Rows(k).Item("plc_supply").ToString & " , , " &
                              frmMain.puras.Rows(k).Item("taxable_value").ToString & " ,  , "

                                ' gstr2 OE rows go to gstr2\B2CS.csv, which the Append open
                                ' creates on first use.
                                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr2\B2CS.csv", FileMode.Append))
                                    writer.WriteLine(txt2)
                                    writer.Close()
                                End Using
                            ElseIf frmMain.puras.Rows(k).Item("trans_type").ToString = "B2B" Then
                                Dim txt2 As String = Nothing
                                ' The place of supply for gstr2 B2B rows comes from the address
                                ' setting, not from the row.
                                txt2 = frmMain.puras.Rows(k).Item("gstin").ToString & " , " &
                                    frmMain.puras.Rows(k).Item("invoice_no").ToString & " ,  " &
                                    frmMain.puras.Rows(k).Item("inv_date").ToString & " ,  " &
                                    frmMain.puras.Rows(k).Item("inv_val").ToString & " , " &
                                    My.Settings.address & " ,  N  , " &
                                    " Regular ,   ,  , " &
                                    frmMain.puras.Rows(k).Item("taxable_value").ToString & " ,  , "
                                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr2\B2B.csv", FileMode.Append))
                                    writer.WriteLine(txt2)
                                    writer.Close()
                                End Using
                            ElseIf frmMain.puras.Rows(k).Item("trans_type").ToString = "B2CL" Then
                                Dim txt2 As String = Nothing
                                txt2 = frmMain.puras.Rows(k).Item("invoice_no").ToString & " ,  " &
                                   frmMain.puras.Rows(k).Item("inv_date").ToString & " ,  " &
                                   frmMain.puras.Rows(k).Item("inv_val").ToString & " , " &
                                    frmMain.puras.Rows(k).Item("plc_supply").ToString & " , , " &
                                   frmMain.puras.Rows(k).Item("taxable_value").ToString

                                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr2\B2CL.csv", FileMode.Append))
                                    writer.WriteLine(txt2)
                                    writer.Close()
                                End Using
                            End If
                        End If
                    End If

                Next
                ' The date advances only after all three scans, so each day's rows stay grouped
                ' together in the output files.
                frmdte = frmdte.AddDays(1)
            End While

            'For pur
            For k = 0 To dt_pur2.Rows.Count - 2
                ' For each collected invoice, every dtpurdet line with that invoice number is
                ' written. The last, empty new-row entry is skipped by the outer bound. If the
                ' same invoice number was collected more than once, its lines are written once per
                ' occurrence.
                For v = 0 To frmMain.dtpurdet.Rows.Count - 1
                    If frmMain.dtpurdet.Rows(v).Item("invoice_no").ToString = dt_pur2.Rows(k).Cells("id").Value.ToString Then
                        ' The cells hold text, and VB converts the strings for the arithmetic.
                        ' gstval is the line tax and gsth is the amount including it. For
                        ' item_tot_amt 1000 and gst 18, gstval is 180 and gsth is 1180. A blank or
                        ' non-numeric value throws and ends the export in the catch.
                        Dim gsth As Double = frmMain.dtpurdet.Rows(v).Item("item_tot_amt").ToString + frmMain.dtpurdet.Rows(v).Item("item_tot_amt").ToString * frmMain.dtpurdet.Rows(v).Item("gst").ToString / 100
                        Dim gstval As Double = frmMain.dtpurdet.Rows(v).Item("item_tot_amt").ToString * frmMain.dtpurdet.Rows(v).Item("gst").ToString / 100
                        ' Home lines split the tax equally into the Central and State columns and
                        ' leave Integrated blank, so 180 becomes 90 and 90. Away lines put the
                        ' whole 180 under Integrated Tax. In both layouts Total Value gets gsth
                        ' and Taxable Value gets item_tot_amt.
                        If dt_pur2.Rows(k).Cells("type").Value = "Home" Then
                            Dim txt As String = Nothing

                            txt = frmMain.dtpurdet.Rows(v).Item("hsn_code").ToString & "," &
                            frmMain.dtpurdet.Rows(v).Item("item_name").ToString & "," &
                            frmMain.dtpurdet.Rows(v).Item("unit").ToString & " ,  " &
                            frmMain.dtpurdet.Rows(v).Item("qty_unit").ToString & " ," &
                             gsth & ", " &
                             frmMain.dtpurdet.Rows(v).Item("item_tot_amt").ToString &
                              " , , " & gstval / 2 & ", " & gstval / 2


                            ' Purchase item lines go to the gstr2 HSN file. Quantity comes from
                            ' qty_unit here, while sales use qty.
                            Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr2\hsn.csv", FileMode.Append))
                                writer.WriteLine(txt)
                                writer.Close()
                            End Using

                        ElseIf dt_pur2.Rows(k).Cells("type").Value = "Away" Then
                            Dim txt As String = Nothing
                            txt = frmMain.dtpurdet.Rows(v).Item("hsn_code").ToString & "," &
                            frmMain.dtpurdet.Rows(v).Item("item_name").ToString & "," &
                            frmMain.dtpurdet.Rows(v).Item("unit").ToString & " ,  " &
                            frmMain.dtpurdet.Rows(v).Item("qty_unit").ToString & " ,  " &
                             gsth & " , " &
                              frmMain.dtpurdet.Rows(v).Item("item_tot_amt").ToString &
                              " , " & gstval & ","
                            Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr2\hsn.csv", FileMode.Append))
                                writer.WriteLine(txt)
                                writer.Close()
                            End Using

                        End If
                    End If
                Next
            Next
            'For sale
            For k = 0 To dt_sale2.Rows.Count - 2
                ' The same per-invoice pass for sales, written to gstr1\hsn.csv with the same tax
                ' formulas.
                For v = 0 To frmMain.dtsaledet.Rows.Count - 1
                    If frmMain.dtsaledet.Rows(v).Item("invoice_no").ToString = dt_sale2.Rows(k).Cells("id").Value.ToString Then
                        Dim gsth As Double = frmMain.dtsaledet.Rows(v).Item("item_tot_amt").ToString + frmMain.dtsaledet.Rows(v).Item("item_tot_amt").ToString * frmMain.dtsaledet.Rows(v).Item("gst").ToString / 100
                        Dim gstval As Double = frmMain.dtsaledet.Rows(v).Item("item_tot_amt").ToString * frmMain.dtsaledet.Rows(v).Item("gst").ToString / 100
                        ' Sale lines use the bill_to value gathered in the date loop to choose the
                        ' Home or Away layout.
                        If dt_sale2.Rows(k).Cells("type").Value = "Home" Then
                            Dim txt As String = Nothing

                            txt = frmMain.dtsaledet.Rows(v).Item("hsn_code").ToString & "," &
                            frmMain.dtsaledet.Rows(v).Item("item_name").ToString & "," &
                            frmMain.dtsaledet.Rows(v).Item("unit").ToString & " ,  " &
                            frmMain.dtsaledet.Rows(v).Item("qty").ToString & " ," &
                             gsth & ", " &
                             frmMain.dtsaledet.Rows(v).Item("item_tot_amt").ToString &
                              " , , " & gstval / 2 & ", " & gstval / 2


                            Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr1\hsn.csv", FileMode.Append))
                                writer.WriteLine(txt)
                                writer.Close()
                            End Using

                        ElseIf dt_sale2.Rows(k).Cells("type").Value = "Away" Then
                            Dim txt As String = Nothing
                            txt = frmMain.dtsaledet.Rows(v).Item("hsn_code").ToString & "," &
                            frmMain.dtsaledet.Rows(v).Item("item_name").ToString & "," &
                            frmMain.dtsaledet.Rows(v).Item("unit").ToString & " ,  " &
                            frmMain.dtsaledet.Rows(v).Item("qty").ToString & " ,  " &
                             gsth & " , " &
                              frmMain.dtsaledet.Rows(v).Item("item_tot_amt").ToString &
                              " , " & gstval & ","
                            Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr1\hsn.csv", FileMode.Append))
                                writer.WriteLine(txt)
                                writer.Close()
                            End Using

                        End If
                    End If
                Next
            Next

            ' The summary is built the same way whether or not GSTR3B.csv already exists. This
            ' branch deletes the file and rewrites the header. The Else at the end creates the
            ' folder and header and then jumps to xf, so both paths reach the code below.
            If File.Exists(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv") = True Then

                My.Computer.FileSystem.DeleteFile(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv")
                Using writer As New StreamWriter(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv")
                    ' The header lines take the GSTIN and company name from settings. Every table
                    ' row that follows is appended through a separate Append open.
                    writer.WriteLine("1.GSTIN :" & My.Settings.gst_no)
                    writer.WriteLine("2.Company Name :" & My.Settings.company_selected)
                    writer.WriteLine("3.1 Details of outward supplies & inward supplies liable to reverse charges")
                    ' The 3.1 header lists six columns. The rows written below supply the
                    ' description, the total and the three tax amounts.
                    writer.WriteLine("Nature of supplies,Total Taxable Value,Integrated Tax,Central Tax,State Tax,Cess")

                End Using
xf:
                ' setzr is called ahead of each block that sums into outwardTotAmt, totalLocal and
                ' totalCen. Rows written straight after a call, such as (b) and (e), carry
                ' whatever those fields hold at that point.
                setzr()
                Dim msg As String
                Dim obj2 As String = Nothing

                Dim sDate As DateTime
                '#### Selecting value from Dates #####
                todat = frmMain.Uc_gst_return1.dtp_to.Text
                ' Both ends of the range are read as text from the pickers of
                ' frmMain.Uc_gst_return1, not from Me, so the range comes from that instance.
                frmdat = frmMain.Uc_gst_return1.dtm_from.Text

                ' To convert the from and to date to same format
                Dim dfrmdate As DateTime = DateTime.ParseExact(todat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)
                ' dfrmdate is parsed from todat, the end of the range, and dtodate from frmdat,
                ' the start. Every filter below therefore reads dat22 >= dtodate And dat22 <=
                ' dfrmdate. ParseExact with dd-MMM-yy succeeds only when the pickers' short-date
                ' text has that shape. Any other system date format throws here, and the catch
                ' shows its message.
                Dim dtodate As DateTime = DateTime.ParseExact(frmdat, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)


#Region "table 3.1"

                ' Sales of the selected company. The query is lazy, so each Count and For Each
                ' below runs the filter over dtsaleinfo again. Select(Function(txt) txt) passes
                ' the rows through unchanged.
                Dim saleinfo = frmMain.dtsaleinfo.Rows.Cast(Of Data.DataRow).Select(Function(txt) txt). _
                   Where(Function(txt) txt("cmpny_name") = My.Settings.company_selected)
                'GST values into the gstr1 value column 
                Dim dat11 As String
                Dim dat22 As DateTime

                ' Expenses of the selected company, also lazy. They feed the inward
                ' reverse-charge, ITC and exempt-inward sections.
                Dim expo = frmMain.dtexp.Rows.Cast(Of Data.DataRow).Select(Function(txt) txt). _
                   Where(Function(txt) txt("cmpny_name") = My.Settings.company_selected)

                ' The summary grid on Uc_gstr3BSmry1 is cleared and used as working space for the
                ' 3.2 inter-state rows. It is written out and cleared again after section 3.1.
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Clear()
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns.Clear()

                '3.1 possessional coding 
                If saleinfo.Count > 0 Then
                    ' brfdta1 gathers inter-state sales to customers without a GSTIN, and brfdta2
                    ' gathers those to customers with one, each as state, tot_amt and tot_gst_val.
                    ' Both keep the trailing new-row entry, hence the RowCount > 1 tests and the -
                    ' 2 bounds below.
                    Dim brfdta1 As New DataGridView
                    Dim brfdta2 As New DataGridView
                    ' Cells are later found by these four column names. Renaming one breaks the
                    ' lookups and the 3.2 export.
                    frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.ColumnCount = 4
                    frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(0).Name = "Description"
                    frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(1).Name = "Place of Supply"
                    frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(2).Name = "Total Taxable Value"
                    frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns(3).Name = "Amount of Integrated Tax"

                    brfdta1.Rows.Clear()
                    brfdta1.Columns.Clear()
                    brfdta1.ColumnCount = 3
                    brfdta1.Columns(0).Name = "state"
                    brfdta1.Columns(1).Name = "tot_amt"
                    brfdta1.Columns(2).Name = "tot_gst_val"

                    brfdta2.Rows.Clear()
                    brfdta2.Columns.Clear()
                    brfdta2.ColumnCount = 3
                    brfdta2.Columns(0).Name = "state"
                    brfdta2.Columns(1).Name = "tot_amt"
                    brfdta2.Columns(2).Name = "tot_gst_val"

                    For Each item In saleinfo
                        ' inv_date is rendered with ToShortDateString and parsed as dd-MMM-yy,
                        ' which depends on the culture in the same way as the range parse.
                        sDate = item.Item("inv_date")
                        dat11 = sDate.ToShortDateString
                        dat22 = DateTime.ParseExact(dat11, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)

                        If dat22 >= dtodate And dat22 <= dfrmdate Then

                            ' Only Away sales feed 3.2. The customer is looked up by company,
                            ' cust_code and cust_name, and a sale with no matching customer row is
                            ' skipped.
                            If item.Item("bill_to") = "Away" Then
                                Dim bsmry1 = frmMain.dtcust.Rows.Cast(Of Data.DataRow).Select(Function(txt) txt). _
                                   Where(Function(txt) txt("cmpny_name") = My.Settings.company_selected And
                                           txt("cust_code") = item("cust_code") And
                                               txt("cust_name") = item("cust_name"))
                                If bsmry1.Count > 0 Then
                                    ' taxableType is read from the first matching customer before
                                    ' the GSTIN test. It only matters for the brfdta2 branch.
                                    Dim bsm11 As String = bsmry1(0)("taxableType")
                                    ' A GSTIN of N.A, N.A. or empty counts as unregistered, and
                                    ' the sale goes to brfdta1. A registered sale goes to brfdta2
                                    ' only when the customer's taxableType isn't N.A; otherwise it
                                    ' is dropped.
                                    If item.Item("gstin") = "N.A" Or item.Item("gstin") = "N.A." Or item.Item("gstin") = "" Then
                                        arr = {bsmry1(0)("state"), item.Item("tot_amt"), item.Item("tot_gst_val")}
                                        brfdta1.Rows.Add(arr)
                                    ElseIf bsm11 <> "N.A" Then
                                        arr = {bsmry1(0)("state"), item.Item("tot_amt"), item.Item("tot_gst_val")}
                                        brfdta2.Rows.Add(arr)
                                    End If
                                End If
                            End If

                        End If
                    Next
                    'code for (a)Supplies made to Unregistered Person---taxable type B2C(Small / Large)
                    Dim flagt As Boolean = True
                    ' Unregistered rows are merged into grid rows by place of supply.
                    msg = "Supplies made to Unregistered Person"
                    If brfdta1.RowCount > 1 Then
                        ' The - 2 bound leaves out the new-row entry at the end of brfdta1.
                        For p = 0 To brfdta1.RowCount - 2
                            Dim place As String = brfdta1.Rows(p).Cells("state").Value
                            ' flagt is overwritten for every grid row compared, so after the scan
                            ' it reflects only the last row. Take grid rows for places A then B.
                            ' An entry for A is added into row A, but B differs, which sets flagt
                            ' back to True, so the entry is also appended as a new row.
                            For f = 0 To frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.RowCount - 1
                                If frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(f).Cells("Place of Supply").Value = place Then
                                    ' CDbl is applied to both sides because the cells hold
                                    ' whatever Rows.Add stored. A cell holding non-numeric text
                                    ' throws.
                                    frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(f).Cells("Total Taxable Value").Value = CDbl(frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(f).Cells("Total Taxable Value").Value) + CDbl(brfdta1.Rows(p).Cells("tot_amt").Value)
                                    frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(f).Cells("Amount of Integrated Tax").Value = CDbl(frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(f).Cells("Amount of Integrated Tax").Value) + CDbl(brfdta1.Rows(p).Cells("tot_gst_val").Value)
                                    flagt = False
                                Else
                                    flagt = True
                                End If
                            Next
                            ' Appended rows store Double values, while the placeholder rows below
                            ' store the text 0.00.
                            If flagt Then
                                arr = {msg, place, CDbl(brfdta1.Rows(p).Cells("tot_amt").Value), CDbl(brfdta1.Rows(p).Cells("tot_gst_val").Value)}
                                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(arr)
                            End If
                        Next
                    Else
                        ' When there is no unregistered inter-state sale, a single placeholder row
                        ' is written instead, with place - and zero amounts.
                        arr = {msg, "-", "0.00", "0.00"}
                        frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(arr)
                    End If
                    'code for (b)Supplies made to composition tax holder---taxable type `Update required`
                    msg = "Supplies made to Composition Taxable Person"
                    ' Registered-customer rows merge only into a grid row with both the same place
                    ' and the same description. They never add into the unregistered rows.
                    If brfdta2.RowCount > 1 Then
                        ' flagt is reset before this pass, since the first pass left it at
                        ' whatever its last comparison gave.
                        flagt = True
                        For l = 0 To brfdta2.RowCount - 2
                            Dim place As String = brfdta2.Rows(l).Cells("state").Value
                            For f = 0 To frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.RowCount - 1
                                If frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(f).Cells("Place of Supply").Value = place And frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(f).Cells("Description").Value = msg Then
                                    frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(f).Cells("Total Taxable Value").Value = CDbl(frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(f).Cells("Total Taxable Value").Value) + CDbl(brfdta2.Rows(l).Cells("tot_amt").Value)
                                    frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(f).Cells("Amount of Integrated Tax").Value = CDbl(frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(f).Cells("Amount of Integrated Tax").Value) + CDbl(brfdta2.Rows(l).Cells("tot_gst_val").Value)
                                    flagt = False
                                Else
                                    flagt = True
                                End If
                            Next
                            If flagt Then
                                arr = {msg, place, CDbl(brfdta2.Rows(l).Cells("tot_amt").Value), CDbl(brfdta2.Rows(l).Cells("tot_gst_val").Value)}
                                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(arr)
                            End If
                        Next
                    Else
                        arr = {msg, "-", "0.00", "0.00"}
                        frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(arr)
                    End If
                    'code for (c)Supplies made to UIN holder----taxable type `Unknown`
                    arr = {"Supplies made to UIN Holder", "-", "0.00", "0.00"}
                    ' UIN holder supplies aren't computed. A zero row is added whenever saleinfo
                    ' has rows.
                    frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Add(arr)
                End If
                'GST values into the gstr1 value column       
                setzr()
                ' Section (a) sums the sales in range that carry tax. For example, a Home sale
                ' with tot_amt 1000 and tot_gst_val 180 plus an Away sale with 2000 and 360 give
                ' Total Taxable 3000, Integrated 360, Central 90 and State 90.
                If saleinfo.Count > 0 Then
                    'For local GST (GST - CGST & SGST )

                    msg = "(a)Outward taxable supplies(other than zero rated ; nil rated & exempted)"

                    For Each item In saleinfo
                        sDate = item.Item("inv_date")
                        dat11 = sDate.ToShortDateString
                        dat22 = DateTime.ParseExact(dat11, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)

                        If dat22 >= dtodate And dat22 <= dfrmdate Then
                            ' The test against 0 splits sales between (a) and (c): sales with
                            ' non-zero tax are counted here and sales with zero tax in (c).
                            If item.Item("tot_gst_val") <> 0 Then
                                outwardTotAmt += item.Item("tot_amt")
                                ' Home sales add to totalLocal, which is halved into central and
                                ' state tax. Away sales add to totalCen, which becomes integrated
                                ' tax.
                                If item.Item("bill_to") = "Home" Then
                                    totalLocal += item.Item("tot_gst_val")
                                ElseIf item.Item("bill_to") = "Away" Then
                                    totalCen += item.Item("tot_gst_val")
                                End If
                            End If
                        End If
                    Next
                    'Inter state sale
                    outwardIgst = totalCen
                    ' Intra-state tax is split evenly between central and state, so a totalLocal
                    ' of 180 gives 90 and 90.
                    outwardCgst = totalLocal / 2
                    outwardSgst = totalLocal / 2

                    'Inter state sale
                    obj2 = msg & "," _
                           & outwardTotAmt & "," _
                           & outwardIgst _
                           & " ,  " _
                           & outwardCgst _
                           & " ," _
                           & outwardSgst

                    ' The (a) row is written only when the company has sales. With none, the file
                    ' goes straight to (b).
                    Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                        writer.WriteLine(obj2)
                        writer.Close()
                    End Using
                End If
                setzr()
                'Taxabletype zero rated
                msg = "(b)Outward taxable supplies(Zero rated)"
                ' Section (b) has no summing of its own. It prints the fields exactly as they
                ' stand right after setzr.
                obj2 = msg & "," _
                         & outwardTotAmt & "," _
                         & outwardIgst _
                         & " ,  " _
                         & outwardCgst _
                         & " ," _
                         & outwardSgst

                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    writer.WriteLine(obj2)
                    writer.Close()
                End Using
                If saleinfo.Count > 0 Then
                    setzr()
                    'Taxabletype nil rated and Exempted supplies
                    msg = "(c)Other Outward Supplies(Nil rated;Exempted)"
                    ' Section (c) takes sales in range whose tot_gst_val equals 0. Their tot_amt
                    ' goes to Total Taxable, and their tax adds nothing to the three tax columns.
                    For Each item In saleinfo
                        sDate = item.Item("inv_date")
                        dat11 = sDate.ToShortDateString
                        dat22 = DateTime.ParseExact(dat11, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)

                        If dat22 >= dtodate And dat22 <= dfrmdate Then
                            If item.Item("tot_gst_val") = 0 Then
                                outwardTotAmt += item.Item("tot_amt")
                                If item.Item("bill_to") = "Home" Then
                                    totalLocal += item.Item("tot_gst_val")
                                ElseIf item.Item("bill_to") = "Away" Then
                                    totalCen += item.Item("tot_gst_val")
                                End If
                            End If
                        End If
                    Next

                    'Inter state sale
                    outwardIgst = totalCen
                    outwardCgst = totalLocal / 2
                    outwardSgst = totalLocal / 2
                    obj2 = msg & "," _
                                & outwardTotAmt & "," _
                                & outwardIgst _
                                & " ,  " _
                                & outwardCgst _
                                & " ," _
                                & outwardSgst

                    Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                        writer.WriteLine(obj2)
                        writer.Close()
                    End Using
                End If

                'GST values into the gstr2 value column-----Purchase bill
                setzr()
                ' Inward supplies under reverse charge in (d) come from expenses, not
                ' purchases.
                msg = "(d)Inward Supplies(Liable to reverse charges)"
                If expo.Count > 0 Then

                    For Each item In expo
                        sDate = item.Item("inv_date")
                        dat11 = sDate.ToShortDateString
                        dat22 = DateTime.ParseExact(dat11, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)

                        If dat22 >= dtodate And dat22 <= dfrmdate Then
                            ' Only expenses from suppliers marked Not registered qualify.
                            ' Compulsory Expenses count at any amount, and others count only when
                            ' tot_amt exceeds 5000: an expense of 6000 is included and one of 4000
                            ' is skipped. Val gives 0 for non-numeric text, so such rows fail the
                            ' threshold.
                            If item.Item("gstin") = "Not registered" Then
                                If item("rcmType") = "Compulsory Expenses" Then
                                    outwardTotAmt += item.Item("tot_amt")
                                    ' The amount counts toward Total Taxable even when gst is N.A;
                                    ' only the tax step is skipped. Tax is gst × tot_amt / 100, so
                                    ' gst 18 on 6000 gives 1080. That becomes Central 540 and
                                    ' State 540 for Home, or Integrated 1080 for Away.
                                    If item.Item("gst") <> "N.A" Then

                                        If item.Item("bill_from") = "Home" Then
                                            'for local purchase
                                            Dim lcamt1 As Double = 0

                                            lcamt1 = (item.Item("gst") * item.Item("tot_amt")) / 100
                                            totalLocal += lcamt1
                                        ElseIf item.Item("bill_from") = "Away" Then
                                            Dim cngstamt1 As Double = 0

                                            cngstamt1 = (item.Item("gst") * item.Item("tot_amt")) / 100
                                            totalCen += cngstamt1
                                        End If
                                    End If
                                ElseIf Val(item.Item("tot_amt")) > Val(5000) Then
                                    ' Calculate the taxable amount
                                    outwardTotAmt += item.Item("tot_amt")
                                    If item.Item("gst") <> "N.A" Then
                                        'calculate the GST amount
                                        If item.Item("bill_from") = "Home" Then
                                            'for local purchase
                                            Dim lcamt As Double = 0

                                            lcamt = (item.Item("gst") * item.Item("tot_amt")) / 100
                                            totalLocal += lcamt
                                        ElseIf item.Item("bill_from") = "Away" Then
                                            Dim cngstamt As Double = 0

                                            cngstamt = (item.Item("gst") * item.Item("tot_amt")) / 100
                                            totalCen += cngstamt
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Next
                    'Inter state sale
                    outwardIgst = totalCen
                    outwardCgst = totalLocal / 2
                    outwardSgst = totalLocal / 2

                End If
                ' This row is written even when expo is empty, with the zeros setzr left.
                obj2 = msg & "," _
                                       & outwardTotAmt & "," _
                                       & outwardIgst _
                                       & " ,  " _
                                       & outwardCgst _
                                       & " ," _
                                       & outwardSgst

                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    writer.WriteLine(obj2)
                    writer.Close()
                End Using

                ' Section (e) is another fixed row, printed from the fields as setzr leaves them.
                setzr()

                msg = "(e)Non-GST Outward Supplies"
                obj2 = msg & "," _
                        & outwardTotAmt & "," _
                        & outwardIgst _
                        & " ,  " _
                        & outwardCgst _
                        & " ," _
                        & outwardSgst

                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    writer.WriteLine(obj2)
                    ' The 3.2 headers are written in the same open as the (e) row.
                    writer.WriteLine("3.2 Inter-state Supplies")
                    writer.WriteLine("Place of Supply,Total Taxable Value,Amount of Integrated Tax")
                    writer.Close()
                End Using
                'For displaying grid table of smry brfdataGridView1
                For j = 0 To frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.RowCount - 1
                    ' Each summary grid row becomes one line of Description, Place of Supply,
                    ' Total Taxable Value and Integrated Tax. Value on an empty cell gives
                    ' Nothing, which joins into the line as empty text.
                    obj2 = frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(j).Cells("Description").Value & "," & frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(j).Cells("Place of Supply").Value & "," & frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(j).Cells("Total Taxable Value").Value &
                        " ,  " & frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows(j).Cells("Amount of Integrated Tax").Value

                    Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                        writer.WriteLine(obj2)
                        writer.Close()
                    End Using
                Next
                ' The grid is emptied after export, so it holds nothing once the export returns.
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Rows.Clear()
                frmMain.Uc_gstr3B1.Uc_gstr3BSmry1.dgv_gst_brfsummary.Columns.Clear()
                '---------> GSTR3B table 4 export Eligible ITC                  
                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    ' In table 4, rows (1), (2), (4) and (5) and both B rows are written as fixed
                    ' zeros. Only (3) and the Net ITC row come from data.
                    writer.WriteLine("4. Eligible ITC")
                    writer.WriteLine("Details,IGST,CGST,SGST")
                    writer.Close()
                End Using

                obj2 = "A. ITC Available(whether in full or part)"
                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    writer.WriteLine(obj2)
                    writer.Close()
                End Using

                obj2 = "(1)Import of goods,0,0,0"
                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    writer.WriteLine(obj2)
                    writer.Close()
                End Using

                obj2 = "(2)Import of services,0,0,0"
                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    writer.WriteLine(obj2)
                    writer.Close()
                End Using

                'GSTR3B table 4 (3)
                If expo.Count > 0 Then
                    ' Row (3) repeats the (d) selection and tax formula over expo and writes only
                    ' the tax columns. A Home expense of 6000 at 18 adds 540 to each of CGST and
                    ' SGST.
                    setzr()

                    For Each item In expo
                        sDate = item.Item("inv_date")
                        dat11 = sDate.ToShortDateString
                        dat22 = DateTime.ParseExact(dat11, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)

                        If dat22 >= dtodate And dat22 <= dfrmdate Then
                            ' The same Not registered, Compulsory Expenses and over-5000 rules as
                            ' in (d).
                            If item.Item("gstin") = "Not registered" Then
                                If item("rcmType") = "Compulsory Expenses" Then
                                    outwardTotAmt += item.Item("tot_amt")
                                    If item.Item("gst") <> "N.A" Then

                                        If item.Item("bill_from") = "Home" Then
                                            'for local purchase
                                            Dim lcamt1 As Double = 0

                                            lcamt1 = (item.Item("gst") * item.Item("tot_amt")) / 100
                                            totalLocal += lcamt1
                                        ElseIf item.Item("bill_from") = "Away" Then
                                            Dim cngstamt1 As Double = 0

                                            cngstamt1 = (item.Item("gst") * item.Item("tot_amt")) / 100
                                            totalCen += cngstamt1
                                        End If
                                    End If
                                ElseIf Val(item.Item("tot_amt")) > Val(5000) Then
                                    ' Calculate the taxable amount
                                    outwardTotAmt += item.Item("tot_amt")
                                    If item.Item("gst") <> "N.A" Then
                                        'calculate the GST amount
                                        If item.Item("bill_from") = "Home" Then
                                            'for local purchase
                                            Dim lcamt As Double = 0

                                            lcamt = (item.Item("gst") * item.Item("tot_amt")) / 100
                                            totalLocal += lcamt
                                        ElseIf item.Item("bill_from") = "Away" Then
                                            Dim cngstamt As Double = 0

                                            cngstamt = (item.Item("gst") * item.Item("tot_amt")) / 100
                                            totalCen += cngstamt
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Next
                    'Inter state sale
                    outwardIgst = totalCen
                    outwardCgst = totalLocal / 2
                    outwardSgst = totalLocal / 2

                    obj2 = "(3)Inward Supplies(Liable to reverse charges)" & "," &
                        outwardIgst & "," &
                    outwardCgst & "," &
                    outwardSgst

                    Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                        writer.WriteLine(obj2)
                        writer.Close()
                    End Using

                Else
                    ' With no company expenses, (3) is written as zeros. The outward fields keep
                    ' their earlier values, which then feed row C.
                    obj2 = "(3)Inward Supplies(Liable to reverse charges),0,0,0"
                    Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                        writer.WriteLine(obj2)
                        writer.Close()
                    End Using
                End If
                obj2 = "(4)Inward Supplies from ISD,0,0,0"
                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    writer.WriteLine(obj2)
                    writer.Close()
                End Using

                obj2 = "(5)All other ITC,0,0,0"
                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    writer.WriteLine(obj2)
                    writer.Close()
                End Using

                obj2 = "B. ITC Reversal"
                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    writer.WriteLine(obj2)
                    writer.Close()
                End Using

                obj2 = "(1)As per rules 42 & 43 of CGST Rules,0,0,0"
                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    writer.WriteLine(obj2)
                    writer.Close()
                End Using

                obj2 = "(2)Others(Debit Notes),0,0,0"
                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    writer.WriteLine(obj2)
                    writer.Close()
                End Using

                ' Net ITC repeats the figures held in the outward fields. When expo has rows,
                ' those are the (3) amounts, since every other A row and both B rows are zero.
                obj2 = "C. Net ITC (A)-(B)," & outwardIgst & "," & outwardCgst & "," & outwardSgst
                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    writer.WriteLine(obj2)
                    writer.Close()
                End Using

                obj2 = "D. Ineligible ITC,0,0,0"
                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    writer.WriteLine(obj2)
                    writer.Close()
                End Using
                '5. Value of exempt;nil-rated & non-gst inward supplies in GSTR3B
                msg = "5. Value of exempt;nil-rated & non-gst inward supplies"
                ' Table 5 header. Its two rows come from expo, or are zeros when the company has
                ' no expenses.
                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    writer.WriteLine(msg)
                    obj2 = "Nature of supplies,InterState,IntraState"
                    writer.WriteLine(obj2)
                    writer.Close()
                End Using
                '7.checking gstin and GST value for GSTR3B
                Dim inState As Double = 0.0
                ' inState sums Home amounts and intraState sums Away amounts of expenses whose gst
                ' is N.A. The Non GST row writes intraState first, under InterState.
                Dim intraState As Double = 0.0

                If expo.Count > 0 Then
                    setzr()

                    For Each item In expo
                        sDate = item.Item("inv_date")
                        dat11 = sDate.ToShortDateString
                        dat22 = DateTime.ParseExact(dat11, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)

                        If dat22 >= dtodate And dat22 <= dfrmdate Then
                            ' A gst of 0 marks a nil-rated inward supply. Its tot_amt goes to
                            ' totalLocal for Home and to totalCen for Away, for the composition
                            ' and exempt row.
                            If item.Item("gst") = "0" Then
                                If item.Item("bill_from") = "Home" Then
                                    'for local purchase
                                    totalLocal += item.Item("tot_amt")
                                ElseIf item.Item("bill_from") = "Away" Then
                                    totalCen += item.Item("tot_amt")
                                End If
                            ElseIf item.Item("gst") = "N.A" Then
                                ' When gst is N.A, any vat other than N.A is added onto tot_amt:
                                ' an Away expense of 500 with vat 50 adds 550 to intraState.
                                ' Without vat, tot_amt alone is added.
                                If item.Item("vat") <> "N.A" Then
                                    If item.Item("bill_from") = "Home" Then
                                        Dim tot_amt As Double = 0
                                        ' CDbl makes vat add numerically rather than join as text.
                                        tot_amt = CDbl(item.Item("tot_amt")) + CDbl(item.Item("vat"))
                                        inState += tot_amt
                                    ElseIf item.Item("bill_from") = "Away" Then
                                        Dim tot_amt As Double = 0
                                        tot_amt = CDbl(item.Item("tot_amt")) + CDbl(item.Item("vat"))
                                        intraState += tot_amt
                                    End If

                                Else
                                    If item.Item("bill_from") = "Home" Then
                                        inState = inState + item.Item("tot_amt")
                                    ElseIf item.Item("bill_from") = "Away" Then
                                        intraState = intraState + item.Item("tot_amt")
                                    End If

                                End If
                            End If
                        End If

                    Next
                    'Exempted And non GST for GSTR3B
                    msg = "From supplier under composition scheme;exempt and nil-rated supply"
                    ' totalCen, the Away amounts, goes in the InterState column, and totalLocal,
                    ' the Home amounts, goes in IntraState.
                    obj2 = msg & "," & totalCen & "," & totalLocal
                    Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                        writer.WriteLine(obj2)
                        writer.Close()
                    End Using

                    msg = "Non GST Supply"
                    ' intraState holds the Away amounts and lands under InterState. inState holds
                    ' the Home amounts and lands under IntraState.
                    obj2 = msg & "," & intraState & "," & inState
                    Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                        writer.WriteLine(obj2)
                        writer.Close()
                    End Using
                Else
                    msg = "From supplier under composition scheme;exempt and nil-rated supply"
                    ' With no company expenses, both rows are written as text zeros.
                    obj2 = msg & ",0.00,0.00"
                    Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                        writer.WriteLine(obj2)
                        writer.Close()
                    End Using
                    msg = "Non GST Supply"
                    obj2 = msg & ",0.00,0.00"
                    Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                        writer.WriteLine(obj2)
                        writer.Close()
                    End Using

                End If
                '6.1 Payment of Tax in GSTR3B
                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    ' Section 6.1 pairs the tax payable on outward supplies with the
                    ' reverse-charge tax, both recomputed below.
                    writer.WriteLine("6.1 Payment of Tax")
                    obj2 = "Description,Tax Payable,IGST(Paid through ITC),CGST(Paid through ITC),SGST(Paid through ITC)"
                    writer.WriteLine(obj2)
                    writer.Close()
                End Using
                'checking gstin for GSTR3B
                setzr()
                ' Outward tax is summed again from sales with non-zero tax, the same selection as
                ' (a). It fills the Tax Payable column.
                If saleinfo.Count > 0 Then
                    For Each item In saleinfo
                        sDate = item.Item("inv_date")
                        dat11 = sDate.ToShortDateString
                        dat22 = DateTime.ParseExact(dat11, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)

                        If dat22 >= dtodate And dat22 <= dfrmdate Then
                            If item.Item("tot_gst_val") <> 0 Then
                                outwardTotAmt += item.Item("tot_amt")
                                If item.Item("bill_to") = "Home" Then
                                    totalLocal += item.Item("tot_gst_val")
                                ElseIf item.Item("bill_to") = "Away" Then
                                    totalCen += item.Item("tot_gst_val")
                                End If
                            End If
                        End If
                    Next
                End If
                ' tAmt sums reverse-charge tax on Home expenses and tAmt2 on Away expenses, under
                ' the (d) rules. They are locals of this method, so setzr can't change them.
                Dim tAmt As Double = 0
                Dim tAmt2 As Double = 0
                If expo.Count > 0 Then

                    For Each item In expo
                        sDate = item.Item("inv_date")
                        dat11 = sDate.ToShortDateString
                        dat22 = DateTime.ParseExact(dat11, "dd-MMM-yy", DateTimeFormatInfo.InvariantInfo)

                        If dat22 >= dtodate And dat22 <= dfrmdate Then
                            If item.Item("gstin") = "Not registered" Then
                                If item("rcmType") = "Compulsory Expenses" Then
                                    ' Unlike (d), the amount isn't added to outwardTotAmt here;
                                    ' only the tax is kept.
                                    If item.Item("gst") <> "N.A" Then

                                        If item.Item("bill_from") = "Home" Then
                                            'for local purchase
                                            Dim lcamt1 As Double = 0

                                            lcamt1 = (item.Item("gst") * item.Item("tot_amt")) / 100
                                            tAmt += lcamt1
                                        ElseIf item.Item("bill_from") = "Away" Then
                                            Dim cngstamt1 As Double = 0

                                            cngstamt1 = (item.Item("gst") * item.Item("tot_amt")) / 100
                                            tAmt2 += cngstamt1
                                        End If
                                    End If
                                ElseIf Val(item.Item("tot_amt")) > Val(5000) Then
                                    ' Calculate the taxable amount
                                    If item.Item("gst") <> "N.A" Then
                                        'calculate the GST amount
                                        If item.Item("bill_from") = "Home" Then
                                            'for local purchase
                                            Dim lcamt As Double = 0

                                            lcamt = (item.Item("gst") * item.Item("tot_amt")) / 100
                                            tAmt += lcamt
                                        ElseIf item.Item("bill_from") = "Away" Then
                                            Dim cngstamt As Double = 0

                                            cngstamt = (item.Item("gst") * item.Item("tot_amt")) / 100
                                            tAmt2 += cngstamt
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Next
                End If

                msg = "Integrated Tax"
                'Inter state sale
                outwardIgst = totalCen
                outwardCgst = totalLocal / 2
                outwardSgst = totalLocal / 2
                ' In the Integrated row, Tax Payable is the Away sales tax and the IGST column
                ' gets tAmt2. The two trailing commas leave the CGST and SGST cells empty.
                obj2 = msg & "," & outwardIgst & "," & tAmt2 & "," & ","
                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    writer.WriteLine(obj2)
                    writer.Close()
                End Using
                msg = "Central Tax"
                ' The Central row puts half of tAmt in the CGST column, and the State row puts the
                ' other half in SGST. With tAmt 1080, each gets 540.
                obj2 = msg & "," & outwardCgst & "," & "," & tAmt / 2 & ","

                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    writer.WriteLine(obj2)
                    writer.Close()
                End Using

                msg = "State Tax"
                obj2 = msg & "," & outwardSgst & "," & "," &
                    "," & tAmt / 2

                Using writer As StreamWriter = New StreamWriter(System.IO.File.Open(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv", FileMode.Append))
                    writer.WriteLine(obj2)
                    writer.Close()
                End Using
#End Region

            Else
                ' Reached when GSTR3B.csv doesn't exist yet, as on a first export.
                If Directory.Exists(My.Settings.csvfilestorage & "\GST_Return\gstr3") Then

                Else
                    'Create the directory it does not exist.
                    Directory.CreateDirectory(My.Settings.csvfilestorage & "\GST_Return\gstr3")
                End If

                ' The header lines match those in the rewrite branch.
                Using writer As New StreamWriter(My.Settings.csvfilestorage & "\GST_Return\gstr3\GSTR3B.csv")
                    writer.WriteLine("1.GSTIN :" & My.Settings.gst_no)
                    writer.WriteLine("2.Company Name :" & My.Settings.company_selected)
                    writer.WriteLine("3.1 Details of outward supplies & inward supplies liable to reverse charges")
                    writer.WriteLine("Nature of supplies,Total Taxable Value,Integrated Tax,Central Tax,State Tax,Cess")

                End Using
                ' Jumps back into the If block at xf so the summary code runs for this path too.
                ' Afterwards, execution leaves the If and reaches the message.
                GoTo xf
            End If

            ' Success is reported when any puras row fell in the range. The sales and expense
            ' sections have no effect on i.
            If i > 0 Then
                MessageBox.Show("Exported Successfully", "beltaren EasySale", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("No data found.", "beltaren EasySale", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End If
        Catch ex As Exception
            ' Every exception inside the Try ends here with the same message. Causes include a
            ' locked CSV, a missing file on delete, a date that fails ParseExact and a non-numeric
            ' value. Files written up to that point are left as they are.
            MessageBox.Show("Please close all CSV file,if it is open.", "beltaren EasySale", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Turning on ScriptErrorsSuppressed at each navigation stops the browser control from showing
    ''' script error dialogs for the pages it loads.
    ''' </summary>
    Private Sub WebBrowser1_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        WebBrowser1.ScriptErrorsSuppressed = True
    End Sub


End Class
