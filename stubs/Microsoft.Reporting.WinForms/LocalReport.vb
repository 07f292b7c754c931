' Stand-in for Microsoft.Reporting.WinForms LocalReport and its parts: keeps the report file, data sources and parameters.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Public Class LocalReport
    Public Property EnableExternalImages As Boolean
    Public Property ReportPath As String
    Public ReadOnly Property DataSources As New ReportDataSourceCollection
    Public ReadOnly Property Parameters As New List(Of ReportParameter)

    Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
        For Each p As ReportParameter In parameters
            Me.Parameters.RemoveAll(Function(x) x.Name = p.Name)
            Me.Parameters.Add(p)
        Next
    End Sub

    ''' <summary>The report file's name, then each data source with its row count, one a line.</summary>
    Friend Function f_summary() As String
        ' The code builds its paths with "\", so the name is cut at either separator.
        Dim str As String = "Report " & ReportPath.Split("\"c, "/"c).Last()
        For Each ds As ReportDataSource In DataSources
            str &= Environment.NewLine & ds.Name & ": " & f_count(ds.Value) & " rows"
        Next
        Return str
    End Function

    Private Shared Function f_count(ByVal obj As Object) As Integer
        If TypeOf obj Is IListSource Then obj = DirectCast(obj, IListSource).GetList()
        If TypeOf obj Is ICollection Then Return DirectCast(obj, ICollection).Count
        Dim int_n As Integer = 0
        If TypeOf obj Is IEnumerable Then
            For Each o As Object In DirectCast(obj, IEnumerable) : int_n += 1 : Next
        End If
        Return int_n
    End Function
End Class

Public Class ReportDataSourceCollection
    Inherits Collection(Of ReportDataSource)
End Class

Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object
    Public Sub New(ByVal name As String, ByVal dataSourceValue As Object)
        Me.Name = name : Value = dataSourceValue
    End Sub
End Class

Public Class ReportParameter
    Public Property Name As String
    Public Property Value As String
    Public Sub New(ByVal name As String, ByVal value As String)
        Me.Name = name : Me.Value = value
    End Sub
End Class
