Imports Microsoft.Reporting.WinForms
Public Class Sale_Reports
    ''' <summary>
    ''' ttl and t both receive easysell_class.tot. ttl is a Double, so ttlp later renders it with
    ''' Double formatting. t is a String and only feeds the grand total sum in gndt.
    ''' </summary>
    Dim ttl As Double = 0
    ''' <summary>
    ''' These string fields hold every value the invoice needs. Load fills each one once, and each
    ''' one feeds the ReportParameter of matching name ending in p; the shop fields use the
    ''' sh-prefixed names instead.
    ''' </summary>
    Dim term As String
    Dim r As String
    Dim pd As String
    Dim cr As String
    Dim info As String
    Dim t As String
    Dim inv As String
    Dim rnd As String
    Dim grd As String
    Dim gndt As String
    Dim bl_dt As String
    Dim cgst As String
    Dim sgst As String
    Dim gst_amt As String
    Dim vn As String
    Dim plc As String
    Dim gtn As String
    Dim igst As String
    Dim cn As String
    Dim cadd As String
    Dim cst As String
    Dim ccd As String
    Dim sn As String
    Dim sadd As String
    Dim gsn1 As String
    Dim amtw1 As String
    Dim gdtl As String
    Dim tdat As String
    Dim shopnam As String
    Dim shopaddr As String
    Dim shopcon As String
    Dim shopgst As String
    ''' <summary>
    ''' There is one ReportParameter per value. Each name given to a constructor must be declared in
    ''' whichever .rdlc layout is shown, because LocalReport.SetParameters rejects parameters its
    ''' report does not define.
    ''' </summary>
    Dim termp As ReportParameter
    Dim rp As ReportParameter
    Dim pdp As ReportParameter
    Dim crp As ReportParameter
    Dim infop As ReportParameter
    Dim invp As ReportParameter
    Dim rndp As ReportParameter
    Dim grdp As ReportParameter
    Dim shnam As ReportParameter
    Dim shadr As ReportParameter
    Dim shcon As ReportParameter
    Dim shgst As ReportParameter
    Dim gtnp As ReportParameter
    Dim bl_dtp As ReportParameter
    Dim vnp As ReportParameter
    Dim plcp As ReportParameter
    Dim cnp As ReportParameter
    Dim caddp As ReportParameter
    Dim snp As ReportParameter
    Dim saddp As ReportParameter
    Dim cgstp As ReportParameter
    Dim sgstp As ReportParameter
    Dim igstp As ReportParameter
    Dim cstp As ReportParameter
    Dim ccdp As ReportParameter
    Dim gsn1p As ReportParameter
    Dim ttlp As ReportParameter
    Dim gndtp As ReportParameter
    Dim gst_amtp As ReportParameter
    Dim amtw1p As ReportParameter
    Dim tdatp As ReportParameter

    ''' <summary>
    ''' Load reads the saved sale lines and binds them as the report rows. It copies header values
    ''' from easysell_class, replaces blank shop and customer fields with placeholders, and builds
    ''' the parameters. It then shows exactly one viewer, chosen by rpt_select, and pushes the
    ''' parameters into it. If rpt_select is none of "1" to "5", nothing is hidden or refreshed, and
    ''' all five docked viewers stay visible without parameters.
    ''' </summary>
    Private Sub Sale_Reports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-----------------------------For Report displaying------------------------------------
        '----------------------------Header Part---------------------------------------
        Dim dt As New dt_easysell.report_tableDataTable
        ' The sale lines come from sal_temp.xml under the db_path setting. If the file is missing,
        ' ReadXml throws, and Load stops before any viewer is set up.
        dt.ReadXml(My.Settings.db_path & "/sal_temp.xml")
        ' Every viewer reads its DataSet1 rows through this one binding source, because the
        ' designer pointed all five ReportDataSource values at report_tableBindingSource.
        ' Rebinding it here therefore feeds whichever layout is shown.
        Me.report_tableBindingSource.DataSource = dt
        gst_amt = easysell_class.tl_gst
        bl_dt = easysell_class.inv_dt
        inv = easysell_class.invc
        ttl = easysell_class.tot
        t = easysell_class.tot
        ' The grand total is tax plus total, added as Doubles and stored back as a string. For
        ' example, gst_amt "18" and t "100" give gndt "118", while "18.5" and "100" give "118.5".
        gndt = CDbl(gst_amt) + CDbl(t)
        Dim str As String = gndt
        ' rnd receives the fractional digits of gndt. For "118.5" the split yields {"118","5"}, so
        ' rnd becomes "0.5". A whole number such as "118" has no dot, so rnd becomes "0.0".
        If gndt.Contains(".") = True Then
            Dim arr() As String = str.Split(New Char() {"."c})
            If arr.Length > 0 Then
                rnd = "0." & arr(1)
            Else
                rnd = "0.0"
            End If
        Else
            rnd = "0.0"
        End If
        ' Payment, credit, info and the grand sale amount are read once from easysell_class, so
        ' those members must already be filled when this form loads.
        pd = easysell_class.paid
        cr = easysell_class.credit
        info = easysell_class.info
        grd = easysell_class.grndsal


        vn = easysell_class.vh_no
        plc = easysell_class.place
        gtn = easysell_class.gst_no
        cgst = easysell_class.cgst
        sgst = easysell_class.sgst
        igst = easysell_class.igs
        cadd = easysell_class.c_add
        cn = easysell_class.c_nm
        cst = easysell_class.c_st
        ccd = easysell_class.c_scd

        sn = easysell_class.s_nm
        sadd = easysell_class.s_add
        ' gsn1 copies the same easysell_class.gst_no as gtn. Each gets its own "N.A" fallback
        ' below and goes to the report as a separate parameter, gtnp and gsn1p.
        gsn1 = easysell_class.gst_no


        ' Shop header details come from user settings. Each blank setting is replaced below by a
        ' placeholder, so no header field reaches the report empty. In Visual Basic a Nothing
        ' string also compares equal to "", so unset settings get the same fallbacks.
        shopnam = My.Settings.shop_name
        shopaddr = My.Settings.address
        shopgst = My.Settings.gst_no
        shopcon = My.Settings.contact
        term = My.Settings.term
        ' The currency symbol falls back to "Rs." when the setting is blank.
        r = My.Settings.cur_symbol
        If r = "" Then
            r = "Rs."
        End If
        If shopnam = "" Then
            shopnam = "Beltaren Technology  Pvt. Ltd."
        End If
        If shopaddr = "" Then
            shopaddr = "Sampleville"
        End If


        If term = "" Then
            term = "N.A."
        End If

        If shopgst = "" Then
            shopgst = "N.A."
        End If

        If shopcon = "" Then
            shopcon = "-"
        End If
        ' Val reads the leading number in grd, and CInt then rounds it to a whole number. For
        ' example, grd "1250.75" becomes 1251, which NumberToText turns into "One Thousand Two
        ' Hundreds Fifty One ", and the suffix then completes "One Thousand Two Hundreds Fifty One
        ' Rupees Only". A zero amount yields just "Rupees Only".
        amtw1 = NumberToText(CInt(CStr(Val(grd)))) & "Rupees Only"
        ' tdat is the print date taken from the clock in dd/MM/yyyy form, kept apart from bl_dt,
        ' the invoice date supplied by easysell_class.
        tdat = DateTime.Now.ToString("dd/MM/yyyy")

        If amtw1 = "" Then
            amtw1 = "N.A."
        End If
        ' A tax amount that already contains a decimal point is left as it is; only a value
        ' without one is passed through Format.
        If cgst.Contains(".") = True Then

        Else
            cgst = Format(cgst, cgst & ".00")
        End If
        If sgst.Contains(".") = True Then

        Else
            sgst = Format(sgst, sgst & ".00")
        End If
        If igst = 0 Then
            igst = "0.00"
        End If
        ' These customer and GST fallbacks read "N.A" with no final dot, unlike the "N.A." used
        ' for the shop fields. The report prints whichever string it receives.
        If gtn = "" Then
            gtn = "N.A"
        End If
        If gsn1 = "" Then
            gsn1 = "N.A"
        End If
        If gndt.Contains(".") = True Then

        Else
            gndt = Format(gndt, gndt & ".00")
        End If
        If cst = "" Then
            cst = "N.A"
        End If
        If sadd = "" Then
            sadd = "N.A"
        End If
        ' Every field reaching a ToString call here must be non-Nothing, since calling ToString on
        ' Nothing throws. The values copied straight from easysell_class without a fallback, such
        ' as vn, plc, cn and cadd, depend on that class having set them.
        gtnp = New ReportParameter("gtnp", gtn.ToString)
        bl_dtp = New ReportParameter("bl_dtp", bl_dt.ToString)
        vnp = New ReportParameter("vnp", vn.ToString)
        plcp = New ReportParameter("plcp", plc.ToString)
        cnp = New ReportParameter("cnp", cn.ToString)
        caddp = New ReportParameter("caddp", cadd.ToString)
        snp = New ReportParameter("snp", sn.ToString)
        saddp = New ReportParameter("saddp", sadd.ToString)
        cgstp = New ReportParameter("cgstp", cgst.ToString)
        sgstp = New ReportParameter("sgstp", sgst.ToString)
        cstp = New ReportParameter("cstp", cst.ToString)
        ccdp = New ReportParameter("ccdp", ccd.ToString)
        gsn1p = New ReportParameter("gsn1p", gsn1.ToString)
        ' ttl goes out through Double.ToString, so 100 prints as "100" and 100.5 as "100.5", with
        ' no fixed number of decimals.
        ttlp = New ReportParameter("ttlp", ttl.ToString)
        gst_amtp = New ReportParameter("gst_amtp", gst_amt.ToString)
        amtw1p = New ReportParameter("amtw1p", amtw1.ToString)
        tdatp = New ReportParameter("tdatp", tdat.ToString)
        igstp = New ReportParameter("igstp", igst.ToString)

        shnam = New ReportParameter("shnam", shopnam.ToString)
        shadr = New ReportParameter("shadr", shopaddr.ToString)
        shcon = New ReportParameter("shcon", shopcon.ToString)
        shgst = New ReportParameter("shgst", shopgst.ToString)
        invp = New ReportParameter("invp", inv.ToString)
        rndp = New ReportParameter("rndp", rnd.ToString)
        grdp = New ReportParameter("grdp", grd.ToString)
        termp = New ReportParameter("termp", term.ToString)
        pdp = New ReportParameter("pdp", pd.ToString)
        crp = New ReportParameter("crp", cr.ToString)
        infop = New ReportParameter("infop", info.ToString)
        rp = New ReportParameter("rp", r.ToString)
        ' The layout is chosen by the rpt_select setting, compared as the text "1" to "5". The
        ' designer docks all five viewers to Fill at the same spot, so hide_rpts runs first and
        ' only the viewer shown next is visible.
        If My.Settings.rpt_select = "1" Then
            hide_rpts()
            Me.ReportViewer1.Show()
            With Me.ReportViewer1.LocalReport
                ' Each SetParameters call hands one value to this layout. All five branches pass
                ' the same thirty parameters in different orders; since parameters are set by
                ' name, the order has no effect.
                .SetParameters(rp)
                .SetParameters(infop)
                .SetParameters(pdp)
                .SetParameters(crp)
                .SetParameters(termp)
                .SetParameters(grdp)
                .SetParameters(rndp)
                .SetParameters(invp)
                .SetParameters(shgst)
                .SetParameters(shcon)
                .SetParameters(shadr)
                .SetParameters(shnam)
                .SetParameters(gtnp)
                .SetParameters(bl_dtp)
                .SetParameters(plcp)
                .SetParameters(vnp)
                .SetParameters(caddp)
                .SetParameters(igstp)
                .SetParameters(tdatp)
                .SetParameters(amtw1p)
                .SetParameters(gst_amtp)
                .SetParameters(ttlp)
                .SetParameters(gsn1p)
                .SetParameters(ccdp)
                .SetParameters(cstp)
                .SetParameters(sgstp)
                .SetParameters(cgstp)
                .SetParameters(saddp)
                .SetParameters(snp)
                .SetParameters(cnp)
            End With



            ' RefreshReport runs after every parameter is set, so the render uses the values just
            ' supplied.
            Me.ReportViewer1.RefreshReport()
            ' Only this first layout sets easysell_class.rep to True; the other four branches
            ' leave it as it was.
            easysell_class.rep = True
        ElseIf My.Settings.rpt_select = "2" Then
            hide_rpts()
            Me.ReportViewer2.Show()
            With Me.ReportViewer2.LocalReport
                .SetParameters(rp)
                .SetParameters(infop)
                .SetParameters(pdp)
                .SetParameters(crp)
                .SetParameters(grdp)
                .SetParameters(invp)
                .SetParameters(shgst)
                .SetParameters(shcon)
                .SetParameters(shadr)
                .SetParameters(shnam)
                .SetParameters(gtnp)
                .SetParameters(bl_dtp)
                .SetParameters(plcp)
                .SetParameters(vnp)
                .SetParameters(caddp)
                .SetParameters(igstp)
                .SetParameters(ttlp)
                .SetParameters(gsn1p)
                .SetParameters(sgstp)
                .SetParameters(cgstp)
                .SetParameters(saddp)
                .SetParameters(snp)
                .SetParameters(cnp)
                .SetParameters(ccdp)
                .SetParameters(cstp)
                .SetParameters(tdatp)
                .SetParameters(amtw1p)
                .SetParameters(gst_amtp)
                .SetParameters(termp)
                .SetParameters(rndp)
            End With
            Me.ReportViewer2.RefreshReport()
        ElseIf My.Settings.rpt_select = "3" Then
            hide_rpts()
            Me.ReportViewer3.Show()
            With Me.ReportViewer3.LocalReport
                .SetParameters(rp)
                .SetParameters(infop)
                .SetParameters(pdp)
                .SetParameters(crp)
                .SetParameters(grdp)
                .SetParameters(invp)
                .SetParameters(shgst)
                .SetParameters(shcon)
                .SetParameters(shadr)
                .SetParameters(shnam)
                .SetParameters(gtnp)
                .SetParameters(bl_dtp)
                .SetParameters(plcp)
                .SetParameters(vnp)
                .SetParameters(caddp)
                .SetParameters(igstp)
                .SetParameters(ttlp)
                .SetParameters(gsn1p)
                .SetParameters(sgstp)
                .SetParameters(cgstp)
                .SetParameters(saddp)
                .SetParameters(snp)
                .SetParameters(cnp)
                .SetParameters(ccdp)
                .SetParameters(cstp)
                .SetParameters(tdatp)
                .SetParameters(amtw1p)
                .SetParameters(gst_amtp)
                .SetParameters(termp)
                .SetParameters(rndp)
            End With
            Me.ReportViewer3.RefreshReport()
        ElseIf My.Settings.rpt_select = "4" Then
            hide_rpts()
            Me.ReportViewer4.Show()
            With Me.ReportViewer4.LocalReport
                .SetParameters(rp)
                .SetParameters(infop)
                .SetParameters(pdp)
                .SetParameters(crp)
                .SetParameters(grdp)
                .SetParameters(invp)
                .SetParameters(shgst)
                .SetParameters(shcon)
                .SetParameters(shadr)
                .SetParameters(shnam)
                .SetParameters(gtnp)
                .SetParameters(bl_dtp)
                .SetParameters(plcp)
                .SetParameters(vnp)
                .SetParameters(caddp)
                .SetParameters(igstp)
                .SetParameters(ttlp)
                .SetParameters(gsn1p)
                .SetParameters(sgstp)
                .SetParameters(cgstp)
                .SetParameters(saddp)
                .SetParameters(snp)
                .SetParameters(cnp)
                .SetParameters(ccdp)
                .SetParameters(cstp)
                .SetParameters(tdatp)
                .SetParameters(amtw1p)
                .SetParameters(gst_amtp)
                .SetParameters(termp)
                .SetParameters(rndp)
            End With
            Me.ReportViewer4.RefreshReport()
        ElseIf My.Settings.rpt_select = "5" Then
            hide_rpts()
            Me.ReportViewer5.Show()
            Me.report_tableBindingSource.DataSource = dt
            With Me.ReportViewer5.LocalReport
                .SetParameters(rp)
                .SetParameters(infop)
                .SetParameters(pdp)
                .SetParameters(crp)
                .SetParameters(grdp)
                .SetParameters(invp)
                .SetParameters(shgst)
                .SetParameters(shcon)
                .SetParameters(shadr)
                .SetParameters(shnam)
                .SetParameters(gtnp)
                .SetParameters(bl_dtp)
                .SetParameters(plcp)
                .SetParameters(vnp)
                .SetParameters(caddp)
                .SetParameters(igstp)
                .SetParameters(ttlp)
                .SetParameters(gsn1p)
                .SetParameters(sgstp)
                .SetParameters(cgstp)
                .SetParameters(saddp)
                .SetParameters(snp)
                .SetParameters(cnp)
                .SetParameters(ccdp)
                .SetParameters(cstp)
                .SetParameters(tdatp)
                .SetParameters(amtw1p)
                .SetParameters(gst_amtp)
                .SetParameters(termp)
                .SetParameters(rndp)
            End With
            Me.ReportViewer5.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' NumberToText writes the leading group of n as words and recurses on the remainder. Zero
    ''' returns "", so empty groups add nothing, and every word ends with a space, which lets
    ''' callers append text directly. From 100000 upward it groups in lakhs. For example, 1251 gives
    ''' "One Thousand " plus the words for 251, which give "Two Hundreds " plus "Fifty One ".
    ''' </summary>
    Public Function NumberToText(ByVal n As Integer) As String
        Select Case n
            Case 0
                Return ""
            Case 1 To 19
                Dim arr() As String = {"One", "Two", "Three", "Four", _
                "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", _
                "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", _
                "Nineteen"}
                ' The array is indexed from zero, so n - 1 maps 1 to "One" and 19 to "Nineteen".
                Return arr(n - 1) + " "
            Case 20 To 99
                Dim arr() As String = {"Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}
                ' Integer division picks the tens word: 47 gives 47 \ 10 - 2 = 2, which is
                ' "Forty", and the remainder 7 adds "Seven ", giving "Forty Seven ".
                Return arr(n \ 10 - 2) + " " + NumberToText(n Mod 10)
            Case 100 To 199
                Return "One Hundred " + NumberToText(n Mod 100)
            Case 200 To 999
                ' 350 gives "Three " from 350 \ 100, then "Hundreds ", then "Fifty " from 50,
                ' while the units 0 add nothing: "Three Hundreds Fifty ".
                Return NumberToText(n \ 100) + "Hundreds " + NumberToText(n Mod 100)
            Case 1000 To 1999
                Return "One Thousand " + NumberToText(n Mod 1000)
            Case 2000 To 99999
                ' 45000 gives "Forty Five " from 45000 \ 1000, then "Thousands ", and the
                ' remainder 0 adds nothing.
                Return NumberToText(n \ 1000) + "Thousands " + NumberToText(n Mod 1000)
            Case 100000 To 199999
                Return "One Lakh " + NumberToText(n Mod 100000)
            Case 200000 To 9999999
                ' 250000 gives "Two Lakh " followed by the words for 50000, "Fifty Thousands ".
                ' 5000000 gives "Fifty Lakh ", because the lakh count 50 is itself put into words.
                Return NumberToText(n \ 100000) + "Lakh " + NumberToText(n Mod 100000)
            Case 1000000 To 1999999
                Return "One Million " + NumberToText(n Mod 1000000)
            Case 1000000 To 999999999
                Return NumberToText(n \ 1000000) + "Millions " + NumberToText(n Mod 1000000)
            Case 1000000000 To 1999999999
                Return "One Billion " + NumberToText(n Mod 1000000000)
            Case Else
                Return NumberToText(n \ 1000000000) + "Billion " + NumberToText(n Mod 1000000000)
        End Select
    End Function
    ''' <summary>
    ''' This hides all five viewers so the caller can then show only the chosen layout. Without it,
    ''' the five viewers, all docked to Fill, would overlap.
    ''' </summary>
    Public Sub hide_rpts()
        Me.ReportViewer1.Hide()
        Me.ReportViewer2.Hide()
        Me.ReportViewer3.Hide()
        Me.ReportViewer4.Hide()
        Me.ReportViewer5.Hide()
    End Sub
End Class
