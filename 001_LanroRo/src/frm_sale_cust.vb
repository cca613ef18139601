Imports System.Drawing.Printing

Public Class frm_sale_cust
    ''' <summary>
    ''' ttl is the only numeric field, and keeping it a Double is what makes the + in Load add
    ''' numbers instead of joining text.
    ''' </summary>
    Dim ttl As Double = 0
    ''' <summary>
    ''' Most of these text fields are filled once in Load and paired with a ReportParameter field
    ''' below whose name adds p, for example cgst with cgstp; they hold text because every report
    ''' parameter value is passed as a string.
    ''' </summary>
    Dim inv, r As String
    Dim info, pd, cr, term As String
    Dim gnd, grd, rnd, gndt, bl_dt As String
    Dim cgst, sgst, gst_amt, vn, plc, gtn, igst As String
    Dim cn, cadd, cst, ccd, sn, sadd As String
    Dim gsn1 As String
    Dim amtw1, gdtl, tdat As String
    Dim shopnam, shopaddr, shopcon, shopgst As String

    ''' <summary>
    ''' All parameter objects are built once per load, and the same instances are handed to
    ''' whichever of the five viewers the layout setting picks.
    ''' </summary>
    Dim invp As Microsoft.Reporting.WinForms.ReportParameter
    Dim rp As Microsoft.Reporting.WinForms.ReportParameter
    Dim discp As Microsoft.Reporting.WinForms.ReportParameter
    Dim infop As Microsoft.Reporting.WinForms.ReportParameter
    Dim pdp As Microsoft.Reporting.WinForms.ReportParameter
    Dim crp As Microsoft.Reporting.WinForms.ReportParameter
    Dim termp As Microsoft.Reporting.WinForms.ReportParameter
    Dim rndp As Microsoft.Reporting.WinForms.ReportParameter
    Dim grdp As Microsoft.Reporting.WinForms.ReportParameter
    Dim shnam As Microsoft.Reporting.WinForms.ReportParameter
    Dim shadr As Microsoft.Reporting.WinForms.ReportParameter
    Dim shcon As Microsoft.Reporting.WinForms.ReportParameter
    Dim shgst As Microsoft.Reporting.WinForms.ReportParameter
    Dim gtnp As Microsoft.Reporting.WinForms.ReportParameter
    Dim bl_dtp As Microsoft.Reporting.WinForms.ReportParameter
    Dim vnp As Microsoft.Reporting.WinForms.ReportParameter
    Dim plcp As Microsoft.Reporting.WinForms.ReportParameter
    Dim cnp As Microsoft.Reporting.WinForms.ReportParameter
    Dim caddp As Microsoft.Reporting.WinForms.ReportParameter
    Dim snp As Microsoft.Reporting.WinForms.ReportParameter
    Dim saddp As Microsoft.Reporting.WinForms.ReportParameter
    Dim cgstp As Microsoft.Reporting.WinForms.ReportParameter
    Dim sgstp As Microsoft.Reporting.WinForms.ReportParameter
    Dim igstp As Microsoft.Reporting.WinForms.ReportParameter
    Dim cstp As Microsoft.Reporting.WinForms.ReportParameter
    Dim ccdp As Microsoft.Reporting.WinForms.ReportParameter
    Dim gsn1p As Microsoft.Reporting.WinForms.ReportParameter
    Dim ttlp As Microsoft.Reporting.WinForms.ReportParameter
    Dim gndtp As Microsoft.Reporting.WinForms.ReportParameter
    Dim gst_amtp As Microsoft.Reporting.WinForms.ReportParameter
    Dim amtw1p As Microsoft.Reporting.WinForms.ReportParameter
    Dim tdatp As Microsoft.Reporting.WinForms.ReportParameter

    ''' <summary>
    ''' Loads the sale rows from the temporary XML file, copies the shared sale values and shop
    ''' settings into text fields, fills empty ones with placeholders, builds the parameters, feeds
    ''' them to the chosen layout's viewer and then deletes the file; printing happens later, when
    ''' that viewer finishes rendering.
    ''' </summary>
    Private Sub frm_sale_cust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A typed report_table table is used so the XML columns map onto the schema the layouts
        ' read through DataSet1; ReadXml throws if the file is missing, so the file must be
        ' written before this form loads.
        Dim dtt As New dt_easysell.report_tableDataTable
        dtt.ReadXml(My.Settings.db_path & "/sal_temp.xml")
        ' All five viewers use this one binding source as DataSet1, so swapping its source here
        ' gives every layout the same rows without touching the viewers.
        report_tableBindingSource.DataSource = dtt

        ' The sale values are read only once, here, so they must already hold the current sale
        ' when the form loads.
        gst_amt = CStr(tl_gst)
        bl_dt = CStr(inv_dt.ToShortDateString)
        inv = invc
        ttl = tot
        ' gst_amt is text and ttl a Double, so VB converts the text and adds the numbers, then
        ' stores the sum as text: a tax of "18.5" and a total of 100.25 give "118.75".
        gnd = gst_amt + ttl ' calculate

        Dim strr As String = gnd 'Store the text to be inspected into a variable.
        ' rnd keeps only the digits after the decimal point of that sum, so "118.75" becomes
        ' "0.75". A whole sum such as "118" has no point and yields "0.0". The test looks for a
        ' period only, and CStr follows the current culture's decimal separator.
        If gnd.Contains(".") = True Then
            'store the substring in the array
            Dim subs() As String = strr.Split("."c)
            'to show the substring
            If subs.Length > 0 Then
                ' Contains(".") guarantees that Split returns at least two parts, so subs(1)
                ' exists. Only the text after the first period is used.
                rnd = "0." & subs(1)
            Else
                rnd = "0.0"
            End If
        Else
            rnd = "0.0"
        End If


        ' grd is the figure later spelled out in words. pd and cr are passed on unchanged.
        pd = CStr(paid)
        cr = easysell_class.credit
        grd = CStr(grndsal)

        vn = vh_no
        plc = place
        gtn = gst_no
        ' The class name is written out because this form has its own fields named cgst, sgst and
        ' info, which would otherwise shadow the shared values.
        cgst = CStr(easysell_class.cgst)
        sgst = CStr(easysell_class.sgst)
        igst = CStr(igs)
        cadd = c_add
        cn = c_nm
        cst = c_st
        ccd = c_scd
        sn = s_nm
        sadd = s_add
        info = easysell_class.info
        ' gsn1 and gtn come from the same gst_no value but are defaulted and passed separately, as
        ' gtnp and gsn1p.
        gsn1 = gst_no


        ' Shop details come from settings on every load. Each empty setting is replaced below with
        ' a placeholder, so the layouts never get blank shop fields.
        shopnam = My.Settings.shop_name
        shopaddr = My.Settings.address
        shopgst = My.Settings.gst_no
        shopcon = My.Settings.contact
        term = My.Settings.term
        r = My.Settings.cur_symbol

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
        ' Val reads the leading number in grd, and CInt rounds it to a whole number using banker's
        ' rounding. "1234.6" becomes 1235 and "1234.5" becomes 1234, so the words never include
        ' the fractional part. The currency name and " Only" are then appended.
        amtw1 = Sale_Reports.NumberToText(CInt(CStr(Val(grd)))) & My.Settings.cur_name & " Only"
        ' This is the moment of display, not the bill date. In the custom format, H gives a
        ' 24-hour hour without a leading zero, and / and : take the current culture's date and
        ' time separators.
        tdat = Date.Now.ToString("dd/MM/yyyy H:mm:ss")


        If amtw1 = "" Then
            amtw1 = "N.A."

        End If

        ' Only text without a decimal point is reformatted, using a format string made from the
        ' value itself with ".00" appended. Text that already has a point passes through
        ' unchanged.
        If cgst.Contains(".") = True Then

        Else
            cgst = Format(cgst, (cgst & ".00"))
        End If

        ' This is the same rule as for cgst.
        If sgst.Contains(".") = True Then

        Else
            sgst = Format(sgst, (sgst & ".00"))
        End If


        ' CDbl throws on text that is not a number. Any zero, however written, is shown as "0.00",
        ' while a non-zero value keeps the form CStr gave it.
        If CDbl(igst) = 0 Then
            igst = "0.00"

        Else


        End If


        ' These customer-side placeholders are "N.A" without the final dot used for shop and term
        ' defaults. vn, plc, cn, cadd, ccd, pd, cr and info get no default, so they must not be
        ' Nothing, because ToString is called on each below.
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
        'rpms
        discp = New Microsoft.Reporting.WinForms.ReportParameter("discp", CStr(easysell_class.disc))

        ' Each name given here must match a parameter declared in the selected layout's report
        ' definition, or SetParameters rejects it.
        gtnp = New Microsoft.Reporting.WinForms.ReportParameter("gtnp", gtn.ToString())
        bl_dtp = New Microsoft.Reporting.WinForms.ReportParameter("bl_dtp", bl_dt.ToString())
        vnp = New Microsoft.Reporting.WinForms.ReportParameter("vnp", vn.ToString())
        plcp = New Microsoft.Reporting.WinForms.ReportParameter("plcp", plc.ToString())
        cnp = New Microsoft.Reporting.WinForms.ReportParameter("cnp", cn.ToString())
        caddp = New Microsoft.Reporting.WinForms.ReportParameter("caddp", cadd.ToString())
        snp = New Microsoft.Reporting.WinForms.ReportParameter("snp", sn.ToString())
        saddp = New Microsoft.Reporting.WinForms.ReportParameter("saddp", sadd.ToString())
        cgstp = New Microsoft.Reporting.WinForms.ReportParameter("cgstp", cgst.ToString())
        sgstp = New Microsoft.Reporting.WinForms.ReportParameter("sgstp", sgst.ToString())
        cstp = New Microsoft.Reporting.WinForms.ReportParameter("cstp", cst.ToString())
        ccdp = New Microsoft.Reporting.WinForms.ReportParameter("ccdp", ccd.ToString())
        gsn1p = New Microsoft.Reporting.WinForms.ReportParameter("gsn1p", gsn1.ToString())
        ttlp = New Microsoft.Reporting.WinForms.ReportParameter("ttlp", ttl.ToString())
        gst_amtp = New Microsoft.Reporting.WinForms.ReportParameter("gst_amtp", gst_amt.ToString())
        amtw1p = New Microsoft.Reporting.WinForms.ReportParameter("amtw1p", amtw1.ToString())
        tdatp = New Microsoft.Reporting.WinForms.ReportParameter("tdatp", tdat.ToString())
        igstp = New Microsoft.Reporting.WinForms.ReportParameter("igstp", igst.ToString())
        shnam = New Microsoft.Reporting.WinForms.ReportParameter("shnam", shopnam.ToString())
        shadr = New Microsoft.Reporting.WinForms.ReportParameter("shadr", shopaddr.ToString())
        shcon = New Microsoft.Reporting.WinForms.ReportParameter("shcon", shopcon.ToString())
        shgst = New Microsoft.Reporting.WinForms.ReportParameter("shgst", shopgst.ToString())
        invp = New Microsoft.Reporting.WinForms.ReportParameter("invp", inv.ToString())
        rndp = New Microsoft.Reporting.WinForms.ReportParameter("rndp", rnd.ToString())
        grdp = New Microsoft.Reporting.WinForms.ReportParameter("grdp", grd.ToString())
        termp = New Microsoft.Reporting.WinForms.ReportParameter("termp", term.ToString())
        infop = New Microsoft.Reporting.WinForms.ReportParameter("infop", info.ToString())
        pdp = New Microsoft.Reporting.WinForms.ReportParameter("pdp", pd.ToString())
        crp = New Microsoft.Reporting.WinForms.ReportParameter("crp", cr.ToString())
        rp = New Microsoft.Reporting.WinForms.ReportParameter("rp", r.ToString())

        ' rpt_select is compared as text against "1" to "5". Any other value sets no parameters
        ' and refreshes no viewer, but the data file is still deleted at the end.
        If My.Settings.rpt_select = "1" Then

            ' All five viewers are docked to fill the same area, so every one is hidden and
            ' cleared before the chosen one is shown. Otherwise a viewer added earlier could stay
            ' on top of it.
            hide_rpts()
            ReportViewer1.Show()

            ' Each call sets one parameter and the order does not matter. The layout needs all 31
            ' values before RefreshReport, or the report cannot be rendered.
            ReportViewer1.LocalReport.SetParameters(rp)
            ReportViewer1.LocalReport.SetParameters(infop)
            ReportViewer1.LocalReport.SetParameters(pdp)
            ReportViewer1.LocalReport.SetParameters(crp)
            ReportViewer1.LocalReport.SetParameters(discp)
            ReportViewer1.LocalReport.SetParameters(termp)
            ReportViewer1.LocalReport.SetParameters(grdp)
            ReportViewer1.LocalReport.SetParameters(rndp)
            ReportViewer1.LocalReport.SetParameters(invp)
            ReportViewer1.LocalReport.SetParameters(shgst)
            ReportViewer1.LocalReport.SetParameters(shcon)
            ReportViewer1.LocalReport.SetParameters(shadr)
            ReportViewer1.LocalReport.SetParameters(shnam)
            ReportViewer1.LocalReport.SetParameters(gtnp)
            ReportViewer1.LocalReport.SetParameters(bl_dtp)
            ReportViewer1.LocalReport.SetParameters(plcp)
            ReportViewer1.LocalReport.SetParameters(vnp)
            ReportViewer1.LocalReport.SetParameters(caddp)
            ReportViewer1.LocalReport.SetParameters(igstp)
            ReportViewer1.LocalReport.SetParameters(tdatp)
            ReportViewer1.LocalReport.SetParameters(amtw1p)
            ReportViewer1.LocalReport.SetParameters(gst_amtp)
            ReportViewer1.LocalReport.SetParameters(ttlp)
            ReportViewer1.LocalReport.SetParameters(gsn1p)
            ReportViewer1.LocalReport.SetParameters(ccdp)
            ReportViewer1.LocalReport.SetParameters(cstp)
            ReportViewer1.LocalReport.SetParameters(sgstp)
            ReportViewer1.LocalReport.SetParameters(cgstp)
            ReportViewer1.LocalReport.SetParameters(saddp)
            ReportViewer1.LocalReport.SetParameters(snp)
            ReportViewer1.LocalReport.SetParameters(cnp)
            ' RefreshReport starts processing with the data bound above. When rendering finishes,
            ' ReportViewer1_RenderingComplete fires and may open the print dialog.
            Me.ReportViewer1.RefreshReport()
            ' Only layout 1 sets rep.
            rep = True


        ElseIf My.Settings.rpt_select = "2" Then


            ' Layouts 2 to 5 receive the same 31 parameters as layout 1, just in a different
            ' order.
            hide_rpts()
            ReportViewer2.Show()

            ReportViewer2.LocalReport.SetParameters(rp)
            ReportViewer2.LocalReport.SetParameters(infop)
            ReportViewer2.LocalReport.SetParameters(pdp)
            ReportViewer2.LocalReport.SetParameters(crp)
            ReportViewer2.LocalReport.SetParameters(grdp)
            ReportViewer2.LocalReport.SetParameters(invp)
            ReportViewer2.LocalReport.SetParameters(shgst)
            ReportViewer2.LocalReport.SetParameters(shcon)
            ReportViewer2.LocalReport.SetParameters(shadr)
            ReportViewer2.LocalReport.SetParameters(shnam)
            ReportViewer2.LocalReport.SetParameters(gtnp)
            ReportViewer2.LocalReport.SetParameters(bl_dtp)
            ReportViewer2.LocalReport.SetParameters(plcp)
            ReportViewer2.LocalReport.SetParameters(vnp)
            ReportViewer2.LocalReport.SetParameters(caddp)
            ReportViewer2.LocalReport.SetParameters(igstp)
            ReportViewer2.LocalReport.SetParameters(ttlp)
            ReportViewer2.LocalReport.SetParameters(gsn1p)

            ReportViewer2.LocalReport.SetParameters(sgstp)
            ReportViewer2.LocalReport.SetParameters(cgstp)
            ReportViewer2.LocalReport.SetParameters(saddp)
            ReportViewer2.LocalReport.SetParameters(snp)
            ReportViewer2.LocalReport.SetParameters(cnp)
            ReportViewer2.LocalReport.SetParameters(ccdp)
            ReportViewer2.LocalReport.SetParameters(cstp)
            ReportViewer2.LocalReport.SetParameters(tdatp)

            ReportViewer2.LocalReport.SetParameters(amtw1p)

            ReportViewer2.LocalReport.SetParameters(gst_amtp)

            ReportViewer2.LocalReport.SetParameters(termp)
            ReportViewer2.LocalReport.SetParameters(rndp)
            ReportViewer2.LocalReport.SetParameters(discp)
            ' After this refresh, ReportViewer2_RenderingComplete takes over printing.
            Me.ReportViewer2.RefreshReport()

        ElseIf My.Settings.rpt_select = "3" Then


            ' This branch follows the same sequence as layout 2 but uses the third viewer.
            hide_rpts()
            ReportViewer3.Show()

            ReportViewer3.LocalReport.SetParameters(rp)
            ReportViewer3.LocalReport.SetParameters(infop)
            ReportViewer3.LocalReport.SetParameters(pdp)
            ReportViewer3.LocalReport.SetParameters(crp)
            ReportViewer3.LocalReport.SetParameters(grdp)
            ReportViewer3.LocalReport.SetParameters(invp)
            ReportViewer3.LocalReport.SetParameters(shgst)
            ReportViewer3.LocalReport.SetParameters(shcon)
            ReportViewer3.LocalReport.SetParameters(shadr)
            ReportViewer3.LocalReport.SetParameters(shnam)
            ReportViewer3.LocalReport.SetParameters(gtnp)
            ReportViewer3.LocalReport.SetParameters(bl_dtp)
            ReportViewer3.LocalReport.SetParameters(plcp)
            ReportViewer3.LocalReport.SetParameters(vnp)
            ReportViewer3.LocalReport.SetParameters(caddp)
            ReportViewer3.LocalReport.SetParameters(igstp)
            ReportViewer3.LocalReport.SetParameters(ttlp)
            ReportViewer3.LocalReport.SetParameters(gsn1p)
            ReportViewer3.LocalReport.SetParameters(sgstp)
            ReportViewer3.LocalReport.SetParameters(cgstp)
            ReportViewer3.LocalReport.SetParameters(saddp)
            ReportViewer3.LocalReport.SetParameters(snp)
            ReportViewer3.LocalReport.SetParameters(cnp)
            ReportViewer3.LocalReport.SetParameters(ccdp)
            ReportViewer3.LocalReport.SetParameters(cstp)
            ReportViewer3.LocalReport.SetParameters(tdatp)

            ReportViewer3.LocalReport.SetParameters(amtw1p)

            ReportViewer3.LocalReport.SetParameters(gst_amtp)
            ReportViewer3.LocalReport.SetParameters(termp)
            ReportViewer3.LocalReport.SetParameters(rndp)
            ReportViewer3.LocalReport.SetParameters(discp)
            Me.ReportViewer3.RefreshReport()


        ElseIf My.Settings.rpt_select = "4" Then


            ' This branch follows the same sequence as layout 2 but uses the fourth viewer.
            hide_rpts()
            ReportViewer4.Show()

            ReportViewer4.LocalReport.SetParameters(rp)
            ReportViewer4.LocalReport.SetParameters(infop)
            ReportViewer4.LocalReport.SetParameters(pdp)
            ReportViewer4.LocalReport.SetParameters(crp)
            ReportViewer4.LocalReport.SetParameters(grdp)
            ReportViewer4.LocalReport.SetParameters(invp)
            ReportViewer4.LocalReport.SetParameters(shgst)
            ReportViewer4.LocalReport.SetParameters(shcon)
            ReportViewer4.LocalReport.SetParameters(shadr)
            ReportViewer4.LocalReport.SetParameters(shnam)
            ReportViewer4.LocalReport.SetParameters(gtnp)
            ReportViewer4.LocalReport.SetParameters(bl_dtp)
            ReportViewer4.LocalReport.SetParameters(plcp)
            ReportViewer4.LocalReport.SetParameters(vnp)
            ReportViewer4.LocalReport.SetParameters(caddp)
            ReportViewer4.LocalReport.SetParameters(igstp)
            ReportViewer4.LocalReport.SetParameters(ttlp)
            ReportViewer4.LocalReport.SetParameters(gsn1p)
            ReportViewer4.LocalReport.SetParameters(sgstp)
            ReportViewer4.LocalReport.SetParameters(cgstp)
            ReportViewer4.LocalReport.SetParameters(saddp)
            ReportViewer4.LocalReport.SetParameters(snp)
            ReportViewer4.LocalReport.SetParameters(cnp)
            ReportViewer4.LocalReport.SetParameters(ccdp)
            ReportViewer4.LocalReport.SetParameters(cstp)
            ReportViewer4.LocalReport.SetParameters(tdatp)

            ReportViewer4.LocalReport.SetParameters(amtw1p)

            ReportViewer4.LocalReport.SetParameters(gst_amtp)
            ReportViewer4.LocalReport.SetParameters(termp)
            ReportViewer4.LocalReport.SetParameters(rndp)
            ReportViewer4.LocalReport.SetParameters(discp)

            Me.ReportViewer4.RefreshReport()
        ElseIf My.Settings.rpt_select = "5" Then


            ' This branch follows the same sequence as layout 2 but uses the fifth viewer.
            hide_rpts()
            ReportViewer5.Show()
            ' This reassigns the same table already bound at the top of Load, so the rows this
            ' layout sees do not change.
            report_tableBindingSource.DataSource = dtt
            ReportViewer5.LocalReport.SetParameters(rp)
            ReportViewer5.LocalReport.SetParameters(infop)
            ReportViewer5.LocalReport.SetParameters(pdp)
            ReportViewer5.LocalReport.SetParameters(crp)
            ReportViewer5.LocalReport.SetParameters(grdp)
            ReportViewer5.LocalReport.SetParameters(invp)
            ReportViewer5.LocalReport.SetParameters(shgst)
            ReportViewer5.LocalReport.SetParameters(shcon)
            ReportViewer5.LocalReport.SetParameters(shadr)
            ReportViewer5.LocalReport.SetParameters(shnam)
            ReportViewer5.LocalReport.SetParameters(gtnp)
            ReportViewer5.LocalReport.SetParameters(bl_dtp)
            ReportViewer5.LocalReport.SetParameters(plcp)
            ReportViewer5.LocalReport.SetParameters(vnp)
            ReportViewer5.LocalReport.SetParameters(caddp)
            ReportViewer5.LocalReport.SetParameters(igstp)
            ReportViewer5.LocalReport.SetParameters(ttlp)
            ReportViewer5.LocalReport.SetParameters(gsn1p)
            ReportViewer5.LocalReport.SetParameters(sgstp)
            ReportViewer5.LocalReport.SetParameters(cgstp)
            ReportViewer5.LocalReport.SetParameters(saddp)
            ReportViewer5.LocalReport.SetParameters(snp)
            ReportViewer5.LocalReport.SetParameters(cnp)
            ReportViewer5.LocalReport.SetParameters(ccdp)
            ReportViewer5.LocalReport.SetParameters(cstp)
            ReportViewer5.LocalReport.SetParameters(tdatp)

            ReportViewer5.LocalReport.SetParameters(amtw1p)

            ReportViewer5.LocalReport.SetParameters(gst_amtp)
            ReportViewer5.LocalReport.SetParameters(termp)
            ReportViewer5.LocalReport.SetParameters(rndp)
            ReportViewer5.LocalReport.SetParameters(discp)

            Me.ReportViewer5.RefreshReport()
        End If

        ' The rows already sit in dtt in memory, so deleting the file does not affect the report.
        ' Each new invoice must write the file again before this form opens, and if Load throws
        ' before this line, the file stays on disk.
        My.Computer.FileSystem.DeleteFile(My.Settings.db_path & "/sal_temp.xml")
    End Sub
    ''' <summary>
    ''' This leaves every viewer hidden and empty. Load then shows just one of them, and the closing
    ''' handler uses it to release them all.
    ''' </summary>
    Sub hide_rpts()
        ReportViewer1.Hide()
        ReportViewer2.Hide()
        ReportViewer3.Hide()
        ReportViewer4.Hide()
        ReportViewer5.Hide()

        ' Clear discards each viewer's loaded report and rendered pages, so an earlier invoice
        ' cannot reappear in a viewer.
        ReportViewer1.Clear()
        ReportViewer2.Clear()
        ReportViewer3.Clear()
        ReportViewer4.Clear()
        ReportViewer5.Clear()

    End Sub


    ''' <summary>
    ''' The viewers are hidden and cleared before the form closes.
    ''' </summary>
    Private Sub frm_sale_cust_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        hide_rpts()
    End Sub

    ''' <summary>
    ''' This event fires whenever this viewer finishes rendering, so every completed render opens
    ''' the dialog again. The dialog is preset to the saved printer, and when no printer is saved,
    ''' nothing is printed automatically.
    ''' </summary>
    Private Sub ReportViewer1_RenderingComplete(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer1.RenderingComplete

        If My.Settings.defaultNormalprinter <> "" Then
            Dim localprinter As New PrinterSettings
            localprinter.PrinterName = My.Settings.defaultNormalprinter
            ReportViewer1.PrintDialog(localprinter)
        End If


    End Sub

    ''' <summary>
    ''' This handler does the same for layout 2: it opens the print dialog preset to the saved
    ''' printer only when that setting is not empty.
    ''' </summary>
    Private Sub ReportViewer2_RenderingComplete(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer2.RenderingComplete
        If My.Settings.defaultNormalprinter <> "" Then
            Dim localprinter As New PrinterSettings
            localprinter.PrinterName = My.Settings.defaultNormalprinter
            ReportViewer2.PrintDialog(localprinter)
        End If
    End Sub

    ''' <summary>
    ''' This handler does the same for layout 3: it opens the print dialog preset to the saved
    ''' printer only when that setting is not empty.
    ''' </summary>
    Private Sub ReportViewer3_RenderingComplete(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer3.RenderingComplete
        If My.Settings.defaultNormalprinter <> "" Then
            Dim localprinter As New PrinterSettings
            localprinter.PrinterName = My.Settings.defaultNormalprinter
            ReportViewer3.PrintDialog(localprinter)
        End If
    End Sub

    ''' <summary>
    ''' This handler does the same for layout 4: it opens the print dialog preset to the saved
    ''' printer only when that setting is not empty.
    ''' </summary>
    Private Sub ReportViewer4_RenderingComplete(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer4.RenderingComplete
        If My.Settings.defaultNormalprinter <> "" Then
            Dim localprinter As New PrinterSettings
            localprinter.PrinterName = My.Settings.defaultNormalprinter
            ReportViewer4.PrintDialog(localprinter)
        End If
    End Sub

    ''' <summary>
    ''' This handler does the same for layout 5: it opens the print dialog preset to the saved
    ''' printer only when that setting is not empty.
    ''' </summary>
    Private Sub ReportViewer5_RenderingComplete(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer5.RenderingComplete
        If My.Settings.defaultNormalprinter <> "" Then
            Dim localprinter As New PrinterSettings
            localprinter.PrinterName = My.Settings.defaultNormalprinter
            ReportViewer5.PrintDialog(localprinter)
        End If
    End Sub
End Class
