Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_prch_frmDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_prch_frmRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ds_lst = New ds_lst()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl_prch_frmDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tbl_mail_cust_suppDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_mail_cust_suppRow)
        
        Private columnid_cust As Global.System.Data.DataColumn
        
        Private columnid_supp As Global.System.Data.DataColumn
        
        Private columnmail As Global.System.Data.DataColumn
        
        Private columncust_name As Global.System.Data.DataColumn
        
        Private columnsupp_name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_mail_cust_supp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_custColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_cust
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_suppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_supp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property supp_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_mail_cust_suppRow
            Get
                Return CType(Me.Rows(index),tbl_mail_cust_suppRow)
            End Get
        End Property
        
        Public Event tbl_mail_cust_suppRowChanging As tbl_mail_cust_suppRowChangeEventHandler
        
        Public Event tbl_mail_cust_suppRowChanged As tbl_mail_cust_suppRowChangeEventHandler
        
        Public Event tbl_mail_cust_suppRowDeleting As tbl_mail_cust_suppRowChangeEventHandler
        
        Public Event tbl_mail_cust_suppRowDeleted As tbl_mail_cust_suppRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_mail_cust_suppRow(ByVal row As tbl_mail_cust_suppRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_mail_cust_suppRow(ByVal id_cust As Integer, ByVal id_supp As Integer, ByVal mail As String, ByVal cust_name As String, ByVal supp_name As String) As tbl_mail_cust_suppRow
            Dim rowtbl_mail_cust_suppRow As tbl_mail_cust_suppRow = CType(Me.NewRow,tbl_mail_cust_suppRow)
            Dim columnValuesArray() As Object = New Object() {id_cust, id_supp, mail, cust_name, supp_name}
            rowtbl_mail_cust_suppRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_mail_cust_suppRow)
            Return rowtbl_mail_cust_suppRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_mail_cust_suppDataTable = CType(MyBase.Clone,tbl_mail_cust_suppDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_mail_cust_suppDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_cust = MyBase.Columns("id_cust")
            Me.columnid_supp = MyBase.Columns("id_supp")
            Me.columnmail = MyBase.Columns("mail")
            Me.columncust_name = MyBase.Columns("cust_name")
            Me.columnsupp_name = MyBase.Columns("supp_name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_cust = New Global.System.Data.DataColumn("id_cust", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cust)
            Me.columnid_supp = New Global.System.Data.DataColumn("id_supp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_supp)
            Me.columnmail = New Global.System.Data.DataColumn("mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmail)
            Me.columncust_name = New Global.System.Data.DataColumn("cust_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_name)
            Me.columnsupp_name = New Global.System.Data.DataColumn("supp_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_name)
            Me.columnid_cust.DefaultValue = CType(0,Integer)
            Me.columnid_supp.DefaultValue = CType(0,Integer)
            Me.columnmail.DefaultValue = CType("",String)
            Me.columnmail.MaxLength = 50
            Me.columncust_name.ReadOnly = true
            Me.columncust_name.DefaultValue = CType("",String)
            Me.columncust_name.MaxLength = 50
            Me.columnsupp_name.ReadOnly = true
            Me.columnsupp_name.DefaultValue = CType("",String)
            Me.columnsupp_name.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_mail_cust_suppRow() As tbl_mail_cust_suppRow
            Return CType(Me.NewRow,tbl_mail_cust_suppRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_mail_cust_suppRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_mail_cust_suppRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_mail_cust_suppRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_mail_cust_suppRowChanged(Me, New tbl_mail_cust_suppRowChangeEvent(CType(e.Row,tbl_mail_cust_suppRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_mail_cust_suppRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_mail_cust_suppRowChanging(Me, New tbl_mail_cust_suppRowChangeEvent(CType(e.Row,tbl_mail_cust_suppRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_mail_cust_suppRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_mail_cust_suppRowDeleted(Me, New tbl_mail_cust_suppRowChangeEvent(CType(e.Row,tbl_mail_cust_suppRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_mail_cust_suppRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_mail_cust_suppRowDeleting(Me, New tbl_mail_cust_suppRowChangeEvent(CType(e.Row,tbl_mail_cust_suppRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_mail_cust_suppRow(ByVal row As tbl_mail_cust_suppRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ds_lst = New ds_lst()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl_mail_cust_suppDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_srv_rptDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_srv_rptRow)
        
        Private columnlng_en As Global.System.Data.DataColumn
        
        Private columnlng_fr As Global.System.Data.DataColumn
        
        Private columnlng_cs As Global.System.Data.DataColumn
        
        Private columnlng_sk As Global.System.Data.DataColumn
        
        Private columnlng_pl As Global.System.Data.DataColumn
        
        Private columnlng_hu As Global.System.Data.DataColumn
        
        Private columnlng_de As Global.System.Data.DataColumn
        
        Private columnlng_nl As Global.System.Data.DataColumn
        
        Private columnlng_da As Global.System.Data.DataColumn
        
        Private columnlng_fi As Global.System.Data.DataColumn
        
        Private columnlng_no As Global.System.Data.DataColumn
        
        Private columnlng_sv As Global.System.Data.DataColumn
        
        Private columnlng_es As Global.System.Data.DataColumn
        
        Private columnlng_pt As Global.System.Data.DataColumn
        
        Private columnlng_it As Global.System.Data.DataColumn
        
        Private columnlng_ro As Global.System.Data.DataColumn
        
        Private columnlng_sl As Global.System.Data.DataColumn
        
        Private columnlng_sr As Global.System.Data.DataColumn
        
        Private columnlng_hr As Global.System.Data.DataColumn
        
        Private columnlng_lt As Global.System.Data.DataColumn
        
        Private columnlng_lv As Global.System.Data.DataColumn
        
        Private columnlng_et As Global.System.Data.DataColumn
        
        Private columnlng_ru As Global.System.Data.DataColumn
        
        Private columnlng_ua As Global.System.Data.DataColumn
        
        Private columnlng_bg As Global.System.Data.DataColumn
        
        Private columnlng_el As Global.System.Data.DataColumn
        
        Private columnlng_tr As Global.System.Data.DataColumn
        
        Private columnlng_t_en As Global.System.Data.DataColumn
        
        Private columnlng_t_fr As Global.System.Data.DataColumn
        
        Private columnlng_t_cs As Global.System.Data.DataColumn
        
        Private columnlng_t_sk As Global.System.Data.DataColumn
        
        Private columnlng_t_pl As Global.System.Data.DataColumn
        
        Private columnlng_t_hu As Global.System.Data.DataColumn
        
        Private columnlng_t_de As Global.System.Data.DataColumn
        
        Private columnlng_t_nl As Global.System.Data.DataColumn
        
        Private columnlng_t_da As Global.System.Data.DataColumn
        
        Private columnlng_t_fi As Global.System.Data.DataColumn
        
        Private columnlng_t_no As Global.System.Data.DataColumn
        
        Private columnlng_t_sv As Global.System.Data.DataColumn
        
        Private columnlng_t_es As Global.System.Data.DataColumn
        
        Private columnlng_t_pt As Global.System.Data.DataColumn
        
        Private columnlng_t_it As Global.System.Data.DataColumn
        
        Private columnlng_t_ro As Global.System.Data.DataColumn
        
        Private columnlng_t_sl As Global.System.Data.DataColumn
        
        Private columnlng_t_sr As Global.System.Data.DataColumn
        
        Private columnlng_t_hr As Global.System.Data.DataColumn
        
        Private columnlng_t_lt As Global.System.Data.DataColumn
        
        Private columnlng_t_lv As Global.System.Data.DataColumn
        
        Private columnlng_t_et As Global.System.Data.DataColumn
        
        Private columnlng_t_ru As Global.System.Data.DataColumn
        
        Private columnlng_t_ua As Global.System.Data.DataColumn
        
        Private columnlng_t_bg As Global.System.Data.DataColumn
        
        Private columnlng_t_el As Global.System.Data.DataColumn
        
        Private columnlng_t_tr As Global.System.Data.DataColumn
        
        Private columnsrv_id_slng As Global.System.Data.DataColumn
        
        Private columnsrv_id_tlng As Global.System.Data.DataColumn
        
        Private columnid_srv As Global.System.Data.DataColumn
        
        Private columnid_supp As Global.System.Data.DataColumn
        
        Private columnsrv_word As Global.System.Data.DataColumn
        
        Private columnsrv_page As Global.System.Data.DataColumn
        
        Private columnsrv_proof As Global.System.Data.DataColumn
        
        Private columnsrv_mini As Global.System.Data.DataColumn
        
        Private columnsrv_hour As Global.System.Data.DataColumn
        
        Private columnsrv_day As Global.System.Data.DataColumn
        
        Private columnsrv_cons As Global.System.Data.DataColumn
        
        Private columnsrv_sim As Global.System.Data.DataColumn
        
        Private columnsrv_judge As Global.System.Data.DataColumn
        
        Private columnsrv_qlt As Global.System.Data.DataColumn
        
        Private columnsrv_note As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_srv_rpt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_enColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_en
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_frColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_fr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_csColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_cs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_skColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_sk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_plColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_pl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_huColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_hu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_deColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_de
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_nlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_nl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_daColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_da
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_fiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_fi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_svColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_sv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_esColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_es
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_ptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_pt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_itColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_it
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_roColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_ro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_slColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_sl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_srColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_sr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_hrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_hr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_ltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_lt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_lvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_lv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_etColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_et
            End Get
        End Property
        
    End Class
    
End Class
