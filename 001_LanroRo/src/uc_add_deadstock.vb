Imports System.Drawing.Printing
Imports System.IO
''' <summary>
''' Prints barcode labels for rows of the current-stock grid and the dead-stock grid, and wires
''' small input helpers for the item and price fields. A right-click on a data row selects it and
''' opens that grid's context menu. The menu item fills the printer list and shows pnl_bar with the
''' print button for that grid. The print button then clears the temp barcodes folder and, after the
''' user confirms, calls cre_barcode with the row's name and id. It then prints one job per copy to
''' the saved default printer. Each job first writes namestock and barstock, which pdPrint_PrintPage
''' reads to lay out the label.
''' </summary>
Public Class uc_add_deadstock
    ''' <summary>
    ''' Used as the DocumentName of every print job, so each label job appears under this name in
    ''' the print queue.
    ''' </summary>
    Dim PrintDocType As String = "Barcode"


    Dim nameDeadstock As String
    ''' <summary>
    ''' namestock and barstock carry the item name and id from the print loops to pdPrint_PrintPage;
    ''' both grids' print buttons write these same two fields.
    ''' </summary>
    Dim namestock As String
    Dim qty1 As String = Nothing
    Dim barDeadstock As String
    Dim barstock As String
    ''' <summary>
    ''' Declared WithEvents so that assigning a new PrintDocument in each loop pass moves the
    ''' PrintPage handler to the new object.
    ''' </summary>
    Private WithEvents pdPrint As PrintDocument
    Private Sub btn_deadstocksave_MouseHover(sender As Object, e As EventArgs) Handles btn_deadstocksave.MouseHover
        ttp_deadadd.SetToolTip(btn_deadstocksave, "Click To Add Deadstock.")
    End Sub

    Private Sub btn_reset_MouseHover(sender As Object, e As EventArgs) Handles btn_reset.MouseHover
        ttp_reset.SetToolTip(btn_reset, "Click To Clear All Fill Data.")
    End Sub

    Private Sub btn_save_MouseHover(sender As Object, e As EventArgs) Handles btn_save.MouseHover
        ttp_stockadd.SetToolTip(btn_save, "Click To Add Stock.")
    End Sub

    ''' <summary>
    ''' Opening the list on focus lets a keyboard user tab into the combo and pick an entry straight
    ''' away.
    ''' </summary>
    Private Sub cmb_category_GotFocus(sender As Object, e As EventArgs) Handles cmb_category.GotFocus
        cmb_category.DroppedDown = True
    End Sub

    Private Sub cmbgst_GotFocus(sender As Object, e As EventArgs) Handles cmbgst.GotFocus
        cmbgst.DroppedDown = True
    End Sub

    Private Sub cmbunit_GotFocus(sender As Object, e As EventArgs) Handles cmbunit.GotFocus
        cmbunit.DroppedDown = True
    End Sub

    Private Sub dgv_deadstock_MouseHover(sender As Object, e As EventArgs) Handles dgv_deadstock.MouseHover

    End Sub

    Private Sub dgv_Stock_MouseEnter(sender As Object, e As EventArgs) Handles dgv_Stock.MouseEnter

    End Sub

    Private Sub dgv_Stock_MouseHover(sender As Object, e As EventArgs) Handles dgv_Stock.MouseHover

    End Sub

    Private Sub txt_man_cost_Enter(sender As Object, e As EventArgs)
        frmMain.txt_select(sender)
    End Sub

    Private Sub txt_man_cost_KeyDown(sender As Object, e As KeyEventArgs)
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txt_profit_Enter(sender As Object, e As EventArgs)
        frmMain.txt_select(sender)
    End Sub

    Private Sub txt_profit_KeyDown(sender As Object, e As KeyEventArgs)
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txt_sale_Enter(sender As Object, e As EventArgs)
        frmMain.txt_select(sender)
    End Sub

    Private Sub txt_sale_KeyDown(sender As Object, e As KeyEventArgs)
        frmMain.NavKeys(sender, e)
    End Sub

    ''' <summary>
    ''' The Enter and KeyDown handlers that carry a Handles clause pass the TextBox to
    ''' frmMain.txt_select and frmMain.NavKeys, so focus and key behaviour match the main form.
    ''' </summary>
    Private Sub txtb_itemid_Enter(sender As Object, e As EventArgs) Handles txtb_itemid.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_itemid_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_itemid.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_itemname_Enter(sender As Object, e As EventArgs) Handles txtb_itemname.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_itemname_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_itemname.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_Purchase_price_Enter(sender As Object, e As EventArgs)
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_Purchase_price_KeyDown(sender As Object, e As KeyEventArgs)
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtb_qty_Enter(sender As Object, e As EventArgs) Handles txtb_qty.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtb_qty_KeyDown(sender As Object, e As KeyEventArgs) Handles txtb_qty.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txthsn_Enter(sender As Object, e As EventArgs) Handles txthsn.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txthsn_KeyDown(sender As Object, e As KeyEventArgs) Handles txthsn.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub txtsize_Enter(sender As Object, e As EventArgs) Handles txtsize.Enter
        frmMain.txt_select(sender)
    End Sub

    Private Sub txtsize_KeyDown(sender As Object, e As KeyEventArgs) Handles txtsize.KeyDown
        frmMain.NavKeys(sender, e)
    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub

    ''' <summary>
    ''' Runs on every keystroke in the item name box, including programmatic Text changes.
    ''' </summary>
    Private Sub txtb_itemname_TextChanged(sender As Object, e As EventArgs) Handles txtb_itemname.TextChanged
        frmMain.charInName(sender)
    End Sub

    ''' <summary>
    ''' RowIndex is -1 for the header row, so only right-clicks on data rows open the menu.
    ''' </summary>
    Private Sub dgv_Stock_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgv_Stock.CellMouseUp
        If e.Button = Windows.Forms.MouseButtons.Right AndAlso e.RowIndex >= 0 Then
            ' Selecting the row puts it in SelectedRows, which btn_prt_Click iterates.
            dgv_Stock.Rows(e.RowIndex).Selected = True
            dgv_Stock.CurrentCell = dgv_Stock.Rows(e.RowIndex).Cells("item_name")
            ContextMenuStrip1.Show(dgv_Stock, e.Location)
            ' This overload takes screen coordinates, so the menu ends up at the mouse pointer.
            ContextMenuStrip1.Show(Cursor.Position)
        End If
    End Sub

    ''' <summary>
    ''' Refills the list on every open, so printers installed since the last open appear.
    ''' </summary>
    Private Sub PrintBarcodeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintBarcodeToolStripMenuItem.Click
        ComboBox1.Items.Clear()
        'Read all the intalled printers
        For Each strPrinter As String In PrinterSettings.InstalledPrinters()
            ComboBox1.Items.Add((strPrinter))
        Next
        'Select the first item as default selected item
        If My.Settings.defaultPrinter <> "" Then
            ComboBox1.SelectedItem = My.Settings.defaultPrinter
        ElseIf ComboBox1.Items.Count > 0 Then
            ' Falls back to the first installed printer when no default has been saved.
            ComboBox1.SelectedIndex = 0
        End If
        ' Only one of the two print buttons is visible at a time, and it decides which grid the
        ' panel prints from.
        btnPrntDead.Hide()
        btn_prt.Show()
        pnl_bar.Show()
    End Sub

    Private Sub btn_prt_Click(sender As Object, e As EventArgs) Handles btn_prt.Click
        Try
            ' The barcodes folder is emptied before each run so that only images made in this run
            ' are there. Any IO error is ignored and printing goes ahead.
            If Directory.Exists(IO.Path.GetTempPath & "barcodes") Then
                Dim di As New DirectoryInfo(IO.Path.GetTempPath & "barcodes")
                For Each file As FileInfo In di.GetFiles
                    file.Delete()
                Next
            Else
                Directory.CreateDirectory(IO.Path.GetTempPath & "barcodes")
            End If
        Catch ex As Exception
        End Try
        ' The copy count comes from TextBox1, which starts at "1"; for example, "3" prints three
        ' labels for each selected row.
        Dim qty As Integer
        If Not Integer.TryParse(TextBox1.Text, qty) Then
            MsgBox("Please enter the number of copies")
            Exit Sub
        End If
        For Each row As DataGridViewRow In dgv_Stock.SelectedRows

            ' A barcode is made only when both the name and the id cell hold text. Otherwise
            ' printing still runs and uses whatever image the folder already holds.
            If dgv_Stock.Rows(row.Index).Cells("item_name").Value <> "" And dgv_Stock.Rows(row.Index).Cells("itemid").Value <> "" Then
                If MessageBox.Show("Do you want to print?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    cre_barcode(dgv_Stock.Rows(row.Index).Cells("item_name").Value, dgv_Stock.Rows(row.Index).Cells("itemid").Value)
                Else
                    Continue For
                End If
            End If
            ' Printing goes to My.Settings.defaultPrinter, not to the printer picked in ComboBox1.
            If My.Settings.defaultPrinter <> "" Then
                ' Each copy is a separate one-page job. A count of 0 or less prints nothing.
                For varPrintCount = 1 To qty
                    Try
                        If TextBox1.Text <> "" Then
                            pdPrint = New PrintDocument
                            pdPrint.PrinterSettings.PrinterName = My.Settings.defaultPrinter
                            ' An invalid printer name skips the copy without any message.
                            If pdPrint.PrinterSettings.IsValid Then
                                pdPrint.DocumentName = PrintDocType
                                ' These fields must be set before Print, because Print raises
                                ' PrintPage, which reads them.
                                namestock = dgv_Stock.Rows(row.Index).Cells("item_name").Value
                                barstock = dgv_Stock.Rows(row.Index).Cells("itemid").Value
                                qty1 = TextBox1.Text
                                pdPrint.Print()
                            End If
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        Exit For
                    End Try
                Next varPrintCount
            Else
                MsgBox("Please choose your printer")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Draws one label inside a 170-unit-wide area. The company name sits in the band from 0 to 15
    ''' and the item name in the band from 15 to 30. The barcode image goes below them, starting at
    ''' y 30.
    ''' </summary>
    Private Sub pdPrint_PrintPage(sender As Object, e As  _
PrintPageEventArgs) Handles pdPrint.PrintPage
        Dim borderRect As Rectangle = New Rectangle(0, 1, 170, 85)
        Dim nameRect As Rectangle = New Rectangle(0, 15, 170, 15)
        Dim stringFormat As New StringFormat()
        stringFormat.Alignment = StringAlignment.Center


        Dim CompnameFont As New Font("Calibri", 10, FontStyle.Regular, GraphicsUnit.Point)

        Dim nameFont As New Font("Calibri", 8, FontStyle.Regular, GraphicsUnit.Point)

        ' borderRect is reused as the company-name band before anything is drawn.
        borderRect = New Rectangle(0, 1, 170, 15)

        e.Graphics.DrawString(My.Settings.company_selected, CompnameFont, Brushes.Black, borderRect, stringFormat)
        e.Graphics.DrawString(namestock, nameFont, Brushes.Black, nameRect, stringFormat)

        ' The outline is drawn in white, so it leaves no visible border on white stock.
        e.Graphics.DrawRectangle(Pens.White, borderRect)
        Dim h As Integer
        Dim w As Integer

        Dim pb As New PictureBox

        ' The image file is named after the id; for example, id 1001 loads barcodes\1001.Jpeg from
        ' the temp folder. If the file is missing, the print loop's Catch reports the error.
        pb.Image = Image.FromFile(IO.Path.GetTempPath & "barcodes" & "\" & barstock & ".Jpeg")
        w = pb.Image.Width
        h = pb.Image.Height


        Dim cntr As Integer
        cntr = (280 - w) / 2


        ' The barcode is drawn at its own pixel width and height, 3 units in from the left and
        ' just below the name band.
        borderRect = New Rectangle(3, 30, w, h)

        e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        e.Graphics.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
        e.Graphics.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality

        e.Graphics.DrawImage(pb.Image, borderRect)
        e.Graphics.DrawRectangle(Pens.White, borderRect)

        ' The band at y 95 is only outlined in white; no text is drawn there.
        borderRect = New Rectangle(0, 95, 170, 15)
        e.Graphics.DrawRectangle(Pens.White, borderRect)

        pb.Image.Dispose()
        pb.Dispose()
        CompnameFont.Dispose()
        nameFont.Dispose()
        stringFormat.Dispose()

    End Sub

    ''' <summary>
    ''' Same flow as the stock grid. Here the cell is looked up as "itemname", and the lookup
    ''' matches the ItemName column because DataGridView column names are compared without regard to
    ''' case.
    ''' </summary>
    Private Sub dgv_deadstock_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgv_deadstock.CellMouseUp
        If e.Button = Windows.Forms.MouseButtons.Right AndAlso e.RowIndex >= 0 Then
            dgv_deadstock.Rows(e.RowIndex).Selected = True
            dgv_deadstock.CurrentCell = dgv_deadstock.Rows(e.RowIndex).Cells("itemname")
            ContextMenuStrip2.Show(dgv_deadstock, e.Location)
            ContextMenuStrip2.Show(Cursor.Position)
        End If
    End Sub
    ''' <summary>
    ''' Only hides the panel; the printer list and the copy count keep their values.
    ''' </summary>
    Private Sub btn_cls_Click(sender As Object, e As EventArgs) Handles btn_cls.Click
        pnl_bar.Hide()
    End Sub

    ''' <summary>
    ''' Shows btnPrntDead instead of btn_prt, so the panel prints from the dead-stock grid.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        ComboBox1.Items.Clear()
        'Read all the intalled printers
        For Each strPrinter As String In PrinterSettings.InstalledPrinters()
            ComboBox1.Items.Add((strPrinter))
        Next
        'Select the first item as default selected item
        If My.Settings.defaultPrinter <> "" Then
            ComboBox1.SelectedItem = My.Settings.defaultPrinter
        ElseIf ComboBox1.Items.Count > 0 Then
            ComboBox1.SelectedIndex = 0
        End If

        btn_prt.Hide()
        btnPrntDead.Show()
        pnl_bar.Show()
    End Sub

    ''' <summary>
    ''' Mirrors btn_prt_Click but reads dgv_deadstock and its deaditemid column for the barcode id.
    ''' </summary>
    Private Sub btnPrntDead_Click(sender As Object, e As EventArgs) Handles btnPrntDead.Click
        Try
            If Directory.Exists(IO.Path.GetTempPath & "barcodes") Then
                Dim di As New DirectoryInfo(IO.Path.GetTempPath & "barcodes")
                For Each file As FileInfo In di.GetFiles
                    file.Delete()
                Next
            Else
                Directory.CreateDirectory(IO.Path.GetTempPath & "barcodes")
            End If
        Catch ex As Exception

        End Try
        Dim qty As Integer
        If Not Integer.TryParse(TextBox1.Text, qty) Then
            MsgBox("Please enter the number of copies")
            Exit Sub
        End If
        For Each row As DataGridViewRow In dgv_deadstock.SelectedRows

            If dgv_deadstock.Rows(row.Index).Cells("itemname").Value <> "" And dgv_deadstock.Rows(row.Index).Cells("deaditemid").Value <> "" Then
                If MessageBox.Show("Do you want to print?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    cre_barcode(dgv_deadstock.Rows(row.Index).Cells("itemname").Value, dgv_deadstock.Rows(row.Index).Cells("deaditemid").Value)
                Else
                    Continue For
                End If
            End If
            If My.Settings.defaultPrinter <> "" Then
                For varPrintCount = 1 To qty
                    Try
                        If TextBox1.Text <> "" Then
                            pdPrint = New PrintDocument
                            pdPrint.PrinterSettings.PrinterName = My.Settings.defaultPrinter
                            If pdPrint.PrinterSettings.IsValid Then
                                pdPrint.DocumentName = PrintDocType
                                ' The stock fields are reused because pdPrint_PrintPage reads only
                                ' namestock and barstock.
                                namestock = dgv_deadstock.Rows(row.Index).Cells("itemname").Value
                                barstock = dgv_deadstock.Rows(row.Index).Cells("deaditemid").Value
                                qty1 = TextBox1.Text
                                pdPrint.Print()

                            End If
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        Exit For
                    End Try
                Next varPrintCount
            Else
                MsgBox("Please choose your printer")
            End If
        Next
    End Sub
End Class
