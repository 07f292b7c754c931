' Stand-in for SQL Server Compact's SqlCeParameterCollection: the parameters of one SqlCeCommand, in order.
Imports System.Data.Common

Public Class SqlCeParameterCollection
    Inherits DbParameterCollection

    Private lst_params As New List(Of SqlCeParameter)

    Public Overrides ReadOnly Property Count As Integer
        Get
            Return lst_params.Count
        End Get
    End Property

    Public Overrides ReadOnly Property SyncRoot As Object
        Get
            Return lst_params
        End Get
    End Property

    Public Overrides Function Add(value As Object) As Integer
        lst_params.Add(CType(value, SqlCeParameter))
        Return lst_params.Count - 1
    End Function

    Public Overrides Sub AddRange(values As Array)
        For Each value As Object In values
            Add(value)
        Next
    End Sub

    Public Overrides Sub Clear()
        lst_params.Clear()
    End Sub

    Public Overrides Function Contains(value As Object) As Boolean
        Return IndexOf(value) >= 0
    End Function

    Public Overrides Function Contains(value As String) As Boolean
        Return IndexOf(value) >= 0
    End Function

    Public Overrides Sub CopyTo(array As Array, index As Integer)
        CType(lst_params, ICollection).CopyTo(array, index)
    End Sub

    Public Overrides Function GetEnumerator() As IEnumerator
        Return lst_params.GetEnumerator()
    End Function

    Protected Overrides Function GetParameter(index As Integer) As DbParameter
        Return lst_params(index)
    End Function

    Protected Overrides Function GetParameter(parameterName As String) As DbParameter
        Return lst_params(IndexOf(parameterName))
    End Function

    Public Overrides Function IndexOf(value As Object) As Integer
        Return lst_params.IndexOf(TryCast(value, SqlCeParameter))
    End Function

    Public Overrides Function IndexOf(parameterName As String) As Integer
        Return lst_params.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Overrides Sub Insert(index As Integer, value As Object)
        lst_params.Insert(index, CType(value, SqlCeParameter))
    End Sub

    Public Overrides Sub Remove(value As Object)
        lst_params.Remove(CType(value, SqlCeParameter))
    End Sub

    Public Overrides Sub RemoveAt(index As Integer)
        lst_params.RemoveAt(index)
    End Sub

    Public Overrides Sub RemoveAt(parameterName As String)
        lst_params.RemoveAt(IndexOf(parameterName))
    End Sub

    Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
        lst_params(index) = CType(value, SqlCeParameter)
    End Sub

    Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
        lst_params(IndexOf(parameterName)) = CType(value, SqlCeParameter)
    End Sub

End Class
