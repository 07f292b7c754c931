' Stand-in for SQL Server Compact's SqlCeDataAdapter: System.Data's DbDataAdapter with the commands typed SqlCeCommand.
Imports System.Data.Common

''' <summary>
''' Unlike the real class, it has only a parameterless constructor, so the select command must be
''' set through SelectCommand.
''' </summary>
Public Class SqlCeDataAdapter
    Inherits DbDataAdapter

    Public Shadows Property SelectCommand As SqlCeCommand
        Get
            Return CType(CType(Me, IDbDataAdapter).SelectCommand, SqlCeCommand)
        End Get
        Set(value As SqlCeCommand)
            CType(Me, IDbDataAdapter).SelectCommand = value
        End Set
    End Property

    Public Shadows Property InsertCommand As SqlCeCommand
        Get
            Return CType(CType(Me, IDbDataAdapter).InsertCommand, SqlCeCommand)
        End Get
        Set(value As SqlCeCommand)
            CType(Me, IDbDataAdapter).InsertCommand = value
        End Set
    End Property

    Public Shadows Property UpdateCommand As SqlCeCommand
        Get
            Return CType(CType(Me, IDbDataAdapter).UpdateCommand, SqlCeCommand)
        End Get
        Set(value As SqlCeCommand)
            CType(Me, IDbDataAdapter).UpdateCommand = value
        End Set
    End Property

    Public Shadows Property DeleteCommand As SqlCeCommand
        Get
            Return CType(CType(Me, IDbDataAdapter).DeleteCommand, SqlCeCommand)
        End Get
        Set(value As SqlCeCommand)
            CType(Me, IDbDataAdapter).DeleteCommand = value
        End Set
    End Property

End Class
