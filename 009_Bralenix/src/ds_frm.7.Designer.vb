Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_lngDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_lngRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_lngRow( _
                    ByVal lng_en As String,  _
                    ByVal lng_fr As String,  _
                    ByVal lng_cs As String,  _
                    ByVal lng_sk As String,  _
                    ByVal lng_pl As String,  _
                    ByVal lng_hu As String,  _
                    ByVal lng_de As String,  _
                    ByVal lng_nl As String,  _
                    ByVal lng_da As String,  _
                    ByVal lng_fi As String,  _
                    ByVal lng_no As String,  _
                    ByVal lng_sv As String,  _
                    ByVal lng_es As String,  _
                    ByVal lng_pt As String,  _
                    ByVal lng_it As String,  _
                    ByVal lng_ro As String,  _
                    ByVal lng_sl As String,  _
                    ByVal lng_sr As String,  _
                    ByVal lng_hr As String,  _
                    ByVal lng_lt As String,  _
                    ByVal lng_lv As String,  _
                    ByVal lng_et As String,  _
                    ByVal lng_ru As String,  _
                    ByVal lng_ua As String,  _
                    ByVal lng_bg As String,  _
                    ByVal lng_el As String,  _
                    ByVal lng_tr As String) As tbl_lngRow
            Dim rowtbl_lngRow As tbl_lngRow = CType(Me.NewRow,tbl_lngRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, lng_en, lng_fr, lng_cs, lng_sk, lng_pl, lng_hu, lng_de, lng_nl, lng_da, lng_fi, lng_no, lng_sv, lng_es, lng_pt, lng_it, lng_ro, lng_sl, lng_sr, lng_hr, lng_lt, lng_lv, lng_et, lng_ru, lng_ua, lng_bg, lng_el, lng_tr}
            rowtbl_lngRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_lngRow)
            Return rowtbl_lngRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_lng(ByVal id_lng As Integer) As tbl_lngRow
            Return CType(Me.Rows.Find(New Object() {id_lng}),tbl_lngRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_lngDataTable = CType(MyBase.Clone,tbl_lngDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_lngDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_lng = MyBase.Columns("id_lng")
            Me.columnlng_en = MyBase.Columns("lng_en")
            Me.columnlng_fr = MyBase.Columns("lng_fr")
            Me.columnlng_cs = MyBase.Columns("lng_cs")
            Me.columnlng_sk = MyBase.Columns("lng_sk")
            Me.columnlng_pl = MyBase.Columns("lng_pl")
            Me.columnlng_hu = MyBase.Columns("lng_hu")
            Me.columnlng_de = MyBase.Columns("lng_de")
            Me.columnlng_nl = MyBase.Columns("lng_nl")
            Me.columnlng_da = MyBase.Columns("lng_da")
            Me.columnlng_fi = MyBase.Columns("lng_fi")
            Me.columnlng_no = MyBase.Columns("lng_no")
            Me.columnlng_sv = MyBase.Columns("lng_sv")
            Me.columnlng_es = MyBase.Columns("lng_es")
            Me.columnlng_pt = MyBase.Columns("lng_pt")
            Me.columnlng_it = MyBase.Columns("lng_it")
            Me.columnlng_ro = MyBase.Columns("lng_ro")
            Me.columnlng_sl = MyBase.Columns("lng_sl")
            Me.columnlng_sr = MyBase.Columns("lng_sr")
            Me.columnlng_hr = MyBase.Columns("lng_hr")
            Me.columnlng_lt = MyBase.Columns("lng_lt")
            Me.columnlng_lv = MyBase.Columns("lng_lv")
            Me.columnlng_et = MyBase.Columns("lng_et")
            Me.columnlng_ru = MyBase.Columns("lng_ru")
            Me.columnlng_ua = MyBase.Columns("lng_ua")
            Me.columnlng_bg = MyBase.Columns("lng_bg")
            Me.columnlng_el = MyBase.Columns("lng_el")
            Me.columnlng_tr = MyBase.Columns("lng_tr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_lng = New Global.System.Data.DataColumn("id_lng", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_lng)
            Me.columnlng_en = New Global.System.Data.DataColumn("lng_en", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_en)
            Me.columnlng_fr = New Global.System.Data.DataColumn("lng_fr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_fr)
            Me.columnlng_cs = New Global.System.Data.DataColumn("lng_cs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_cs)
            Me.columnlng_sk = New Global.System.Data.DataColumn("lng_sk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_sk)
            Me.columnlng_pl = New Global.System.Data.DataColumn("lng_pl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_pl)
            Me.columnlng_hu = New Global.System.Data.DataColumn("lng_hu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_hu)
            Me.columnlng_de = New Global.System.Data.DataColumn("lng_de", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_de)
            Me.columnlng_nl = New Global.System.Data.DataColumn("lng_nl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_nl)
            Me.columnlng_da = New Global.System.Data.DataColumn("lng_da", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_da)
            Me.columnlng_fi = New Global.System.Data.DataColumn("lng_fi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_fi)
            Me.columnlng_no = New Global.System.Data.DataColumn("lng_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_no)
            Me.columnlng_sv = New Global.System.Data.DataColumn("lng_sv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_sv)
            Me.columnlng_es = New Global.System.Data.DataColumn("lng_es", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_es)
            Me.columnlng_pt = New Global.System.Data.DataColumn("lng_pt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_pt)
            Me.columnlng_it = New Global.System.Data.DataColumn("lng_it", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_it)
            Me.columnlng_ro = New Global.System.Data.DataColumn("lng_ro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_ro)
            Me.columnlng_sl = New Global.System.Data.DataColumn("lng_sl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_sl)
            Me.columnlng_sr = New Global.System.Data.DataColumn("lng_sr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_sr)
            Me.columnlng_hr = New Global.System.Data.DataColumn("lng_hr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_hr)
            Me.columnlng_lt = New Global.System.Data.DataColumn("lng_lt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_lt)
            Me.columnlng_lv = New Global.System.Data.DataColumn("lng_lv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_lv)
            Me.columnlng_et = New Global.System.Data.DataColumn("lng_et", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_et)
            Me.columnlng_ru = New Global.System.Data.DataColumn("lng_ru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_ru)
            Me.columnlng_ua = New Global.System.Data.DataColumn("lng_ua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_ua)
            Me.columnlng_bg = New Global.System.Data.DataColumn("lng_bg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_bg)
            Me.columnlng_el = New Global.System.Data.DataColumn("lng_el", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_el)
            Me.columnlng_tr = New Global.System.Data.DataColumn("lng_tr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_tr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_lng}, true))
            Me.columnid_lng.AutoIncrement = true
            Me.columnid_lng.AllowDBNull = false
            Me.columnid_lng.Unique = true
            Me.columnlng_en.AllowDBNull = false
            Me.columnlng_en.DefaultValue = CType("",String)
            Me.columnlng_en.MaxLength = 30
            Me.columnlng_fr.DefaultValue = CType("",String)
            Me.columnlng_fr.MaxLength = 30
            Me.columnlng_cs.DefaultValue = CType("",String)
            Me.columnlng_cs.MaxLength = 30
            Me.columnlng_sk.DefaultValue = CType("",String)
            Me.columnlng_sk.MaxLength = 30
            Me.columnlng_pl.DefaultValue = CType("",String)
            Me.columnlng_pl.MaxLength = 30
            Me.columnlng_hu.DefaultValue = CType("",String)
            Me.columnlng_hu.MaxLength = 30
            Me.columnlng_de.DefaultValue = CType("",String)
            Me.columnlng_de.MaxLength = 30
            Me.columnlng_nl.DefaultValue = CType("",String)
            Me.columnlng_nl.MaxLength = 30
            Me.columnlng_da.DefaultValue = CType("",String)
            Me.columnlng_da.MaxLength = 30
            Me.columnlng_fi.DefaultValue = CType("",String)
            Me.columnlng_fi.MaxLength = 30
            Me.columnlng_no.DefaultValue = CType("",String)
            Me.columnlng_no.MaxLength = 30
            Me.columnlng_sv.DefaultValue = CType("",String)
            Me.columnlng_sv.MaxLength = 30
            Me.columnlng_es.DefaultValue = CType("",String)
            Me.columnlng_es.MaxLength = 30
            Me.columnlng_pt.DefaultValue = CType("",String)
            Me.columnlng_pt.MaxLength = 30
            Me.columnlng_it.DefaultValue = CType("",String)
            Me.columnlng_it.MaxLength = 30
            Me.columnlng_ro.DefaultValue = CType("",String)
            Me.columnlng_ro.MaxLength = 30
            Me.columnlng_sl.DefaultValue = CType("",String)
            Me.columnlng_sl.MaxLength = 30
            Me.columnlng_sr.DefaultValue = CType("",String)
            Me.columnlng_sr.MaxLength = 30
            Me.columnlng_hr.DefaultValue = CType("",String)
            Me.columnlng_hr.MaxLength = 30
            Me.columnlng_lt.DefaultValue = CType("",String)
            Me.columnlng_lt.MaxLength = 30
            Me.columnlng_lv.DefaultValue = CType("",String)
            Me.columnlng_lv.MaxLength = 30
            Me.columnlng_et.DefaultValue = CType("",String)
            Me.columnlng_et.MaxLength = 30
            Me.columnlng_ru.DefaultValue = CType("",String)
            Me.columnlng_ru.MaxLength = 30
            Me.columnlng_ua.DefaultValue = CType("",String)
            Me.columnlng_ua.MaxLength = 30
            Me.columnlng_bg.DefaultValue = CType("",String)
            Me.columnlng_bg.MaxLength = 30
            Me.columnlng_el.DefaultValue = CType("",String)
            Me.columnlng_el.MaxLength = 30
            Me.columnlng_tr.DefaultValue = CType("",String)
            Me.columnlng_tr.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_lngRow() As tbl_lngRow
            Return CType(Me.NewRow,tbl_lngRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_lngRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_lngRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_lngRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_lngRowChanged(Me, New tbl_lngRowChangeEvent(CType(e.Row,tbl_lngRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_lngRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_lngRowChanging(Me, New tbl_lngRowChangeEvent(CType(e.Row,tbl_lngRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_lngRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_lngRowDeleted(Me, New tbl_lngRowChangeEvent(CType(e.Row,tbl_lngRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_lngRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_lngRowDeleting(Me, New tbl_lngRowChangeEvent(CType(e.Row,tbl_lngRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_lngRow(ByVal row As tbl_lngRow)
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
            attribute2.FixedValue = "tbl_lngDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_accDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_accRow)
        
        Private columnid_acc As Global.System.Data.DataColumn
        
        Private columnacc_name As Global.System.Data.DataColumn
        
        Private columnacc_bank As Global.System.Data.DataColumn
        
        Private columnacc_iban As Global.System.Data.DataColumn
        
        Private columnacc_bic As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_acc"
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
        Public ReadOnly Property id_accColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_acc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property acc_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacc_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property acc_bankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacc_bank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property acc_ibanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacc_iban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property acc_bicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacc_bic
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_accRow
            Get
                Return CType(Me.Rows(index),tbl_accRow)
            End Get
        End Property
        
        Public Event tbl_accRowChanging As tbl_accRowChangeEventHandler
        
        Public Event tbl_accRowChanged As tbl_accRowChangeEventHandler
        
        Public Event tbl_accRowDeleting As tbl_accRowChangeEventHandler
        
        Public Event tbl_accRowDeleted As tbl_accRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_accRow(ByVal row As tbl_accRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_accRow(ByVal acc_name As String, ByVal acc_bank As String, ByVal acc_iban As String, ByVal acc_bic As String) As tbl_accRow
            Dim rowtbl_accRow As tbl_accRow = CType(Me.NewRow,tbl_accRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, acc_name, acc_bank, acc_iban, acc_bic}
            rowtbl_accRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_accRow)
            Return rowtbl_accRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_acc(ByVal id_acc As Integer) As tbl_accRow
            Return CType(Me.Rows.Find(New Object() {id_acc}),tbl_accRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_accDataTable = CType(MyBase.Clone,tbl_accDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_accDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_acc = MyBase.Columns("id_acc")
            Me.columnacc_name = MyBase.Columns("acc_name")
            Me.columnacc_bank = MyBase.Columns("acc_bank")
            Me.columnacc_iban = MyBase.Columns("acc_iban")
            Me.columnacc_bic = MyBase.Columns("acc_bic")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_acc = New Global.System.Data.DataColumn("id_acc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_acc)
            Me.columnacc_name = New Global.System.Data.DataColumn("acc_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacc_name)
            Me.columnacc_bank = New Global.System.Data.DataColumn("acc_bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacc_bank)
            Me.columnacc_iban = New Global.System.Data.DataColumn("acc_iban", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacc_iban)
            Me.columnacc_bic = New Global.System.Data.DataColumn("acc_bic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacc_bic)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_acc}, true))
            Me.columnid_acc.AutoIncrement = true
            Me.columnid_acc.AllowDBNull = false
            Me.columnid_acc.Unique = true
            Me.columnacc_name.DefaultValue = CType("",String)
            Me.columnacc_name.MaxLength = 20
            Me.columnacc_bank.DefaultValue = CType("",String)
            Me.columnacc_bank.MaxLength = 50
            Me.columnacc_iban.DefaultValue = CType("",String)
            Me.columnacc_iban.MaxLength = 50
            Me.columnacc_bic.DefaultValue = CType("",String)
            Me.columnacc_bic.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_accRow() As tbl_accRow
            Return CType(Me.NewRow,tbl_accRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_accRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_accRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_accRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_accRowChanged(Me, New tbl_accRowChangeEvent(CType(e.Row,tbl_accRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_accRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_accRowChanging(Me, New tbl_accRowChangeEvent(CType(e.Row,tbl_accRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
