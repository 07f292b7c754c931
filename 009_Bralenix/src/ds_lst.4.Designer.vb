Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_supp_listingDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_supp_listingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_supp_listingRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_supp_listingRowDeleted(Me, New tbl_supp_listingRowChangeEvent(CType(e.Row,tbl_supp_listingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_supp_listingRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_supp_listingRowDeleting(Me, New tbl_supp_listingRowChangeEvent(CType(e.Row,tbl_supp_listingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_supp_listingRow(ByVal row As tbl_supp_listingRow)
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
            attribute2.FixedValue = "tbl_supp_listingDataTable"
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
    Public Class tbl_supp_selDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_supp_selRow)
        
        Private columnid_supp As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnsupp_cat As Global.System.Data.DataColumn
        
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
            Me.TableName = "tbl_supp_sel"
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
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property supp_catColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_cat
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_supp_selRow
            Get
                Return CType(Me.Rows(index),tbl_supp_selRow)
            End Get
        End Property
        
        Public Event tbl_supp_selRowChanging As tbl_supp_selRowChangeEventHandler
        
        Public Event tbl_supp_selRowChanged As tbl_supp_selRowChangeEventHandler
        
        Public Event tbl_supp_selRowDeleting As tbl_supp_selRowChangeEventHandler
        
        Public Event tbl_supp_selRowDeleted As tbl_supp_selRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_supp_selRow(ByVal row As tbl_supp_selRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_supp_selRow(ByVal id_supp As Integer, ByVal name As String, ByVal supp_cat As String, ByVal srv_word As Decimal, ByVal srv_page As Decimal, ByVal srv_proof As Decimal, ByVal srv_mini As Decimal, ByVal srv_hour As Decimal, ByVal srv_day As Decimal, ByVal srv_cons As Boolean, ByVal srv_sim As Boolean, ByVal srv_judge As Boolean, ByVal srv_qlt As String, ByVal srv_note As String, ByVal srv_id_slng As Integer, ByVal srv_id_tlng As Integer) As tbl_supp_selRow
            Dim rowtbl_supp_selRow As tbl_supp_selRow = CType(Me.NewRow,tbl_supp_selRow)
            Dim columnValuesArray() As Object = New Object() {id_supp, name, supp_cat, srv_word, srv_page, srv_proof, srv_mini, srv_hour, srv_day, srv_cons, srv_sim, srv_judge, srv_qlt, srv_note, srv_id_slng, srv_id_tlng}
            rowtbl_supp_selRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_supp_selRow)
            Return rowtbl_supp_selRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_supp_selDataTable = CType(MyBase.Clone,tbl_supp_selDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_supp_selDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_supp = MyBase.Columns("id_supp")
            Me.columnname = MyBase.Columns("name")
            Me.columnsupp_cat = MyBase.Columns("supp_cat")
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_supp = New Global.System.Data.DataColumn("id_supp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_supp)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnsupp_cat = New Global.System.Data.DataColumn("supp_cat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_cat)
            Me.columnsrv_word = New Global.System.Data.DataColumn("srv_word", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_word)
            Me.columnsrv_page = New Global.System.Data.DataColumn("srv_page", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_page)
            Me.columnsrv_proof = New Global.System.Data.DataColumn("srv_proof", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_proof)
            Me.columnsrv_mini = New Global.System.Data.DataColumn("srv_mini", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_mini)
            Me.columnsrv_hour = New Global.System.Data.DataColumn("srv_hour", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_hour)
            Me.columnsrv_day = New Global.System.Data.DataColumn("srv_day", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_day)
            Me.columnsrv_cons = New Global.System.Data.DataColumn("srv_cons", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_cons)
            Me.columnsrv_sim = New Global.System.Data.DataColumn("srv_sim", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_sim)
            Me.columnsrv_judge = New Global.System.Data.DataColumn("srv_judge", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_judge)
            Me.columnsrv_qlt = New Global.System.Data.DataColumn("srv_qlt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_qlt)
            Me.columnsrv_note = New Global.System.Data.DataColumn("srv_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_note)
            Me.columnsrv_id_slng = New Global.System.Data.DataColumn("srv_id_slng", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_id_slng)
            Me.columnsrv_id_tlng = New Global.System.Data.DataColumn("srv_id_tlng", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_id_tlng)
            Me.columnid_supp.ReadOnly = true
            Me.columnname.ReadOnly = true
            Me.columnname.MaxLength = 102
            Me.columnsupp_cat.ReadOnly = true
            Me.columnsupp_cat.MaxLength = 1
            Me.columnsrv_word.ReadOnly = true
            Me.columnsrv_word.DefaultValue = CType(0,Decimal)
            Me.columnsrv_page.ReadOnly = true
            Me.columnsrv_page.DefaultValue = CType(0,Decimal)
            Me.columnsrv_proof.ReadOnly = true
            Me.columnsrv_proof.DefaultValue = CType(0,Decimal)
            Me.columnsrv_mini.ReadOnly = true
            Me.columnsrv_mini.DefaultValue = CType(0,Decimal)
            Me.columnsrv_hour.ReadOnly = true
            Me.columnsrv_hour.DefaultValue = CType(0,Decimal)
            Me.columnsrv_day.ReadOnly = true
            Me.columnsrv_day.DefaultValue = CType(0,Decimal)
            Me.columnsrv_cons.ReadOnly = true
            Me.columnsrv_sim.ReadOnly = true
            Me.columnsrv_judge.ReadOnly = true
            Me.columnsrv_qlt.ReadOnly = true
            Me.columnsrv_qlt.MaxLength = 1
            Me.columnsrv_note.ReadOnly = true
            Me.columnsrv_note.MaxLength = 50
            Me.columnsrv_id_slng.ReadOnly = true
            Me.columnsrv_id_slng.DefaultValue = CType(0,Integer)
            Me.columnsrv_id_tlng.ReadOnly = true
            Me.columnsrv_id_tlng.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_supp_selRow() As tbl_supp_selRow
            Return CType(Me.NewRow,tbl_supp_selRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_supp_selRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_supp_selRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_supp_selRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_supp_selRowChanged(Me, New tbl_supp_selRowChangeEvent(CType(e.Row,tbl_supp_selRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_supp_selRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_supp_selRowChanging(Me, New tbl_supp_selRowChangeEvent(CType(e.Row,tbl_supp_selRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_supp_selRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_supp_selRowDeleted(Me, New tbl_supp_selRowChangeEvent(CType(e.Row,tbl_supp_selRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_supp_selRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_supp_selRowDeleting(Me, New tbl_supp_selRowChangeEvent(CType(e.Row,tbl_supp_selRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_supp_selRow(ByVal row As tbl_supp_selRow)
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
            attribute2.FixedValue = "tbl_supp_selDataTable"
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
    Partial Public Class tbl_ord_listingDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_ord_listingRow)
        
        Private columnid_ord As Global.System.Data.DataColumn
        
        Private columnord_nb As Global.System.Data.DataColumn
        
        Private columnord_year As Global.System.Data.DataColumn
        
        Private columnid_inv As Global.System.Data.DataColumn
        
        Private columnord_inv_bn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_ord_listing"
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
    End Class
    
End Class
