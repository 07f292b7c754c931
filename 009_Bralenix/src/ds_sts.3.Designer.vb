Option Strict Off
Option Explicit On

Partial Public Class ds_sts
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_sts_ord_qDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_sts_ord_qRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rst_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrst_year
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_sts_ord_qRow
            Get
                Return CType(Me.Rows(index),tbl_sts_ord_qRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_sts_ord_qRow(ByVal row As tbl_sts_ord_qRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_sts_ord_qRow(ByVal rst_nb As Decimal, ByVal rst_total As Decimal, ByVal rst_costs As Decimal, ByVal rst_margin As Decimal, ByVal rst_quarter As String, ByVal rst_year As String) As tbl_sts_ord_qRow
            Dim rowtbl_sts_ord_qRow As tbl_sts_ord_qRow = CType(Me.NewRow,tbl_sts_ord_qRow)
            Dim columnValuesArray() As Object = New Object() {rst_nb, rst_total, rst_costs, rst_margin, rst_quarter, rst_year}
            rowtbl_sts_ord_qRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_sts_ord_qRow)
            Return rowtbl_sts_ord_qRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_sts_ord_qDataTable = CType(MyBase.Clone,tbl_sts_ord_qDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_sts_ord_qDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnrst_nb = MyBase.Columns("rst_nb")
            Me.columnrst_total = MyBase.Columns("rst_total")
            Me.columnrst_costs = MyBase.Columns("rst_costs")
            Me.columnrst_margin = MyBase.Columns("rst_margin")
            Me.columnrst_quarter = MyBase.Columns("rst_quarter")
            Me.columnrst_year = MyBase.Columns("rst_year")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnrst_nb = New Global.System.Data.DataColumn("rst_nb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrst_nb)
            Me.columnrst_total = New Global.System.Data.DataColumn("rst_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrst_total)
            Me.columnrst_costs = New Global.System.Data.DataColumn("rst_costs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrst_costs)
            Me.columnrst_margin = New Global.System.Data.DataColumn("rst_margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrst_margin)
            Me.columnrst_quarter = New Global.System.Data.DataColumn("rst_quarter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrst_quarter)
            Me.columnrst_year = New Global.System.Data.DataColumn("rst_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrst_year)
            Me.columnrst_nb.ReadOnly = true
            Me.columnrst_nb.DefaultValue = CType(0,Decimal)
            Me.columnrst_total.ReadOnly = true
            Me.columnrst_total.DefaultValue = CType(0,Decimal)
            Me.columnrst_costs.ReadOnly = true
            Me.columnrst_costs.DefaultValue = CType(0,Decimal)
            Me.columnrst_margin.ReadOnly = true
            Me.columnrst_margin.DefaultValue = CType(0,Decimal)
            Me.columnrst_quarter.ReadOnly = true
            Me.columnrst_quarter.DefaultValue = CType("",String)
            Me.columnrst_quarter.MaxLength = 4000
            Me.columnrst_year.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_sts_ord_qRow() As tbl_sts_ord_qRow
            Return CType(Me.NewRow,tbl_sts_ord_qRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_sts_ord_qRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_sts_ord_qRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_sts_ord_qRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_sts_ord_qRowChanged(Me, New tbl_sts_ord_qRowChangeEvent(CType(e.Row,tbl_sts_ord_qRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_sts_ord_qRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_sts_ord_qRowChanging(Me, New tbl_sts_ord_qRowChangeEvent(CType(e.Row,tbl_sts_ord_qRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_sts_ord_qRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_sts_ord_qRowDeleted(Me, New tbl_sts_ord_qRowChangeEvent(CType(e.Row,tbl_sts_ord_qRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_sts_ord_qRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_sts_ord_qRowDeleting(Me, New tbl_sts_ord_qRowChangeEvent(CType(e.Row,tbl_sts_ord_qRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_sts_ord_qRow(ByVal row As tbl_sts_ord_qRow)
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
            attribute2.FixedValue = "tbl_sts_ord_qDataTable"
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
    Partial Public Class tbl_sts_ord_glbDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_sts_ord_glbRow)
        
        Private columnord_year As Global.System.Data.DataColumn
        
        Private columnrst_nb As Global.System.Data.DataColumn
        
        Private columnrst_total As Global.System.Data.DataColumn
        
        Private columnrst_costs As Global.System.Data.DataColumn
        
        Private columnrst_margin As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_sts_ord_glb"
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
        Public ReadOnly Property ord_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_year
            End Get
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_sts_ord_glbRow
            Get
                Return CType(Me.Rows(index),tbl_sts_ord_glbRow)
            End Get
        End Property
        
        Public Event tbl_sts_ord_glbRowChanging As tbl_sts_ord_glbRowChangeEventHandler
        
        Public Event tbl_sts_ord_glbRowChanged As tbl_sts_ord_glbRowChangeEventHandler
        
        Public Event tbl_sts_ord_glbRowDeleting As tbl_sts_ord_glbRowChangeEventHandler
        
        Public Event tbl_sts_ord_glbRowDeleted As tbl_sts_ord_glbRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_sts_ord_glbRow(ByVal row As tbl_sts_ord_glbRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_sts_ord_glbRow(ByVal ord_year As String, ByVal rst_nb As Decimal, ByVal rst_total As Decimal, ByVal rst_costs As Decimal, ByVal rst_margin As Decimal) As tbl_sts_ord_glbRow
            Dim rowtbl_sts_ord_glbRow As tbl_sts_ord_glbRow = CType(Me.NewRow,tbl_sts_ord_glbRow)
            Dim columnValuesArray() As Object = New Object() {ord_year, rst_nb, rst_total, rst_costs, rst_margin}
            rowtbl_sts_ord_glbRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_sts_ord_glbRow)
            Return rowtbl_sts_ord_glbRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_sts_ord_glbDataTable = CType(MyBase.Clone,tbl_sts_ord_glbDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_sts_ord_glbDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnord_year = MyBase.Columns("ord_year")
            Me.columnrst_nb = MyBase.Columns("rst_nb")
            Me.columnrst_total = MyBase.Columns("rst_total")
            Me.columnrst_costs = MyBase.Columns("rst_costs")
            Me.columnrst_margin = MyBase.Columns("rst_margin")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnord_year = New Global.System.Data.DataColumn("ord_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_year)
            Me.columnrst_nb = New Global.System.Data.DataColumn("rst_nb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrst_nb)
            Me.columnrst_total = New Global.System.Data.DataColumn("rst_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrst_total)
            Me.columnrst_costs = New Global.System.Data.DataColumn("rst_costs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrst_costs)
            Me.columnrst_margin = New Global.System.Data.DataColumn("rst_margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrst_margin)
            Me.columnord_year.DefaultValue = CType("",String)
            Me.columnord_year.MaxLength = 4
            Me.columnrst_nb.DefaultValue = CType(0,Decimal)
            Me.columnrst_total.DefaultValue = CType(0,Decimal)
            Me.columnrst_costs.DefaultValue = CType(0,Decimal)
            Me.columnrst_margin.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_sts_ord_glbRow() As tbl_sts_ord_glbRow
            Return CType(Me.NewRow,tbl_sts_ord_glbRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_sts_ord_glbRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_sts_ord_glbRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_sts_ord_glbRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_sts_ord_glbRowChanged(Me, New tbl_sts_ord_glbRowChangeEvent(CType(e.Row,tbl_sts_ord_glbRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_sts_ord_glbRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_sts_ord_glbRowChanging(Me, New tbl_sts_ord_glbRowChangeEvent(CType(e.Row,tbl_sts_ord_glbRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_sts_ord_glbRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_sts_ord_glbRowDeleted(Me, New tbl_sts_ord_glbRowChangeEvent(CType(e.Row,tbl_sts_ord_glbRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_sts_ord_glbRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_sts_ord_glbRowDeleting(Me, New tbl_sts_ord_glbRowChangeEvent(CType(e.Row,tbl_sts_ord_glbRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_sts_ord_glbRow(ByVal row As tbl_sts_ord_glbRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
