Public Class frm_buy_prod
    Private Sub frm_buy_prod_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lbl_version.Text = "Version: " + Application.ProductVersion.Substring(0, 3)
    End Sub

    Private Sub BtnRegi_Click(sender As Object, e As EventArgs) Handles BtnRegi.Click
        ' Neither option starts checked, so the user must pick one before a dialog opens.
        ' ShowDialog blocks until that dialog closes.
        If rdb_have_serial.Checked = True Then
            frmRegisterProduct.ShowDialog()
        ElseIf rdb_not_serial.Checked = True Then
            frmDemoProduct.ShowDialog()
        Else
            ' Reached when neither option is checked.
            MessageBox.Show("Please select that you have serial key or not.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub btn_buy_Click(sender As Object, e As EventArgs) Handles btn_buy.Click

        Process.Start("http://beltaren.example")

    End Sub

    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click
        Application.Exit()
    End Sub

    Private Sub frm_buy_prod_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing the notice by any means, including the title-bar close, ends the application
        ' just as Cancel does; the closing that Application.Exit itself causes does not call it again.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
    End Sub
End Class
