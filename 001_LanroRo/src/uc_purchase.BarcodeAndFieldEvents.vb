Imports System
Imports System.IO
Imports IDAutomation.LinearBarCode
Imports System.Drawing.Printing

Partial Public Class uc_purchase
    Inherits System.Windows.Forms.UserControl


#Region "FILL_OPERATION"

    ''' <summary>
    ''' The unit list is refilled through fillUnit every time the combo gains focus. The list is
    ''' then dropped open so a unit can be picked at once.
    ''' </summary>
    Private Sub cmbunit_GotFocus(sender As System.Object, e As System.EventArgs) Handles cmbunit.GotFocus
        Purchase_module.fillUnit()
        cmbunit.DroppedDown = True
    End Sub

#End Region

#Region "HOVER_TOOLTIPS"

    ''' <summary>
    ''' Each hover handler sets the text on its own ToolTip component. Calling SetToolTip again
    ''' replaces the earlier text rather than adding to it.
    ''' </summary>
    Private Sub btnadd_MouseHover(sender As System.Object, e As System.EventArgs)
        ttp_add.SetToolTip(Me.btnadd, "Click to add items in cart")
    End Sub

    Private Sub btndel_MouseHover(sender As System.Object, e As System.EventArgs) Handles btndel.MouseHover
        ttp_del.SetToolTip(Me.btndel, "Click to delete generated bills")
    End Sub

    Private Sub btnminus_MouseHover(sender As System.Object, e As System.EventArgs)
        ttp_rem.SetToolTip(Me.btnminus, "Click to remove items from cart")
    End Sub

    Private Sub btnmodify_MouseHover(sender As System.Object, e As System.EventArgs) Handles btnmodify.MouseHover
        ttp_up.SetToolTip(Me.btnmodify, "Click to update generated bills")
    End Sub

    Private Sub btnnew_MouseHover(sender As System.Object, e As System.EventArgs) Handles btnnew.MouseHover
        ttp_new.SetToolTip(Me.btnnew, "Click to clear all datas.")
    End Sub

    Private Sub btnsave_MouseHover(sender As System.Object, e As System.EventArgs) Handles btnsave.MouseHover
        ttp_sav.SetToolTip(Me.btnsave, "Click to generate bill")
    End Sub

    ''' <summary>
    ''' Index 0 is treated as a prompt entry. Any other selection is appended to the tooltip text,
    ''' so the hint always shows the payment type currently chosen.
    ''' </summary>
    Private Sub cmbpay_MouseHover(sender As System.Object, e As System.EventArgs) Handles cmbpay.MouseHover
        If (cmbpay.SelectedIndex = 0) Then
            ttp_cmbpay.SetToolTip(Me.cmbpay, "Select payment type")

        Else
            ttp_cmbpay.SetToolTip(Me.cmbpay, "Payment type: " & cmbpay.SelectedItem)
        End If
    End Sub

    Private Sub btnprc_MouseHover(sender As System.Object, e As System.EventArgs) Handles linkForPrice.MouseHover
        ttp_customer.SetToolTip(Me.linkForPrice, "Click to set item price for different customers.")
    End Sub

#End Region

