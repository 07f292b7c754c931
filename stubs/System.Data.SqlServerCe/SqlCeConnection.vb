' Stand-in for SQL Server Compact's SqlCeConnection: opens the .sdf file, an SQLite database, through Mono.Data.Sqlite.
Imports System.Data.Common
Imports Mono.Data.Sqlite

''' <summary>
''' Unlike SQL Server Compact, no transaction can be begun on this connection, and ServerVersion
''' gives the SQLite library's version; SqlCeCommand runs its SQL on conn_lite.
''' </summary>
Public Class SqlCeConnection
    Inherits DbConnection

    Private str_connect As String = ""
    Friend conn_lite As SqliteConnection

    Public Sub New()
    End Sub

    Public Sub New(ByVal connectionString As String)
        str_connect = connectionString
    End Sub

    Public Overrides Property ConnectionString As String
        Get
            Return str_connect
        End Get
        Set(value As String)
            str_connect = value
        End Set
    End Property

    ' The file the connection string names: |DataDirectory| is the folder the AppDomain's
    ' DataDirectory names, else the application folder; \ stands for the separator.
    Public Overrides ReadOnly Property DataSource As String
        Get
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = str_connect
            Dim str_file As String = CStr(builder("Data Source"))
            Dim str_dir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(str_dir) Then str_dir = AppDomain.CurrentDomain.BaseDirectory
            str_file = Replace(str_file, "|DataDirectory|", str_dir.TrimEnd("\"c, "/"c) & "\", , , CompareMethod.Text)
            Return str_file.Replace("\"c, IO.Path.DirectorySeparatorChar)
        End Get
    End Property

    Public Overrides ReadOnly Property Database As String
        Get
            Return ""
        End Get
    End Property

    Public Overrides ReadOnly Property ServerVersion As String
        Get
            Return conn_lite.ServerVersion
        End Get
    End Property

    Public Overrides ReadOnly Property State As ConnectionState
        Get
            If conn_lite Is Nothing Then Return ConnectionState.Closed
            Return conn_lite.State
        End Get
    End Property

    ' As SQL CE, a missing database file is an error, not a new empty database.
    Public Overrides Sub Open()
        Dim builder As New SqliteConnectionStringBuilder()
        builder.DataSource = DataSource
        builder("FailIfMissing") = True
        Dim conn As New SqliteConnection(builder.ConnectionString)
        conn.Open()
        conn_lite = conn
    End Sub

    Public Overrides Sub Close()
        If conn_lite Is Nothing Then Return
        conn_lite.Dispose()
        conn_lite = Nothing
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then Close()
        MyBase.Dispose(disposing)
    End Sub

    Public Overrides Sub ChangeDatabase(databaseName As String)
        Throw New NotSupportedException("ChangeDatabase")
    End Sub

    Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
        Throw New NotSupportedException("BeginTransaction")
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Dim cmd As New SqlCeCommand()
        cmd.Connection = Me
        Return cmd
    End Function

End Class
