Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_vat_exceptDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_vat_exceptRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_vat_except = MyBase.Columns("id_vat_except")
            Me.columnvat_except_en = MyBase.Columns("vat_except_en")
            Me.columnvat_except_fr = MyBase.Columns("vat_except_fr")
            Me.columnvat_except_cs = MyBase.Columns("vat_except_cs")
            Me.columnvat_except_sk = MyBase.Columns("vat_except_sk")
            Me.columnvat_except_pl = MyBase.Columns("vat_except_pl")
            Me.columnvat_except_hu = MyBase.Columns("vat_except_hu")
            Me.columnvat_except_de = MyBase.Columns("vat_except_de")
            Me.columnvat_except_nl = MyBase.Columns("vat_except_nl")
            Me.columnvat_except_da = MyBase.Columns("vat_except_da")
            Me.columnvat_except_fi = MyBase.Columns("vat_except_fi")
            Me.columnvat_except_no = MyBase.Columns("vat_except_no")
            Me.columnvat_except_sv = MyBase.Columns("vat_except_sv")
            Me.columnvat_except_es = MyBase.Columns("vat_except_es")
            Me.columnvat_except_pt = MyBase.Columns("vat_except_pt")
            Me.columnvat_except_it = MyBase.Columns("vat_except_it")
            Me.columnvat_except_ro = MyBase.Columns("vat_except_ro")
            Me.columnvat_except_sl = MyBase.Columns("vat_except_sl")
            Me.columnvat_except_sr = MyBase.Columns("vat_except_sr")
            Me.columnvat_except_hr = MyBase.Columns("vat_except_hr")
            Me.columnvat_except_lt = MyBase.Columns("vat_except_lt")
            Me.columnvat_except_lv = MyBase.Columns("vat_except_lv")
            Me.columnvat_except_et = MyBase.Columns("vat_except_et")
            Me.columnvat_except_ru = MyBase.Columns("vat_except_ru")
            Me.columnvat_except_ua = MyBase.Columns("vat_except_ua")
            Me.columnvat_except_bg = MyBase.Columns("vat_except_bg")
            Me.columnvat_except_el = MyBase.Columns("vat_except_el")
            Me.columnvat_except_tr = MyBase.Columns("vat_except_tr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_vat_except = New Global.System.Data.DataColumn("id_vat_except", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_vat_except)
            Me.columnvat_except_en = New Global.System.Data.DataColumn("vat_except_en", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_en)
            Me.columnvat_except_fr = New Global.System.Data.DataColumn("vat_except_fr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_fr)
            Me.columnvat_except_cs = New Global.System.Data.DataColumn("vat_except_cs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_cs)
            Me.columnvat_except_sk = New Global.System.Data.DataColumn("vat_except_sk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_sk)
            Me.columnvat_except_pl = New Global.System.Data.DataColumn("vat_except_pl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_pl)
            Me.columnvat_except_hu = New Global.System.Data.DataColumn("vat_except_hu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_hu)
            Me.columnvat_except_de = New Global.System.Data.DataColumn("vat_except_de", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_de)
            Me.columnvat_except_nl = New Global.System.Data.DataColumn("vat_except_nl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_nl)
            Me.columnvat_except_da = New Global.System.Data.DataColumn("vat_except_da", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_da)
            Me.columnvat_except_fi = New Global.System.Data.DataColumn("vat_except_fi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_fi)
            Me.columnvat_except_no = New Global.System.Data.DataColumn("vat_except_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_no)
            Me.columnvat_except_sv = New Global.System.Data.DataColumn("vat_except_sv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_sv)
            Me.columnvat_except_es = New Global.System.Data.DataColumn("vat_except_es", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_es)
            Me.columnvat_except_pt = New Global.System.Data.DataColumn("vat_except_pt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_pt)
            Me.columnvat_except_it = New Global.System.Data.DataColumn("vat_except_it", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_it)
            Me.columnvat_except_ro = New Global.System.Data.DataColumn("vat_except_ro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_ro)
            Me.columnvat_except_sl = New Global.System.Data.DataColumn("vat_except_sl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_sl)
            Me.columnvat_except_sr = New Global.System.Data.DataColumn("vat_except_sr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_sr)
            Me.columnvat_except_hr = New Global.System.Data.DataColumn("vat_except_hr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_hr)
            Me.columnvat_except_lt = New Global.System.Data.DataColumn("vat_except_lt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_lt)
            Me.columnvat_except_lv = New Global.System.Data.DataColumn("vat_except_lv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_lv)
            Me.columnvat_except_et = New Global.System.Data.DataColumn("vat_except_et", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_et)
            Me.columnvat_except_ru = New Global.System.Data.DataColumn("vat_except_ru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_ru)
            Me.columnvat_except_ua = New Global.System.Data.DataColumn("vat_except_ua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_ua)
            Me.columnvat_except_bg = New Global.System.Data.DataColumn("vat_except_bg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_bg)
            Me.columnvat_except_el = New Global.System.Data.DataColumn("vat_except_el", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_el)
            Me.columnvat_except_tr = New Global.System.Data.DataColumn("vat_except_tr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_except_tr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_vat_except}, true))
            Me.columnid_vat_except.AutoIncrement = true
            Me.columnid_vat_except.AllowDBNull = false
            Me.columnid_vat_except.Unique = true
            Me.columnvat_except_en.DefaultValue = CType("",String)
            Me.columnvat_except_en.MaxLength = 100
            Me.columnvat_except_fr.DefaultValue = CType("",String)
            Me.columnvat_except_fr.MaxLength = 100
            Me.columnvat_except_cs.DefaultValue = CType("",String)
            Me.columnvat_except_cs.MaxLength = 100
            Me.columnvat_except_sk.DefaultValue = CType("",String)
            Me.columnvat_except_sk.MaxLength = 100
            Me.columnvat_except_pl.DefaultValue = CType("",String)
            Me.columnvat_except_pl.MaxLength = 100
            Me.columnvat_except_hu.DefaultValue = CType("",String)
            Me.columnvat_except_hu.MaxLength = 100
            Me.columnvat_except_de.DefaultValue = CType("",String)
            Me.columnvat_except_de.MaxLength = 100
            Me.columnvat_except_nl.DefaultValue = CType("",String)
            Me.columnvat_except_nl.MaxLength = 100
            Me.columnvat_except_da.DefaultValue = CType("",String)
            Me.columnvat_except_da.MaxLength = 100
            Me.columnvat_except_fi.DefaultValue = CType("",String)
            Me.columnvat_except_fi.MaxLength = 100
            Me.columnvat_except_no.DefaultValue = CType("",String)
            Me.columnvat_except_no.MaxLength = 100
            Me.columnvat_except_sv.DefaultValue = CType("",String)
            Me.columnvat_except_sv.MaxLength = 100
            Me.columnvat_except_es.DefaultValue = CType("",String)
            Me.columnvat_except_es.MaxLength = 100
            Me.columnvat_except_pt.DefaultValue = CType("",String)
            Me.columnvat_except_pt.MaxLength = 100
            Me.columnvat_except_it.DefaultValue = CType("",String)
            Me.columnvat_except_it.MaxLength = 100
            Me.columnvat_except_ro.DefaultValue = CType("",String)
            Me.columnvat_except_ro.MaxLength = 100
            Me.columnvat_except_sl.DefaultValue = CType("",String)
            Me.columnvat_except_sl.MaxLength = 100
            Me.columnvat_except_sr.DefaultValue = CType("",String)
            Me.columnvat_except_sr.MaxLength = 100
            Me.columnvat_except_hr.DefaultValue = CType("",String)
            Me.columnvat_except_hr.MaxLength = 100
            Me.columnvat_except_lt.DefaultValue = CType("",String)
            Me.columnvat_except_lt.MaxLength = 100
            Me.columnvat_except_lv.DefaultValue = CType("",String)
            Me.columnvat_except_lv.MaxLength = 100
            Me.columnvat_except_et.DefaultValue = CType("",String)
            Me.columnvat_except_et.MaxLength = 100
            Me.columnvat_except_ru.DefaultValue = CType("",String)
            Me.columnvat_except_ru.MaxLength = 100
            Me.columnvat_except_ua.DefaultValue = CType("",String)
            Me.columnvat_except_ua.MaxLength = 100
            Me.columnvat_except_bg.DefaultValue = CType("",String)
            Me.columnvat_except_bg.MaxLength = 100
            Me.columnvat_except_el.DefaultValue = CType("",String)
            Me.columnvat_except_el.MaxLength = 100
            Me.columnvat_except_tr.DefaultValue = CType("",String)
            Me.columnvat_except_tr.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_vat_exceptRow() As tbl_vat_exceptRow
            Return CType(Me.NewRow,tbl_vat_exceptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_vat_exceptRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_vat_exceptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_vat_exceptRowChanged(Me, New tbl_vat_exceptRowChangeEvent(CType(e.Row,tbl_vat_exceptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_vat_exceptRowChanging(Me, New tbl_vat_exceptRowChangeEvent(CType(e.Row,tbl_vat_exceptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_vat_exceptRowDeleted(Me, New tbl_vat_exceptRowChangeEvent(CType(e.Row,tbl_vat_exceptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_vat_exceptRowDeleting(Me, New tbl_vat_exceptRowChangeEvent(CType(e.Row,tbl_vat_exceptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_vat_exceptRow(ByVal row As tbl_vat_exceptRow)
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
            attribute2.FixedValue = "tbl_vat_exceptDataTable"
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
    Partial Public Class tbl_curDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_curRow)
        
        Private columnid_cur As Global.System.Data.DataColumn
        
        Private columncur As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_cur"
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
        Public ReadOnly Property id_curColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_cur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property curColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncur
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_curRow
            Get
                Return CType(Me.Rows(index),tbl_curRow)
            End Get
        End Property
        
        Public Event tbl_curRowChanging As tbl_curRowChangeEventHandler
        
        Public Event tbl_curRowChanged As tbl_curRowChangeEventHandler
        
        Public Event tbl_curRowDeleting As tbl_curRowChangeEventHandler
        
        Public Event tbl_curRowDeleted As tbl_curRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_curRow(ByVal row As tbl_curRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_curRow(ByVal cur As String) As tbl_curRow
            Dim rowtbl_curRow As tbl_curRow = CType(Me.NewRow,tbl_curRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cur}
            rowtbl_curRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_curRow)
            Return rowtbl_curRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_cur(ByVal id_cur As Integer) As tbl_curRow
            Return CType(Me.Rows.Find(New Object() {id_cur}),tbl_curRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_curDataTable = CType(MyBase.Clone,tbl_curDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_curDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_cur = MyBase.Columns("id_cur")
            Me.columncur = MyBase.Columns("cur")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_cur = New Global.System.Data.DataColumn("id_cur", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cur)
            Me.columncur = New Global.System.Data.DataColumn("cur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncur)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_cur}, true))
            Me.columnid_cur.AutoIncrement = true
            Me.columnid_cur.AllowDBNull = false
            Me.columnid_cur.Unique = true
            Me.columncur.AllowDBNull = false
            Me.columncur.DefaultValue = CType("",String)
            Me.columncur.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_curRow() As tbl_curRow
            Return CType(Me.NewRow,tbl_curRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_curRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_curRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_curRowChanged(Me, New tbl_curRowChangeEvent(CType(e.Row,tbl_curRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_curRowChanging(Me, New tbl_curRowChangeEvent(CType(e.Row,tbl_curRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_curRowDeleted(Me, New tbl_curRowChangeEvent(CType(e.Row,tbl_curRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_curRowDeleting(Me, New tbl_curRowChangeEvent(CType(e.Row,tbl_curRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_curRow(ByVal row As tbl_curRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
