Public Class uc_RTGS
    ''' <summary>
    ''' Like uc_payment_type, both boxes hand themselves to the main window's shared check on every
    ''' change.
    ''' </summary>
    Private Sub txtbNo_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbNo.TextChanged
        frmMain.charInName(sender)
    End Sub

    Private Sub txtbbankno_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbbankno.TextChanged
        frmMain.charInName(sender)
    End Sub

End Class
