''' <summary>
''' Each report button first calls its report routine, then color_click returns all seventeen report
''' buttons in both panels to the normal dark grey (94, 100, 110) background with white text, and
''' finally chng_Btncolor paints the clicked button light grey with black text. That order makes
''' exactly one button look selected: running color_click after chng_Btncolor would immediately undo
''' the highlight. The selection is kept only in the buttons' colours and in no field. Because the
''' report call comes first, an exception thrown there leaves the earlier highlight in place.
''' </summary>
Public Class uc_account
    Dim clickColor As Boolean = False
    ''' <summary>
    ''' The other sixteen handlers repeat this pattern. A new report button needs the same three
    ''' calls in the same order.
    ''' </summary>
    Private Sub btn_cust_rep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cust_rep.Click
        mreport()
        color_click()
        chng_Btncolor(sender, e)
    End Sub

    Private Sub btn_party_ledger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_party_ledger.Click
        mcustled_report()
        color_click()
        chng_Btncolor(sender, e)
    End Sub

    Private Sub btn_market_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_market.Click
        mmarket_wise_rep()
        color_click()
        chng_Btncolor(sender, e)
    End Sub

    Private Sub btn_overall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_overall.Click
        movrrep()
        color_click()
        chng_Btncolor(sender, e)
    End Sub

    Private Sub btn_credit_note_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_credit_note.Click
        mreportcrenote()
        color_click()
        chng_Btncolor(sender, e)
    End Sub

    Private Sub btn_datewise_col_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_datewise_col.Click
        mreportsalesrep()
        color_click()
        chng_Btncolor(sender, e)
    End Sub

    Private Sub btn_party_payment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_party_payment.Click
        mparty_pay_rep()
        color_click()
        chng_Btncolor(sender, e)
    End Sub

    ''' <summary>
    ''' This button is captioned "Sales  Report  in  Detail" in the designer and opens
    ''' msal_in_detail. Go by the caption and the called routine, not the "Short" in its name.
    ''' </summary>
    Private Sub btn_datewiseSalesShort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_datewiseSalesShort.Click
        msal_in_detail()
        color_click()
        chng_Btncolor(sender, e)
    End Sub

    ''' <summary>
    ''' The mirror case: its caption is "Sales  Report  in  Short" and it opens msal_in_short.
    ''' </summary>
    Private Sub btn_datewiseSalesDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_datewiseSalesDetail.Click
        msal_in_short()
        color_click()
        chng_Btncolor(sender, e)
    End Sub

    Private Sub btn_sup_rep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sup_rep.Click
        mstock_rep_bySupplier()
        color_click()
        chng_Btncolor(sender, e)
    End Sub

    Private Sub btn_gen_daybook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_gen_daybook.Click
        mgendaybook()
        color_click()
        chng_Btncolor(sender, e)
    End Sub

    Private Sub btn_vendor_led_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_vendor_led.Click
        msupled_report()
        color_click()
        chng_Btncolor(sender, e)
    End Sub

    Private Sub btn_pur_daybook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_pur_daybook.Click
        mpurdaybook()
        color_click()
        chng_Btncolor(sender, e)
    End Sub

    Private Sub btn_DatewiseProfit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_DatewiseProfit.Click
        mreportprofit()
        color_click()
        chng_Btncolor(sender, e)
    End Sub

    Private Sub btn_credeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_credeb.Click
        mreportcredeb()
        color_click()
        chng_Btncolor(sender, e)
    End Sub

    Private Sub btn_trial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_trial.Click
        mtrial_report()
        color_click()
        chng_Btncolor(sender, e)
    End Sub

    Private Sub btn_gen_led_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_gen_led.Click
        mreportgenled()
        color_click()
        chng_Btncolor(sender, e)
    End Sub

    ''' <summary>
    ''' sender is typed as Object, so ForeColor and backcolor are resolved by late binding at run
    ''' time. This works for whichever button raised Click, and the different capitalisation does
    ''' not matter. e is never read. Returns no value.
    ''' </summary>
    Private Function chng_Btncolor(ByVal sender As System.Object, ByVal e As System.EventArgs)
        sender.ForeColor = Color.Black
        sender.backcolor = Color.FromArgb(224, 224, 224)
    End Function

    ''' <summary>
    ''' Sets one control back to the normal colours, using the same values color_click applies to
    ''' every button.
    ''' </summary>
    Private Function getSame_Btncolor(ByVal sender As System.Object, ByVal e As System.EventArgs)
        sender.ForeColor = Color.White
        sender.backcolor = Color.FromArgb(94, 100, 110)

    End Function
    ''' <summary>
    ''' Covers every button in both panels. A button added to a panel must also be listed here, or
    ''' it will keep its highlight after another button is clicked.
    ''' </summary>
    Sub color_click()
        btn_cust_rep.BackColor = Color.FromArgb(94, 100, 110)
        btn_party_ledger.BackColor = Color.FromArgb(94, 100, 110)
        btn_credeb.BackColor = Color.FromArgb(94, 100, 110)
        btn_credit_note.BackColor = Color.FromArgb(94, 100, 110)
        btn_datewise_col.BackColor = Color.FromArgb(94, 100, 110)
        btn_DatewiseProfit.BackColor = Color.FromArgb(94, 100, 110)
        btn_datewiseSalesDetail.BackColor = Color.FromArgb(94, 100, 110)
        btn_sup_rep.BackColor = Color.FromArgb(94, 100, 110)
        btn_datewiseSalesShort.BackColor = Color.FromArgb(94, 100, 110)
        btn_gen_daybook.BackColor = Color.FromArgb(94, 100, 110)
        btn_gen_led.BackColor = Color.FromArgb(94, 100, 110)
        btn_market.BackColor = Color.FromArgb(94, 100, 110)
        btn_overall.BackColor = Color.FromArgb(94, 100, 110)
        btn_pur_daybook.BackColor = Color.FromArgb(94, 100, 110)
        btn_party_payment.BackColor = Color.FromArgb(94, 100, 110)
        btn_trial.BackColor = Color.FromArgb(94, 100, 110)
        btn_vendor_led.BackColor = Color.FromArgb(94, 100, 110)


        ' Foreground is reset separately because chng_Btncolor turns the selected button's text
        ' black. Without these lines the previously selected button would show black text on the
        ' dark background.
        btn_cust_rep.ForeColor = Color.White
        btn_party_ledger.ForeColor = Color.White
        btn_credeb.ForeColor = Color.White
        btn_credit_note.ForeColor = Color.White
        btn_datewise_col.ForeColor = Color.White
        btn_DatewiseProfit.ForeColor = Color.White
        btn_datewiseSalesDetail.ForeColor = Color.White
        btn_sup_rep.ForeColor = Color.White
        btn_datewiseSalesShort.ForeColor = Color.White
        btn_gen_daybook.ForeColor = Color.White
        btn_gen_led.ForeColor = Color.White
        btn_market.ForeColor = Color.White
        btn_overall.ForeColor = Color.White
        btn_pur_daybook.ForeColor = Color.White
        btn_party_payment.ForeColor = Color.White
        btn_trial.ForeColor = Color.White
        btn_vendor_led.ForeColor = Color.White

    End Sub
End Class
