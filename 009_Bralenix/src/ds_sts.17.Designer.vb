Option Strict Off
Option Explicit On

Partial Public Class ds_sts
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_sts_ord_m_1DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_sts_ord_m_1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_sts_ord_m_1Row(ByVal rst_nb As Integer, ByVal rst_total As Decimal, ByVal rst_costs As Decimal, ByVal rst_margin As Decimal, ByVal rst_year As String, ByVal rst_month As String) As tbl_sts_ord_m_1Row
            Dim rowtbl_sts_ord_m_1Row As tbl_sts_ord_m_1Row = CType(Me.NewRow,tbl_sts_ord_m_1Row)
            Dim columnValuesArray() As Object = New Object() {rst_nb, rst_total, rst_costs, rst_margin, rst_year, rst_month}
            rowtbl_sts_ord_m_1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_sts_ord_m_1Row)
            Return rowtbl_sts_ord_m_1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_sts_ord_m_1DataTable = CType(MyBase.Clone,tbl_sts_ord_m_1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_sts_ord_m_1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnrst_nb = MyBase.Columns("rst_nb")
            Me.columnrst_total = MyBase.Columns("rst_total")
            Me.columnrst_costs = MyBase.Columns("rst_costs")
            Me.columnrst_margin = MyBase.Columns("rst_margin")
            Me.columnrst_year = MyBase.Columns("rst_year")
            Me.columnrst_month = MyBase.Columns("rst_month")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnrst_nb = New Global.System.Data.DataColumn("rst_nb", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrst_nb)
            Me.columnrst_total = New Global.System.Data.DataColumn("rst_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrst_total)
            Me.columnrst_costs = New Global.System.Data.DataColumn("rst_costs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrst_costs)
            Me.columnrst_margin = New Global.System.Data.DataColumn("rst_margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrst_margin)
            Me.columnrst_year = New Global.System.Data.DataColumn("rst_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrst_year)
            Me.columnrst_month = New Global.System.Data.DataColumn("rst_month", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrst_month)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnrst_month}, false))
            Me.columnrst_nb.ReadOnly = true
            Me.columnrst_nb.DefaultValue = CType(0,Integer)
            Me.columnrst_total.ReadOnly = true
            Me.columnrst_total.DefaultValue = CType(0,Decimal)
            Me.columnrst_costs.ReadOnly = true
            Me.columnrst_costs.DefaultValue = CType(0,Decimal)
            Me.columnrst_margin.ReadOnly = true
            Me.columnrst_margin.DefaultValue = CType(0,Decimal)
            Me.columnrst_year.ReadOnly = true
            Me.columnrst_year.MaxLength = 4
            Me.columnrst_month.Unique = true
            Me.columnrst_month.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_sts_ord_m_1Row() As tbl_sts_ord_m_1Row
            Return CType(Me.NewRow,tbl_sts_ord_m_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_sts_ord_m_1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_sts_ord_m_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_sts_ord_m_1RowChanged(Me, New tbl_sts_ord_m_1RowChangeEvent(CType(e.Row,tbl_sts_ord_m_1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_sts_ord_m_1RowChanging(Me, New tbl_sts_ord_m_1RowChangeEvent(CType(e.Row,tbl_sts_ord_m_1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_sts_ord_m_1RowDeleted(Me, New tbl_sts_ord_m_1RowChangeEvent(CType(e.Row,tbl_sts_ord_m_1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_sts_ord_m_1RowDeleting(Me, New tbl_sts_ord_m_1RowChangeEvent(CType(e.Row,tbl_sts_ord_m_1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_sts_ord_m_1Row(ByVal row As tbl_sts_ord_m_1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ds_sts = New ds_sts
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
            attribute2.FixedValue = "tbl_sts_ord_m_1DataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_sts_ord_mRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_sts_ord_m As tbl_sts_ord_mDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_sts_ord_m = CType(Me.Table,tbl_sts_ord_mDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_nb() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_m.rst_nbColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_nb' in table 'tbl_sts_ord_m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_m.rst_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_m.rst_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_total' in table 'tbl_sts_ord_m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_m.rst_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_costs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_m.rst_costsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_costs' in table 'tbl_sts_ord_m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_m.rst_costsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_m.rst_marginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_margin' in table 'tbl_sts_ord_m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_m.rst_marginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_m.rst_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_year' in table 'tbl_sts_ord_m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_m.rst_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_month() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_m.rst_monthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_month' in table 'tbl_sts_ord_m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_m.rst_monthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_m.rst_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_nbNull()
            Me(Me.tabletbl_sts_ord_m.rst_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_m.rst_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_totalNull()
            Me(Me.tabletbl_sts_ord_m.rst_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_costsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_m.rst_costsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_costsNull()
            Me(Me.tabletbl_sts_ord_m.rst_costsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_marginNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_m.rst_marginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_marginNull()
            Me(Me.tabletbl_sts_ord_m.rst_marginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_m.rst_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_yearNull()
            Me(Me.tabletbl_sts_ord_m.rst_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_monthNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_m.rst_monthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_monthNull()
            Me(Me.tabletbl_sts_ord_m.rst_monthColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_sts_ord_qRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_sts_ord_q As tbl_sts_ord_qDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_sts_ord_q = CType(Me.Table,tbl_sts_ord_qDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_nb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_q.rst_nbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_nb' in table 'tbl_sts_ord_q' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_q.rst_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_q.rst_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_total' in table 'tbl_sts_ord_q' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_q.rst_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_costs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_q.rst_costsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_costs' in table 'tbl_sts_ord_q' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_q.rst_costsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_q.rst_marginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_margin' in table 'tbl_sts_ord_q' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_q.rst_marginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_quarter() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_q.rst_quarterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_quarter' in table 'tbl_sts_ord_q' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_q.rst_quarterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_q.rst_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_year' in table 'tbl_sts_ord_q' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_q.rst_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_q.rst_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_nbNull()
            Me(Me.tabletbl_sts_ord_q.rst_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_q.rst_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_totalNull()
            Me(Me.tabletbl_sts_ord_q.rst_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_costsNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_q.rst_costsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_costsNull()
            Me(Me.tabletbl_sts_ord_q.rst_costsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_marginNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_q.rst_marginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_marginNull()
            Me(Me.tabletbl_sts_ord_q.rst_marginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_quarterNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_q.rst_quarterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_quarterNull()
            Me(Me.tabletbl_sts_ord_q.rst_quarterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_q.rst_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_yearNull()
            Me(Me.tabletbl_sts_ord_q.rst_yearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_sts_ord_glbRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_sts_ord_glb As tbl_sts_ord_glbDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_sts_ord_glb = CType(Me.Table,tbl_sts_ord_glbDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ord_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_glb.ord_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ord_year' in table 'tbl_sts_ord_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_glb.ord_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_nb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_glb.rst_nbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_nb' in table 'tbl_sts_ord_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_glb.rst_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_glb.rst_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_total' in table 'tbl_sts_ord_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_glb.rst_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_costs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_glb.rst_costsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_costs' in table 'tbl_sts_ord_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_glb.rst_costsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rst_margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_ord_glb.rst_marginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rst_margin' in table 'tbl_sts_ord_glb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_ord_glb.rst_marginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_glb.ord_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_yearNull()
            Me(Me.tabletbl_sts_ord_glb.ord_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrst_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_ord_glb.rst_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrst_nbNull()
            Me(Me.tabletbl_sts_ord_glb.rst_nbColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
