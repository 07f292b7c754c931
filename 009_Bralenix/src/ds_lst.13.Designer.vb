Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_inv_yearDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_inv_yearRow)
        
        Public Event tbl_inv_yearRowChanged As tbl_inv_yearRowChangeEventHandler
        
        Public Event tbl_inv_yearRowDeleting As tbl_inv_yearRowChangeEventHandler
        
        Public Event tbl_inv_yearRowDeleted As tbl_inv_yearRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_inv_yearRow(ByVal row As tbl_inv_yearRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_inv_yearRow(ByVal inv_year As String) As tbl_inv_yearRow
            Dim rowtbl_inv_yearRow As tbl_inv_yearRow = CType(Me.NewRow,tbl_inv_yearRow)
            Dim columnValuesArray() As Object = New Object() {inv_year}
            rowtbl_inv_yearRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_inv_yearRow)
            Return rowtbl_inv_yearRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_inv_yearDataTable = CType(MyBase.Clone,tbl_inv_yearDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_inv_yearDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columninv_year = MyBase.Columns("inv_year")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columninv_year = New Global.System.Data.DataColumn("inv_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_year)
            Me.columninv_year.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_inv_yearRow() As tbl_inv_yearRow
            Return CType(Me.NewRow,tbl_inv_yearRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_inv_yearRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_inv_yearRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_inv_yearRowChanged(Me, New tbl_inv_yearRowChangeEvent(CType(e.Row,tbl_inv_yearRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_inv_yearRowChanging(Me, New tbl_inv_yearRowChangeEvent(CType(e.Row,tbl_inv_yearRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_inv_yearRowDeleted(Me, New tbl_inv_yearRowChangeEvent(CType(e.Row,tbl_inv_yearRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_inv_yearRowDeleting(Me, New tbl_inv_yearRowChangeEvent(CType(e.Row,tbl_inv_yearRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_inv_yearRow(ByVal row As tbl_inv_yearRow)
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
            attribute2.FixedValue = "tbl_inv_yearDataTable"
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
    Partial Public Class tbl_inv_frmDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_inv_frmRow)
        
        Private columnid_inv As Global.System.Data.DataColumn
        
        Private columnid_cust As Global.System.Data.DataColumn
        
        Private columnid_addr As Global.System.Data.DataColumn
        
        Private columnid_faddr As Global.System.Data.DataColumn
        
        Private columnid_prs As Global.System.Data.DataColumn
        
        Private columninv_nb As Global.System.Data.DataColumn
        
        Private columninv_date As Global.System.Data.DataColumn
        
        Private columninv_year As Global.System.Data.DataColumn
        
        Private columninv_paid As Global.System.Data.DataColumn
        
        Private columninv_project As Global.System.Data.DataColumn
        
        Private columninv_refcust As Global.System.Data.DataColumn
        
        Private columninv_terms As Global.System.Data.DataColumn
        
        Private columninv_total As Global.System.Data.DataColumn
        
        Private columninv_vat As Global.System.Data.DataColumn
        
        Private columninv_cur As Global.System.Data.DataColumn
        
        Private columninv_cur_issued As Global.System.Data.DataColumn
        
        Private columninv_rate As Global.System.Data.DataColumn
        
        Private columninv_note As Global.System.Data.DataColumn
        
        Private columninv_flt As Global.System.Data.DataColumn
        
        Private columninv_deposit As Global.System.Data.DataColumn
        
        Private columninv_object As Global.System.Data.DataColumn
        
        Private columnid_acc As Global.System.Data.DataColumn
        
        Private columncust_name As Global.System.Data.DataColumn
        
        Private columnfaddr_1 As Global.System.Data.DataColumn
        
        Private columnfaddr_2 As Global.System.Data.DataColumn
        
        Private columnfaddr_pcode As Global.System.Data.DataColumn
        
        Private columnfaddr_city As Global.System.Data.DataColumn
        
        Private columnfaddr_country As Global.System.Data.DataColumn
        
        Private columnaddr_1 As Global.System.Data.DataColumn
        
        Private columnaddr_2 As Global.System.Data.DataColumn
        
        Private columnaddr_pcode As Global.System.Data.DataColumn
        
        Private columnaddr_city As Global.System.Data.DataColumn
        
        Private columnaddr_country As Global.System.Data.DataColumn
        
        Private columnid_terms As Global.System.Data.DataColumn
        
        Private columnid_appli_leg As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_inv_frm"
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
        Public ReadOnly Property cust_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_name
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_inv_frmRow
            Get
                Return CType(Me.Rows(index),tbl_inv_frmRow)
            End Get
        End Property
        
        Public Event tbl_inv_frmRowChanging As tbl_inv_frmRowChangeEventHandler
        
        Public Event tbl_inv_frmRowChanged As tbl_inv_frmRowChangeEventHandler
        
        Public Event tbl_inv_frmRowDeleting As tbl_inv_frmRowChangeEventHandler
        
        Public Event tbl_inv_frmRowDeleted As tbl_inv_frmRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_inv_frmRow(ByVal row As tbl_inv_frmRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_inv_frmRow( _
                    ByVal id_inv As Integer,  _
                    ByVal id_cust As Integer,  _
                    ByVal id_addr As Integer,  _
                    ByVal id_faddr As Integer,  _
                    ByVal id_prs As Integer,  _
                    ByVal inv_nb As String,  _
                    ByVal inv_date As String,  _
                    ByVal inv_year As String,  _
                    ByVal inv_paid As String,  _
                    ByVal inv_project As String,  _
                    ByVal inv_refcust As String,  _
                    ByVal inv_terms As String,  _
                    ByVal inv_total As Decimal,  _
                    ByVal inv_vat As Decimal,  _
                    ByVal inv_cur As String,  _
                    ByVal inv_cur_issued As String,  _
                    ByVal inv_rate As Decimal,  _
                    ByVal inv_note As String,  _
                    ByVal inv_flt As String,  _
                    ByVal inv_deposit As Decimal,  _
                    ByVal inv_object As String,  _
                    ByVal id_acc As Integer,  _
                    ByVal cust_name As String,  _
                    ByVal faddr_1 As String,  _
                    ByVal faddr_2 As String,  _
                    ByVal faddr_pcode As String,  _
                    ByVal faddr_city As String,  _
                    ByVal faddr_country As String,  _
                    ByVal addr_1 As String,  _
                    ByVal addr_2 As String,  _
                    ByVal addr_pcode As String,  _
                    ByVal addr_city As String,  _
                    ByVal addr_country As String,  _
                    ByVal id_terms As Integer,  _
                    ByVal id_appli_leg As Integer) As tbl_inv_frmRow
            Dim rowtbl_inv_frmRow As tbl_inv_frmRow = CType(Me.NewRow,tbl_inv_frmRow)
            Dim columnValuesArray() As Object = New Object() {id_inv, id_cust, id_addr, id_faddr, id_prs, inv_nb, inv_date, inv_year, inv_paid, inv_project, inv_refcust, inv_terms, inv_total, inv_vat, inv_cur, inv_cur_issued, inv_rate, inv_note, inv_flt, inv_deposit, inv_object, id_acc, cust_name, faddr_1, faddr_2, faddr_pcode, faddr_city, faddr_country, addr_1, addr_2, addr_pcode, addr_city, addr_country, id_terms, id_appli_leg}
            rowtbl_inv_frmRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_inv_frmRow)
            Return rowtbl_inv_frmRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_inv(ByVal id_inv As Integer) As tbl_inv_frmRow
            Return CType(Me.Rows.Find(New Object() {id_inv}),tbl_inv_frmRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_inv_frmDataTable = CType(MyBase.Clone,tbl_inv_frmDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_inv_frmDataTable()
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
            Me.columncust_name = MyBase.Columns("cust_name")
            Me.columnfaddr_1 = MyBase.Columns("faddr_1")
            Me.columnfaddr_2 = MyBase.Columns("faddr_2")
            Me.columnfaddr_pcode = MyBase.Columns("faddr_pcode")
            Me.columnfaddr_city = MyBase.Columns("faddr_city")
            Me.columnfaddr_country = MyBase.Columns("faddr_country")
            Me.columnaddr_1 = MyBase.Columns("addr_1")
            Me.columnaddr_2 = MyBase.Columns("addr_2")
            Me.columnaddr_pcode = MyBase.Columns("addr_pcode")
            Me.columnaddr_city = MyBase.Columns("addr_city")
            Me.columnaddr_country = MyBase.Columns("addr_country")
            Me.columnid_terms = MyBase.Columns("id_terms")
            Me.columnid_appli_leg = MyBase.Columns("id_appli_leg")
        End Sub
        
    End Class
    
End Class
