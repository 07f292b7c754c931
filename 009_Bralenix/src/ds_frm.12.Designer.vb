Option Strict Off
Option Explicit On

Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_suppDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_suppRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_supp"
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
        Public ReadOnly Property id_suppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_supp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property supp_rdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_rdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property supp_catColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_cat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property supp_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property supp_complColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_compl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property supp_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property supp_webColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_web
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property supp_noteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_note
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_suppRow
            Get
                Return CType(Me.Rows(index),tbl_suppRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_suppRow(ByVal row As tbl_suppRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_suppRow(ByVal supp_rdate As String, ByVal supp_cat As String, ByVal supp_name As String, ByVal supp_compl As String, ByVal supp_status As String, ByVal supp_web As String, ByVal supp_note As String) As tbl_suppRow
            Dim rowtbl_suppRow As tbl_suppRow = CType(Me.NewRow,tbl_suppRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, supp_rdate, supp_cat, supp_name, supp_compl, supp_status, supp_web, supp_note}
            rowtbl_suppRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_suppRow)
            Return rowtbl_suppRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_supp(ByVal id_supp As Integer) As tbl_suppRow
            Return CType(Me.Rows.Find(New Object() {id_supp}),tbl_suppRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_suppDataTable = CType(MyBase.Clone,tbl_suppDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_suppDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_supp = MyBase.Columns("id_supp")
            Me.columnsupp_rdate = MyBase.Columns("supp_rdate")
            Me.columnsupp_cat = MyBase.Columns("supp_cat")
            Me.columnsupp_name = MyBase.Columns("supp_name")
            Me.columnsupp_compl = MyBase.Columns("supp_compl")
            Me.columnsupp_status = MyBase.Columns("supp_status")
            Me.columnsupp_web = MyBase.Columns("supp_web")
            Me.columnsupp_note = MyBase.Columns("supp_note")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_supp = New Global.System.Data.DataColumn("id_supp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_supp)
            Me.columnsupp_rdate = New Global.System.Data.DataColumn("supp_rdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_rdate)
            Me.columnsupp_cat = New Global.System.Data.DataColumn("supp_cat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_cat)
            Me.columnsupp_name = New Global.System.Data.DataColumn("supp_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_name)
            Me.columnsupp_compl = New Global.System.Data.DataColumn("supp_compl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_compl)
            Me.columnsupp_status = New Global.System.Data.DataColumn("supp_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_status)
            Me.columnsupp_web = New Global.System.Data.DataColumn("supp_web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_web)
            Me.columnsupp_note = New Global.System.Data.DataColumn("supp_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_note)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_supp}, true))
            Me.columnid_supp.AutoIncrement = true
            Me.columnid_supp.AutoIncrementSeed = 1 ' 0 means no supplier to the code (id_supp > 0 on cost lines): ids start at 1
            Me.columnid_supp.AllowDBNull = false
            Me.columnid_supp.Unique = true
            Me.columnsupp_rdate.MaxLength = 15
            Me.columnsupp_cat.MaxLength = 1
            Me.columnsupp_name.MaxLength = 50
            Me.columnsupp_compl.MaxLength = 50
            Me.columnsupp_status.MaxLength = 20
            Me.columnsupp_web.MaxLength = 50
            Me.columnsupp_note.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_suppRow() As tbl_suppRow
            Return CType(Me.NewRow,tbl_suppRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_suppRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_suppRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_suppRowChanged(Me, New tbl_suppRowChangeEvent(CType(e.Row,tbl_suppRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_suppRowChanging(Me, New tbl_suppRowChangeEvent(CType(e.Row,tbl_suppRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_suppRowDeleted(Me, New tbl_suppRowChangeEvent(CType(e.Row,tbl_suppRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_suppRowDeleting(Me, New tbl_suppRowChangeEvent(CType(e.Row,tbl_suppRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_suppRow(ByVal row As tbl_suppRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ds_frm = New ds_frm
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
            attribute2.FixedValue = "tbl_suppDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_srvDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_srvRow)
        
        Private columnid_srv As Global.System.Data.DataColumn
        
        Private columnid_supp As Global.System.Data.DataColumn
        
        Private columnsrv_word As Global.System.Data.DataColumn
        
        Private columnsrv_page As Global.System.Data.DataColumn
        
        Private columnsrv_proof As Global.System.Data.DataColumn
        
        Private columnsrv_mini As Global.System.Data.DataColumn
        
        Private columnsrv_hour As Global.System.Data.DataColumn
        
        Private columnsrv_day As Global.System.Data.DataColumn
        
        Private columnsrv_cons As Global.System.Data.DataColumn
        
        Private columnsrv_sim As Global.System.Data.DataColumn
        
        Private columnsrv_judge As Global.System.Data.DataColumn
        
        Private columnsrv_qlt As Global.System.Data.DataColumn
        
        Private columnsrv_note As Global.System.Data.DataColumn
        
        Private columnsrv_id_slng As Global.System.Data.DataColumn
        
        Private columnsrv_id_tlng As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_srv"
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
        Public ReadOnly Property id_srvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_srv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_suppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_supp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_wordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_word
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_pageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_page
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_proofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_proof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_miniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_mini
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_hourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_hour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_dayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_day
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_consColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_cons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_simColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_sim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_judgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_judge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_qltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_qlt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_noteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_note
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_id_slngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_id_slng
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_id_tlngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_id_tlng
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_srvRow
            Get
                Return CType(Me.Rows(index),tbl_srvRow)
            End Get
        End Property
        
        Public Event tbl_srvRowChanging As tbl_srvRowChangeEventHandler
        
        Public Event tbl_srvRowChanged As tbl_srvRowChangeEventHandler
        
        Public Event tbl_srvRowDeleting As tbl_srvRowChangeEventHandler
        
        Public Event tbl_srvRowDeleted As tbl_srvRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_srvRow(ByVal row As tbl_srvRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_srvRow( _
                    ByVal id_supp As Integer,  _
                    ByVal srv_word As Decimal,  _
                    ByVal srv_page As Decimal,  _
                    ByVal srv_proof As Decimal,  _
                    ByVal srv_mini As Decimal,  _
                    ByVal srv_hour As Decimal,  _
                    ByVal srv_day As Decimal,  _
                    ByVal srv_cons As Boolean,  _
                    ByVal srv_sim As Boolean,  _
                    ByVal srv_judge As Boolean,  _
                    ByVal srv_qlt As String,  _
                    ByVal srv_note As String,  _
                    ByVal srv_id_slng As Integer,  _
                    ByVal srv_id_tlng As Integer) As tbl_srvRow
            Dim rowtbl_srvRow As tbl_srvRow = CType(Me.NewRow,tbl_srvRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id_supp, srv_word, srv_page, srv_proof, srv_mini, srv_hour, srv_day, srv_cons, srv_sim, srv_judge, srv_qlt, srv_note, srv_id_slng, srv_id_tlng}
            rowtbl_srvRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_srvRow)
            Return rowtbl_srvRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_srv(ByVal id_srv As Integer) As tbl_srvRow
            Return CType(Me.Rows.Find(New Object() {id_srv}),tbl_srvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_srvDataTable = CType(MyBase.Clone,tbl_srvDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_srvDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_srv = MyBase.Columns("id_srv")
            Me.columnid_supp = MyBase.Columns("id_supp")
            Me.columnsrv_word = MyBase.Columns("srv_word")
            Me.columnsrv_page = MyBase.Columns("srv_page")
            Me.columnsrv_proof = MyBase.Columns("srv_proof")
            Me.columnsrv_mini = MyBase.Columns("srv_mini")
            Me.columnsrv_hour = MyBase.Columns("srv_hour")
            Me.columnsrv_day = MyBase.Columns("srv_day")
            Me.columnsrv_cons = MyBase.Columns("srv_cons")
            Me.columnsrv_sim = MyBase.Columns("srv_sim")
            Me.columnsrv_judge = MyBase.Columns("srv_judge")
            Me.columnsrv_qlt = MyBase.Columns("srv_qlt")
            Me.columnsrv_note = MyBase.Columns("srv_note")
            Me.columnsrv_id_slng = MyBase.Columns("srv_id_slng")
            Me.columnsrv_id_tlng = MyBase.Columns("srv_id_tlng")
        End Sub
        
    End Class
    
End Class
