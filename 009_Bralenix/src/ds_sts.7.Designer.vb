Option Strict Off
Option Explicit On

Partial Public Class ds_sts
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_sts_lng_tDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_sts_lng_tRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnlng_total = MyBase.Columns("lng_total")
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
            Me.columnord_year = MyBase.Columns("ord_year")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnlng_total = New Global.System.Data.DataColumn("lng_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlng_total)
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
            Me.columnord_year = New Global.System.Data.DataColumn("ord_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnord_year)
            Me.columnlng_total.ReadOnly = true
            Me.columnlng_total.DefaultValue = CType(0,Decimal)
            Me.columnlng_en.ReadOnly = true
            Me.columnlng_en.DefaultValue = ""
            Me.columnlng_en.MaxLength = 30
            Me.columnlng_fr.ReadOnly = true
            Me.columnlng_fr.DefaultValue = ""
            Me.columnlng_fr.MaxLength = 30
            Me.columnlng_cs.ReadOnly = true
            Me.columnlng_cs.DefaultValue = ""
            Me.columnlng_cs.MaxLength = 30
            Me.columnlng_sk.ReadOnly = true
            Me.columnlng_sk.DefaultValue = ""
            Me.columnlng_sk.MaxLength = 30
            Me.columnlng_pl.ReadOnly = true
            Me.columnlng_pl.DefaultValue = ""
            Me.columnlng_pl.MaxLength = 30
            Me.columnlng_hu.ReadOnly = true
            Me.columnlng_hu.DefaultValue = ""
            Me.columnlng_hu.MaxLength = 30
            Me.columnlng_de.ReadOnly = true
            Me.columnlng_de.DefaultValue = ""
            Me.columnlng_de.MaxLength = 30
            Me.columnlng_nl.ReadOnly = true
            Me.columnlng_nl.DefaultValue = ""
            Me.columnlng_nl.MaxLength = 30
            Me.columnlng_da.ReadOnly = true
            Me.columnlng_da.DefaultValue = ""
            Me.columnlng_da.MaxLength = 30
            Me.columnlng_fi.ReadOnly = true
            Me.columnlng_fi.DefaultValue = ""
            Me.columnlng_fi.MaxLength = 30
            Me.columnlng_no.ReadOnly = true
            Me.columnlng_no.DefaultValue = ""
            Me.columnlng_no.MaxLength = 30
            Me.columnlng_sv.ReadOnly = true
            Me.columnlng_sv.DefaultValue = ""
            Me.columnlng_sv.MaxLength = 30
            Me.columnlng_es.ReadOnly = true
            Me.columnlng_es.DefaultValue = ""
            Me.columnlng_es.MaxLength = 30
            Me.columnlng_pt.ReadOnly = true
            Me.columnlng_pt.DefaultValue = ""
            Me.columnlng_pt.MaxLength = 30
            Me.columnlng_it.ReadOnly = true
            Me.columnlng_it.DefaultValue = ""
            Me.columnlng_it.MaxLength = 30
            Me.columnlng_ro.ReadOnly = true
            Me.columnlng_ro.DefaultValue = ""
            Me.columnlng_ro.MaxLength = 30
            Me.columnlng_sl.ReadOnly = true
            Me.columnlng_sl.DefaultValue = ""
            Me.columnlng_sl.MaxLength = 30
            Me.columnlng_sr.ReadOnly = true
            Me.columnlng_sr.DefaultValue = ""
            Me.columnlng_sr.MaxLength = 30
            Me.columnlng_hr.ReadOnly = true
            Me.columnlng_hr.DefaultValue = ""
            Me.columnlng_hr.MaxLength = 30
            Me.columnlng_lt.ReadOnly = true
            Me.columnlng_lt.DefaultValue = ""
            Me.columnlng_lt.MaxLength = 30
            Me.columnlng_lv.ReadOnly = true
            Me.columnlng_lv.DefaultValue = ""
            Me.columnlng_lv.MaxLength = 30
            Me.columnlng_et.ReadOnly = true
            Me.columnlng_et.DefaultValue = ""
            Me.columnlng_et.MaxLength = 30
            Me.columnlng_ru.ReadOnly = true
            Me.columnlng_ru.DefaultValue = ""
            Me.columnlng_ru.MaxLength = 30
            Me.columnlng_ua.ReadOnly = true
            Me.columnlng_ua.DefaultValue = ""
            Me.columnlng_ua.MaxLength = 30
            Me.columnlng_bg.ReadOnly = true
            Me.columnlng_bg.DefaultValue = ""
            Me.columnlng_bg.MaxLength = 30
            Me.columnlng_el.ReadOnly = true
            Me.columnlng_el.DefaultValue = ""
            Me.columnlng_el.MaxLength = 30
            Me.columnlng_tr.ReadOnly = true
            Me.columnlng_tr.DefaultValue = ""
            Me.columnlng_tr.MaxLength = 30
            Me.columnord_year.ReadOnly = true
            Me.columnord_year.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_sts_lng_tRow() As tbl_sts_lng_tRow
            Return CType(Me.NewRow,tbl_sts_lng_tRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_sts_lng_tRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_sts_lng_tRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_sts_lng_tRowChanged(Me, New tbl_sts_lng_tRowChangeEvent(CType(e.Row,tbl_sts_lng_tRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_sts_lng_tRowChanging(Me, New tbl_sts_lng_tRowChangeEvent(CType(e.Row,tbl_sts_lng_tRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_sts_lng_tRowDeleted(Me, New tbl_sts_lng_tRowChangeEvent(CType(e.Row,tbl_sts_lng_tRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_sts_lng_tRowDeleting(Me, New tbl_sts_lng_tRowChangeEvent(CType(e.Row,tbl_sts_lng_tRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_sts_lng_tRow(ByVal row As tbl_sts_lng_tRow)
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
            attribute2.FixedValue = "tbl_sts_lng_tDataTable"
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
    Partial Public Class tbl_sts_catDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_sts_catRow)
        
        Private columnid_cat As Global.System.Data.DataColumn
        
        Private columncat_total As Global.System.Data.DataColumn
        
        Private columnord_year As Global.System.Data.DataColumn
        
        Private columncat_en As Global.System.Data.DataColumn
        
        Private columncat_fr As Global.System.Data.DataColumn
        
        Private columncat_cs As Global.System.Data.DataColumn
        
        Private columncat_sk As Global.System.Data.DataColumn
        
        Private columncat_pl As Global.System.Data.DataColumn
        
        Private columncat_hu As Global.System.Data.DataColumn
        
        Private columncat_de As Global.System.Data.DataColumn
        
        Private columncat_nl As Global.System.Data.DataColumn
        
        Private columncat_da As Global.System.Data.DataColumn
        
        Private columncat_fi As Global.System.Data.DataColumn
        
        Private columncat_no As Global.System.Data.DataColumn
        
        Private columncat_sv As Global.System.Data.DataColumn
        
        Private columncat_es As Global.System.Data.DataColumn
        
        Private columncat_pt As Global.System.Data.DataColumn
        
        Private columncat_it As Global.System.Data.DataColumn
        
        Private columncat_ro As Global.System.Data.DataColumn
        
        Private columncat_sl As Global.System.Data.DataColumn
        
        Private columncat_sr As Global.System.Data.DataColumn
        
        Private columncat_hr As Global.System.Data.DataColumn
        
        Private columncat_lt As Global.System.Data.DataColumn
        
        Private columncat_lv As Global.System.Data.DataColumn
        
        Private columncat_et As Global.System.Data.DataColumn
        
        Private columncat_ru As Global.System.Data.DataColumn
        
        Private columncat_ua As Global.System.Data.DataColumn
        
        Private columncat_bg As Global.System.Data.DataColumn
        
        Private columncat_el As Global.System.Data.DataColumn
        
        Private columncat_tr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_sts_cat"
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
        Public ReadOnly Property id_catColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_cat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ord_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_enColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_en
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_frColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_fr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_csColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_cs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_skColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_sk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_plColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_pl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_huColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_hu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_deColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_de
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_nlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_nl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_daColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_da
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_fiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_fi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_svColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_sv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_esColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_es
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_ptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_pt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_itColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_it
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_roColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_ro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_slColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_sl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_srColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_sr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_hrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_hr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_ltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_lt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_lvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_lv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_etColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_et
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_ruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_ru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_uaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_ua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_bgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_bg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_elColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_el
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cat_trColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncat_tr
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_sts_catRow
            Get
                Return CType(Me.Rows(index),tbl_sts_catRow)
            End Get
        End Property
        
        Public Event tbl_sts_catRowChanging As tbl_sts_catRowChangeEventHandler
        
        Public Event tbl_sts_catRowChanged As tbl_sts_catRowChangeEventHandler
        
        Public Event tbl_sts_catRowDeleting As tbl_sts_catRowChangeEventHandler
        
        Public Event tbl_sts_catRowDeleted As tbl_sts_catRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_sts_catRow(ByVal row As tbl_sts_catRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
