Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_inv_frmDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_inv_frmRow)
        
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
            Me.columncust_name = New Global.System.Data.DataColumn("cust_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_name)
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
            Me.columnid_terms = New Global.System.Data.DataColumn("id_terms", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_terms)
            Me.columnid_appli_leg = New Global.System.Data.DataColumn("id_appli_leg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_appli_leg)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_inv}, true))
            Me.columnid_inv.AllowDBNull = false
            Me.columnid_inv.Unique = true
            Me.columnid_inv.DefaultValue = CType(0,Integer)
            Me.columnid_cust.DefaultValue = CType(0,Integer)
            Me.columnid_addr.DefaultValue = CType(0,Integer)
            Me.columnid_faddr.DefaultValue = CType(0,Integer)
            Me.columnid_prs.DefaultValue = CType(0,Integer)
            Me.columninv_nb.DefaultValue = CType("",String)
            Me.columninv_nb.MaxLength = 12
            Me.columninv_date.DefaultValue = CType("0",String)
            Me.columninv_date.MaxLength = 15
            Me.columninv_year.DefaultValue = CType("0",String)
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
            Me.columnid_acc.DefaultValue = CType(0,Integer)
            Me.columncust_name.ReadOnly = true
            Me.columncust_name.DefaultValue = CType("",String)
            Me.columncust_name.MaxLength = 50
            Me.columnfaddr_1.ReadOnly = true
            Me.columnfaddr_1.DefaultValue = CType("",String)
            Me.columnfaddr_1.MaxLength = 60
            Me.columnfaddr_2.ReadOnly = true
            Me.columnfaddr_2.DefaultValue = CType("",String)
            Me.columnfaddr_2.MaxLength = 60
            Me.columnfaddr_pcode.ReadOnly = true
            Me.columnfaddr_pcode.DefaultValue = CType("",String)
            Me.columnfaddr_pcode.MaxLength = 15
            Me.columnfaddr_city.ReadOnly = true
            Me.columnfaddr_city.DefaultValue = CType("",String)
            Me.columnfaddr_city.MaxLength = 50
            Me.columnfaddr_country.ReadOnly = true
            Me.columnfaddr_country.DefaultValue = CType("",String)
            Me.columnfaddr_country.MaxLength = 30
            Me.columnaddr_1.ReadOnly = true
            Me.columnaddr_1.DefaultValue = CType("",String)
            Me.columnaddr_1.MaxLength = 60
            Me.columnaddr_2.ReadOnly = true
            Me.columnaddr_2.DefaultValue = CType("",String)
            Me.columnaddr_2.MaxLength = 60
            Me.columnaddr_pcode.ReadOnly = true
            Me.columnaddr_pcode.DefaultValue = CType("",String)
            Me.columnaddr_pcode.MaxLength = 10
            Me.columnaddr_city.ReadOnly = true
            Me.columnaddr_city.DefaultValue = CType("",String)
            Me.columnaddr_city.MaxLength = 50
            Me.columnaddr_country.ReadOnly = true
            Me.columnaddr_country.DefaultValue = CType("",String)
            Me.columnaddr_country.MaxLength = 30
            Me.columnid_terms.ReadOnly = true
            Me.columnid_terms.DefaultValue = CType(0,Integer)
            Me.columnid_appli_leg.ReadOnly = true
            Me.columnid_appli_leg.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_inv_frmRow() As tbl_inv_frmRow
            Return CType(Me.NewRow,tbl_inv_frmRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_inv_frmRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_inv_frmRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_inv_frmRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_inv_frmRowChanged(Me, New tbl_inv_frmRowChangeEvent(CType(e.Row,tbl_inv_frmRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_inv_frmRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_inv_frmRowChanging(Me, New tbl_inv_frmRowChangeEvent(CType(e.Row,tbl_inv_frmRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_inv_frmRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_inv_frmRowDeleted(Me, New tbl_inv_frmRowChangeEvent(CType(e.Row,tbl_inv_frmRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_inv_frmRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_inv_frmRowDeleting(Me, New tbl_inv_frmRowChangeEvent(CType(e.Row,tbl_inv_frmRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_inv_frmRow(ByVal row As tbl_inv_frmRow)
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
            attribute2.FixedValue = "tbl_inv_frmDataTable"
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
    Partial Public Class tbl_inv_lstDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_inv_lstRow)
        
        Private columnid_inv As Global.System.Data.DataColumn
        
        Private columnid_cust As Global.System.Data.DataColumn
        
        Private columninv_nb As Global.System.Data.DataColumn
        
        Private columninv_date As Global.System.Data.DataColumn
        
        Private columninv_year As Global.System.Data.DataColumn
        
        Private columninv_paid As Global.System.Data.DataColumn
        
        Private columninv_total As Global.System.Data.DataColumn
        
        Private columninv_vat As Global.System.Data.DataColumn
        
        Private columninv_flt As Global.System.Data.DataColumn
        
        Private columnvat As Global.System.Data.DataColumn
        
        Private columntotal_ttc As Global.System.Data.DataColumn
        
        Private columncust_name As Global.System.Data.DataColumn
        
        Private columndifference As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_inv_lst"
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
        Public ReadOnly Property id_invColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_inv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_custColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_cust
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
        Public ReadOnly Property inv_fltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_flt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property total_ttcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_ttc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property differenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndifference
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As tbl_inv_lstRow
            Get
                Return CType(Me.Rows(index),tbl_inv_lstRow)
            End Get
        End Property
        
        Public Event tbl_inv_lstRowChanging As tbl_inv_lstRowChangeEventHandler
        
        Public Event tbl_inv_lstRowChanged As tbl_inv_lstRowChangeEventHandler
        
        Public Event tbl_inv_lstRowDeleting As tbl_inv_lstRowChangeEventHandler
        
        Public Event tbl_inv_lstRowDeleted As tbl_inv_lstRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_inv_lstRow(ByVal row As tbl_inv_lstRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_inv_lstRow(ByVal id_inv As Integer, ByVal id_cust As Integer, ByVal inv_nb As String, ByVal inv_date As String, ByVal inv_year As String, ByVal inv_paid As String, ByVal inv_total As Decimal, ByVal inv_vat As Decimal, ByVal inv_flt As String, ByVal vat As Decimal, ByVal total_ttc As Decimal, ByVal cust_name As String, ByVal difference As Integer) As tbl_inv_lstRow
            Dim rowtbl_inv_lstRow As tbl_inv_lstRow = CType(Me.NewRow,tbl_inv_lstRow)
            Dim columnValuesArray() As Object = New Object() {id_inv, id_cust, inv_nb, inv_date, inv_year, inv_paid, inv_total, inv_vat, inv_flt, vat, total_ttc, cust_name, difference}
            rowtbl_inv_lstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_inv_lstRow)
            Return rowtbl_inv_lstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_inv(ByVal id_inv As Integer) As tbl_inv_lstRow
            Return CType(Me.Rows.Find(New Object() {id_inv}),tbl_inv_lstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_inv_lstDataTable = CType(MyBase.Clone,tbl_inv_lstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_inv_lstDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_inv = MyBase.Columns("id_inv")
            Me.columnid_cust = MyBase.Columns("id_cust")
            Me.columninv_nb = MyBase.Columns("inv_nb")
            Me.columninv_date = MyBase.Columns("inv_date")
            Me.columninv_year = MyBase.Columns("inv_year")
            Me.columninv_paid = MyBase.Columns("inv_paid")
            Me.columninv_total = MyBase.Columns("inv_total")
            Me.columninv_vat = MyBase.Columns("inv_vat")
            Me.columninv_flt = MyBase.Columns("inv_flt")
            Me.columnvat = MyBase.Columns("vat")
            Me.columntotal_ttc = MyBase.Columns("total_ttc")
            Me.columncust_name = MyBase.Columns("cust_name")
            Me.columndifference = MyBase.Columns("difference")
        End Sub
        
    End Class
    
End Class
