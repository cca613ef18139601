Imports System.IO
''' <summary>
''' Lets the user view stock rows and, from a right-click, print barcode labels for the selected
''' item. The right-click handler selects the row and opens the context menu. Its "Print Barcode"
''' item fills the printer list and shows pnl_bar. The PRINT button then clears the temp "barcodes"
''' folder, asks once per valid row whether to call Purchase_module.cre_barcode, and prints the
''' typed number of copies. Before each Print call it writes the row's name and code into the class
''' fields, which pdPrint_PrintPage reads to draw the label.
''' </summary>
Public Class uc_search_show_Stocks
    ''' <summary>
    ''' A new PrintDocument is assigned for every copy; WithEvents keeps pdPrint_PrintPage wired to
    ''' whichever instance is current.
    ''' </summary>
    Private WithEvents pdPrint As Printing.PrintDocument
    Private PrintDocType As String = "Barcode"
#Region "Print"
    ''' <summary>
    ''' Written by btn_prt_Click just before each Print call; iname and bar are what
    ''' pdPrint_PrintPage draws, so they must be set first.
    ''' </summary>
    Private iname As String = Nothing
    Private qty1 As String = Nothing
    Private bar As String = Nothing
#End Region
    Private Sub uc_search_show_Stocks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Starts with Item Name as the chosen search option.
        rdbtn_itemnm.Checked = True

    End Sub
    Private Sub dgv_StockAdd_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_StockAdd.CellMouseUp
        ' RowIndex is -1 for the column header, so a right-click there opens no menu.
        If e.Button = Windows.Forms.MouseButtons.Right AndAlso e.RowIndex >= 0 Then
            dgv_StockAdd.Rows(e.RowIndex).Selected = True
            dgv_StockAdd.CurrentCell = dgv_StockAdd.Rows(e.RowIndex).Cells("item_name")
            ContextMenuStrip1.Show(dgv_StockAdd, e.Location)
            ContextMenuStrip1.Show(Cursor.Position)


        End If
    End Sub

    Private Sub PrintBarcodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBarcodeToolStripMenuItem.Click
        ' Cleared first so opening the panel again does not list each printer twice.
        ComboBox1.Items.Clear()
        For Each level As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            ComboBox1.Items.Add(level)
        Next
        ' Only preselects a name in the list; btn_prt_Click sends the job to
        ' My.Settings.defaultPrinter.
        If My.Settings.defaultPrinter <> "" Then
            ComboBox1.SelectedItem = My.Settings.defaultPrinter
        ElseIf ComboBox1.Items.Count > 0 Then
            ComboBox1.SelectedIndex = 0
        End If
        pnl_bar.Show()
    End Sub

    Private Sub btn_cls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cls.Click
        pnl_bar.Hide()
    End Sub

    Private Sub btn_prt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_prt.Click
        ' Deletes every file in %TEMP%\barcodes, or creates the folder if it is missing; any IO
        ' error is ignored and printing goes on.
        Try
            If Directory.Exists(Path.GetTempPath() & "barcodes") = True Then
                Dim FOLD As New DirectoryInfo(Path.GetTempPath() & "barcodes")
                Dim File As FileInfo() = FOLD.GetFiles()
                Dim cnt As Integer = 0
                Do Until cnt = File.Length

                    Dim fil As FileInfo = File(cnt)
                    fil.Delete()

                    cnt = cnt + 1
                Loop

            Else
                Directory.CreateDirectory(Path.GetTempPath() & "barcodes")
            End If
        Catch ex As Exception

        End Try
        ' Copies per selected row; for example "3" with two rows selected gives six print jobs.
        Dim Loops As Integer
        If Not Integer.TryParse(TextBox1.Text, Loops) Then
            MsgBox("Please enter the number of copies")
            Exit Sub
        End If
        For Each row As DataGridViewRow In dgv_StockAdd.SelectedRows
            ' A row is offered for barcode creation only when both its name and code are
            ' non-empty, and the user confirms each row separately.
            If dgv_StockAdd.Rows(row.Index).Cells("item_name").Value <> "" And dgv_StockAdd.Rows(row.Index).Cells("item_id").Value <> "" Then
                Dim x As DialogResult = MessageBox.Show("Do you want to print?", "BeltaRen EasySell", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If x = DialogResult.Yes Then
                    Purchase_module.cre_barcode(dgv_StockAdd.Rows(row.Index).Cells("item_name").Value, dgv_StockAdd.Rows(row.Index).Cells("item_id").Value)

                Else
                    Continue For
                End If
            End If
            ' Each copy builds its own PrintDocument; IsValid skips the job when the saved printer
            ' name does not match an installed printer, and an exception in one copy is shown and
            ' stops the rest.
            If My.Settings.defaultPrinter <> "" Then
                Dim cnt As Integer = 1
                For cnt = 1 To Loops Step 1
                    Try
                        If TextBox1.Text <> "" Then
                            pdPrint = New Printing.PrintDocument
                            pdPrint.PrinterSettings.PrinterName = My.Settings.defaultPrinter
                            If pdPrint.PrinterSettings.IsValid Then
                                pdPrint.DocumentName = PrintDocType
                                iname = dgv_StockAdd.Rows(row.Index).Cells("item_name").Value
                                bar = dgv_StockAdd.Rows(row.Index).Cells("item_id").Value
                                qty1 = TextBox1.Text
                                pdPrint.Print()
                            End If

                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        Exit For
                    End Try
                Next
            Else
                MsgBox("Please choose your printer")
            End If

        Next
    End Sub
    Private Sub pdPrint_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pdPrint.PrintPage

        ' Label bands in page units: shop name at y 1–16, item name at y 15–30, barcode image from
        ' y 30 down.
        Dim rec As New Drawing.Rectangle(0, 1, 170, 85)
        Dim rec1 As New Drawing.Rectangle(0, 15, 170, 15)
        Dim sf As New StringFormat
        sf.Alignment = StringAlignment.Center
        Dim font As New Font("Calibri", 10, FontStyle.Regular, GraphicsUnit.Point)
        Dim font1 As New Font("Calibri", 8, FontStyle.Regular, GraphicsUnit.Point)

        rec = New Drawing.Rectangle(0, 1, 170, 15)
        e.Graphics.DrawString(My.Settings.company_selected, font, Brushes.Black, rec, sf)
        e.Graphics.DrawString(iname, font1, Brushes.Black, rec1, sf)
        e.Graphics.DrawRectangle(Pens.White, rec)

        Dim W As Integer
        Dim H As Integer
        Dim pb As New PictureBox
        ' Loads %TEMP%\barcodes\<item code>.Jpeg, the file name built from the bar field set
        ' before Print.
        pb.Image = Image.FromFile(System.IO.Path.GetTempPath() & "barcodes\" & bar & ".Jpeg")


        ' The image is drawn at its own size; a 160×50 image fills the box from (3,30) to
        ' (163,80).
        W = pb.Image.Width
        H = pb.Image.Height

        Dim leftmargin As Integer = (280 - W) / 2
        rec = New Drawing.Rectangle(3, 30, W, H)

        ' These settings smooth the image when GDI+ maps its pixels onto printer units.
        e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        e.Graphics.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
        e.Graphics.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
        e.Graphics.DrawImage(pb.Image, rec)

        e.Graphics.DrawRectangle(Pens.White, rec)

        rec = New Drawing.Rectangle(0, 95, 170, 15)
        e.Graphics.DrawRectangle(Pens.White, rec)

        pb.Image.Dispose()
        pb.Dispose()
        font.Dispose()
        font1.Dispose()
        sf.Dispose()

    End Sub
End Class
