Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tbl_ord_frmDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_ord_frmRow)
        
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
            Me.columncust_name = New Global.System.Data.DataColumn("cust_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_name)
            Me.columnaddr_1 = New Global.System.Data.DataColumn("addr_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddr_1)
            Me.columnaddr_2 = New Global.System.Data.DataColumn("addr_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddr_2)
            Me.columnaddr_pcode = New Global.System.Data.DataColumn("addr_pcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddr_pcode)
            Me.columnaddr_city = New Global.System.Data.DataColumn("addr_city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddr_city)
            Me.columnaddr_country = New Global.System.Data.DataColumn("addr_country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddr_country)
            Me.columnfaddr_1 = New Global.System.Data.DataColumn("faddr_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfaddr_1)
            Me.columnfaddr_2 = New Global.System.Data.DataColumn("faddr_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfaddr_2)
            Me.columnfaddr_pcode = New Global.System.Data.DataColumn("faddr_pcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfaddr_pcode)
            Me.columnfaddr_city = New Global.System.Data.DataColumn("faddr_city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfaddr_city)
            Me.columnfaddr_country = New Global.System.Data.DataColumn("faddr_country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfaddr_country)
            Me.columncont_lname = New Global.System.Data.DataColumn("cont_lname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_lname)
            Me.columncont_fname = New Global.System.Data.DataColumn("cont_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_fname)
            Me.columncont_fnc = New Global.System.Data.DataColumn("cont_fnc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_fnc)
            Me.columncont_phone = New Global.System.Data.DataColumn("cont_phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_phone)
            Me.columncont_mobile = New Global.System.Data.DataColumn("cont_mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_mobile)
            Me.columncont_mail = New Global.System.Data.DataColumn("cont_mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_mail)
            Me.columnid_est = New Global.System.Data.DataColumn("id_est", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_est)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_ord}, true))
            Me.columnid_ord.AllowDBNull = false
            Me.columnid_ord.Unique = true
            Me.columnord_faddr.MaxLength = 1
            Me.columnord_inv_bn.MaxLength = 12
            Me.columnord_nb.MaxLength = 12
            Me.columnord_date.MaxLength = 15
            Me.columnord_year.MaxLength = 4
            Me.columnord_project.MaxLength = 50
            Me.columnord_refcust.MaxLength = 50
            Me.columnord_object.MaxLength = 200
            Me.columnord_due_date.MaxLength = 15
            Me.columnord_done_date.MaxLength = 15
            Me.columnord_note.MaxLength = 500
            Me.columnord_curr.MaxLength = 3
            Me.columnord_flt.MaxLength = 1
            Me.columncust_name.ReadOnly = true
            Me.columncust_name.MaxLength = 50
            Me.columnaddr_1.ReadOnly = true
            Me.columnaddr_1.MaxLength = 60
            Me.columnaddr_2.ReadOnly = true
            Me.columnaddr_2.MaxLength = 60
            Me.columnaddr_pcode.ReadOnly = true
            Me.columnaddr_pcode.MaxLength = 15
            Me.columnaddr_city.ReadOnly = true
            Me.columnaddr_city.MaxLength = 50
            Me.columnaddr_country.ReadOnly = true
            Me.columnaddr_country.MaxLength = 30
            Me.columnfaddr_1.ReadOnly = true
            Me.columnfaddr_1.MaxLength = 60
            Me.columnfaddr_2.ReadOnly = true
            Me.columnfaddr_2.MaxLength = 60
            Me.columnfaddr_pcode.ReadOnly = true
            Me.columnfaddr_pcode.MaxLength = 10
            Me.columnfaddr_city.ReadOnly = true
            Me.columnfaddr_city.MaxLength = 50
            Me.columnfaddr_country.ReadOnly = true
            Me.columnfaddr_country.MaxLength = 30
            Me.columncont_lname.ReadOnly = true
            Me.columncont_lname.MaxLength = 50
            Me.columncont_fname.ReadOnly = true
            Me.columncont_fname.MaxLength = 50
            Me.columncont_fnc.ReadOnly = true
            Me.columncont_fnc.MaxLength = 30
            Me.columncont_phone.ReadOnly = true
            Me.columncont_phone.MaxLength = 20
            Me.columncont_mobile.ReadOnly = true
            Me.columncont_mobile.MaxLength = 20
            Me.columncont_mail.ReadOnly = true
            Me.columncont_mail.MaxLength = 50
            Me.columnid_est.ReadOnly = true
            Me.columnid_est.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_ord_frmRow() As tbl_ord_frmRow
            Return CType(Me.NewRow,tbl_ord_frmRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_ord_frmRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_ord_frmRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_ord_frmRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_ord_frmRowChanged(Me, New tbl_ord_frmRowChangeEvent(CType(e.Row,tbl_ord_frmRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_ord_frmRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_ord_frmRowChanging(Me, New tbl_ord_frmRowChangeEvent(CType(e.Row,tbl_ord_frmRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_ord_frmRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_ord_frmRowDeleted(Me, New tbl_ord_frmRowChangeEvent(CType(e.Row,tbl_ord_frmRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_ord_frmRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_ord_frmRowDeleting(Me, New tbl_ord_frmRowChangeEvent(CType(e.Row,tbl_ord_frmRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_ord_frmRow(ByVal row As tbl_ord_frmRow)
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
            attribute2.FixedValue = "tbl_ord_frmDataTable"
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
    <Global.System.Serializable()>  _
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_prch_listingDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_prch_listingRow)
        
        Private columnid_prch As Global.System.Data.DataColumn
        
        Private columnprch_nb As Global.System.Data.DataColumn
        
        Private columnprch_year As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_prch_listing"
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
        Public ReadOnly Property id_prchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_prch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prch_nbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_nb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prch_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_year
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_prch_listingRow
            Get
                Return CType(Me.Rows(index),tbl_prch_listingRow)
            End Get
        End Property
        
        Public Event tbl_prch_listingRowChanging As tbl_prch_listingRowChangeEventHandler
        
        Public Event tbl_prch_listingRowChanged As tbl_prch_listingRowChangeEventHandler
        
        Public Event tbl_prch_listingRowDeleting As tbl_prch_listingRowChangeEventHandler
        
        Public Event tbl_prch_listingRowDeleted As tbl_prch_listingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_prch_listingRow(ByVal row As tbl_prch_listingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_prch_listingRow(ByVal id_prch As Integer, ByVal prch_nb As String, ByVal prch_year As String) As tbl_prch_listingRow
            Dim rowtbl_prch_listingRow As tbl_prch_listingRow = CType(Me.NewRow,tbl_prch_listingRow)
            Dim columnValuesArray() As Object = New Object() {id_prch, prch_nb, prch_year}
            rowtbl_prch_listingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_prch_listingRow)
            Return rowtbl_prch_listingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_prch(ByVal id_prch As Integer) As tbl_prch_listingRow
            Return CType(Me.Rows.Find(New Object() {id_prch}),tbl_prch_listingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_prch_listingDataTable = CType(MyBase.Clone,tbl_prch_listingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_prch_listingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_prch = MyBase.Columns("id_prch")
            Me.columnprch_nb = MyBase.Columns("prch_nb")
            Me.columnprch_year = MyBase.Columns("prch_year")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_prch = New Global.System.Data.DataColumn("id_prch", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_prch)
            Me.columnprch_nb = New Global.System.Data.DataColumn("prch_nb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_nb)
            Me.columnprch_year = New Global.System.Data.DataColumn("prch_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_year)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_prch}, true))
            Me.columnid_prch.AllowDBNull = false
            Me.columnid_prch.Unique = true
            Me.columnprch_nb.MaxLength = 20
            Me.columnprch_year.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_prch_listingRow() As tbl_prch_listingRow
            Return CType(Me.NewRow,tbl_prch_listingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_prch_listingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_prch_listingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_prch_listingRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_prch_listingRowChanged(Me, New tbl_prch_listingRowChangeEvent(CType(e.Row,tbl_prch_listingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_prch_listingRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_prch_listingRowChanging(Me, New tbl_prch_listingRowChangeEvent(CType(e.Row,tbl_prch_listingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_prch_listingRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_prch_listingRowDeleted(Me, New tbl_prch_listingRowChangeEvent(CType(e.Row,tbl_prch_listingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_prch_listingRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_prch_listingRowDeleting(Me, New tbl_prch_listingRowChangeEvent(CType(e.Row,tbl_prch_listingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_prch_listingRow(ByVal row As tbl_prch_listingRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
