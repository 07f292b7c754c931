Partial Module m_bnd

  ''' <summary>
  ''' One instance of each dataset serves the whole application. Every screen binds to these same
  ''' objects, so filling, clearing or rejecting changes on a table in one form changes what every
  ''' other open form shows. A DataTable is safe only for concurrent reads, so fills and edits
  ''' should stay on one thread.
  ''' </summary>
  Friend ds As ds_frm = New ds_frm, ds_list As ds_lst = New ds_lst, ds_stats As ds_sts = New ds_sts
  ''' <summary>
  ''' These sources are separate objects from bnds_cat and bnds_lng. Each BindingSource keeps its
  ''' own current position and filter, so moving the category or language pickers of a detail line
  ''' does not move the main lists.
  ''' </summary>
  Friend bnds_dtl_cat As BindingSource = New BindingSource, bnds_dtl_slng As BindingSource = New BindingSource, bnds_dtl_tlng As BindingSource = New BindingSource
  ''' <summary>
  ''' These tables are created apart from ds, so filling them adds no rows to ds and a ds.Clear
  ''' leaves them untouched. Source and target languages get two tables of the same type, so loading
  ''' or filtering one list does not alter the other.
  ''' </summary>
  Friend dt_cat As ds_frm.tbl_catDataTable = New ds_frm.tbl_catDataTable, dt_slng As ds_frm.tbl_lngDataTable = New ds_frm.tbl_lngDataTable, dt_tlng As ds_frm.tbl_lngDataTable = New ds_frm.tbl_lngDataTable
  ''' <summary>
  ''' Two adapter instances for one table type, both distinct from adpt_lng, so the source and
  ''' target language tables can each be filled on their own.
  ''' </summary>
  Friend adpt_slng As ds_frmTableAdapters.tbl_lng_adpt = New ds_frmTableAdapters.tbl_lng_adpt, adpt_tlng As ds_frmTableAdapters.tbl_lng_adpt = New ds_frmTableAdapters.tbl_lng_adpt
  ''' <summary>
  ''' A cost-line table and adapter kept apart from adpt_dtl_cst and from ds, so lines gathered for
  ''' a new purchase do not mix with cost lines already held in ds.
  ''' </summary>
  Friend bnds_dtl_prch_add As BindingSource = New BindingSource, dt_prch_add As ds_frm.tbl_dtl_cstDataTable = New ds_frm.tbl_dtl_cstDataTable, adpt_dtl_prch_add As ds_frmTableAdapters.tbl_dtl_cst_adpt = New ds_frmTableAdapters.tbl_dtl_cst_adpt
  ''' <summary>
  ''' Standalone tables outside ds_stats. The monthly pair uses two different table types, so their
  ''' columns need not match.
  ''' </summary>
  Friend dt_sts_m As ds_sts.tbl_sts_ord_mDataTable = New ds_sts.tbl_sts_ord_mDataTable, dt_sts_m_1 As ds_sts.tbl_sts_ord_m_1DataTable = New ds_sts.tbl_sts_ord_m_1DataTable
  ''' <summary>
  ''' dt_sts_q_1 uses the same table type as dt_sts_q, so both carry identical columns.
  ''' </summary>
  Friend dt_sts_q As ds_sts.tbl_sts_ord_qDataTable = New ds_sts.tbl_sts_ord_qDataTable, dt_sts_q_1 As ds_sts.tbl_sts_ord_qDataTable = New ds_sts.tbl_sts_ord_qDataTable
  Friend dt_sts_glb As ds_sts.tbl_sts_ord_glbDataTable = New ds_sts.tbl_sts_ord_glbDataTable
  ''' <summary>
  ''' dt_sts_cust_1 has the same table type as dt_sts_cust, so the two tables can be filled and
  ''' compared column for column.
  ''' </summary>
  Friend dt_sts_cust As ds_sts.tbl_sts_custDataTable = New ds_sts.tbl_sts_custDataTable, dt_sts_cust_1 As ds_sts.tbl_sts_custDataTable = New ds_sts.tbl_sts_custDataTable
  Friend dt_sts_cust_glb As ds_sts.tbl_sts_cust_glbDataTable = New ds_sts.tbl_sts_cust_glbDataTable
  ''' <summary>
  ''' Each adapter is one shared instance. Any property set on it, such as its connection or a
  ''' command setting, applies to every screen that uses that adapter.
  ''' </summary>
  Friend adpt_acc As ds_frmTableAdapters.tbl_acc_adpt = New ds_frmTableAdapters.tbl_acc_adpt, adpt_addr As ds_frmTableAdapters.tbl_addr_adpt = New ds_frmTableAdapters.tbl_addr_adpt
  Friend adpt_appli_leg As ds_frmTableAdapters.tbl_appli_leg_adpt = New ds_frmTableAdapters.tbl_appli_leg_adpt, adpt_bnk As ds_frmTableAdapters.tbl_bnk_adpt = New ds_frmTableAdapters.tbl_bnk_adpt
  Friend adpt_cat As ds_frmTableAdapters.tbl_cat_adpt = New ds_frmTableAdapters.tbl_cat_adpt, adpt_cont As ds_frmTableAdapters.tbl_cont_adpt = New ds_frmTableAdapters.tbl_cont_adpt
  Friend adpt_cur As ds_frmTableAdapters.tbl_cur_adpt = New ds_frmTableAdapters.tbl_cur_adpt, adpt_cust As ds_frmTableAdapters.tbl_cust_adpt = New ds_frmTableAdapters.tbl_cust_adpt
  Friend adpt_dtl As ds_frmTableAdapters.tbl_dtl_adpt = New ds_frmTableAdapters.tbl_dtl_adpt, adpt_dtl_cst As ds_frmTableAdapters.tbl_dtl_cst_adpt = New ds_frmTableAdapters.tbl_dtl_cst_adpt
  Friend adpt_est As ds_frmTableAdapters.tbl_est_adpt = New ds_frmTableAdapters.tbl_est_adpt, adpt_faddr As ds_frmTableAdapters.tbl_faddr_adpt = New ds_frmTableAdapters.tbl_faddr_adpt
  Friend adpt_fax As ds_frmTableAdapters.tbl_fax_adpt = New ds_frmTableAdapters.tbl_fax_adpt, adpt_inv As ds_frmTableAdapters.tbl_inv_adpt = New ds_frmTableAdapters.tbl_inv_adpt
  Friend adpt_leg As ds_frmTableAdapters.tbl_leg_adpt = New ds_frmTableAdapters.tbl_leg_adpt, adpt_lng As ds_frmTableAdapters.tbl_lng_adpt = New ds_frmTableAdapters.tbl_lng_adpt
  Friend adpt_mail As ds_frmTableAdapters.tbl_mail_adpt = New ds_frmTableAdapters.tbl_mail_adpt, adpt_mobil As ds_frmTableAdapters.tbl_mobil_adpt = New ds_frmTableAdapters.tbl_mobil_adpt
  Friend adpt_ord As ds_frmTableAdapters.tbl_ord_adpt = New ds_frmTableAdapters.tbl_ord_adpt, adpt_phone As ds_frmTableAdapters.tbl_phone_adpt = New ds_frmTableAdapters.tbl_phone_adpt
  Friend adpt_pmfe_cust As ds_lstTableAdapters.tbl_pmfe_cust_adpt = New ds_lstTableAdapters.tbl_pmfe_cust_adpt, adpt_pmfe_supp As ds_lstTableAdapters.tbl_pmfe_supp_adpt = New ds_lstTableAdapters.tbl_pmfe_supp_adpt
  Friend adpt_mail_cust_supp As ds_lstTableAdapters.tbl_mail_cust_supp_adpt = New ds_lstTableAdapters.tbl_mail_cust_supp_adpt
  Friend adpt_prch As ds_frmTableAdapters.tbl_prch_adpt = New ds_frmTableAdapters.tbl_prch_adpt, adpt_prs As ds_frmTableAdapters.tbl_prs_adpt = New ds_frmTableAdapters.tbl_prs_adpt
  Friend adpt_srv As ds_frmTableAdapters.tbl_srv_adpt = New ds_frmTableAdapters.tbl_srv_adpt, adpt_supp As ds_frmTableAdapters.tbl_supp_adpt = New ds_frmTableAdapters.tbl_supp_adpt
  Friend adpt_terms As ds_frmTableAdapters.tbl_terms_adpt = New ds_frmTableAdapters.tbl_terms_adpt, adpt_vat As ds_frmTableAdapters.tbl_vat_adpt = New ds_frmTableAdapters.tbl_vat_adpt
  Friend adpt_vat_except As ds_frmTableAdapters.tbl_vat_except_adpt = New ds_frmTableAdapters.tbl_vat_except_adpt
  Friend adpt_cont_listing As ds_lstTableAdapters.tbl_cont_listing_adpt = New ds_lstTableAdapters.tbl_cont_listing_adpt, adpt_cust_listing As ds_lstTableAdapters.tbl_cust_listing_adpt = New ds_lstTableAdapters.tbl_cust_listing_adpt
  Friend adpt_cust_lst As ds_lstTableAdapters.tbl_cust_lst_adpt = New ds_lstTableAdapters.tbl_cust_lst_adpt, adpt_est_listing As ds_lstTableAdapters.tbl_est_listing_adpt = New ds_lstTableAdapters.tbl_est_listing_adpt
  Friend adpt_est_lst As ds_lstTableAdapters.tbl_est_lst_adpt = New ds_lstTableAdapters.tbl_est_lst_adpt, adpt_inv_frm As ds_lstTableAdapters.tbl_inv_frm_adpt = New ds_lstTableAdapters.tbl_inv_frm_adpt, adpt_inv_listing As ds_lstTableAdapters.tbl_inv_listing_adpt = New ds_lstTableAdapters.tbl_inv_listing_adpt, adpt_inv_lst As ds_lstTableAdapters.tbl_inv_lst_adpt = New ds_lstTableAdapters.tbl_inv_lst_adpt
  Friend adpt_ord_frm As ds_lstTableAdapters.tbl_ord_frm_adpt = New ds_lstTableAdapters.tbl_ord_frm_adpt, adpt_ord_inv As ds_lstTableAdapters.tbl_ord_inv_adpt = New ds_lstTableAdapters.tbl_ord_inv_adpt, adpt_ord_listing As ds_lstTableAdapters.tbl_ord_listing_adpt = New ds_lstTableAdapters.tbl_ord_listing_adpt
  Friend adpt_ord_lst As ds_lstTableAdapters.tbl_ord_lst_adpt = New ds_lstTableAdapters.tbl_ord_lst_adpt, adpt_prch_frm As ds_lstTableAdapters.tbl_prch_frm_adpt = New ds_lstTableAdapters.tbl_prch_frm_adpt, adpt_prch_listing As ds_lstTableAdapters.tbl_prch_listing_adpt = New ds_lstTableAdapters.tbl_prch_listing_adpt, adpt_prch_lst As ds_lstTableAdapters.tbl_prch_lst_adpt = New ds_lstTableAdapters.tbl_prch_lst_adpt
  Friend adpt_prch_supp As ds_lstTableAdapters.tbl_prch_supp_add_adpt = New ds_lstTableAdapters.tbl_prch_supp_add_adpt, adpt_prch_ord As ds_lstTableAdapters.tbl_prch_ord_add_adpt = New ds_lstTableAdapters.tbl_prch_ord_add_adpt
  Friend adpt_supp_listing As ds_lstTableAdapters.tbl_supp_listing_adpt = New ds_lstTableAdapters.tbl_supp_listing_adpt, adpt_supp_lst As ds_lstTableAdapters.tbl_supp_lst_adpt = New ds_lstTableAdapters.tbl_supp_lst_adpt, adpt_supp_sel As ds_lstTableAdapters.tbl_supp_sel_adpt = New ds_lstTableAdapters.tbl_supp_sel_adpt
  Friend adpt_est_year As ds_lstTableAdapters.tbl_est_year_adpt = New ds_lstTableAdapters.tbl_est_year_adpt, adpt_inv_year As ds_lstTableAdapters.tbl_inv_year_adpt = New ds_lstTableAdapters.tbl_inv_year_adpt, adpt_ord_year As ds_lstTableAdapters.tbl_ord_year_adpt = New ds_lstTableAdapters.tbl_ord_year_adpt, adpt_prch_year As ds_lstTableAdapters.tbl_prch_year_adpt = New ds_lstTableAdapters.tbl_prch_year_adpt, adpt_vat_year As ds_lstTableAdapters.tbl_vat_year_adpt = New ds_lstTableAdapters.tbl_vat_year_adpt
  Friend adpt_vat_dclr_m As ds_lstTableAdapters.tbl_vat_dclr_m_adpt = New ds_lstTableAdapters.tbl_vat_dclr_m_adpt, adpt_vat_dclr_q As ds_lstTableAdapters.tbl_vat_dclr_q_adpt = New ds_lstTableAdapters.tbl_vat_dclr_q_adpt
  Friend adpt_dtl_rpt As ds_lstTableAdapters.tbl_dtl_rpt = New ds_lstTableAdapters.tbl_dtl_rpt, adpt_dtl_rpt_inv As ds_lstTableAdapters.tbl_dtl_rpt_inv_adpt = New ds_lstTableAdapters.tbl_dtl_rpt_inv_adpt, adpt_dtl_cst_rpt As ds_lstTableAdapters.tbl_dtl_cst_rpt_adpt = New ds_lstTableAdapters.tbl_dtl_cst_rpt_adpt, adpt_dtl_cst_rpt_supp As ds_lstTableAdapters.tbl_dtl_cst_rpt_supp_adpt = New ds_lstTableAdapters.tbl_dtl_cst_rpt_supp_adpt, adpt_srv_rpt As ds_lstTableAdapters.tbl_srv_rpt_adpt = New ds_lstTableAdapters.tbl_srv_rpt_adpt
  Friend adpt_sts_ord_adv As ds_stsTableAdapters.tbl_sts_ord_adv_adpt = New ds_stsTableAdapters.tbl_sts_ord_adv_adpt, adpt_sts_ord_adv_1 As ds_stsTableAdapters.tbl_sts_ord_adv_1_adpt = New ds_stsTableAdapters.tbl_sts_ord_adv_1_adpt
  Friend adpt_sts_ord_m As ds_stsTableAdapters.tbl_sts_ord_m_adpt = New ds_stsTableAdapters.tbl_sts_ord_m_adpt, adpt_sts_ord_m_1 As ds_stsTableAdapters.tbl_sts_ord_m_1_adpt = New ds_stsTableAdapters.tbl_sts_ord_m_1_adpt
  Friend adpt_sts_ord_q As ds_stsTableAdapters.tbl_sts_ord_q_adpt = New ds_stsTableAdapters.tbl_sts_ord_q_adpt
  Friend adpt_sts_ord_glb As ds_stsTableAdapters.tbl_sts_ord_glb_adpt = New ds_stsTableAdapters.tbl_sts_ord_glb_adpt
  Friend adpt_sts_cust As ds_stsTableAdapters.tbl_sts_cust_adpt = New ds_stsTableAdapters.tbl_sts_cust_adpt
  Friend adpt_sts_cust_glb As ds_stsTableAdapters.tbl_sts_cust_glb_adpt = New ds_stsTableAdapters.tbl_sts_cust_glb_adpt
  Friend adpt_sts_lng_s As ds_stsTableAdapters.tbl_sts_lng_s_adpt = New ds_stsTableAdapters.tbl_sts_lng_s_adpt, adpt_sts_lng_s_glb As ds_stsTableAdapters.tbl_sts_lng_s_glb_adpt = New ds_stsTableAdapters.tbl_sts_lng_s_glb_adpt
  Friend adpt_sts_lng_t As ds_stsTableAdapters.tbl_sts_lng_t_adpt = New ds_stsTableAdapters.tbl_sts_lng_t_adpt, adpt_sts_lng_t_glb As ds_stsTableAdapters.tbl_sts_lng_t_glb_adpt = New ds_stsTableAdapters.tbl_sts_lng_t_glb_adpt
  Friend adpt_sts_lng_cmb As ds_stsTableAdapters.tbl_sts_lng_cmb_adpt = New ds_stsTableAdapters.tbl_sts_lng_cmb_adpt, adpt_sts_lng_cmb_glb As ds_stsTableAdapters.tbl_sts_lng_cmb_glb_adapt = New ds_stsTableAdapters.tbl_sts_lng_cmb_glb_adapt
  Friend adpt_sts_cat As ds_stsTableAdapters.tbl_sts_cat_adpt = New ds_stsTableAdapters.tbl_sts_cat_adpt, adpt_sts_cat_glb As ds_stsTableAdapters.tbl_sts_cat_glb_adpt = New ds_stsTableAdapters.tbl_sts_cat_glb_adpt
  ''' <summary>
  ''' Every BindingSource here starts with no DataSource. Until one is set it exposes an empty list,
  ''' Count is zero and Current is Nothing, so code reading Current must allow for Nothing.
  ''' </summary>
  Friend bnds_addr As BindingSource = New bnds_mono, bnds_bnk As BindingSource = New bnds_mono, bnds_cont As BindingSource = New bnds_mono, bnds_cont_listing As BindingSource = New BindingSource, bnds_cust As BindingSource = New bnds_mono
  Friend bnds_cust_listing As BindingSource = New BindingSource, bnds_dtl As BindingSource = New bnds_mono, bnds_dtl_cst As BindingSource = New bnds_mono, bnds_est As BindingSource = New BindingSource, bnds_est_listing As BindingSource = New BindingSource
  Friend bnds_est_year As BindingSource = New BindingSource, bnds_faddr As BindingSource = New bnds_mono, bnds_fax As BindingSource = New bnds_mono, bnds_inv As BindingSource = New BindingSource, bnds_inv_frm As BindingSource = New BindingSource
  Friend bnds_inv_listing As BindingSource = New BindingSource, bnds_inv_year As BindingSource = New BindingSource, bnds_mail As BindingSource = New bnds_mono, bnds_mobil As BindingSource = New bnds_mono, bnds_leg As BindingSource = New bnds_mono
  Friend bnds_ord As BindingSource = New BindingSource, bnds_ord_frm As BindingSource = New BindingSource, bnds_ord_inv As BindingSource = New BindingSource, bnds_ord_listing As BindingSource = New BindingSource, bnds_ord_year As BindingSource = New BindingSource
  Friend bnds_phone As BindingSource = New bnds_mono, bnds_pmfe_cust As BindingSource = New BindingSource, bnds_pmfe_supp As BindingSource = New BindingSource, bnds_mail_cust_supp As BindingSource = New BindingSource
  Friend bnds_prch As BindingSource = New BindingSource, bnds_prch_frm As BindingSource = New BindingSource, bnds_prch_listing As BindingSource = New BindingSource, bnds_prch_year As BindingSource = New BindingSource
  Friend bnds_prch_ord_add As BindingSource = New BindingSource, bnds_prch_supp_add As BindingSource = New BindingSource, bnds_prs As BindingSource = New BindingSource, bnds_srv As BindingSource = New bnds_mono, bnds_supp As BindingSource = New BindingSource
  Friend bnds_supp_listing As BindingSource = New BindingSource, bnds_acc As BindingSource = New bnds_mono, bnds_appli_leg As BindingSource = New bnds_mono, bnds_cat As BindingSource = New bnds_mono, bnds_cur As BindingSource = New bnds_mono
  Friend bnds_lng As BindingSource = New bnds_mono, bnds_terms As BindingSource = New bnds_mono, bnds_vat As BindingSource = New bnds_mono, bnds_vat_except As BindingSource = New bnds_mono, bnds_cust_lst As BindingSource = New BindingSource
  Friend bnds_est_lst As BindingSource = New BindingSource, bnds_inv_lst As BindingSource = New BindingSource, bnds_ord_lst As BindingSource = New BindingSource, bnds_prch_lst As BindingSource = New BindingSource, bnds_supp_lst As BindingSource = New BindingSource
  Friend bnds_supp_sel As BindingSource = New BindingSource, bnds_vat_year As BindingSource = New BindingSource, bnds_vat_dclr_m As BindingSource = New BindingSource, bnds_vat_dclr_q As BindingSource = New BindingSource, bnds_dtl_rpt As BindingSource = New BindingSource
  Friend bnds_dtl_rpt_inv As BindingSource = New BindingSource, bnds_dtl_cst_rpt As BindingSource = New BindingSource, bnds_dtl_cst_rpt_supp As BindingSource = New BindingSource, bnds_srv_rpt As BindingSource = New BindingSource, bnds_sts_ord_adv As BindingSource = New BindingSource
  Friend bnds_sts_ord_adv_1 As BindingSource = New BindingSource, bnds_sts_ord_m As BindingSource = New BindingSource, bnds_sts_ord_m_1 As BindingSource = New BindingSource, bnds_sts_ord_q As BindingSource = New BindingSource, bnds_sts_ord_glb As BindingSource = New BindingSource
  Friend bnds_sts_cust As BindingSource = New BindingSource, bnds_sts_cust_glb As BindingSource = New BindingSource, bnds_sts_lng_s As BindingSource = New BindingSource, bnds_sts_lng_s_glb As BindingSource = New BindingSource, bnds_sts_lng_t As BindingSource = New BindingSource
  Friend bnds_sts_lng_t_glb As BindingSource = New BindingSource, bnds_sts_lng_cmb As BindingSource = New BindingSource, bnds_sts_lng_cmb_glb As BindingSource = New BindingSource, bnds_sts_cat As BindingSource = New BindingSource, bnds_sts_cat_glb As BindingSource = New BindingSource
  ''' <summary>
  ''' These sources are distinct from the bnds_sts_* sources above. Because each BindingSource keeps
  ''' its own position, sort and filter, two sources over the same statistics table can be sorted or
  ''' filtered differently without affecting each other.
  ''' </summary>
  Friend bnds_ord_m_sts As BindingSource = New BindingSource, bnds_ord_m_1_sts As BindingSource = New BindingSource, bnds_ord_q_sts As BindingSource = New BindingSource, bnds_ord_q_1_sts As BindingSource = New BindingSource
  ''' <summary>
  ''' The graph sources are separate objects from the grid sources, so a chart and a grid over the
  ''' same data keep their own current row.
  ''' </summary>
  Friend bnds_ord_glb_sts As BindingSource = New BindingSource, bnds_grph_ord_m As BindingSource = New BindingSource, bnds_grph_ord_year As BindingSource = New BindingSource, bnds_grph_ord_glb As BindingSource = New BindingSource
  Friend bnds_cust_sts As BindingSource = New BindingSource, bnds_cust_sts_1 As BindingSource = New BindingSource, bnds_lng_s_sts As BindingSource = New BindingSource, bnds_lng_s_sts_1 As BindingSource = New BindingSource
  Friend bnds_lng_s_glb_sts As BindingSource = New BindingSource, bnds_lng_t_sts As BindingSource = New BindingSource, bnds_lng_t_sts_1 As BindingSource = New BindingSource, bnds_lng_t_glb_sts As BindingSource = New BindingSource
  Friend bnds_lng_cmb_sts As BindingSource = New BindingSource, bnds_lng_cmb_sts_1 As BindingSource = New BindingSource, bnds_lng_cmb_glb_sts As BindingSource = New BindingSource
  Friend bnds_cat_sts As BindingSource = New BindingSource, bnds_cat_sts_1 As BindingSource = New BindingSource
  ''' <summary>
  ''' Each paid or delivery list pairs its own source with its own adapter, so refreshing one list
  ''' does not refill another.
  ''' </summary>
  Friend bnds_inv_paid As BindingSource = New BindingSource, adpt_inv_paid As ds_lstTableAdapters.tbl_inv_paid_adpt = New ds_lstTableAdapters.tbl_inv_paid_adpt
  ''' <summary>
  ''' A second instance of the order adapter, not a reference to adpt_ord. It can be filled and
  ''' configured without changing adpt_ord.
  ''' </summary>
  Friend bnds_ord_delivery As BindingSource = New BindingSource, adpt_ord_delivery As ds_frmTableAdapters.tbl_ord_adpt = New ds_frmTableAdapters.tbl_ord_adpt
  Friend bnds_prch_delivery As BindingSource = New BindingSource, adpt_prch_delivery As ds_lstTableAdapters.tbl_prch_delivery_adpt = New ds_lstTableAdapters.tbl_prch_delivery_adpt
  Friend bnds_prch_paid As BindingSource = New BindingSource, adpt_prch_paid As ds_lstTableAdapters.tbl_prch_paid_adpt = New ds_lstTableAdapters.tbl_prch_paid_adpt

  ''' <summary>
  ''' Mono (a host fault): ends the record typed into a grid's new row where no other row can end it
  ''' (bnds_mono), posted by the add forms once a line is typed. Its grid, rebuilt while the record
  ''' was typed, keeps a dead row; rebuilt again, it ends on a new row.
  ''' </summary>
  Friend Sub sub_bnds_end(ByVal bnds As BindingSource)
    bnds.EndEdit()
    bnds.ResetBindings(False)
  End Sub

  ''' <summary>
  ''' Mono (a host fault): ends the record typed into a grid's new row before a click moves off it
  ''' (bnds_mono); ended by Mono's own move, its grid is rebuilt inside that move, which crashes.
  ''' Mono's flag of a new row in edit stays set while that record is pending and would cancel it
  ''' once saved: it is cleared. Tab out of the grid leaves no current cell: the record's first
  ''' cell after the tick is taken, or its first where that one is hidden (a hidden current cell
  ''' crashed the rebuild: the currencies' and VAT rates' editors).
  ''' </summary>
  Friend Sub sub_dgv_end(ByVal dgv As DataGridView)
    If dgv.CurrentCell Is Nothing Then dgv.CurrentCell = dgv.Rows(dgv.DataSource.Position).Cells(If(dgv.Columns(1).Visible, 1, 0))
    dgv.EndEdit()
    sub_dgv_new_row_off(dgv)
    sub_bnds_end(dgv.DataSource)
  End Sub

  ''' <summary>
  ''' Mono (a host fault): clears the grid's own flag of a new row in edit (sub_dgv_end, sub_dgv_cancel, sub_dgv_add_end).
  ''' </summary>
  Private Sub sub_dgv_new_row_off(ByVal dgv As DataGridView)
    GetType(DataGridView).GetField("new_row_editing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.SetValue(dgv, False)
  End Sub

  ''' <summary>
  ''' Mono (a host fault), a grid's MouseDown: the record in its new row is ended before a click moves off it (sub_dgv_end; left to
  ''' Mono's move, the grid was rebuilt inside it, which crashed in OnCellLeave); one left blank (the new row entered by Tab from the
  ''' row above, or by a click) is dropped: it was stored empty. The grid, rebuilt, went back to its top before Mono placed the click: a click
  ''' in a grid scrolled edited the row as many rows above as it was scrolled. Its scroll is put back (Mono's FirstDisplayedScrollingRowIndex
  ''' does nothing: its scroll bar's value, and its handler of a scroll). A grid that the blank row dropped no longer scrolls went back to its
  ''' top all the same: the click (e, its MouseDown's) is put onto the row it was on, where Mono places it. Given int_ids, a record with nothing typed
  ''' (f_drv_0: a new row's defaults of 0) is dropped as one left blank.
  ''' </summary>
  Friend Sub sub_dgv_click_end(ByVal dgv As DataGridView, Optional ByVal e As MouseEventArgs = Nothing, Optional ByVal int_ids As Integer = 0)
    Dim drv As DataRowView = dgv.DataSource.Current, vsb As ScrollBar = GetType(DataGridView).GetProperty("VerticalScrollBar", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dgv), int_v As Integer = vsb.Value
    Dim int_row As Integer = If(e Is Nothing, -1, dgv.HitTest(e.X, e.Y).RowIndex), int_dy As Integer = If(int_row < 0, 0, e.Y - dgv.GetRowDisplayRectangle(int_row, False).Y)
    sub_dgv_end(dgv)
    If f_drv_blank(drv) OrElse int_ids > 0 AndAlso f_drv_0(drv, int_ids) Then dgv.CurrentCell = Nothing : drv.Row.Delete() : dgv.DataSource.ResetBindings(False)
    vsb.Value = int_v : GetType(DataGridView).GetMethod("OnVScrollBarScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.Invoke(dgv, {vsb, New ScrollEventArgs(ScrollEventType.ThumbPosition, int_v)})
    If int_row >= 0 AndAlso int_row < dgv.RowCount AndAlso dgv.GetRowDisplayRectangle(int_row, False).Height > 0 Then GetType(MouseEventArgs).GetField("y", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.SetValue(e, dgv.GetRowDisplayRectangle(int_row, False).Y + int_dy)
  End Sub

  ''' <summary>
  ''' Mono (a host fault), a grid's MouseDown: an empty grid focused by a click on its blank part (below its new row) had no current cell, and the
  ''' next key ended the program in the form's KeyPress: it gets its first cell, as Windows gives, once Mono's click is done.
  ''' </summary>
  Friend Sub sub_dgv_first_cell(ByVal dgv As DataGridView, ByVal e As MouseEventArgs)
    If dgv.NewRowIndex = 0 AndAlso dgv.HitTest(e.X, e.Y).RowIndex < 0 Then dgv.BeginInvoke(New MethodInvoker(Sub() dgv.CurrentCell = dgv.Rows(0).Cells(0)))
  End Sub

  ''' <summary>
  ''' Mono (a host fault), a grid's MouseDown (after sub_dgv_click_end, which drops a record left blank): a click on the grid's new row (an empty grid's) added its
  ''' record with the first cell (a modify grid's tick) as current cell, not the cell clicked, and the text typed went into the columns before. It goes onto the cell
  ''' clicked (a tick's: the cell after it) once Mono's click is done; meanwhile Mono's flag of a grid binding is set: moved so, the grid added its record again
  ''' (UserAddedRow), and the one typed into went nowhere. It moves once bnds_mono's post (its record added) has run too: moved before, the grid still counted the row as
  ''' its new row and began another below it, with no record; Return from the service's last cell went there, and the "Enter a numerical value." looped and crashed.
  ''' </summary>
  Friend Sub sub_dgv_click_cell(ByVal dgv As DataGridView, ByVal e As MouseEventArgs)
    Dim hti As DataGridView.HitTestInfo = dgv.HitTest(e.X, e.Y)
    If hti.RowIndex = dgv.NewRowIndex Then sub_dgv_new_cell(dgv, hti.RowIndex, hti.ColumnIndex)
  End Sub

  ''' <summary>
  ''' sub_dgv_click_cell's move onto the cell int_col of the new row int_row (a tick's: the cell after it), posted twice, Mono's flag of a grid binding set.
  ''' </summary>
  Friend Sub sub_dgv_new_cell(ByVal dgv As DataGridView, ByVal int_row As Integer, ByVal int_col As Integer)
    If int_col = 0 AndAlso TypeOf dgv.Columns(0) Is DataGridViewCheckBoxColumn Then int_col = 1
    Dim fi_bind As Reflection.FieldInfo = GetType(DataGridView).GetField("is_binding", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    If int_col > 0 Then dgv.BeginInvoke(New MethodInvoker(Sub() dgv.BeginInvoke(New MethodInvoker(Sub() If dgv.CurrentCell IsNot Nothing AndAlso dgv.CurrentCell.RowIndex = int_row Then fi_bind?.SetValue(dgv, True) : dgv.CurrentCell = dgv(int_col, int_row) : fi_bind?.SetValue(dgv, False)))))
  End Sub

  ''' <summary>
  ''' A grid's cell left (e) for a cell before it in its row (Shift+Tab): the row is still being typed.
  ''' </summary>
  Friend Function f_dgv_back(ByVal dgv As DataGridView, ByVal e As DataGridViewCellEventArgs) As Boolean
    Return dgv.CurrentCell IsNot Nothing AndAlso dgv.CurrentCell.RowIndex = e.RowIndex AndAlso dgv.CurrentCell.ColumnIndex < e.ColumnIndex
  End Function

  ''' <summary>
  ''' A grid's last cell typed into: the last shown one, not read only, not an id.
  ''' </summary>
  Friend Function f_dgv_last(ByVal dgv As DataGridView) As Integer
    Return dgv.Columns.Cast(Of DataGridViewColumn).Last(Function(c) c.Visible AndAlso Not c.ReadOnly AndAlso Not c.DataPropertyName.StartsWith("id_")).Index
  End Function

  ''' <summary>
  ''' A grid's record left blank: every value but its ids empty.
  ''' </summary>
  Friend Function f_drv_blank(ByVal drv As DataRowView) As Boolean
    Return drv.Row.Table.Columns.Cast(Of DataColumn).All(Function(c) c.ColumnName.StartsWith("id_") OrElse drv(c.ColumnName) & "" = "")
  End Function

  ''' <summary>
  ''' Mono (a host fault), on Cancel: leaves a grid's cell in edit and cancels the record half typed into its new row, still
  ''' pending in its source (out of reach of RejectChanges and of a reload). Mono's flag of a new row in edit stays set once
  ''' that record is gone, and the next record typed then crashed (OnCellEnter): it is cleared. Its source's own flag of a record
  ''' added, cleared only by CancelNew, stayed set: the next grid cancel on the shared source (a modify form's) dropped another row
  ''' and crashed in Mono's CancelEdit (OnUserAddedRow): the record is cancelled by CancelNew.
  ''' </summary>
  Friend Sub sub_dgv_cancel(ByVal dgv As DataGridView)
    dgv.CancelEdit() : CType(dgv.DataSource, ComponentModel.ICancelAddNew).CancelNew(dgv.DataSource.Position) : dgv.DataSource.CancelEdit()
    sub_dgv_new_row_off(dgv)
  End Sub

  ''' <summary>
  ''' A modify grid's delete, once confirmed: the records of the rows ticked in its check column, and no others
  ''' (a row clicked was deleted with them from the selection), are deleted. Mono (host faults): a ticked cell
  ''' holds True, not its TrueValue "1"; Rows.Remove leaves the bound row in the table; a line pending in the new
  ''' row is ended first, or the grid drops another row; a grid left on a row deleted moves onto its new row, which
  ''' adds an empty record; with another row in edit, the grid kept a dead row (ids for names): it is rebuilt from
  ''' its records, and keeps each unbound tick at its row position: they are cleared.
  ''' </summary>
  Friend Sub sub_dgv_dlt_sel(ByVal dgv As DataGridView, ByVal str_col As String)
    Dim lst_drv As New List(Of Object)
    For Each r As DataGridViewRow In dgv.Rows
      If r.Cells(str_col).Value = True AndAlso r.DataBoundItem IsNot Nothing Then lst_drv.Add(r.DataBoundItem)
    Next
    If dgv.DataSource.Current IsNot Nothing AndAlso dgv.DataSource.Current.IsNew Then sub_dgv_end(dgv)
    dgv.CurrentCell = Nothing
    For Each drv In lst_drv : drv.Delete() : Next
    sub_bnds_end(dgv.DataSource)
    For Each r As DataGridViewRow In dgv.Rows
      If Not r.IsNewRow Then r.Cells(str_col).Value = 0 ' set in the new row, the value would add a record
    Next
  End Sub

  ''' <summary>
  ''' Mono (a host fault), a form's KeyDown (KeyPreview), called first by its ProcessCmdKey (Mono's grid takes Shift+Tab, and Up in edit, before KeyDown):
  ''' a key Down or Up (or Return, its list open) the grid gets while its
  ''' list cell is in edit both takes the list's item and moves the grid's current cell (onto a row it has just added, or
  ''' twice on one key: a crash in OnCellLeave). As on Windows, where the list in edit has the focus, the key only takes the item.
  ''' A key Up on a line of the new row (pending, bnds_mono; there once a line is ended by Tab or Return), or Shift+Tab from its first cell (or tick), moved the grid's
  ''' source off it, which ended it inside Mono's move: the grid rebuilt there ended the program (OnCellLeave). It is ended first by a_end, the form's end of that line
  ''' before a click (one untyped dropped, the names put again), and the key is taken (left to Mono, it moved on the grid rebuilt: the same end): the grid goes
  ''' onto the line above once the end is done, Up onto the same column, Shift+Tab onto its last cell typed into; a first line kept keeps the caret where it was.
  ''' </summary>
  Friend Sub sub_dgv_list_key(ByVal dgv As DataGridView, ByVal e As KeyEventArgs, ByVal a_end As MethodInvoker)
    If Not dgv.ContainsFocus Then Exit Sub
    If (e.KeyCode = Keys.Up OrElse e.KeyData = (Keys.Shift Or Keys.Tab) AndAlso dgv.CurrentCellAddress.X = 0) AndAlso dgv.DataSource.Current IsNot Nothing AndAlso dgv.DataSource.Current.IsNew Then
      Dim pt_cell As Point = dgv.CurrentCellAddress, bln_back As Boolean = e.KeyCode = Keys.Tab
      a_end()
      e.Handled = True
      dgv.BeginInvoke(New MethodInvoker(Sub() If dgv.DataSource.Count > 0 Then dgv.CurrentCell = dgv(If(bln_back AndAlso pt_cell.Y > 0, f_dgv_last(dgv), pt_cell.X), Math.Max(pt_cell.Y - 1, 0))))
      Exit Sub
    End If
    If Not TypeOf dgv.EditingControl Is ComboBox Then Exit Sub
    Dim cbx As ComboBox = dgv.EditingControl
    Select Case e.KeyCode
      Case Keys.Down, Keys.Up
        cbx.SelectedIndex = Math.Max(0, Math.Min(cbx.Items.Count - 1, cbx.SelectedIndex + If(e.KeyCode = Keys.Down, 1, -1)))
      Case Keys.Return ' the list open: the item is chosen, the grid stays on its row
        If Not cbx.DroppedDown Then Exit Sub
        cbx.DroppedDown = False
      Case Else
        Exit Sub
    End Select
    e.Handled = True
  End Sub

  ''' <summary>
  ''' Mono (a host fault): a grid's new row clicked into is a record; left with nothing typed (every value
  ''' after its int_ids ids 0, two unless given), it is dropped, as Windows adds none (it was stored all 0). True once dropped.
  ''' </summary>
  Friend Function f_dgv_drop_0(ByVal dgv As DataGridView, ByVal drv As DataRowView, Optional ByVal int_ids As Integer = 2) As Boolean
    If Not f_drv_0(drv, int_ids) Then Return False
    dgv.CurrentCell = Nothing : drv.Row.Delete() : dgv.DataSource.ResetBindings(False)
    Return True
  End Function

  ''' <summary>
  ''' A grid's record with nothing typed: every value after its first int_ids ids 0 (f_dgv_drop_0; the untyped new line a form's Validate drops).
  ''' </summary>
  Friend Function f_drv_0(ByVal drv As DataRowView, ByVal int_ids As Integer) As Boolean
    Return drv.Row.ItemArray.Skip(int_ids).All(Function(v) Val(v & "") = 0)
  End Function

  ''' <summary>
  ''' Mono (a host fault): ends the record typed into an add form's grid, where no other row can end
  ''' it (bnds_mono), posted once its last cell is typed. A row ended while its grid holds it as the
  ''' new row crashes in the grid's CancelEdit: the new row is taken away meanwhile, as on validate.
  ''' Posted as a click left the grid for another, the grid rebuilt began an edit and took the focus back: the other grid crashed
  ''' in its Leave, inside the EndEdit, which left the record in its table still in edit on its own values, and Cancel's
  ''' RejectChanges then ended the program. Read only meanwhile, the grid begins no edit.
  ''' Tab (no current cell, or a total's or id's cell past it) or Return (its cell out of edit) from the last cell (the last shown one typed into, not an id) found
  ''' no new row: the grid, given one, put its current cell back on its first row, and the next row typed took that row's place. It goes onto the new row's first cell
  ''' typed into (a modify grid's is past its tick: the keys typed on went nowhere).
  ''' Mono's flag of a new row in edit, still set, kept the record as the grid's new row in a modify form opened again: it is cleared.
  ''' </summary>
  Friend Sub sub_dgv_add_end(ByVal dgv As DataGridView)
    Dim int_last As Integer = f_dgv_last(dgv)
    Dim bln_next As Boolean = dgv.ContainsFocus AndAlso (dgv.CurrentCell Is Nothing OrElse Not dgv.IsCurrentCellInEditMode AndAlso dgv.CurrentCell.ColumnIndex >= int_last)
    dgv.AllowUserToAddRows = False : dgv.ReadOnly = True
    sub_dgv_new_row_off(dgv)
    dgv.DataSource.EndEdit()
    dgv.AllowUserToAddRows = True : dgv.ReadOnly = False
    If bln_next Then dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells(If(TypeOf dgv.Columns(0) Is DataGridViewCheckBoxColumn, 1, 0))
  End Sub

  ''' <summary>
  ''' Mono (a host fault), a modify form's CellEndEdit (an add form's for Return from another cell): a row ended from its last cell (int_row) is ended by sub_dgv_add_end, posted. Return from
  ''' the last cell of a record typed into the new row went down onto the grid's new row below it (there once a row before was ended) and began
  ''' an edit there: the end took that row away with its cell in edit, the grid kept it as current cell, and the next click hung the program
  ''' (OnGotFocus). That edit is cancelled first. Return from another cell (int_col) of that record found no row below (the grid has no new row
  ''' while the record is pending): it stayed, and the next keys wrote over it. It is ended too, and the grid goes onto its new row's first cell, as from
  ''' the last cell (put on the cell below the one ended, a contact typed without a surname, sorted away by name, was stored blank once the next was ended).
  ''' </summary>
  Friend Sub sub_dgv_mdf_end(ByVal dgv As DataGridView, ByVal int_row As Integer, Optional ByVal int_col As Integer = -1)
    Dim bln_return As Boolean = int_col >= 0 AndAlso dgv.ContainsFocus AndAlso dgv.CurrentCell IsNot Nothing AndAlso dgv.CurrentCell.RowIndex = int_row AndAlso dgv.CurrentCell.ColumnIndex = int_col AndAlso Not dgv.IsCurrentCellInEditMode AndAlso dgv.DataSource.Current IsNot Nothing AndAlso dgv.DataSource.Current.IsNew
    If int_col >= 0 AndAlso Not bln_return Then Exit Sub
    If dgv.CurrentCell IsNot Nothing AndAlso dgv.CurrentCell.RowIndex <> int_row AndAlso dgv.DataSource.Current IsNot Nothing AndAlso dgv.DataSource.Current.IsNew Then dgv.CancelEdit()
    sub_dgv_add_end(dgv)
    If bln_return Then dgv.CurrentCell = dgv.Rows(dgv.NewRowIndex).Cells(If(TypeOf dgv.Columns(0) Is DataGridViewCheckBoxColumn, 1, 0))
  End Sub

  ''' <summary>
  ''' Mono (a host fault), the customers' and suppliers' add forms' CellEndEdit: the row typed stays the grid's last row until it is ended (bnds_mono), and there
  ''' no other row can end it: it is ended after its last cell (the three id columns follow); a row stored already only when left with no current cell, as in
  ''' the modify forms (Tab: Mono's Tab does not pass the hidden id columns, and the next row typed went nowhere), and the grid goes onto its new row. Left by
  ''' Shift+Tab for the cell before, the row typed is not ended (the grid rebuilt went onto its first column, and the text typed there went into it).
  ''' A row left by Return from another cell is ended too (sub_dgv_mdf_end): the next
  ''' row typed wrote over it. Either end runs only while its row is the grid's record still: a cell ended by a click's own end of its row (sub_dgv_click_end)
  ''' ended, posted, the record the click began meanwhile, blank: stored empty, or the text typed after Tab from its last cell went nowhere.
  ''' </summary>
  Friend Sub sub_dgv_add_cell_end(ByVal dgv As DataGridView, ByVal e As DataGridViewCellEventArgs)
    Dim row_end As DataRow = CType(dgv.Rows(e.RowIndex).DataBoundItem, DataRowView)?.Row, bln_new As Boolean = e.ColumnIndex = dgv.ColumnCount - 4 AndAlso dgv.DataSource.Current IsNot Nothing AndAlso dgv.DataSource.Current.IsNew
    If e.ColumnIndex = dgv.ColumnCount - 4 Then dgv.BeginInvoke(New MethodInvoker(Sub() If CType(dgv.DataSource.Current, DataRowView)?.Row Is row_end AndAlso (dgv.CurrentCell Is Nothing OrElse bln_new AndAlso Not f_dgv_back(dgv, e)) Then sub_dgv_add_end(dgv)))
    If e.ColumnIndex <> dgv.ColumnCount - 4 Then dgv.BeginInvoke(New MethodInvoker(Sub() If CType(dgv.DataSource.Current, DataRowView)?.Row Is row_end Then sub_dgv_mdf_end(dgv, e.RowIndex, e.ColumnIndex)))
  End Sub

  ''' <summary>
  ''' Mono (a host fault), the customers' and suppliers' modify forms' CellEndEdit: a row typed into the new row, left by Tab from its last cell (the three id
  ''' columns follow), stayed pending with no new row below: the next row typed went nowhere; Tab from a stored row's last cell left no current cell (Mono's Tab
  ''' does not pass the hidden id columns), and the text typed went nowhere. Either is ended as in the add forms (sub_dgv_add_end), which goes onto the new row;
  ''' after Return from a new row's last cell, the grid's new row below it is first left (sub_dgv_mdf_end); a new row's record left by Return from another cell
  ''' is ended too. A stored row, or one left blank, is so ended from its last cell only when left with no current cell (Tab): left by Return or a click onto the
  ''' new row, the end took the record begun there for one Return went down onto and cancelled it (or ended it blank): Mono's grid added empty rows, stored, and
  ''' the row typed went nowhere. A row left by Shift+Tab for the cell before is not ended: the grid rebuilt went onto its tick, and the text typed was lost.
  ''' </summary>
  Friend Sub sub_dgv_mdf_cell_end(ByVal dgv As DataGridView, ByVal e As DataGridViewCellEventArgs)
    Dim drv As DataRowView = dgv.Rows(e.RowIndex).DataBoundItem, bln_end As Boolean = e.ColumnIndex <> dgv.ColumnCount - 4 OrElse drv IsNot Nothing AndAlso drv.IsNew AndAlso Not f_drv_blank(drv)
    dgv.BeginInvoke(New MethodInvoker(Sub() If dgv.CurrentCell Is Nothing OrElse bln_end AndAlso Not f_dgv_back(dgv, e) Then sub_dgv_mdf_end(dgv, e.RowIndex, If(e.ColumnIndex = dgv.ColumnCount - 4, -1, e.ColumnIndex))))
  End Sub

  ''' <summary>
  ''' Mono (a host fault), a line grid's DataError (estimates and orders, add and modify), its message shown: Mono's EndEdit, its commit refused,
  ''' ends the line typed into the new row all the same and rebuilds the grid inside its move, which keeps the refused text in edit (the message
  ''' again, a blank row, and a list picked then ended the program). The text is dropped and the line ended first by a_end, the form's end of a line
  ''' before a click (one untyped dropped, the names put again); the grid goes back onto the refused cell once Mono's move is done, and begins
  ''' its edit, for the number to be typed there (a stored line's cell, still the current one, began no edit: the number typed after went nowhere).
  ''' A line refused as its first entry, dropped untyped, left no current cell (the number typed next went nowhere): the grid goes onto its new row's
  ''' cell as a click on it does (sub_dgv_new_cell; Mono's move onto a new row puts its first cell current).
  ''' </summary>
  Friend Sub sub_dgv_refused(ByVal dgv As DataGridView, ByVal e As DataGridViewDataErrorEventArgs, ByVal a_end As MethodInvoker)
    dgv.CancelEdit() : a_end()
    dgv.BeginInvoke(New MethodInvoker(
      Sub()
        If e.RowIndex < dgv.NewRowIndex Then
          dgv.CurrentCell = dgv(e.ColumnIndex, e.RowIndex) : dgv.BeginEdit(True)
        ElseIf e.RowIndex = dgv.NewRowIndex Then
          sub_dgv_new_cell(dgv, e.RowIndex, e.ColumnIndex) : dgv.CurrentCell = dgv(e.ColumnIndex, e.RowIndex)
        End If
      End Sub))
  End Sub

  ''' <summary>
  ''' Mono (a host fault), a line grid's CellEnter on its total or an id column (estimates and orders, add and modify): keyboard entry never stops there, it
  ''' moves onto the next line's first cell (str_first, past a modify grid's tick); the Tab sent to do so (SendKeys) moved no caret: Tab from the quantity
  ''' stopped in the total, then in the ids, and the digits typed became the line's id. The grid goes there once Mono's move is done, unless its cell changed
  ''' meanwhile; a line typed into the new row has no row below: it is ended first by a_end, the form's end of a line before a click (one untyped dropped).
  ''' </summary>
  Friend Sub sub_dgv_skip(ByVal dgv As DataGridView, ByVal str_first As String, ByVal a_end As MethodInvoker)
    Dim cel As DataGridViewCell = dgv.CurrentCell, int_row As Integer = cel.RowIndex
    dgv.BeginInvoke(New MethodInvoker(
      Sub()
        If dgv.CurrentCell IsNot cel Then Exit Sub
        If int_row + 1 = dgv.RowCount AndAlso dgv.DataSource.Current IsNot Nothing AndAlso dgv.DataSource.Current.IsNew Then a_end() : int_row = dgv.NewRowIndex - 1
        If int_row + 1 < dgv.RowCount Then dgv.CurrentCell = dgv.Rows(int_row + 1).Cells(str_first)
      End Sub))
  End Sub

  ''' <summary>
  ''' Mono (a host fault), a line grid's CellEndEdit (estimates and orders, add and modify): a line typed into the new row, its quantity
  ''' ended with a quantity typed, is ended by sub_dgv_add_end, posted, while it is still the grid's current line; a line stored before
  ''' is left (ended so, Tab went onto the new row, which added an empty line). The grid rebuilt raises no DataBindingComplete: a_names
  ''' puts its names back. Left by a click or Shift+Tab onto a cell before its quantity, the line's cell was put in edit before the end:
  ''' the grid rebuilt put its current cell on the line's first cell (or tick), and the keys typed went nowhere: it goes back onto that cell.
  ''' </summary>
  Friend Sub sub_dgv_line_end(ByVal dgv As DataGridView, ByVal int_qty As Integer, ByVal a_names As MethodInvoker)
    Dim row_end As DataRow = dgv.CurrentRow.DataBoundItem.Row
    If dgv.CurrentCell.ColumnIndex = int_qty AndAlso Val(dgv.CurrentCell.Value & "") <> 0 AndAlso dgv.CurrentRow.DataBoundItem.IsNew Then dgv.BeginInvoke(New MethodInvoker(
      Sub()
        If dgv.DataSource.Current Is Nothing OrElse dgv.DataSource.Current.Row IsNot row_end Then Exit Sub
        Dim pt_cell As Point = dgv.CurrentCellAddress
        sub_dgv_add_end(dgv) : a_names()
        If pt_cell.X >= 0 AndAlso pt_cell.X < int_qty Then dgv.CurrentCell = dgv(pt_cell.X, pt_cell.Y) : dgv.BeginEdit(True)
      End Sub))
  End Sub

  ''' <summary>
  ''' Mono (a host fault), before a save: a grid rebuilt by the save moves its current cell onto its new
  ''' row, which adds an empty line; a grid in edit (EditOnEnter) writes its cell's text into the row each
  ''' refilter of the save puts there, another record's. A new row clicked into is a record left pending,
  ''' stored blank: it is dropped if nothing was typed.
  ''' </summary>
  Friend Sub sub_dgv_save_end(ByVal ParamArray dgvs() As DataGridView)
    For Each dgv As DataGridView In dgvs
      dgv.EndEdit() : dgv.AllowUserToAddRows = False : dgv.ReadOnly = True
      Dim drv As DataRowView = dgv.DataSource.Current
      If drv IsNot Nothing AndAlso drv.IsNew AndAlso f_drv_blank(drv) Then drv.CancelEdit()
    Next
  End Sub

End Module
