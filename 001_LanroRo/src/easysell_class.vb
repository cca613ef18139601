''' <summary>
''' Declares only Shared fields and no methods, so each value exists once per process and any code
''' can read or set it through the class name without creating an instance. The fields hold text,
''' Double, Integer, Date and Boolean values, among them tax, discount, credit, payment and debit
''' amounts, invoice, customer and supplier details, and several flags. Where an initializer is
''' given, the numeric totals start at 0.0 and the flags start False. Fields without one keep the
''' language default, so strings start as Nothing. Nothing here synchronizes access, so a value
''' stays until some caller overwrites it.
''' </summary>
Public Class easysell_class

    Public Shared namm As String
    Public Shared flag As Boolean = False
    Public Shared cgst, sgst, disc As Double
    Public Shared place As String
    Public Shared vh_no As String
    Public Shared gst_no As String
    Public Shared inv_dt As Date
    Public Shared grndsal As Double
    Public Shared cmp As String
    Public Shared invc As String
    Public Shared cre As Double = 0.0
    Public Shared paid As Double = 0.0
    Public Shared amtdeb As Double = 0.0
    Public Shared amtcre As Double = 0.0
    Public Shared debt As Double = 0.0
    Public Shared bnk As String
    Public Shared chkno As String
    Public Shared tot As Double
    Public Shared credit As String
    Public Shared info As String
    Public Shared tl_gst As Double
    Public Shared igs As Double
    Public Shared c_nm As String
    Public Shared c_add As String
    Public Shared c_st As String
    Public Shared c_scd As String

    Public Shared s_nm As String

    Public Shared cmp_name As String
    Public Shared s_add As String
    Public Shared pgst_no As String
    Public Shared pinv_dt As String
    Public Shared ptl_gst As Double
    Public Shared pigs As Double
    Public Shared pc_nm As String
    Public Shared pc_add As String
    Public Shared pc_st As String
    Public Shared pc_scd As String
    Public Shared ttl As String
    Public Shared gtl As String
    Public Shared pcgst, psgst As Double
    Public Shared id As String
    Public Shared contactno As String
    Public Shared supplier As String
    Public Shared rep As Boolean = False
    Public Shared subcredeb As Double = 0.0
    Public Shared dead_stock As Boolean = False
    Public Shared total_sale As Double = 0.0
    Public Shared address As String
    Public Shared total_profit As Double = 0.0
    Public Shared not_stock As Boolean = False
    Public Shared cust_id As String
    Public Shared company As String
    Public Shared encryp As Boolean = False
    Public Shared cust_contactno As String
    Public Shared dtcre As String
    Public Shared cust_address As String
    Public Shared total_credit As Integer
    Public Shared no_bill As Integer

End Class
