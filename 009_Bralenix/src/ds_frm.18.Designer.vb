Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_appli_legDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_appli_legRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_appli_legRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_appli_legRowChanged(Me, New tbl_appli_legRowChangeEvent(CType(e.Row,tbl_appli_legRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_appli_legRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_appli_legRowChanging(Me, New tbl_appli_legRowChangeEvent(CType(e.Row,tbl_appli_legRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_appli_legRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_appli_legRowDeleted(Me, New tbl_appli_legRowChangeEvent(CType(e.Row,tbl_appli_legRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_appli_legRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_appli_legRowDeleting(Me, New tbl_appli_legRowChangeEvent(CType(e.Row,tbl_appli_legRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_appli_legRow(ByVal row As tbl_appli_legRow)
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
            attribute2.FixedValue = "tbl_appli_legDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_estDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_estRow)
        
        Private columnid_est As Global.System.Data.DataColumn
        
        Private columnid_cust As Global.System.Data.DataColumn
        
        Private columnid_cont As Global.System.Data.DataColumn
        
        Private columnid_ord As Global.System.Data.DataColumn
        
        Private columnid_prs As Global.System.Data.DataColumn
        
        Private columnest_nb As Global.System.Data.DataColumn
        
        Private columnest_date As Global.System.Data.DataColumn
        
        Private columnest_year As Global.System.Data.DataColumn
        
        Private columnest_object As Global.System.Data.DataColumn
        
        Private columnest_terms As Global.System.Data.DataColumn
        
        Private columnest_comments As Global.System.Data.DataColumn
        
        Private columnest_total As Global.System.Data.DataColumn
        
        Private columnest_cur As Global.System.Data.DataColumn
        
        Private columnest_cur_issued As Global.System.Data.DataColumn
        
        Private columnest_rate As Global.System.Data.DataColumn
        
        Private columnest_note As Global.System.Data.DataColumn
        
        Private columnest_flt As Global.System.Data.DataColumn
        
        Private columnest_cust_type As Global.System.Data.DataColumn
        
        Private columnest_cust As Global.System.Data.DataColumn
        
        Private columnest_cont As Global.System.Data.DataColumn
        
        Private columnid_appli_leg As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_est"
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
        Public ReadOnly Property id_estColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_est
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
        Public ReadOnly Property id_ordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_ord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_prsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_prs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property est_nbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnest_nb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property est_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnest_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property est_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnest_year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property est_objectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnest_object
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property est_termsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnest_terms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property est_commentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnest_comments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property est_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnest_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property est_curColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnest_cur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property est_cur_issuedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnest_cur_issued
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property est_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnest_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property est_noteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnest_note
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property est_fltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnest_flt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property est_cust_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnest_cust_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property est_custColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnest_cust
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property est_contColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnest_cont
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_estRow
            Get
                Return CType(Me.Rows(index),tbl_estRow)
            End Get
        End Property
        
        Public Event tbl_estRowChanging As tbl_estRowChangeEventHandler
        
        Public Event tbl_estRowChanged As tbl_estRowChangeEventHandler
        
        Public Event tbl_estRowDeleting As tbl_estRowChangeEventHandler
        
        Public Event tbl_estRowDeleted As tbl_estRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_estRow(ByVal row As tbl_estRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_estRow(ByVal id_cust As Integer, ByVal id_cont As Integer, ByVal id_ord As Integer, ByVal id_prs As Integer, ByVal est_nb As String, ByVal est_date As String, ByVal est_year As String, ByVal est_object As String, ByVal est_terms As String, ByVal est_comments As String, ByVal est_total As Decimal, ByVal est_cur As String, ByVal est_cur_issued As String, ByVal est_rate As Decimal, ByVal est_note As String, ByVal est_flt As String, ByVal est_cust_type As String, ByVal est_cust As String, ByVal est_cont As String, ByVal id_appli_leg As Integer) As tbl_estRow
            Dim rowtbl_estRow As tbl_estRow = CType(Me.NewRow,tbl_estRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id_cust, id_cont, id_ord, id_prs, est_nb, est_date, est_year, est_object, est_terms, est_comments, est_total, est_cur, est_cur_issued, est_rate, est_note, est_flt, est_cust_type, est_cust, est_cont, id_appli_leg}
            rowtbl_estRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_estRow)
            Return rowtbl_estRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_est(ByVal id_est As Integer) As tbl_estRow
            Return CType(Me.Rows.Find(New Object() {id_est}),tbl_estRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_estDataTable = CType(MyBase.Clone,tbl_estDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_estDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_est = MyBase.Columns("id_est")
            Me.columnid_cust = MyBase.Columns("id_cust")
            Me.columnid_cont = MyBase.Columns("id_cont")
            Me.columnid_ord = MyBase.Columns("id_ord")
            Me.columnid_prs = MyBase.Columns("id_prs")
            Me.columnest_nb = MyBase.Columns("est_nb")
            Me.columnest_date = MyBase.Columns("est_date")
            Me.columnest_year = MyBase.Columns("est_year")
            Me.columnest_object = MyBase.Columns("est_object")
            Me.columnest_terms = MyBase.Columns("est_terms")
            Me.columnest_comments = MyBase.Columns("est_comments")
            Me.columnest_total = MyBase.Columns("est_total")
            Me.columnest_cur = MyBase.Columns("est_cur")
            Me.columnest_cur_issued = MyBase.Columns("est_cur_issued")
            Me.columnest_rate = MyBase.Columns("est_rate")
            Me.columnest_note = MyBase.Columns("est_note")
            Me.columnest_flt = MyBase.Columns("est_flt")
            Me.columnest_cust_type = MyBase.Columns("est_cust_type")
            Me.columnest_cust = MyBase.Columns("est_cust")
            Me.columnest_cont = MyBase.Columns("est_cont")
            Me.columnid_appli_leg = MyBase.Columns("id_appli_leg")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_est = New Global.System.Data.DataColumn("id_est", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_est)
            Me.columnid_cust = New Global.System.Data.DataColumn("id_cust", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cust)
            Me.columnid_cont = New Global.System.Data.DataColumn("id_cont", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cont)
            Me.columnid_ord = New Global.System.Data.DataColumn("id_ord", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_ord)
            Me.columnid_prs = New Global.System.Data.DataColumn("id_prs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_prs)
            Me.columnest_nb = New Global.System.Data.DataColumn("est_nb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnest_nb)
            Me.columnest_date = New Global.System.Data.DataColumn("est_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnest_date)
            Me.columnest_year = New Global.System.Data.DataColumn("est_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnest_year)
            Me.columnest_object = New Global.System.Data.DataColumn("est_object", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnest_object)
            Me.columnest_terms = New Global.System.Data.DataColumn("est_terms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnest_terms)
            Me.columnest_comments = New Global.System.Data.DataColumn("est_comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnest_comments)
            Me.columnest_total = New Global.System.Data.DataColumn("est_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnest_total)
            Me.columnest_cur = New Global.System.Data.DataColumn("est_cur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnest_cur)
            Me.columnest_cur_issued = New Global.System.Data.DataColumn("est_cur_issued", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnest_cur_issued)
            Me.columnest_rate = New Global.System.Data.DataColumn("est_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnest_rate)
            Me.columnest_note = New Global.System.Data.DataColumn("est_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnest_note)
            Me.columnest_flt = New Global.System.Data.DataColumn("est_flt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnest_flt)
            Me.columnest_cust_type = New Global.System.Data.DataColumn("est_cust_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnest_cust_type)
            Me.columnest_cust = New Global.System.Data.DataColumn("est_cust", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnest_cust)
            Me.columnest_cont = New Global.System.Data.DataColumn("est_cont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnest_cont)
            Me.columnid_appli_leg = New Global.System.Data.DataColumn("id_appli_leg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_appli_leg)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_est}, true))
            Me.columnid_est.AutoIncrement = true
            Me.columnid_est.AllowDBNull = false
            Me.columnid_est.Unique = true
            Me.columnid_cust.AllowDBNull = false
            Me.columnid_cust.DefaultValue = CType(0,Integer)
            Me.columnid_cont.AllowDBNull = false
            Me.columnid_cont.DefaultValue = CType(0,Integer)
            Me.columnid_ord.AllowDBNull = false
            Me.columnid_ord.DefaultValue = CType(0,Integer)
            Me.columnid_prs.AllowDBNull = false
            Me.columnid_prs.DefaultValue = CType(0,Integer)
            Me.columnest_nb.DefaultValue = CType("",String)
            Me.columnest_nb.MaxLength = 12
            Me.columnest_date.DefaultValue = CType("",String)
            Me.columnest_date.MaxLength = 15
            Me.columnest_year.DefaultValue = CType("",String)
            Me.columnest_year.MaxLength = 4
            Me.columnest_object.DefaultValue = CType("",String)
            Me.columnest_object.MaxLength = 200
            Me.columnest_terms.DefaultValue = CType("",String)
            Me.columnest_terms.MaxLength = 50
            Me.columnest_comments.DefaultValue = CType("",String)
            Me.columnest_comments.MaxLength = 100
            Me.columnest_total.DefaultValue = CType(0,Decimal)
            Me.columnest_cur.DefaultValue = CType("",String)
            Me.columnest_cur.MaxLength = 3
            Me.columnest_cur_issued.DefaultValue = CType("",String)
            Me.columnest_cur_issued.MaxLength = 3
            Me.columnest_rate.DefaultValue = CType(0,Decimal)
            Me.columnest_note.DefaultValue = CType("",String)
            Me.columnest_note.MaxLength = 500
            Me.columnest_flt.DefaultValue = CType("n",String)
            Me.columnest_flt.MaxLength = 1
            Me.columnest_cust_type.DefaultValue = CType("y",String)
            Me.columnest_cust_type.MaxLength = 1
            Me.columnest_cust.DefaultValue = CType("",String)
            Me.columnest_cust.MaxLength = 50
            Me.columnest_cont.DefaultValue = CType("",String)
            Me.columnest_cont.MaxLength = 50
            Me.columnid_appli_leg.AllowDBNull = false
            Me.columnid_appli_leg.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_estRow() As tbl_estRow
            Return CType(Me.NewRow,tbl_estRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_estRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_estRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_estRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_estRowChanged(Me, New tbl_estRowChangeEvent(CType(e.Row,tbl_estRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_estRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_estRowChanging(Me, New tbl_estRowChangeEvent(CType(e.Row,tbl_estRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_estRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_estRowDeleted(Me, New tbl_estRowChangeEvent(CType(e.Row,tbl_estRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_estRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_estRowDeleting(Me, New tbl_estRowChangeEvent(CType(e.Row,tbl_estRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_estRow(ByVal row As tbl_estRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
