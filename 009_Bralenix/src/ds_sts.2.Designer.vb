Option Strict Off
Option Explicit On

Partial Public Class ds_sts
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ds_sts"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ds_sts.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl_sts_ord_m = New tbl_sts_ord_mDataTable()
        MyBase.Tables.Add(Me.tabletbl_sts_ord_m)
        Me.tabletbl_sts_ord_q = New tbl_sts_ord_qDataTable()
        MyBase.Tables.Add(Me.tabletbl_sts_ord_q)
        Me.tabletbl_sts_ord_glb = New tbl_sts_ord_glbDataTable()
        MyBase.Tables.Add(Me.tabletbl_sts_ord_glb)
        Me.tabletbl_sts_cust = New tbl_sts_custDataTable()
        MyBase.Tables.Add(Me.tabletbl_sts_cust)
        Me.tabletbl_sts_cust_glb = New tbl_sts_cust_glbDataTable()
        MyBase.Tables.Add(Me.tabletbl_sts_cust_glb)
        Me.tabletbl_sts_lng_s = New tbl_sts_lng_sDataTable()
        MyBase.Tables.Add(Me.tabletbl_sts_lng_s)
        Me.tabletbl_sts_lng_t = New tbl_sts_lng_tDataTable()
        MyBase.Tables.Add(Me.tabletbl_sts_lng_t)
        Me.tabletbl_sts_cat = New tbl_sts_catDataTable()
        MyBase.Tables.Add(Me.tabletbl_sts_cat)
        Me.tabletbl_sts_lng_cmb = New tbl_sts_lng_cmbDataTable()
        MyBase.Tables.Add(Me.tabletbl_sts_lng_cmb)
        Me.tabletbl_sts_lng_cmb_glb = New tbl_sts_lng_cmb_glbDataTable()
        MyBase.Tables.Add(Me.tabletbl_sts_lng_cmb_glb)
        Me.tabletbl_sts_cat_glb = New tbl_sts_cat_glbDataTable()
        MyBase.Tables.Add(Me.tabletbl_sts_cat_glb)
        Me.tabletbl_sts_ord_adv = New tbl_sts_ord_advDataTable()
        MyBase.Tables.Add(Me.tabletbl_sts_ord_adv)
        Me.tabletbl_sts_ord_adv_1 = New tbl_sts_ord_adv_1DataTable()
        MyBase.Tables.Add(Me.tabletbl_sts_ord_adv_1)
        Me.tabletbl_sts_lng_s_glb = New tbl_sts_lng_s_glbDataTable()
        MyBase.Tables.Add(Me.tabletbl_sts_lng_s_glb)
        Me.tabletbl_sts_lng_t_glb = New tbl_sts_lng_t_glbDataTable()
        MyBase.Tables.Add(Me.tabletbl_sts_lng_t_glb)
        Me.tabletbl_test = New tbl_testDataTable()
        MyBase.Tables.Add(Me.tabletbl_test)
        Me.tabletbl_sts_ord_m_1 = New tbl_sts_ord_m_1DataTable()
        MyBase.Tables.Add(Me.tabletbl_sts_ord_m_1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_sts_ord_m() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_sts_ord_q() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_sts_ord_glb() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_sts_cust() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_sts_cust_glb() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_sts_lng_s() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_sts_lng_t() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_sts_cat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_sts_lng_cmb() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_sts_lng_cmb_glb() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_sts_cat_glb() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_sts_ord_adv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_sts_ord_adv_1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_sts_lng_s_glb() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_sts_lng_t_glb() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_test() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_sts_ord_m_1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ds_sts = New ds_sts()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tbl_sts_ord_mDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_sts_ord_mRow)
        
        Private columnrst_nb As Global.System.Data.DataColumn
        
        Private columnrst_total As Global.System.Data.DataColumn
        
        Private columnrst_costs As Global.System.Data.DataColumn
        
        Private columnrst_margin As Global.System.Data.DataColumn
        
        Private columnrst_year As Global.System.Data.DataColumn
        
        Private columnrst_month As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_sts_ord_m"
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
        Public ReadOnly Property rst_nbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrst_nb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rst_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrst_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rst_costsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrst_costs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rst_marginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrst_margin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rst_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrst_year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rst_monthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrst_month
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_sts_ord_mRow
            Get
                Return CType(Me.Rows(index),tbl_sts_ord_mRow)
            End Get
        End Property
        
        Public Event tbl_sts_ord_mRowChanging As tbl_sts_ord_mRowChangeEventHandler
        
        Public Event tbl_sts_ord_mRowChanged As tbl_sts_ord_mRowChangeEventHandler
        
        Public Event tbl_sts_ord_mRowDeleting As tbl_sts_ord_mRowChangeEventHandler
        
        Public Event tbl_sts_ord_mRowDeleted As tbl_sts_ord_mRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_sts_ord_mRow(ByVal row As tbl_sts_ord_mRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_sts_ord_mRow(ByVal rst_nb As Integer, ByVal rst_total As Decimal, ByVal rst_costs As Decimal, ByVal rst_margin As Decimal, ByVal rst_year As String, ByVal rst_month As String) As tbl_sts_ord_mRow
            Dim rowtbl_sts_ord_mRow As tbl_sts_ord_mRow = CType(Me.NewRow,tbl_sts_ord_mRow)
            Dim columnValuesArray() As Object = New Object() {rst_nb, rst_total, rst_costs, rst_margin, rst_year, rst_month}
            rowtbl_sts_ord_mRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_sts_ord_mRow)
            Return rowtbl_sts_ord_mRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_sts_ord_mDataTable = CType(MyBase.Clone,tbl_sts_ord_mDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_sts_ord_mDataTable()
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
        Public Function Newtbl_sts_ord_mRow() As tbl_sts_ord_mRow
            Return CType(Me.NewRow,tbl_sts_ord_mRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_sts_ord_mRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_sts_ord_mRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_sts_ord_mRowChanged(Me, New tbl_sts_ord_mRowChangeEvent(CType(e.Row,tbl_sts_ord_mRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_sts_ord_mRowChanging(Me, New tbl_sts_ord_mRowChangeEvent(CType(e.Row,tbl_sts_ord_mRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_sts_ord_mRowDeleted(Me, New tbl_sts_ord_mRowChangeEvent(CType(e.Row,tbl_sts_ord_mRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_sts_ord_mRowDeleting(Me, New tbl_sts_ord_mRowChangeEvent(CType(e.Row,tbl_sts_ord_mRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_sts_ord_mRow(ByVal row As tbl_sts_ord_mRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ds_sts = New ds_sts()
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
            attribute2.FixedValue = "tbl_sts_ord_mDataTable"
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
        
        Private Sub tbl_sts_ord_mDataTable_tbl_sts_ord_mRowChanging(ByVal sender As Object, ByVal e As tbl_sts_ord_mRowChangeEvent) Handles Me.tbl_sts_ord_mRowChanging
            
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_sts_ord_qDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_sts_ord_qRow)
        
        Private columnrst_nb As Global.System.Data.DataColumn
        
        Private columnrst_total As Global.System.Data.DataColumn
        
        Private columnrst_costs As Global.System.Data.DataColumn
        
        Private columnrst_margin As Global.System.Data.DataColumn
        
        Private columnrst_quarter As Global.System.Data.DataColumn
        
        Private columnrst_year As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_sts_ord_q"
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
        Public ReadOnly Property rst_nbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrst_nb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rst_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrst_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rst_costsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrst_costs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rst_marginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrst_margin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rst_quarterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrst_quarter
            End Get
        End Property
        
        Public Event tbl_sts_ord_qRowChanging As tbl_sts_ord_qRowChangeEventHandler
        
        Public Event tbl_sts_ord_qRowChanged As tbl_sts_ord_qRowChangeEventHandler
        
        Public Event tbl_sts_ord_qRowDeleting As tbl_sts_ord_qRowChangeEventHandler
        
        Public Event tbl_sts_ord_qRowDeleted As tbl_sts_ord_qRowChangeEventHandler
        
    End Class
    
End Class
