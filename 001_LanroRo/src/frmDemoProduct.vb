''' <summary>
''' Demo notice, opened from frm_About ("change license"), frm_buy_prod and frmStartUp. The demo key
''' is requested from the sales address by mail; BtnRegi, which frmMain_Load hides once a serial key
''' is stored, leads to frmRegisterProduct.
''' </summary>
Public Class frmDemoProduct

    Private Sub btn_demo_Click(sender As Object, e As EventArgs) Handles btn_demo.Click
        Process.Start("mailto:sales@vendor.example?subject=Demo Request")
    End Sub

    Private Sub BtnRegi_Click(sender As Object, e As EventArgs) Handles BtnRegi.Click
        frmRegisterProduct.ShowDialog()
    End Sub
End Class
