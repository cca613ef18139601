Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs test code on one UI thread, as the program runs on its own, and answers the modal
''' dialogs that this code opens as a user would: each queued answer takes the next dialog that
''' shows, reads it and presses one of its buttons.
''' </summary>
Public Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private ReadOnly seen As New List(Of Form)
    ''' <summary>The text of every message box that an answer closed, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly unexpected As New List(Of String)
    ' Set when a test hangs in a dialog: every open dialog is closed, so the next test still runs.
    Private stuck As Boolean

    Sub New()
        Dim t As New Thread(Sub()
                                Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                                AddHandler timer.Tick, AddressOf AnswerOpenDialog
                                timer.Start()
                                For Each a In work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
    End Sub

    ''' <summary>Runs the action on the UI thread and waits; every queued answer must be used.</summary>
    Public Sub Run(action As Action)
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         action()
                         Application.DoEvents()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     done.Set()
                 End Sub)
        If Not done.Wait(TimeSpan.FromSeconds(120)) Then
            Dim open = String.Join(", ", Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType().Name & If(f.Modal, " (modal)", "")))
            stuck = True
            done.Wait(TimeSpan.FromSeconds(30))
            stuck = False
            answers.Clear()
            unexpected.Clear()
            Throw New TimeoutException("the UI thread is still busy; open: " & open)
        End If
        Dim unused As Integer = answers.Count
        answers.Clear()
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
        If unused > 0 Then Throw New Exception(unused & " expected dialog(s) did not show")
        If unexpected.Count > 0 Then
            Dim text = String.Join(" | ", unexpected)
            unexpected.Clear()
            Throw New Exception("unexpected dialog: " & text)
        End If
    End Sub

    ''' <summary>The next message box or dialog: press the button with this text.</summary>
    Public Sub Press(button As String)
        answers.Enqueue(Sub(f) Click(f, button))
    End Sub

    ''' <summary>The next dialog: this handler fills it and presses its buttons, as a user would.</summary>
    Public Sub Answer(handler As Action(Of Form))
        answers.Enqueue(Sub(f) f.BeginInvoke(New Action(Sub()
                                                            Try
                                                                handler(f)
                                                            Catch ex As Exception
                                                                unexpected.Add(ex.Message)
                                                                f.Close()
                                                            End Try
                                                        End Sub)))
    End Sub

    ''' <summary>The next folder dialog: choose this folder, then OK.</summary>
    Public Sub ChooseFolder(path As String)
        answers.Enqueue(Sub(f)
                            Dim dialog = CType(f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), FolderBrowserDialog)
                            dialog.SelectedPath = path
                            Click(f, "OK")
                        End Sub)
    End Sub

    ''' <summary>A click on a control that has no PerformClick, such as a label.</summary>
    Public Sub ClickOn(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Whether a user sees the whole control: it shows, has a size, lies inside the client area of
    ''' each container up to its form, and no control in front of it in a container covers it.
    ''' </summary>
    Public Function Shown(control As Control) As Boolean
        Dim r = control.Parent.RectangleToScreen(control.Bounds)
        If Not control.Visible OrElse r.Width = 0 OrElse r.Height = 0 Then Return False
        Dim c = control
        While c.Parent IsNot Nothing
            Dim p = c.Parent
            If Not p.RectangleToScreen(p.ClientRectangle).Contains(r) Then Return False
            For Each front As Control In p.Controls
                If front Is c Then Exit For
                If front.Visible AndAlso p.RectangleToScreen(front.Bounds).IntersectsWith(r) Then Return False
            Next
            c = p
        End While
        Return True
    End Function

    Private Sub Click(f As Form, text As String)
        Dim msg = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If msg IsNot Nothing Then Messages.Add(CStr(msg.GetValue(f)))
        Dim b = Find(f, text)
        If b Is Nothing Then Throw New InvalidOperationException("no button " & text & " on " & f.Text & ": " & If(Messages.Count > 0, Messages.Last(), ""))
        b.PerformClick()
    End Sub

    Private Function Find(parent As Control, text As String) As Button
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = text Then Return CType(c, Button)
            Dim inner = Find(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Private Sub AnswerOpenDialog(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If stuck AndAlso f.Modal Then
                f.Close()
            ElseIf f.Modal AndAlso f.Visible AndAlso Not seen.Contains(f) Then
                seen.Add(f)
                ' A dialog that hides may be shown again (a default instance): it is new then.
                AddHandler f.VisibleChanged, Sub() If Not f.Visible Then seen.Remove(f)
                If answers.Count > 0 Then
                    Try
                        answers.Dequeue()(f)
                    Catch ex As Exception
                        ' A dialog other than the one expected: it is closed, and the test fails.
                        unexpected.Add(ex.Message)
                        f.Close()
                    End Try
                Else
                    Dim msg = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    unexpected.Add(If(msg Is Nothing, f.Text, CStr(msg.GetValue(f))))
                    f.Close()
                End If
            End If
        Next
    End Sub
End Module
