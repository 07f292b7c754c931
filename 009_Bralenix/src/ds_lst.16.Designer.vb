Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_vat_dclr_qDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_vat_dclr_qRow)
        
        Public Event tbl_vat_dclr_qRowChanging As tbl_vat_dclr_qRowChangeEventHandler
        
        Public Event tbl_vat_dclr_qRowChanged As tbl_vat_dclr_qRowChangeEventHandler
        
        Public Event tbl_vat_dclr_qRowDeleting As tbl_vat_dclr_qRowChangeEventHandler
        
        Public Event tbl_vat_dclr_qRowDeleted As tbl_vat_dclr_qRowChangeEventHandler
        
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
        Public ReadOnly Property vat_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_baseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_base
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_rate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_vat_dclr_qRow
            Get
                Return CType(Me.Rows(index),tbl_vat_dclr_qRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_vat_dclr_qRow(ByVal row As tbl_vat_dclr_qRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_vat_dclr_qRow(ByVal vat_period As String, ByVal vat_base As Decimal, ByVal vat_year As String, ByVal vat_rate As Decimal) As tbl_vat_dclr_qRow
            Dim rowtbl_vat_dclr_qRow As tbl_vat_dclr_qRow = CType(Me.NewRow,tbl_vat_dclr_qRow)
            Dim columnValuesArray() As Object = New Object() {vat_period, vat_base, vat_year, vat_rate}
            rowtbl_vat_dclr_qRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_vat_dclr_qRow)
            Return rowtbl_vat_dclr_qRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_vat_dclr_qDataTable = CType(MyBase.Clone,tbl_vat_dclr_qDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_vat_dclr_qDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnvat_period = MyBase.Columns("vat_period")
            Me.columnvat_base = MyBase.Columns("vat_base")
            Me.columnvat_year = MyBase.Columns("vat_year")
            Me.columnvat_rate = MyBase.Columns("vat_rate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnvat_period = New Global.System.Data.DataColumn("vat_period", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_period)
            Me.columnvat_base = New Global.System.Data.DataColumn("vat_base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_base)
            Me.columnvat_year = New Global.System.Data.DataColumn("vat_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_year)
            Me.columnvat_rate = New Global.System.Data.DataColumn("vat_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_rate)
            Me.columnvat_period.ReadOnly = true
            Me.columnvat_period.DefaultValue = CType("",String)
            Me.columnvat_period.MaxLength = 4000
            Me.columnvat_base.ReadOnly = true
            Me.columnvat_base.DefaultValue = CType(0,Decimal)
            Me.columnvat_year.ReadOnly = true
            Me.columnvat_year.DefaultValue = CType("",String)
            Me.columnvat_year.MaxLength = 4000
            Me.columnvat_rate.AllowDBNull = false
            Me.columnvat_rate.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_vat_dclr_qRow() As tbl_vat_dclr_qRow
            Return CType(Me.NewRow,tbl_vat_dclr_qRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_vat_dclr_qRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_vat_dclr_qRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_vat_dclr_qRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_vat_dclr_qRowChanged(Me, New tbl_vat_dclr_qRowChangeEvent(CType(e.Row,tbl_vat_dclr_qRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_vat_dclr_qRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_vat_dclr_qRowChanging(Me, New tbl_vat_dclr_qRowChangeEvent(CType(e.Row,tbl_vat_dclr_qRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_vat_dclr_qRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_vat_dclr_qRowDeleted(Me, New tbl_vat_dclr_qRowChangeEvent(CType(e.Row,tbl_vat_dclr_qRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_vat_dclr_qRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_vat_dclr_qRowDeleting(Me, New tbl_vat_dclr_qRowChangeEvent(CType(e.Row,tbl_vat_dclr_qRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_vat_dclr_qRow(ByVal row As tbl_vat_dclr_qRow)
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
            attribute2.FixedValue = "tbl_vat_dclr_qDataTable"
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
    Partial Public Class tbl_vat_dclr_mDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_vat_dclr_mRow)
        
        Private columnvat_base As Global.System.Data.DataColumn
        
        Private columnvat_year As Global.System.Data.DataColumn
        
        Private columnvat_rate As Global.System.Data.DataColumn
        
        Private columnvat_period As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_vat_dclr_m"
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
        Public ReadOnly Property vat_baseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_base
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_period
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_vat_dclr_mRow
            Get
                Return CType(Me.Rows(index),tbl_vat_dclr_mRow)
            End Get
        End Property
        
        Public Event tbl_vat_dclr_mRowChanging As tbl_vat_dclr_mRowChangeEventHandler
        
        Public Event tbl_vat_dclr_mRowChanged As tbl_vat_dclr_mRowChangeEventHandler
        
        Public Event tbl_vat_dclr_mRowDeleting As tbl_vat_dclr_mRowChangeEventHandler
        
        Public Event tbl_vat_dclr_mRowDeleted As tbl_vat_dclr_mRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_vat_dclr_mRow(ByVal row As tbl_vat_dclr_mRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_vat_dclr_mRow(ByVal vat_base As Decimal, ByVal vat_year As String, ByVal vat_rate As Decimal, ByVal vat_period As Integer) As tbl_vat_dclr_mRow
            Dim rowtbl_vat_dclr_mRow As tbl_vat_dclr_mRow = CType(Me.NewRow,tbl_vat_dclr_mRow)
            Dim columnValuesArray() As Object = New Object() {vat_base, vat_year, vat_rate, vat_period}
            rowtbl_vat_dclr_mRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_vat_dclr_mRow)
            Return rowtbl_vat_dclr_mRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_vat_dclr_mDataTable = CType(MyBase.Clone,tbl_vat_dclr_mDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_vat_dclr_mDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnvat_base = MyBase.Columns("vat_base")
            Me.columnvat_year = MyBase.Columns("vat_year")
            Me.columnvat_rate = MyBase.Columns("vat_rate")
            Me.columnvat_period = MyBase.Columns("vat_period")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnvat_base = New Global.System.Data.DataColumn("vat_base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_base)
            Me.columnvat_year = New Global.System.Data.DataColumn("vat_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_year)
            Me.columnvat_rate = New Global.System.Data.DataColumn("vat_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_rate)
            Me.columnvat_period = New Global.System.Data.DataColumn("vat_period", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_period)
            Me.columnvat_base.ReadOnly = true
            Me.columnvat_base.DefaultValue = CType(0,Decimal)
            Me.columnvat_year.ReadOnly = true
            Me.columnvat_year.DefaultValue = CType("",String)
            Me.columnvat_year.MaxLength = 4000
            Me.columnvat_rate.AllowDBNull = false
            Me.columnvat_rate.DefaultValue = CType(0,Decimal)
            Me.columnvat_period.ReadOnly = true
            Me.columnvat_period.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_vat_dclr_mRow() As tbl_vat_dclr_mRow
            Return CType(Me.NewRow,tbl_vat_dclr_mRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_vat_dclr_mRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_vat_dclr_mRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_vat_dclr_mRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_vat_dclr_mRowChanged(Me, New tbl_vat_dclr_mRowChangeEvent(CType(e.Row,tbl_vat_dclr_mRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_vat_dclr_mRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_vat_dclr_mRowChanging(Me, New tbl_vat_dclr_mRowChangeEvent(CType(e.Row,tbl_vat_dclr_mRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_vat_dclr_mRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_vat_dclr_mRowDeleted(Me, New tbl_vat_dclr_mRowChangeEvent(CType(e.Row,tbl_vat_dclr_mRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_vat_dclr_mRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_vat_dclr_mRowDeleting(Me, New tbl_vat_dclr_mRowChangeEvent(CType(e.Row,tbl_vat_dclr_mRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_vat_dclr_mRow(ByVal row As tbl_vat_dclr_mRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
