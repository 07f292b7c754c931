Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_ordDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_ordRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_ordRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_ordRowChanged(Me, New tbl_ordRowChangeEvent(CType(e.Row,tbl_ordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_ordRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_ordRowChanging(Me, New tbl_ordRowChangeEvent(CType(e.Row,tbl_ordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_ordRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_ordRowDeleted(Me, New tbl_ordRowChangeEvent(CType(e.Row,tbl_ordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_ordRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_ordRowDeleting(Me, New tbl_ordRowChangeEvent(CType(e.Row,tbl_ordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_ordRow(ByVal row As tbl_ordRow)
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
            attribute2.FixedValue = "tbl_ordDataTable"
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
    Partial Public Class tbl_prchDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_prchRow)
        
        Private columnid_prch As Global.System.Data.DataColumn
        
        Private columnid_supp As Global.System.Data.DataColumn
        
        Private columnid_ord As Global.System.Data.DataColumn
        
        Private columnid_prs As Global.System.Data.DataColumn
        
        Private columnprch_nb As Global.System.Data.DataColumn
        
        Private columnprch_date As Global.System.Data.DataColumn
        
        Private columnprch_year As Global.System.Data.DataColumn
        
        Private columnprch_object As Global.System.Data.DataColumn
        
        Private columnprch_instr As Global.System.Data.DataColumn
        
        Private columnprch_due_date As Global.System.Data.DataColumn
        
        Private columnprch_done_date As Global.System.Data.DataColumn
        
        Private columnprch_paid As Global.System.Data.DataColumn
        
        Private columnprch_note As Global.System.Data.DataColumn
        
        Private columnprch_total As Global.System.Data.DataColumn
        
        Private columnprch_cur As Global.System.Data.DataColumn
        
        Private columnprch_rate As Global.System.Data.DataColumn
        
        Private columnprch_total_cur As Global.System.Data.DataColumn
        
        Private columnprch_cur_issued As Global.System.Data.DataColumn
        
        Private columnprch_flt As Global.System.Data.DataColumn
        
        Private columnid_appli_leg As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_prch"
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
        Public ReadOnly Property id_suppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_supp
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
        Public ReadOnly Property prch_nbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_nb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prch_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prch_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prch_objectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_object
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prch_instrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_instr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prch_due_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_due_date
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
        Public ReadOnly Property prch_noteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_note
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prch_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prch_curColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_cur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prch_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prch_total_curColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_total_cur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prch_cur_issuedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_cur_issued
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prch_fltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprch_flt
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As tbl_prchRow
            Get
                Return CType(Me.Rows(index),tbl_prchRow)
            End Get
        End Property
        
        Public Event tbl_prchRowChanging As tbl_prchRowChangeEventHandler
        
        Public Event tbl_prchRowChanged As tbl_prchRowChangeEventHandler
        
        Public Event tbl_prchRowDeleting As tbl_prchRowChangeEventHandler
        
        Public Event tbl_prchRowDeleted As tbl_prchRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_prchRow(ByVal row As tbl_prchRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_prchRow(ByVal id_supp As Integer, ByVal id_ord As Integer, ByVal id_prs As Integer, ByVal prch_nb As String, ByVal prch_date As String, ByVal prch_year As String, ByVal prch_object As String, ByVal prch_instr As String, ByVal prch_due_date As String, ByVal prch_done_date As String, ByVal prch_paid As String, ByVal prch_note As String, ByVal prch_total As Decimal, ByVal prch_cur As String, ByVal prch_rate As Decimal, ByVal prch_total_cur As Decimal, ByVal prch_cur_issued As String, ByVal prch_flt As String, ByVal id_appli_leg As Integer) As tbl_prchRow
            Dim rowtbl_prchRow As tbl_prchRow = CType(Me.NewRow,tbl_prchRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id_supp, id_ord, id_prs, prch_nb, prch_date, prch_year, prch_object, prch_instr, prch_due_date, prch_done_date, prch_paid, prch_note, prch_total, prch_cur, prch_rate, prch_total_cur, prch_cur_issued, prch_flt, id_appli_leg}
            rowtbl_prchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_prchRow)
            Return rowtbl_prchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_prch(ByVal id_prch As Integer) As tbl_prchRow
            Return CType(Me.Rows.Find(New Object() {id_prch}),tbl_prchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_prchDataTable = CType(MyBase.Clone,tbl_prchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_prchDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_prch = MyBase.Columns("id_prch")
            Me.columnid_supp = MyBase.Columns("id_supp")
            Me.columnid_ord = MyBase.Columns("id_ord")
            Me.columnid_prs = MyBase.Columns("id_prs")
            Me.columnprch_nb = MyBase.Columns("prch_nb")
            Me.columnprch_date = MyBase.Columns("prch_date")
            Me.columnprch_year = MyBase.Columns("prch_year")
            Me.columnprch_object = MyBase.Columns("prch_object")
            Me.columnprch_instr = MyBase.Columns("prch_instr")
            Me.columnprch_due_date = MyBase.Columns("prch_due_date")
            Me.columnprch_done_date = MyBase.Columns("prch_done_date")
            Me.columnprch_paid = MyBase.Columns("prch_paid")
            Me.columnprch_note = MyBase.Columns("prch_note")
            Me.columnprch_total = MyBase.Columns("prch_total")
            Me.columnprch_cur = MyBase.Columns("prch_cur")
            Me.columnprch_rate = MyBase.Columns("prch_rate")
            Me.columnprch_total_cur = MyBase.Columns("prch_total_cur")
            Me.columnprch_cur_issued = MyBase.Columns("prch_cur_issued")
            Me.columnprch_flt = MyBase.Columns("prch_flt")
            Me.columnid_appli_leg = MyBase.Columns("id_appli_leg")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_prch = New Global.System.Data.DataColumn("id_prch", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_prch)
            Me.columnid_supp = New Global.System.Data.DataColumn("id_supp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_supp)
            Me.columnid_ord = New Global.System.Data.DataColumn("id_ord", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_ord)
            Me.columnid_prs = New Global.System.Data.DataColumn("id_prs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_prs)
            Me.columnprch_nb = New Global.System.Data.DataColumn("prch_nb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_nb)
            Me.columnprch_date = New Global.System.Data.DataColumn("prch_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_date)
            Me.columnprch_year = New Global.System.Data.DataColumn("prch_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_year)
            Me.columnprch_object = New Global.System.Data.DataColumn("prch_object", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_object)
            Me.columnprch_instr = New Global.System.Data.DataColumn("prch_instr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_instr)
            Me.columnprch_due_date = New Global.System.Data.DataColumn("prch_due_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_due_date)
            Me.columnprch_done_date = New Global.System.Data.DataColumn("prch_done_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_done_date)
            Me.columnprch_paid = New Global.System.Data.DataColumn("prch_paid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_paid)
            Me.columnprch_note = New Global.System.Data.DataColumn("prch_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_note)
            Me.columnprch_total = New Global.System.Data.DataColumn("prch_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_total)
            Me.columnprch_cur = New Global.System.Data.DataColumn("prch_cur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_cur)
            Me.columnprch_rate = New Global.System.Data.DataColumn("prch_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_rate)
            Me.columnprch_total_cur = New Global.System.Data.DataColumn("prch_total_cur", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_total_cur)
            Me.columnprch_cur_issued = New Global.System.Data.DataColumn("prch_cur_issued", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_cur_issued)
            Me.columnprch_flt = New Global.System.Data.DataColumn("prch_flt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_flt)
            Me.columnid_appli_leg = New Global.System.Data.DataColumn("id_appli_leg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_appli_leg)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_prch}, true))
            Me.columnid_prch.AutoIncrement = true
            Me.columnid_prch.AutoIncrementSeed = 1 ' 0 means no purchase to the code (id_prch = 0 on open cost lines): ids start at 1
            Me.columnid_prch.AllowDBNull = false
            Me.columnid_prch.Unique = true
            Me.columnid_supp.AllowDBNull = false
            Me.columnid_supp.DefaultValue = CType(0,Integer)
            Me.columnid_ord.AllowDBNull = false
            Me.columnid_ord.DefaultValue = CType(0,Integer)
            Me.columnid_prs.AllowDBNull = false
            Me.columnid_prs.DefaultValue = CType(0,Integer)
            Me.columnprch_nb.DefaultValue = CType("",String)
            Me.columnprch_nb.MaxLength = 20
            Me.columnprch_date.DefaultValue = CType("",String)
            Me.columnprch_date.MaxLength = 15
            Me.columnprch_year.DefaultValue = CType("",String)
            Me.columnprch_year.MaxLength = 4
            Me.columnprch_object.DefaultValue = CType("",String)
            Me.columnprch_object.MaxLength = 200
            Me.columnprch_instr.DefaultValue = CType("",String)
            Me.columnprch_instr.MaxLength = 200
            Me.columnprch_due_date.DefaultValue = CType("",String)
            Me.columnprch_due_date.MaxLength = 15
            Me.columnprch_done_date.DefaultValue = CType("",String)
            Me.columnprch_done_date.MaxLength = 15
            Me.columnprch_paid.DefaultValue = CType("",String)
            Me.columnprch_paid.MaxLength = 15
            Me.columnprch_note.DefaultValue = CType("",String)
            Me.columnprch_note.MaxLength = 500
            Me.columnprch_total.DefaultValue = CType(0,Decimal)
            Me.columnprch_cur.DefaultValue = CType("",String)
            Me.columnprch_cur.MaxLength = 3
            Me.columnprch_rate.DefaultValue = CType(1,Decimal)
            Me.columnprch_total_cur.DefaultValue = CType(0,Decimal)
            Me.columnprch_cur_issued.DefaultValue = CType("",String)
            Me.columnprch_cur_issued.MaxLength = 3
            Me.columnprch_flt.DefaultValue = CType("n",String)
            Me.columnprch_flt.MaxLength = 1
            Me.columnid_appli_leg.AllowDBNull = false
            Me.columnid_appli_leg.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_prchRow() As tbl_prchRow
            Return CType(Me.NewRow,tbl_prchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_prchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_prchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_prchRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_prchRowChanged(Me, New tbl_prchRowChangeEvent(CType(e.Row,tbl_prchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_prchRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_prchRowChanging(Me, New tbl_prchRowChangeEvent(CType(e.Row,tbl_prchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_prchRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_prchRowDeleted(Me, New tbl_prchRowChangeEvent(CType(e.Row,tbl_prchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_prchRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_prchRowDeleting(Me, New tbl_prchRowChangeEvent(CType(e.Row,tbl_prchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_prchRow(ByVal row As tbl_prchRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
