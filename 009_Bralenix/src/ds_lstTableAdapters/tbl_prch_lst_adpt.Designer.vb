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
    Public Class tbl_prch_lst_adpt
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
            tableMapping.DataSetTable = "tbl_prch_lst"
            tableMapping.ColumnMappings.Add("id_prch", "id_prch")
            tableMapping.ColumnMappings.Add("prch_nb", "prch_nb")
            tableMapping.ColumnMappings.Add("prch_date", "prch_date")
            tableMapping.ColumnMappings.Add("prch_year", "prch_year")
            tableMapping.ColumnMappings.Add("prch_due_date", "prch_due_date")
            tableMapping.ColumnMappings.Add("prch_done_date", "prch_done_date")
            tableMapping.ColumnMappings.Add("prch_paid", "prch_paid")
            tableMapping.ColumnMappings.Add("prch_total", "prch_total")
            tableMapping.ColumnMappings.Add("supplier", "supplier")
            tableMapping.ColumnMappings.Add("prch_diff", "prch_diff")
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
            ' a1..a3 (b1..b3) are the three fields of a date text; f gives the place of the day (pd), month (pm)
            ' and year (py) in the culture's short date pattern.
            Me._commandCollection(0).CommandText = "SELECT id_prch, prch_nb, prch_date, prch_year, prch_due_date, prch_done_date, prch_paid, "& _ 
                "prch_total, supplier, COALESCE(CAST(julianday(CASE WHEN prch_done_date = '' THEN @today "& _ 
                "ELSE printf('%04d-%02d-%02d', CASE f.py WHEN 1 THEN b1 WHEN 2 THEN b2 ELSE b3 END, CASE "& _ 
                "f.pm WHEN 1 THEN b1 WHEN 2 THEN b2 ELSE b3 END, CASE f.pd WHEN 1 THEN b1 WHEN 2 THEN b2 "& _ 
                "ELSE b3 END) END) - julianday(printf('%04d-%02d-%02d', CASE f.py WHEN 1 THEN a1 WHEN 2 "& _ 
                "THEN a2 ELSE a3 END, CASE f.pm WHEN 1 THEN a1 WHEN 2 THEN a2 ELSE a3 END, CASE f.pd WHEN 1 "& _ 
                "THEN a1 WHEN 2 THEN a2 ELSE a3 END)) AS INTEGER), 0) AS prch_diff FROM (SELECT tbl_prch.*, "& _ 
                "tbl_supp.supp_name || ' ' || tbl_supp.supp_compl AS supplier, substr(prch_due_date, 1, "& _ 
                "instr(prch_due_date, @sep) - 1) AS a1, substr(substr(prch_due_date, instr(prch_due_date, "& _ 
                "@sep) + length(@sep)), 1, instr(substr(prch_due_date, instr(prch_due_date, @sep) + "& _ 
                "length(@sep)), @sep) - 1) AS a2, substr(substr(prch_due_date, instr(prch_due_date, @sep) + "& _ 
                "length(@sep)), instr(substr(prch_due_date, instr(prch_due_date, @sep) + length(@sep)), "& _ 
                "@sep) + length(@sep)) AS a3, substr(prch_done_date, 1, instr(prch_done_date, @sep) - 1) AS "& _ 
                "b1, substr(substr(prch_done_date, instr(prch_done_date, @sep) + length(@sep)), 1, "& _ 
                "instr(substr(prch_done_date, instr(prch_done_date, @sep) + length(@sep)), @sep) - 1) AS "& _ 
                "b2, substr(substr(prch_done_date, instr(prch_done_date, @sep) + length(@sep)), "& _ 
                "instr(substr(prch_done_date, instr(prch_done_date, @sep) + length(@sep)), @sep) + "& _ 
                "length(@sep)) AS b3 FROM tbl_prch LEFT OUTER JOIN tbl_supp ON tbl_prch.id_supp = "& _ 
                "tbl_supp.id_supp) AS t, (SELECT 1 + (instr(@dpat, 'M') < instr(@dpat, 'd')) + "& _ 
                "(instr(@dpat, 'y') < instr(@dpat, 'd')) AS pd, 1 + (instr(@dpat, 'd') < instr(@dpat, 'M')) "& _ 
                "+ (instr(@dpat, 'y') < instr(@dpat, 'M')) AS pm, 1 + (instr(@dpat, 'd') < instr(@dpat, "& _ 
                "'y')) + (instr(@dpat, 'M') < instr(@dpat, 'y')) AS py) AS f"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@dpat", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@sep", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@today", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ds_lst.tbl_prch_lstDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Dates are kept as the short date text of the current culture: the query splits them by its
            ' pattern and separator; @today ends the days still running.
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
            Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.DateSeparator
            Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DateTime.Today.ToString("yyyy-MM-dd", Global.System.Globalization.CultureInfo.InvariantCulture)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
