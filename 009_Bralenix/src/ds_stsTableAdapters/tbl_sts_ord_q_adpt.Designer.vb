Imports System.Data.Common
Imports System.Data.SqlServerCe

Namespace ds_stsTableAdapters
    
    '''<summary>
    '''Reads the orders of every year by quarter (1-4, from the month in ord_date); the screen filters on rst_year.
    '''</summary>
    <System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_sts_ord_q_adpt
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As SqlCeDataAdapter
        
        Private _connection As SqlCeConnection
        
        Private _commandCollection() As SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New SqlCeDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tbl_sts_ord_q"
            tableMapping.ColumnMappings.Add("rst_year", "rst_year")
            tableMapping.ColumnMappings.Add("rst_quarter", "rst_quarter")
            tableMapping.ColumnMappings.Add("rst_nb", "rst_nb")
            tableMapping.ColumnMappings.Add("rst_total", "rst_total")
            tableMapping.ColumnMappings.Add("rst_costs", "rst_costs")
            tableMapping.ColumnMappings.Add("rst_margin", "rst_margin")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New SqlCeConnection()
            Me._connection.ConnectionString = My.MySettings.Default.BralenixDBConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New SqlCeCommand(0) {}
            Me._commandCollection(0) = New SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ord_year AS rst_year, CASE WHEN SUBSTRING(ord_date, 4, 2) < '04' THEN '1' WHEN SUBSTRING(ord_date, 4, 2) < '07' THEN '2' WHEN SUBSTRING(ord_date, 4, 2) < '10' THEN '3' ELSE '4' END AS rst_quarter, " & _
                "COUNT(ord_nb) AS rst_nb, SUM(ord_total) AS rst_total, SUM(ord_costs) AS rst_costs, SUM(ord_total - ord_costs) AS rst_margin " & _
                "FROM tbl_ord " & _
                "GROUP BY ord_year, CASE WHEN SUBSTRING(ord_date, 4, 2) < '04' THEN '1' WHEN SUBSTRING(ord_date, 4, 2) < '07' THEN '2' WHEN SUBSTRING(ord_date, 4, 2) < '10' THEN '3' ELSE '4' END " & _
                "ORDER BY rst_year, rst_quarter"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ds_sts.tbl_sts_ord_qDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
