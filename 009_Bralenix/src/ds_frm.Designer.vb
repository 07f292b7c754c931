'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ds_frm"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Private tabletbl_cat As tbl_catDataTable
    
    Private tabletbl_vat_except As tbl_vat_exceptDataTable
    
    Private tabletbl_cur As tbl_curDataTable
    
    Private tabletbl_vat As tbl_vatDataTable
    
    Private tabletbl_terms As tbl_termsDataTable
    
    Private tabletbl_lng As tbl_lngDataTable
    
    Private tabletbl_acc As tbl_accDataTable
    
    Private tabletbl_cust As tbl_custDataTable
    
    Private tabletbl_cont As tbl_contDataTable
    
    Private tabletbl_leg As tbl_legDataTable
    
    Private tabletbl_bnk As tbl_bnkDataTable
    
    Private tabletbl_addr As tbl_addrDataTable
    
    Private tabletbl_faddr As tbl_faddrDataTable
    
    Private tabletbl_supp As tbl_suppDataTable
    
    Private tabletbl_srv As tbl_srvDataTable
    
    Private tabletbl_ord As tbl_ordDataTable
    
    Private tabletbl_prch As tbl_prchDataTable
    
    Private tabletbl_phone As tbl_phoneDataTable
    
    Private tabletbl_fax As tbl_faxDataTable
    
    Private tabletbl_mobil As tbl_mobilDataTable
    
    Private tabletbl_mail As tbl_mailDataTable
    
    Private tabletbl_dtl As tbl_dtlDataTable
    
    Private tabletbl_dtl_cst As tbl_dtl_cstDataTable
    
    Private tabletbl_appli_leg As tbl_appli_legDataTable
    
    Private tabletbl_est As tbl_estDataTable
    
    Private tabletbl_prs As tbl_prsDataTable
    
    Private tabletbl_inv As tbl_invDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tbl_cat")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_catDataTable(ds.Tables("tbl_cat")))
            End If
            If (Not (ds.Tables("tbl_vat_except")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_vat_exceptDataTable(ds.Tables("tbl_vat_except")))
            End If
            If (Not (ds.Tables("tbl_cur")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_curDataTable(ds.Tables("tbl_cur")))
            End If
            If (Not (ds.Tables("tbl_vat")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_vatDataTable(ds.Tables("tbl_vat")))
            End If
            If (Not (ds.Tables("tbl_terms")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_termsDataTable(ds.Tables("tbl_terms")))
            End If
            If (Not (ds.Tables("tbl_lng")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_lngDataTable(ds.Tables("tbl_lng")))
            End If
            If (Not (ds.Tables("tbl_acc")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_accDataTable(ds.Tables("tbl_acc")))
            End If
            If (Not (ds.Tables("tbl_cust")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_custDataTable(ds.Tables("tbl_cust")))
            End If
            If (Not (ds.Tables("tbl_cont")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_contDataTable(ds.Tables("tbl_cont")))
            End If
            If (Not (ds.Tables("tbl_leg")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_legDataTable(ds.Tables("tbl_leg")))
            End If
            If (Not (ds.Tables("tbl_bnk")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_bnkDataTable(ds.Tables("tbl_bnk")))
            End If
            If (Not (ds.Tables("tbl_addr")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_addrDataTable(ds.Tables("tbl_addr")))
            End If
            If (Not (ds.Tables("tbl_faddr")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_faddrDataTable(ds.Tables("tbl_faddr")))
            End If
            If (Not (ds.Tables("tbl_supp")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_suppDataTable(ds.Tables("tbl_supp")))
            End If
            If (Not (ds.Tables("tbl_srv")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_srvDataTable(ds.Tables("tbl_srv")))
            End If
            If (Not (ds.Tables("tbl_ord")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ordDataTable(ds.Tables("tbl_ord")))
            End If
            If (Not (ds.Tables("tbl_prch")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_prchDataTable(ds.Tables("tbl_prch")))
            End If
            If (Not (ds.Tables("tbl_phone")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_phoneDataTable(ds.Tables("tbl_phone")))
            End If
            If (Not (ds.Tables("tbl_fax")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_faxDataTable(ds.Tables("tbl_fax")))
            End If
            If (Not (ds.Tables("tbl_mobil")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_mobilDataTable(ds.Tables("tbl_mobil")))
            End If
            If (Not (ds.Tables("tbl_mail")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_mailDataTable(ds.Tables("tbl_mail")))
            End If
            If (Not (ds.Tables("tbl_dtl")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_dtlDataTable(ds.Tables("tbl_dtl")))
            End If
            If (Not (ds.Tables("tbl_dtl_cst")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_dtl_cstDataTable(ds.Tables("tbl_dtl_cst")))
            End If
            If (Not (ds.Tables("tbl_appli_leg")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_appli_legDataTable(ds.Tables("tbl_appli_leg")))
            End If
            If (Not (ds.Tables("tbl_est")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_estDataTable(ds.Tables("tbl_est")))
            End If
            If (Not (ds.Tables("tbl_prs")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_prsDataTable(ds.Tables("tbl_prs")))
            End If
            If (Not (ds.Tables("tbl_inv")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_invDataTable(ds.Tables("tbl_inv")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_cat() As tbl_catDataTable
        Get
            Return Me.tabletbl_cat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_vat_except() As tbl_vat_exceptDataTable
        Get
            Return Me.tabletbl_vat_except
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_cur() As tbl_curDataTable
        Get
            Return Me.tabletbl_cur
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_vat() As tbl_vatDataTable
        Get
            Return Me.tabletbl_vat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_terms() As tbl_termsDataTable
        Get
            Return Me.tabletbl_terms
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_lng() As tbl_lngDataTable
        Get
            Return Me.tabletbl_lng
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_acc() As tbl_accDataTable
        Get
            Return Me.tabletbl_acc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_cust() As tbl_custDataTable
        Get
            Return Me.tabletbl_cust
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_cont() As tbl_contDataTable
        Get
            Return Me.tabletbl_cont
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_leg() As tbl_legDataTable
        Get
            Return Me.tabletbl_leg
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_bnk() As tbl_bnkDataTable
        Get
            Return Me.tabletbl_bnk
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_addr() As tbl_addrDataTable
        Get
            Return Me.tabletbl_addr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_faddr() As tbl_faddrDataTable
        Get
            Return Me.tabletbl_faddr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_supp() As tbl_suppDataTable
        Get
            Return Me.tabletbl_supp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_srv() As tbl_srvDataTable
        Get
            Return Me.tabletbl_srv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_ord() As tbl_ordDataTable
        Get
            Return Me.tabletbl_ord
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_prch() As tbl_prchDataTable
        Get
            Return Me.tabletbl_prch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_phone() As tbl_phoneDataTable
        Get
            Return Me.tabletbl_phone
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_fax() As tbl_faxDataTable
        Get
            Return Me.tabletbl_fax
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_mobil() As tbl_mobilDataTable
        Get
            Return Me.tabletbl_mobil
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_mail() As tbl_mailDataTable
        Get
            Return Me.tabletbl_mail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_dtl() As tbl_dtlDataTable
        Get
            Return Me.tabletbl_dtl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_dtl_cst() As tbl_dtl_cstDataTable
        Get
            Return Me.tabletbl_dtl_cst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_appli_leg() As tbl_appli_legDataTable
        Get
            Return Me.tabletbl_appli_leg
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_est() As tbl_estDataTable
        Get
            Return Me.tabletbl_est
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_prs() As tbl_prsDataTable
        Get
            Return Me.tabletbl_prs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_inv() As tbl_invDataTable
        Get
            Return Me.tabletbl_inv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds_frm = CType(MyBase.Clone,ds_frm)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tbl_cat")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_catDataTable(ds.Tables("tbl_cat")))
            End If
            If (Not (ds.Tables("tbl_vat_except")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_vat_exceptDataTable(ds.Tables("tbl_vat_except")))
            End If
            If (Not (ds.Tables("tbl_cur")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_curDataTable(ds.Tables("tbl_cur")))
            End If
            If (Not (ds.Tables("tbl_vat")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_vatDataTable(ds.Tables("tbl_vat")))
            End If
            If (Not (ds.Tables("tbl_terms")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_termsDataTable(ds.Tables("tbl_terms")))
            End If
            If (Not (ds.Tables("tbl_lng")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_lngDataTable(ds.Tables("tbl_lng")))
            End If
            If (Not (ds.Tables("tbl_acc")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_accDataTable(ds.Tables("tbl_acc")))
            End If
            If (Not (ds.Tables("tbl_cust")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_custDataTable(ds.Tables("tbl_cust")))
            End If
            If (Not (ds.Tables("tbl_cont")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_contDataTable(ds.Tables("tbl_cont")))
            End If
            If (Not (ds.Tables("tbl_leg")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_legDataTable(ds.Tables("tbl_leg")))
            End If
            If (Not (ds.Tables("tbl_bnk")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_bnkDataTable(ds.Tables("tbl_bnk")))
            End If
            If (Not (ds.Tables("tbl_addr")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_addrDataTable(ds.Tables("tbl_addr")))
            End If
            If (Not (ds.Tables("tbl_faddr")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_faddrDataTable(ds.Tables("tbl_faddr")))
            End If
            If (Not (ds.Tables("tbl_supp")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_suppDataTable(ds.Tables("tbl_supp")))
            End If
            If (Not (ds.Tables("tbl_srv")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_srvDataTable(ds.Tables("tbl_srv")))
            End If
            If (Not (ds.Tables("tbl_ord")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ordDataTable(ds.Tables("tbl_ord")))
            End If
            If (Not (ds.Tables("tbl_prch")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_prchDataTable(ds.Tables("tbl_prch")))
            End If
            If (Not (ds.Tables("tbl_phone")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_phoneDataTable(ds.Tables("tbl_phone")))
            End If
            If (Not (ds.Tables("tbl_fax")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_faxDataTable(ds.Tables("tbl_fax")))
            End If
            If (Not (ds.Tables("tbl_mobil")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_mobilDataTable(ds.Tables("tbl_mobil")))
            End If
            If (Not (ds.Tables("tbl_mail")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_mailDataTable(ds.Tables("tbl_mail")))
            End If
            If (Not (ds.Tables("tbl_dtl")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_dtlDataTable(ds.Tables("tbl_dtl")))
            End If
            If (Not (ds.Tables("tbl_dtl_cst")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_dtl_cstDataTable(ds.Tables("tbl_dtl_cst")))
            End If
            If (Not (ds.Tables("tbl_appli_leg")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_appli_legDataTable(ds.Tables("tbl_appli_leg")))
            End If
            If (Not (ds.Tables("tbl_est")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_estDataTable(ds.Tables("tbl_est")))
            End If
            If (Not (ds.Tables("tbl_prs")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_prsDataTable(ds.Tables("tbl_prs")))
            End If
            If (Not (ds.Tables("tbl_inv")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_invDataTable(ds.Tables("tbl_inv")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
