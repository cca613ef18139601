Imports System.Drawing.Color

''' <summary>
''' The field and menu helpers that every screen calls through frmMain. The key and text helpers
''' are Shared, so a screen shown before the main window (the login) does not create it.
''' </summary>
Partial Public Class frmMain

    ''' <summary>
    ''' Moves between the fields of a screen: Enter and Down go to the next field in the tab order,
    ''' Up to the previous one.
    ''' </summary>
    Public Shared Sub NavKeys(ByVal sender As Object, ByVal e As KeyEventArgs)
        Dim ctl As Control = CType(sender, Control)
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            ctl.Parent.SelectNextControl(ctl, True, True, True, True)
        ElseIf e.KeyCode = Keys.Up Then
            ctl.Parent.SelectNextControl(ctl, False, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Left at the start of the box goes to the previous field; Right at its end, or Enter, to the
    ''' next one.
    ''' </summary>
    Public Shared Sub key_left_rt(ByVal sender As Object, ByVal previous As Control, ByVal nextField As Control, ByVal e As KeyEventArgs)
        Dim txt As TextBox = CType(sender, TextBox)
        If e.KeyCode = Keys.Left And txt.SelectionStart = 0 Then
            previous.Focus()
        ElseIf (e.KeyCode = Keys.Right And txt.SelectionStart = txt.TextLength) Or e.KeyCode = Keys.Enter Then
            nextField.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Entering a box selects its text, so typing replaces it.
    ''' </summary>
    Public Shared Sub txt_select(ByVal sender As Object)
        CType(sender, TextBox).SelectAll()
    End Sub

    ''' <summary>
    ''' A name must begin with a character: leading blanks are taken out as they are typed.
    ''' </summary>
    Public Shared Sub charInName(ByVal sender As Object)
        Dim txt As TextBox = CType(sender, TextBox)
        If txt.Text.StartsWith(" ") Then
            txt.Text = txt.Text.TrimStart()
        End If
    End Sub

    ''' <summary>
    ''' Clears the menu colour flags, so no top menu keeps its selected colour.
    ''' </summary>
    Public Shared Sub colorBoolean()
        colorSale = False
        colorPur = False
        colorMaster = False
        colorStk = False
        colorHelp = False
        colorGst = False
    End Sub

    ''' <summary>
    ''' Gives every top menu its not-selected colour.
    ''' </summary>
    Public Sub menu_color()
        For Each item As ToolStripItem In MenuStrip1.Items
            item.ForeColor = White
        Next
    End Sub

    ''' <summary>
    ''' Marks the drop-down item the user chose.
    ''' </summary>
    Public Sub selectedMenu_Bcolor(ByVal sender As Object)
        CType(sender, ToolStripItem).BackColor = Gainsboro
    End Sub

    ''' <summary>
    ''' Takes the mark off every drop-down item.
    ''' </summary>
    Public Sub NotselectedMenu_Bcolor()
        For Each item As ToolStripMenuItem In MenuStrip1.Items
            For Each subItem As ToolStripItem In item.DropDownItems
                subItem.BackColor = Empty
            Next
        Next
    End Sub

    ''' <summary>
    ''' The settings screen's Change Path button and the start: the backup folder is chosen by
    ''' Module_settings.show_path into My.Settings.backup_path.
    ''' </summary>
    Public Sub back_up_folder()
        Module_settings.show_path()
    End Sub
End Class
