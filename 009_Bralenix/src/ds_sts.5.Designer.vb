Option Strict Off
Option Explicit On

Partial Public Class ds_sts
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_sts_cust_glbDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_sts_cust_glbRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncust_total = New Global.System.Data.DataColumn("cust_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_total)
            Me.columncust_costs = New Global.System.Data.DataColumn("cust_costs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_costs)
            Me.columncust_margin = New Global.System.Data.DataColumn("cust_margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_margin)
            Me.columncust_name = New Global.System.Data.DataColumn("cust_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_name)
            Me.columncust_reg = New Global.System.Data.DataColumn("cust_reg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_reg)
            Me.columncust_total.ReadOnly = true
            Me.columncust_total.DefaultValue = CType(0,Decimal)
            Me.columncust_costs.ReadOnly = true
            Me.columncust_costs.DefaultValue = CType(0,Decimal)
            Me.columncust_margin.ReadOnly = true
            Me.columncust_margin.DefaultValue = CType(0,Decimal)
            Me.columncust_name.ReadOnly = true
            Me.columncust_name.DefaultValue = CType("",String)
            Me.columncust_name.MaxLength = 50
            Me.columncust_reg.ReadOnly = true
            Me.columncust_reg.DefaultValue = CType("y",String)
            Me.columncust_reg.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_sts_cust_glbRow() As tbl_sts_cust_glbRow
            Return CType(Me.NewRow,tbl_sts_cust_glbRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_sts_cust_glbRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_sts_cust_glbRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_sts_cust_glbRowChanged(Me, New tbl_sts_cust_glbRowChangeEvent(CType(e.Row,tbl_sts_cust_glbRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_sts_cust_glbRowChanging(Me, New tbl_sts_cust_glbRowChangeEvent(CType(e.Row,tbl_sts_cust_glbRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_sts_cust_glbRowDeleted(Me, New tbl_sts_cust_glbRowChangeEvent(CType(e.Row,tbl_sts_cust_glbRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_sts_cust_glbRowDeleting(Me, New tbl_sts_cust_glbRowChangeEvent(CType(e.Row,tbl_sts_cust_glbRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_sts_cust_glbRow(ByVal row As tbl_sts_cust_glbRow)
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
            attribute2.FixedValue = "tbl_sts_cust_glbDataTable"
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
    Partial Public Class tbl_sts_lng_sDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_sts_lng_sRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_sts_lng_s"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_sts_lng_sRow
            Get
                Return CType(Me.Rows(index),tbl_sts_lng_sRow)
            End Get
        End Property
        
        Public Event tbl_sts_lng_sRowChanging As tbl_sts_lng_sRowChangeEventHandler
        
        Public Event tbl_sts_lng_sRowChanged As tbl_sts_lng_sRowChangeEventHandler
        
        Public Event tbl_sts_lng_sRowDeleting As tbl_sts_lng_sRowChangeEventHandler
        
        Public Event tbl_sts_lng_sRowDeleted As tbl_sts_lng_sRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_sts_lng_sRow(ByVal row As tbl_sts_lng_sRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_sts_lng_sRow( _
                    ByVal lng_total As Decimal,  _
                    ByVal ord_year As String,  _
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
                    ByVal lng_tr As String) As tbl_sts_lng_sRow
            Dim rowtbl_sts_lng_sRow As tbl_sts_lng_sRow = CType(Me.NewRow,tbl_sts_lng_sRow)
            Dim columnValuesArray() As Object = New Object() {lng_total, ord_year, lng_en, lng_fr, lng_cs, lng_sk, lng_pl, lng_hu, lng_de, lng_nl, lng_da, lng_fi, lng_no, lng_sv, lng_es, lng_pt, lng_it, lng_ro, lng_sl, lng_sr, lng_hr, lng_lt, lng_lv, lng_et, lng_ru, lng_ua, lng_bg, lng_el, lng_tr}
            rowtbl_sts_lng_sRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_sts_lng_sRow)
            Return rowtbl_sts_lng_sRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_sts_lng_sDataTable = CType(MyBase.Clone,tbl_sts_lng_sDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_sts_lng_sDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnlng_total = MyBase.Columns("lng_total")
            Me.columnord_year = MyBase.Columns("ord_year")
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
        
    End Class
    
End Class
