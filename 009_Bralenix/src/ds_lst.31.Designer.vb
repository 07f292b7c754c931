Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_dtl_cst_rptDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_dtl_cst_rptRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_dtl_cst_rptRowDeleting(Me, New tbl_dtl_cst_rptRowChangeEvent(CType(e.Row,tbl_dtl_cst_rptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_dtl_cst_rptRow(ByVal row As tbl_dtl_cst_rptRow)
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
            attribute2.FixedValue = "tbl_dtl_cst_rptDataTable"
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
    Partial Public Class tbl_dtl_cst_rpt_suppDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_dtl_cst_rpt_suppRow)
        
        Private columnid_ord As Global.System.Data.DataColumn
        
        Private columnid_cat As Global.System.Data.DataColumn
        
        Private columnid_lng_s As Global.System.Data.DataColumn
        
        Private columnid_lng_t As Global.System.Data.DataColumn
        
        Private columndtl_rate As Global.System.Data.DataColumn
        
        Private columndtl_qty As Global.System.Data.DataColumn
        
        Private columndtl_total As Global.System.Data.DataColumn
        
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
        
        Private columnlng_t_el As Global.System.Data.DataColumn
        
        Private columnlng_t_tr As Global.System.Data.DataColumn
        
        Private columnid_dtl_cst As Global.System.Data.DataColumn
        
        Private columnid_prch As Global.System.Data.DataColumn
        
        Private columnid_supp As Global.System.Data.DataColumn
        
        Private columnsupplier As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_dtl_cst_rpt_supp"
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
        Public ReadOnly Property id_ordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_ord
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_plColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_pl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_huColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_hu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_deColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_de
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_nlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_nl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_daColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_da
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_fiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_fi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_svColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_sv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_esColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_es
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_ptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_pt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_itColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_it
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_roColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_ro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_slColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_sl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_srColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_sr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_hrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_hr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_ltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_lt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_lvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_lv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_etColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_et
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_ruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_ru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_uaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_ua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_bgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_bg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_elColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_el
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lng_t_trColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlng_t_tr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_dtl_cstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_dtl_cst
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
        Public ReadOnly Property supplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupplier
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_dtl_cst_rpt_suppRow
            Get
                Return CType(Me.Rows(index),tbl_dtl_cst_rpt_suppRow)
            End Get
        End Property
        
        Public Event tbl_dtl_cst_rpt_suppRowChanging As tbl_dtl_cst_rpt_suppRowChangeEventHandler
        
        Public Event tbl_dtl_cst_rpt_suppRowChanged As tbl_dtl_cst_rpt_suppRowChangeEventHandler
        
        Public Event tbl_dtl_cst_rpt_suppRowDeleting As tbl_dtl_cst_rpt_suppRowChangeEventHandler
        
        Public Event tbl_dtl_cst_rpt_suppRowDeleted As tbl_dtl_cst_rpt_suppRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Addtbl_dtl_cst_rpt_suppRow(ByVal row As tbl_dtl_cst_rpt_suppRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
