''' <summary>
''' Handles this panel's user actions. It hides itself, switches between the embedded unit settings
''' control and the unit edit panel, and shows or hides the subunit fields. It also gives the GST
''' and category boxes hover hints, and passes their key, focus and text handling to frmMain.
''' </summary>
Public Class uc_item_additional

    Private Sub btnCan_Click(sender As Object, e As EventArgs) Handles btnCan.Click
        Me.Hide()
    End Sub

    Private Sub uc_item_additional_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On load the unit settings view is visible, but its nested add-unit control starts
        ' hidden.
        Uc_unitSettings1.Show()
        Uc_unitSettings1.Uc_addUnit1.Hide()
    End Sub

    Private Sub txt_gst_MouseHover(sender As Object, e As EventArgs) Handles txt_gst.MouseHover
        ' An empty box gets a prompt; otherwise the hint repeats the value, such as "Item GST
        ' %age: 18". The hint is set again on each hover, so it follows edits.
        If txt_gst.Text = "" Then
            ToolTip4.SetToolTip(txt_gst, "Enter Item GST %age")
        Else
            ToolTip4.SetToolTip(txt_gst, "Item GST %age: " & txt_gst.Text)
        End If
    End Sub

    Private Sub txt_category_MouseHover(sender As Object, e As EventArgs) Handles txt_category.MouseHover
        If txt_category.Text = "" Then
            ToolTip5.SetToolTip(txt_category, "Enter Item Category")
        Else
            ToolTip5.SetToolTip(txt_category, "Item Category: " & txt_category.Text)
        End If
    End Sub

    Private Sub txt_gst_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_gst.KeyDown
        ' Key handling is passed to frmMain.NavKeys, so this box moves focus the same way as other
        ' boxes that call it.
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txt_category_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_category.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txt_category_Enter(sender As Object, e As EventArgs) Handles txt_category.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txt_gst_Enter(sender As Object, e As EventArgs) Handles txt_gst.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub btn_close_Click(sender As Object, e As EventArgs) Handles btn_close.Click
        ' pnl_upd and Uc_unitSettings1 overlap at the bottom of the control, so one is hidden
        ' before the other is shown.
        pnl_upd.Hide()
        Uc_unitSettings1.Show()
        lstbitemshow()
    End Sub

    Private Sub chck_hassubunit_CheckedChanged(sender As Object, e As EventArgs) Handles chck_hassubunit.CheckedChanged
        ' The subunit row appears only while the box is checked; unchecking hides it but keeps the
        ' typed text.
        If chck_hassubunit.Checked = True Then
            Panel2.Show()
            Laelsubunt.Show()
            txtbsubuname.Show()

        Else
            Panel2.Hide()
            Laelsubunt.Hide()
            txtbsubuname.Hide()

        End If
    End Sub

    Private Sub btn_up_Click(sender As Object, e As EventArgs) Handles btn_up.Click
        update_Unit()
    End Sub

    Private Sub txtbsubuname_TextChanged(sender As Object, e As EventArgs) Handles txtbsubuname.TextChanged
        ' Keeps the conversion line's subunit label matched to the typed name, so it reads like "1
        ' Box = 12 Piece".
        lblsubunitname.Text = txtbsubuname.Text
    End Sub

    Private Sub txt_category_TextChanged(sender As Object, e As EventArgs) Handles txt_category.TextChanged
        frmMain.charInName(sender)
    End Sub
End Class
