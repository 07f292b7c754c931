Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_prch_paidDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_prch_paidRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prch_done_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_done_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prch_paidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_paid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prch_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prch_fltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_flt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_prch_paidRow
            Get
                Return CType(Me.Rows(index),tbl_prch_paidRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_prch_paidRow(ByVal row As tbl_prch_paidRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_prch_paidRow(ByVal id_prch As Integer, ByVal prch_nb As String, ByVal prch_year As String, ByVal prch_done_date As String, ByVal prch_paid As String, ByVal prch_total As Decimal, ByVal prch_flt As String) As tbl_prch_paidRow
            Dim rowtbl_prch_paidRow As tbl_prch_paidRow = CType(Me.NewRow,tbl_prch_paidRow)
            Dim columnValuesArray() As Object = New Object() {id_prch, prch_nb, prch_year, prch_done_date, prch_paid, prch_total, prch_flt}
            rowtbl_prch_paidRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_prch_paidRow)
            Return rowtbl_prch_paidRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_prch(ByVal id_prch As Integer) As tbl_prch_paidRow
            Return CType(Me.Rows.Find(New Object() {id_prch}),tbl_prch_paidRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_prch_paidDataTable = CType(MyBase.Clone,tbl_prch_paidDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_prch_paidDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_prch = MyBase.Columns("id_prch")
            Me.columnprch_nb = MyBase.Columns("prch_nb")
            Me.columnprch_year = MyBase.Columns("prch_year")
            Me.columnprch_done_date = MyBase.Columns("prch_done_date")
            Me.columnprch_paid = MyBase.Columns("prch_paid")
            Me.columnprch_total = MyBase.Columns("prch_total")
            Me.columnprch_flt = MyBase.Columns("prch_flt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_prch = New Global.System.Data.DataColumn("id_prch", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_prch)
            Me.columnprch_nb = New Global.System.Data.DataColumn("prch_nb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_nb)
            Me.columnprch_year = New Global.System.Data.DataColumn("prch_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_year)
            Me.columnprch_done_date = New Global.System.Data.DataColumn("prch_done_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_done_date)
            Me.columnprch_paid = New Global.System.Data.DataColumn("prch_paid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_paid)
            Me.columnprch_total = New Global.System.Data.DataColumn("prch_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_total)
            Me.columnprch_flt = New Global.System.Data.DataColumn("prch_flt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_flt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_prch}, true))
            Me.columnid_prch.AllowDBNull = false
            Me.columnid_prch.Unique = true
            Me.columnprch_nb.DefaultValue = CType("",String)
            Me.columnprch_nb.MaxLength = 20
            Me.columnprch_year.DefaultValue = CType("",String)
            Me.columnprch_year.MaxLength = 4
            Me.columnprch_done_date.DefaultValue = CType("",String)
            Me.columnprch_done_date.MaxLength = 15
            Me.columnprch_paid.DefaultValue = CType("",String)
            Me.columnprch_paid.MaxLength = 15
            Me.columnprch_total.DefaultValue = CType(0,Decimal)
            Me.columnprch_flt.DefaultValue = CType("n",String)
            Me.columnprch_flt.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_prch_paidRow() As tbl_prch_paidRow
            Return CType(Me.NewRow,tbl_prch_paidRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_prch_paidRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_prch_paidRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_prch_paidRowChanged(Me, New tbl_prch_paidRowChangeEvent(CType(e.Row,tbl_prch_paidRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_prch_paidRowChanging(Me, New tbl_prch_paidRowChangeEvent(CType(e.Row,tbl_prch_paidRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_prch_paidRowDeleted(Me, New tbl_prch_paidRowChangeEvent(CType(e.Row,tbl_prch_paidRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_prch_paidRowDeleting(Me, New tbl_prch_paidRowChangeEvent(CType(e.Row,tbl_prch_paidRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_prch_paidRow(ByVal row As tbl_prch_paidRow)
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
            attribute2.FixedValue = "tbl_prch_paidDataTable"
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
    Partial Public Class tbl_ord_invDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_ord_invRow)
        
        Private columnid_ord As Global.System.Data.DataColumn
        
        Private columnid_cust As Global.System.Data.DataColumn
        
        Private columnid_addr As Global.System.Data.DataColumn
        
        Private columnid_faddr As Global.System.Data.DataColumn
        
        Private columnid_inv As Global.System.Data.DataColumn
        
        Private columnord_nb As Global.System.Data.DataColumn
        
        Private columnord_year As Global.System.Data.DataColumn
        
        Private columnord_total As Global.System.Data.DataColumn
        
        Private columncust_name As Global.System.Data.DataColumn
        
        Private columnaddresse As Global.System.Data.DataColumn
        
        Private columnaddr_city As Global.System.Data.DataColumn
        
        Private columnfaddresse As Global.System.Data.DataColumn
        
        Private columnfaddr_city As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_ord_inv"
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
        Public ReadOnly Property id_invColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_inv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_nbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_nb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddresse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addr_cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddr_city
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property faddresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfaddresse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property faddr_cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfaddr_city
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_ord_invRow
            Get
                Return CType(Me.Rows(index),tbl_ord_invRow)
            End Get
        End Property
        
        Public Event tbl_ord_invRowChanging As tbl_ord_invRowChangeEventHandler
        
        Public Event tbl_ord_invRowChanged As tbl_ord_invRowChangeEventHandler
        
        Public Event tbl_ord_invRowDeleting As tbl_ord_invRowChangeEventHandler
        
        Public Event tbl_ord_invRowDeleted As tbl_ord_invRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_ord_invRow(ByVal row As tbl_ord_invRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_ord_invRow(ByVal id_ord As Integer, ByVal id_cust As Integer, ByVal id_addr As Integer, ByVal id_faddr As Integer, ByVal id_inv As Integer, ByVal ord_nb As String, ByVal ord_year As String, ByVal ord_total As Decimal, ByVal cust_name As String, ByVal addresse As String, ByVal addr_city As String, ByVal faddresse As String, ByVal faddr_city As String) As tbl_ord_invRow
            Dim rowtbl_ord_invRow As tbl_ord_invRow = CType(Me.NewRow,tbl_ord_invRow)
            Dim columnValuesArray() As Object = New Object() {id_ord, id_cust, id_addr, id_faddr, id_inv, ord_nb, ord_year, ord_total, cust_name, addresse, addr_city, faddresse, faddr_city}
            rowtbl_ord_invRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_ord_invRow)
            Return rowtbl_ord_invRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_ord(ByVal id_ord As Integer) As tbl_ord_invRow
            Return CType(Me.Rows.Find(New Object() {id_ord}),tbl_ord_invRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_ord_invDataTable = CType(MyBase.Clone,tbl_ord_invDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_ord_invDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_ord = MyBase.Columns("id_ord")
            Me.columnid_cust = MyBase.Columns("id_cust")
            Me.columnid_addr = MyBase.Columns("id_addr")
            Me.columnid_faddr = MyBase.Columns("id_faddr")
            Me.columnid_inv = MyBase.Columns("id_inv")
            Me.columnord_nb = MyBase.Columns("ord_nb")
            Me.columnord_year = MyBase.Columns("ord_year")
            Me.columnord_total = MyBase.Columns("ord_total")
            Me.columncust_name = MyBase.Columns("cust_name")
            Me.columnaddresse = MyBase.Columns("addresse")
            Me.columnaddr_city = MyBase.Columns("addr_city")
            Me.columnfaddresse = MyBase.Columns("faddresse")
            Me.columnfaddr_city = MyBase.Columns("faddr_city")
        End Sub
        
    End Class
    
End Class
