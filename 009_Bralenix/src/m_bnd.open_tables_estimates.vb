' Loads the application's data into memory and connects it to the forms. sub_bnds_open points each
' module-level binding source at a table in ds, ds_list or ds_stats, or at a standalone dt_sts
' table, and fills it through its table adapter. The form methods then hand those binding sources
' to a form's grids, lists and labels, so sub_bnds_open has to run first for them to show rows.
' Column names are built from gstr_lng, the current language code, so the tables read that way
' need a column for that code. Failures go to msg.sub_msg_000 with the method's name, and the form
' methods also set gstr_error to "error".
Partial Module m_bnd
    ''' <summary>
    ''' bind datasources of all binding sources to datasets
    ''' </summary>
    ''' <remarks>Fill datasources to tables adapters to completed tables into datasets</remarks>
    ''' <history>
    '''     28/11/2010  add tbl_cat
    '''     03/12/2010  add tbl_vat_dclr_m, tbl_vat_dclr_q
    '''     31/12/2010  add tbl_vat_except
    '''     06/01/2011  add tbl_pmfe_cust, tbl_pmfe_supp
    '''     12/01/2011  add adpt_mail_cust_supp
    '''     22/02/2011  add adpt_dtl_rpt, adpt_dtl_rpt_inv
    '''     02/06/2011  listing binding Sources
    '''     13/08/2011  Add stats ord binding sources
    '''     24/08/2011  Add stats ord year binding sources
    ''' </history>
    Friend Sub sub_bnds_open()
        ' A single handler covers every step below, so the first Fill that throws stops the rest:
        ' sources after it keep no DataSource or stay empty, while those already done stay bound
        ' and filled.
        Try

            ' Each pair points the binding source at a table and then fills that same table. The
            ' source holds the table itself, so rows added by Fill reach any bound control without
            ' rebinding.
            bnds_acc.DataSource = ds.tbl_acc
            adpt_acc.Fill(ds.tbl_acc)
            bnds_addr.DataSource = ds.tbl_addr
            adpt_addr.Fill(ds.tbl_addr)
            bnds_appli_leg.DataSource = ds.tbl_appli_leg
            adpt_appli_leg.Fill(ds.tbl_appli_leg)
            bnds_bnk.DataSource = ds.tbl_bnk
            adpt_bnk.Fill(ds.tbl_bnk)
            bnds_cat.DataSource = ds.tbl_cat
            adpt_cat.Fill(ds.tbl_cat)
            bnds_cont.DataSource = ds.tbl_cont
            adpt_cont.Fill(ds.tbl_cont)

            ' Listing, year, paid and report tables live in the second dataset, ds_list, and are
            ' filled the same way as the ds tables.
            bnds_cont_listing.DataSource = ds_list.tbl_cont_listing
            adpt_cont_listing.Fill(ds_list.tbl_cont_listing)

            bnds_cur.DataSource = ds.tbl_cur
            adpt_cur.Fill(ds.tbl_cur)
            bnds_cust.DataSource = ds.tbl_cust
            adpt_cust.Fill(ds.tbl_cust)
            bnds_cust_listing.DataSource = ds_list.tbl_cust_listing
            adpt_cust_listing.Fill(ds_list.tbl_cust_listing)
            bnds_cust_lst.DataSource = ds_list.tbl_cust_lst
            adpt_cust_lst.Fill(ds_list.tbl_cust_lst)
            bnds_dtl.DataSource = ds.tbl_dtl
            adpt_dtl.Fill(ds.tbl_dtl)
            bnds_dtl_cst.DataSource = ds.tbl_dtl_cst
            adpt_dtl_cst.Fill(ds.tbl_dtl_cst)
            bnds_est.DataSource = ds.tbl_est
            adpt_est.Fill(ds.tbl_est)
            bnds_est_listing.DataSource = ds_list.tbl_est_listing
            adpt_est_listing.Fill(ds_list.tbl_est_listing)
            bnds_est_lst.DataSource = ds_list.tbl_est_lst
            adpt_est_lst.Fill(ds_list.tbl_est_lst)
            bnds_est_year.DataSource = ds_list.tbl_est_year
            adpt_est_year.Fill(ds_list.tbl_est_year)
            bnds_faddr.DataSource = ds.tbl_faddr
            adpt_faddr.Fill(ds.tbl_faddr)
            bnds_fax.DataSource = ds.tbl_fax
            adpt_fax.Fill(ds.tbl_fax)
            bnds_inv.DataSource = ds.tbl_inv
            adpt_inv.Fill(ds.tbl_inv)
            bnds_inv_frm.DataSource = ds_list.tbl_inv_frm
            adpt_inv_frm.Fill(ds_list.tbl_inv_frm)
            bnds_inv_listing.DataSource = ds_list.tbl_inv_listing
            adpt_inv_listing.Fill(ds_list.tbl_inv_listing)
            bnds_inv_lst.DataSource = ds_list.tbl_inv_lst
            adpt_inv_lst.Fill(ds_list.tbl_inv_lst)
            bnds_inv_paid.DataSource = ds_list.tbl_inv_paid
            adpt_inv_paid.Fill(ds_list.tbl_inv_paid)
            bnds_inv_year.DataSource = ds_list.tbl_inv_year
            adpt_inv_year.Fill(ds_list.tbl_inv_year)
            bnds_leg.DataSource = ds.tbl_leg
            adpt_leg.Fill(ds.tbl_leg)
            bnds_lng.DataSource = ds.tbl_lng
            adpt_lng.Fill(ds.tbl_lng)
            bnds_mail.DataSource = ds.tbl_mail
            adpt_mail.Fill(ds.tbl_mail)
            bnds_mobil.DataSource = ds.tbl_mobil
            adpt_mobil.Fill(ds.tbl_mobil)
            bnds_ord.DataSource = ds.tbl_ord
            adpt_ord.Fill(ds.tbl_ord)
            ' bnds_ord_delivery reads the same ds.tbl_ord as bnds_ord, so no second Fill is
            ' needed, and an edit made through either source shows in both.
            bnds_ord_delivery.DataSource = ds.tbl_ord
            bnds_ord_frm.DataSource = ds_list.tbl_ord_frm
            adpt_ord_frm.Fill(ds_list.tbl_ord_frm)
            bnds_ord_inv.DataSource = ds_list.tbl_ord_inv
            adpt_ord_inv.Fill(ds_list.tbl_ord_inv)
            bnds_ord_listing.DataSource = ds_list.tbl_ord_listing
            adpt_ord_listing.Fill(ds_list.tbl_ord_listing)
            bnds_ord_lst.DataSource = ds_list.tbl_ord_lst
            adpt_ord_lst.Fill(ds_list.tbl_ord_lst)
            bnds_ord_year.DataSource = ds_list.tbl_ord_year
            adpt_ord_year.Fill(ds_list.tbl_ord_year)
            bnds_phone.DataSource = ds.tbl_phone
            adpt_phone.Fill(ds.tbl_phone)

            ' Here the adapter names differ from the table names: adpt_prch_ord fills
            ' tbl_prch_ord_add, and further down adpt_prch_supp fills tbl_prch_supp_add.
            bnds_prch_ord_add.DataSource = ds_list.tbl_prch_ord_add
            adpt_prch_ord.Fill(ds_list.tbl_prch_ord_add)
            bnds_prch.DataSource = ds.tbl_prch
            adpt_prch.Fill(ds.tbl_prch)
            bnds_prch_delivery.DataSource = ds_list.tbl_prch_delivery
            adpt_prch_delivery.Fill(ds_list.tbl_prch_delivery)
            bnds_prch_frm.DataSource = ds_list.tbl_prch_frm
            adpt_prch_frm.Fill(ds_list.tbl_prch_frm)
            bnds_prch_listing.DataSource = ds_list.tbl_prch_listing
            adpt_prch_listing.Fill(ds_list.tbl_prch_listing)
            bnds_prch_lst.DataSource = ds_list.tbl_prch_lst
            adpt_prch_lst.Fill(ds_list.tbl_prch_lst)
            bnds_prch_paid.DataSource = ds_list.tbl_prch_paid
            adpt_prch_paid.Fill(ds_list.tbl_prch_paid)
            bnds_prch_supp_add.DataSource = ds_list.tbl_prch_supp_add
            adpt_prch_supp.Fill(ds_list.tbl_prch_supp_add)
            bnds_prch_year.DataSource = ds_list.tbl_prch_year
            adpt_prch_year.Fill(ds_list.tbl_prch_year)
            bnds_prs.DataSource = ds.tbl_prs
            adpt_prs.Fill(ds.tbl_prs)
            bnds_srv.DataSource = ds.tbl_srv
            adpt_srv.Fill(ds.tbl_srv)
            bnds_supp.DataSource = ds.tbl_supp
            adpt_supp.Fill(ds.tbl_supp)
            bnds_supp_listing.DataSource = ds_list.tbl_supp_listing
            adpt_supp_listing.Fill(ds_list.tbl_supp_listing)
            bnds_supp_lst.DataSource = ds_list.tbl_supp_lst
            adpt_supp_lst.Fill(ds_list.tbl_supp_lst)
            bnds_supp_sel.DataSource = ds_list.tbl_supp_sel
            adpt_supp_sel.Fill(ds_list.tbl_supp_sel)
            bnds_terms.DataSource = ds.tbl_terms
            adpt_terms.Fill(ds.tbl_terms)
            bnds_vat.DataSource = ds.tbl_vat
            adpt_vat.Fill(ds.tbl_vat)
            bnds_vat_year.DataSource = ds_list.tbl_vat_year
            adpt_vat_year.Fill(ds_list.tbl_vat_year)
            bnds_vat_dclr_m.DataSource = ds_list.tbl_vat_dclr_m
            adpt_vat_dclr_m.Fill(ds_list.tbl_vat_dclr_m)
            bnds_vat_dclr_q.DataSource = ds_list.tbl_vat_dclr_q
            adpt_vat_dclr_q.Fill(ds_list.tbl_vat_dclr_q)
            bnds_vat_except.DataSource = ds.tbl_vat_except
            adpt_vat_except.Fill(ds.tbl_vat_except)

            bnds_pmfe_cust.DataSource = ds_list.tbl_pmfe_cust
            adpt_pmfe_cust.Fill(ds_list.tbl_pmfe_cust)
            bnds_pmfe_supp.DataSource = ds_list.tbl_pmfe_supp
            adpt_pmfe_supp.Fill(ds_list.tbl_pmfe_supp)
            bnds_mail_cust_supp.DataSource = ds_list.tbl_mail_cust_supp
            adpt_mail_cust_supp.Fill(ds_list.tbl_mail_cust_supp)
            bnds_dtl_rpt.DataSource = ds_list.tbl_dtl_rpt
            adpt_dtl_rpt.Fill(ds_list.tbl_dtl_rpt)
            bnds_dtl_rpt_inv.DataSource = ds_list.tbl_dtl_rpt_inv
            adpt_dtl_rpt_inv.Fill(ds_list.tbl_dtl_rpt_inv)
            bnds_dtl_cst_rpt.DataSource = ds_list.tbl_dtl_cst_rpt
            adpt_dtl_cst_rpt.Fill(ds_list.tbl_dtl_cst_rpt)
            bnds_dtl_cst_rpt_supp.DataSource = ds_list.tbl_dtl_cst_rpt_supp
            adpt_dtl_cst_rpt_supp.Fill(ds_list.tbl_dtl_cst_rpt_supp)
            bnds_srv_rpt.DataSource = ds_list.tbl_srv_rpt
            adpt_srv_rpt.Fill(ds_list.tbl_srv_rpt)


            '---------------------stats-------------------------------------
            bnds_sts_ord_adv.DataSource = ds_stats.tbl_sts_ord_adv
            ' These adapters take a second argument, the current year read from the system clock
            ' at the moment of the call. The plain and the _1 tables both get that same year
            ' value.
            adpt_sts_ord_adv.Fill(ds_stats.tbl_sts_ord_adv, DateAndTime.Year(Now))
            bnds_sts_ord_adv_1.DataSource = ds_stats.tbl_sts_ord_adv_1
            adpt_sts_ord_adv_1.Fill(ds_stats.tbl_sts_ord_adv_1, DateAndTime.Year(Now))
            bnds_sts_ord_m.DataSource = ds_stats.tbl_sts_ord_m
            adpt_sts_ord_m.Fill(ds_stats.tbl_sts_ord_m, DateAndTime.Year(Now))
            bnds_sts_ord_m_1.DataSource = ds_stats.tbl_sts_ord_m_1
            adpt_sts_ord_m_1.Fill(ds_stats.tbl_sts_ord_m_1, DateAndTime.Year(Now))
            bnds_sts_ord_q.DataSource = ds_stats.tbl_sts_ord_q
            ' The quarterly and global order stats, and the customer stats below, are filled with
            ' no year argument.
            adpt_sts_ord_q.Fill(ds_stats.tbl_sts_ord_q)
            bnds_sts_ord_glb.DataSource = ds_stats.tbl_sts_ord_glb
            adpt_sts_ord_glb.Fill(ds_stats.tbl_sts_ord_glb)

            bnds_sts_cust.DataSource = ds_stats.tbl_sts_cust
            adpt_sts_cust.Fill(ds_stats.tbl_sts_cust)
            bnds_sts_cust_glb.DataSource = ds_stats.tbl_sts_cust_glb
            adpt_sts_cust_glb.Fill(ds_stats.tbl_sts_cust_glb)


            'order datagrid stats m
            bnds_ord_m_sts.DataSource = dt_sts_m
            ' The same adapter fills a second, standalone table, so dt_sts_m holds its own copy of
            ' the month query apart from ds_stats.tbl_sts_ord_m. Both bnds_ord_m_sts and
            ' bnds_grph_ord_m were pointed at dt_sts_m, so the month grid and the month graph show
            ' the same rows.
            adpt_sts_ord_m.Fill(dt_sts_m, DateAndTime.Year(Now))
            'order datagrid stats m_1
            bnds_ord_m_1_sts.DataSource = dt_sts_m_1
            ' dt_sts_m_1 is filled with the same current year as dt_sts_m, so on load both hold
            ' the result of the same query.
            adpt_sts_ord_m_1.Fill(dt_sts_m_1, DateAndTime.Year(Now))
            'order datagrid stats q
            bnds_ord_q_sts.DataSource = dt_sts_q
            'order datagrid stats q_1
            bnds_ord_q_1_sts.DataSource = dt_sts_q_1
            'order graph month sender
            bnds_grph_ord_m.DataSource = dt_sts_m
            'order graph global sender
            bnds_grph_ord_glb.DataSource = dt_sts_glb
            'order graph year sender
            bnds_grph_ord_year.DataSource = dt_sts_glb
            'customer datagrid stats 
            bnds_cust_sts.DataSource = dt_sts_cust
            'customer datagrid stats 
            bnds_cust_sts_1.DataSource = dt_sts_cust_1
            ' The standalone quarter tables are filled only after their binding sources were set,
            ' and both come from the same adapter with no year argument, so they start with the
            ' same rows. dt_sts_glb, filled next, feeds both bnds_grph_ord_glb and
            ' bnds_grph_ord_year.
            adpt_sts_ord_q.Fill(dt_sts_q)
            adpt_sts_ord_q.Fill(dt_sts_q_1)
            'order graph global sender
            adpt_sts_ord_glb.Fill(dt_sts_glb)
            ' As with the quarter tables, dt_sts_cust and dt_sts_cust_1 are filled by one adapter
            ' with no argument, so they start out the same.
            adpt_sts_cust.Fill(dt_sts_cust)
            adpt_sts_cust.Fill(dt_sts_cust_1)
            ' dt_sts_cust_glb is filled here even though none of the binding sources above points
            ' at it.
            adpt_sts_cust_glb.Fill(dt_sts_cust_glb)


            ' Language and category stats go back to the ds_stats tables, each paired with a
            ' "_glb" table, using the same bind-then-fill order as above.
            bnds_sts_lng_s.DataSource = ds_stats.tbl_sts_lng_s
            adpt_sts_lng_s.Fill(ds_stats.tbl_sts_lng_s)
            bnds_sts_lng_s_glb.DataSource = ds_stats.tbl_sts_lng_s_glb
            adpt_sts_lng_s_glb.Fill(ds_stats.tbl_sts_lng_s_glb)

            bnds_sts_lng_t.DataSource = ds_stats.tbl_sts_lng_t
            adpt_sts_lng_t.Fill(ds_stats.tbl_sts_lng_t)
            bnds_sts_lng_t_glb.DataSource = ds_stats.tbl_sts_lng_t_glb
            adpt_sts_lng_t_glb.Fill(ds_stats.tbl_sts_lng_t_glb)

            bnds_sts_lng_cmb.DataSource = ds_stats.tbl_sts_lng_cmb
            adpt_sts_lng_cmb.Fill(ds_stats.tbl_sts_lng_cmb)
            bnds_sts_lng_cmb_glb.DataSource = ds_stats.tbl_sts_lng_cmb_glb
            adpt_sts_lng_cmb_glb.Fill(ds_stats.tbl_sts_lng_cmb_glb)

            bnds_sts_cat.DataSource = ds_stats.tbl_sts_cat
            adpt_sts_cat.Fill(ds_stats.tbl_sts_cat)
            bnds_sts_cat_glb.DataSource = ds_stats.tbl_sts_cat_glb
            adpt_sts_cat_glb.Fill(ds_stats.tbl_sts_cat_glb)
            '----------------------------------------------------------------

        Catch ex As Exception
            ' Err.Description carries the message of the exception just caught. Unlike the form
            ' methods below, this handler leaves gstr_error as it is.
            msg.sub_msg_000("m_bnd / sub_bnds_open", Err.Description, gstr_appli)
        End Try
    End Sub

    ''' <summary>
    ''' Create the categories and languages listfields binding sources
    ''' </summary>
    Friend Sub sub_lng_cat()
        ' A fresh table is built on each call, apart from ds.tbl_cat, so the extra row added here
        ' never reaches the shared dataset. Each call also gives new binding sources: lists still bound
        ' to the previous ones (an open Selection, a closed form's combo) keep their own table, since
        ' Mono's combo, when its source's table is swapped, reads its old rows with the new columns.
        ' This method has no handler of its own; when called from sub_bnd_est, errors land in that
        ' Catch.
        Dim tbl_cat As New ds_frm.tbl_catDataTable
        ' The category rows come from the same adapter as ds.tbl_cat but land in this local table.
        adpt_cat.Fill(tbl_cat)
        ' Rows.Add(0) sets the first column of the new row to 0 and leaves the other columns at
        ' their defaults.
        tbl_cat.Rows.Add(0)
        ' AcceptChanges marks the added row as Unchanged, so the table holds no pending insert for
        ' it.
        tbl_cat.AcceptChanges()
        Dim tbl_lng As New ds_frm.tbl_lngDataTable
        adpt_lng.Fill(tbl_lng)
        tbl_lng.Rows.Add(0)
        tbl_lng.AcceptChanges()
        ' The target-language list gets its own filled copy rather than sharing tbl_lng, so the
        ' two language lists share no rows.
        Dim tbl_lng2 As New ds_frm.tbl_lngDataTable
        adpt_lng.Fill(tbl_lng2)
        tbl_lng2.Rows.Add(0)
        tbl_lng2.AcceptChanges()
        ' Each source is built over its table with an empty data member, so it lists the table's
        ' rows directly.
        bnds_dtl_cat = New BindingSource(tbl_cat, "")
        bnds_dtl_slng = New BindingSource(tbl_lng, "")
        bnds_dtl_tlng = New BindingSource(tbl_lng2, "")
        ' Sorting by "cat_" plus the lower-cased language code orders the list by the name in the
        ' current language, e.g. gstr_lng "FR" gives "cat_fr". If no column has that name, setting
        ' Sort throws.
        bnds_dtl_cat.Sort = "cat_" & gstr_lng.ToLower
        bnds_dtl_slng.Sort = "lng_" & gstr_lng.ToLower
        bnds_dtl_tlng.Sort = "lng_" & gstr_lng.ToLower
    End Sub
    ''' <summary>
    ''' Binding the datagridview and their columns to the tbl_lng datasource, launched ;
    ''' </summary>
    ''' <history>
    '''     20/11/2010  Created
    '''     16/09/2011  LNG sort runtime with current list subset language
    ''' </history>
    Friend Sub sub_bnd_lng()
        Try
            With frm_tbl_lng
                ' Column 1 shows the name in the current language and column 2 the English one;
                ' with gstr_lng "EN" both columns show the same field.
                .dgv_list_col_1.DataPropertyName = "lng_" & gstr_lng.ToLower
                .dgv_list_col_2.DataPropertyName = "lng_en"
                .dgv_list_col_id.DataPropertyName = "id_lng"
                ' The grid gets the shared bnds_lng, so its rows are those filled into ds.tbl_lng
                ' by sub_bnds_open.
                .dgv_list.DataSource = bnds_lng
            End With
        Catch ex As Exception
            ' Reports the error with this method's name.
            msg.sub_msg_000("m_bnd / sub_bnd_lng", Err.Description, gstr_appli)
            ' gstr_error is only ever set here, never cleared, so it still reads "error" after a
            ' later call that succeeds.
            gstr_error = "error"
        End Try
    End Sub
    ''' <summary>
    ''' Binding the datagridview and their columns to the tbl_cat datasource, launched ;
    ''' </summary>
    ''' <history>
    '''     20/11/2010  Created
    '''     16/09/2011  CAT sort runtime with current list subset language
    ''' </history>
    Friend Sub sub_bnd_cat()
        Try
            With frm_tbl_cat
                ' Same layout as the language grid: the current-language category name, then
                ' English, with the key in the id column.
                .dgv_list_col_1.DataPropertyName = "cat_" & gstr_lng.ToLower
                .dgv_list_col_2.DataPropertyName = "cat_en"
                .dgv_list_col_id.DataPropertyName = "id_cat"
                .dgv_list.DataSource = bnds_cat
            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_cat", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
    ''' <summary>
    ''' Binding the datagridview and their columns to the tbl_vat_except datasource, launched ;
    ''' </summary>
    ''' <history>
    '''     31/12/2010  Created
    '''     16/09/2011  VAT_EXCEPT sort runtime with current list subset language
    ''' </history>
    Friend Sub sub_bnd_vat_except()
        Try
            With frm_tbl_vat_except
                ' The vat_except name column follows gstr_lng the same way, e.g. "vat_except_fr"
                ' for "FR".
                .dgv_list_col_1.DataPropertyName = "vat_except_" & gstr_lng.ToLower
                .dgv_list_col_2.DataPropertyName = "vat_except_en"
                .dgv_list_col_id.DataPropertyName = "id_vat_except"
                .dgv_list.DataSource = bnds_vat_except
            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_vat_except", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
    ''' <summary>
    ''' Binding the datagridview and their columns to the tbl_vat_dclr_q datasource, and entry list to the tbl_vat_year datasource  launched ;
    ''' </summary>
    ''' <history>
    '''     04/12/2010  Created
    '''     05/12/2010  Add lst_year
    '''     30/12/2010  Change col_3
    ''' </history>
    Friend Sub sub_bnd_ut_vat()
        Try
            With frm_ut_vat
                ' The grid shows quarterly rows through bnds_vat_dclr_q; the monthly source gets
                ' the same sort, so either one lists rows in the same order.
                .dgv_list_col_1.DataPropertyName = "vat_period"
                .dgv_list_col_2.DataPropertyName = "vat_rate"
                .dgv_list_col_3.DataPropertyName = "vat_base"
                .dgv_list.DataSource = bnds_vat_dclr_q
                ' Sorting by period ascending, then rate descending, puts a period's rate-21 row
                ' before its rate-6 row. This Sort is set on the shared source, so every control
                ' bound to it sees this order.
                bnds_vat_dclr_m.Sort = "vat_period, vat_rate DESC"
                bnds_vat_dclr_q.Sort = "vat_period, vat_rate DESC"

                ' The year list shows the vat_year column of the rows filled into
                ' ds_list.tbl_vat_year.
                .lst_year.DisplayMember = "vat_year"
                .lst_year.DataSource = bnds_vat_year
            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_ut_vat", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
    ''' <summary>
    ''' Binding the datagridview and their columns to the tbl_cur datasource, launched ;
    ''' </summary>
    ''' <history>
    '''     20/11/2010  Created
    ''' </history>
    Friend Sub sub_bnd_cur()
        Try
            With frm_tbl_cur
                ' The currency and VAT rate tables have a single value column and no language
                ' column.
                .dgv_list_col_1.DataPropertyName = "cur"
                .dgv_list_col_id.DataPropertyName = "id_cur"
                .dgv_list.DataSource = bnds_cur
            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_cur", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
    ''' <summary>
    ''' Binding the datagridview and their columns to the tbl_vat datasource, launched ;
    ''' </summary>
    ''' <history>
    '''     20/10/2010  Created
    ''' </history>
    Friend Sub sub_bnd_vat()
        Try
            With frm_tbl_vat_rate
                ' Binds the VAT rate grid, which has one value column and the key.
                .dgv_list_col_1.DataPropertyName = "vat"
                .dgv_list_col_id.DataPropertyName = "id_vat"
                .dgv_list.DataSource = bnds_vat
            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_vat", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
    ''' <summary>
    ''' Binding the datagridview and their columns to the tbl_terms datasource, launched ;
    ''' </summary>
    ''' <history>
    '''     14/01/2011  Created
    ''' </history>
    Friend Sub sub_bnd_terms()
        Try
            With frm_tbl_terms
                ' The terms text column follows gstr_lng, next to the English column, as for
                ' languages.
                .dgv_list_col_1.DataPropertyName = "terms_" & gstr_lng.ToLower
                .dgv_list_col_2.DataPropertyName = "terms_en"
                .dgv_list_col_id.DataPropertyName = "id_terms"
                .dgv_list.DataSource = bnds_terms
            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_terms", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
    ''' <summary>
    ''' Binding the datagridview and their columns to the tbl_acc datasource, launched ;
    ''' Binding label of default account to the settings store
    ''' </summary>
    ''' <history>
    '''     14/01/2011  Created
    ''' </history>
    Friend Sub sub_bnd_acc()
        Try
            With frm_tbl_acc
                ' The default account id is copied once from the settings as text and not bound,
                ' so a later change to My.Settings.st_acc does not reach this label until the
                ' method runs again.
                .h_lbl_id_dft.Text = CStr(My.Settings.st_acc)
                ' The label follows the id_acc of bnds_acc's current row. WinForms refuses a
                ' second binding of the same property, so this Add throws if it runs twice on the
                ' same form instance.
                .h_lbl_id.DataBindings.Add("Text", bnds_acc, "id_acc")
                .dgv_list_col_1.DataPropertyName = "acc_name"
                .dgv_list_col_2.DataPropertyName = "acc_bank"
                .dgv_list_col_3.DataPropertyName = "acc_iban"
                .dgv_list_col_4.DataPropertyName = "acc_bic"
                .dgv_list_col_id.DataPropertyName = "id_acc"
                .dgv_list.DataSource = bnds_acc
            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_perso_bank", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
    ''' <summary>
    ''' Binding the datagridview and their columns to the tbl_appli_leg datasource, launched ;
    ''' </summary>
    ''' <history>
    '''     20/09/2010  Created
    ''' </history>
    Friend Sub sub_bnd_appli_leg()
        Try
            With frm_tbl_leg
                ' The legal grid shows the corporate number and VAT number columns of
                ' tbl_appli_leg.
                .dgv_list_col_1.DataPropertyName = "appli_leg_corpnb"
                .dgv_list_col_2.DataPropertyName = "appli_leg_vatnb"
                .dgv_list_col_id.DataPropertyName = "id_appli_leg"
                .dgv_list.DataSource = bnds_appli_leg
            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_appli_leg", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
    ''' <summary>
    ''' Binding of frm estimates widgets and bind them to the datasources/tables, launched ;
    ''' </summary>
    ''' <history>
    '''     22/02/2011  Created
    ''' </history>
    Friend Sub sub_bnd_est()
        Try
            With frm_estimates
                ' Every label and box below is bound to bnds_est, so moving its current row
                ' refreshes them all together. Like any DataBindings.Add, each line throws if it
                ' runs twice on the same form instance.
                .h_lbl_id.DataBindings.Add("Text", bnds_est, "id_est")
                .h_lbl_id_cust.DataBindings.Add("Text", bnds_est, "id_cust")
                .h_lbl_id_cont.DataBindings.Add("Text", bnds_est, "id_cont")
                .h_lbl_id_ord.DataBindings.Add("Text", bnds_est, "id_ord")
                .h_lbl_id_prs.DataBindings.Add("Text", bnds_est, "id_prs")
                .h_est_year.DataBindings.Add("Text", bnds_est, "est_year")
                .h_est_flt.DataBindings.Add("Text", bnds_est, "est_flt")
                .h_est_cust_type.DataBindings.Add("Text", bnds_est, "est_cust_type")
                ' est_cust and est_cont are each bound twice, here and to txt_customer and
                ' txt_contact, so both controls show the current estimate's value.
                .h_est_cust.DataBindings.Add("Text", bnds_est, "est_cust")
                .h_est_cont.DataBindings.Add("Text", bnds_est, "est_cont")
                .txt_1.DataBindings.Add("Text", bnds_est, "est_nb")
                .txt_date.DataBindings.Add("Text", bnds_est, "est_date")
                .txt_object.DataBindings.Add("Text", bnds_est, "est_object")
                ' txt_due_date is bound to est_terms.
                .txt_due_date.DataBindings.Add("Text", bnds_est, "est_terms")
                .txt_comment.DataBindings.Add("Text", bnds_est, "est_comments")
                .txt_totalht.DataBindings.Add("Text", bnds_est, "est_total")
                .lbl_cur.DataBindings.Add("Text", bnds_est, "est_cur_issued")
                .txt_note.DataBindings.Add("Text", bnds_est, "est_note")
                .txt_customer.DataBindings.Add("Text", bnds_est, "est_cust")
                .txt_contact.DataBindings.Add("Text", bnds_est, "est_cont")
                ' This box follows the current row of bnds_ord, not the estimate's id_ord.
                ' frm_estimates.sub_flt filters bnds_ord to the estimate browsed.
                .txt_order_nb.DataBindings.Add("Text", bnds_ord, "ord_nb")

                ' The listing shows est_nb but takes id_est as its value, so the selected value is
                ' the estimate's key, not its number.
                .lst_listing.DisplayMember = "est_nb"
                .lst_listing.ValueMember = "id_est"
                .lst_listing.DataSource = bnds_est_listing
                ' Sorting by est_nb DESC puts the highest number first; the sort is set on the
                ' shared source, so any other control bound to bnds_est_listing gets the same
                ' order.
                bnds_est_listing.Sort = "est_nb DESC"

                .lst_year.DisplayMember = "est_year"
                .lst_year.DataSource = bnds_est_year

                ' The profile list shows prs_profil with id_prs as its value.
                .lst_profil.DisplayMember = "prs_profil"
                .lst_profil.ValueMember = "id_prs"
                .lst_profil.DataSource = bnds_prs
                ' The sort is set on the shared bnds_prs, so it reaches every control bound to
                ' that source.
                bnds_prs.Sort = "prs_profil"


                'Category & Language DataGridView listing sources
                sub_lng_cat()
                ' The combo columns are given sources only after sub_lng_cat has rebuilt
                ' bnds_dtl_cat, bnds_dtl_slng and bnds_dtl_tlng. DisplayMember uses the same
                ' language-suffixed column as their sort, so each list shows and orders by the
                ' current-language name.
                .col_cat_lst.DisplayMember = "cat_" & gstr_lng.ToLower
                .col_cat_lst.ValueMember = "id_cat"
                .col_cat_lst.DataSource = bnds_dtl_cat
                .col_lng_s_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_s_lst.ValueMember = "id_lng"
                .col_lng_s_lst.DataSource = bnds_dtl_slng
                .col_lng_t_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_t_lst.ValueMember = "id_lng"
                .col_lng_t_lst.DataSource = bnds_dtl_tlng

                ' The value and key columns are mapped to fields of the detail row; the category
                ' and language ids go to col_id_cat, col_id_lng_s and col_id_lng_t.
                .col_rate.DataPropertyName = "dtl_rate"
                .col_qty.DataPropertyName = "dtl_qty"
                .col_total.DataPropertyName = "dtl_total"
                .col_id_dtl.DataPropertyName = "id_dtl"
                .col_id_ord.DataPropertyName = "id_ord"
                .col_id_est.DataPropertyName = "id_est"
                .col_id_cat.DataPropertyName = "id_cat"
                .col_id_lng_s.DataPropertyName = "id_lng_s"
                .col_id_lng_t.DataPropertyName = "id_lng_t"
                ' The grid gets its source last, once every column and combo list above is set.
                .dgv_detail.DataSource = bnds_dtl

            End With
        Catch ex As Exception
            ' Errors from sub_lng_cat, which has no handler of its own, are also reported here
            ' under this method's name.
            msg.sub_msg_000("m_bnd / sub_bnd_est", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
End Module
