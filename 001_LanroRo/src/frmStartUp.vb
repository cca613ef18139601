''' <summary>
''' First-run dialog, shown by frmLogin while the installer's Data5 value is empty. Like
''' frm_buy_prod it leads to registration (frmRegisterProduct) or to the demo request
''' (frmDemoProduct); closing it by any means ends the application, because frmLogin has stopped
''' loading behind it.
''' </summary>
Public Class frmStartUp

    Private Sub BtnRegi_Click(sender As Object, e As EventArgs) Handles BtnRegi.Click
        If rdb_have_serial.Checked = True Then
            frmRegisterProduct.ShowDialog()
        ElseIf rdb_not_serial.Checked = True Then
            frmDemoProduct.ShowDialog()
        Else
            MessageBox.Show("Please select that you have serial key or not.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click
        Application.Exit()
    End Sub

    Private Sub frmStartUp_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Application.Exit closes this form again, so it is called only for the user's own close.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
    End Sub
End Class
