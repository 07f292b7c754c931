Option Strict Off
Option Explicit On

Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletbl_cat = CType(MyBase.Tables("tbl_cat"),tbl_catDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_cat) Is Nothing) Then
                Me.tabletbl_cat.InitVars
            End If
        End If
        Me.tabletbl_vat_except = CType(MyBase.Tables("tbl_vat_except"),tbl_vat_exceptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_vat_except) Is Nothing) Then
                Me.tabletbl_vat_except.InitVars
            End If
        End If
        Me.tabletbl_cur = CType(MyBase.Tables("tbl_cur"),tbl_curDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_cur) Is Nothing) Then
                Me.tabletbl_cur.InitVars
            End If
        End If
        Me.tabletbl_vat = CType(MyBase.Tables("tbl_vat"),tbl_vatDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_vat) Is Nothing) Then
                Me.tabletbl_vat.InitVars
            End If
        End If
        Me.tabletbl_terms = CType(MyBase.Tables("tbl_terms"),tbl_termsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_terms) Is Nothing) Then
                Me.tabletbl_terms.InitVars
            End If
        End If
        Me.tabletbl_lng = CType(MyBase.Tables("tbl_lng"),tbl_lngDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_lng) Is Nothing) Then
                Me.tabletbl_lng.InitVars
            End If
        End If
        Me.tabletbl_acc = CType(MyBase.Tables("tbl_acc"),tbl_accDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_acc) Is Nothing) Then
                Me.tabletbl_acc.InitVars
            End If
        End If
        Me.tabletbl_cust = CType(MyBase.Tables("tbl_cust"),tbl_custDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_cust) Is Nothing) Then
                Me.tabletbl_cust.InitVars
            End If
        End If
        Me.tabletbl_cont = CType(MyBase.Tables("tbl_cont"),tbl_contDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_cont) Is Nothing) Then
                Me.tabletbl_cont.InitVars
            End If
        End If
        Me.tabletbl_leg = CType(MyBase.Tables("tbl_leg"),tbl_legDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_leg) Is Nothing) Then
                Me.tabletbl_leg.InitVars
            End If
        End If
        Me.tabletbl_bnk = CType(MyBase.Tables("tbl_bnk"),tbl_bnkDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_bnk) Is Nothing) Then
                Me.tabletbl_bnk.InitVars
            End If
        End If
        Me.tabletbl_addr = CType(MyBase.Tables("tbl_addr"),tbl_addrDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_addr) Is Nothing) Then
                Me.tabletbl_addr.InitVars
            End If
        End If
        Me.tabletbl_faddr = CType(MyBase.Tables("tbl_faddr"),tbl_faddrDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_faddr) Is Nothing) Then
                Me.tabletbl_faddr.InitVars
            End If
        End If
        Me.tabletbl_supp = CType(MyBase.Tables("tbl_supp"),tbl_suppDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_supp) Is Nothing) Then
                Me.tabletbl_supp.InitVars
            End If
        End If
        Me.tabletbl_srv = CType(MyBase.Tables("tbl_srv"),tbl_srvDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_srv) Is Nothing) Then
                Me.tabletbl_srv.InitVars
            End If
        End If
        Me.tabletbl_ord = CType(MyBase.Tables("tbl_ord"),tbl_ordDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_ord) Is Nothing) Then
                Me.tabletbl_ord.InitVars
            End If
        End If
        Me.tabletbl_prch = CType(MyBase.Tables("tbl_prch"),tbl_prchDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_prch) Is Nothing) Then
                Me.tabletbl_prch.InitVars
            End If
        End If
        Me.tabletbl_phone = CType(MyBase.Tables("tbl_phone"),tbl_phoneDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_phone) Is Nothing) Then
                Me.tabletbl_phone.InitVars
            End If
        End If
        Me.tabletbl_fax = CType(MyBase.Tables("tbl_fax"),tbl_faxDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_fax) Is Nothing) Then
                Me.tabletbl_fax.InitVars
            End If
        End If
        Me.tabletbl_mobil = CType(MyBase.Tables("tbl_mobil"),tbl_mobilDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_mobil) Is Nothing) Then
                Me.tabletbl_mobil.InitVars
            End If
        End If
        Me.tabletbl_mail = CType(MyBase.Tables("tbl_mail"),tbl_mailDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_mail) Is Nothing) Then
                Me.tabletbl_mail.InitVars
            End If
        End If
        Me.tabletbl_dtl = CType(MyBase.Tables("tbl_dtl"),tbl_dtlDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_dtl) Is Nothing) Then
                Me.tabletbl_dtl.InitVars
            End If
        End If
        Me.tabletbl_dtl_cst = CType(MyBase.Tables("tbl_dtl_cst"),tbl_dtl_cstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_dtl_cst) Is Nothing) Then
                Me.tabletbl_dtl_cst.InitVars
            End If
        End If
        Me.tabletbl_appli_leg = CType(MyBase.Tables("tbl_appli_leg"),tbl_appli_legDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_appli_leg) Is Nothing) Then
                Me.tabletbl_appli_leg.InitVars
            End If
        End If
        Me.tabletbl_est = CType(MyBase.Tables("tbl_est"),tbl_estDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_est) Is Nothing) Then
                Me.tabletbl_est.InitVars
            End If
        End If
        Me.tabletbl_prs = CType(MyBase.Tables("tbl_prs"),tbl_prsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_prs) Is Nothing) Then
                Me.tabletbl_prs.InitVars
            End If
        End If
        Me.tabletbl_inv = CType(MyBase.Tables("tbl_inv"),tbl_invDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_inv) Is Nothing) Then
                Me.tabletbl_inv.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ds_frm"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ds_frm.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl_cat = New tbl_catDataTable()
        MyBase.Tables.Add(Me.tabletbl_cat)
        Me.tabletbl_vat_except = New tbl_vat_exceptDataTable()
        MyBase.Tables.Add(Me.tabletbl_vat_except)
        Me.tabletbl_cur = New tbl_curDataTable()
        MyBase.Tables.Add(Me.tabletbl_cur)
        Me.tabletbl_vat = New tbl_vatDataTable()
        MyBase.Tables.Add(Me.tabletbl_vat)
        Me.tabletbl_terms = New tbl_termsDataTable()
        MyBase.Tables.Add(Me.tabletbl_terms)
        Me.tabletbl_lng = New tbl_lngDataTable()
        MyBase.Tables.Add(Me.tabletbl_lng)
        Me.tabletbl_acc = New tbl_accDataTable()
        MyBase.Tables.Add(Me.tabletbl_acc)
        Me.tabletbl_cust = New tbl_custDataTable()
        MyBase.Tables.Add(Me.tabletbl_cust)
        Me.tabletbl_cont = New tbl_contDataTable()
        MyBase.Tables.Add(Me.tabletbl_cont)
        Me.tabletbl_leg = New tbl_legDataTable()
        MyBase.Tables.Add(Me.tabletbl_leg)
        Me.tabletbl_bnk = New tbl_bnkDataTable()
        MyBase.Tables.Add(Me.tabletbl_bnk)
        Me.tabletbl_addr = New tbl_addrDataTable()
        MyBase.Tables.Add(Me.tabletbl_addr)
        Me.tabletbl_faddr = New tbl_faddrDataTable()
        MyBase.Tables.Add(Me.tabletbl_faddr)
        Me.tabletbl_supp = New tbl_suppDataTable()
        MyBase.Tables.Add(Me.tabletbl_supp)
        Me.tabletbl_srv = New tbl_srvDataTable()
        MyBase.Tables.Add(Me.tabletbl_srv)
        Me.tabletbl_ord = New tbl_ordDataTable()
        MyBase.Tables.Add(Me.tabletbl_ord)
        Me.tabletbl_prch = New tbl_prchDataTable()
        MyBase.Tables.Add(Me.tabletbl_prch)
        Me.tabletbl_phone = New tbl_phoneDataTable()
        MyBase.Tables.Add(Me.tabletbl_phone)
        Me.tabletbl_fax = New tbl_faxDataTable()
        MyBase.Tables.Add(Me.tabletbl_fax)
        Me.tabletbl_mobil = New tbl_mobilDataTable()
        MyBase.Tables.Add(Me.tabletbl_mobil)
        Me.tabletbl_mail = New tbl_mailDataTable()
        MyBase.Tables.Add(Me.tabletbl_mail)
        Me.tabletbl_dtl = New tbl_dtlDataTable()
        MyBase.Tables.Add(Me.tabletbl_dtl)
        Me.tabletbl_dtl_cst = New tbl_dtl_cstDataTable()
        MyBase.Tables.Add(Me.tabletbl_dtl_cst)
        Me.tabletbl_appli_leg = New tbl_appli_legDataTable()
        MyBase.Tables.Add(Me.tabletbl_appli_leg)
        Me.tabletbl_est = New tbl_estDataTable()
        MyBase.Tables.Add(Me.tabletbl_est)
        Me.tabletbl_prs = New tbl_prsDataTable()
        MyBase.Tables.Add(Me.tabletbl_prs)
        Me.tabletbl_inv = New tbl_invDataTable()
        MyBase.Tables.Add(Me.tabletbl_inv)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_cat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_vat_except() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_cur() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_vat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_terms() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_lng() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_acc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_cust() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_cont() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_leg() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_bnk() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_addr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_faddr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_supp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_srv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_ord() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_prch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_phone() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_fax() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_mobil() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_mail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_dtl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_dtl_cst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_appli_leg() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_est() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_prs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_inv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ds_frm = New ds_frm()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_catDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_catRow)
        
        Private columnid_cat As Global.System.Data.DataColumn
        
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
            Me.TableName = "tbl_cat"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_catRow
            Get
                Return CType(Me.Rows(index),tbl_catRow)
            End Get
        End Property
        
        Public Event tbl_catRowChanging As tbl_catRowChangeEventHandler
        
        Public Event tbl_catRowChanged As tbl_catRowChangeEventHandler
        
        Public Event tbl_catRowDeleting As tbl_catRowChangeEventHandler
        
        Public Event tbl_catRowDeleted As tbl_catRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_catRow(ByVal row As tbl_catRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_catRow( _
                    ByVal cat_en As String,  _
                    ByVal cat_fr As String,  _
                    ByVal cat_cs As String,  _
                    ByVal cat_sk As String,  _
                    ByVal cat_pl As String,  _
                    ByVal cat_hu As String,  _
                    ByVal cat_de As String,  _
                    ByVal cat_nl As String,  _
                    ByVal cat_da As String,  _
                    ByVal cat_fi As String,  _
                    ByVal cat_no As String,  _
                    ByVal cat_sv As String,  _
                    ByVal cat_es As String,  _
                    ByVal cat_pt As String,  _
                    ByVal cat_it As String,  _
                    ByVal cat_ro As String,  _
                    ByVal cat_sl As String,  _
                    ByVal cat_sr As String,  _
                    ByVal cat_hr As String,  _
                    ByVal cat_lt As String,  _
                    ByVal cat_lv As String,  _
                    ByVal cat_et As String,  _
                    ByVal cat_ru As String,  _
                    ByVal cat_ua As String,  _
                    ByVal cat_bg As String,  _
                    ByVal cat_el As String,  _
                    ByVal cat_tr As String) As tbl_catRow
            Dim row_tbl_catRow As tbl_catRow = CType(Me.NewRow,tbl_catRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cat_en, cat_fr, cat_cs, cat_sk, cat_pl, cat_hu, cat_de, cat_nl, cat_da, cat_fi, cat_no, cat_sv, cat_es, cat_pt, cat_it, cat_ro, cat_sl, cat_sr, cat_hr, cat_lt, cat_lv, cat_et, cat_ru, cat_ua, cat_bg, cat_el, cat_tr}
            row_tbl_catRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_tbl_catRow)
            Return row_tbl_catRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_cat(ByVal id_cat As Integer) As tbl_catRow
            Return CType(Me.Rows.Find(New Object() {id_cat}),tbl_catRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_catDataTable = CType(MyBase.Clone,tbl_catDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_catDataTable()
        End Function
        
    End Class
    
End Class
