Imports System.Reflection
Imports Xunit

' Every form of the program builds: each designer finds its resources (its own .resx and My.Resources).
Public Class ResourceTests

    <Fact>
    Public Sub Every_form_builds()
        Dim lst_failed As New List(Of String)
        For Each t As Type In GetType(Bralenix.frm_start).Assembly.GetTypes().Where(Function(x) GetType(Form).IsAssignableFrom(x) AndAlso x.GetConstructor(Type.EmptyTypes) IsNot Nothing)
            Try
                CType(Activator.CreateInstance(t), Form).Dispose()
            Catch ex As TargetInvocationException
                lst_failed.Add(t.Name & ": " & ex.InnerException.Message)
            End Try
        Next
        Assert.Empty(lst_failed)
    End Sub

End Class
