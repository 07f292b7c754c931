Namespace ds_stsTableAdapters
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tbl_sts_lng_cmb_glb_adapt
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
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
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.SqlServerCe.SqlCeTransaction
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
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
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
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tbl_sts_lng_cmb_glb"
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
            tableMapping.ColumnMappings.Add("lng_t_en", "lng_t_en")
            tableMapping.ColumnMappings.Add("lng_t_fr", "lng_t_fr")
            tableMapping.ColumnMappings.Add("lng_t_cs", "lng_t_cs")
            tableMapping.ColumnMappings.Add("lng_t_sk", "lng_t_sk")
            tableMapping.ColumnMappings.Add("lng_t_pl", "lng_t_pl")
            tableMapping.ColumnMappings.Add("lng_t_hu", "lng_t_hu")
            tableMapping.ColumnMappings.Add("lng_t_de", "lng_t_de")
            tableMapping.ColumnMappings.Add("lng_t_nl", "lng_t_nl")
            tableMapping.ColumnMappings.Add("lng_t_da", "lng_t_da")
            tableMapping.ColumnMappings.Add("lng_t_fi", "lng_t_fi")
            tableMapping.ColumnMappings.Add("lng_t_no", "lng_t_no")
            tableMapping.ColumnMappings.Add("lng_t_sv", "lng_t_sv")
            tableMapping.ColumnMappings.Add("lng_t_es", "lng_t_es")
            tableMapping.ColumnMappings.Add("lng_t_pt", "lng_t_pt")
            tableMapping.ColumnMappings.Add("lng_t_it", "lng_t_it")
            tableMapping.ColumnMappings.Add("lng_t_ro", "lng_t_ro")
            tableMapping.ColumnMappings.Add("lng_t_sl", "lng_t_sl")
            tableMapping.ColumnMappings.Add("lng_t_sr", "lng_t_sr")
            tableMapping.ColumnMappings.Add("lng_t_hr", "lng_t_hr")
            tableMapping.ColumnMappings.Add("lng_t_lt", "lng_t_lt")
            tableMapping.ColumnMappings.Add("lng_t_lv", "lng_t_lv")
            tableMapping.ColumnMappings.Add("lng_t_et", "lng_t_et")
            tableMapping.ColumnMappings.Add("lng_t_ru", "lng_t_ru")
            tableMapping.ColumnMappings.Add("lng_t_ua", "lng_t_ua")
            tableMapping.ColumnMappings.Add("lng_t_bg", "lng_t_bg")
            tableMapping.ColumnMappings.Add("lng_t_tr", "lng_t_tr")
            tableMapping.ColumnMappings.Add("lng_t_el", "lng_t_el")
            tableMapping.ColumnMappings.Add("id_lng_s", "id_lng_s")
            tableMapping.ColumnMappings.Add("id_lng_t", "id_lng_t")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = My.MySettings.Default.BralenixDBConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT       SUM(tbl_dtl.dtl_total) AS lng_total, tbl_lng_s.lng_en, tbl_lng_s.l"& _ 
                "ng_fr, tbl_lng_s.lng_cs, tbl_lng_s.lng_sk, tbl_lng_s.lng_pl, tbl_lng_s.lng_hu, "& _ 
                "tbl_lng_s.lng_de, tbl_lng_s.lng_nl, tbl_lng_s.lng_da, tbl_lng_s.lng_fi, tbl_lng_s"& _ 
                ".lng_no, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tbl_lng_s.lng_sv, tbl_lng_s.lng_es, tbl_lng_s.lng_pt, tbl_lng_"& _ 
                "s.lng_it, tbl_lng_s.lng_ro, tbl_lng_s.lng_sl, tbl_lng_s.lng_sr, tbl_lng_s.lng_hr"& _ 
                ", tbl_lng_s.lng_lt, tbl_lng_s.lng_lv, tbl_lng_s.lng_et, tbl_lng_s.lng_ru, tbl_ln"& _ 
                "g_s.lng_ua, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tbl_lng_s.lng_bg, tbl_lng_s.lng_el, tbl_lng_s.lng_tr, tbl_lng_"& _ 
                "t.lng_en AS lng_t_en, tbl_lng_t.lng_fr AS lng_t_fr, tbl_lng_t.lng_cs AS lng_t_cs"& _ 
                ", tbl_lng_t.lng_sk AS lng_t_sk, tbl_lng_t.lng_pl AS lng_t_pl, tbl_lng_t.lng_hu A"& _ 
                "S lng_t_hu, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tbl_lng_t.lng_de AS lng_t_de, tbl_lng_t.lng_nl AS lng_t_nl, "& _ 
                "tbl_lng_t.lng_da AS lng_t_da, tbl_lng_t.lng_fi AS lng_t_fi, tbl_lng_t.lng_no AS "& _ 
                "lng_t_no, tbl_lng_t.lng_sv AS lng_t_sv, tbl_lng_t.lng_es AS lng_t_es, tbl_lng_t."& _ 
                "lng_pt AS lng_t_pt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          tbl_lng_t.lng_it AS lng_t_it, tbl_lng_t.lng_ro AS lng_t_ro"& _ 
                ", tbl_lng_t.lng_sl AS lng_t_sl, tbl_lng_t.lng_sr AS lng_t_sr, tbl_lng_t.lng_hr A"& _ 
                "S lng_t_hr, tbl_lng_t.lng_lt AS lng_t_lt, tbl_lng_t.lng_lv AS lng_t_lv, tbl_lng_t"& _ 
                ".lng_et AS lng_t_et, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tbl_lng_t.lng_ru AS lng_t_ru, tbl_lng_t.lng_ua AS lng_t_ua, "& _ 
                "tbl_lng_t.lng_bg AS lng_t_bg, tbl_lng_t.lng_tr AS lng_t_tr, tbl_lng_t.lng_el AS "& _ 
                "lng_t_el, tbl_dtl.id_lng_s, tbl_dtl.id_lng_t" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            tbl_dtl LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      "& _ 
                "                   tbl_lng AS tbl_lng_t ON tbl_dtl.id_lng_t = tbl_lng_t.id_"& _ 
                "lng LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tbl_lng AS tbl_lng_s ON tbl_dtl.id_lng_s = tbl_lng_s.id"& _ 
                "_lng" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GROUP BY tbl_lng_s.lng_en, tbl_lng_s.lng_fr, tbl_lng_s.lng_cs, tbl_lng_s.lng_sk"& _ 
                ", tbl_lng_s.lng_pl, tbl_lng_s.lng_hu, tbl_lng_s.lng_de, tbl_lng_s.lng_nl, tbl_ln"& _ 
                "g_s.lng_da, tbl_lng_s.lng_fi, tbl_lng_s.lng_no, tbl_lng_s.lng_sv, tbl_lng_s.lng_"& _ 
                "es, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tbl_lng_s.lng_pt, tbl_lng_s.lng_it, tbl_lng_s.lng_ro, tbl_lng_s"& _ 
                ".lng_sl, tbl_lng_s.lng_sr, tbl_lng_s.lng_hr, tbl_lng_s.lng_lt, tbl_lng_s.lng_lv, "& _ 
                "tbl_lng_s.lng_et, tbl_lng_s.lng_ru, tbl_lng_s.lng_ua, tbl_lng_s.lng_bg, tbl_lng_s"& _ 
                ".lng_el, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tbl_lng_s.lng_tr, tbl_lng_t.lng_en, tbl_lng_t.lng_fr, tbl_lng"& _ 
                "_t.lng_cs, tbl_lng_t.lng_sk, tbl_lng_t.lng_pl, tbl_lng_t.lng_hu, tbl_lng_t.lng_d"& _ 
                "e, tbl_lng_t.lng_nl, tbl_lng_t.lng_da, tbl_lng_t.lng_fi, tbl_lng_t.lng_no, tbl_ln"& _ 
                "g_t.lng_sv, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tbl_lng_t.lng_es, tbl_lng_t.lng_pt, tbl_lng_t.lng_it, tbl_lng"& _ 
                "_t.lng_ro, tbl_lng_t.lng_sl, tbl_lng_t.lng_sr, tbl_lng_t.lng_hr, tbl_lng_t.lng_l"& _ 
                "t, tbl_lng_t.lng_lv, tbl_lng_t.lng_et, tbl_lng_t.lng_ru, tbl_lng_t.lng_ua, tbl_ln"& _ 
                "g_t.lng_bg, tbl_lng_t.lng_tr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tbl_lng_t.lng_el, tbl_dtl.id_lng_s, tbl_dtl.id_l"& _ 
                "ng_t"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ds_sts.tbl_sts_lng_cmb_glbDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As ds_sts.tbl_sts_lng_cmb_glbDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ds_sts.tbl_sts_lng_cmb_glbDataTable = New ds_sts.tbl_sts_lng_cmb_glbDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tbl_sts_cat_glb_adpt
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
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
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.SqlServerCe.SqlCeTransaction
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
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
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
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tbl_sts_cat_glb"
            tableMapping.ColumnMappings.Add("id_cat", "id_cat")
            tableMapping.ColumnMappings.Add("cat_total", "cat_total")
            tableMapping.ColumnMappings.Add("cat_en", "cat_en")
            tableMapping.ColumnMappings.Add("cat_fr", "cat_fr")
            tableMapping.ColumnMappings.Add("cat_cs", "cat_cs")
            tableMapping.ColumnMappings.Add("cat_sk", "cat_sk")
            tableMapping.ColumnMappings.Add("cat_pl", "cat_pl")
            tableMapping.ColumnMappings.Add("cat_hu", "cat_hu")
            tableMapping.ColumnMappings.Add("cat_de", "cat_de")
            tableMapping.ColumnMappings.Add("cat_nl", "cat_nl")
            tableMapping.ColumnMappings.Add("cat_da", "cat_da")
            tableMapping.ColumnMappings.Add("cat_fi", "cat_fi")
            tableMapping.ColumnMappings.Add("cat_no", "cat_no")
            tableMapping.ColumnMappings.Add("cat_sv", "cat_sv")
            tableMapping.ColumnMappings.Add("cat_es", "cat_es")
            tableMapping.ColumnMappings.Add("cat_pt", "cat_pt")
            tableMapping.ColumnMappings.Add("cat_it", "cat_it")
            tableMapping.ColumnMappings.Add("cat_ro", "cat_ro")
            tableMapping.ColumnMappings.Add("cat_sl", "cat_sl")
            tableMapping.ColumnMappings.Add("cat_sr", "cat_sr")
            tableMapping.ColumnMappings.Add("cat_hr", "cat_hr")
            tableMapping.ColumnMappings.Add("cat_lt", "cat_lt")
            tableMapping.ColumnMappings.Add("cat_lv", "cat_lv")
            tableMapping.ColumnMappings.Add("cat_et", "cat_et")
            tableMapping.ColumnMappings.Add("cat_ru", "cat_ru")
            tableMapping.ColumnMappings.Add("cat_ua", "cat_ua")
            tableMapping.ColumnMappings.Add("cat_bg", "cat_bg")
            tableMapping.ColumnMappings.Add("cat_el", "cat_el")
            tableMapping.ColumnMappings.Add("cat_tr", "cat_tr")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = My.MySettings.Default.BralenixDBConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        SUM(tbl_dtl.dtl_total) AS cat_total, tbl_dtl.id_cat, tbl_cat.cat_en,"& _ 
                " tbl_cat.cat_fr, tbl_cat.cat_cs, tbl_cat.cat_sk, tbl_cat.cat_pl, tbl_cat.cat_hu, "& _ 
                "tbl_cat.cat_de, tbl_cat.cat_nl, tbl_cat.cat_da, tbl_cat.cat_fi, tbl_cat.cat_no, "& _ 
                "tbl_cat.cat_sv, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tbl_cat.cat_es, tbl_cat.cat_pt, tbl_cat.cat_it, tbl_cat.cat_r"& _ 
                "o, tbl_cat.cat_sl, tbl_cat.cat_sr, tbl_cat.cat_hr, tbl_cat.cat_lt, tbl_cat.cat_lv"& _ 
                ", tbl_cat.cat_et, tbl_cat.cat_ru, tbl_cat.cat_ua, tbl_cat.cat_bg, tbl_cat.cat_el,"& _ 
                " tbl_cat.cat_tr" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            tbl_dtl INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "& _ 
                "   tbl_ord ON tbl_dtl.id_ord = tbl_ord.id_ord LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tbl"& _ 
                "_cat ON tbl_dtl.id_cat = tbl_cat.id_cat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GROUP BY tbl_dtl.id_cat, tbl_cat.cat_en, tbl_cat.cat_fr,"& _ 
                " tbl_cat.cat_cs, tbl_cat.cat_sk, tbl_cat.cat_pl, tbl_cat.cat_hu, tbl_cat.cat_de, "& _ 
                "tbl_cat.cat_nl, tbl_cat.cat_da, tbl_cat.cat_fi, tbl_cat.cat_no, tbl_cat.cat_sv, t"& _ 
                "bl_cat.cat_es, tbl_cat.cat_pt, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tbl_cat.cat_it, tbl_cat.cat_ro, tbl_cat.cat_sl, tbl_cat.cat_sr"& _ 
                ", tbl_cat.cat_hr, tbl_cat.cat_lt, tbl_cat.cat_lv, tbl_cat.cat_et, tbl_cat.cat_ru,"& _ 
                " tbl_cat.cat_ua, tbl_cat.cat_bg, tbl_cat.cat_el, tbl_cat.cat_tr"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ds_sts.tbl_sts_cat_glbDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As ds_sts.tbl_sts_cat_glbDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ds_sts.tbl_sts_cat_glbDataTable = New ds_sts.tbl_sts_cat_glbDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
