Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_catDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_catRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_cat = MyBase.Columns("id_cat")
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_cat}, true))
            Me.columnid_cat.AutoIncrement = true
            Me.columnid_cat.AllowDBNull = false
            Me.columnid_cat.Unique = true
            Me.columncat_en.AllowDBNull = false
            Me.columncat_en.DefaultValue = CType("",String)
            Me.columncat_en.MaxLength = 30
            Me.columncat_fr.DefaultValue = CType("",String)
            Me.columncat_fr.MaxLength = 30
            Me.columncat_cs.DefaultValue = CType("",String)
            Me.columncat_cs.MaxLength = 30
            Me.columncat_sk.DefaultValue = CType("",String)
            Me.columncat_sk.MaxLength = 30
            Me.columncat_pl.DefaultValue = CType("",String)
            Me.columncat_pl.MaxLength = 30
            Me.columncat_hu.DefaultValue = CType("",String)
            Me.columncat_hu.MaxLength = 30
            Me.columncat_de.DefaultValue = CType("",String)
            Me.columncat_de.MaxLength = 30
            Me.columncat_nl.DefaultValue = CType("",String)
            Me.columncat_nl.MaxLength = 30
            Me.columncat_da.DefaultValue = CType("",String)
            Me.columncat_da.MaxLength = 30
            Me.columncat_fi.DefaultValue = CType("",String)
            Me.columncat_fi.MaxLength = 30
            Me.columncat_no.DefaultValue = CType("",String)
            Me.columncat_no.MaxLength = 30
            Me.columncat_sv.DefaultValue = CType("",String)
            Me.columncat_sv.MaxLength = 30
            Me.columncat_es.DefaultValue = CType("",String)
            Me.columncat_es.MaxLength = 30
            Me.columncat_pt.DefaultValue = CType("",String)
            Me.columncat_pt.MaxLength = 30
            Me.columncat_it.DefaultValue = CType("",String)
            Me.columncat_it.MaxLength = 30
            Me.columncat_ro.DefaultValue = CType("",String)
            Me.columncat_ro.MaxLength = 30
            Me.columncat_sl.DefaultValue = CType("",String)
            Me.columncat_sl.MaxLength = 30
            Me.columncat_sr.DefaultValue = CType("",String)
            Me.columncat_sr.MaxLength = 30
            Me.columncat_hr.DefaultValue = CType("",String)
            Me.columncat_hr.MaxLength = 30
            Me.columncat_lt.DefaultValue = CType("",String)
            Me.columncat_lt.MaxLength = 30
            Me.columncat_lv.DefaultValue = CType("",String)
            Me.columncat_lv.MaxLength = 30
            Me.columncat_et.DefaultValue = CType("",String)
            Me.columncat_et.MaxLength = 30
            Me.columncat_ru.DefaultValue = CType("",String)
            Me.columncat_ru.MaxLength = 30
            Me.columncat_ua.DefaultValue = CType("",String)
            Me.columncat_ua.MaxLength = 30
            Me.columncat_bg.DefaultValue = CType("",String)
            Me.columncat_bg.MaxLength = 30
            Me.columncat_el.DefaultValue = CType("",String)
            Me.columncat_el.MaxLength = 30
            Me.columncat_tr.DefaultValue = CType("",String)
            Me.columncat_tr.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_catRow() As tbl_catRow
            Return CType(Me.NewRow,tbl_catRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_catRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_catRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_catRowChanged(Me, New tbl_catRowChangeEvent(CType(e.Row,tbl_catRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_catRowChanging(Me, New tbl_catRowChangeEvent(CType(e.Row,tbl_catRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_catRowDeleted(Me, New tbl_catRowChangeEvent(CType(e.Row,tbl_catRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_catRowDeleting(Me, New tbl_catRowChangeEvent(CType(e.Row,tbl_catRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_catRow(ByVal row As tbl_catRow)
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
            attribute2.FixedValue = "tbl_catDataTable"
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
    Partial Public Class tbl_vat_exceptDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_vat_exceptRow)
        
        Private columnid_vat_except As Global.System.Data.DataColumn
        
        Private columnvat_except_en As Global.System.Data.DataColumn
        
        Private columnvat_except_fr As Global.System.Data.DataColumn
        
        Private columnvat_except_cs As Global.System.Data.DataColumn
        
        Private columnvat_except_sk As Global.System.Data.DataColumn
        
        Private columnvat_except_pl As Global.System.Data.DataColumn
        
        Private columnvat_except_hu As Global.System.Data.DataColumn
        
        Private columnvat_except_de As Global.System.Data.DataColumn
        
        Private columnvat_except_nl As Global.System.Data.DataColumn
        
        Private columnvat_except_da As Global.System.Data.DataColumn
        
        Private columnvat_except_fi As Global.System.Data.DataColumn
        
        Private columnvat_except_no As Global.System.Data.DataColumn
        
        Private columnvat_except_sv As Global.System.Data.DataColumn
        
        Private columnvat_except_es As Global.System.Data.DataColumn
        
        Private columnvat_except_pt As Global.System.Data.DataColumn
        
        Private columnvat_except_it As Global.System.Data.DataColumn
        
        Private columnvat_except_ro As Global.System.Data.DataColumn
        
        Private columnvat_except_sl As Global.System.Data.DataColumn
        
        Private columnvat_except_sr As Global.System.Data.DataColumn
        
        Private columnvat_except_hr As Global.System.Data.DataColumn
        
        Private columnvat_except_lt As Global.System.Data.DataColumn
        
        Private columnvat_except_lv As Global.System.Data.DataColumn
        
        Private columnvat_except_et As Global.System.Data.DataColumn
        
        Private columnvat_except_ru As Global.System.Data.DataColumn
        
        Private columnvat_except_ua As Global.System.Data.DataColumn
        
        Private columnvat_except_bg As Global.System.Data.DataColumn
        
        Private columnvat_except_el As Global.System.Data.DataColumn
        
        Private columnvat_except_tr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_vat_except"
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
        Public ReadOnly Property id_vat_exceptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_vat_except
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_enColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_en
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_frColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_fr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_csColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_cs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_skColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_sk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_plColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_pl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_huColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_hu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_deColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_de
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_nlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_nl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_daColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_da
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_fiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_fi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_svColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_sv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_esColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_es
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_ptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_pt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_itColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_it
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_roColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_ro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_slColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_sl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_srColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_sr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_hrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_hr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_ltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_lt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_lvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_lv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_etColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_et
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_ruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_ru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_uaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_ua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_bgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_bg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_elColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_el
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_except_trColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_except_tr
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As tbl_vat_exceptRow
            Get
                Return CType(Me.Rows(index),tbl_vat_exceptRow)
            End Get
        End Property
        
        Public Event tbl_vat_exceptRowChanging As tbl_vat_exceptRowChangeEventHandler
        
        Public Event tbl_vat_exceptRowChanged As tbl_vat_exceptRowChangeEventHandler
        
        Public Event tbl_vat_exceptRowDeleting As tbl_vat_exceptRowChangeEventHandler
        
        Public Event tbl_vat_exceptRowDeleted As tbl_vat_exceptRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_vat_exceptRow(ByVal row As tbl_vat_exceptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_vat_exceptRow( _
                    ByVal vat_except_en As String,  _
                    ByVal vat_except_fr As String,  _
                    ByVal vat_except_cs As String,  _
                    ByVal vat_except_sk As String,  _
                    ByVal vat_except_pl As String,  _
                    ByVal vat_except_hu As String,  _
                    ByVal vat_except_de As String,  _
                    ByVal vat_except_nl As String,  _
                    ByVal vat_except_da As String,  _
                    ByVal vat_except_fi As String,  _
                    ByVal vat_except_no As String,  _
                    ByVal vat_except_sv As String,  _
                    ByVal vat_except_es As String,  _
                    ByVal vat_except_pt As String,  _
                    ByVal vat_except_it As String,  _
                    ByVal vat_except_ro As String,  _
                    ByVal vat_except_sl As String,  _
                    ByVal vat_except_sr As String,  _
                    ByVal vat_except_hr As String,  _
                    ByVal vat_except_lt As String,  _
                    ByVal vat_except_lv As String,  _
                    ByVal vat_except_et As String,  _
                    ByVal vat_except_ru As String,  _
                    ByVal vat_except_ua As String,  _
                    ByVal vat_except_bg As String,  _
                    ByVal vat_except_el As String,  _
                    ByVal vat_except_tr As String) As tbl_vat_exceptRow
            Dim rowtbl_vat_exceptRow As tbl_vat_exceptRow = CType(Me.NewRow,tbl_vat_exceptRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, vat_except_en, vat_except_fr, vat_except_cs, vat_except_sk, vat_except_pl, vat_except_hu, vat_except_de, vat_except_nl, vat_except_da, vat_except_fi, vat_except_no, vat_except_sv, vat_except_es, vat_except_pt, vat_except_it, vat_except_ro, vat_except_sl, vat_except_sr, vat_except_hr, vat_except_lt, vat_except_lv, vat_except_et, vat_except_ru, vat_except_ua, vat_except_bg, vat_except_el, vat_except_tr}
            rowtbl_vat_exceptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_vat_exceptRow)
            Return rowtbl_vat_exceptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_vat_except(ByVal id_vat_except As Integer) As tbl_vat_exceptRow
            Return CType(Me.Rows.Find(New Object() {id_vat_except}),tbl_vat_exceptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_vat_exceptDataTable = CType(MyBase.Clone,tbl_vat_exceptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_vat_exceptDataTable()
        End Function
        
    End Class
    
End Class
