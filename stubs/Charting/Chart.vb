' Stand-in for the Chart control of System.Windows.Forms.DataVisualization.Charting: Mono's copy of
' that assembly throws NotImplementedException as soon as a chart area or series is added. It
' renders no real chart: each series' points are drawn as plain labelled bars.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Public Class Chart
    Inherits Control
    Implements ISupportInitialize

    Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
    Public ReadOnly Property Series As New SeriesCollection(Me)

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim points = Series.SelectMany(Function(s) s.Points).ToList()
        If points.Count = 0 Then Return
        Dim top As Double = Math.Max(points.Max(Function(p) p.YValue), 1)
        Dim width As Single = CSng(ClientSize.Width / points.Count)
        For i As Integer = 0 To points.Count - 1
            Dim height As Single = CSng((ClientSize.Height - 20) * points(i).YValue / top)
            e.Graphics.FillRectangle(Brushes.SteelBlue, i * width + 2, ClientSize.Height - 20 - height, width - 4, height)
            e.Graphics.DrawString(CStr(points(i).XValue), Font, Brushes.Black, i * width + 2, ClientSize.Height - 18)
        Next
    End Sub
End Class

Public Class ChartArea
    Public Property Name As String
End Class

Public Class SeriesCollection
    Inherits Collection(Of Series)
    Private ReadOnly owner As Chart

    Public Sub New(ByVal owner As Chart)
        Me.owner = owner
    End Sub

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
        item.Points.owner = owner
        MyBase.InsertItem(index, item)
    End Sub
End Class

Public Class Series
    Public Property Name As String
    Public Property ChartArea As String
    Public ReadOnly Property Points As New DataPointCollection
End Class

Public Class DataPoint
    ''' <summary>
    ''' XValue is an Object and each point holds a single YValue here, while the library's DataPoint
    ''' has a Double XValue and a YValues array.
    ''' </summary>
    Public Property XValue As Object
    Public Property YValue As Double
End Class

''' <summary>The points of a series; a change redraws the chart that holds it.</summary>
Public Class DataPointCollection
    Inherits Collection(Of DataPoint)
    Friend owner As Chart

    ''' <summary>
    ''' Returns nothing, unlike the library's AddXY, which returns the index of the added point.
    ''' </summary>
    Public Sub AddXY(ByVal xValue As Object, ByVal yValue As Object)
        Add(New DataPoint With {.XValue = xValue, .YValue = Convert.ToDouble(yValue)})
    End Sub

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
        MyBase.InsertItem(index, item)
        If owner IsNot Nothing Then owner.Invalidate()
    End Sub

    Protected Overrides Sub ClearItems()
        MyBase.ClearItems()
        If owner IsNot Nothing Then owner.Invalidate()
    End Sub
End Class
