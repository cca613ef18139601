Imports System.Data.SqlClient
''' <summary>
''' Module members are shared program-wide, so each total declared here is a single global copy that
''' every caller reads and writes.
''' </summary>
Module module_gstreturn_smry

    ''' <summary>
    ''' These four have no initializers but still start at 0, as any Double field does, and setzr
    ''' returns them to 0.
    ''' </summary>
    Public totalTaxable, integratedTax, stateTax, centralTax As Double
    ''' <summary>
    ''' setzr resets cnt but never sl, so sl keeps its value across resets.
    ''' Invoice count for the grid row being built; it is zeroed before each of the two passes.
    ''' </summary>
    Public sl As Integer = 0, cnt As Integer = 0
    ''' <summary>
    ''' Per-row totals: sgst and cgst are halves of the home tax, and igst equals the away tax. They
    ''' are cleared between the B2B and NIL passes.
    ''' </summary>
    Public ttl_sgst As Double = 0, ttl_cgst As Double = 0, ttl_igst As Double = 0, ttl_tax As Double = 0, ttl_amt As Double = 0
    ''' <summary>
    ''' Home and away tax for the current grid row only; the split into state and central shares is
    ''' done after each pass.
    ''' </summary>
    Public htax As Double = 0, atax As Double = 0
    ''' <summary>
    ''' Grand totals, found by adding up the grid cells after both rows are built, not from the
    ''' accumulators.
    ''' </summary>
    Public sgst_tot As Double = 0, cgst_tot As Double = 0, igst_tot As Double = 0, tax_tot As Double = 0, amt_tot As Double = 0, cnt_tot As Double = 0
    ''' <summary>
    ''' The local fields collect invoices whose bill_to is exactly "Home"; any other bill_to value
    ''' goes to the central fields.
    ''' Local (bill_from "Home") accumulators. They are not cleared between the two passes, so the
    ''' local labels cover B2B and NIL rows together.
    ''' </summary>
    Public htax_loc As Double = 0, sgst_loc As Double = 0, cgst_loc As Double = 0, tax_loc As Double = 0, amt_loc As Double = 0, cnt_loc As Double = 0
    ''' <summary>
    ''' Central (bill_from "Away") accumulators, which also span both passes; all away tax counts as
    ''' integrated tax.
    ''' </summary>
    Public atax_cen As Double = 0, igst_cen As Double = 0, tax_cen As Double = 0, amt_cen As Double = 0, cnt_cen As Double = 0
    ''' <summary>
    ''' Both strings start as Nothing, and setzr leaves them unchanged.
    ''' </summary>
    Public todat, frmdat As String
    Public outwardTotAmt As Double = 0
    Public outwardIgst As Double = 0
    Public outwardCgst As Double = 0
    Public outwardSgst As Double = 0
    Public totalLocal As Double = 0
    Public totalCen As Double = 0

    ''' <summary>
    ''' Clearing the rows first means repeated calls never duplicate the four category rows, and the
    ''' Add order fixes their sequence.
    ''' </summary>
    Sub desc()
        With frmMain.Uc_gst_return_summary1
            .dgv_gst_summary.Rows.Clear()
            .dgv_gst_summary.Rows.Add("B2B")
            .dgv_gst_summary.Rows.Add("B2C (Large) Invoice")
            .dgv_gst_summary.Rows.Add("B2C (Small) Invoice")
            .dgv_gst_summary.Rows.Add("Nill Rated")
            lblclear()
            ' Both pickers get the same current moment, so the date range starts as a single day.
            .dtpFrom.Value = Now
            .dtpTo.Value = Now
            .Uc_gst_return_briefsmry1.Hide()
        End With
    End Sub

    ''' <summary>
    ''' Puts the same padded dash placeholder into all eighteen labels: state, central and
    ''' integrated tax, amount, tax and count for the overall, local and central groups.
    ''' </summary>
    Sub lblclear()
        With frmMain.Uc_gst_return_summary1
            .lblsgst.Text = "   -"
            .lblcgst.Text = "   -"
            .lbligst.Text = "   -"
            .lblamount.Text = "   -"
            .lbltax.Text = "   -"
            .lblcount.Text = "   -"
            .lbl_localsgst.Text = "   -"
            .lbl_localcgst.Text = "   -"
            .lbl_localigst.Text = "   -"
            .lbl_localamt.Text = "   -"
            .lbl_localtax.Text = "   -"
            .lbl_localcount.Text = "   -"
            .lbl_centralsgst.Text = "   -"
            .lbl_centralcgst.Text = "   -"
            .lbl_centraligst.Text = "   -"
            .lbl_centralamt.Text = "   -"
            .lbl_centraltax.Text = "   -"
            .lbl_centralcount.Text = "   -"

        End With
    End Sub


    ''' <summary>
    ''' Zeroes every numeric total in the module except sl, and leaves the two date strings alone.
    ''' </summary>
    Sub setzr()
        totalTaxable = 0
        integratedTax = 0
        stateTax = 0
        centralTax = 0


        sgst_tot = 0
        cgst_tot = 0
        igst_tot = 0
        tax_tot = 0
        amt_tot = 0
        cnt_tot = 0

        htax_loc = 0
        sgst_loc = 0
        cgst_loc = 0
        tax_loc = 0
        amt_loc = 0
        cnt_loc = 0


        atax_cen = 0
        igst_cen = 0
        tax_cen = 0
        amt_cen = 0
        cnt_cen = 0


        ttl_sgst = 0
        ttl_cgst = 0
        ttl_igst = 0
        ttl_tax = 0
        ttl_amt = 0
        htax = 0
        atax = 0
        cnt = 0


        outwardCgst = 0
        outwardIgst = 0
        outwardSgst = 0
        totalCen = 0
        totalLocal = 0
        outwardTotAmt = 0
    End Sub

End Module
