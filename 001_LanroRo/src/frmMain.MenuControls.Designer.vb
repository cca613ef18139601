Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents btn_cal As System.Windows.Forms.Button
    Friend WithEvents Uc_item_adding1 As LanroRo.uc_item_adding
    Friend WithEvents menu_dash As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_master As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_item As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_cust As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_report As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_sale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents menu_purchases As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_supplier As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Uc_supplier_adding1 As LanroRo.uc_supplier_adding
    Friend WithEvents btnlogout As System.Windows.Forms.Button
    Friend WithEvents menu_ord As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_stock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_sales As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_saleshistory As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_account As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_stocks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_showstock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_purchase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_purchasehis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_deadstock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_Dsale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_saleany As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_settings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_stocksup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_about As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tool_name As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tool_time As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tool_curtime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
