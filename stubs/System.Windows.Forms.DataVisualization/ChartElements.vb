' Stand-in for the chart's elements (ChartArea, Axis, Legend, Title and their collections): they only keep the values the program sets.
Imports System.Collections.ObjectModel

Public Class ElementPosition
    Public Property Auto As Boolean = True
    Public Property X As Single
    Public Property Y As Single
    Public Property Width As Single
    Public Property Height As Single
End Class

Public Class Grid
    Public Property Enabled As Boolean = True
End Class

Public Class TickMark
    Inherits Grid
End Class

Public Class LabelStyle
    Public Property Enabled As Boolean = True
    Public Property Font As Font
    Public Property ForeColor As Color
    Public Property Format As String = ""
End Class

Public Class Axis
    Public Property LineWidth As Integer = 1
    Public Property IsMarginVisible As Boolean = True
    Public Property Minimum As Double = Double.NaN
    Public Property Maximum As Double = Double.NaN
    Public Property Interval As Double
    Public ReadOnly Property MajorGrid As New Grid
    Public ReadOnly Property MinorGrid As New Grid With {.Enabled = False}
    Public ReadOnly Property MajorTickMark As New TickMark
    Public ReadOnly Property MinorTickMark As New TickMark With {.Enabled = False}
    Public ReadOnly Property LabelStyle As New LabelStyle
End Class

Public Class ChartArea
    Public Property Name As String = ""
    Public Property BackColor As Color
    Public ReadOnly Property Position As New ElementPosition
    Public ReadOnly Property InnerPlotPosition As New ElementPosition
    Public ReadOnly Property AxisX As New Axis
    Public ReadOnly Property AxisY As New Axis
End Class

Public Class Legend
    Public Property Name As String = ""
    Public Property BackColor As Color
    Public Property Enabled As Boolean = True
End Class

Public Class Title
    Public Property Name As String = ""
    Public Property Text As String = ""
    Public Property Alignment As ContentAlignment = ContentAlignment.MiddleCenter
    Public Property ForeColor As Color
    Public Property Font As Font
End Class

''' <summary>
''' The library's collections of areas, legends and titles also find an element by its name. These
''' collections index by position only.
''' </summary>
Public Class ChartAreaCollection
    Inherits Collection(Of ChartArea)
End Class

Public Class LegendCollection
    Inherits Collection(Of Legend)
End Class

Public Class TitleCollection
    Inherits Collection(Of Title)
End Class
