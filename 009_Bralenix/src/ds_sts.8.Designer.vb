Partial Public Class ds_sts
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_sts_catDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_sts_catRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_sts_catRow(ByVal id_cat As Integer, ByVal cat_total As Decimal, ByVal ord_year As String, ByVal cat_en As String, ByVal cat_fr As String, ByVal cat_cs As String, ByVal cat_sk As String, ByVal cat_pl As String, ByVal cat_hu As String, ByVal cat_de As String, ByVal cat_nl As String, ByVal cat_da As String, ByVal cat_fi As String, ByVal cat_no As String, ByVal cat_sv As String, ByVal cat_es As String, ByVal cat_pt As String, ByVal cat_it As String, ByVal cat_ro As String, ByVal cat_sl As String, ByVal cat_sr As String, ByVal cat_hr As String, ByVal cat_lt As String, ByVal cat_lv As String, ByVal cat_et As String, ByVal cat_ru As String, ByVal cat_ua As String, ByVal cat_bg As String, ByVal cat_el As String, ByVal cat_tr As String) As tbl_sts_catRow
            Dim rowtbl_sts_catRow As tbl_sts_catRow = CType(Me.NewRow,tbl_sts_catRow)
            Dim columnValuesArray() As Object = New Object() {id_cat, cat_total, ord_year, cat_en, cat_fr, cat_cs, cat_sk, cat_pl, cat_hu, cat_de, cat_nl, cat_da, cat_fi, cat_no, cat_sv, cat_es, cat_pt, cat_it, cat_ro, cat_sl, cat_sr, cat_hr, cat_lt, cat_lv, cat_et, cat_ru, cat_ua, cat_bg, cat_el, cat_tr}
            rowtbl_sts_catRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_sts_catRow)
            Return rowtbl_sts_catRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_sts_catDataTable = CType(MyBase.Clone,tbl_sts_catDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_sts_catDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_cat = MyBase.Columns("id_cat")
            Me.columncat_total = MyBase.Columns("cat_total")
            Me.columnord_year = MyBase.Columns("ord_year")
            Me.columncat_en = MyBase.Columns("cat_en")
            Me.columncat_fr = MyBase.Columns("cat_fr")
            Me.columncat_cs = MyBase.Columns("cat_cs")
            Me.columncat_sk = MyBase.Columns("cat_sk")
            Me.columncat_pl = MyBase.Columns("cat_pl")
            Me.columncat_hu = MyBase.Columns("cat_hu")
            Me.columncat_de = MyBase.Columns("cat_de")
            Me.columncat_nl = MyBase.Columns("cat_nl")
            Me.columncat_da = MyBase.Columns("cat_da")
            Me.columncat_fi = MyBase.Columns("cat_fi")
            Me.columncat_no = MyBase.Columns("cat_no")
            Me.columncat_sv = MyBase.Columns("cat_sv")
            Me.columncat_es = MyBase.Columns("cat_es")
            Me.columncat_pt = MyBase.Columns("cat_pt")
            Me.columncat_it = MyBase.Columns("cat_it")
            Me.columncat_ro = MyBase.Columns("cat_ro")
            Me.columncat_sl = MyBase.Columns("cat_sl")
            Me.columncat_sr = MyBase.Columns("cat_sr")
            Me.columncat_hr = MyBase.Columns("cat_hr")
            Me.columncat_lt = MyBase.Columns("cat_lt")
            Me.columncat_lv = MyBase.Columns("cat_lv")
            Me.columncat_et = MyBase.Columns("cat_et")
            Me.columncat_ru = MyBase.Columns("cat_ru")
            Me.columncat_ua = MyBase.Columns("cat_ua")
            Me.columncat_bg = MyBase.Columns("cat_bg")
            Me.columncat_el = MyBase.Columns("cat_el")
            Me.columncat_tr = MyBase.Columns("cat_tr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_cat = New Global.System.Data.DataColumn("id_cat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cat)
            Me.columncat_total = New Global.System.Data.DataColumn("cat_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_total)
            Me.columnord_year = New Global.System.Data.DataColumn("ord_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_year)
            Me.columncat_en = New Global.System.Data.DataColumn("cat_en", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_en)
            Me.columncat_fr = New Global.System.Data.DataColumn("cat_fr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_fr)
            Me.columncat_cs = New Global.System.Data.DataColumn("cat_cs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_cs)
            Me.columncat_sk = New Global.System.Data.DataColumn("cat_sk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_sk)
            Me.columncat_pl = New Global.System.Data.DataColumn("cat_pl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_pl)
            Me.columncat_hu = New Global.System.Data.DataColumn("cat_hu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_hu)
            Me.columncat_de = New Global.System.Data.DataColumn("cat_de", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_de)
            Me.columncat_nl = New Global.System.Data.DataColumn("cat_nl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_nl)
            Me.columncat_da = New Global.System.Data.DataColumn("cat_da", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_da)
            Me.columncat_fi = New Global.System.Data.DataColumn("cat_fi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_fi)
            Me.columncat_no = New Global.System.Data.DataColumn("cat_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_no)
            Me.columncat_sv = New Global.System.Data.DataColumn("cat_sv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_sv)
            Me.columncat_es = New Global.System.Data.DataColumn("cat_es", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_es)
            Me.columncat_pt = New Global.System.Data.DataColumn("cat_pt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_pt)
            Me.columncat_it = New Global.System.Data.DataColumn("cat_it", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_it)
            Me.columncat_ro = New Global.System.Data.DataColumn("cat_ro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_ro)
            Me.columncat_sl = New Global.System.Data.DataColumn("cat_sl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_sl)
            Me.columncat_sr = New Global.System.Data.DataColumn("cat_sr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_sr)
            Me.columncat_hr = New Global.System.Data.DataColumn("cat_hr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_hr)
            Me.columncat_lt = New Global.System.Data.DataColumn("cat_lt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_lt)
            Me.columncat_lv = New Global.System.Data.DataColumn("cat_lv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_lv)
            Me.columncat_et = New Global.System.Data.DataColumn("cat_et", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_et)
            Me.columncat_ru = New Global.System.Data.DataColumn("cat_ru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_ru)
            Me.columncat_ua = New Global.System.Data.DataColumn("cat_ua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_ua)
            Me.columncat_bg = New Global.System.Data.DataColumn("cat_bg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_bg)
            Me.columncat_el = New Global.System.Data.DataColumn("cat_el", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_el)
            Me.columncat_tr = New Global.System.Data.DataColumn("cat_tr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncat_tr)
            Me.columnid_cat.DefaultValue = CType(0,Integer)
            Me.columncat_total.ReadOnly = true
            Me.columncat_total.DefaultValue = CType(0,Decimal)
            Me.columnord_year.ReadOnly = true
            Me.columnord_year.DefaultValue = ""
            Me.columnord_year.MaxLength = 4
            Me.columncat_en.ReadOnly = true
            Me.columncat_en.DefaultValue = ""
            Me.columncat_en.MaxLength = 30
            Me.columncat_fr.ReadOnly = true
            Me.columncat_fr.DefaultValue = ""
            Me.columncat_fr.MaxLength = 30
            Me.columncat_cs.ReadOnly = true
            Me.columncat_cs.DefaultValue = ""
            Me.columncat_cs.MaxLength = 30
            Me.columncat_sk.ReadOnly = true
            Me.columncat_sk.DefaultValue = ""
            Me.columncat_sk.MaxLength = 30
            Me.columncat_pl.ReadOnly = true
            Me.columncat_pl.DefaultValue = ""
            Me.columncat_pl.MaxLength = 30
            Me.columncat_hu.ReadOnly = true
            Me.columncat_hu.DefaultValue = ""
            Me.columncat_hu.MaxLength = 30
            Me.columncat_de.ReadOnly = true
            Me.columncat_de.DefaultValue = ""
            Me.columncat_de.MaxLength = 30
            Me.columncat_nl.ReadOnly = true
            Me.columncat_nl.DefaultValue = ""
            Me.columncat_nl.MaxLength = 30
            Me.columncat_da.ReadOnly = true
            Me.columncat_da.DefaultValue = ""
            Me.columncat_da.MaxLength = 30
            Me.columncat_fi.ReadOnly = true
            Me.columncat_fi.DefaultValue = ""
            Me.columncat_fi.MaxLength = 30
            Me.columncat_no.ReadOnly = true
            Me.columncat_no.DefaultValue = ""
            Me.columncat_no.MaxLength = 30
            Me.columncat_sv.ReadOnly = true
            Me.columncat_sv.DefaultValue = ""
            Me.columncat_sv.MaxLength = 30
            Me.columncat_es.ReadOnly = true
            Me.columncat_es.DefaultValue = ""
            Me.columncat_es.MaxLength = 30
            Me.columncat_pt.ReadOnly = true
            Me.columncat_pt.DefaultValue = ""
            Me.columncat_pt.MaxLength = 30
            Me.columncat_it.ReadOnly = true
            Me.columncat_it.DefaultValue = ""
            Me.columncat_it.MaxLength = 30
            Me.columncat_ro.ReadOnly = true
            Me.columncat_ro.DefaultValue = ""
            Me.columncat_ro.MaxLength = 30
            Me.columncat_sl.ReadOnly = true
            Me.columncat_sl.DefaultValue = ""
            Me.columncat_sl.MaxLength = 30
            Me.columncat_sr.ReadOnly = true
            Me.columncat_sr.DefaultValue = ""
            Me.columncat_sr.MaxLength = 30
            Me.columncat_hr.ReadOnly = true
            Me.columncat_hr.DefaultValue = ""
            Me.columncat_hr.MaxLength = 30
            Me.columncat_lt.ReadOnly = true
            Me.columncat_lt.DefaultValue = ""
            Me.columncat_lt.MaxLength = 30
            Me.columncat_lv.ReadOnly = true
            Me.columncat_lv.DefaultValue = ""
            Me.columncat_lv.MaxLength = 30
            Me.columncat_et.ReadOnly = true
            Me.columncat_et.DefaultValue = ""
            Me.columncat_et.MaxLength = 30
            Me.columncat_ru.ReadOnly = true
            Me.columncat_ru.DefaultValue = ""
            Me.columncat_ru.MaxLength = 30
            Me.columncat_ua.ReadOnly = true
            Me.columncat_ua.DefaultValue = ""
            Me.columncat_ua.MaxLength = 30
            Me.columncat_bg.ReadOnly = true
            Me.columncat_bg.DefaultValue = ""
            Me.columncat_bg.MaxLength = 30
            Me.columncat_el.ReadOnly = true
            Me.columncat_el.DefaultValue = ""
            Me.columncat_el.MaxLength = 30
            Me.columncat_tr.ReadOnly = true
            Me.columncat_tr.DefaultValue = ""
            Me.columncat_tr.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_sts_catRow() As tbl_sts_catRow
            Return CType(Me.NewRow,tbl_sts_catRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_sts_catRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_sts_catRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_sts_catRowChanged(Me, New tbl_sts_catRowChangeEvent(CType(e.Row,tbl_sts_catRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_sts_catRowChanging(Me, New tbl_sts_catRowChangeEvent(CType(e.Row,tbl_sts_catRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_sts_catRowDeleted(Me, New tbl_sts_catRowChangeEvent(CType(e.Row,tbl_sts_catRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_sts_catRowDeleting(Me, New tbl_sts_catRowChangeEvent(CType(e.Row,tbl_sts_catRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_sts_catRow(ByVal row As tbl_sts_catRow)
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
            attribute2.FixedValue = "tbl_sts_catDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_sts_lng_cmbDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_sts_lng_cmbRow)
        
        Private columnlng_total As Global.System.Data.DataColumn
        
        Private columnord_year As Global.System.Data.DataColumn
        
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
        
        Private columnlng_t_en As Global.System.Data.DataColumn
        
        Private columnlng_t_fr As Global.System.Data.DataColumn
        
        Private columnlng_t_cs As Global.System.Data.DataColumn
        
        Private columnlng_t_sk As Global.System.Data.DataColumn
        
        Private columnlng_t_pl As Global.System.Data.DataColumn
        
        Private columnlng_t_hu As Global.System.Data.DataColumn
        
        Private columnlng_t_de As Global.System.Data.DataColumn
        
        Private columnlng_t_nl As Global.System.Data.DataColumn
        
        Private columnlng_t_da As Global.System.Data.DataColumn
        
        Private columnlng_t_fi As Global.System.Data.DataColumn
        
        Private columnlng_t_no As Global.System.Data.DataColumn
        
        Private columnlng_t_sv As Global.System.Data.DataColumn
        
        Private columnlng_t_es As Global.System.Data.DataColumn
        
        Private columnlng_t_pt As Global.System.Data.DataColumn
        
        Private columnlng_t_it As Global.System.Data.DataColumn
        
        Private columnlng_t_ro As Global.System.Data.DataColumn
        
        Private columnlng_t_sl As Global.System.Data.DataColumn
        
        Private columnlng_t_sr As Global.System.Data.DataColumn
        
        Private columnlng_t_hr As Global.System.Data.DataColumn
        
        Private columnlng_t_lt As Global.System.Data.DataColumn
        
        Private columnlng_t_lv As Global.System.Data.DataColumn
        
        Private columnlng_t_et As Global.System.Data.DataColumn
        
        Private columnlng_t_ru As Global.System.Data.DataColumn
        
        Private columnlng_t_ua As Global.System.Data.DataColumn
        
        Private columnlng_t_bg As Global.System.Data.DataColumn
        
        Private columnlng_t_tr As Global.System.Data.DataColumn
        
        Private columnlng_t_el As Global.System.Data.DataColumn
        
        Public Event tbl_sts_lng_cmbRowChanging As tbl_sts_lng_cmbRowChangeEventHandler
        
        Public Event tbl_sts_lng_cmbRowChanged As tbl_sts_lng_cmbRowChangeEventHandler
        
        Public Event tbl_sts_lng_cmbRowDeleting As tbl_sts_lng_cmbRowChangeEventHandler
        
        Public Event tbl_sts_lng_cmbRowDeleted As tbl_sts_lng_cmbRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_sts_lng_cmb"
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
        Public ReadOnly Property lng_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_year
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_enColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_en
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_frColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_fr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_csColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_cs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_skColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_sk
            End Get
        End Property
        
    End Class
    
End Class
