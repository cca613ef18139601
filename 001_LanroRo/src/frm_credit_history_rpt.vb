''' <summary>
''' Credit payment receipt. It holds one viewer per report template ("1" to "5" in
''' My.Settings.rpt_select), all docked to Fill; Modules_credit_details.Credit_History_Report hides
''' them all, shows the chosen one, sets its parameters and refreshes it before opening this form.
''' The receipt has no rows, only parameters, so no data source is attached.
''' </summary>
Public Class frm_credit_history_rpt

End Class
