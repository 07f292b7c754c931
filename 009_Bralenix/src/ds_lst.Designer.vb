'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ds_lst"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Private tabletbl_cust_listing As tbl_cust_listingDataTable
    
    Private tabletbl_supp_listing As tbl_supp_listingDataTable
    
    Private tabletbl_supp_sel As tbl_supp_selDataTable
    
    Private tabletbl_ord_listing As tbl_ord_listingDataTable
    
    Private tabletbl_cont_listing As tbl_cont_listingDataTable
    
    Private tabletbl_ord_year As tbl_ord_yearDataTable
    
    Private tabletbl_ord_lst As tbl_ord_lstDataTable
    
    Private tabletbl_ord_frm As tbl_ord_frmDataTable
    
    Private tabletbl_prch_listing As tbl_prch_listingDataTable
    
    Private tabletbl_prch_year As tbl_prch_yearDataTable
    
    Private tabletbl_prch_lst As tbl_prch_lstDataTable
    
    Private tabletbl_prch_delivery As tbl_prch_deliveryDataTable
    
    Private tabletbl_prch_paid As tbl_prch_paidDataTable
    
    Private tabletbl_ord_inv As tbl_ord_invDataTable
    
    Private tabletbl_inv_listing As tbl_inv_listingDataTable
    
    Private tabletbl_inv_year As tbl_inv_yearDataTable
    
    Private tabletbl_inv_frm As tbl_inv_frmDataTable
    
    Private tabletbl_inv_lst As tbl_inv_lstDataTable
    
    Private tabletbl_inv_paid As tbl_inv_paidDataTable
    
    Private tabletbl_vat_dclr_q As tbl_vat_dclr_qDataTable
    
    Private tabletbl_vat_dclr_m As tbl_vat_dclr_mDataTable
    
    Private tabletbl_est_listing As tbl_est_listingDataTable
    
    Private tabletbl_est_year As tbl_est_yearDataTable
    
    Private tabletbl_est_lst As tbl_est_lstDataTable
    
    Private tabletbl_cust_lst As tbl_cust_lstDataTable
    
    Private tabletbl_pmfe_cust As tbl_pmfe_custDataTable
    
    Private tabletbl_pmfe_supp As tbl_pmfe_suppDataTable
    
    Private tabletbl_supp_lst As tbl_supp_lstDataTable
    
    Private tabletbl_dtl_rpt As tbl_dtl_rptDataTable
    
    Private tabletbl_dtl_rpt_inv As tbl_dtl_rpt_invDataTable
    
    Private tabletbl_prch_supp_add As tbl_prch_supp_addDataTable
    
    Private tabletbl_prch_ord_add As tbl_prch_ord_addDataTable
    
    Private tabletbl_dtl_cst_rpt As tbl_dtl_cst_rptDataTable
    
    Private tabletbl_dtl_cst_rpt_supp As tbl_dtl_cst_rpt_suppDataTable
    
    Private tabletbl_prch_frm As tbl_prch_frmDataTable
    
    Private tabletbl_mail_cust_supp As tbl_mail_cust_suppDataTable
    
    Private tabletbl_srv_rpt As tbl_srv_rptDataTable
    
    Private tabletbl_vat_year As tbl_vat_yearDataTable
    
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
            If (Not (ds.Tables("tbl_cust_listing")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_cust_listingDataTable(ds.Tables("tbl_cust_listing")))
            End If
            If (Not (ds.Tables("tbl_supp_listing")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_supp_listingDataTable(ds.Tables("tbl_supp_listing")))
            End If
            If (Not (ds.Tables("tbl_supp_sel")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_supp_selDataTable(ds.Tables("tbl_supp_sel")))
            End If
            If (Not (ds.Tables("tbl_ord_listing")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ord_listingDataTable(ds.Tables("tbl_ord_listing")))
            End If
            If (Not (ds.Tables("tbl_cont_listing")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_cont_listingDataTable(ds.Tables("tbl_cont_listing")))
            End If
            If (Not (ds.Tables("tbl_ord_year")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ord_yearDataTable(ds.Tables("tbl_ord_year")))
            End If
            If (Not (ds.Tables("tbl_ord_lst")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ord_lstDataTable(ds.Tables("tbl_ord_lst")))
            End If
            If (Not (ds.Tables("tbl_ord_frm")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ord_frmDataTable(ds.Tables("tbl_ord_frm")))
            End If
            If (Not (ds.Tables("tbl_prch_listing")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_prch_listingDataTable(ds.Tables("tbl_prch_listing")))
            End If
            If (Not (ds.Tables("tbl_prch_year")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_prch_yearDataTable(ds.Tables("tbl_prch_year")))
            End If
            If (Not (ds.Tables("tbl_prch_lst")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_prch_lstDataTable(ds.Tables("tbl_prch_lst")))
            End If
            If (Not (ds.Tables("tbl_prch_delivery")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_prch_deliveryDataTable(ds.Tables("tbl_prch_delivery")))
            End If
            If (Not (ds.Tables("tbl_prch_paid")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_prch_paidDataTable(ds.Tables("tbl_prch_paid")))
            End If
            If (Not (ds.Tables("tbl_ord_inv")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ord_invDataTable(ds.Tables("tbl_ord_inv")))
            End If
            If (Not (ds.Tables("tbl_inv_listing")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_inv_listingDataTable(ds.Tables("tbl_inv_listing")))
            End If
            If (Not (ds.Tables("tbl_inv_year")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_inv_yearDataTable(ds.Tables("tbl_inv_year")))
            End If
            If (Not (ds.Tables("tbl_inv_frm")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_inv_frmDataTable(ds.Tables("tbl_inv_frm")))
            End If
            If (Not (ds.Tables("tbl_inv_lst")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_inv_lstDataTable(ds.Tables("tbl_inv_lst")))
            End If
            If (Not (ds.Tables("tbl_inv_paid")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_inv_paidDataTable(ds.Tables("tbl_inv_paid")))
            End If
            If (Not (ds.Tables("tbl_vat_dclr_q")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_vat_dclr_qDataTable(ds.Tables("tbl_vat_dclr_q")))
            End If
            If (Not (ds.Tables("tbl_vat_dclr_m")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_vat_dclr_mDataTable(ds.Tables("tbl_vat_dclr_m")))
            End If
            If (Not (ds.Tables("tbl_est_listing")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_est_listingDataTable(ds.Tables("tbl_est_listing")))
            End If
            If (Not (ds.Tables("tbl_est_year")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_est_yearDataTable(ds.Tables("tbl_est_year")))
            End If
            If (Not (ds.Tables("tbl_est_lst")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_est_lstDataTable(ds.Tables("tbl_est_lst")))
            End If
            If (Not (ds.Tables("tbl_cust_lst")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_cust_lstDataTable(ds.Tables("tbl_cust_lst")))
            End If
            If (Not (ds.Tables("tbl_pmfe_cust")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_pmfe_custDataTable(ds.Tables("tbl_pmfe_cust")))
            End If
            If (Not (ds.Tables("tbl_pmfe_supp")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_pmfe_suppDataTable(ds.Tables("tbl_pmfe_supp")))
            End If
            If (Not (ds.Tables("tbl_supp_lst")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_supp_lstDataTable(ds.Tables("tbl_supp_lst")))
            End If
            If (Not (ds.Tables("tbl_dtl_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_dtl_rptDataTable(ds.Tables("tbl_dtl_rpt")))
            End If
            If (Not (ds.Tables("tbl_dtl_rpt_inv")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_dtl_rpt_invDataTable(ds.Tables("tbl_dtl_rpt_inv")))
            End If
            If (Not (ds.Tables("tbl_prch_supp_add")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_prch_supp_addDataTable(ds.Tables("tbl_prch_supp_add")))
            End If
            If (Not (ds.Tables("tbl_prch_ord_add")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_prch_ord_addDataTable(ds.Tables("tbl_prch_ord_add")))
            End If
            If (Not (ds.Tables("tbl_dtl_cst_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_dtl_cst_rptDataTable(ds.Tables("tbl_dtl_cst_rpt")))
            End If
            If (Not (ds.Tables("tbl_dtl_cst_rpt_supp")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_dtl_cst_rpt_suppDataTable(ds.Tables("tbl_dtl_cst_rpt_supp")))
            End If
            If (Not (ds.Tables("tbl_prch_frm")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_prch_frmDataTable(ds.Tables("tbl_prch_frm")))
            End If
            If (Not (ds.Tables("tbl_mail_cust_supp")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_mail_cust_suppDataTable(ds.Tables("tbl_mail_cust_supp")))
            End If
            If (Not (ds.Tables("tbl_srv_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_srv_rptDataTable(ds.Tables("tbl_srv_rpt")))
            End If
            If (Not (ds.Tables("tbl_vat_year")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_vat_yearDataTable(ds.Tables("tbl_vat_year")))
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
    Public ReadOnly Property tbl_cust_listing() As tbl_cust_listingDataTable
        Get
            Return Me.tabletbl_cust_listing
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_supp_listing() As tbl_supp_listingDataTable
        Get
            Return Me.tabletbl_supp_listing
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_supp_sel() As tbl_supp_selDataTable
        Get
            Return Me.tabletbl_supp_sel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_ord_listing() As tbl_ord_listingDataTable
        Get
            Return Me.tabletbl_ord_listing
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_cont_listing() As tbl_cont_listingDataTable
        Get
            Return Me.tabletbl_cont_listing
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_ord_year() As tbl_ord_yearDataTable
        Get
            Return Me.tabletbl_ord_year
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_ord_lst() As tbl_ord_lstDataTable
        Get
            Return Me.tabletbl_ord_lst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_ord_frm() As tbl_ord_frmDataTable
        Get
            Return Me.tabletbl_ord_frm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_prch_listing() As tbl_prch_listingDataTable
        Get
            Return Me.tabletbl_prch_listing
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_prch_year() As tbl_prch_yearDataTable
        Get
            Return Me.tabletbl_prch_year
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_prch_lst() As tbl_prch_lstDataTable
        Get
            Return Me.tabletbl_prch_lst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_prch_delivery() As tbl_prch_deliveryDataTable
        Get
            Return Me.tabletbl_prch_delivery
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_prch_paid() As tbl_prch_paidDataTable
        Get
            Return Me.tabletbl_prch_paid
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_ord_inv() As tbl_ord_invDataTable
        Get
            Return Me.tabletbl_ord_inv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_inv_listing() As tbl_inv_listingDataTable
        Get
            Return Me.tabletbl_inv_listing
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_inv_year() As tbl_inv_yearDataTable
        Get
            Return Me.tabletbl_inv_year
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_inv_frm() As tbl_inv_frmDataTable
        Get
            Return Me.tabletbl_inv_frm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_inv_lst() As tbl_inv_lstDataTable
        Get
            Return Me.tabletbl_inv_lst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_inv_paid() As tbl_inv_paidDataTable
        Get
            Return Me.tabletbl_inv_paid
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_vat_dclr_q() As tbl_vat_dclr_qDataTable
        Get
            Return Me.tabletbl_vat_dclr_q
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_vat_dclr_m() As tbl_vat_dclr_mDataTable
        Get
            Return Me.tabletbl_vat_dclr_m
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_est_listing() As tbl_est_listingDataTable
        Get
            Return Me.tabletbl_est_listing
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_est_year() As tbl_est_yearDataTable
        Get
            Return Me.tabletbl_est_year
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_est_lst() As tbl_est_lstDataTable
        Get
            Return Me.tabletbl_est_lst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_cust_lst() As tbl_cust_lstDataTable
        Get
            Return Me.tabletbl_cust_lst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_pmfe_cust() As tbl_pmfe_custDataTable
        Get
            Return Me.tabletbl_pmfe_cust
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_pmfe_supp() As tbl_pmfe_suppDataTable
        Get
            Return Me.tabletbl_pmfe_supp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_supp_lst() As tbl_supp_lstDataTable
        Get
            Return Me.tabletbl_supp_lst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_dtl_rpt() As tbl_dtl_rptDataTable
        Get
            Return Me.tabletbl_dtl_rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_dtl_rpt_inv() As tbl_dtl_rpt_invDataTable
        Get
            Return Me.tabletbl_dtl_rpt_inv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_prch_supp_add() As tbl_prch_supp_addDataTable
        Get
            Return Me.tabletbl_prch_supp_add
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_prch_ord_add() As tbl_prch_ord_addDataTable
        Get
            Return Me.tabletbl_prch_ord_add
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_dtl_cst_rpt() As tbl_dtl_cst_rptDataTable
        Get
            Return Me.tabletbl_dtl_cst_rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_dtl_cst_rpt_supp() As tbl_dtl_cst_rpt_suppDataTable
        Get
            Return Me.tabletbl_dtl_cst_rpt_supp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_prch_frm() As tbl_prch_frmDataTable
        Get
            Return Me.tabletbl_prch_frm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_mail_cust_supp() As tbl_mail_cust_suppDataTable
        Get
            Return Me.tabletbl_mail_cust_supp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_srv_rpt() As tbl_srv_rptDataTable
        Get
            Return Me.tabletbl_srv_rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_vat_year() As tbl_vat_yearDataTable
        Get
            Return Me.tabletbl_vat_year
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
        Dim cln As ds_lst = CType(MyBase.Clone,ds_lst)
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
    
End Class
