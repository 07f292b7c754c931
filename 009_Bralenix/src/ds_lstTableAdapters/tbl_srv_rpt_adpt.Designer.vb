Option Strict Off
Option Explicit On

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
    Public Class tbl_srv_rpt_adpt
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
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tbl_srv_rpt"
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
            tableMapping.ColumnMappings.Add("srv_id_slng", "srv_id_slng")
            tableMapping.ColumnMappings.Add("srv_id_tlng", "srv_id_tlng")
            tableMapping.ColumnMappings.Add("id_srv", "id_srv")
            tableMapping.ColumnMappings.Add("id_supp", "id_supp")
            tableMapping.ColumnMappings.Add("srv_word", "srv_word")
            tableMapping.ColumnMappings.Add("srv_page", "srv_page")
            tableMapping.ColumnMappings.Add("srv_proof", "srv_proof")
            tableMapping.ColumnMappings.Add("srv_mini", "srv_mini")
            tableMapping.ColumnMappings.Add("srv_hour", "srv_hour")
            tableMapping.ColumnMappings.Add("srv_day", "srv_day")
            tableMapping.ColumnMappings.Add("srv_cons", "srv_cons")
            tableMapping.ColumnMappings.Add("srv_sim", "srv_sim")
            tableMapping.ColumnMappings.Add("srv_judge", "srv_judge")
            tableMapping.ColumnMappings.Add("srv_qlt", "srv_qlt")
            tableMapping.ColumnMappings.Add("srv_note", "srv_note")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.Bralenix.My.MySettings.Default.BralenixDBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT tbl_lng_s.lng_en, tbl_lng_s.lng_fr, tbl_lng_s.lng_cs, tbl_lng_s.lng_sk, "& _ 
                "tbl_lng_s.lng_pl, tbl_lng_s.lng_hu, tbl_lng_s.lng_de, tbl_lng_s.lng_nl, tbl_lng_s.lng_da, "& _ 
                "tbl_lng_s.lng_fi, tbl_lng_s.lng_no, tbl_lng_s.lng_sv, tbl_lng_s.lng_es, tbl_lng_s.lng_pt, "& _ 
                "tbl_lng_s.lng_it, tbl_lng_s.lng_ro, tbl_lng_s.lng_sl, tbl_lng_s.lng_sr, tbl_lng_s.lng_hr, "& _ 
                "tbl_lng_s.lng_lt, tbl_lng_s.lng_lv, tbl_lng_s.lng_et, tbl_lng_s.lng_ru, tbl_lng_s.lng_ua, "& _ 
                "tbl_lng_s.lng_bg, tbl_lng_s.lng_el, tbl_lng_s.lng_tr, tbl_lng_t.lng_en AS lng_t_en, "& _ 
                "tbl_lng_t.lng_fr AS lng_t_fr, tbl_lng_t.lng_cs AS lng_t_cs, tbl_lng_t.lng_sk AS lng_t_sk, "& _ 
                "tbl_lng_t.lng_pl AS lng_t_pl, tbl_lng_t.lng_hu AS lng_t_hu, tbl_lng_t.lng_de AS lng_t_de, "& _ 
                "tbl_lng_t.lng_nl AS lng_t_nl, tbl_lng_t.lng_da AS lng_t_da, tbl_lng_t.lng_fi AS lng_t_fi, "& _ 
                "tbl_lng_t.lng_no AS lng_t_no, tbl_lng_t.lng_sv AS lng_t_sv, tbl_lng_t.lng_es AS lng_t_es, "& _ 
                "tbl_lng_t.lng_pt AS lng_t_pt, tbl_lng_t.lng_it AS lng_t_it, tbl_lng_t.lng_ro AS lng_t_ro, "& _ 
                "tbl_lng_t.lng_sl AS lng_t_sl, tbl_lng_t.lng_sr AS lng_t_sr, tbl_lng_t.lng_hr AS lng_t_hr, "& _ 
                "tbl_lng_t.lng_lt AS lng_t_lt, tbl_lng_t.lng_lv AS lng_t_lv, tbl_lng_t.lng_et AS lng_t_et, "& _ 
                "tbl_lng_t.lng_ru AS lng_t_ru, tbl_lng_t.lng_ua AS lng_t_ua, tbl_lng_t.lng_bg AS lng_t_bg, "& _ 
                "tbl_lng_t.lng_el AS lng_t_el, tbl_lng_t.lng_tr AS lng_t_tr, tbl_srv.srv_id_slng, "& _ 
                "tbl_srv.srv_id_tlng, tbl_srv.id_srv, tbl_srv.id_supp, tbl_srv.srv_word, tbl_srv.srv_page, "& _ 
                "tbl_srv.srv_proof, tbl_srv.srv_mini, tbl_srv.srv_hour, tbl_srv.srv_day, tbl_srv.srv_cons, "& _ 
                "tbl_srv.srv_sim, tbl_srv.srv_judge, tbl_srv.srv_qlt, tbl_srv.srv_note FROM tbl_srv LEFT "& _ 
                "OUTER JOIN tbl_lng AS tbl_lng_s ON tbl_srv.srv_id_slng = tbl_lng_s.id_lng LEFT OUTER JOIN "& _ 
                "tbl_lng AS tbl_lng_t ON tbl_srv.srv_id_tlng = tbl_lng_t.id_lng"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ds_lst.tbl_srv_rptDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
