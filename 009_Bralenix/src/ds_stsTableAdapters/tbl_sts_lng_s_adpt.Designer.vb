Imports System.Data.Common
Imports System.Data.SqlServerCe

Namespace ds_stsTableAdapters
    
    '''<summary>
    '''Reads the order lines of every year per source language (twin of tbl_sts_lng_t_adpt).
    '''</summary>
    <System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_sts_lng_s_adpt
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
            tableMapping.DataSetTable = "tbl_sts_lng_s"
            tableMapping.ColumnMappings.Add("lng_total", "lng_total")
            tableMapping.ColumnMappings.Add("lng_en", "lng_en")
            tableMapping.ColumnMappings.Add("lng_fr", "lng_fr")
            tableMapping.ColumnMappings.Add("lng_cs", "lng_cs")
            tableMapping.ColumnMappings.Add("lng_sk", "lng_sk")
            tableMapping.ColumnMappings.Add("lng_pl", "lng_pl")
            tableMapping.ColumnMappings.Add("lng_hu", "lng_hu")
            tableMapping.ColumnMappings.Add("lng_de", "lng_de")
            tableMapping.ColumnMappings.Add("lng_nl", "lng_nl")
            tableMapping.ColumnMappings.Add("lng_da", "lng_da")
            tableMapping.ColumnMappings.Add("lng_fi", "lng_fi")
            tableMapping.ColumnMappings.Add("lng_no", "lng_no")
            tableMapping.ColumnMappings.Add("lng_sv", "lng_sv")
            tableMapping.ColumnMappings.Add("lng_es", "lng_es")
            tableMapping.ColumnMappings.Add("lng_pt", "lng_pt")
            tableMapping.ColumnMappings.Add("lng_it", "lng_it")
            tableMapping.ColumnMappings.Add("lng_ro", "lng_ro")
            tableMapping.ColumnMappings.Add("lng_sl", "lng_sl")
            tableMapping.ColumnMappings.Add("lng_sr", "lng_sr")
            tableMapping.ColumnMappings.Add("lng_hr", "lng_hr")
            tableMapping.ColumnMappings.Add("lng_lt", "lng_lt")
            tableMapping.ColumnMappings.Add("lng_lv", "lng_lv")
            tableMapping.ColumnMappings.Add("lng_et", "lng_et")
            tableMapping.ColumnMappings.Add("lng_ru", "lng_ru")
            tableMapping.ColumnMappings.Add("lng_ua", "lng_ua")
            tableMapping.ColumnMappings.Add("lng_bg", "lng_bg")
            tableMapping.ColumnMappings.Add("lng_el", "lng_el")
            tableMapping.ColumnMappings.Add("lng_tr", "lng_tr")
            tableMapping.ColumnMappings.Add("ord_year", "ord_year")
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
            Me._commandCollection(0).CommandText = "SELECT tbl_ord.ord_year, SUM(tbl_dtl.dtl_total) AS lng_total, " & _
                "tbl_lng.lng_en, tbl_lng.lng_fr, tbl_lng.lng_cs, tbl_lng.lng_sk, tbl_lng.lng_pl, tbl_lng.lng_hu, tbl_lng.lng_de, tbl_lng.lng_nl, tbl_lng.lng_da, tbl_lng.lng_fi, tbl_lng.lng_no, tbl_lng.lng_sv, tbl_lng.lng_es, tbl_lng.lng_pt, tbl_lng.lng_it, tbl_lng.lng_ro, tbl_lng.lng_sl, tbl_lng.lng_sr, tbl_lng.lng_hr, tbl_lng.lng_lt, tbl_lng.lng_lv, tbl_lng.lng_et, tbl_lng.lng_ru, tbl_lng.lng_ua, tbl_lng.lng_bg, tbl_lng.lng_el, tbl_lng.lng_tr " & _
                "FROM tbl_dtl INNER JOIN tbl_ord ON tbl_dtl.id_ord = tbl_ord.id_ord LEFT OUTER JOIN tbl_lng ON tbl_dtl.id_lng_s = tbl_lng.id_lng " & _
                "GROUP BY tbl_ord.ord_year, tbl_lng.lng_en, tbl_lng.lng_fr, tbl_lng.lng_cs, tbl_lng.lng_sk, tbl_lng.lng_pl, tbl_lng.lng_hu, tbl_lng.lng_de, tbl_lng.lng_nl, tbl_lng.lng_da, tbl_lng.lng_fi, tbl_lng.lng_no, tbl_lng.lng_sv, tbl_lng.lng_es, tbl_lng.lng_pt, tbl_lng.lng_it, tbl_lng.lng_ro, tbl_lng.lng_sl, tbl_lng.lng_sr, tbl_lng.lng_hr, tbl_lng.lng_lt, tbl_lng.lng_lv, tbl_lng.lng_et, tbl_lng.lng_ru, tbl_lng.lng_ua, tbl_lng.lng_bg, tbl_lng.lng_el, tbl_lng.lng_tr " & _
                "ORDER BY lng_total DESC"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ds_sts.tbl_sts_lng_sDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
