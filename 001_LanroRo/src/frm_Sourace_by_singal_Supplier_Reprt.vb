''' <summary>
''' Shows the supplier stock report set up in the designer; its load and reset handlers do nothing,
''' and the close handler only closes the form.
''' </summary>
Public Class frm_Sourace_by_singal_Supplier_Reprt

    Private Sub frm_Sourace_by_singal_Supplier_Reprt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()

    End Sub
End Class
