Partial Module module_gstreturn_smry

    ''' <summary>
    ''' Sets all nine labels of the brief summary control on frmMain to one fixed placeholder
    ''' string, in three groups of bill amount, tax amount and in_no.
    ''' </summary>
    Public Sub lblbrfzr()
        ' The two leading spaces are part of the text, and all nine lines repeat it, so a changed
        ' placeholder must be edited in every line.
        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lblbillamt.Text = "  -"
        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbltaxamt.Text = "  -"
        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lblin_no.Text = "  -"
        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_localbillamt.Text = "  -"
        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_localtaxamt.Text = "  -"
        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_localin_no.Text = "  -"
        ' The central labels use the same bill, tax, in_no order as the local ones.
        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_centralbillamt.Text = "  -"
        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_centraltaxamt.Text = "  -"
        frmMain.Uc_gst_return_summary1.Uc_gst_return_briefsmry1.lbl_centralin_no.Text = "  -"
    End Sub

End Module
