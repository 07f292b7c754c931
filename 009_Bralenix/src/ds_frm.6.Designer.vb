Option Strict Off
Option Explicit On

Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_termsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_termsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_termsRow(ByVal terms_en As String, ByVal terms_fr As String, ByVal terms_cs As String, ByVal terms_sk As String, ByVal terms_pl As String, ByVal terms_hu As String, ByVal terms_de As String, ByVal terms_nl As String, ByVal terms_da As String, ByVal terms_fi As String, ByVal terms_no As String, ByVal terms_sv As String, ByVal terms_es As String, ByVal terms_pt As String, ByVal terms_it As String, ByVal terms_ro As String, ByVal terms_sl As String, ByVal terms_sr As String, ByVal terms_hr As String, ByVal terms_lt As String, ByVal terms_lv As String, ByVal terms_et As String, ByVal terms_ru As String, ByVal terms_ua As String, ByVal terms_bg As String, ByVal terms_el As String, ByVal terms_tr As String) As tbl_termsRow
            Dim rowtbl_termsRow As tbl_termsRow = CType(Me.NewRow,tbl_termsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, terms_en, terms_fr, terms_cs, terms_sk, terms_pl, terms_hu, terms_de, terms_nl, terms_da, terms_fi, terms_no, terms_sv, terms_es, terms_pt, terms_it, terms_ro, terms_sl, terms_sr, terms_hr, terms_lt, terms_lv, terms_et, terms_ru, terms_ua, terms_bg, terms_el, terms_tr}
            rowtbl_termsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_termsRow)
            Return rowtbl_termsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_terms(ByVal id_terms As Integer) As tbl_termsRow
            Return CType(Me.Rows.Find(New Object() {id_terms}),tbl_termsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_termsDataTable = CType(MyBase.Clone,tbl_termsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_termsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_terms = MyBase.Columns("id_terms")
            Me.columnterms_en = MyBase.Columns("terms_en")
            Me.columnterms_fr = MyBase.Columns("terms_fr")
            Me.columnterms_cs = MyBase.Columns("terms_cs")
            Me.columnterms_sk = MyBase.Columns("terms_sk")
            Me.columnterms_pl = MyBase.Columns("terms_pl")
            Me.columnterms_hu = MyBase.Columns("terms_hu")
            Me.columnterms_de = MyBase.Columns("terms_de")
            Me.columnterms_nl = MyBase.Columns("terms_nl")
            Me.columnterms_da = MyBase.Columns("terms_da")
            Me.columnterms_fi = MyBase.Columns("terms_fi")
            Me.columnterms_no = MyBase.Columns("terms_no")
            Me.columnterms_sv = MyBase.Columns("terms_sv")
            Me.columnterms_es = MyBase.Columns("terms_es")
            Me.columnterms_pt = MyBase.Columns("terms_pt")
            Me.columnterms_it = MyBase.Columns("terms_it")
            Me.columnterms_ro = MyBase.Columns("terms_ro")
            Me.columnterms_sl = MyBase.Columns("terms_sl")
            Me.columnterms_sr = MyBase.Columns("terms_sr")
            Me.columnterms_hr = MyBase.Columns("terms_hr")
            Me.columnterms_lt = MyBase.Columns("terms_lt")
            Me.columnterms_lv = MyBase.Columns("terms_lv")
            Me.columnterms_et = MyBase.Columns("terms_et")
            Me.columnterms_ru = MyBase.Columns("terms_ru")
            Me.columnterms_ua = MyBase.Columns("terms_ua")
            Me.columnterms_bg = MyBase.Columns("terms_bg")
            Me.columnterms_el = MyBase.Columns("terms_el")
            Me.columnterms_tr = MyBase.Columns("terms_tr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_terms = New Global.System.Data.DataColumn("id_terms", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_terms)
            Me.columnterms_en = New Global.System.Data.DataColumn("terms_en", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_en)
            Me.columnterms_fr = New Global.System.Data.DataColumn("terms_fr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_fr)
            Me.columnterms_cs = New Global.System.Data.DataColumn("terms_cs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_cs)
            Me.columnterms_sk = New Global.System.Data.DataColumn("terms_sk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_sk)
            Me.columnterms_pl = New Global.System.Data.DataColumn("terms_pl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_pl)
            Me.columnterms_hu = New Global.System.Data.DataColumn("terms_hu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_hu)
            Me.columnterms_de = New Global.System.Data.DataColumn("terms_de", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_de)
            Me.columnterms_nl = New Global.System.Data.DataColumn("terms_nl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_nl)
            Me.columnterms_da = New Global.System.Data.DataColumn("terms_da", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_da)
            Me.columnterms_fi = New Global.System.Data.DataColumn("terms_fi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_fi)
            Me.columnterms_no = New Global.System.Data.DataColumn("terms_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_no)
            Me.columnterms_sv = New Global.System.Data.DataColumn("terms_sv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_sv)
            Me.columnterms_es = New Global.System.Data.DataColumn("terms_es", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_es)
            Me.columnterms_pt = New Global.System.Data.DataColumn("terms_pt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_pt)
            Me.columnterms_it = New Global.System.Data.DataColumn("terms_it", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_it)
            Me.columnterms_ro = New Global.System.Data.DataColumn("terms_ro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_ro)
            Me.columnterms_sl = New Global.System.Data.DataColumn("terms_sl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_sl)
            Me.columnterms_sr = New Global.System.Data.DataColumn("terms_sr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_sr)
            Me.columnterms_hr = New Global.System.Data.DataColumn("terms_hr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_hr)
            Me.columnterms_lt = New Global.System.Data.DataColumn("terms_lt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_lt)
            Me.columnterms_lv = New Global.System.Data.DataColumn("terms_lv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_lv)
            Me.columnterms_et = New Global.System.Data.DataColumn("terms_et", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_et)
            Me.columnterms_ru = New Global.System.Data.DataColumn("terms_ru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_ru)
            Me.columnterms_ua = New Global.System.Data.DataColumn("terms_ua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_ua)
            Me.columnterms_bg = New Global.System.Data.DataColumn("terms_bg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_bg)
            Me.columnterms_el = New Global.System.Data.DataColumn("terms_el", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_el)
            Me.columnterms_tr = New Global.System.Data.DataColumn("terms_tr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms_tr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_terms}, true))
            Me.columnid_terms.AutoIncrement = true
            Me.columnid_terms.AutoIncrementSeed = 1
            Me.columnid_terms.AllowDBNull = false
            Me.columnid_terms.Unique = true
            Me.columnterms_en.DefaultValue = CType("", String)
            Me.columnterms_en.MaxLength = 50
            Me.columnterms_fr.DefaultValue = CType("", String)
            Me.columnterms_fr.MaxLength = 50
            Me.columnterms_cs.DefaultValue = CType("", String)
            Me.columnterms_cs.MaxLength = 50
            Me.columnterms_sk.DefaultValue = CType("", String)
            Me.columnterms_sk.MaxLength = 50
            Me.columnterms_pl.DefaultValue = CType("", String)
            Me.columnterms_pl.MaxLength = 50
            Me.columnterms_hu.DefaultValue = CType("", String)
            Me.columnterms_hu.MaxLength = 50
            Me.columnterms_de.DefaultValue = CType("", String)
            Me.columnterms_de.MaxLength = 50
            Me.columnterms_nl.DefaultValue = CType("", String)
            Me.columnterms_nl.MaxLength = 50
            Me.columnterms_da.DefaultValue = CType("", String)
            Me.columnterms_da.MaxLength = 50
            Me.columnterms_fi.DefaultValue = CType("", String)
            Me.columnterms_fi.MaxLength = 50
            Me.columnterms_no.DefaultValue = CType("", String)
            Me.columnterms_no.MaxLength = 50
            Me.columnterms_sv.DefaultValue = CType("", String)
            Me.columnterms_sv.MaxLength = 50
            Me.columnterms_es.DefaultValue = CType("", String)
            Me.columnterms_es.MaxLength = 50
            Me.columnterms_pt.DefaultValue = CType("", String)
            Me.columnterms_pt.MaxLength = 50
            Me.columnterms_it.DefaultValue = CType("", String)
            Me.columnterms_it.MaxLength = 50
            Me.columnterms_ro.DefaultValue = CType("", String)
            Me.columnterms_ro.MaxLength = 50
            Me.columnterms_sl.DefaultValue = CType("", String)
            Me.columnterms_sl.MaxLength = 50
            Me.columnterms_sr.DefaultValue = CType("", String)
            Me.columnterms_sr.MaxLength = 50
            Me.columnterms_hr.DefaultValue = CType("", String)
            Me.columnterms_hr.MaxLength = 50
            Me.columnterms_lt.DefaultValue = CType("", String)
            Me.columnterms_lt.MaxLength = 50
            Me.columnterms_lv.DefaultValue = CType("", String)
            Me.columnterms_lv.MaxLength = 50
            Me.columnterms_et.DefaultValue = CType("", String)
            Me.columnterms_et.MaxLength = 50
            Me.columnterms_ru.DefaultValue = CType("", String)
            Me.columnterms_ru.MaxLength = 50
            Me.columnterms_ua.DefaultValue = CType("", String)
            Me.columnterms_ua.MaxLength = 50
            Me.columnterms_bg.DefaultValue = CType("", String)
            Me.columnterms_bg.MaxLength = 50
            Me.columnterms_el.DefaultValue = CType("", String)
            Me.columnterms_el.MaxLength = 50
            Me.columnterms_tr.DefaultValue = CType("", String)
            Me.columnterms_tr.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_termsRow() As tbl_termsRow
            Return CType(Me.NewRow,tbl_termsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_termsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_termsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_termsRowChanged(Me, New tbl_termsRowChangeEvent(CType(e.Row,tbl_termsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_termsRowChanging(Me, New tbl_termsRowChangeEvent(CType(e.Row,tbl_termsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_termsRowDeleted(Me, New tbl_termsRowChangeEvent(CType(e.Row,tbl_termsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_termsRowDeleting(Me, New tbl_termsRowChangeEvent(CType(e.Row,tbl_termsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_termsRow(ByVal row As tbl_termsRow)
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
            attribute2.FixedValue = "tbl_termsDataTable"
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
    Partial Public Class tbl_lngDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_lngRow)
        
        Private columnid_lng As Global.System.Data.DataColumn
        
        Private columnlng_en As Global.System.Data.DataColumn
        
        Private columnlng_fr As Global.System.Data.DataColumn
        
        Private columnlng_cs As Global.System.Data.DataColumn
        
        Private columnlng_sk As Global.System.Data.DataColumn
        
        Private columnlng_pl As Global.System.Data.DataColumn
        
        Private columnlng_hu As Global.System.Data.DataColumn
        
        Private columnlng_de As Global.System.Data.DataColumn
        
        Private columnlng_nl As Global.System.Data.DataColumn
        
        Private columnlng_da As Global.System.Data.DataColumn
        
        Private columnlng_fi As Global.System.Data.DataColumn
        
        Private columnlng_no As Global.System.Data.DataColumn
        
        Private columnlng_sv As Global.System.Data.DataColumn
        
        Private columnlng_es As Global.System.Data.DataColumn
        
        Private columnlng_pt As Global.System.Data.DataColumn
        
        Private columnlng_it As Global.System.Data.DataColumn
        
        Private columnlng_ro As Global.System.Data.DataColumn
        
        Private columnlng_sl As Global.System.Data.DataColumn
        
        Private columnlng_sr As Global.System.Data.DataColumn
        
        Private columnlng_hr As Global.System.Data.DataColumn
        
        Private columnlng_lt As Global.System.Data.DataColumn
        
        Private columnlng_lv As Global.System.Data.DataColumn
        
        Private columnlng_et As Global.System.Data.DataColumn
        
        Private columnlng_ru As Global.System.Data.DataColumn
        
        Private columnlng_ua As Global.System.Data.DataColumn
        
        Private columnlng_bg As Global.System.Data.DataColumn
        
        Private columnlng_el As Global.System.Data.DataColumn
        
        Private columnlng_tr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_lng"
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
        Public ReadOnly Property id_lngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_lng
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_enColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_en
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_frColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_fr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_csColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_cs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_skColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_sk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_plColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_pl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_huColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_hu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_deColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_de
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_nlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_nl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_daColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_da
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_fiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_fi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_svColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_sv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_esColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_es
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_ptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_pt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_itColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_it
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_roColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_ro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_slColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_sl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_srColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_sr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_hrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_hr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_ltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_lt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_lvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_lv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_etColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_et
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_ruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_ru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_uaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_ua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_bgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_bg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_elColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_el
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_trColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_tr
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_lngRow
            Get
                Return CType(Me.Rows(index),tbl_lngRow)
            End Get
        End Property
        
        Public Event tbl_lngRowChanging As tbl_lngRowChangeEventHandler
        
        Public Event tbl_lngRowChanged As tbl_lngRowChangeEventHandler
        
        Public Event tbl_lngRowDeleting As tbl_lngRowChangeEventHandler
        
        Public Event tbl_lngRowDeleted As tbl_lngRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_lngRow(ByVal row As tbl_lngRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
