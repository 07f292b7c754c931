Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_srvDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_srvRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_srv = New Global.System.Data.DataColumn("id_srv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_srv)
            Me.columnid_supp = New Global.System.Data.DataColumn("id_supp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_supp)
            Me.columnsrv_word = New Global.System.Data.DataColumn("srv_word", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_word)
            Me.columnsrv_page = New Global.System.Data.DataColumn("srv_page", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_page)
            Me.columnsrv_proof = New Global.System.Data.DataColumn("srv_proof", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_proof)
            Me.columnsrv_mini = New Global.System.Data.DataColumn("srv_mini", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_mini)
            Me.columnsrv_hour = New Global.System.Data.DataColumn("srv_hour", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_hour)
            Me.columnsrv_day = New Global.System.Data.DataColumn("srv_day", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_day)
            Me.columnsrv_cons = New Global.System.Data.DataColumn("srv_cons", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_cons)
            Me.columnsrv_sim = New Global.System.Data.DataColumn("srv_sim", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_sim)
            Me.columnsrv_judge = New Global.System.Data.DataColumn("srv_judge", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_judge)
            Me.columnsrv_qlt = New Global.System.Data.DataColumn("srv_qlt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_qlt)
            Me.columnsrv_note = New Global.System.Data.DataColumn("srv_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_note)
            Me.columnsrv_id_slng = New Global.System.Data.DataColumn("srv_id_slng", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_id_slng)
            Me.columnsrv_id_tlng = New Global.System.Data.DataColumn("srv_id_tlng", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_id_tlng)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_srv}, true))
            Me.columnid_srv.AutoIncrement = true
            Me.columnid_srv.AllowDBNull = false
            Me.columnid_srv.Unique = true
            Me.columnid_supp.AllowDBNull = false
            Me.columnid_supp.DefaultValue = CType(0,Integer)
            Me.columnsrv_word.DefaultValue = CType(0,Decimal)
            Me.columnsrv_page.DefaultValue = CType(0,Decimal)
            Me.columnsrv_proof.DefaultValue = CType(0,Decimal)
            Me.columnsrv_mini.DefaultValue = CType(0,Decimal)
            Me.columnsrv_hour.DefaultValue = CType(0,Decimal)
            Me.columnsrv_day.DefaultValue = CType(0,Decimal)
            Me.columnsrv_cons.DefaultValue = CType(false,Boolean)
            Me.columnsrv_sim.DefaultValue = CType(false,Boolean)
            Me.columnsrv_judge.DefaultValue = CType(false,Boolean)
            Me.columnsrv_qlt.DefaultValue = CType("",String)
            Me.columnsrv_qlt.MaxLength = 1
            Me.columnsrv_note.DefaultValue = CType("",String)
            Me.columnsrv_note.MaxLength = 50
            Me.columnsrv_id_slng.DefaultValue = CType(0,Integer)
            Me.columnsrv_id_tlng.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_srvRow() As tbl_srvRow
            Return CType(Me.NewRow,tbl_srvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_srvRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_srvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_srvRowChanged(Me, New tbl_srvRowChangeEvent(CType(e.Row,tbl_srvRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_srvRowChanging(Me, New tbl_srvRowChangeEvent(CType(e.Row,tbl_srvRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_srvRowDeleted(Me, New tbl_srvRowChangeEvent(CType(e.Row,tbl_srvRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_srvRowDeleting(Me, New tbl_srvRowChangeEvent(CType(e.Row,tbl_srvRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_srvRow(ByVal row As tbl_srvRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ds_frm = New ds_frm()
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
            attribute2.FixedValue = "tbl_srvDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_ordDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_ordRow)
        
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
        
        Private columnid_est As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_ord"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_ordRow
            Get
                Return CType(Me.Rows(index),tbl_ordRow)
            End Get
        End Property
        
        Public Event tbl_ordRowChanging As tbl_ordRowChangeEventHandler
        
        Public Event tbl_ordRowChanged As tbl_ordRowChangeEventHandler
        
        Public Event tbl_ordRowDeleting As tbl_ordRowChangeEventHandler
        
        Public Event tbl_ordRowDeleted As tbl_ordRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_ordRow(ByVal row As tbl_ordRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_ordRow( _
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
                    ByVal id_est As Integer) As tbl_ordRow
            Dim rowtbl_ordRow As tbl_ordRow = CType(Me.NewRow,tbl_ordRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id_cust, id_cont, id_addr, id_faddr, ord_faddr, id_inv, ord_inv_bn, ord_nb, ord_date, ord_year, ord_project, ord_refcust, ord_object, ord_due_date, ord_done_date, ord_costs, ord_total, ord_note, ord_curr, ord_flt, id_est}
            rowtbl_ordRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_ordRow)
            Return rowtbl_ordRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_ord(ByVal id_ord As Integer) As tbl_ordRow
            Return CType(Me.Rows.Find(New Object() {id_ord}),tbl_ordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_ordDataTable = CType(MyBase.Clone,tbl_ordDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_ordDataTable()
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
            Me.columnid_est = MyBase.Columns("id_est")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_ord = New Global.System.Data.DataColumn("id_ord", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_ord)
            Me.columnid_cust = New Global.System.Data.DataColumn("id_cust", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cust)
            Me.columnid_cont = New Global.System.Data.DataColumn("id_cont", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cont)
            Me.columnid_addr = New Global.System.Data.DataColumn("id_addr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_addr)
            Me.columnid_faddr = New Global.System.Data.DataColumn("id_faddr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_faddr)
            Me.columnord_faddr = New Global.System.Data.DataColumn("ord_faddr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_faddr)
            Me.columnid_inv = New Global.System.Data.DataColumn("id_inv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_inv)
            Me.columnord_inv_bn = New Global.System.Data.DataColumn("ord_inv_bn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_inv_bn)
            Me.columnord_nb = New Global.System.Data.DataColumn("ord_nb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_nb)
            Me.columnord_date = New Global.System.Data.DataColumn("ord_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_date)
            Me.columnord_year = New Global.System.Data.DataColumn("ord_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_year)
            Me.columnord_project = New Global.System.Data.DataColumn("ord_project", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_project)
            Me.columnord_refcust = New Global.System.Data.DataColumn("ord_refcust", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_refcust)
            Me.columnord_object = New Global.System.Data.DataColumn("ord_object", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_object)
            Me.columnord_due_date = New Global.System.Data.DataColumn("ord_due_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_due_date)
            Me.columnord_done_date = New Global.System.Data.DataColumn("ord_done_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_done_date)
            Me.columnord_costs = New Global.System.Data.DataColumn("ord_costs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_costs)
            Me.columnord_total = New Global.System.Data.DataColumn("ord_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_total)
            Me.columnord_note = New Global.System.Data.DataColumn("ord_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_note)
            Me.columnord_curr = New Global.System.Data.DataColumn("ord_curr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_curr)
            Me.columnord_flt = New Global.System.Data.DataColumn("ord_flt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_flt)
            Me.columnid_est = New Global.System.Data.DataColumn("id_est", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_est)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_ord}, true))
            Me.columnid_ord.AutoIncrement = true
            Me.columnid_ord.AutoIncrementSeed = 1 ' 0 means no order to the code (frm_purchases_add, id_ord = 0): ids start at 1
            Me.columnid_ord.AllowDBNull = false
            Me.columnid_ord.Unique = true
            Me.columnid_cust.DefaultValue = CType(0,Integer)
            Me.columnid_cont.DefaultValue = CType(0,Integer)
            Me.columnid_addr.DefaultValue = CType(0,Integer)
            Me.columnid_faddr.DefaultValue = CType(0,Integer)
            Me.columnord_faddr.DefaultValue = CType("n",String)
            Me.columnord_faddr.MaxLength = 1
            Me.columnid_inv.DefaultValue = CType(0,Integer)
            Me.columnord_inv_bn.DefaultValue = CType("",String)
            Me.columnord_inv_bn.MaxLength = 12
            Me.columnord_nb.DefaultValue = CType("",String)
            Me.columnord_nb.MaxLength = 12
            Me.columnord_date.DefaultValue = CType("",String)
            Me.columnord_date.MaxLength = 15
            Me.columnord_year.DefaultValue = CType("",String)
            Me.columnord_year.MaxLength = 4
            Me.columnord_project.DefaultValue = CType("",String)
            Me.columnord_project.MaxLength = 50
            Me.columnord_refcust.MaxLength = 50
            Me.columnord_object.DefaultValue = CType("",String)
            Me.columnord_object.MaxLength = 200
            Me.columnord_due_date.DefaultValue = CType("",String)
            Me.columnord_due_date.MaxLength = 15
            Me.columnord_done_date.DefaultValue = CType("",String)
            Me.columnord_done_date.MaxLength = 15
            Me.columnord_costs.DefaultValue = CType(0,Decimal)
            Me.columnord_total.DefaultValue = CType(0,Decimal)
            Me.columnord_note.DefaultValue = CType("",String)
            Me.columnord_note.MaxLength = 500
            Me.columnord_curr.DefaultValue = CType("",String)
            Me.columnord_curr.MaxLength = 3
            Me.columnord_flt.DefaultValue = CType("n",String)
            Me.columnord_flt.MaxLength = 1
            Me.columnid_est.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_ordRow() As tbl_ordRow
            Return CType(Me.NewRow,tbl_ordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_ordRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_ordRow)
        End Function
        
    End Class
    
End Class
