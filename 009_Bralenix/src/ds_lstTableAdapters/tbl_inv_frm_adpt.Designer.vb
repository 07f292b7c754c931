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
    Public Class tbl_inv_frm_adpt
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
            tableMapping.DataSetTable = "tbl_inv_frm"
            tableMapping.ColumnMappings.Add("id_inv", "id_inv")
            tableMapping.ColumnMappings.Add("id_cust", "id_cust")
            tableMapping.ColumnMappings.Add("id_addr", "id_addr")
            tableMapping.ColumnMappings.Add("id_faddr", "id_faddr")
            tableMapping.ColumnMappings.Add("id_prs", "id_prs")
            tableMapping.ColumnMappings.Add("inv_nb", "inv_nb")
            tableMapping.ColumnMappings.Add("inv_date", "inv_date")
            tableMapping.ColumnMappings.Add("inv_year", "inv_year")
            tableMapping.ColumnMappings.Add("inv_paid", "inv_paid")
            tableMapping.ColumnMappings.Add("inv_project", "inv_project")
            tableMapping.ColumnMappings.Add("inv_refcust", "inv_refcust")
            tableMapping.ColumnMappings.Add("inv_terms", "inv_terms")
            tableMapping.ColumnMappings.Add("inv_total", "inv_total")
            tableMapping.ColumnMappings.Add("inv_vat", "inv_vat")
            tableMapping.ColumnMappings.Add("inv_cur", "inv_cur")
            tableMapping.ColumnMappings.Add("inv_cur_issued", "inv_cur_issued")
            tableMapping.ColumnMappings.Add("inv_rate", "inv_rate")
            tableMapping.ColumnMappings.Add("inv_note", "inv_note")
            tableMapping.ColumnMappings.Add("inv_flt", "inv_flt")
            tableMapping.ColumnMappings.Add("inv_deposit", "inv_deposit")
            tableMapping.ColumnMappings.Add("inv_object", "inv_object")
            tableMapping.ColumnMappings.Add("id_acc", "id_acc")
            tableMapping.ColumnMappings.Add("cust_name", "cust_name")
            tableMapping.ColumnMappings.Add("faddr_1", "faddr_1")
            tableMapping.ColumnMappings.Add("faddr_2", "faddr_2")
            tableMapping.ColumnMappings.Add("faddr_pcode", "faddr_pcode")
            tableMapping.ColumnMappings.Add("faddr_city", "faddr_city")
            tableMapping.ColumnMappings.Add("faddr_country", "faddr_country")
            tableMapping.ColumnMappings.Add("addr_1", "addr_1")
            tableMapping.ColumnMappings.Add("addr_2", "addr_2")
            tableMapping.ColumnMappings.Add("addr_pcode", "addr_pcode")
            tableMapping.ColumnMappings.Add("addr_city", "addr_city")
            tableMapping.ColumnMappings.Add("addr_country", "addr_country")
            tableMapping.ColumnMappings.Add("id_terms", "id_terms")
            tableMapping.ColumnMappings.Add("id_appli_leg", "id_appli_leg")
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
            Me._commandCollection(0).CommandText = "SELECT tbl_inv.id_inv, tbl_inv.id_cust, tbl_inv.id_addr, tbl_inv.id_faddr, tbl_inv.id_prs, "& _ 
                "tbl_inv.inv_nb, tbl_inv.inv_date, tbl_inv.inv_year, tbl_inv.inv_paid, tbl_inv.inv_project, "& _ 
                "tbl_inv.inv_refcust, tbl_inv.inv_terms, tbl_inv.inv_total, tbl_inv.inv_vat, "& _ 
                "tbl_inv.inv_cur, tbl_inv.inv_cur_issued, tbl_inv.inv_rate, tbl_inv.inv_note, "& _ 
                "tbl_inv.inv_flt, tbl_inv.inv_deposit, tbl_inv.inv_object, tbl_inv.id_acc, "& _ 
                "tbl_cust.cust_name, tbl_faddr.faddr_1, tbl_faddr.faddr_2, tbl_faddr.faddr_pcode, "& _ 
                "tbl_faddr.faddr_city, tbl_faddr.faddr_country, tbl_addr.addr_1, tbl_addr.addr_2, "& _ 
                "tbl_addr.addr_pcode, tbl_addr.addr_city, tbl_addr.addr_country, tbl_inv.id_terms, "& _ 
                "tbl_inv.id_appli_leg FROM tbl_inv LEFT OUTER JOIN tbl_cust ON tbl_inv.id_cust = "& _ 
                "tbl_cust.id_cust LEFT OUTER JOIN tbl_addr ON tbl_inv.id_addr = tbl_addr.id_addr LEFT OUTER "& _ 
                "JOIN tbl_faddr ON tbl_inv.id_faddr = tbl_faddr.id_faddr"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ds_lst.tbl_inv_frmDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
