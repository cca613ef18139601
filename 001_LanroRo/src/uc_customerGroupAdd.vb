''' <summary>
''' The other part of this partial class declares the boxes WithEvents, so each Handles clause below
''' binds by field name; renaming a box in the designer means updating its clause.
''' </summary>
Public Class uc_customerGroupAdd

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' Passes the box itself as sender, so one routine on frmMain serves all three boxes.
    ''' </summary>
    Private Sub txtb_prcGrpA_Enter(sender As Object, e As EventArgs) Handles txtb_prcGrpA.Enter
        frmMain.txt_select(sender)

    End Sub

    ''' <summary>
    ''' Forwards the key event unchanged; the designer sets tab order A=1, B=2, C=3, then Assign=4,
    ''' Cancel=5.
    ''' </summary>
    Private Sub txtb_prcGrpA_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_prcGrpA.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_prcGrpB_Enter(sender As Object, e As EventArgs) Handles txtb_prcGrpB.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_prcGrpB_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_prcGrpB.KeyDown
        frmMain.NavKeys(sender, e)

    End Sub

    Private Sub txtb_prcGrpC_Enter(sender As Object, e As EventArgs) Handles txtb_prcGrpC.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_prcGrpC_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_prcGrpC.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_prcGrpA_TextChanged(sender As Object, e As EventArgs) Handles txtb_prcGrpA.TextChanged

    End Sub
End Class
