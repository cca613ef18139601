''' <summary>
''' Partial class: InitializeComponent in the designer half creates the grid, date pickers, SHOW
''' button and total labels this code uses.
''' </summary>
Public Class uc_gst_return_summary

    Private Sub dgv_gst_summary_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_gst_summary.CellContentClick

    End Sub

    Private Sub uc_gst_return_summary_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
