Public Class uc_credit_note

    ''' <summary>
    ''' From gets today's midnight and To the current time; From's cap is first moved up to today.
    ''' </summary>
    Private Sub btnReset_Click_1(sender As Object, e As System.EventArgs) Handles btnReset.Click


        Dim today As Date = Date.Today
        dtpFrom.MaxDate = today
        dtpFrom.Value = today
        dtpTo.Value = Now
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Hide()
        frmMain.Uc_account1.Show()
    End Sub

    ''' <summary>
    ''' Caps From at today and floors To at today, so the chosen range always ends no earlier than
    ''' it starts.
    ''' </summary>
    Private Sub uc_credit_note_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        dtpFrom.MaxDate = Date.Today
        dtpTo.MinDate = Date.Today
    End Sub

End Class
