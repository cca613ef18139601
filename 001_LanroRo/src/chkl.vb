Imports System.Drawing.Printing
''' <summary>
''' Load reads the purchase rows and header values, formats them into report parameters, fills and
''' renders the one viewer picked by rpt_select, and each viewer's RenderingComplete handler then
''' opens the print dialog.
''' </summary>
Public Class chkl
    ''' <summary>
    ''' Plain string copies of the purchase and shop values, cleaned of empty values before they are
    ''' wrapped into the ReportParameter fields of the same name plus "1".
    ''' </summary>
    Dim sgst, cgst, gst_no, gst_no2, inv_dt, tl_gst, igst, s_nm, s_add, s_sta, s_stc, gdtl As String
    Dim amt, amtw1, tdat As String
    Dim shopnam, shopaddr, shopcon, shopgst As String
    ''' <summary>
    ''' One ReportParameter per report field; each viewer receives the same set, so every RDLC
    ''' layout must declare a parameter with each of these names.
    ''' </summary>
    Dim shnam, rp, discp, shadr, shcon, shgst As Microsoft.Reporting.WinForms.ReportParameter
    Dim sgst1, cgst1, gst_no1, inv_dt1, tl_gst1, igs1, s_nm1, s_add1, s_sta1, s_stc1, gdtl1 As Microsoft.Reporting.WinForms.ReportParameter
    Dim amtw, amt1, gst_no3, tdat1 As Microsoft.Reporting.WinForms.ReportParameter
    Private Sub chkl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The rows come from pur_temp.xml under db_path; the file is deleted right after
            ' binding, so each file feeds exactly one report, and a missing file makes ReadXml
            ' throw and Load ends in the Catch with no report rendered.
            Dim dt As New dt_easysell.report_tableDataTable
            dt.ReadXml(My.Settings.db_path + "/pur_temp.xml")
            report_tableBindingSource.DataSource = dt
            My.Computer.FileSystem.DeleteFile(My.Settings.db_path + "/pur_temp.xml")
            ' Header values are copied from ptl_gst, pinv_dt, gtl and the other p-prefixed
            ' members, which must already hold the current purchase when the form loads.
            tl_gst = ptl_gst
            inv_dt = pinv_dt
            gdtl = gtl
            gst_no = pgst_no
            cgst = pcgst
            sgst = psgst
            igst = pigs
            s_add = pc_add
            s_nm = pc_nm
            amt = ttl
            s_sta = pc_st
            s_stc = pc_scd
            ' gst_no2 and shopgst both read the gst_no setting but fall back to different text
            ' ("N.A" and "N.A.").
            gst_no2 = My.Settings.gst_no
            shopnam = My.Settings.shop_name
            shopaddr = My.Settings.address
            shopgst = My.Settings.gst_no
            shopcon = My.Settings.contact
            ' Empty shop settings are replaced with placeholder text so the report header never
            ' shows blanks.
            If shopnam = "" Then
                shopnam = "BeltaRen Technologies Pvt. Ltd."
            End If
            If shopaddr = "" Then
                shopaddr = "Sample City"
            End If
            If shopgst = "" Then
                shopgst = "N.A."
            End If
            If shopcon = "" Then
                shopcon = "--"
            End If

            ' An empty currency symbol is replaced and saved back to settings, so later runs and
            ' the rp parameter below always have a symbol.
            If My.Settings.cur_symbol = "" Then
                My.Settings.cur_symbol = "Rs."
                My.Settings.Save()
            End If
            ' gdtl is parsed with Val and rounded to a whole number by CInt before conversion, so
            ' paise are dropped: "1234.75" becomes 1235 and reads "One Thousand Two Hundreds
            ' Thirty Five " followed by cur_name and " Only".
            amtw1 = NumberToText(CInt(CStr(Val(gdtl)))) + My.Settings.cur_name + " Only"
            If amtw1 = "" Then
                amtw1 = "N.A"
            End If
            ' Print timestamp as day/month/year with a 24-hour hour that has no leading zero.
            tdat = Date.Now.ToString("dd/MM/yyyy H:mm:ss")
            ' Values that already contain a decimal point are left as they are; only whole values
            ' go through Format.
            If cgst.Contains(".") = True Then

            Else
                cgst = Format(cgst, cgst + ".00")
            End If
            If sgst.Contains(".") = True Then

            Else
                sgst = Format(sgst, sgst + ".00")
            End If
            ' igst is compared as a number, so "0" and "0.0" both become "0.00".
            If igst = 0 Then
                igst = "0.00"
            Else

            End If
            If gst_no = "" Then
                gst_no = "N.A"
            End If
            If gst_no2 = "" Then
                gst_no2 = "N.A"
            End If

            If amt.Contains(".") = True Then

            Else
                amt = Format(amt, amt + ".00")
            End If
            If s_stc = "" Then
                s_stc = "N.A"
            End If
            If s_add = "" Then
                s_add = "N.A"
            End If

            ' Every string field must be non-Nothing here, because ToString on Nothing throws and
            ' the Catch then skips all rendering.
            tdat1 = New Microsoft.Reporting.WinForms.ReportParameter("tdat1", tdat.ToString)
            s_nm1 = New Microsoft.Reporting.WinForms.ReportParameter("s_nm1", s_nm.ToString)
            s_add1 = New Microsoft.Reporting.WinForms.ReportParameter("s_add1", s_add.ToString)
            s_sta1 = New Microsoft.Reporting.WinForms.ReportParameter("s_sta1", s_sta.ToString)
            s_stc1 = New Microsoft.Reporting.WinForms.ReportParameter("s_stc1", s_stc.ToString)
            gst_no1 = New Microsoft.Reporting.WinForms.ReportParameter("gst_no1", gst_no.ToString)
            inv_dt1 = New Microsoft.Reporting.WinForms.ReportParameter("inv_dt1", inv_dt.ToString)
            sgst1 = New Microsoft.Reporting.WinForms.ReportParameter("sgst1", sgst.ToString)
            cgst1 = New Microsoft.Reporting.WinForms.ReportParameter("cgst1", cgst.ToString)
            igs1 = New Microsoft.Reporting.WinForms.ReportParameter("igs1", igst.ToString)
            tl_gst1 = New Microsoft.Reporting.WinForms.ReportParameter("tl_gst1", tl_gst.ToString)
            gdtl1 = New Microsoft.Reporting.WinForms.ReportParameter("gdtl1", gdtl.ToString)
            amt1 = New Microsoft.Reporting.WinForms.ReportParameter("amt1", amt.ToString)
            amtw = New Microsoft.Reporting.WinForms.ReportParameter("amtw", amtw1.ToString)
            gst_no3 = New Microsoft.Reporting.WinForms.ReportParameter("gst_no3", gst_no2.ToString)
            shnam = New Microsoft.Reporting.WinForms.ReportParameter("shnam", shopnam.ToString)
            shadr = New Microsoft.Reporting.WinForms.ReportParameter("shadr", shopaddr.ToString)
            shcon = New Microsoft.Reporting.WinForms.ReportParameter("shcon", shopcon.ToString)
            shgst = New Microsoft.Reporting.WinForms.ReportParameter("shgst", shopgst.ToString)
            ' The discount is converted to a string because a report parameter value is text.
            discp = New Microsoft.Reporting.WinForms.ReportParameter("discp", CStr(disc))
            ' Currency symbol shown in the layouts; never empty, thanks to the fallback above.
            rp = New Microsoft.Reporting.WinForms.ReportParameter("rp", My.Settings.cur_symbol)
            ' Only the values "1" to "5" pick a layout; any other value sets no parameters and
            ' renders nothing.
            If My.Settings.rpt_select = "1" Then
                ' All five viewers are docked to fill the same area, so every one is hidden before
                ' the chosen one is shown on top.
                hide_rpts()
                ReportViewer1.Show()
                ReportViewer1.LocalReport.SetParameters(rp)
                ReportViewer1.LocalReport.SetParameters(discp)

                ReportViewer1.LocalReport.SetParameters(shgst)
                ReportViewer1.LocalReport.SetParameters(shcon)
                ReportViewer1.LocalReport.SetParameters(shadr)
                ReportViewer1.LocalReport.SetParameters(shnam)

                ReportViewer1.LocalReport.SetParameters(s_nm1)
                ReportViewer1.LocalReport.SetParameters(s_add1)
                ReportViewer1.LocalReport.SetParameters(s_sta1)
                ReportViewer1.LocalReport.SetParameters(s_stc1)
                ReportViewer1.LocalReport.SetParameters(gst_no1)
                ReportViewer1.LocalReport.SetParameters(inv_dt1)
                ReportViewer1.LocalReport.SetParameters(sgst1)
                ReportViewer1.LocalReport.SetParameters(cgst1)
                ReportViewer1.LocalReport.SetParameters(igs1)
                ReportViewer1.LocalReport.SetParameters(tl_gst1)

                ReportViewer1.LocalReport.SetParameters(gdtl1)
                ReportViewer1.LocalReport.SetParameters(amt1)
                ReportViewer1.LocalReport.SetParameters(amtw)
                ReportViewer1.LocalReport.SetParameters(gst_no3)
                ReportViewer1.LocalReport.SetParameters(tdat1)
                ' Rendering starts only after every parameter is set; finishing it raises
                ' RenderingComplete, which opens the print dialog.
                ReportViewer1.RefreshReport()

            ElseIf My.Settings.rpt_select = "2" Then
                hide_rpts()
                ReportViewer2.Show()

                ReportViewer2.LocalReport.SetParameters(rp)
                ReportViewer2.LocalReport.SetParameters(discp)

                ReportViewer2.LocalReport.SetParameters(shgst)
                ReportViewer2.LocalReport.SetParameters(shcon)
                ReportViewer2.LocalReport.SetParameters(shadr)
                ReportViewer2.LocalReport.SetParameters(shnam)

                ReportViewer2.LocalReport.SetParameters(s_nm1)
                ReportViewer2.LocalReport.SetParameters(s_add1)
                ReportViewer2.LocalReport.SetParameters(s_sta1)
                ReportViewer2.LocalReport.SetParameters(s_stc1)
                ReportViewer2.LocalReport.SetParameters(gst_no1)
                ReportViewer2.LocalReport.SetParameters(inv_dt1)
                ReportViewer2.LocalReport.SetParameters(sgst1)
                ReportViewer2.LocalReport.SetParameters(cgst1)
                ReportViewer2.LocalReport.SetParameters(igs1)
                ReportViewer2.LocalReport.SetParameters(tl_gst1)

                ReportViewer2.LocalReport.SetParameters(gdtl1)
                ReportViewer2.LocalReport.SetParameters(amt1)
                ReportViewer2.LocalReport.SetParameters(amtw)
                ReportViewer2.LocalReport.SetParameters(gst_no3)
                ReportViewer2.LocalReport.SetParameters(tdat1)
                ReportViewer2.RefreshReport()
            ElseIf My.Settings.rpt_select = "3" Then
                hide_rpts()
                ReportViewer3.Show()
                ReportViewer3.LocalReport.SetParameters(rp)
                ReportViewer3.LocalReport.SetParameters(discp)

                ReportViewer3.LocalReport.SetParameters(shgst)
                ReportViewer3.LocalReport.SetParameters(shcon)
                ReportViewer3.LocalReport.SetParameters(shadr)
                ReportViewer3.LocalReport.SetParameters(shnam)

                ReportViewer3.LocalReport.SetParameters(s_nm1)
                ReportViewer3.LocalReport.SetParameters(s_add1)
                ReportViewer3.LocalReport.SetParameters(s_sta1)
                ReportViewer3.LocalReport.SetParameters(s_stc1)
                ReportViewer3.LocalReport.SetParameters(gst_no1)
                ReportViewer3.LocalReport.SetParameters(inv_dt1)
                ReportViewer3.LocalReport.SetParameters(sgst1)
                ReportViewer3.LocalReport.SetParameters(cgst1)
                ReportViewer3.LocalReport.SetParameters(igs1)
                ReportViewer3.LocalReport.SetParameters(tl_gst1)

                ReportViewer3.LocalReport.SetParameters(gdtl1)
                ReportViewer3.LocalReport.SetParameters(amt1)
                ReportViewer3.LocalReport.SetParameters(amtw)
                ReportViewer3.LocalReport.SetParameters(gst_no3)
                ReportViewer3.LocalReport.SetParameters(tdat1)
                ReportViewer3.RefreshReport()
            ElseIf My.Settings.rpt_select = "4" Then
                hide_rpts()
                ReportViewer4.Show()
                ReportViewer4.LocalReport.SetParameters(rp)
                ReportViewer4.LocalReport.SetParameters(discp)

                ReportViewer4.LocalReport.SetParameters(shgst)
                ReportViewer4.LocalReport.SetParameters(shcon)
                ReportViewer4.LocalReport.SetParameters(shadr)
                ReportViewer4.LocalReport.SetParameters(shnam)

                ReportViewer4.LocalReport.SetParameters(s_nm1)
                ReportViewer4.LocalReport.SetParameters(s_add1)
                ReportViewer4.LocalReport.SetParameters(s_sta1)
                ReportViewer4.LocalReport.SetParameters(s_stc1)
                ReportViewer4.LocalReport.SetParameters(gst_no1)
                ReportViewer4.LocalReport.SetParameters(inv_dt1)
                ReportViewer4.LocalReport.SetParameters(sgst1)
                ReportViewer4.LocalReport.SetParameters(cgst1)
                ReportViewer4.LocalReport.SetParameters(igs1)
                ReportViewer4.LocalReport.SetParameters(tl_gst1)

                ReportViewer4.LocalReport.SetParameters(gdtl1)
                ReportViewer4.LocalReport.SetParameters(amt1)
                ReportViewer4.LocalReport.SetParameters(amtw)
                ReportViewer4.LocalReport.SetParameters(gst_no3)
                ReportViewer4.LocalReport.SetParameters(tdat1)
                ReportViewer4.RefreshReport()
            ElseIf My.Settings.rpt_select = "5" Then
                hide_rpts()
                ReportViewer5.Show()
                ReportViewer5.LocalReport.SetParameters(rp)
                ReportViewer5.LocalReport.SetParameters(discp)

                ReportViewer5.LocalReport.SetParameters(shgst)
                ReportViewer5.LocalReport.SetParameters(shcon)
                ReportViewer5.LocalReport.SetParameters(shadr)
                ReportViewer5.LocalReport.SetParameters(shnam)

                ReportViewer5.LocalReport.SetParameters(s_nm1)
                ReportViewer5.LocalReport.SetParameters(s_add1)
                ReportViewer5.LocalReport.SetParameters(s_sta1)
                ReportViewer5.LocalReport.SetParameters(s_stc1)
                ReportViewer5.LocalReport.SetParameters(gst_no1)
                ReportViewer5.LocalReport.SetParameters(inv_dt1)
                ReportViewer5.LocalReport.SetParameters(sgst1)
                ReportViewer5.LocalReport.SetParameters(cgst1)
                ReportViewer5.LocalReport.SetParameters(igs1)
                ReportViewer5.LocalReport.SetParameters(tl_gst1)

                ReportViewer5.LocalReport.SetParameters(gdtl1)
                ReportViewer5.LocalReport.SetParameters(amt1)
                ReportViewer5.LocalReport.SetParameters(amtw)
                ReportViewer5.LocalReport.SetParameters(gst_no3)
                ReportViewer5.LocalReport.SetParameters(tdat1)
                ReportViewer5.RefreshReport()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    'change number to text
    Public Function NumberToText(ByVal n As Integer) As String

        ' Recursive conversion that names the leading part of n and recurses on the remainder,
        ' using plural scale words such as "Hundreds" and "Thousands" and an Indian "Lakh" step.
        Select Case n

            ' Zero yields nothing, so an empty remainder adds no words: 300 becomes "Three " +
            ' "Hundreds " + "".
            Case 0 : Return ""

            Case 1 To 19

                Dim Ones() As String = {"One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}

                ' The array starts at One, so the index is n - 1: 13 gives Ones(12) = "Thirteen".
                Return Ones(n - 1) + " "

            Case 20 To 99

                Dim Tens() As String = {"Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

                ' 47 gives Tens(4 - 2) = "Forty", then " " and NumberToText(7) = "Seven ".
                Return Tens(n \ 10 - 2) + " " + NumberToText(n Mod 10)

            Case 100 To 199

                Return "One Hundred " + NumberToText(n Mod 100)

            Case 200 To 999

                ' 345 becomes NumberToText(3) + "Hundreds " + NumberToText(45) = "Three Hundreds
                ' Forty Five ".
                Return NumberToText(n \ 100) + "Hundreds " + NumberToText(n Mod 100)

            Case 1000 To 1999

                Return "One Thousand " + NumberToText(n Mod 1000)

            Case 2000 To 99999

                ' The thousands count here runs from 2 to 99 and is itself converted recursively:
                ' 2345 gives "Two Thousands Three Hundreds Forty Five ".
                Return NumberToText(n \ 1000) + "Thousands " + NumberToText(n Mod 1000)

            Case 100000 To 199999

                ' 100000 to 199999 gives "One Lakh " followed by the words for the last five
                ' digits.
                Return "One Lakh " + NumberToText(n Mod 100000)

            Case 200000 To 9999999

                Return NumberToText(n \ 100000) + "Lakh " + NumberToText(n Mod 100000)

            Case 1000000 To 1999999

                Return "One Million " + NumberToText(n Mod 1000000)

            Case 1000000 To 999999999

                Return NumberToText(n \ 1000000) + "Millions " + NumberToText(n Mod 1000000)

            Case 1000000000 To 1999999999

                ' 1000000000 to 1999999999 gives "One Billion " followed by the words for the last
                ' nine digits.
                Return "One Billion " + NumberToText(n Mod 1000000000)

            Case Else

                Return NumberToText(n \ 1000000000) + "Billion " + NumberToText(n Mod 1000000000)

        End Select

    End Function
    ''' <summary>
    ''' Converts an amount string to words three digits at a time, from the leftmost group down,
    ''' carrying the text built so far in wAmount and the group index in nSet through recursive
    ''' calls, then adds the fraction as sub-currency.
    ''' </summary>
    Public Function AmountInWords(ByVal nAmount As String, Optional ByVal wAmount As String = Nothing, Optional ByVal nSet As Object = Nothing) As String

        'Check type of amount 

        If Not IsNumeric(nAmount) Then

            ' Non-numeric input returns this message as the result instead of throwing.
            Return "Please enter numeric values only."

        End If

        'Define variable  
        Dim paisa As String = String.Empty

        'set value of paisa variable with extision 
        If InStr(nAmount, ".") <> 0 Then

            ' paisa keeps the decimal point, so "1234.50" gives ".50", and the integer part left
            ' behind is "1234".
            paisa = nAmount.Substring(nAmount.IndexOf("."))

        End If

        'remove value of paisa from amount

        nAmount = Replace(nAmount, paisa, String.Empty)

        ' A positive integer part converts its leading group here; a zero integer part falls to
        ' the Else branch, which handles only the fraction.
        Dim number As Long = CLng(nAmount)

        If number > 0 Then

            ' nSet is the number of three-digit groups, the digit count divided by 3 and rounded
            ' up: 4 digits give 1.33 and so 2, and 6 digits give exactly 2.
            nSet = IIf((number.ToString.Trim.Length / 3) > (CLng((number.ToString.Trim.Length / 3))), (CLng((number.ToString.Trim.Length / 3)) + 1), CLng((number.ToString.Trim.Length / 3)))

            'Get digit of Hundred,thousand,lakh  
            Dim varVal As Long = CLng(Strings.Left(number.ToString.Trim, number.ToString.Trim.Length - ((nSet - 1) * 3)))
            ' Place value of the leading group: with nSet = 2 it is 1000, so for 1234 varVal is 1
            ' and the part still left is 234.
            Dim varDevide As Long = 10 ^ ((nSet - 1) * 3)
            Dim mods(9) As String
            mods(0) = ""
            mods(1) = "One"
            mods(2) = "Two"
            mods(3) = "Three"
            mods(4) = "Four"
            mods(5) = "Five"
            mods(6) = "Six"
            mods(7) = "Seven"
            mods(8) = "Eight"
            mods(9) = "Nine"
            ' teens(0) is empty because ten itself is handled by multiples(1) when the units digit
            ' is zero.
            Dim teens(9) As String
            teens(0) = ""
            teens(1) = "Eleven"
            teens(2) = "Twelve"
            teens(3) = "Thirteen"
            teens(4) = "Fourteen"
            teens(5) = "Fifteen"
            teens(6) = "Sixteen"
            teens(7) = "Seventeen"
            teens(8) = "Eighteen"
            teens(9) = "Nineteen"
            Dim multiples(9) As String
            multiples(0) = ""
            multiples(1) = "Ten"
            multiples(2) = "Twenty"
            multiples(3) = "Thirty"
            multiples(4) = "Forty"
            multiples(5) = "Fifty"
            multiples(6) = "Sixty"
            multiples(7) = "Seventy"
            multiples(8) = "Eighty"
            multiples(9) = "Ninety"

            ' Indexed by nSet; the last group (nSet = 1) and the unused index 0 carry no scale
            ' word.
            Dim otherGroups(7) As String
            otherGroups(0) = ""
            otherGroups(1) = ""
            otherGroups(2) = "Thousand"
            otherGroups(3) = "Million"
            otherGroups(4) = "Billion"
            otherGroups(5) = "Trillion"
            otherGroups(6) = "Quadrillion"
            otherGroups(7) = "Quintillion"

            ' The leading group (0 to 999) is split into hundreds, tens and units digits, so 234
            ' gives 2, 3 and 4.
            number = varVal

            Dim multiple1 As Integer = CInt(number \ 100)
            number = number Mod 100
            Dim multiple2 As Integer = CInt(number \ 10)
            number = number Mod 10
            Dim mod1 As Integer = CInt(number \ 1)
            If multiple1 > 0 Then wAmount += mods(multiple1) & " Hundred "

            If multiple2 > 0 Then

                ' A tens digit of 1 with a non-zero units digit uses the teens table: 15 gives
                ' "Fifteen".
                If multiple2 = 1 And mod1 > 0 Then

                    wAmount += teens(mod1) & " "

                Else

                    ' Tens and units are joined with a hyphen, so 34 gives "Thirty-Four".
                    wAmount += multiples(multiple2) & IIf(mod1 > 0, "-", " ")
                    If mod1 > 0 Then wAmount += mods(mod1) & " "
                End If

            Else

                If mod1 > 0 Then wAmount += mods(mod1) & " "

            End If

            wAmount += otherGroups(CInt(nSet)) & " "

            ' Recurses on the remainder with the fraction reattached: 1234.50 adds "One Thousand "
            ' and continues with "234.50", and then with "0.50".
            wAmount = AmountInWords(CStr((CLng(nAmount) - (varVal * varDevide))).Trim & paisa, wAmount, nSet - 1)
        Else

            ' When the integer part is zero, the fraction is put back into nAmount so that it can
            ' be read below.
            If Val(nAmount) = 0 Then
                'if not any value after decimal then it use for add value of decimal
                nAmount = nAmount & paisa
                paisa = String.Empty
            End If

            ' The fraction is rounded to two places and scaled to whole sub-units: ".50" becomes
            ' 50.
            If (Math.Round(Val(nAmount), 2) * 100 > 0) Then 'paisa

                ' The text so far plus cur_name and " And " is passed in, so the nested call finds
                ' cur_name and does not add it again; sub_cur_name is then appended, giving
                ' roughly "One Thousand Two Hundred Thirty-Four" + cur_name + "And Fifty" +
                ' sub_cur_name.
                wAmount = Trim(AmountInWords(CStr(Math.Round(Val(nAmount), 2) * 100), wAmount.Trim & " " & My.Settings.cur_name & " And ", 1)) & " " & My.Settings.sub_cur_name

            End If

        End If

        ' An input of zero with no fraction never adds any words, so it returns an empty string.
        If IsNothing(wAmount) Then

            wAmount = String.Empty

        Else

            ' cur_name is appended only if the text does not already contain it, ignoring case.
            wAmount = IIf(InStr(wAmount.Trim.ToLower, My.Settings.cur_name.ToLower) <> 0, wAmount.Trim, wAmount.Trim + " " + My.Settings.cur_name)

        End If

        'Return converted value of amount to words

        Return wAmount

    End Function
    ''' <summary>
    ''' Hides all five stacked viewers; Load calls this before showing the one selected layout.
    ''' </summary>
    Public Sub hide_rpts()
        ReportViewer1.Hide()
        ReportViewer2.Hide()
        ReportViewer3.Hide()
        ReportViewer4.Hide()
        ReportViewer5.Hide()
    End Sub

    ''' <summary>
    ''' Fires each time this viewer finishes rendering, so a refresh in the viewer opens the dialog
    ''' again.
    ''' </summary>
    Private Sub ReportViewer1_RenderingComplete(sender As Object, e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer1.RenderingComplete
        ' The dialog opens only when a default printer is saved; otherwise the report is just
        ' shown.
        If My.Settings.defaultNormalprinter <> "" Then
            ' The saved printer name is preselected in the dialog, and the user can still change
            ' it or cancel.
            Dim dp As New PrinterSettings
            dp.PrinterName = My.Settings.defaultNormalprinter
            ReportViewer1.PrintDialog(dp)
        End If

    End Sub

    ''' <summary>
    ''' Same print step as the first viewer, for layout 2.
    ''' </summary>
    Private Sub ReportViewer2_RenderingComplete(sender As Object, e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer2.RenderingComplete
        If My.Settings.defaultNormalprinter <> "" Then
            Dim dp As New PrinterSettings
            dp.PrinterName = My.Settings.defaultNormalprinter
            ReportViewer2.PrintDialog(dp)
        End If

    End Sub

    ''' <summary>
    ''' Same print step as the first viewer, for layout 3.
    ''' </summary>
    Private Sub ReportViewer3_RenderingComplete(sender As Object, e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer3.RenderingComplete
        If My.Settings.defaultNormalprinter <> "" Then
            Dim dp As New PrinterSettings
            dp.PrinterName = My.Settings.defaultNormalprinter
            ReportViewer3.PrintDialog(dp)
        End If

    End Sub

    ''' <summary>
    ''' Same print step as the first viewer, for layout 4.
    ''' </summary>
    Private Sub ReportViewer4_RenderingComplete(sender As Object, e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer4.RenderingComplete
        If My.Settings.defaultNormalprinter <> "" Then
            Dim dp As New PrinterSettings
            dp.PrinterName = My.Settings.defaultNormalprinter
            ReportViewer4.PrintDialog(dp)
        End If

    End Sub

    ''' <summary>
    ''' Same print step as the first viewer, for layout 5.
    ''' </summary>
    Private Sub ReportViewer5_RenderingComplete(sender As Object, e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer5.RenderingComplete
        If My.Settings.defaultNormalprinter <> "" Then
            Dim dp As New PrinterSettings
            dp.PrinterName = My.Settings.defaultNormalprinter
            ReportViewer5.PrintDialog(dp)
        End If
    End Sub
End Class
