Namespace ds_lstTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_dtl_rpt_inv_adpt
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tbl_dtl_rpt_inv"
            tableMapping.ColumnMappings.Add("id_dtl", "id_dtl")
            tableMapping.ColumnMappings.Add("id_cat", "id_cat")
            tableMapping.ColumnMappings.Add("id_lng_s", "id_lng_s")
            tableMapping.ColumnMappings.Add("id_lng_t", "id_lng_t")
            tableMapping.ColumnMappings.Add("dtl_rate", "dtl_rate")
            tableMapping.ColumnMappings.Add("dtl_qty", "dtl_qty")
            tableMapping.ColumnMappings.Add("dtl_total", "dtl_total")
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
            tableMapping.ColumnMappings.Add("lng_t_el", "lng_t_el")
            tableMapping.ColumnMappings.Add("lng_t_tr", "lng_t_tr")
            tableMapping.ColumnMappings.Add("id_inv", "id_inv")
            tableMapping.ColumnMappings.Add("ord_refcust", "ord_refcust")
            tableMapping.ColumnMappings.Add("ord_date", "ord_date")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection
            Me._connection.ConnectionString = My.MySettings.Default.BralenixDBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        tbl_dtl.id_dtl, tbl_dtl.id_cat, tbl_dtl.id_lng_s, tbl_dtl.id_l"& _ 
                "ng_t, tbl_dtl.dtl_rate, tbl_dtl.dtl_qty, tbl_dtl.dtl_total, tbl_cat.cat_en, tbl_c"& _ 
                "at.cat_fr, tbl_cat.cat_cs, tbl_cat.cat_sk, tbl_cat.cat_pl, tbl_cat.cat_hu, tbl_ca"& _ 
                "t.cat_de, tbl_cat.cat_nl, " &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tbl_cat.cat_da, tbl_cat.cat_fi, tbl_cat.cat_no, tb"& _ 
                "l_cat.cat_sv, tbl_cat.cat_es, tbl_cat.cat_pt, tbl_cat.cat_it, tbl_cat.cat_ro, tbl"& _ 
                "_cat.cat_sl, tbl_cat.cat_sr, tbl_cat.cat_hr, tbl_cat.cat_lt, tbl_cat.cat_lv, tbl_"& _ 
                "cat.cat_et, tbl_cat.cat_ru, " &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tbl_cat.cat_ua, tbl_cat.cat_bg, tbl_cat.cat_el, tb"& _ 
                "l_cat.cat_tr, tbl_lng_s.lng_en, tbl_lng_s.lng_fr, tbl_lng_s.lng_cs, tbl_lng_s.lng"& _ 
                "_sk, tbl_lng_s.lng_pl, tbl_lng_s.lng_hu, tbl_lng_s.lng_de, tbl_lng_s.lng_nl, tbl_"& _ 
                "lng_s.lng_da, " &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tbl_lng_s.lng_fi, tbl_lng_s.lng_no, tbl_lng_s.lng_"& _ 
                "sv, tbl_lng_s.lng_es, tbl_lng_s.lng_pt, tbl_lng_s.lng_it, tbl_lng_s.lng_ro, tbl_l"& _ 
                "ng_s.lng_sl, tbl_lng_s.lng_sr, tbl_lng_s.lng_hr, tbl_lng_s.lng_lt, tbl_lng_s.lng_"& _ 
                "lv, tbl_lng_s.lng_et, " &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tbl_lng_s.lng_ru, tbl_lng_s.lng_ua, tbl_lng_s.lng_bg"& _ 
                ", tbl_lng_s.lng_el, tbl_lng_s.lng_tr, tbl_lng_t.lng_en AS lng_t_en, tbl_lng_t.lng"& _ 
                "_fr AS lng_t_fr, tbl_lng_t.lng_cs AS lng_t_cs, tbl_lng_t.lng_sk AS lng_t_sk, " &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tbl_lng_t.lng_pl AS lng_t_pl, tbl_lng_t.lng_hu AS ln"& _ 
                "g_t_hu, tbl_lng_t.lng_de AS lng_t_de, tbl_lng_t.lng_nl AS lng_t_nl, tbl_lng_t.lng"& _ 
                "_da AS lng_t_da, tbl_lng_t.lng_fi AS lng_t_fi, tbl_lng_t.lng_no AS lng_t_no, " &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tbl_lng_t.lng_sv AS lng_t_sv, tbl_lng_t.lng_es AS ln"& _ 
                "g_t_es, tbl_lng_t.lng_pt AS lng_t_pt, tbl_lng_t.lng_it AS lng_t_it, tbl_lng_t.lng"& _ 
                "_ro AS lng_t_ro, tbl_lng_t.lng_sl AS lng_t_sl, tbl_lng_t.lng_sr AS lng_t_sr, " &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tbl_lng_t.lng_hr AS lng_t_hr, tbl_lng_t.lng_lt AS ln"& _ 
                "g_t_lt, tbl_lng_t.lng_lv AS lng_t_lv, tbl_lng_t.lng_et AS lng_t_et, tbl_lng_t.lng"& _ 
                "_ru AS lng_t_ru, tbl_lng_t.lng_ua AS lng_t_ua, tbl_lng_t.lng_bg AS lng_t_bg, " &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tbl_lng_t.lng_el AS lng_t_el, tbl_lng_t.lng_tr AS ln"& _ 
                "g_t_tr, tbl_dtl.id_inv, tbl_ord.ord_refcust, tbl_ord.ord_date" &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tbl_dtl INNER JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_cat ON tbl_dtl.id_cat = tbl_cat.id_cat INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       "& _ 
                "  tbl_lng AS tbl_lng_t ON tbl_dtl.id_lng_t = tbl_lng_t.id_lng INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "                tbl_lng AS tbl_lng_s ON tbl_dtl.id_lng_s = tbl_lng_s.id_lng "& _ 
                "INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tbl_ord ON tbl_dtl.id_ord = tbl_ord."& _ 
                "id_ord"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tbl_dtl.id_inv > 0)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ds_lst.tbl_dtl_rpt_invDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As ds_lst.tbl_dtl_rpt_invDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ds_lst.tbl_dtl_rpt_invDataTable = New ds_lst.tbl_dtl_rpt_invDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_prch_supp_add_adpt
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tbl_prch_supp_add"
            tableMapping.ColumnMappings.Add("id_ord", "id_ord")
            tableMapping.ColumnMappings.Add("id_prch", "id_prch")
            tableMapping.ColumnMappings.Add("id_supp", "id_supp")
            tableMapping.ColumnMappings.Add("supplier", "supplier")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection
            Me._connection.ConnectionString = My.MySettings.Default.BralenixDBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        tbl_dtl_cst.id_prch, tbl_dtl_cst.id_ord, tbl_dtl_cst.id_supp, tb"& _ 
                "l_supp.supp_name + ' ' + tbl_supp.supp_compl AS supplier"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      "& _ 
                "      tbl_dtl_cst RIGHT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"     "& _ 
                "                    tbl_supp ON tbl_dtl_cst.id_supp = tbl_supp.id_supp"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        ("& _ 
                "tbl_dtl_cst.id_prch = 0) AND (tbl_dtl_cst.id_supp > 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY tb"& _ 
                "l_dtl_cst.id_ord, tbl_dtl_cst.id_prch, tbl_dtl_cst.id_supp, tbl_supp.supp_name, t"& _ 
                "bl_supp.supp_compl"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ds_lst.tbl_prch_supp_addDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As ds_lst.tbl_prch_supp_addDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ds_lst.tbl_prch_supp_addDataTable = New ds_lst.tbl_prch_supp_addDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
