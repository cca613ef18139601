''' <summary>
''' Each handler here only passes the raising control on to a shared routine on frmMain, so that
''' routine acts on whichever box raised the event rather than on a fixed field.
''' </summary>
Public Class Uc_addUnit


    Private Sub txtbuname_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbuname.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbsubuname_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbsubuname.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    ''' <summary>
    ''' lblsubunitqty is a TextBox despite its name; it shares the key handling, but unlike the two
    ''' name boxes it has no Enter or TextChanged handler here.
    ''' </summary>
    Private Sub lblsubunitqty_KeyDown(sender As Object, e As KeyEventArgs) Handles lblsubunitqty.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtbsubuname_Enter(sender As Object, e As EventArgs) Handles txtbsubuname.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtbuname_Enter(sender As Object, e As EventArgs) Handles txtbuname.Enter
        frmMain.txt_select(sender)
    End Sub

    ''' <summary>
    ''' TextChanged fires on every edit, including text set from code, so charInName runs each time
    ''' the unit name changes.
    ''' </summary>
    Private Sub txtbuname_TextChanged(sender As Object, e As EventArgs) Handles txtbuname.TextChanged
        frmMain.charInName(sender)
    End Sub

    Private Sub txtbsubuname_TextChanged(sender As Object, e As EventArgs) Handles txtbsubuname.TextChanged
        frmMain.charInName(sender)
    End Sub
End Class
