' Stand-in for System.Windows.Forms.DataVisualization.Charting.Chart: keeps its areas, legends, titles and series with their points, fills the points from DataSource on DataBind, and paints the titles, series names and point counts as plain text.
Imports System.ComponentModel

Public Class Chart
    Inherits Control
    Implements ISupportInitialize

    Public ReadOnly Property ChartAreas As New ChartAreaCollection
    Public ReadOnly Property Legends As New LegendCollection
    Public ReadOnly Property Series As New SeriesCollection
    Public ReadOnly Property Titles As New TitleCollection
    Public Property BorderlineColor As Color
    Public Property DataSource As Object

    ' Every series that names its members gets one point per item of DataSource (a BindingSource, DataView, ...).
    Public Sub DataBind()
        For Each ss As Series In Series
            If String.IsNullOrEmpty(ss.YValueMembers) Then Continue For
            ss.Points.Clear()
            If TypeOf DataSource Is IEnumerable Then
                For Each obj As Object In CType(DataSource, IEnumerable)
                    Dim x As Object = Nothing
                    If Not String.IsNullOrEmpty(ss.XValueMember) Then x = f_member(obj, ss.XValueMember)
                    ss.Points.AddXY(x, f_member(obj, ss.YValueMembers))
                Next
            End If
        Next
        Invalidate()
    End Sub

    Private Shared Function f_member(ByVal obj As Object, ByVal name As String) As Object
        Dim pd As PropertyDescriptor = TypeDescriptor.GetProperties(obj).Find(name, True)
        If pd Is Nothing Then Throw New ArgumentException("Data member '" & name & "' not found.")
        Return pd.GetValue(obj)
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim int_y As Integer = 2
        For Each tt As Title In Titles
            e.Graphics.DrawString(tt.Text, If(tt.Font, Font), New SolidBrush(ForeColor), 2, int_y)
            int_y += Font.Height + 2
        Next
        For Each ss As Series In Series
            e.Graphics.DrawString(If(String.IsNullOrEmpty(ss.LegendText), ss.Name, ss.LegendText) & ": " & ss.Points.Count & " points", Font, New SolidBrush(ForeColor), 2, int_y)
            int_y += Font.Height + 2
        Next
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        Invalidate()
    End Sub
End Class
