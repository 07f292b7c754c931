Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_ord_lstDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_ord_lstRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_ord = New Global.System.Data.DataColumn("id_ord", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_ord)
            Me.columnid_cust = New Global.System.Data.DataColumn("id_cust", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cust)
            Me.columnord_inv_bn = New Global.System.Data.DataColumn("ord_inv_bn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_inv_bn)
            Me.columnord_nb = New Global.System.Data.DataColumn("ord_nb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_nb)
            Me.columnord_date = New Global.System.Data.DataColumn("ord_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_date)
            Me.columnord_year = New Global.System.Data.DataColumn("ord_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_year)
            Me.columnord_refcust = New Global.System.Data.DataColumn("ord_refcust", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_refcust)
            Me.columnord_due_date = New Global.System.Data.DataColumn("ord_due_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_due_date)
            Me.columnord_done_date = New Global.System.Data.DataColumn("ord_done_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_done_date)
            Me.columnord_costs = New Global.System.Data.DataColumn("ord_costs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_costs)
            Me.columnord_total = New Global.System.Data.DataColumn("ord_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_total)
            Me.columncust_name = New Global.System.Data.DataColumn("cust_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_name)
            Me.columnmargin = New Global.System.Data.DataColumn("margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmargin)
            Me.columnord_flt = New Global.System.Data.DataColumn("ord_flt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_flt)
            Me.columnid_inv = New Global.System.Data.DataColumn("id_inv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_inv)
            Me.columnord_diff = New Global.System.Data.DataColumn("ord_diff", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_diff)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_ord}, true))
            Me.columnid_ord.AllowDBNull = false
            Me.columnid_ord.Unique = true
            Me.columnid_ord.DefaultValue = CType(0,Integer)
            Me.columnid_cust.DefaultValue = CType(0,Integer)
            Me.columnord_inv_bn.DefaultValue = CType("0",String)
            Me.columnord_inv_bn.MaxLength = 12
            Me.columnord_nb.MaxLength = 12
            Me.columnord_date.DefaultValue = CType("",String)
            Me.columnord_date.MaxLength = 15
            Me.columnord_year.DefaultValue = CType("",String)
            Me.columnord_year.MaxLength = 4
            Me.columnord_refcust.DefaultValue = CType("",String)
            Me.columnord_refcust.MaxLength = 50
            Me.columnord_due_date.DefaultValue = CType("",String)
            Me.columnord_due_date.MaxLength = 15
            Me.columnord_done_date.DefaultValue = CType("",String)
            Me.columnord_done_date.MaxLength = 15
            Me.columnord_costs.DefaultValue = CType(0,Decimal)
            Me.columnord_total.DefaultValue = CType(0,Decimal)
            Me.columncust_name.ReadOnly = true
            Me.columncust_name.DefaultValue = CType("",String)
            Me.columncust_name.MaxLength = 50
            Me.columnmargin.ReadOnly = true
            Me.columnord_flt.ReadOnly = true
            Me.columnord_flt.DefaultValue = CType("",String)
            Me.columnord_flt.MaxLength = 1
            Me.columnid_inv.ReadOnly = true
            Me.columnid_inv.DefaultValue = CType(0,Integer)
            Me.columnord_diff.ReadOnly = true
            Me.columnord_diff.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_ord_lstRow() As tbl_ord_lstRow
            Return CType(Me.NewRow,tbl_ord_lstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_ord_lstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_ord_lstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_ord_lstRowChanged(Me, New tbl_ord_lstRowChangeEvent(CType(e.Row,tbl_ord_lstRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_ord_lstRowChanging(Me, New tbl_ord_lstRowChangeEvent(CType(e.Row,tbl_ord_lstRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_ord_lstRowDeleted(Me, New tbl_ord_lstRowChangeEvent(CType(e.Row,tbl_ord_lstRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_ord_lstRowDeleting(Me, New tbl_ord_lstRowChangeEvent(CType(e.Row,tbl_ord_lstRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_ord_lstRow(ByVal row As tbl_ord_lstRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ds_lst = New ds_lst
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl_ord_lstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_ord_frmDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_ord_frmRow)
        
        Private columnid_ord As Global.System.Data.DataColumn
        
        Private columnid_cust As Global.System.Data.DataColumn
        
        Private columnid_cont As Global.System.Data.DataColumn
        
        Private columnid_addr As Global.System.Data.DataColumn
        
        Private columnid_faddr As Global.System.Data.DataColumn
        
        Private columnord_faddr As Global.System.Data.DataColumn
        
        Private columnid_inv As Global.System.Data.DataColumn
        
        Private columnord_inv_bn As Global.System.Data.DataColumn
        
        Private columnord_nb As Global.System.Data.DataColumn
        
        Private columnord_date As Global.System.Data.DataColumn
        
        Private columnord_year As Global.System.Data.DataColumn
        
        Private columnord_project As Global.System.Data.DataColumn
        
        Private columnord_refcust As Global.System.Data.DataColumn
        
        Private columnord_object As Global.System.Data.DataColumn
        
        Private columnord_due_date As Global.System.Data.DataColumn
        
        Private columnord_done_date As Global.System.Data.DataColumn
        
        Private columnord_costs As Global.System.Data.DataColumn
        
        Private columnord_total As Global.System.Data.DataColumn
        
        Private columnord_note As Global.System.Data.DataColumn
        
        Private columnord_curr As Global.System.Data.DataColumn
        
        Private columnord_flt As Global.System.Data.DataColumn
        
        Private columncust_name As Global.System.Data.DataColumn
        
        Private columnaddr_1 As Global.System.Data.DataColumn
        
        Private columnaddr_2 As Global.System.Data.DataColumn
        
        Private columnaddr_pcode As Global.System.Data.DataColumn
        
        Private columnaddr_city As Global.System.Data.DataColumn
        
        Private columnaddr_country As Global.System.Data.DataColumn
        
        Private columnfaddr_1 As Global.System.Data.DataColumn
        
        Private columnfaddr_2 As Global.System.Data.DataColumn
        
        Private columnfaddr_pcode As Global.System.Data.DataColumn
        
        Private columnfaddr_city As Global.System.Data.DataColumn
        
        Private columnfaddr_country As Global.System.Data.DataColumn
        
        Private columncont_lname As Global.System.Data.DataColumn
        
        Private columncont_fname As Global.System.Data.DataColumn
        
        Private columncont_fnc As Global.System.Data.DataColumn
        
        Private columncont_phone As Global.System.Data.DataColumn
        
        Private columncont_mobile As Global.System.Data.DataColumn
        
        Private columncont_mail As Global.System.Data.DataColumn
        
        Private columnid_est As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_ord_frm"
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
        Public ReadOnly Property id_ordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_ord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_custColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_cust
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_contColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_cont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_addrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_addr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_faddrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_faddr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_faddrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_faddr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_invColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_inv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_inv_bnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_inv_bn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_nbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_nb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_projectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_project
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_refcustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_refcust
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_objectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_object
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_due_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_due_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_done_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_done_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_costsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_costs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_noteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_note
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_currColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_curr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_fltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_flt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addr_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddr_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addr_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddr_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addr_pcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddr_pcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addr_cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddr_city
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addr_countryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddr_country
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property faddr_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfaddr_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property faddr_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfaddr_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property faddr_pcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfaddr_pcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property faddr_cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfaddr_city
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property faddr_countryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfaddr_country
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cont_lnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncont_lname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cont_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncont_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cont_fncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncont_fnc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cont_phoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncont_phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cont_mobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncont_mobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cont_mailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncont_mail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_estColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_est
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_ord_frmRow
            Get
                Return CType(Me.Rows(index),tbl_ord_frmRow)
            End Get
        End Property
        
        Public Event tbl_ord_frmRowChanging As tbl_ord_frmRowChangeEventHandler
        
        Public Event tbl_ord_frmRowChanged As tbl_ord_frmRowChangeEventHandler
        
        Public Event tbl_ord_frmRowDeleting As tbl_ord_frmRowChangeEventHandler
        
        Public Event tbl_ord_frmRowDeleted As tbl_ord_frmRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_ord_frmRow(ByVal row As tbl_ord_frmRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_ord_frmRow( _
                    ByVal id_ord As Integer,  _
                    ByVal id_cust As Integer,  _
                    ByVal id_cont As Integer,  _
                    ByVal id_addr As Integer,  _
                    ByVal id_faddr As Integer,  _
                    ByVal ord_faddr As String,  _
                    ByVal id_inv As Integer,  _
                    ByVal ord_inv_bn As String,  _
                    ByVal ord_nb As String,  _
                    ByVal ord_date As String,  _
                    ByVal ord_year As String,  _
                    ByVal ord_project As String,  _
                    ByVal ord_refcust As String,  _
                    ByVal ord_object As String,  _
                    ByVal ord_due_date As String,  _
                    ByVal ord_done_date As String,  _
                    ByVal ord_costs As Decimal,  _
                    ByVal ord_total As Decimal,  _
                    ByVal ord_note As String,  _
                    ByVal ord_curr As String,  _
                    ByVal ord_flt As String,  _
                    ByVal cust_name As String,  _
                    ByVal addr_1 As String,  _
                    ByVal addr_2 As String,  _
                    ByVal addr_pcode As String,  _
                    ByVal addr_city As String,  _
                    ByVal addr_country As String,  _
                    ByVal faddr_1 As String,  _
                    ByVal faddr_2 As String,  _
                    ByVal faddr_pcode As String,  _
                    ByVal faddr_city As String,  _
                    ByVal faddr_country As String,  _
                    ByVal cont_lname As String,  _
                    ByVal cont_fname As String,  _
                    ByVal cont_fnc As String,  _
                    ByVal cont_phone As String,  _
                    ByVal cont_mobile As String,  _
                    ByVal cont_mail As String,  _
                    ByVal id_est As Integer) As tbl_ord_frmRow
            Dim rowtbl_ord_frmRow As tbl_ord_frmRow = CType(Me.NewRow,tbl_ord_frmRow)
            Dim columnValuesArray() As Object = New Object() {id_ord, id_cust, id_cont, id_addr, id_faddr, ord_faddr, id_inv, ord_inv_bn, ord_nb, ord_date, ord_year, ord_project, ord_refcust, ord_object, ord_due_date, ord_done_date, ord_costs, ord_total, ord_note, ord_curr, ord_flt, cust_name, addr_1, addr_2, addr_pcode, addr_city, addr_country, faddr_1, faddr_2, faddr_pcode, faddr_city, faddr_country, cont_lname, cont_fname, cont_fnc, cont_phone, cont_mobile, cont_mail, id_est}
            rowtbl_ord_frmRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_ord_frmRow)
            Return rowtbl_ord_frmRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_ord(ByVal id_ord As Integer) As tbl_ord_frmRow
            Return CType(Me.Rows.Find(New Object() {id_ord}),tbl_ord_frmRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_ord_frmDataTable = CType(MyBase.Clone,tbl_ord_frmDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_ord_frmDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_ord = MyBase.Columns("id_ord")
            Me.columnid_cust = MyBase.Columns("id_cust")
            Me.columnid_cont = MyBase.Columns("id_cont")
            Me.columnid_addr = MyBase.Columns("id_addr")
            Me.columnid_faddr = MyBase.Columns("id_faddr")
            Me.columnord_faddr = MyBase.Columns("ord_faddr")
            Me.columnid_inv = MyBase.Columns("id_inv")
            Me.columnord_inv_bn = MyBase.Columns("ord_inv_bn")
            Me.columnord_nb = MyBase.Columns("ord_nb")
            Me.columnord_date = MyBase.Columns("ord_date")
            Me.columnord_year = MyBase.Columns("ord_year")
            Me.columnord_project = MyBase.Columns("ord_project")
            Me.columnord_refcust = MyBase.Columns("ord_refcust")
            Me.columnord_object = MyBase.Columns("ord_object")
            Me.columnord_due_date = MyBase.Columns("ord_due_date")
            Me.columnord_done_date = MyBase.Columns("ord_done_date")
            Me.columnord_costs = MyBase.Columns("ord_costs")
            Me.columnord_total = MyBase.Columns("ord_total")
            Me.columnord_note = MyBase.Columns("ord_note")
            Me.columnord_curr = MyBase.Columns("ord_curr")
            Me.columnord_flt = MyBase.Columns("ord_flt")
            Me.columncust_name = MyBase.Columns("cust_name")
            Me.columnaddr_1 = MyBase.Columns("addr_1")
            Me.columnaddr_2 = MyBase.Columns("addr_2")
            Me.columnaddr_pcode = MyBase.Columns("addr_pcode")
            Me.columnaddr_city = MyBase.Columns("addr_city")
            Me.columnaddr_country = MyBase.Columns("addr_country")
            Me.columnfaddr_1 = MyBase.Columns("faddr_1")
            Me.columnfaddr_2 = MyBase.Columns("faddr_2")
            Me.columnfaddr_pcode = MyBase.Columns("faddr_pcode")
            Me.columnfaddr_city = MyBase.Columns("faddr_city")
            Me.columnfaddr_country = MyBase.Columns("faddr_country")
            Me.columncont_lname = MyBase.Columns("cont_lname")
            Me.columncont_fname = MyBase.Columns("cont_fname")
            Me.columncont_fnc = MyBase.Columns("cont_fnc")
            Me.columncont_phone = MyBase.Columns("cont_phone")
            Me.columncont_mobile = MyBase.Columns("cont_mobile")
            Me.columncont_mail = MyBase.Columns("cont_mail")
            Me.columnid_est = MyBase.Columns("id_est")
        End Sub
        
    End Class
    
End Class
