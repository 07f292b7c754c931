' Stand-in for SQL Server Compact's SqlCeParameter: a named value with the source column and row version the adapters copy rows through.
Imports System.Data.Common

Public Class SqlCeParameter
    Inherits DbParameter

    Private str_name As String = ""
    Private sql_type As SqlDbType = SqlDbType.NVarChar
    Private int_size As Integer
    Private par_direction As ParameterDirection = ParameterDirection.Input
    Private bln_nullable As Boolean
    Private str_source As String = ""
    Private row_version As DataRowVersion = DataRowVersion.Current
    Private bln_null_mapping As Boolean
    Private obj_value As Object

    Public Sub New()
    End Sub

    Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection,
                   ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String,
                   ByVal sourceVersion As DataRowVersion, ByVal value As Object)
        str_name = parameterName
        sql_type = dbType
        int_size = size
        par_direction = direction
        bln_nullable = isNullable
        Me.Precision = precision
        Me.Scale = scale
        str_source = sourceColumn
        row_version = sourceVersion
        obj_value = value
    End Sub

    ''' <summary>
    ''' Only Int, Decimal and Bit map across. Any other SqlDbType reads as DbType.String, and any
    ''' other DbType set is stored as NVarChar. SqlCeParameter instead maps DateTime and its other
    ''' types to their own counterparts.
    ''' </summary>
    Public Overrides Property DbType As DbType
        Get
            Select Case sql_type
                Case SqlDbType.Int : Return DbType.Int32
                Case SqlDbType.Decimal : Return DbType.Decimal
                Case SqlDbType.Bit : Return DbType.Boolean
                Case Else : Return DbType.String
            End Select
        End Get
        Set(value As DbType)
            Select Case value
                Case DbType.Int32 : sql_type = SqlDbType.Int
                Case DbType.Decimal : sql_type = SqlDbType.Decimal
                Case DbType.Boolean : sql_type = SqlDbType.Bit
                Case Else : sql_type = SqlDbType.NVarChar
            End Select
        End Set
    End Property

    Public Overrides Sub ResetDbType()
        sql_type = SqlDbType.NVarChar
    End Sub

    Public Overrides Property Direction As ParameterDirection
        Get
            Return par_direction
        End Get
        Set(value As ParameterDirection)
            par_direction = value
        End Set
    End Property

    Public Overrides Property IsNullable As Boolean
        Get
            Return bln_nullable
        End Get
        Set(value As Boolean)
            bln_nullable = value
        End Set
    End Property

    Public Overrides Property ParameterName As String
        Get
            Return str_name
        End Get
        Set(value As String)
            str_name = value
        End Set
    End Property

    Public Overrides Property Size As Integer
        Get
            Return int_size
        End Get
        Set(value As Integer)
            int_size = value
        End Set
    End Property

    Public Overrides Property SourceColumn As String
        Get
            Return str_source
        End Get
        Set(value As String)
            str_source = value
        End Set
    End Property

    Public Overrides Property SourceColumnNullMapping As Boolean
        Get
            Return bln_null_mapping
        End Get
        Set(value As Boolean)
            bln_null_mapping = value
        End Set
    End Property

    Public Overrides Property SourceVersion As DataRowVersion
        Get
            Return row_version
        End Get
        Set(value As DataRowVersion)
            row_version = value
        End Set
    End Property

    Public Overrides Property Value As Object
        Get
            Return obj_value
        End Get
        Set(value As Object)
            obj_value = value
        End Set
    End Property

End Class
