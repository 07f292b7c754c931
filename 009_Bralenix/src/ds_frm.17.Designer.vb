Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_mailDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_mailRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_mailRow(ByVal id_cust As Integer, ByVal id_supp As Integer, ByVal mail As String, ByVal mail_inf As String) As tbl_mailRow
            Dim rowtbl_mailRow As tbl_mailRow = CType(Me.NewRow,tbl_mailRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id_cust, id_supp, mail, mail_inf}
            rowtbl_mailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_mailRow)
            Return rowtbl_mailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_mail(ByVal id_mail As Integer) As tbl_mailRow
            Return CType(Me.Rows.Find(New Object() {id_mail}),tbl_mailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_mailDataTable = CType(MyBase.Clone,tbl_mailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_mailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_mail = MyBase.Columns("id_mail")
            Me.columnid_cust = MyBase.Columns("id_cust")
            Me.columnid_supp = MyBase.Columns("id_supp")
            Me.columnmail = MyBase.Columns("mail")
            Me.columnmail_inf = MyBase.Columns("mail_inf")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_mail = New Global.System.Data.DataColumn("id_mail", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_mail)
            Me.columnid_cust = New Global.System.Data.DataColumn("id_cust", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cust)
            Me.columnid_supp = New Global.System.Data.DataColumn("id_supp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_supp)
            Me.columnmail = New Global.System.Data.DataColumn("mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmail)
            Me.columnmail_inf = New Global.System.Data.DataColumn("mail_inf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmail_inf)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_mail}, true))
            Me.columnid_mail.AutoIncrement = true
            Me.columnid_mail.AutoIncrementSeed = 1 ' 0 means none to the code (sub_pmfe): ids start at 1, as SQL Server Compact's identity
            Me.columnid_mail.AllowDBNull = false
            Me.columnid_mail.Unique = true
            Me.columnid_cust.AllowDBNull = false
            Me.columnid_cust.DefaultValue = CType(0,Integer)
            Me.columnid_supp.AllowDBNull = false
            Me.columnid_supp.DefaultValue = CType(0,Integer)
            Me.columnmail.DefaultValue = ""
            Me.columnmail.MaxLength = 50
            Me.columnmail_inf.DefaultValue = ""
            Me.columnmail_inf.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_mailRow() As tbl_mailRow
            Return CType(Me.NewRow,tbl_mailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_mailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_mailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_mailRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_mailRowChanged(Me, New tbl_mailRowChangeEvent(CType(e.Row,tbl_mailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_mailRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_mailRowChanging(Me, New tbl_mailRowChangeEvent(CType(e.Row,tbl_mailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_mailRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_mailRowDeleted(Me, New tbl_mailRowChangeEvent(CType(e.Row,tbl_mailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_mailRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_mailRowDeleting(Me, New tbl_mailRowChangeEvent(CType(e.Row,tbl_mailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_mailRow(ByVal row As tbl_mailRow)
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
            attribute2.FixedValue = "tbl_mailDataTable"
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
    Public Class tbl_dtlDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_dtlRow)
        
        Private columnid_dtl As Global.System.Data.DataColumn
        
        Private columnid_ord As Global.System.Data.DataColumn
        
        Private columnid_inv As Global.System.Data.DataColumn
        
        Private columnid_est As Global.System.Data.DataColumn
        
        Private columnid_cat As Global.System.Data.DataColumn
        
        Private columnid_lng_s As Global.System.Data.DataColumn
        
        Private columnid_lng_t As Global.System.Data.DataColumn
        
        Private columndtl_rate As Global.System.Data.DataColumn
        
        Private columndtl_qty As Global.System.Data.DataColumn
        
        Private columndtl_total As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_dtl"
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
        Public ReadOnly Property id_dtlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_dtl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_ordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_ord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_invColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_inv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_estColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_est
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_catColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_cat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_lng_sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_lng_s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_lng_tColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_lng_t
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtl_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtl_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtl_qtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtl_qty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtl_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtl_total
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_dtlRow
            Get
                Return CType(Me.Rows(index),tbl_dtlRow)
            End Get
        End Property
        
        Public Event tbl_dtlRowChanging As tbl_dtlRowChangeEventHandler
        
        Public Event tbl_dtlRowChanged As tbl_dtlRowChangeEventHandler
        
        Public Event tbl_dtlRowDeleting As tbl_dtlRowChangeEventHandler
        
        Public Event tbl_dtlRowDeleted As tbl_dtlRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_dtlRow(ByVal row As tbl_dtlRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_dtlRow(ByVal id_ord As Integer, ByVal id_inv As Integer, ByVal id_est As Integer, ByVal id_cat As Integer, ByVal id_lng_s As Integer, ByVal id_lng_t As Integer, ByVal dtl_rate As Decimal, ByVal dtl_qty As Decimal, ByVal dtl_total As Decimal) As tbl_dtlRow
            Dim rowtbl_dtlRow As tbl_dtlRow = CType(Me.NewRow,tbl_dtlRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id_ord, id_inv, id_est, id_cat, id_lng_s, id_lng_t, dtl_rate, dtl_qty, dtl_total}
            rowtbl_dtlRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_dtlRow)
            Return rowtbl_dtlRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_dtl(ByVal id_dtl As Integer) As tbl_dtlRow
            Return CType(Me.Rows.Find(New Object() {id_dtl}),tbl_dtlRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_dtlDataTable = CType(MyBase.Clone,tbl_dtlDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_dtlDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_dtl = MyBase.Columns("id_dtl")
            Me.columnid_ord = MyBase.Columns("id_ord")
            Me.columnid_inv = MyBase.Columns("id_inv")
            Me.columnid_est = MyBase.Columns("id_est")
            Me.columnid_cat = MyBase.Columns("id_cat")
            Me.columnid_lng_s = MyBase.Columns("id_lng_s")
            Me.columnid_lng_t = MyBase.Columns("id_lng_t")
            Me.columndtl_rate = MyBase.Columns("dtl_rate")
            Me.columndtl_qty = MyBase.Columns("dtl_qty")
            Me.columndtl_total = MyBase.Columns("dtl_total")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_dtl = New Global.System.Data.DataColumn("id_dtl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_dtl)
            Me.columnid_ord = New Global.System.Data.DataColumn("id_ord", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_ord)
            Me.columnid_inv = New Global.System.Data.DataColumn("id_inv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_inv)
            Me.columnid_est = New Global.System.Data.DataColumn("id_est", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_est)
            Me.columnid_cat = New Global.System.Data.DataColumn("id_cat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cat)
            Me.columnid_lng_s = New Global.System.Data.DataColumn("id_lng_s", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_lng_s)
            Me.columnid_lng_t = New Global.System.Data.DataColumn("id_lng_t", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_lng_t)
            Me.columndtl_rate = New Global.System.Data.DataColumn("dtl_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtl_rate)
            Me.columndtl_qty = New Global.System.Data.DataColumn("dtl_qty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtl_qty)
            Me.columndtl_total = New Global.System.Data.DataColumn("dtl_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtl_total)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_dtl}, true))
            Me.columnid_dtl.AutoIncrement = true
            Me.columnid_dtl.AllowDBNull = false
            Me.columnid_dtl.Unique = true
            Me.columnid_ord.AllowDBNull = false
            Me.columnid_ord.DefaultValue = CType(0,Integer)
            Me.columnid_inv.AllowDBNull = false
            Me.columnid_inv.DefaultValue = CType(0,Integer)
            Me.columnid_est.AllowDBNull = false
            Me.columnid_est.DefaultValue = CType(0,Integer)
            Me.columnid_cat.AllowDBNull = false
            Me.columnid_cat.DefaultValue = CType(0,Integer)
            Me.columnid_lng_s.AllowDBNull = false
            Me.columnid_lng_s.DefaultValue = CType(0,Integer)
            Me.columnid_lng_t.AllowDBNull = false
            Me.columnid_lng_t.DefaultValue = CType(0,Integer)
            Me.columndtl_rate.DefaultValue = CType(0,Decimal)
            Me.columndtl_qty.DefaultValue = CType(0,Decimal)
            Me.columndtl_total.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_dtlRow() As tbl_dtlRow
            Return CType(Me.NewRow,tbl_dtlRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_dtlRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_dtlRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_dtlRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_dtlRowChanged(Me, New tbl_dtlRowChangeEvent(CType(e.Row,tbl_dtlRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_dtlRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_dtlRowChanging(Me, New tbl_dtlRowChangeEvent(CType(e.Row,tbl_dtlRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_dtlRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_dtlRowDeleted(Me, New tbl_dtlRowChangeEvent(CType(e.Row,tbl_dtlRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_dtlRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_dtlRowDeleting(Me, New tbl_dtlRowChangeEvent(CType(e.Row,tbl_dtlRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_dtlRow(ByVal row As tbl_dtlRow)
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
            attribute2.FixedValue = "tbl_dtlDataTable"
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
    
End Class
