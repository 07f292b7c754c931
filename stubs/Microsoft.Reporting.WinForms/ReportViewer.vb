' Stand-in for Microsoft.Reporting.WinForms ReportViewer: shows the report file and its data sources' row counts; prints nothing.
Public Class ReportViewer
    Inherits UserControl

    Public Event RenderingComplete As RenderingCompleteEventHandler
    Public Property ShowBackButton As Boolean = True
    Public Property ShowDocumentMapButton As Boolean = True
    Public Property ShowFindControls As Boolean = True
    Public Property ShowStopButton As Boolean = True
    Public Property ZoomMode As ZoomMode = ZoomMode.Percent
    Public ReadOnly Property LocalReport As LocalReport = New LocalReport

    Public Sub New()
        BackColor = Color.White
        SetStyle(ControlStyles.ResizeRedraw, True)
    End Sub

    ''' <summary>
    ''' Once a report is set, rendering completes later on the UI thread, as with the real viewer;
    ''' with no report set nothing is rendered and no event comes.
    ''' </summary>
    Public Sub RefreshReport()
        Invalidate()
        If String.IsNullOrEmpty(LocalReport.ReportPath) Then Return
        Dim ctl As Control = Me
        Do Until ctl.IsHandleCreated OrElse ctl.Parent Is Nothing : ctl = ctl.Parent : Loop
        If ctl.IsHandleCreated Then
            ctl.BeginInvoke(New MethodInvoker(AddressOf sub_rendered))
        Else
            Threading.SynchronizationContext.Current.Post(Sub(o) sub_rendered(), Nothing)
        End If
    End Sub

    Private Sub sub_rendered()
        If Not IsDisposed Then RaiseEvent RenderingComplete(Me, New RenderingCompleteEventArgs)
    End Sub

    ''' <summary>No printer here: the summary of what would print goes to the console.</summary>
    Public Function PrintDialog() As DialogResult
        Console.WriteLine(LocalReport.f_summary())
        Return DialogResult.Cancel
    End Function

    Public Sub Reset()
        _LocalReport = New LocalReport
        Invalidate()
    End Sub

    ''' <summary>One plain page is all this viewer shows, whatever the mode.</summary>
    Public Sub SetDisplayMode(ByVal mode As DisplayMode)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        If Not String.IsNullOrEmpty(LocalReport.ReportPath) Then
            e.Graphics.DrawString(LocalReport.f_summary(), Font, Brushes.Black, 10, 10)
        End If
    End Sub
End Class

Public Delegate Sub RenderingCompleteEventHandler(ByVal sender As Object, ByVal e As RenderingCompleteEventArgs)

Public NotInheritable Class RenderingCompleteEventArgs
    Inherits EventArgs
End Class

Public Enum DisplayMode
    Normal
    PrintLayout
End Enum

Public Enum ZoomMode
    FullPage
    PageWidth
    Percent
End Enum
