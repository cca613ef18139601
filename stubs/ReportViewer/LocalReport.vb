' Stand-in for LocalReport, ReportParameter and ReportDataSource of Microsoft.Reporting.WinForms,
' which no package registry serves: they hold what the callers set, and LocalReport writes it out
' as plain text for the ReportViewer stand-in.
Imports System.ComponentModel
Imports System.IO
Imports System.Text

Public Class LocalReport

    Public Property ReportEmbeddedResource As String
    Public Property ReportPath As String
    Public Property DisplayName As String
    Public Property EnableExternalImages As Boolean
    Public ReadOnly Property DataSources As New List(Of ReportDataSource)

    ' Parameter values by name, in the order first set; setting a name again replaces its value.
    Private ReadOnly parameters As New Dictionary(Of String, String)

    Public Sub SetParameters(ByVal parameter As ReportParameter)
        parameters(parameter.Name) = parameter.Value
    End Sub

    ' The stand-in lays out no definition, so the given one is not read.
    Public Sub LoadReportDefinition(ByVal reportDefinition As Stream)
    End Sub

    ''' <summary>
    ''' The report's name, each parameter as name = value, then each data source's name and its
    ''' rows, one line per row with the column values separated by tabs.
    ''' </summary>
    Friend Function ToText() As String
        Dim sb As New StringBuilder
        sb.Append({DisplayName, ReportEmbeddedResource, ReportPath}.FirstOrDefault(Function(n) n <> "")).Append(vbCrLf)
        For Each p In parameters
            sb.Append(p.Key).Append(" = ").Append(p.Value).Append(vbCrLf)
        Next
        For Each ds In DataSources
            sb.Append(vbCrLf).Append(ds.Name).Append(vbCrLf)
            Dim rows As IEnumerable = If(TypeOf ds.Value Is IListSource, DirectCast(ds.Value, IListSource).GetList(), TryCast(ds.Value, IEnumerable))
            If rows Is Nothing Then Continue For
            For Each row In rows
                Dim view = TryCast(row, DataRowView)
                sb.Append(If(view Is Nothing, row.ToString(), String.Join(vbTab, view.Row.ItemArray))).Append(vbCrLf)
            Next
        Next
        Return sb.ToString()
    End Function

End Class

Public Class ReportParameter

    Public Sub New()
    End Sub

    Public Sub New(ByVal name As String, ByVal value As String)
        Me.Name = name
        Me.Value = value
    End Sub

    Public Property Name As String
    Public Property Value As String

End Class

Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object
End Class
