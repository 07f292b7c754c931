Imports System.Reflection

' Shared test helpers: message boxes are modal, so a test that reaches one answers it here.
Public Module TestSupport

    ''' <summary>The texts of the message boxes answered since the last AnswerDialogs call.</summary>
    Public ReadOnly Shown As New List(Of String)
    Private ReadOnly answers As New Queue(Of DialogResult)
    Private WithEvents tmr As Timer

    ''' <summary>
    ''' From now on every message box that opens on this thread is recorded in Shown and answered
    ''' with the next result given (OK once they run out).
    ''' </summary>
    Public Sub AnswerDialogs(ParamArray results() As DialogResult)
        Shown.Clear()
        answers.Clear()
        For Each r In results : answers.Enqueue(r) : Next
        If tmr Is Nothing Then tmr = New Timer With {.Interval = 50}
        tmr.Start()
    End Sub

    Private Sub tmr_Tick(sender As Object, e As EventArgs) Handles tmr.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim fld = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                Shown.Add(If(fld Is Nothing, f.Text, CStr(fld.GetValue(f))))
                f.DialogResult = If(answers.Count > 0, answers.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub

End Module
