' Stand-in for the chart's series and data points: a series keeps its settings and its points (X and Y values).
Imports System.Collections.ObjectModel

Public Enum SeriesChartType
    Column = 10
    StackedColumn = 11
    Pie = 17
End Enum

Public Class DataPoint
    Public Property XValue As Object
    Public Property YValue As Object
    Public Property Color As Color
End Class

Public Class DataPointCollection
    Inherits Collection(Of DataPoint)

    ''' <summary>
    ''' The values are kept as given. The library's AddXY instead turns them into doubles, held in
    ''' XValue and YValues.
    ''' </summary>
    Public Function AddXY(ByVal xValue As Object, ByVal yValue As Object) As Integer
        Add(New DataPoint With {.XValue = xValue, .YValue = yValue})
        Return Count - 1
    End Function
End Class

Public Class Series
    Public Property Name As String = ""
    Public Property ChartArea As String = ""
    Public Property Legend As String = ""
    Public Property LegendText As String = ""
    Public Property ChartType As SeriesChartType = SeriesChartType.Column
    Public Property Color As Color
    Public Property XValueMember As String = ""
    Public Property YValueMembers As String = ""
    Public Property IsValueShownAsLabel As Boolean
    Public Property LabelForeColor As Color
    Public Property LabelBackColor As Color
    Public Property LabelFormat As String = ""
    Public Property Font As Font
    Public ReadOnly Property Points As New DataPointCollection
End Class

Public Class SeriesCollection
    Inherits Collection(Of Series)

    Public Overloads Function Add(ByVal name As String) As Series
        Dim ss As New Series With {.Name = name}
        Add(ss)
        Return ss
    End Function

    Default Public Overloads ReadOnly Property Item(ByVal name As String) As Series
        Get
            For Each ss As Series In Me
                If ss.Name = name Then Return ss
            Next
            Throw New ArgumentException("A chart element with the name '" & name & "' could not be found in the 'SeriesCollection'.")
        End Get
    End Property
End Class
