Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletbl_cust_listing = CType(MyBase.Tables("tbl_cust_listing"),tbl_cust_listingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_cust_listing) Is Nothing) Then
                Me.tabletbl_cust_listing.InitVars
            End If
        End If
        Me.tabletbl_supp_listing = CType(MyBase.Tables("tbl_supp_listing"),tbl_supp_listingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_supp_listing) Is Nothing) Then
                Me.tabletbl_supp_listing.InitVars
            End If
        End If
        Me.tabletbl_supp_sel = CType(MyBase.Tables("tbl_supp_sel"),tbl_supp_selDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_supp_sel) Is Nothing) Then
                Me.tabletbl_supp_sel.InitVars
            End If
        End If
        Me.tabletbl_ord_listing = CType(MyBase.Tables("tbl_ord_listing"),tbl_ord_listingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_ord_listing) Is Nothing) Then
                Me.tabletbl_ord_listing.InitVars
            End If
        End If
        Me.tabletbl_cont_listing = CType(MyBase.Tables("tbl_cont_listing"),tbl_cont_listingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_cont_listing) Is Nothing) Then
                Me.tabletbl_cont_listing.InitVars
            End If
        End If
        Me.tabletbl_ord_year = CType(MyBase.Tables("tbl_ord_year"),tbl_ord_yearDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_ord_year) Is Nothing) Then
                Me.tabletbl_ord_year.InitVars
            End If
        End If
        Me.tabletbl_ord_lst = CType(MyBase.Tables("tbl_ord_lst"),tbl_ord_lstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_ord_lst) Is Nothing) Then
                Me.tabletbl_ord_lst.InitVars
            End If
        End If
        Me.tabletbl_ord_frm = CType(MyBase.Tables("tbl_ord_frm"),tbl_ord_frmDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_ord_frm) Is Nothing) Then
                Me.tabletbl_ord_frm.InitVars
            End If
        End If
        Me.tabletbl_prch_listing = CType(MyBase.Tables("tbl_prch_listing"),tbl_prch_listingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_prch_listing) Is Nothing) Then
                Me.tabletbl_prch_listing.InitVars
            End If
        End If
        Me.tabletbl_prch_year = CType(MyBase.Tables("tbl_prch_year"),tbl_prch_yearDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_prch_year) Is Nothing) Then
                Me.tabletbl_prch_year.InitVars
            End If
        End If
        Me.tabletbl_prch_lst = CType(MyBase.Tables("tbl_prch_lst"),tbl_prch_lstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_prch_lst) Is Nothing) Then
                Me.tabletbl_prch_lst.InitVars
            End If
        End If
        Me.tabletbl_prch_delivery = CType(MyBase.Tables("tbl_prch_delivery"),tbl_prch_deliveryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_prch_delivery) Is Nothing) Then
                Me.tabletbl_prch_delivery.InitVars
            End If
        End If
        Me.tabletbl_prch_paid = CType(MyBase.Tables("tbl_prch_paid"),tbl_prch_paidDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_prch_paid) Is Nothing) Then
                Me.tabletbl_prch_paid.InitVars
            End If
        End If
        Me.tabletbl_ord_inv = CType(MyBase.Tables("tbl_ord_inv"),tbl_ord_invDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_ord_inv) Is Nothing) Then
                Me.tabletbl_ord_inv.InitVars
            End If
        End If
        Me.tabletbl_inv_listing = CType(MyBase.Tables("tbl_inv_listing"),tbl_inv_listingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_inv_listing) Is Nothing) Then
                Me.tabletbl_inv_listing.InitVars
            End If
        End If
        Me.tabletbl_inv_year = CType(MyBase.Tables("tbl_inv_year"),tbl_inv_yearDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_inv_year) Is Nothing) Then
                Me.tabletbl_inv_year.InitVars
            End If
        End If
        Me.tabletbl_inv_frm = CType(MyBase.Tables("tbl_inv_frm"),tbl_inv_frmDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_inv_frm) Is Nothing) Then
                Me.tabletbl_inv_frm.InitVars
            End If
        End If
        Me.tabletbl_inv_lst = CType(MyBase.Tables("tbl_inv_lst"),tbl_inv_lstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_inv_lst) Is Nothing) Then
                Me.tabletbl_inv_lst.InitVars
            End If
        End If
        Me.tabletbl_inv_paid = CType(MyBase.Tables("tbl_inv_paid"),tbl_inv_paidDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_inv_paid) Is Nothing) Then
                Me.tabletbl_inv_paid.InitVars
            End If
        End If
        Me.tabletbl_vat_dclr_q = CType(MyBase.Tables("tbl_vat_dclr_q"),tbl_vat_dclr_qDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_vat_dclr_q) Is Nothing) Then
                Me.tabletbl_vat_dclr_q.InitVars
            End If
        End If
        Me.tabletbl_vat_dclr_m = CType(MyBase.Tables("tbl_vat_dclr_m"),tbl_vat_dclr_mDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_vat_dclr_m) Is Nothing) Then
                Me.tabletbl_vat_dclr_m.InitVars
            End If
        End If
        Me.tabletbl_est_listing = CType(MyBase.Tables("tbl_est_listing"),tbl_est_listingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_est_listing) Is Nothing) Then
                Me.tabletbl_est_listing.InitVars
            End If
        End If
        Me.tabletbl_est_year = CType(MyBase.Tables("tbl_est_year"),tbl_est_yearDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_est_year) Is Nothing) Then
                Me.tabletbl_est_year.InitVars
            End If
        End If
        Me.tabletbl_est_lst = CType(MyBase.Tables("tbl_est_lst"),tbl_est_lstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_est_lst) Is Nothing) Then
                Me.tabletbl_est_lst.InitVars
            End If
        End If
        Me.tabletbl_cust_lst = CType(MyBase.Tables("tbl_cust_lst"),tbl_cust_lstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_cust_lst) Is Nothing) Then
                Me.tabletbl_cust_lst.InitVars
            End If
        End If
        Me.tabletbl_pmfe_cust = CType(MyBase.Tables("tbl_pmfe_cust"),tbl_pmfe_custDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_pmfe_cust) Is Nothing) Then
                Me.tabletbl_pmfe_cust.InitVars
            End If
        End If
        Me.tabletbl_pmfe_supp = CType(MyBase.Tables("tbl_pmfe_supp"),tbl_pmfe_suppDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_pmfe_supp) Is Nothing) Then
                Me.tabletbl_pmfe_supp.InitVars
            End If
        End If
        Me.tabletbl_supp_lst = CType(MyBase.Tables("tbl_supp_lst"),tbl_supp_lstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_supp_lst) Is Nothing) Then
                Me.tabletbl_supp_lst.InitVars
            End If
        End If
        Me.tabletbl_dtl_rpt = CType(MyBase.Tables("tbl_dtl_rpt"),tbl_dtl_rptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_dtl_rpt) Is Nothing) Then
                Me.tabletbl_dtl_rpt.InitVars
            End If
        End If
        Me.tabletbl_dtl_rpt_inv = CType(MyBase.Tables("tbl_dtl_rpt_inv"),tbl_dtl_rpt_invDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_dtl_rpt_inv) Is Nothing) Then
                Me.tabletbl_dtl_rpt_inv.InitVars
            End If
        End If
        Me.tabletbl_prch_supp_add = CType(MyBase.Tables("tbl_prch_supp_add"),tbl_prch_supp_addDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_prch_supp_add) Is Nothing) Then
                Me.tabletbl_prch_supp_add.InitVars
            End If
        End If
        Me.tabletbl_prch_ord_add = CType(MyBase.Tables("tbl_prch_ord_add"),tbl_prch_ord_addDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_prch_ord_add) Is Nothing) Then
                Me.tabletbl_prch_ord_add.InitVars
            End If
        End If
        Me.tabletbl_dtl_cst_rpt = CType(MyBase.Tables("tbl_dtl_cst_rpt"),tbl_dtl_cst_rptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_dtl_cst_rpt) Is Nothing) Then
                Me.tabletbl_dtl_cst_rpt.InitVars
            End If
        End If
        Me.tabletbl_dtl_cst_rpt_supp = CType(MyBase.Tables("tbl_dtl_cst_rpt_supp"),tbl_dtl_cst_rpt_suppDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_dtl_cst_rpt_supp) Is Nothing) Then
                Me.tabletbl_dtl_cst_rpt_supp.InitVars
            End If
        End If
        Me.tabletbl_prch_frm = CType(MyBase.Tables("tbl_prch_frm"),tbl_prch_frmDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_prch_frm) Is Nothing) Then
                Me.tabletbl_prch_frm.InitVars
            End If
        End If
        Me.tabletbl_mail_cust_supp = CType(MyBase.Tables("tbl_mail_cust_supp"),tbl_mail_cust_suppDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_mail_cust_supp) Is Nothing) Then
                Me.tabletbl_mail_cust_supp.InitVars
            End If
        End If
        Me.tabletbl_srv_rpt = CType(MyBase.Tables("tbl_srv_rpt"),tbl_srv_rptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_srv_rpt) Is Nothing) Then
                Me.tabletbl_srv_rpt.InitVars
            End If
        End If
        Me.tabletbl_vat_year = CType(MyBase.Tables("tbl_vat_year"),tbl_vat_yearDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_vat_year) Is Nothing) Then
                Me.tabletbl_vat_year.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ds_lst"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ds_lst.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl_cust_listing = New tbl_cust_listingDataTable()
        MyBase.Tables.Add(Me.tabletbl_cust_listing)
        Me.tabletbl_supp_listing = New tbl_supp_listingDataTable()
        MyBase.Tables.Add(Me.tabletbl_supp_listing)
        Me.tabletbl_supp_sel = New tbl_supp_selDataTable()
        MyBase.Tables.Add(Me.tabletbl_supp_sel)
        Me.tabletbl_ord_listing = New tbl_ord_listingDataTable()
        MyBase.Tables.Add(Me.tabletbl_ord_listing)
        Me.tabletbl_cont_listing = New tbl_cont_listingDataTable()
        MyBase.Tables.Add(Me.tabletbl_cont_listing)
        Me.tabletbl_ord_year = New tbl_ord_yearDataTable()
        MyBase.Tables.Add(Me.tabletbl_ord_year)
        Me.tabletbl_ord_lst = New tbl_ord_lstDataTable()
        MyBase.Tables.Add(Me.tabletbl_ord_lst)
        Me.tabletbl_ord_frm = New tbl_ord_frmDataTable()
        MyBase.Tables.Add(Me.tabletbl_ord_frm)
        Me.tabletbl_prch_listing = New tbl_prch_listingDataTable()
        MyBase.Tables.Add(Me.tabletbl_prch_listing)
        Me.tabletbl_prch_year = New tbl_prch_yearDataTable()
        MyBase.Tables.Add(Me.tabletbl_prch_year)
        Me.tabletbl_prch_lst = New tbl_prch_lstDataTable()
        MyBase.Tables.Add(Me.tabletbl_prch_lst)
        Me.tabletbl_prch_delivery = New tbl_prch_deliveryDataTable()
        MyBase.Tables.Add(Me.tabletbl_prch_delivery)
        Me.tabletbl_prch_paid = New tbl_prch_paidDataTable()
        MyBase.Tables.Add(Me.tabletbl_prch_paid)
        Me.tabletbl_ord_inv = New tbl_ord_invDataTable()
        MyBase.Tables.Add(Me.tabletbl_ord_inv)
        Me.tabletbl_inv_listing = New tbl_inv_listingDataTable()
        MyBase.Tables.Add(Me.tabletbl_inv_listing)
        Me.tabletbl_inv_year = New tbl_inv_yearDataTable()
        MyBase.Tables.Add(Me.tabletbl_inv_year)
        Me.tabletbl_inv_frm = New tbl_inv_frmDataTable()
        MyBase.Tables.Add(Me.tabletbl_inv_frm)
        Me.tabletbl_inv_lst = New tbl_inv_lstDataTable()
        MyBase.Tables.Add(Me.tabletbl_inv_lst)
        Me.tabletbl_inv_paid = New tbl_inv_paidDataTable()
        MyBase.Tables.Add(Me.tabletbl_inv_paid)
        Me.tabletbl_vat_dclr_q = New tbl_vat_dclr_qDataTable()
        MyBase.Tables.Add(Me.tabletbl_vat_dclr_q)
        Me.tabletbl_vat_dclr_m = New tbl_vat_dclr_mDataTable()
        MyBase.Tables.Add(Me.tabletbl_vat_dclr_m)
        Me.tabletbl_est_listing = New tbl_est_listingDataTable()
        MyBase.Tables.Add(Me.tabletbl_est_listing)
        Me.tabletbl_est_year = New tbl_est_yearDataTable()
        MyBase.Tables.Add(Me.tabletbl_est_year)
        Me.tabletbl_est_lst = New tbl_est_lstDataTable()
        MyBase.Tables.Add(Me.tabletbl_est_lst)
        Me.tabletbl_cust_lst = New tbl_cust_lstDataTable()
        MyBase.Tables.Add(Me.tabletbl_cust_lst)
        Me.tabletbl_pmfe_cust = New tbl_pmfe_custDataTable()
        MyBase.Tables.Add(Me.tabletbl_pmfe_cust)
        Me.tabletbl_pmfe_supp = New tbl_pmfe_suppDataTable()
        MyBase.Tables.Add(Me.tabletbl_pmfe_supp)
        Me.tabletbl_supp_lst = New tbl_supp_lstDataTable()
        MyBase.Tables.Add(Me.tabletbl_supp_lst)
        Me.tabletbl_dtl_rpt = New tbl_dtl_rptDataTable()
        MyBase.Tables.Add(Me.tabletbl_dtl_rpt)
        Me.tabletbl_dtl_rpt_inv = New tbl_dtl_rpt_invDataTable()
        MyBase.Tables.Add(Me.tabletbl_dtl_rpt_inv)
        Me.tabletbl_prch_supp_add = New tbl_prch_supp_addDataTable()
        MyBase.Tables.Add(Me.tabletbl_prch_supp_add)
        Me.tabletbl_prch_ord_add = New tbl_prch_ord_addDataTable()
        MyBase.Tables.Add(Me.tabletbl_prch_ord_add)
        Me.tabletbl_dtl_cst_rpt = New tbl_dtl_cst_rptDataTable()
        MyBase.Tables.Add(Me.tabletbl_dtl_cst_rpt)
        Me.tabletbl_dtl_cst_rpt_supp = New tbl_dtl_cst_rpt_suppDataTable()
        MyBase.Tables.Add(Me.tabletbl_dtl_cst_rpt_supp)
        Me.tabletbl_prch_frm = New tbl_prch_frmDataTable()
        MyBase.Tables.Add(Me.tabletbl_prch_frm)
        Me.tabletbl_mail_cust_supp = New tbl_mail_cust_suppDataTable()
        MyBase.Tables.Add(Me.tabletbl_mail_cust_supp)
        Me.tabletbl_srv_rpt = New tbl_srv_rptDataTable()
        MyBase.Tables.Add(Me.tabletbl_srv_rpt)
        Me.tabletbl_vat_year = New tbl_vat_yearDataTable()
        MyBase.Tables.Add(Me.tabletbl_vat_year)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_cust_listing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_supp_listing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_supp_sel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_ord_listing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_cont_listing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_ord_year() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_ord_lst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_ord_frm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_prch_listing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_prch_year() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_prch_lst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_prch_delivery() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_prch_paid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_ord_inv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_inv_listing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_inv_year() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_inv_frm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_inv_lst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_inv_paid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_vat_dclr_q() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_vat_dclr_m() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_est_listing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_est_year() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_est_lst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_cust_lst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_pmfe_cust() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_pmfe_supp() As Boolean
        Return false
    End Function
    
End Class
