Imports System.Data.Common
Imports System.Data.SqlServerCe

Namespace ds_stsTableAdapters
    
    <System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_sts_ord_adv_adpt
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As SqlCeDataAdapter
        
        Private _connection As SqlCeConnection
        
        Private _transaction As SqlCeTransaction
        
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
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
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
        Friend Property Transaction() As SqlCeTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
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
            tableMapping.DataSetTable = "tbl_sts_ord_adv"
            tableMapping.ColumnMappings.Add("rst_total", "rst_total")
            tableMapping.ColumnMappings.Add("rst_costs", "rst_costs")
            tableMapping.ColumnMappings.Add("rst_margin", "rst_margin")
            tableMapping.ColumnMappings.Add("rst_year", "rst_year")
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
            Me._commandCollection(0).CommandText = "SELECT        COALESCE (ord_year, @year) AS rst_year, COUNT(ord_nb) AS rst_nb, S"& _ 
                "UM(ord_total) AS rst_total, SUM(ord_costs) AS rst_costs, SUM(ord_total - ord_cost"& _ 
                "s) AS rst_margin"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tbl_ord"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE ord_year = @year"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY"& _ 
                " ord_year"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New SqlCeParameter("@year", System.Data.SqlDbType.NVarChar, 4, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ord_year", System.Data.DataRowVersion.Current, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ds_sts.tbl_sts_ord_advDataTable, ByVal year As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (year Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(System.DBNull.Value,Object)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(year,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal year As String) As ds_sts.tbl_sts_ord_advDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (year Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(System.DBNull.Value,Object)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(year,String)
            End If
            Dim dataTable As ds_sts.tbl_sts_ord_advDataTable = New ds_sts.tbl_sts_ord_advDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class

    <System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_sts_ord_adv_1_adpt
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As SqlCeDataAdapter
        
        Private _connection As SqlCeConnection
        
        Private _transaction As SqlCeTransaction
        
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
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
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
        Friend Property Transaction() As SqlCeTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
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
            tableMapping.DataSetTable = "tbl_sts_ord_adv_1"
            tableMapping.ColumnMappings.Add("rst_total", "rst_total")
            tableMapping.ColumnMappings.Add("rst_costs", "rst_costs")
            tableMapping.ColumnMappings.Add("rst_margin", "rst_margin")
            tableMapping.ColumnMappings.Add("rst_year", "rst_year")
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
            Me._commandCollection(0).CommandText = "SELECT       COALESCE (ord_year, @year) AS rst_year, COUNT(ord_nb) / 12 AS rs"& _ 
                "t_nb, SUM(ord_total) / 12 AS rst_total, SUM(ord_costs) / 12 AS rst_costs, SUM(or"& _ 
                "d_total - ord_costs) / 12 AS rst_margin"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tbl_ord"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "       (ord_year = @year)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY ord_year"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New SqlCeParameter("@year", System.Data.SqlDbType.NVarChar, 4, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ord_year", System.Data.DataRowVersion.Current, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ds_sts.tbl_sts_ord_adv_1DataTable, ByVal year As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (year Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(System.DBNull.Value,Object)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(year,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal year As String) As ds_sts.tbl_sts_ord_adv_1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (year Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(System.DBNull.Value,Object)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(year,String)
            End If
            Dim dataTable As ds_sts.tbl_sts_ord_adv_1DataTable = New ds_sts.tbl_sts_ord_adv_1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class

    <System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_sts_lng_s_glb_adpt
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As SqlCeDataAdapter
        
        Private _connection As SqlCeConnection
        
        Private _transaction As SqlCeTransaction
        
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
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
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
        Friend Property Transaction() As SqlCeTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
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
            tableMapping.DataSetTable = "tbl_sts_lng_s_glb"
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
            tableMapping.ColumnMappings.Add("id_lng_s", "id_lng_s")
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
            Me._commandCollection(0).CommandText = "SELECT       SUM(tbl_dtl.dtl_total) AS lng_total, tbl_lng.lng_en, tbl_lng.lng"& _ 
                "_fr, tbl_lng.lng_cs, tbl_lng.lng_sk, tbl_lng.lng_pl, tbl_lng.lng_hu, tbl_lng.lng_"& _ 
                "de, tbl_lng.lng_nl, tbl_lng.lng_da, tbl_lng.lng_fi, tbl_lng.lng_no, tbl_lng.lng_s"& _ 
                "v, tbl_lng.lng_es, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_lng.lng_pt, tbl_lng.lng_it, tbl_lng.lng_ro, tbl_lng.lng_sl,"& _ 
                " tbl_lng.lng_sr, tbl_lng.lng_hr, tbl_lng.lng_lt, tbl_lng.lng_lv, tbl_lng.lng_et, t"& _ 
                "bl_lng.lng_ru, tbl_lng.lng_ua, tbl_lng.lng_bg, tbl_lng.lng_el, tbl_lng.lng_tr, tbl"& _ 
                "_dtl.id_lng_s"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tbl_dtl LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         tbl_lng ON tbl_dtl.id_lng_s = tbl_lng.id_lng"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY tbl_lng.lng_en, tbl_lng.lng_fr, tbl_lng.lng_cs, tb"& _ 
                "l_lng.lng_sk, tbl_lng.lng_pl, tbl_lng.lng_hu, tbl_lng.lng_de, tbl_lng.lng_nl, tbl"& _ 
                "_lng.lng_da, tbl_lng.lng_fi, tbl_lng.lng_no, tbl_lng.lng_sv, tbl_lng.lng_es, tbl_"& _ 
                "lng.lng_pt, tbl_lng.lng_it, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_lng.lng_ro, tbl_lng.lng_sl, tbl_lng.l"& _ 
                "ng_sr, tbl_lng.lng_hr, tbl_lng.lng_lt, tbl_lng.lng_lv, tbl_lng.lng_et, tbl_lng.ln"& _ 
                "g_ru, tbl_lng.lng_ua, tbl_lng.lng_bg, tbl_lng.lng_el, tbl_lng.lng_tr, tbl_dtl.id_"& _ 
                "lng_s"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ds_sts.tbl_sts_lng_s_glbDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As ds_sts.tbl_sts_lng_s_glbDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ds_sts.tbl_sts_lng_s_glbDataTable = New ds_sts.tbl_sts_lng_s_glbDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
