''' <summary>
''' Empty here; Modules_credit_details fills the labels from the chosen credit row and frmMain_Load
''' attaches the pay, cancel, amount and pay-mode handlers.
''' </summary>
Public Class uc_Payment
End Class