#Region "TEXTBOXES_SELECT_ENTER"

    ''' <summary>
    ''' Every _Enter handler in this region passes the entered TextBox to the shared
    ''' frmMain.txt_select helper. A new field gets the same behaviour only if it has a handler here
    ''' with a Handles clause.
    ''' </summary>
    Private Sub txtitemcode_Enter(sender As Object, e As System.EventArgs) Handles txtitemcode.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtitemname_Enter(sender As Object, e As System.EventArgs) Handles txtitemname.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtsize_Enter(sender As Object, e As System.EventArgs) Handles txtsize.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtqty_Enter(sender As Object, e As System.EventArgs) Handles txtqty.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtbHSN_Enter(sender As Object, e As System.EventArgs) Handles txtbHSN.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtselprc_Enter(sender As Object, e As System.EventArgs) Handles txtselprc.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtsgst_Enter(sender As Object, e As System.EventArgs) Handles txtsgst.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtstatcode_Enter(sender As Object, e As System.EventArgs) Handles txtstatcode.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtcredit_Enter(sender As Object, e As System.EventArgs) Handles txtcredit.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtdisc_Enter(sender As Object, e As System.EventArgs) Handles txtdisc.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtdisctot_Enter(sender As Object, e As System.EventArgs) Handles txtdisctot.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtgstin_Enter(sender As Object, e As System.EventArgs) Handles txtgstin.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtigst_Enter(sender As Object, e As System.EventArgs) Handles txtigst.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtother_Enter(sender As Object, e As System.EventArgs) Handles txtother.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtpaid_Enter(sender As Object, e As System.EventArgs) Handles txtpaid.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtprc_Enter(sender As Object, e As System.EventArgs) Handles txtprc.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtprofit_Enter(sender As Object, e As System.EventArgs) Handles txtprofit.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtsupadr_Enter(sender As Object, e As System.EventArgs) Handles txtsupadr.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtsupcode_Enter(sender As Object, e As System.EventArgs) Handles txtsupcode.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txtsupname_Enter(sender As Object, e As System.EventArgs) Handles txtsupname.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txttaxtot_Enter(sender As Object, e As System.EventArgs) Handles txttaxtot.Enter
        frmMain.txt_select(sender)
    End Sub
    Private Sub txttot_Enter(sender As Object, e As System.EventArgs)
        frmMain.txt_select(sender)
    End Sub

#End Region

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub btn_cls_Click(sender As System.Object, e As System.EventArgs)
        pnl_bar.Hide()
    End Sub


#Region "PRINT_BARCODE"

    ''' <summary>
    ''' Draws one label per page in the Graphics' page units. The shop name from
    ''' My.Settings.company_selected is centred in a 170-wide band at y 1 to 16. The item name is
    ''' centred in the band at y 15 to 30. The barcode image is drawn at (3, 30).
    ''' </summary>
    Private Sub pdPrint_PrintPage(ByVal sender As Object, _
         ByVal e As PrintPageEventArgs) Handles pdPrint.PrintPage
        ' This starting value is replaced before it is used, so the shop name band is the one set
        ' further down.
        Dim printRect1 As New Rectangle(0, 1, 170, 85)
        Dim printRect3 As New Rectangle(0, 15, 170, 15)
        ' Centre alignment is applied to both strings within their 170-wide rectangles.
        Dim sf As StringFormat = New StringFormat()
        sf.Alignment = StringAlignment.Center
        Dim printFont As New Font("Calibri", 10, FontStyle.Regular, GraphicsUnit.Point)  'Print for Shop Name
        Dim printFont1 As New Font("Calibri", 8, FontStyle.Regular, GraphicsUnit.Point)  'Print for Item name

        printRect1 = New Rectangle(0, 1, 170, 15)
        e.Graphics.DrawString(My.Settings.company_selected, printFont, Brushes.Black, printRect1, sf)
        e.Graphics.DrawString(Me.txtitemname.Text, printFont1, Brushes.Black, printRect3, sf)
        e.Graphics.DrawRectangle(System.Drawing.Pens.White, printRect1)
        Dim imgwidth, imgheight As Integer
        Dim peek As New PictureBox
            ' Loads the JPEG that cre_barcode wrote for the item code held in bar. If the file is
            ' missing, Image.FromFile throws, and the per-copy Try in btn_prt_Click_1 catches the
            ' exception.
            peek.Image = Image.FromFile(System.IO.Path.GetTempPath & "barcodes\" & bar & ".Jpeg")
            ' The rectangle below takes the image's width and height, so the barcode is drawn at
            ' its pixel dimensions.
            imgwidth = peek.Image.Width
            imgheight = peek.Image.Height
            Dim lefty As Integer = (280 - imgwidth) / 2
            printRect1 = New Rectangle(3, 30, imgwidth, imgheight)
            ' These quality settings must come before DrawImage. They govern how the image is
            ' resampled into the destination rectangle.
            e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
            e.Graphics.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
            e.Graphics.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
            e.Graphics.DrawImage(peek.Image, printRect1)
            e.Graphics.DrawRectangle(System.Drawing.Pens.White, printRect1)
            printRect1 = New Rectangle(0, 95, 170, 15)
            e.Graphics.DrawRectangle(System.Drawing.Pens.White, printRect1)
            peek.Image.Dispose()
            peek.Image = Nothing
            peek.Dispose()
            printFont.Dispose()
            printFont1.Dispose()
            sf.Dispose()
    End Sub

    Private Sub txtitemname_Leave(sender As System.Object, e As System.EventArgs) Handles txtitemname.Leave
    End Sub

    ''' <summary>
    ''' Creates the barcode image ahead of time when the code field is left and both the name and
    ''' the code are filled in. The name is passed first and the code second.
    ''' </summary>
    Private Sub txtitemcode_Leave(sender As System.Object, e As System.EventArgs) Handles txtitemcode.Leave
        If txtitemname.Text <> "" And txtitemcode.Text <> "" Then
            cre_barcode(Me.txtitemname.Text, Me.txtitemcode.Text)
        End If
    End Sub

    ''' <summary>
    ''' Opens the printer panel only when both item fields are filled in. The combo is rebuilt from
    ''' the installed printers. Selecting an entry raises ComboBox1_SelectedIndexChanged_1, which
    ''' writes the selection back to My.Settings.defaultPrinter. With no saved printer, the first
    ''' installed printer, if any, becomes the saved default.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If (txtitemcode.Text = "") Or (txtitemname.Text = "") Then
            MessageBox.Show("Please Enter items detail first.", "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.txtitemname.Focus()
        Else
            ComboBox1.Items.Clear()
            For Each printer As String In PrinterSettings.InstalledPrinters
                ComboBox1.Items.Add(printer)
            Next
            If My.Settings.defaultPrinter <> "" Then
                ' If the saved name is not among the installed printers, nothing is selected and
                ' the setting stays unchanged.
                Me.ComboBox1.SelectedItem = My.Settings.defaultPrinter
            ElseIf ComboBox1.Items.Count > 0 Then
                Me.ComboBox1.SelectedIndex = 0
            End If

            pnl_bar.Show()
        End If
    End Sub

#End Region

#Region "KEY_EVENTS"

    Private Sub cmbordid_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbordid.KeyDown
    End Sub

    ''' <summary>
    ''' Supplier name, item name and supplier address all run their text through the shared
    ''' frmMain.charInName filter on every change.
    ''' </summary>
    Private Sub txtsupname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsupname.TextChanged
        frmMain.charInName(sender)
    End Sub

    Private Sub txtitemname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtitemname.TextChanged
        frmMain.charInName(sender)
    End Sub

#End Region

    Private Sub btnnew_Click(sender As System.Object, e As System.EventArgs) Handles btnnew.Click

    End Sub

    ''' <summary>
    ''' Closes the printer panel without printing anything.
    ''' </summary>
    Private Sub btn_cls_Click_1(sender As System.Object, e As System.EventArgs) Handles btn_cls.Click
        pnl_bar.Hide()
    End Sub

    Private Sub cmbunit_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbunit.SelectedIndexChanged

    End Sub

    Private Sub cmbunit_Click(sender As System.Object, e As System.EventArgs) Handles cmbunit.Click

    End Sub

    Private Sub cmb_category_Click(sender As System.Object, e As System.EventArgs) Handles cmb_category.Click

    End Sub

    Private Sub cmbgst_Click(sender As System.Object, e As System.EventArgs) Handles cmbgst.Click

    End Sub

    ''' <summary>
    ''' Prints in this order: empty or create the temp barcodes folder, read the copy count,
    ''' regenerate the image after confirmation, then print each copy.
    ''' </summary>
    Private Sub btn_prt_Click_1(sender As System.Object, e As System.EventArgs) Handles btn_prt.Click
        Dim printtime As Integer
        Try

            ' Every file in the folder is deleted first. Because of this, the label image exists
            ' only if cre_barcode runs on the Yes answer below.
            If System.IO.Directory.Exists(System.IO.Path.GetTempPath & "barcodes") Then
                Dim di As New IO.DirectoryInfo(System.IO.Path.GetTempPath & "barcodes")
                Dim aryFi As IO.FileInfo() = di.GetFiles()
                Dim fi As IO.FileInfo
                For Each fi In aryFi
                    fi.Delete()
                Next
            Else
                IO.Directory.CreateDirectory(System.IO.Path.GetTempPath & "barcodes")
            End If
        Catch ex As Exception
        End Try
        ' printtime stays 0 when TextBox1 is not numeric, and then the loop prints nothing. "3"
        ' gives three copies. The implicit String-to-Integer conversion rounds, and halves go to
        ' the even number, so "2.5" gives 2 copies.
        If IsNumeric(TextBox1.Text) Then
            printtime = TextBox1.Text
        End If
        If txtitemname.Text <> "" And txtitemcode.Text <> "" Then
            If MessageBox.Show("Do you want to print?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                cre_barcode(Me.txtitemname.Text, Me.txtitemcode.Text)
            Else
                Exit Sub
            End If
        End If

        ' A saved printer name is required. It is set through ComboBox1 on the printer panel.
        If My.Settings.defaultPrinter <> "" Then
            For l As Integer = 1 To printtime
                ' Each copy has its own Try; the first failure is reported and stops the copies
                ' that follow.
                Try

                    If String.IsNullOrEmpty(Me.TextBox1.Text) Then  'checking blank filed
                    Else

                        ' Each copy is a separate PrintDocument and print job. If the saved
                        ' printer name is no longer valid, the copy is skipped silently by the
                        ' IsValid check.
                        pdPrint = New System.Drawing.Printing.PrintDocument()
                        pdPrint.PrinterSettings.PrinterName = My.Settings.defaultPrinter
                        If pdPrint.PrinterSettings.IsValid Then
                            pdPrint.DocumentName = PrintDocType
                            ' These fields are set before Print because the page handler reads bar
                            ' while Print is running.
                            iname = Me.txtitemname.Text
                            bar = Me.txtitemcode.Text
                            qty1 = Me.TextBox1.Text
                            pdPrint.Print()
                        Else

                        End If
                    End If
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "BeltaRen EasySell", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit For
                End Try
            Next
        Else
            MsgBox("Please choose your printer")
        End If

    End Sub

    ''' <summary>
    ''' Stores the chosen printer name as the default that btn_prt_Click_1 prints to. The Object
    ''' from SelectedItem is converted to the String setting.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged_1(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        My.Settings.defaultPrinter = Me.ComboBox1.SelectedItem
    End Sub

    Private Sub uc_purchase_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

    End Sub

    Private Sub txtsupadr_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtsupadr.TextChanged
        frmMain.charInName(sender)
    End Sub
End Class
