Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_invDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_invRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_custColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_cust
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
        Public ReadOnly Property id_prsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_prs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inv_nbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_nb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inv_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inv_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inv_paidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_paid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inv_projectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_project
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inv_refcustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_refcust
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inv_termsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_terms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inv_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inv_vatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_vat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inv_curColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_cur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inv_cur_issuedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_cur_issued
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inv_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inv_noteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_note
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inv_fltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_flt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inv_depositColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_deposit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inv_objectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_object
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_accColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_acc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_termsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_terms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_appli_legColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_appli_leg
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_invRow
            Get
                Return CType(Me.Rows(index),tbl_invRow)
            End Get
        End Property
        
        Public Event tbl_invRowChanging As tbl_invRowChangeEventHandler
        
        Public Event tbl_invRowChanged As tbl_invRowChangeEventHandler
        
        Public Event tbl_invRowDeleting As tbl_invRowChangeEventHandler
        
        Public Event tbl_invRowDeleted As tbl_invRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_invRow(ByVal row As tbl_invRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_invRow(ByVal id_cust As Integer, ByVal id_addr As Integer, ByVal id_faddr As Integer, ByVal id_prs As Integer, ByVal inv_nb As String, ByVal inv_date As String, ByVal inv_year As String, ByVal inv_paid As String, ByVal inv_project As String, ByVal inv_refcust As String, ByVal inv_terms As String, ByVal inv_total As Decimal, ByVal inv_vat As Decimal, ByVal inv_cur As String, ByVal inv_cur_issued As String, ByVal inv_rate As Decimal, ByVal inv_note As String, ByVal inv_flt As String, ByVal inv_deposit As Decimal, ByVal inv_object As String, ByVal id_acc As Integer, ByVal id_terms As Integer, ByVal id_appli_leg As Integer) As tbl_invRow
            Dim rowtbl_invRow As tbl_invRow = CType(Me.NewRow,tbl_invRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id_cust, id_addr, id_faddr, id_prs, inv_nb, inv_date, inv_year, inv_paid, inv_project, inv_refcust, inv_terms, inv_total, inv_vat, inv_cur, inv_cur_issued, inv_rate, inv_note, inv_flt, inv_deposit, inv_object, id_acc, id_terms, id_appli_leg}
            rowtbl_invRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_invRow)
            Return rowtbl_invRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_inv(ByVal id_inv As Integer) As tbl_invRow
            Return CType(Me.Rows.Find(New Object() {id_inv}),tbl_invRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_invDataTable = CType(MyBase.Clone,tbl_invDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_invDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_inv = MyBase.Columns("id_inv")
            Me.columnid_cust = MyBase.Columns("id_cust")
            Me.columnid_addr = MyBase.Columns("id_addr")
            Me.columnid_faddr = MyBase.Columns("id_faddr")
            Me.columnid_prs = MyBase.Columns("id_prs")
            Me.columninv_nb = MyBase.Columns("inv_nb")
            Me.columninv_date = MyBase.Columns("inv_date")
            Me.columninv_year = MyBase.Columns("inv_year")
            Me.columninv_paid = MyBase.Columns("inv_paid")
            Me.columninv_project = MyBase.Columns("inv_project")
            Me.columninv_refcust = MyBase.Columns("inv_refcust")
            Me.columninv_terms = MyBase.Columns("inv_terms")
            Me.columninv_total = MyBase.Columns("inv_total")
            Me.columninv_vat = MyBase.Columns("inv_vat")
            Me.columninv_cur = MyBase.Columns("inv_cur")
            Me.columninv_cur_issued = MyBase.Columns("inv_cur_issued")
            Me.columninv_rate = MyBase.Columns("inv_rate")
            Me.columninv_note = MyBase.Columns("inv_note")
            Me.columninv_flt = MyBase.Columns("inv_flt")
            Me.columninv_deposit = MyBase.Columns("inv_deposit")
            Me.columninv_object = MyBase.Columns("inv_object")
            Me.columnid_acc = MyBase.Columns("id_acc")
            Me.columnid_terms = MyBase.Columns("id_terms")
            Me.columnid_appli_leg = MyBase.Columns("id_appli_leg")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_inv = New Global.System.Data.DataColumn("id_inv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_inv)
            Me.columnid_cust = New Global.System.Data.DataColumn("id_cust", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cust)
            Me.columnid_addr = New Global.System.Data.DataColumn("id_addr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_addr)
            Me.columnid_faddr = New Global.System.Data.DataColumn("id_faddr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_faddr)
            Me.columnid_prs = New Global.System.Data.DataColumn("id_prs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_prs)
            Me.columninv_nb = New Global.System.Data.DataColumn("inv_nb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_nb)
            Me.columninv_date = New Global.System.Data.DataColumn("inv_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_date)
            Me.columninv_year = New Global.System.Data.DataColumn("inv_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_year)
            Me.columninv_paid = New Global.System.Data.DataColumn("inv_paid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_paid)
            Me.columninv_project = New Global.System.Data.DataColumn("inv_project", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_project)
            Me.columninv_refcust = New Global.System.Data.DataColumn("inv_refcust", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_refcust)
            Me.columninv_terms = New Global.System.Data.DataColumn("inv_terms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_terms)
            Me.columninv_total = New Global.System.Data.DataColumn("inv_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_total)
            Me.columninv_vat = New Global.System.Data.DataColumn("inv_vat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_vat)
            Me.columninv_cur = New Global.System.Data.DataColumn("inv_cur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_cur)
            Me.columninv_cur_issued = New Global.System.Data.DataColumn("inv_cur_issued", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_cur_issued)
            Me.columninv_rate = New Global.System.Data.DataColumn("inv_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_rate)
            Me.columninv_note = New Global.System.Data.DataColumn("inv_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_note)
            Me.columninv_flt = New Global.System.Data.DataColumn("inv_flt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_flt)
            Me.columninv_deposit = New Global.System.Data.DataColumn("inv_deposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_deposit)
            Me.columninv_object = New Global.System.Data.DataColumn("inv_object", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_object)
            Me.columnid_acc = New Global.System.Data.DataColumn("id_acc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_acc)
            Me.columnid_terms = New Global.System.Data.DataColumn("id_terms", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_terms)
            Me.columnid_appli_leg = New Global.System.Data.DataColumn("id_appli_leg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_appli_leg)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_inv}, true))
            Me.columnid_inv.AutoIncrement = true
            Me.columnid_inv.AllowDBNull = false
            Me.columnid_inv.Unique = true
            Me.columnid_cust.AllowDBNull = false
            Me.columnid_cust.DefaultValue = CType(0,Integer)
            Me.columnid_addr.AllowDBNull = false
            Me.columnid_addr.DefaultValue = CType(0,Integer)
            Me.columnid_faddr.AllowDBNull = false
            Me.columnid_faddr.DefaultValue = CType(0,Integer)
            Me.columnid_prs.AllowDBNull = false
            Me.columnid_prs.DefaultValue = CType(0,Integer)
            Me.columninv_nb.DefaultValue = CType("",String)
            Me.columninv_nb.MaxLength = 12
            Me.columninv_date.DefaultValue = CType("",String)
            Me.columninv_date.MaxLength = 15
            Me.columninv_year.DefaultValue = CType("",String)
            Me.columninv_year.MaxLength = 4
            Me.columninv_paid.DefaultValue = CType("",String)
            Me.columninv_paid.MaxLength = 15
            Me.columninv_project.DefaultValue = CType("",String)
            Me.columninv_project.MaxLength = 50
            Me.columninv_refcust.DefaultValue = CType("",String)
            Me.columninv_refcust.MaxLength = 200
            Me.columninv_terms.DefaultValue = CType("",String)
            Me.columninv_terms.MaxLength = 50
            Me.columninv_total.DefaultValue = CType(0,Decimal)
            Me.columninv_vat.DefaultValue = CType(0,Decimal)
            Me.columninv_cur.DefaultValue = CType("",String)
            Me.columninv_cur.MaxLength = 3
            Me.columninv_cur_issued.DefaultValue = CType("",String)
            Me.columninv_cur_issued.MaxLength = 3
            Me.columninv_rate.DefaultValue = CType(1,Decimal)
            Me.columninv_note.DefaultValue = CType("",String)
            Me.columninv_note.MaxLength = 500
            Me.columninv_flt.DefaultValue = CType("n",String)
            Me.columninv_flt.MaxLength = 1
            Me.columninv_deposit.DefaultValue = CType(0,Decimal)
            Me.columninv_object.DefaultValue = CType("",String)
            Me.columninv_object.MaxLength = 200
            Me.columnid_acc.AllowDBNull = false
            Me.columnid_acc.DefaultValue = CType(0,Integer)
            Me.columnid_terms.AllowDBNull = false
            Me.columnid_terms.DefaultValue = CType(0,Integer)
            Me.columnid_appli_leg.AllowDBNull = false
            Me.columnid_appli_leg.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_invRow() As tbl_invRow
            Return CType(Me.NewRow,tbl_invRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_invRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_invRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_invRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_invRowChanged(Me, New tbl_invRowChangeEvent(CType(e.Row,tbl_invRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_invRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_invRowChanging(Me, New tbl_invRowChangeEvent(CType(e.Row,tbl_invRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_invRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_invRowDeleted(Me, New tbl_invRowChangeEvent(CType(e.Row,tbl_invRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_invRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_invRowDeleting(Me, New tbl_invRowChangeEvent(CType(e.Row,tbl_invRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_invRow(ByVal row As tbl_invRow)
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
            attribute2.FixedValue = "tbl_invDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_catRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_cat As tbl_catDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_cat = CType(Me.Table,tbl_catDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cat() As Integer
            Get
                Return CType(Me(Me.tabletbl_cat.id_catColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_cat.id_catColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_en() As String
            Get
                Return CType(Me(Me.tabletbl_cat.cat_enColumn),String)
            End Get
            Set
                Me(Me.tabletbl_cat.cat_enColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_fr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_frColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_fr' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_cs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_csColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_cs' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_csColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_sk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_skColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_sk' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_skColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_pl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_plColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_pl' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_plColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_hu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_huColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_hu' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_huColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_de() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_deColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_de' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_deColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_nl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_nlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_nl' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_nlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_da() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_daColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_da' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_daColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat_fi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cat.cat_fiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat_fi' in table 'tbl_cat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cat.cat_fiColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
