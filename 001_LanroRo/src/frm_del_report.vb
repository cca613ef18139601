''' <summary>
''' Every value shown on the delivery report is held in form-level fields that are filled once
''' during Load and read nowhere else in this class, so each load recomputes them from the shared
''' sale values and the settings.
''' </summary>
Public Class frm_del_report
    ''' <summary>
    ''' The sale total as a number; it is added to the tax text to build the grand figure from which
    ''' the round-off is taken.
    ''' </summary>
    Dim ttl As Double = 0
    ''' <summary>
    ''' Text forms of the sale, tax and party values. Most are later wrapped in a report parameter
    ''' through ToString, so each of those must be non-Nothing by then or that call throws.
    ''' </summary>
    Dim inv, r, cr, pd, info, term, gnd, grd, rnd, gndt, bl_dt, cgst, sgst, gst_amt, vn, plc, gtn, igst As String
    Dim cn, cadd, cst, ccd As String
    Dim sn, sadd As String
    Dim gsn1, amtw1, gdtl, tdat As String
    Dim shopnam, shopaddr, shopcon, shopgst As String
    ''' <summary>
    ''' There is one report parameter per value, named after its field with a trailing p, or with an
    ''' sh prefix for the shop fields. The names given to the constructors must match parameters
    ''' declared in every layout's report definition.
    ''' </summary>
    Dim invp, rp, crp, pdp, infop, termp, rndp, grdp As Microsoft.Reporting.WinForms.ReportParameter
    Dim shnam, shadr, shcon, shgst As Microsoft.Reporting.WinForms.ReportParameter
    Dim gtnp, bl_dtp, vnp, plcp, cnp, caddp, snp, saddp As Microsoft.Reporting.WinForms.ReportParameter
    Dim cgstp, sgstp, igstp, cstp, ccdp, gsn1p, ttlp, gndtp, gst_amtp, amtw1p, tdatp As Microsoft.Reporting.WinForms.ReportParameter
    ''' <summary>
    ''' Load reads the sold rows and works out the round-off and the amount in words. It fills
    ''' placeholders for blank settings and builds every parameter once, then pushes them to
    ''' whichever of the five viewers the rpt_select setting names.
    ''' </summary>
    Private Sub frm_del_report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A new typed table is created on each load, so rows from an earlier load are never mixed
        ' in.
        Dim dt_res As dt_easysell.report_tableDataTable = New dt_easysell.report_tableDataTable()
        ' The rows must already exist in sal_temp.xml in the current working directory; a missing
        ' file makes ReadXml throw before any report is set up.
        dt_res.ReadXml("sal_temp.xml")
        report_tableBindingSource.DataSource = dt_res
        ' The file is deleted as soon as its rows are in memory. The form can therefore load only
        ' once per written file, and opening it again without a new file fails at ReadXml above.
        My.Computer.FileSystem.DeleteFile("sal_temp.xml")
        gst_amt = tl_gst
        bl_dt = inv_dt.ToShortDateString
        inv = invc
        ttl = (tot)
        ' Adding a String to a Double makes Visual Basic convert the tax text to a number and add
        ' numerically rather than join the text. Tax "18.5" with a total of 100 gives 118.5,
        ' stored back as the text "118.5", and tax text that is not numeric makes this line throw.
        gnd = ((gst_amt) + (ttl))
        Dim k As String = gnd
        ' The round-off is "0." followed by the digits after the decimal point of that sum:
        ' "118.5" gives rnd "0.5", while a whole sum such as "118" gives "0.0". This depends on
        ' the number-to-text conversion writing "." as the separator; under a culture that writes
        ' a comma the check fails and rnd is always "0.0".
        If gnd.Contains(".") Then
            ' The text contains a point here, so Split returns at least two pieces and arr(1)
            ' always exists.
            Dim arr = k.Split(".")
            If (arr.Length > 0) Then
                rnd = "0." + arr(1)
            Else
                rnd = "0.0"
            End If
        Else
            rnd = "0.0"
        End If
        ' The remaining sale values are copied from shared values into the fields; none of them is
        ' checked here except those given defaults below.
        pd = paid
        cr = easysell_class.credit
        grd = grndsal
        vn = vh_no
        plc = place
        gtn = gst_no
        cgst = easysell_class.cgst
        sgst = easysell_class.sgst
        igst = igs
        cadd = c_add
        cn = c_nm
        cst = c_st
        ccd = c_scd
        sn = s_nm
        sadd = s_add
        info = easysell_class.info
        ' gtn and gsn1 both take the same gst_no value, so their two report parameters always
        ' carry the same number and the same "N.A" default.
        gsn1 = gst_no
        ' The shop header values and terms come from user settings. Each blank one is replaced
        ' below with placeholder text, so these parameters never receive an empty string.
        shopnam = My.Settings.shop_name
        shopaddr = My.Settings.address
        shopgst = My.Settings.gst_no
        shopcon = My.Settings.contact
        term = My.Settings.term
        r = My.Settings.cur_symbol
        ' The currency symbol falls back to "Rs." when the setting is blank.
        If r = "" Then
            r = "Rs."
        End If
        If shopnam = "" Then
            shopnam = "ShopName"
        End If
        If term = "" Then
            term = "N.A."
        End If
        If shopaddr = "" Then
            shopaddr = "Address"
        End If
        If shopgst = "" Then
            shopgst = "N.A."
        End If
        If shopcon = "" Then
            shopcon = "Mobile"
        End If
        ' Val reads the leading number of grd, giving 0 for text that is not numeric, and CStr
        ' turns it back into a string. Sale_Reports.NumberToText then turns that into words.
        ' "Rupees Only" is appended with no space, so any separation must come from the words
        ' returned.
        amtw1 = Sale_Reports.NumberToText(CStr(Val(grd))) & "Rupees Only"
        ' The print timestamp is day/month/year with 24-hour time, taken when the form loads.
        tdat = Date.Now.ToString("dd/MM/yyyy H:mm:ss")
        If amtw1 = "" Then
            amtw1 = "N.A."
        End If
        ' Only tax values without a decimal point are run through Format, with a style built from
        ' the value plus ".00"; values that already contain a point go to the report unchanged.
        If cgst.Contains(".") Then
        Else
            cgst = Format(cgst, (cgst) + ".00")
        End If
        If sgst.Contains(".") Then
        Else
            sgst = Format(sgst, (sgst) + ".00")
        End If
        ' igst is a String compared with the number 0, so Visual Basic compares them as numbers:
        ' "0", "0.0" and "0.00" all count as zero and become "0.00", and any other value is left
        ' as it is.
        If igst = 0 Then
            igst = "0.00"
        Else
        End If
        ' Blank gtn, gsn1, cst and sadd become "N.A", whereas cn, cadd, vn, plc and ccd get no
        ' default and go to the report as they are.
        If gtn = "" Then
            gtn = "N.A"
        End If
        If gsn1 = "" Then
            gsn1 = "N.A"
        End If
        If cst = "" Then
            cst = "N.A"
        End If
        If sadd = "" Then
            sadd = "N.A"
        End If

        ' Every parameter is built once here and shared by all layouts. Because ToString is called
        ' on each field, a Nothing field throws here before any viewer is touched.
        gtnp = New Microsoft.Reporting.WinForms.ReportParameter("gtnp", gtn.ToString)
        bl_dtp = New Microsoft.Reporting.WinForms.ReportParameter("bl_dtp", bl_dt.ToString)
        vnp = New Microsoft.Reporting.WinForms.ReportParameter("vnp", vn.ToString)
        plcp = New Microsoft.Reporting.WinForms.ReportParameter("plcp", plc.ToString)

        cnp = New Microsoft.Reporting.WinForms.ReportParameter("cnp", cn.ToString)
        caddp = New Microsoft.Reporting.WinForms.ReportParameter("caddp", cadd.ToString)

        snp = New Microsoft.Reporting.WinForms.ReportParameter("snp", sn.ToString)
        saddp = New Microsoft.Reporting.WinForms.ReportParameter("saddp", sadd.ToString)

        cgstp = New Microsoft.Reporting.WinForms.ReportParameter("cgstp", cgst.ToString)
        sgstp = New Microsoft.Reporting.WinForms.ReportParameter("sgstp", sgst.ToString)
        cstp = New Microsoft.Reporting.WinForms.ReportParameter("cstp", cst.ToString)
        ccdp = New Microsoft.Reporting.WinForms.ReportParameter("ccdp", ccd.ToString)
        gsn1p = New Microsoft.Reporting.WinForms.ReportParameter("gsn1p", gsn1.ToString)
        ' ttl is a Double, so its text is the plain number form for the current culture; 100
        ' becomes "100" with no decimals, unlike the padded tax values.
        ttlp = New Microsoft.Reporting.WinForms.ReportParameter("ttlp", ttl.ToString)
        infop = New Microsoft.Reporting.WinForms.ReportParameter("infop", info.ToString)
        gst_amtp = New Microsoft.Reporting.WinForms.ReportParameter("gst_amtp", gst_amt.ToString)
        amtw1p = New Microsoft.Reporting.WinForms.ReportParameter("amtw1p", amtw1.ToString)
        tdatp = New Microsoft.Reporting.WinForms.ReportParameter("tdatp", tdat.ToString)
        igstp = New Microsoft.Reporting.WinForms.ReportParameter("igstp", igst.ToString)

        shnam = New Microsoft.Reporting.WinForms.ReportParameter("shnam", shopnam.ToString)
        shadr = New Microsoft.Reporting.WinForms.ReportParameter("shadr", shopaddr.ToString)
        shcon = New Microsoft.Reporting.WinForms.ReportParameter("shcon", shopcon.ToString)
        shgst = New Microsoft.Reporting.WinForms.ReportParameter("shgst", shopgst.ToString)

        invp = New Microsoft.Reporting.WinForms.ReportParameter("invp", inv.ToString)
        rndp = New Microsoft.Reporting.WinForms.ReportParameter("rndp", rnd.ToString)
        grdp = New Microsoft.Reporting.WinForms.ReportParameter("grdp", grd.ToString)
        termp = New Microsoft.Reporting.WinForms.ReportParameter("termp", term.ToString)
        pdp = New Microsoft.Reporting.WinForms.ReportParameter("pdp", pd.ToString)
        crp = New Microsoft.Reporting.WinForms.ReportParameter("crp", cr.ToString)
        rp = New Microsoft.Reporting.WinForms.ReportParameter("rp", r.ToString)

        ' rpt_select picks the layout by its text, "1" to "5". Any other value matches no branch,
        ' so no viewer is hidden, given parameters or refreshed.
        If My.Settings.rpt_select = "1" Then
            ' hide_rpts must run first: all five viewers fill the same area, so hiding them all
            ' and then showing one leaves only the chosen layout visible.
            hide_rpts()
            ReportViewer1.Show()

            ' Each SetParameters call passes one parameter by name, so the order of calls does not
            ' matter. Every name must be declared in the layout's report definition or the call
            ' throws, and all five branches set the same thirty parameters in different orders.
            Me.ReportViewer1.LocalReport.SetParameters(rp)
            Me.ReportViewer1.LocalReport.SetParameters(infop)

            Me.ReportViewer1.LocalReport.SetParameters(pdp)
            Me.ReportViewer1.LocalReport.SetParameters(crp)
            Me.ReportViewer1.LocalReport.SetParameters(termp)
            Me.ReportViewer1.LocalReport.SetParameters(grdp)
            Me.ReportViewer1.LocalReport.SetParameters(rndp)
            Me.ReportViewer1.LocalReport.SetParameters(invp)
            Me.ReportViewer1.LocalReport.SetParameters(shgst)
            Me.ReportViewer1.LocalReport.SetParameters(shcon)
            Me.ReportViewer1.LocalReport.SetParameters(shadr)
            Me.ReportViewer1.LocalReport.SetParameters(shnam)

            Me.ReportViewer1.LocalReport.SetParameters(gtnp)
            Me.ReportViewer1.LocalReport.SetParameters(bl_dtp)
            Me.ReportViewer1.LocalReport.SetParameters(plcp)
            Me.ReportViewer1.LocalReport.SetParameters(vnp)
            Me.ReportViewer1.LocalReport.SetParameters(caddp)
            Me.ReportViewer1.LocalReport.SetParameters(igstp)
            Me.ReportViewer1.LocalReport.SetParameters(tdatp)
            Me.ReportViewer1.LocalReport.SetParameters(amtw1p)
            Me.ReportViewer1.LocalReport.SetParameters(gst_amtp)
            Me.ReportViewer1.LocalReport.SetParameters(ttlp)
            Me.ReportViewer1.LocalReport.SetParameters(gsn1p)
            Me.ReportViewer1.LocalReport.SetParameters(ccdp)
            Me.ReportViewer1.LocalReport.SetParameters(cstp)
            Me.ReportViewer1.LocalReport.SetParameters(sgstp)
            Me.ReportViewer1.LocalReport.SetParameters(cgstp)
            Me.ReportViewer1.LocalReport.SetParameters(saddp)
            Me.ReportViewer1.LocalReport.SetParameters(snp)
            Me.ReportViewer1.LocalReport.SetParameters(cnp)
            ' RefreshReport comes last, so the report renders once with the full set of parameters
            ' and the rows bound through report_tableBindingSource.
            Me.ReportViewer1.RefreshReport()
            ' Only layout 1 sets this shared flag; the other four layouts leave easysell_class.rep
            ' as it was.
            easysell_class.rep = True
        ElseIf My.Settings.rpt_select = "2" Then
            hide_rpts()
            ReportViewer2.Show()

            Me.ReportViewer2.LocalReport.SetParameters(rp)
            Me.ReportViewer2.LocalReport.SetParameters(infop)

            Me.ReportViewer2.LocalReport.SetParameters(pdp)
            Me.ReportViewer2.LocalReport.SetParameters(crp)
            Me.ReportViewer2.LocalReport.SetParameters(grdp)
            Me.ReportViewer2.LocalReport.SetParameters(invp)
            Me.ReportViewer2.LocalReport.SetParameters(shgst)
            Me.ReportViewer2.LocalReport.SetParameters(shcon)
            Me.ReportViewer2.LocalReport.SetParameters(shadr)
            Me.ReportViewer2.LocalReport.SetParameters(shnam)

            Me.ReportViewer2.LocalReport.SetParameters(gtnp)
            Me.ReportViewer2.LocalReport.SetParameters(bl_dtp)
            Me.ReportViewer2.LocalReport.SetParameters(plcp)
            Me.ReportViewer2.LocalReport.SetParameters(vnp)
            Me.ReportViewer2.LocalReport.SetParameters(caddp)
            Me.ReportViewer2.LocalReport.SetParameters(igstp)
            Me.ReportViewer2.LocalReport.SetParameters(ttlp)
            Me.ReportViewer2.LocalReport.SetParameters(gsn1p)
            Me.ReportViewer2.LocalReport.SetParameters(sgstp)
            Me.ReportViewer2.LocalReport.SetParameters(cgstp)

            Me.ReportViewer2.LocalReport.SetParameters(saddp)
            Me.ReportViewer2.LocalReport.SetParameters(snp)
            Me.ReportViewer2.LocalReport.SetParameters(cnp)
            Me.ReportViewer2.LocalReport.SetParameters(ccdp)
            Me.ReportViewer2.LocalReport.SetParameters(cstp)
            Me.ReportViewer2.LocalReport.SetParameters(tdatp)
            Me.ReportViewer2.LocalReport.SetParameters(amtw1p)

            Me.ReportViewer2.LocalReport.SetParameters(gst_amtp)
            Me.ReportViewer2.LocalReport.SetParameters(termp)
            Me.ReportViewer2.LocalReport.SetParameters(rndp)
            Me.ReportViewer2.RefreshReport()
        ElseIf My.Settings.rpt_select = "3" Then
            hide_rpts()
            ReportViewer3.Show()
            Me.ReportViewer3.LocalReport.SetParameters(rp)
            Me.ReportViewer3.LocalReport.SetParameters(infop)

            Me.ReportViewer3.LocalReport.SetParameters(pdp)
            Me.ReportViewer3.LocalReport.SetParameters(crp)
            Me.ReportViewer3.LocalReport.SetParameters(grdp)
            Me.ReportViewer3.LocalReport.SetParameters(invp)

            Me.ReportViewer3.LocalReport.SetParameters(shgst)
            Me.ReportViewer3.LocalReport.SetParameters(shcon)
            Me.ReportViewer3.LocalReport.SetParameters(shadr)
            Me.ReportViewer3.LocalReport.SetParameters(shnam)

            Me.ReportViewer3.LocalReport.SetParameters(gtnp)
            Me.ReportViewer3.LocalReport.SetParameters(bl_dtp)
            Me.ReportViewer3.LocalReport.SetParameters(plcp)
            Me.ReportViewer3.LocalReport.SetParameters(vnp)
            Me.ReportViewer3.LocalReport.SetParameters(caddp)
            Me.ReportViewer3.LocalReport.SetParameters(igstp)
            Me.ReportViewer3.LocalReport.SetParameters(ttlp)
            Me.ReportViewer3.LocalReport.SetParameters(gsn1p)
            Me.ReportViewer3.LocalReport.SetParameters(sgstp)
            Me.ReportViewer3.LocalReport.SetParameters(cgstp)
            Me.ReportViewer3.LocalReport.SetParameters(saddp)
            Me.ReportViewer3.LocalReport.SetParameters(snp)
            Me.ReportViewer3.LocalReport.SetParameters(cnp)
            Me.ReportViewer3.LocalReport.SetParameters(ccdp)
            Me.ReportViewer3.LocalReport.SetParameters(cstp)
            Me.ReportViewer3.LocalReport.SetParameters(tdatp)
            Me.ReportViewer3.LocalReport.SetParameters(amtw1p)
            Me.ReportViewer3.LocalReport.SetParameters(gst_amtp)
            Me.ReportViewer3.LocalReport.SetParameters(termp)
            Me.ReportViewer3.LocalReport.SetParameters(rndp)
            Me.ReportViewer3.RefreshReport()
        ElseIf My.Settings.rpt_select = "4" Then
            hide_rpts()
            ReportViewer4.Show()
            Me.ReportViewer4.LocalReport.SetParameters(rp)
            Me.ReportViewer4.LocalReport.SetParameters(infop)

            Me.ReportViewer4.LocalReport.SetParameters(pdp)
            Me.ReportViewer4.LocalReport.SetParameters(crp)
            Me.ReportViewer4.LocalReport.SetParameters(grdp)
            Me.ReportViewer4.LocalReport.SetParameters(invp)

            Me.ReportViewer4.LocalReport.SetParameters(shgst)
            Me.ReportViewer4.LocalReport.SetParameters(shcon)
            Me.ReportViewer4.LocalReport.SetParameters(shadr)
            Me.ReportViewer4.LocalReport.SetParameters(shnam)

            Me.ReportViewer4.LocalReport.SetParameters(gtnp)
            Me.ReportViewer4.LocalReport.SetParameters(bl_dtp)
            Me.ReportViewer4.LocalReport.SetParameters(plcp)
            Me.ReportViewer4.LocalReport.SetParameters(vnp)
            Me.ReportViewer4.LocalReport.SetParameters(caddp)
            Me.ReportViewer4.LocalReport.SetParameters(igstp)
            Me.ReportViewer4.LocalReport.SetParameters(ttlp)
            Me.ReportViewer4.LocalReport.SetParameters(gsn1p)
            Me.ReportViewer4.LocalReport.SetParameters(sgstp)
            Me.ReportViewer4.LocalReport.SetParameters(cgstp)
            Me.ReportViewer4.LocalReport.SetParameters(saddp)
            Me.ReportViewer4.LocalReport.SetParameters(snp)
            Me.ReportViewer4.LocalReport.SetParameters(cnp)
            Me.ReportViewer4.LocalReport.SetParameters(ccdp)
            Me.ReportViewer4.LocalReport.SetParameters(cstp)
            Me.ReportViewer4.LocalReport.SetParameters(tdatp)
            Me.ReportViewer4.LocalReport.SetParameters(amtw1p)
            Me.ReportViewer4.LocalReport.SetParameters(gst_amtp)
            Me.ReportViewer4.LocalReport.SetParameters(termp)
            Me.ReportViewer4.LocalReport.SetParameters(rndp)
            Me.ReportViewer4.RefreshReport()
        ElseIf My.Settings.rpt_select = "5" Then
            hide_rpts()
            ReportViewer5.Show()
            Me.report_tableBindingSource.DataSource = dt_res

            Me.ReportViewer5.LocalReport.SetParameters(rp)
            Me.ReportViewer5.LocalReport.SetParameters(infop)

            Me.ReportViewer5.LocalReport.SetParameters(pdp)
            Me.ReportViewer5.LocalReport.SetParameters(crp)
            Me.ReportViewer5.LocalReport.SetParameters(grdp)
            Me.ReportViewer5.LocalReport.SetParameters(invp)

            Me.ReportViewer5.LocalReport.SetParameters(shgst)
            Me.ReportViewer5.LocalReport.SetParameters(shcon)
            Me.ReportViewer5.LocalReport.SetParameters(shadr)
            Me.ReportViewer5.LocalReport.SetParameters(shnam)

            Me.ReportViewer5.LocalReport.SetParameters(gtnp)
            Me.ReportViewer5.LocalReport.SetParameters(bl_dtp)
            Me.ReportViewer5.LocalReport.SetParameters(plcp)
            Me.ReportViewer5.LocalReport.SetParameters(vnp)
            Me.ReportViewer5.LocalReport.SetParameters(caddp)
            Me.ReportViewer5.LocalReport.SetParameters(igstp)
            Me.ReportViewer5.LocalReport.SetParameters(ttlp)
            Me.ReportViewer5.LocalReport.SetParameters(gsn1p)
            Me.ReportViewer5.LocalReport.SetParameters(sgstp)
            Me.ReportViewer5.LocalReport.SetParameters(cgstp)
            Me.ReportViewer5.LocalReport.SetParameters(saddp)
            Me.ReportViewer5.LocalReport.SetParameters(snp)
            Me.ReportViewer5.LocalReport.SetParameters(cnp)
            Me.ReportViewer5.LocalReport.SetParameters(ccdp)
            Me.ReportViewer5.LocalReport.SetParameters(cstp)
            Me.ReportViewer5.LocalReport.SetParameters(tdatp)
            Me.ReportViewer5.LocalReport.SetParameters(amtw1p)
            Me.ReportViewer5.LocalReport.SetParameters(gst_amtp)
            Me.ReportViewer5.LocalReport.SetParameters(termp)
            Me.ReportViewer5.LocalReport.SetParameters(rndp)
            Me.ReportViewer5.RefreshReport()

        End If
    End Sub

    ''' <summary>
    ''' Hides all five viewers. Load calls it before showing the chosen one, and because all five
    ''' are docked to fill the form, the one shown afterwards is the only one seen.
    ''' </summary>
    Public Sub hide_rpts()
        ReportViewer1.Hide()
        ReportViewer2.Hide()
        ReportViewer3.Hide()
        ReportViewer4.Hide()
        ReportViewer5.Hide()
    End Sub
End Class
