' Provides two strongly typed DataTable classes inside the ds_frm DataSet. One has ten numeric
' detail columns keyed by an auto-incremented id_dtl_cst, and the other has two 50-character
' string columns keyed by an auto-incremented id_appli_leg. Each table builds its columns in
' InitClass when made with the parameterless constructor; InitVars rebinds the private column
' fields by name after deserialization or cloning, so the typed properties keep pointing at the
' table's real columns. NewRow goes through NewRowFromBuilder, so rows these tables create are
' typed rows, and the FindBy methods rely on the unique constraint that is marked as primary key.
Partial Class ds_frm
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed table for detail rows. Six Integer id columns reject DBNull and default to 0, then
    ''' come Decimal rate, quantity and total columns that default to 0 but may hold DBNull. The
    ''' order in which InitClass adds the columns is the order that the value array in
    ''' Addtbl_dtl_cstRow must follow.
    ''' </summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tbl_dtl_cstDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_dtl_cstRow)
        
        ''' <summary>
        ''' Column fields are set by InitClass on a fresh table or by InitVars on a deserialized or
        ''' cloned one; the public Column properties only return them.
        ''' </summary>
        Private columnid_dtl_cst As Global.System.Data.DataColumn
        
        Private columnid_ord As Global.System.Data.DataColumn
        
        Private columnid_prch As Global.System.Data.DataColumn
        
        Private columnid_supp As Global.System.Data.DataColumn
        
        Private columnid_cat As Global.System.Data.DataColumn
        
        Private columnid_lng_s As Global.System.Data.DataColumn
        
        Private columnid_lng_t As Global.System.Data.DataColumn
        
        Private columndtl_rate As Global.System.Data.DataColumn
        
        Private columndtl_qty As Global.System.Data.DataColumn
        
        Private columndtl_total As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before any columns are built; the DataSet and its XML schema
            ' know the table by this name.
            Me.TableName = "tbl_dtl_cst"
            ' BeginInit and EndInit bracket the column and constraint setup done by InitClass, so
            ' the table is marked as initializing while its schema is assembled.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet's value; otherwise the table keeps inheriting them from the DataSet it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects both named
            ' fr-BE count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitVars then binds the private fields to those restored columns by name, which is
            ' the job InitClass does for a new table.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_dtl_cstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_dtl_cst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_ordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_ord
            End Get
        End Property
        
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
                ' Counts every entry in Rows, including rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_dtl_cstRow
            Get
                ' Throws IndexOutOfRangeException for an index outside 0 to Count-1. The cast
                ' works because this table creates its rows through NewRowFromBuilder.
                Return CType(Me.Rows(index),tbl_dtl_cstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These are typed counterparts of the base row events. The On overrides below raise them
        ''' after the base handlers have run.
        ''' </summary>
        Public Event tbl_dtl_cstRowChanging As tbl_dtl_cstRowChangeEventHandler
        
        Public Event tbl_dtl_cstRowChanged As tbl_dtl_cstRowChangeEventHandler
        
        Public Event tbl_dtl_cstRowDeleting As tbl_dtl_cstRowChangeEventHandler
        
        Public Event tbl_dtl_cstRowDeleted As tbl_dtl_cstRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_dtl_cstRow(ByVal row As tbl_dtl_cstRow)
            ' The row must be detached and created by this table, for example through
            ' Newtbl_dtl_cstRow. Adding it enforces AllowDBNull and the unique constraint on
            ' id_dtl_cst.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_dtl_cstRow(ByVal id_ord As Integer, ByVal id_prch As Integer, ByVal id_supp As Integer, ByVal id_cat As Integer, ByVal id_lng_s As Integer, ByVal id_lng_t As Integer, ByVal dtl_rate As Decimal, ByVal dtl_qty As Decimal, ByVal dtl_total As Decimal) As tbl_dtl_cstRow
            Dim rowtbl_dtl_cstRow As tbl_dtl_cstRow = CType(Me.NewRow,tbl_dtl_cstRow)
            ' Passing Nothing in the first slot leaves id_dtl_cst to AutoIncrement. The other
            ' values follow the InitClass column order. For example, passing (7, 0, 3, 2, 1, 1,
            ' 12.5, 2, 30) stores dtl_total as 30, because nothing here computes the total from
            ' rate times quantity.
            Dim columnValuesArray() As Object = New Object() {Nothing, id_ord, id_prch, id_supp, id_cat, id_lng_s, id_lng_t, dtl_rate, dtl_qty, dtl_total}
            rowtbl_dtl_cstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_dtl_cstRow)
            Return rowtbl_dtl_cstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_dtl_cst(ByVal id_dtl_cst As Integer) As tbl_dtl_cstRow
            ' Rows.Find searches by the primary key, which exists because the unique constraint in
            ' InitClass is created with isPrimaryKey true. Returns Nothing when no row has that
            ' id.
            Return CType(Me.Rows.Find(New Object() {id_dtl_cst}),tbl_dtl_cstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance. InitVars then points the
            ' copy's fields at the copy's own columns, so its typed properties do not refer to
            ' columns of this table.
            Dim cln As tbl_dtl_cstDataTable = CType(MyBase.Clone,tbl_dtl_cstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when it needs a new empty instance, such as inside Clone.
            ' This keeps copies of the typed class instead of plain DataTables.
            Return New tbl_dtl_cstDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Columns are looked up by name. If a name is absent from the table, the matching
            ' field is left Nothing and its Column property returns Nothing.
            Me.columnid_dtl_cst = MyBase.Columns("id_dtl_cst")
            Me.columnid_ord = MyBase.Columns("id_ord")
            Me.columnid_prch = MyBase.Columns("id_prch")
            Me.columnid_supp = MyBase.Columns("id_supp")
            Me.columnid_cat = MyBase.Columns("id_cat")
            Me.columnid_lng_s = MyBase.Columns("id_lng_s")
            Me.columnid_lng_t = MyBase.Columns("id_lng_t")
            Me.columndtl_rate = MyBase.Columns("dtl_rate")
            Me.columndtl_qty = MyBase.Columns("dtl_qty")
            Me.columndtl_total = MyBase.Columns("dtl_total")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Each column is created, stored in its field and added in a fixed order. That order
            ' sets the ItemArray positions that Addtbl_dtl_cstRow relies on.
            Me.columnid_dtl_cst = New Global.System.Data.DataColumn("id_dtl_cst", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_dtl_cst)
            Me.columnid_ord = New Global.System.Data.DataColumn("id_ord", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_ord)
            Me.columnid_prch = New Global.System.Data.DataColumn("id_prch", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_prch)
            Me.columnid_supp = New Global.System.Data.DataColumn("id_supp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_supp)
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
            ' The final true makes this constraint the table's primary key on id_dtl_cst, which
            ' FindByid_dtl_cst needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_dtl_cst}, true))
            ' AutoIncrement fills id_dtl_cst on new rows, so callers do not supply it. Unique
            ' repeats the rule that the constraint above already sets.
            Me.columnid_dtl_cst.AutoIncrement = true
            Me.columnid_dtl_cst.AllowDBNull = false
            Me.columnid_dtl_cst.Unique = true
            ' The id columns reject DBNull but default to 0. A row added without setting them
            ' therefore goes in with 0 instead of failing the AllowDBNull check.
            Me.columnid_ord.AllowDBNull = false
            Me.columnid_ord.DefaultValue = CType(0,Integer)
            Me.columnid_prch.AllowDBNull = false
            Me.columnid_prch.DefaultValue = CType(0,Integer)
            Me.columnid_supp.AllowDBNull = false
            Me.columnid_supp.DefaultValue = CType(0,Integer)
            Me.columnid_cat.AllowDBNull = false
            Me.columnid_cat.DefaultValue = CType(0,Integer)
            Me.columnid_lng_s.AllowDBNull = false
            Me.columnid_lng_s.DefaultValue = CType(0,Integer)
            Me.columnid_lng_t.AllowDBNull = false
            Me.columnid_lng_t.DefaultValue = CType(0,Integer)
            ' The Decimal columns get a default of 0, but their AllowDBNull is left at true, so
            ' unlike the id columns they can be set to DBNull.
            Me.columndtl_rate.DefaultValue = CType(0,Decimal)
            Me.columndtl_qty.DefaultValue = CType(0,Decimal)
            Me.columndtl_total.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_dtl_cstRow() As tbl_dtl_cstRow
            ' Creates a detached typed row that carries the column defaults. It is not in Rows
            ' until it is passed to Addtbl_dtl_cstRow.
            Return CType(Me.NewRow,tbl_dtl_cstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base DataTable calls this for new rows. This is what lets the casts to
            ' tbl_dtl_cstRow elsewhere in the class succeed.
            Return New tbl_dtl_cstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base, so row arrays it builds use that type.
            Return GetType(tbl_dtl_cstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so ordinary RowChanged handlers see the change before the
            ' typed event. The typed event is raised only when a handler is attached, which is
            ' checked through its backing field.
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_dtl_cstRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_dtl_cstRowChanged(Me, New tbl_dtl_cstRowChangeEvent(CType(e.Row,tbl_dtl_cstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for the notification before a change: base handlers run first, then the
            ' typed event if anyone subscribed.
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_dtl_cstRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_dtl_cstRowChanging(Me, New tbl_dtl_cstRowChangeEvent(CType(e.Row,tbl_dtl_cstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern after a row is marked deleted; e.Row is cast to the typed row before it
            ' is handed on.
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_dtl_cstRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_dtl_cstRowDeleted(Me, New tbl_dtl_cstRowChangeEvent(CType(e.Row,tbl_dtl_cstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for the notification that fires before the row's state becomes Deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_dtl_cstRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_dtl_cstRowDeleting(Me, New tbl_dtl_cstRowChangeEvent(CType(e.Row,tbl_dtl_cstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_dtl_cstRow(ByVal row As tbl_dtl_cstRow)
            ' Rows.Remove takes the row out of the collection outright, unlike row.Delete, so no
            ' Deleted row is left for a later update to process.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A temporary ds_frm instance supplies the namespace and the full DataSet schema.
            Dim ds As ds_frm = New ds_frm
            ' First wildcard: zero or more elements from the XML Schema namespace, which is room
            ' for an inline schema. Decimal.MaxValue stands for unbounded.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: one element from the DiffGram namespace. MinOccurs is 1 and
            ' MaxOccurs keeps its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attributes tie the type to the DataSet namespace and to the typed table
            ' class name.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl_dtl_cstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Checks for an exact duplicate only when xs already holds schemas with the same
            ' target namespace. Otherwise it goes straight to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once to s1. Each candidate is written to s2,
                    ' which SetLength(0) empties at the start of each pass.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Length is compared first as a cheap filter; only schemas of the same
                        ' length get the byte-by-byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 ends or two bytes differ. With
                            ' two 120-byte schemas that differ at the 41st byte, the loop stops
                            ' with s1.Position at 41, not 120, and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A position at the end means every byte matched. The schema is
                            ' already in xs, so the type is returned without adding dsSchema
                            ' again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no identical schema was found. xs then ends
            ' up holding the DataSet schema that the returned type belongs to.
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
    Partial Public Class tbl_appli_legDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_appli_legRow)
        
        ''' <summary>
        ''' Fields for the legal-details table: an auto-incremented key and two strings limited to
        ''' 50 characters. InitClass fills them, or InitVars does after deserialization or cloning.
        ''' </summary>
        Private columnid_appli_leg As Global.System.Data.DataColumn
        
        Private columnappli_leg_corpnb As Global.System.Data.DataColumn
        
        Private columnappli_leg_vatnb As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Same construction order as the detail table: the name first, then the columns and
            ' constraint inside BeginInit and EndInit.
            Me.TableName = "tbl_appli_leg"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' DataSet's value, so otherwise they stay inherited.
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
            ' After the base restores the serialized columns and rows, InitVars rebinds the three
            ' column fields by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_appli_legColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_appli_leg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property appli_leg_corpnbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnappli_leg_corpnb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property appli_leg_vatnbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnappli_leg_vatnb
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_appli_legRow
            Get
                ' Throws IndexOutOfRangeException for an index outside 0 to Count-1. The cast
                ' holds because rows come from NewRowFromBuilder.
                Return CType(Me.Rows(index),tbl_appli_legRow)
            End Get
        End Property
        
        Public Event tbl_appli_legRowChanging As tbl_appli_legRowChangeEventHandler
        
        Public Event tbl_appli_legRowChanged As tbl_appli_legRowChangeEventHandler
        
        Public Event tbl_appli_legRowDeleting As tbl_appli_legRowChangeEventHandler
        
        Public Event tbl_appli_legRowDeleted As tbl_appli_legRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_appli_legRow(ByVal row As tbl_appli_legRow)
            ' The row must be detached and created by this table. Adding it checks the id
            ' constraint and the string length limits.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_appli_legRow(ByVal appli_leg_corpnb As String, ByVal appli_leg_vatnb As String) As tbl_appli_legRow
            Dim rowtbl_appli_legRow As tbl_appli_legRow = CType(Me.NewRow,tbl_appli_legRow)
            ' Nothing for id_appli_leg lets AutoIncrement supply the key. A value longer than 50
            ' characters, such as a 51-character appli_leg_vatnb, makes the ItemArray assignment
            ' throw, and no row is added.
            Dim columnValuesArray() As Object = New Object() {Nothing, appli_leg_corpnb, appli_leg_vatnb}
            rowtbl_appli_legRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_appli_legRow)
            Return rowtbl_appli_legRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_appli_leg(ByVal id_appli_leg As Integer) As tbl_appli_legRow
            ' Returns Nothing when no row matches. The lookup works because Constraint1 is created
            ' as the primary key.
            Return CType(Me.Rows.Find(New Object() {id_appli_leg}),tbl_appli_legRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone goes through CreateInstance; InitVars then binds the copy's fields to
            ' the copy's own columns.
            Dim cln As tbl_appli_legDataTable = CType(MyBase.Clone,tbl_appli_legDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Keeps clones and other base-made instances of the typed class.
            Return New tbl_appli_legDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Lookup is by column name; a missing name leaves its field Nothing.
            Me.columnid_appli_leg = MyBase.Columns("id_appli_leg")
            Me.columnappli_leg_corpnb = MyBase.Columns("appli_leg_corpnb")
            Me.columnappli_leg_vatnb = MyBase.Columns("appli_leg_vatnb")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The add order sets ItemArray positions: id, then corpnb, then vatnb, as
            ' Addtbl_appli_legRow expects.
            Me.columnid_appli_leg = New Global.System.Data.DataColumn("id_appli_leg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_appli_leg)
            Me.columnappli_leg_corpnb = New Global.System.Data.DataColumn("appli_leg_corpnb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnappli_leg_corpnb)
            Me.columnappli_leg_vatnb = New Global.System.Data.DataColumn("appli_leg_vatnb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnappli_leg_vatnb)
            ' The final true makes id_appli_leg the primary key that FindByid_appli_leg searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_appli_leg}, true))
            Me.columnid_appli_leg.AutoIncrement = true
            Me.columnid_appli_leg.AllowDBNull = false
            Me.columnid_appli_leg.Unique = true
            ' The string columns get a non-null default and a 50-character limit. AllowDBNull is
            ' left at true, so DBNull can still be set on them explicitly.
            Me.columnappli_leg_corpnb.DefaultValue = CType("",String)
            Me.columnappli_leg_corpnb.MaxLength = 50
            Me.columnappli_leg_vatnb.DefaultValue = CType("",String)
            Me.columnappli_leg_vatnb.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_appli_legRow() As tbl_appli_legRow
            ' Returns a detached row with the defaults; it joins Rows only through
            ' Addtbl_appli_legRow.
            Return CType(Me.NewRow,tbl_appli_legRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base for new rows, which is what lets the casts to tbl_appli_legRow in
            ' this class succeed.
            Return New tbl_appli_legRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base for the row arrays it builds.
            Return GetType(tbl_appli_legRow)
        End Function
        
    End Class
    
End Class
