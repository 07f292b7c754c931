Option Strict Off
Option Explicit On

Namespace ds_frmTableAdapters
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tbl_vat_except_adpt
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As System.Data.SqlServerCe.SqlCeConnection
        
        Private _transaction As System.Data.SqlServerCe.SqlCeTransaction
        
        Private _commandCollection() As System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As System.Data.SqlServerCe.SqlCeConnection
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
                        CType(Me.CommandCollection(i),System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As System.Data.SqlServerCe.SqlCeTransaction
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
        Protected ReadOnly Property CommandCollection() As System.Data.SqlServerCe.SqlCeCommand()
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
            Me._adapter = New System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tbl_vat_except"
            tableMapping.ColumnMappings.Add("id_vat_except", "id_vat_except")
            tableMapping.ColumnMappings.Add("vat_except_en", "vat_except_en")
            tableMapping.ColumnMappings.Add("vat_except_fr", "vat_except_fr")
            tableMapping.ColumnMappings.Add("vat_except_cs", "vat_except_cs")
            tableMapping.ColumnMappings.Add("vat_except_sk", "vat_except_sk")
            tableMapping.ColumnMappings.Add("vat_except_pl", "vat_except_pl")
            tableMapping.ColumnMappings.Add("vat_except_hu", "vat_except_hu")
            tableMapping.ColumnMappings.Add("vat_except_de", "vat_except_de")
            tableMapping.ColumnMappings.Add("vat_except_nl", "vat_except_nl")
            tableMapping.ColumnMappings.Add("vat_except_da", "vat_except_da")
            tableMapping.ColumnMappings.Add("vat_except_fi", "vat_except_fi")
            tableMapping.ColumnMappings.Add("vat_except_no", "vat_except_no")
            tableMapping.ColumnMappings.Add("vat_except_sv", "vat_except_sv")
            tableMapping.ColumnMappings.Add("vat_except_es", "vat_except_es")
            tableMapping.ColumnMappings.Add("vat_except_pt", "vat_except_pt")
            tableMapping.ColumnMappings.Add("vat_except_it", "vat_except_it")
            tableMapping.ColumnMappings.Add("vat_except_ro", "vat_except_ro")
            tableMapping.ColumnMappings.Add("vat_except_sl", "vat_except_sl")
            tableMapping.ColumnMappings.Add("vat_except_sr", "vat_except_sr")
            tableMapping.ColumnMappings.Add("vat_except_hr", "vat_except_hr")
            tableMapping.ColumnMappings.Add("vat_except_lt", "vat_except_lt")
            tableMapping.ColumnMappings.Add("vat_except_lv", "vat_except_lv")
            tableMapping.ColumnMappings.Add("vat_except_et", "vat_except_et")
            tableMapping.ColumnMappings.Add("vat_except_ru", "vat_except_ru")
            tableMapping.ColumnMappings.Add("vat_except_ua", "vat_except_ua")
            tableMapping.ColumnMappings.Add("vat_except_bg", "vat_except_bg")
            tableMapping.ColumnMappings.Add("vat_except_el", "vat_except_el")
            tableMapping.ColumnMappings.Add("vat_except_tr", "vat_except_tr")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tbl_vat_except] WHERE (([id_vat_except] = @p1))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "id_vat_except", System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.InsertCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [tbl_vat_except] ([id_vat_except], [vat_except_en], [vat_except_fr]"& _ 
                ", [vat_except_cs], [vat_except_sk], [vat_except_pl], [vat_except_hu], [vat_excep"& _ 
                "t_de], [vat_except_nl], [vat_except_da], [vat_except_fi], [vat_except_no], [vat_"& _ 
                "except_sv], [vat_except_es], [vat_except_pt], [vat_except_it], [vat_except_ro], "& _ 
                "[vat_except_sl], [vat_except_sr], [vat_except_hr], [vat_except_lt], [vat_except_"& _ 
                "lv], [vat_except_et], [vat_except_ru], [vat_except_ua], [vat_except_bg], [vat_ex"& _ 
                "cept_el], [vat_except_tr]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, "& _ 
                "@p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p"& _ 
                "23, @p24, @p25, @p26, @p27, @p28)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "id_vat_except", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p2", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_en", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p3", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_fr", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p4", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_cs", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p5", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_sk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p6", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_pl", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p7", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_hu", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p8", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_de", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p9", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_nl", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p10", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_da", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p11", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_fi", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p12", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_no", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p13", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_sv", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p14", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_es", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p15", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_pt", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p16", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_it", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p17", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_ro", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p18", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_sl", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p19", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_sr", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p20", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_hr", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p21", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_lt", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p22", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_lv", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p23", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_et", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p24", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_ru", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p25", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_ua", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p26", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_bg", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p27", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_el", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p28", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_tr", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [tbl_vat_except] SET [id_vat_except] = @p1, [vat_except_en] = @p2, [vat_ex"& _ 
                "cept_fr] = @p3, [vat_except_cs] = @p4, [vat_except_sk] = @p5, [vat_except_pl] = "& _ 
                "@p6, [vat_except_hu] = @p7, [vat_except_de] = @p8, [vat_except_nl] = @p9, [vat_e"& _ 
                "xcept_da] = @p10, [vat_except_fi] = @p11, [vat_except_no] = @p12, [vat_except_sv"& _ 
                "] = @p13, [vat_except_es] = @p14, [vat_except_pt] = @p15, [vat_except_it] = @p16"& _ 
                ", [vat_except_ro] = @p17, [vat_except_sl] = @p18, [vat_except_sr] = @p19, [vat_e"& _ 
                "xcept_hr] = @p20, [vat_except_lt] = @p21, [vat_except_lv] = @p22, [vat_except_et"& _ 
                "] = @p23, [vat_except_ru] = @p24, [vat_except_ua] = @p25, [vat_except_bg] = @p26"& _ 
                ", [vat_except_el] = @p27, [vat_except_tr] = @p28 WHERE (([id_vat_except] = @p29)"& _ 
                ")"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "id_vat_except", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p2", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_en", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p3", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_fr", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p4", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_cs", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p5", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_sk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p6", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_pl", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p7", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_hu", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p8", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_de", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p9", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_nl", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p10", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_da", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p11", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_fi", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p12", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_no", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p13", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_sv", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p14", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_es", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p15", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_pt", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p16", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_it", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p17", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_ro", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p18", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_sl", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p19", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_sr", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p20", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_hr", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p21", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_lt", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p22", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_lv", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p23", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_et", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p24", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_ru", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p25", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_ua", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p26", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_bg", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p27", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_el", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p28", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "vat_except_tr", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p29", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "id_vat_except", System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = My.MySettings.Default.BralenixDBConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [id_vat_except], [vat_except_en], [vat_except_fr], [vat_except_cs], [vat_"& _ 
                "except_sk], [vat_except_pl], [vat_except_hu], [vat_except_de], [vat_except_nl], "& _ 
                "[vat_except_da], [vat_except_fi], [vat_except_no], [vat_except_sv], [vat_except_"& _ 
                "es], [vat_except_pt], [vat_except_it], [vat_except_ro], [vat_except_sl], [vat_ex"& _ 
                "cept_sr], [vat_except_hr], [vat_except_lt], [vat_except_lv], [vat_except_et], [v"& _ 
                "at_except_ru], [vat_except_ua], [vat_except_bg], [vat_except_el], [vat_except_tr"& _ 
                "] FROM [tbl_vat_except]"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ds_frm.tbl_vat_exceptDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As ds_frm.tbl_vat_exceptDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ds_frm.tbl_vat_exceptDataTable = New ds_frm.tbl_vat_exceptDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ds_frm.tbl_vat_exceptDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ds_frm) As Integer
            Return Me.Adapter.Update(dataSet, "tbl_vat_except")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal p1 As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(p1,Integer)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal p1 As Integer, ByVal p2 As String, ByVal p3 As String, ByVal p4 As String, ByVal p5 As String, ByVal p6 As String, ByVal p7 As String, ByVal p8 As String, ByVal p9 As String, ByVal p10 As String, ByVal p11 As String, ByVal p12 As String, ByVal p13 As String, ByVal p14 As String, ByVal p15 As String, ByVal p16 As String, ByVal p17 As String, ByVal p18 As String, ByVal p19 As String, ByVal p20 As String, ByVal p21 As String, ByVal p22 As String, ByVal p23 As String, ByVal p24 As String, ByVal p25 As String, ByVal p26 As String, ByVal p27 As String, ByVal p28 As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(p1,Integer)
            If (p2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(p2,String)
            End If
            If (p3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(p3,String)
            End If
            If (p4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(p4,String)
            End If
            If (p5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(p5,String)
            End If
            If (p6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(p6,String)
            End If
            If (p7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(p7,String)
            End If
            If (p8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(p8,String)
            End If
            If (p9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(p9,String)
            End If
            If (p10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(p10,String)
            End If
            If (p11 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(p11,String)
            End If
            If (p12 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(p12,String)
            End If
            If (p13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(p13,String)
            End If
            If (p14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(p14,String)
            End If
            If (p15 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(p15,String)
            End If
            If (p16 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(p16,String)
            End If
            If (p17 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(p17,String)
            End If
            If (p18 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(p18,String)
            End If
            If (p19 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(p19,String)
            End If
            If (p20 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(p20,String)
            End If
            If (p21 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(p21,String)
            End If
            If (p22 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(p22,String)
            End If
            If (p23 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(p23,String)
            End If
            If (p24 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(p24,String)
            End If
            If (p25 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(p25,String)
            End If
            If (p26 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(p26,String)
            End If
            If (p27 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(p27,String)
            End If
            If (p28 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(p28,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal p1 As Integer, ByVal p2 As String, ByVal p3 As String, ByVal p4 As String, ByVal p5 As String, ByVal p6 As String, ByVal p7 As String, ByVal p8 As String, ByVal p9 As String, ByVal p10 As String, ByVal p11 As String, ByVal p12 As String, ByVal p13 As String, ByVal p14 As String, ByVal p15 As String, ByVal p16 As String, ByVal p17 As String, ByVal p18 As String, ByVal p19 As String, ByVal p20 As String, ByVal p21 As String, ByVal p22 As String, ByVal p23 As String, ByVal p24 As String, ByVal p25 As String, ByVal p26 As String, ByVal p27 As String, ByVal p28 As String, ByVal p29 As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(p1,Integer)
            If (p2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(p2,String)
            End If
            If (p3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(p3,String)
            End If
            If (p4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(p4,String)
            End If
            If (p5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(p5,String)
            End If
            If (p6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(p6,String)
            End If
            If (p7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(p7,String)
            End If
            If (p8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(p8,String)
            End If
            If (p9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(p9,String)
            End If
            If (p10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(p10,String)
            End If
            If (p11 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(p11,String)
            End If
            If (p12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(p12,String)
            End If
            If (p13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(p13,String)
            End If
            If (p14 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(p14,String)
            End If
            If (p15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(p15,String)
            End If
            If (p16 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(p16,String)
            End If
            If (p17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(p17,String)
            End If
            If (p18 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(p18,String)
            End If
            If (p19 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(p19,String)
            End If
            If (p20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(p20,String)
            End If
            If (p21 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(p21,String)
            End If
            If (p22 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(p22,String)
            End If
            If (p23 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(p23,String)
            End If
            If (p24 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(p24,String)
            End If
            If (p25 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(p25,String)
            End If
            If (p26 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(p26,String)
            End If
            If (p27 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(p27,String)
            End If
            If (p28 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(p28,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(p29,Integer)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal p2 As String, ByVal p3 As String, ByVal p4 As String, ByVal p5 As String, ByVal p6 As String, ByVal p7 As String, ByVal p8 As String, ByVal p9 As String, ByVal p10 As String, ByVal p11 As String, ByVal p12 As String, ByVal p13 As String, ByVal p14 As String, ByVal p15 As String, ByVal p16 As String, ByVal p17 As String, ByVal p18 As String, ByVal p19 As String, ByVal p20 As String, ByVal p21 As String, ByVal p22 As String, ByVal p23 As String, ByVal p24 As String, ByVal p25 As String, ByVal p26 As String, ByVal p27 As String, ByVal p28 As String, ByVal p29 As Integer) As Integer
            Return Me.Update(p29, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11, p12, p13, p14, p15, p16, p17, p18, p19, p20, p21, p22, p23, p24, p25, p26, p27, p28, p29)
        End Function
    End Class
    
End Namespace
