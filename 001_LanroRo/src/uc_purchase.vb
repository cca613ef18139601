Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class uc_purchase
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Buttons are declared WithEvents so that handler methods elsewhere in this partial class can
    ''' bind to their Click events with a Handles clause. Friend makes each control reachable from
    ''' any code in the same assembly.
    ''' </summary>
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnmodify As System.Windows.Forms.Button
    ''' <summary>
    ''' txtprice is a Label, not a TextBox, so the user cannot type into it. Code can only show a
    ''' value here by setting its Text.
    ''' </summary>
    Friend WithEvents txtprice As System.Windows.Forms.Label
    Friend WithEvents txtitemname As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' txtgrndtot is also a Label, so it is display only.
    ''' </summary>
    Friend WithEvents txtgrndtot As System.Windows.Forms.Label
    Friend WithEvents lblsgst As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtother As System.Windows.Forms.TextBox
    Friend WithEvents lbligst As System.Windows.Forms.Label
    ''' <summary>
    ''' The tax and discount boxes are TextBoxes, so their Text is always a String and the user can
    ''' edit it. Any arithmetic on these values must convert the text first.
    ''' </summary>
    Friend WithEvents txtcgst As System.Windows.Forms.TextBox
    Friend WithEvents lblcgst As System.Windows.Forms.Label
    Friend WithEvents txtigst As System.Windows.Forms.TextBox
    Friend WithEvents txttaxtot As System.Windows.Forms.TextBox
    Friend WithEvents txtdisctot As System.Windows.Forms.TextBox
    Friend WithEvents txtsgst As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cmbordid As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' dgvbill holds the bill lines. Its columns are the DataGridViewTextBoxColumn fields declared
    ''' further down, from SNO to item_serial_chk.
    ''' </summary>
    Friend WithEvents dgvbill As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' btnmod is a separate button from btnmodify, so each one needs its own handler.
    ''' </summary>
    Friend WithEvents btnmod As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtdisc As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtprc As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnnew As System.Windows.Forms.Button
    ''' <summary>
    ''' btndel and btndelete are two distinct buttons. A Handles clause written for one does not
    ''' fire for the other.
    ''' </summary>
    Friend WithEvents btndel As System.Windows.Forms.Button
    Friend WithEvents btndelete As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtsupname As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtgstin As System.Windows.Forms.TextBox
    Friend WithEvents txtsupadr As System.Windows.Forms.TextBox
    Friend WithEvents txtstatcode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtsupcode As System.Windows.Forms.TextBox
    Friend WithEvents txtqty As System.Windows.Forms.TextBox
    Friend WithEvents cmbdel As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Each ErrorProvider keeps its own set of control messages. With twelve separate instances,
    ''' calling Clear on one leaves the icons set through the others in place.
    ''' </summary>
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents cmb_billno As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_billfrm As System.Windows.Forms.ComboBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtitemcode As System.Windows.Forms.TextBox
    Friend WithEvents txtbillno As System.Windows.Forms.TextBox
    Friend WithEvents Item_Code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ITEM_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QTY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents itemsize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRICE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DISC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GST As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GST_VALUE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AMOUNT As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The unit, hsn, profit and three selling price columns are text columns too. Values read back
    ''' from their cells need converting before any arithmetic.
    ''' </summary>
    Friend WithEvents unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hsn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents profit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sellprc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sellprcb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sellprcc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents item_exp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qty_subunit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents discamt As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' item_exp_chk, item_size_chk and item_serial_chk are text columns, so whatever a row stores
    ''' in them is read back as cell values, not as checkbox state.
    ''' </summary>
    Friend WithEvents item_exp_chk As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rack As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents item_size_chk As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents item_serial_chk As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    ''' <summary>
    ''' FlowLayoutPanel1 places its children in the order of its Controls collection. Changing that
    ''' order moves them on screen.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    ''' <summary>
    ''' dtpbilldate is a DateTimePicker, so the bill date always has a DateTime value.
    ''' </summary>
    Friend WithEvents dtpbilldate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    ''' <summary>
    ''' Uc_customerGroupAdd1 is a child user control of type uc_customerGroupAdd.
    ''' </summary>
    Friend WithEvents Uc_customerGroupAdd1 As uc_customerGroupAdd
    Friend WithEvents Label53 As System.Windows.Forms.Label
    ''' <summary>
    ''' pnl_bar is a Panel that groups ComboBox1, btn_prt, btn_cls, TextBox1 and their labels.
    ''' Hiding or moving the panel affects all of them together.
    ''' </summary>
    Friend WithEvents pnl_bar As System.Windows.Forms.Panel
    ''' <summary>
    ''' ComboBox1 and TextBox1 keep their default designer names. Handlers for them must use exactly
    ''' these names in their Handles clauses.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents btn_cls As System.Windows.Forms.Button
    Friend WithEvents btn_prt As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Class-level Dim fields are Private, so only this class can read them. qty1 is a String, so
    ''' any numeric use of it needs a conversion.
    ''' </summary>
    Dim iname As String
    Dim qty1 As String
    Dim bar As String
End Class
