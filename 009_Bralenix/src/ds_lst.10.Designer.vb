Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_prch_lstDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_prch_lstRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_prch = New Global.System.Data.DataColumn("id_prch", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_prch)
            Me.columnprch_nb = New Global.System.Data.DataColumn("prch_nb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_nb)
            Me.columnprch_date = New Global.System.Data.DataColumn("prch_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_date)
            Me.columnprch_year = New Global.System.Data.DataColumn("prch_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_year)
            Me.columnprch_due_date = New Global.System.Data.DataColumn("prch_due_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_due_date)
            Me.columnprch_done_date = New Global.System.Data.DataColumn("prch_done_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_done_date)
            Me.columnprch_paid = New Global.System.Data.DataColumn("prch_paid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_paid)
            Me.columnprch_total = New Global.System.Data.DataColumn("prch_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_total)
            Me.columnsupplier = New Global.System.Data.DataColumn("supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupplier)
            Me.columnprch_diff = New Global.System.Data.DataColumn("prch_diff", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_diff)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_prch}, true))
            Me.columnid_prch.AllowDBNull = false
            Me.columnid_prch.Unique = true
            Me.columnid_prch.DefaultValue = CType(0,Integer)
            Me.columnprch_nb.DefaultValue = CType("",String)
            Me.columnprch_nb.MaxLength = 20
            Me.columnprch_date.DefaultValue = CType("",String)
            Me.columnprch_date.MaxLength = 15
            Me.columnprch_year.DefaultValue = CType("",String)
            Me.columnprch_year.MaxLength = 4
            Me.columnprch_due_date.DefaultValue = CType("",String)
            Me.columnprch_due_date.MaxLength = 15
            Me.columnprch_done_date.DefaultValue = CType("",String)
            Me.columnprch_done_date.MaxLength = 15
            Me.columnprch_paid.DefaultValue = CType("",String)
            Me.columnprch_paid.MaxLength = 15
            Me.columnprch_total.DefaultValue = CType(0,Decimal)
            Me.columnsupplier.ReadOnly = true
            Me.columnsupplier.DefaultValue = CType("",String)
            Me.columnsupplier.MaxLength = 101
            Me.columnprch_diff.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_prch_lstRow() As tbl_prch_lstRow
            Return CType(Me.NewRow,tbl_prch_lstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_prch_lstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_prch_lstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_prch_lstRowChanged(Me, New tbl_prch_lstRowChangeEvent(CType(e.Row,tbl_prch_lstRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_prch_lstRowChanging(Me, New tbl_prch_lstRowChangeEvent(CType(e.Row,tbl_prch_lstRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_prch_lstRowDeleted(Me, New tbl_prch_lstRowChangeEvent(CType(e.Row,tbl_prch_lstRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_prch_lstRowDeleting(Me, New tbl_prch_lstRowChangeEvent(CType(e.Row,tbl_prch_lstRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_prch_lstRow(ByVal row As tbl_prch_lstRow)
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
            attribute2.FixedValue = "tbl_prch_lstDataTable"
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
    Partial Public Class tbl_prch_deliveryDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_prch_deliveryRow)
        
        Private columnid_prch As Global.System.Data.DataColumn
        
        Private columnprch_nb As Global.System.Data.DataColumn
        
        Private columnprch_year As Global.System.Data.DataColumn
        
        Private columnprch_due_date As Global.System.Data.DataColumn
        
        Private columnprch_done_date As Global.System.Data.DataColumn
        
        Private columnprch_total As Global.System.Data.DataColumn
        
        Private columnprch_flt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_prch_delivery"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_prch_deliveryRow
            Get
                Return CType(Me.Rows(index),tbl_prch_deliveryRow)
            End Get
        End Property
        
        Public Event tbl_prch_deliveryRowChanging As tbl_prch_deliveryRowChangeEventHandler
        
        Public Event tbl_prch_deliveryRowChanged As tbl_prch_deliveryRowChangeEventHandler
        
        Public Event tbl_prch_deliveryRowDeleting As tbl_prch_deliveryRowChangeEventHandler
        
        Public Event tbl_prch_deliveryRowDeleted As tbl_prch_deliveryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_prch_deliveryRow(ByVal row As tbl_prch_deliveryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_prch_deliveryRow(ByVal id_prch As Integer, ByVal prch_nb As String, ByVal prch_year As String, ByVal prch_due_date As String, ByVal prch_done_date As String, ByVal prch_total As Decimal, ByVal prch_flt As String) As tbl_prch_deliveryRow
            Dim rowtbl_prch_deliveryRow As tbl_prch_deliveryRow = CType(Me.NewRow,tbl_prch_deliveryRow)
            Dim columnValuesArray() As Object = New Object() {id_prch, prch_nb, prch_year, prch_due_date, prch_done_date, prch_total, prch_flt}
            rowtbl_prch_deliveryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_prch_deliveryRow)
            Return rowtbl_prch_deliveryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_prch(ByVal id_prch As Integer) As tbl_prch_deliveryRow
            Return CType(Me.Rows.Find(New Object() {id_prch}),tbl_prch_deliveryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_prch_deliveryDataTable = CType(MyBase.Clone,tbl_prch_deliveryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_prch_deliveryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_prch = MyBase.Columns("id_prch")
            Me.columnprch_nb = MyBase.Columns("prch_nb")
            Me.columnprch_year = MyBase.Columns("prch_year")
            Me.columnprch_due_date = MyBase.Columns("prch_due_date")
            Me.columnprch_done_date = MyBase.Columns("prch_done_date")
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
            Me.columnprch_due_date = New Global.System.Data.DataColumn("prch_due_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_due_date)
            Me.columnprch_done_date = New Global.System.Data.DataColumn("prch_done_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprch_done_date)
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
            Me.columnprch_due_date.DefaultValue = CType("",String)
            Me.columnprch_due_date.MaxLength = 15
            Me.columnprch_done_date.DefaultValue = CType("",String)
            Me.columnprch_done_date.MaxLength = 15
            Me.columnprch_total.DefaultValue = CType(0,Decimal)
            Me.columnprch_flt.DefaultValue = CType("n",String)
            Me.columnprch_flt.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_prch_deliveryRow() As tbl_prch_deliveryRow
            Return CType(Me.NewRow,tbl_prch_deliveryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_prch_deliveryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_prch_deliveryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_prch_deliveryRowChanged(Me, New tbl_prch_deliveryRowChangeEvent(CType(e.Row,tbl_prch_deliveryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_prch_deliveryRowChanging(Me, New tbl_prch_deliveryRowChangeEvent(CType(e.Row,tbl_prch_deliveryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_prch_deliveryRowDeleted(Me, New tbl_prch_deliveryRowChangeEvent(CType(e.Row,tbl_prch_deliveryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_prch_deliveryRowDeleting(Me, New tbl_prch_deliveryRowChangeEvent(CType(e.Row,tbl_prch_deliveryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_prch_deliveryRow(ByVal row As tbl_prch_deliveryRow)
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
            attribute2.FixedValue = "tbl_prch_deliveryDataTable"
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
    Partial Public Class tbl_prch_paidDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_prch_paidRow)
        
        Private columnid_prch As Global.System.Data.DataColumn
        
        Private columnprch_nb As Global.System.Data.DataColumn
        
        Private columnprch_year As Global.System.Data.DataColumn
        
        Private columnprch_done_date As Global.System.Data.DataColumn
        
        Private columnprch_paid As Global.System.Data.DataColumn
        
        Private columnprch_total As Global.System.Data.DataColumn
        
        Private columnprch_flt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_prch_paid"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event tbl_prch_paidRowChanging As tbl_prch_paidRowChangeEventHandler
        
        Public Event tbl_prch_paidRowChanged As tbl_prch_paidRowChangeEventHandler
        
        Public Event tbl_prch_paidRowDeleting As tbl_prch_paidRowChangeEventHandler
        
        Public Event tbl_prch_paidRowDeleted As tbl_prch_paidRowChangeEventHandler
        
    End Class
    
End Class
