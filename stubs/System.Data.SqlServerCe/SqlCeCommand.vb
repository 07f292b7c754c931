' Stand-in for SQL Server Compact's SqlCeCommand: runs its SQL, read in the SQL CE dialect, as SQLite through Mono.Data.Sqlite.
Imports System.Data.Common
Imports System.Globalization
Imports Mono.Data.Sqlite

''' <summary>
''' Unlike SQL Server Compact, which runs the command in its own engine, each Execute call here
''' builds a new SQLite command from the text and parameters as they stand at that moment.
''' </summary>
Public Class SqlCeCommand
    Inherits DbCommand

    Private str_sql As String = ""
    Private int_timeout As Integer = 30
    Private cmd_type As CommandType = CommandType.Text
    Private bln_visible As Boolean = True
    Private row_source As UpdateRowSource = UpdateRowSource.None
    Private conn_ce As SqlCeConnection
    Private trans_ce As SqlCeTransaction
    Private params As New SqlCeParameterCollection()

    Public Overrides Property CommandText As String
        Get
            Return str_sql
        End Get
        Set(value As String)
            str_sql = value
        End Set
    End Property

    Public Overrides Property CommandTimeout As Integer
        Get
            Return int_timeout
        End Get
        Set(value As Integer)
            int_timeout = value
        End Set
    End Property

    Public Overrides Property CommandType As CommandType
        Get
            Return cmd_type
        End Get
        Set(value As CommandType)
            cmd_type = value
        End Set
    End Property

    Public Overrides Property DesignTimeVisible As Boolean
        Get
            Return bln_visible
        End Get
        Set(value As Boolean)
            bln_visible = value
        End Set
    End Property

    Public Overrides Property UpdatedRowSource As UpdateRowSource
        Get
            Return row_source
        End Get
        Set(value As UpdateRowSource)
            row_source = value
        End Set
    End Property

    Public Shadows Property Connection As SqlCeConnection
        Get
            Return conn_ce
        End Get
        Set(value As SqlCeConnection)
            conn_ce = value
        End Set
    End Property

    Protected Overrides Property DbConnection As DbConnection
        Get
            Return conn_ce
        End Get
        Set(value As DbConnection)
            conn_ce = CType(value, SqlCeConnection)
        End Set
    End Property

    Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
        Get
            Return params
        End Get
    End Property

    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
        Get
            Return params
        End Get
    End Property

    ''' <summary>
    ''' A transaction set here is kept but never handed to the SQLite command, so the command runs
    ''' outside it, unlike the real class; this stub's SqlCeConnection cannot begin one anyway.
    ''' </summary>
    Public Shadows Property Transaction As SqlCeTransaction
        Get
            Return trans_ce
        End Get
        Set(value As SqlCeTransaction)
            trans_ce = value
        End Set
    End Property

    Protected Overrides Property DbTransaction As DbTransaction
        Get
            Return trans_ce
        End Get
        Set(value As DbTransaction)
            trans_ce = CType(value, SqlCeTransaction)
        End Set
    End Property

    Public Overrides Sub Cancel()
    End Sub

    Public Overrides Sub Prepare()
    End Sub

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return New SqlCeParameter()
    End Function

    Public Overrides Function ExecuteNonQuery() As Integer
        Using cmd As SqliteCommand = f_cmd_lite()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Using cmd As SqliteCommand = f_cmd_lite()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' The SQLite command, disposed while its reader is open, is disposed by the reader as it closes
    ' (Mono.Data.Sqlite), so no statement outlives the connection to be finalized on the finalizer thread.
    Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
        Using cmd As SqliteCommand = f_cmd_lite()
            Return cmd.ExecuteReader(behavior)
        End Using
    End Function

    ' The SQLite command: the SQL in SQLite's dialect, each parameter bound by its name.
    ' Decimals go in as invariant text so that every digit is kept.
    Private Function f_cmd_lite() As SqliteCommand
        Dim cmd As New SqliteCommand(f_sql_lite(str_sql), conn_ce.conn_lite)
        For Each param As SqlCeParameter In params
            Dim obj_value As Object = param.Value
            If obj_value Is Nothing Then obj_value = DBNull.Value
            ' SQL Server Compact binds a decimal as a numeric value, while this stub binds it as
            ' invariant text.
            If TypeOf obj_value Is Decimal Then obj_value = CDec(obj_value).ToString(CultureInfo.InvariantCulture)
            cmd.Parameters.Add(New SqliteParameter(param.ParameterName, obj_value))
        Next
        Return cmd
    End Function

End Class
