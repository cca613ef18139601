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

    ''' <summary>
    ''' Cancel closes the notice, as its title-bar close does; frmMain_Load, which showed it, then
    ''' ends the application.
    ''' </summary>
    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click
        Me.Close()
    End Sub
End Class
