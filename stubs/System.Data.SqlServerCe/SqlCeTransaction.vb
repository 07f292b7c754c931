' Stand-in for SQL Server Compact's SqlCeTransaction: the type the table adapters hold; the program never begins one.
Imports System.Data.Common

Public Class SqlCeTransaction
    Inherits DbTransaction

    Private Sub New()
    End Sub

    Protected Overrides ReadOnly Property DbConnection As DbConnection
        Get
            Return Nothing
        End Get
    End Property

    Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
        Get
            Return IsolationLevel.Unspecified
        End Get
    End Property

    Public Overrides Sub Commit()
        Throw New NotSupportedException("Commit")
    End Sub

    Public Overrides Sub Rollback()
        Throw New NotSupportedException("Rollback")
    End Sub

End Class
