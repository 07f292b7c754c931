' Connects the estimate and invoice forms and list screens to shared BindingSource objects. Each
' routine binds the Text of labels and text boxes to columns of a source's current row, points
' list boxes and grid combo columns at lookup sources, maps the grid columns to data fields, and
' then gives the detail grid its source. The forms and most sources are not created here, so each
' routine needs them to exist and to hold the named columns before it runs. DataBindings.Add
' rejects a second binding for the same property on one control, so each routine can run only once
' per form instance. Every failure is reported through msg.sub_msg_000, and most routines also set
' gstr_error. Sorts and filters set here act on shared sources, so they change the order that
' every other control bound to those sources sees.
Partial Module m_bnd

    'Friend bnds_dtl_slng As BindingSource
    'Friend bnds_dtl_tlng As BindingSource

    'Friend bnds_cust As BindingSource
    'Friend bnds_dtl As BindingSource
    'Friend bnds_est As BindingSource
    'Friend bnds_inv As BindingSource
    'Friend bnds_inv_frm As BindingSource
    'Friend bnds_inv_year As BindingSource
    'Friend bnds_ord_listing As BindingSource
    'Friend bnds_prs As BindingSource

    'Friend bnds_acc As BindingSource
    'Friend bnds_vat As BindingSource

    'Friend bnds_inv_lst As BindingSource

#Region "Bnd-Estimate"
    'sub bnd estimates add
    Friend Sub sub_bnd_est_add()
        ' Sets up the add-estimate form. All steps sit in one Try, so the first failing binding
        ' skips the rest and leaves the form partly bound.
        Try

            With frm_estimates_add

                ' Each Add creates a Binding that follows the current row of bnds_est. Moving
                ' Position on bnds_est refreshes every control below, and text typed into an
                ' editable box is written back to that row when the box is validated.
                .h_lbl_id.DataBindings.Add("Text", bnds_est, "id_est")

                .h_lbl_id_cust.DataBindings.Add("Text", bnds_est, "id_cust")
                .h_lbl_id_cont.DataBindings.Add("Text", bnds_est, "id_cont")
                .h_lbl_id_ord.DataBindings.Add("Text", bnds_est, "id_ord")
                .h_lbl_id_prs.DataBindings.Add("Text", bnds_est, "id_prs")
                .h_lbl_id_appli_leg.DataBindings.Add("Text", bnds_est, "id_appli_leg")

                .h_est_year.DataBindings.Add("Text", bnds_est, "est_year")
                .h_lbl_cur.DataBindings.Add("Text", bnds_est, "est_cur")
                .h_lbl_cur_issued.DataBindings.Add("Text", bnds_est, "est_cur_issued")
                .h_lbl_rate.DataBindings.Add("Text", bnds_est, "est_rate")
                .h_est_flt.DataBindings.Add("Text", bnds_est, "est_flt")
                .h_est_cust_type.DataBindings.Add("Text", bnds_est, "est_cust_type")
                .h_est_cust.DataBindings.Add("Text", bnds_est, "est_cust")
                .h_est_cont.DataBindings.Add("Text", bnds_est, "est_cont")


                ' txt_due_date is bound to est_terms, so it shows and stores the terms value of
                ' the current estimate.
                .txt_1.DataBindings.Add("Text", bnds_est, "est_nb")
                .txt_date.DataBindings.Add("Text", bnds_est, "est_date")
                .txt_object.DataBindings.Add("Text", bnds_est, "est_object")
                .txt_due_date.DataBindings.Add("Text", bnds_est, "est_terms")
                .txt_comment.DataBindings.Add("Text", bnds_est, "est_comments")
                .txt_totalht.DataBindings.Add("Text", bnds_est, "est_total")
                .txt_note.DataBindings.Add("Text", bnds_est, "est_note")

                ' DisplayMember and ValueMember are set before DataSource, so the list fills once,
                ' with names shown and id_cust returned as SelectedValue.
                .lst_customers.DisplayMember = "cust_name"
                .lst_customers.ValueMember = "id_cust"
                .lst_customers.DataSource = bnds_cust
                ' bnds_cust is shared. Clearing its Filter brings back every customer if another
                ' screen had narrowed it, and the cust_name sort reorders every control bound to
                ' it.
                bnds_cust.Filter = ""
                bnds_cust.Sort = "cust_name"

                'dtl update
                sub_lng_cat()

                'categories - services
                .col_cat_lst.DisplayMember = "cat_" & gstr_lng.ToLower
                ' The display column above is built from the interface language: a gstr_lng of
                ' "FR" gives cat_fr. The category source therefore needs one lower-case cat_
                ' column per language. sub_lng_cat runs before these combo columns get their
                ' sources, so any change it makes to them is already in place.
                .col_cat_lst.ValueMember = "id_cat"
                .col_cat_lst.DataSource = bnds_dtl_cat

                'source language
                .col_lng_s_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                ' Source and target languages use two separate BindingSources with the same id_lng
                ' and lng_ layout, so each keeps its own current position.
                .col_lng_s_lst.ValueMember = "id_lng"
                .col_lng_s_lst.DataSource = bnds_dtl_slng

                'target language
                .col_lng_t_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_t_lst.ValueMember = "id_lng"
                .col_lng_t_lst.DataSource = bnds_dtl_tlng

                ' These DataPropertyName values link the designer columns to fields of bnds_dtl.
                ' They are set before dgv_detail.DataSource, so the grid maps the data onto these
                ' columns when it receives the source. A misspelled name raises no error and
                ' simply leaves its column empty.
                .col_rate.DataPropertyName = "dtl_rate"
                .col_qty.DataPropertyName = "dtl_qty"
                .col_total.DataPropertyName = "dtl_total"

                ' The two id columns give each grid row its detail key and its owning estimate
                ' key.
                .col_id_dtl.DataPropertyName = "id_dtl"
                .col_id_est.DataPropertyName = "id_est"

                ' These columns hold the raw category and language keys next to the combo columns
                ' that list their captions.
                .col_id_cat.DataPropertyName = "id_cat"
                .col_id_lng_s.DataPropertyName = "id_lng_s"
                .col_id_lng_t.DataPropertyName = "id_lng_t"

                'dtl datasource
                .dgv_detail.DataSource = bnds_dtl

            End With

        Catch ex As Exception
            'msg
            msg.sub_msg_000("m_bnd / sub_bnd_est_add", Err.Description, gstr_appli)
            ' The Sub returns nothing, so gstr_error is how a caller learns afterwards that
            ' binding failed. Err.Description holds the message of the caught exception.
            gstr_error = "error"
        End Try
    End Sub

    'sub bnd estimates customer
    Friend Sub sub_bnd_est_cst()
        ' Sets up the customer-view estimate form. It matches the add routine but has no customer
        ' list, and it shows customer, contact and order number as text.
        Try

            With frm_estimates_cst

                ' A second call on the same form instance fails at this first Add, because a
                ' control takes only one binding per property. The exception then ends the whole
                ' setup.
                .h_lbl_id.DataBindings.Add("Text", bnds_est, "id_est")

                .h_lbl_id_cust.DataBindings.Add("Text", bnds_est, "id_cust")
                .h_lbl_id_cont.DataBindings.Add("Text", bnds_est, "id_cont")
                .h_lbl_id_ord.DataBindings.Add("Text", bnds_est, "id_ord")
                .h_lbl_id_prs.DataBindings.Add("Text", bnds_est, "id_prs")

                .h_est_year.DataBindings.Add("Text", bnds_est, "est_year")
                .h_est_flt.DataBindings.Add("Text", bnds_est, "est_flt")
                .h_est_cust_type.DataBindings.Add("Text", bnds_est, "est_cust_type")
                ' h_est_cust and txt_customer both bind est_cust, and h_est_cont and txt_contact
                ' both bind est_cont. An edit written back from one control of a pair shows up in
                ' the other.
                .h_est_cust.DataBindings.Add("Text", bnds_est, "est_cust")
                .h_est_cont.DataBindings.Add("Text", bnds_est, "est_cont")

                .txt_1.DataBindings.Add("Text", bnds_est, "est_nb")
                .txt_date.DataBindings.Add("Text", bnds_est, "est_date")
                .txt_object.DataBindings.Add("Text", bnds_est, "est_object")
                .txt_due_date.DataBindings.Add("Text", bnds_est, "est_terms")
                .txt_comment.DataBindings.Add("Text", bnds_est, "est_comments")
                .txt_totalht.DataBindings.Add("Text", bnds_est, "est_total")
                .lbl_cur.DataBindings.Add("Text", bnds_est, "est_cur_issued")
                .txt_note.DataBindings.Add("Text", bnds_est, "est_note")
                'bnd customer - contact
                .txt_customer.DataBindings.Add("Text", bnds_est, "est_cust")
                ' The next binding reads ord_nb from the current row of bnds_ord, not from
                ' bnds_est. It shows the matching order only if bnds_ord has been positioned on
                ' the row for h_lbl_id_ord, and nothing here links the two.
                .txt_contact.DataBindings.Add("Text", bnds_est, "est_cont")
                'order_nb
                .txt_order_nb.DataBindings.Add("Text", bnds_ord, "ord_nb")


                'dtl update
                sub_lng_cat()

                'categories - services
                .col_cat_lst.DisplayMember = "cat_" & gstr_lng.ToLower
                .col_cat_lst.ValueMember = "id_cat"
                .col_cat_lst.DataSource = bnds_dtl_cat

                'source language
                .col_lng_s_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_s_lst.ValueMember = "id_lng"
                .col_lng_s_lst.DataSource = bnds_dtl_slng

                'target language
                .col_lng_t_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_t_lst.ValueMember = "id_lng"
                .col_lng_t_lst.DataSource = bnds_dtl_tlng

                ' Unlike the add form, this grid also maps id_ord, so each detail row carries the
                ' order key beside the estimate key.
                .col_rate.DataPropertyName = "dtl_rate"
                .col_qty.DataPropertyName = "dtl_qty"
                .col_total.DataPropertyName = "dtl_total"

                .col_id_dtl.DataPropertyName = "id_dtl"
                .col_id_ord.DataPropertyName = "id_ord"
                .col_id_est.DataPropertyName = "id_est"
                .col_id_cat.DataPropertyName = "id_cat"
                .col_id_lng_s.DataPropertyName = "id_lng_s"
                .col_id_lng_t.DataPropertyName = "id_lng_t"

                'dtl datasource
                .dgv_detail.DataSource = bnds_dtl

            End With

        Catch ex As Exception
            'msg
            msg.sub_msg_000("m_bnd / sub_bnd_est_cst", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub

    'sub bnd estimates modify
    Friend Sub sub_bnd_est_mdf()
        ' Sets up the modify form. It combines the text bindings of the customer view with the
        ' customer list of the add form and adds a profile list.
        Try

            With frm_estimates_mdf

                .h_lbl_id.DataBindings.Add("Text", bnds_est, "id_est")
                .h_lbl_id_cust.DataBindings.Add("Text", bnds_est, "id_cust")
                .h_lbl_id_cont.DataBindings.Add("Text", bnds_est, "id_cont")
                .h_lbl_id_ord.DataBindings.Add("Text", bnds_est, "id_ord")
                .h_lbl_id_prs.DataBindings.Add("Text", bnds_est, "id_prs")

                .h_est_year.DataBindings.Add("Text", bnds_est, "est_year")
                .h_est_flt.DataBindings.Add("Text", bnds_est, "est_flt")
                .h_est_cust_type.DataBindings.Add("Text", bnds_est, "est_cust_type")
                .h_est_cust.DataBindings.Add("Text", bnds_est, "est_cust")
                .h_est_cont.DataBindings.Add("Text", bnds_est, "est_cont")

                ' The rate and issued currency are bound here, but est_cur is not, unlike the add
                ' form.
                .h_lbl_rate.DataBindings.Add("Text", bnds_est, "est_rate")
                .lbl_cur.DataBindings.Add("Text", bnds_est, "est_cur_issued")
                .txt_1.DataBindings.Add("Text", bnds_est, "est_nb")
                .txt_date.DataBindings.Add("Text", bnds_est, "est_date")
                .txt_object.DataBindings.Add("Text", bnds_est, "est_object")
                .txt_due_date.DataBindings.Add("Text", bnds_est, "est_terms")
                .txt_comment.DataBindings.Add("Text", bnds_est, "est_comments")
                .txt_totalht.DataBindings.Add("Text", bnds_est, "est_total")

                .txt_note.DataBindings.Add("Text", bnds_est, "est_note")

                .txt_customer.DataBindings.Add("Text", bnds_est, "est_cust")
                .txt_contact.DataBindings.Add("Text", bnds_est, "est_cont")

                'customers listing
                .lst_customers.DisplayMember = "cust_name"
                .lst_customers.ValueMember = "id_cust"
                .lst_customers.DataSource = bnds_cust
                bnds_cust.Filter = ""
                bnds_cust.Sort = "cust_name"

                'profils listing
                .lst_profil.DisplayMember = "prs_profil"
                ' bnds_prs is shared, so the prs_profil sort also reorders it for the invoice
                ' forms below. Unlike bnds_cust, no filter is cleared here, so a filter set
                ' elsewhere stays in force.
                .lst_profil.ValueMember = "id_prs"
                .lst_profil.DataSource = bnds_prs
                bnds_prs.Sort = "prs_profil"

                'dtl update
                sub_lng_cat()

                'categories - services
                .col_cat_lst.DisplayMember = "cat_" & gstr_lng.ToLower
                ' DisplayMember stores only a column name. If gstr_lng changes after this runs,
                ' the grid keeps the old caption column until the routine runs again on a new
                ' form.
                .col_cat_lst.ValueMember = "id_cat"
                .col_cat_lst.DataSource = bnds_dtl_cat

                'source language
                .col_lng_s_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_s_lst.ValueMember = "id_lng"
                .col_lng_s_lst.DataSource = bnds_dtl_slng

                'target language
                .col_lng_t_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_t_lst.ValueMember = "id_lng"
                .col_lng_t_lst.DataSource = bnds_dtl_tlng

                .col_rate.DataPropertyName = "dtl_rate"
                .col_qty.DataPropertyName = "dtl_qty"
                .col_total.DataPropertyName = "dtl_total"

                .col_id_dtl.DataPropertyName = "id_dtl"
                .col_id_ord.DataPropertyName = "id_ord"
                .col_id_est.DataPropertyName = "id_est"

                .col_id_cat.DataPropertyName = "id_cat"
                .col_id_lng_s.DataPropertyName = "id_lng_s"
                .col_id_lng_t.DataPropertyName = "id_lng_t"

                'dtl datasource
                .dgv_detail.DataSource = bnds_dtl

            End With

        Catch ex As Exception
            'msg
            msg.sub_msg_000("m_bnd / sub_bnd_est_mdf", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub

    'sub bnd estimates list
    Friend Sub sub_bnd_est_lst()
        ' Sets up the estimate list screen: a grid over bnds_est_lst and a customer selection list
        ' over bnds_cust_listing. Both are separate from the single-estimate sources above.
        Try

            With lst_estimates

                ' Column 5 reads ord_nb, so bnds_est_lst must carry the order number next to each
                ' estimate's own fields.
                .dgv_list_col_1.DataPropertyName = "est_nb"
                .dgv_list_col_2.DataPropertyName = "est_date"
                .dgv_list_col_3.DataPropertyName = "est_cust"
                .dgv_list_col_4.DataPropertyName = "est_cont"
                .dgv_list_col_5.DataPropertyName = "ord_nb"
                .dgv_list_col_6.DataPropertyName = "est_total"
                .dgv_list_col_id.DataPropertyName = "id_est"

                .dgv_list.DataSource = bnds_est_lst
                ' The sort is set after binding, and the grid redraws when BindingSource passes it
                ' to the underlying list. Ordering follows the column's data type: if est_nb holds
                ' text, "10" sorts before "9".
                bnds_est_lst.Sort = "est_nb ASC"

                ' The selection list shows cust_name but returns id_cust as SelectedValue, so a
                ' selection gives a customer key, not a name.
                .lst_selection.DisplayMember = "cust_name"
                .lst_selection.ValueMember = "id_cust"
                .lst_selection.DataSource = bnds_cust_listing

                bnds_cust_listing.Sort = "cust_name"

            End With

        Catch ex As Exception
            'msg
            msg.sub_msg_000("m_bnd / sub_bnd_est_lst", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub

#End Region

#Region "Bnd-Invoice"

    'sub bnd invoice
    Friend Sub sub_bnd_inv()
        ' Sets up the main invoice form against bnds_inv_frm. Its rows join invoice fields with
        ' the customer name and both address sets, so the whole header follows one current row.
        Try
            With frm_invoices

                ' h_lbl_cntm and txt_paid both bind inv_paid, and further down h_lbl_vat and
                ' lbl_vat_rate both bind inv_vat. Each pair shows the same field of the current
                ' row.
                .h_lbl_cntm.DataBindings.Add("Text", bnds_inv_frm, "inv_paid")

                .h_lbl_id.DataBindings.Add("Text", bnds_inv_frm, "id_inv")
                .h_lbl_id_cust.DataBindings.Add("Text", bnds_inv_frm, "id_cust")
                .h_lbl_id_addr.DataBindings.Add("Text", bnds_inv_frm, "id_addr")
                .h_lbl_id_faddr.DataBindings.Add("Text", bnds_inv_frm, "id_faddr")


                .h_lbl_year.DataBindings.Add("Text", bnds_inv_frm, "inv_year")
                .h_lbl_cur.DataBindings.Add("Text", bnds_inv_frm, "inv_cur")
                .h_lbl_vat.DataBindings.Add("Text", bnds_inv_frm, "inv_vat")
                .h_lbl_rate.DataBindings.Add("Text", bnds_inv_frm, "inv_rate")


                .h_lbl_id_prs.DataBindings.Add("Text", bnds_inv_frm, "id_prs")
                .h_lbl_id_acc.DataBindings.Add("Text", bnds_inv_frm, "id_acc")
                .h_lbl_id_terms.DataBindings.Add("Text", bnds_inv_frm, "id_terms")

                .txt_1.DataBindings.Add("Text", bnds_inv_frm, "inv_nb")
                .txt_date.DataBindings.Add("Text", bnds_inv_frm, "inv_date")
                .txt_paid.DataBindings.Add("Text", bnds_inv_frm, "inv_paid")
                .txt_project.DataBindings.Add("Text", bnds_inv_frm, "inv_project")
                .txt_refcust.DataBindings.Add("Text", bnds_inv_frm, "inv_refcust")
                .txt_object.DataBindings.Add("Text", bnds_inv_frm, "inv_object")
                .txt_term.DataBindings.Add("Text", bnds_inv_frm, "inv_terms")
                .lbl_vat_rate.DataBindings.Add("Text", bnds_inv_frm, "inv_vat")
                .txt_totalht.DataBindings.Add("Text", bnds_inv_frm, "inv_total")
                .txt_deposit.DataBindings.Add("Text", bnds_inv_frm, "inv_deposit")
                .lbl_cur_issued.DataBindings.Add("Text", bnds_inv_frm, "inv_cur_issued")
                .txt_note.DataBindings.Add("Text", bnds_inv_frm, "inv_note")

                .txt_client.DataBindings.Add("Text", bnds_inv_frm, "cust_name")

                ' The address boxes read their own columns of bnds_inv_frm. Editing the Text of
                ' h_lbl_id_addr or h_lbl_id_faddr does not refresh them.
                .txt_addr_1.DataBindings.Add("Text", bnds_inv_frm, "addr_1")
                .txt_addr_2.DataBindings.Add("Text", bnds_inv_frm, "addr_2")
                .txt_pcode.DataBindings.Add("Text", bnds_inv_frm, "addr_pcode")
                .txt_city.DataBindings.Add("Text", bnds_inv_frm, "addr_city")
                .txt_country.DataBindings.Add("Text", bnds_inv_frm, "addr_country")

                .txt_faddr_1.DataBindings.Add("Text", bnds_inv_frm, "faddr_1")
                .txt_faddr_2.DataBindings.Add("Text", bnds_inv_frm, "faddr_2")
                .txt_fpcode.DataBindings.Add("Text", bnds_inv_frm, "faddr_pcode")
                .txt_fcity.DataBindings.Add("Text", bnds_inv_frm, "faddr_city")
                .txt_fcountry.DataBindings.Add("Text", bnds_inv_frm, "faddr_country")

                ' lst_year sets no ValueMember, so its SelectedValue is the whole row item; only
                ' inv_year is displayed.
                .lst_year.DisplayMember = "inv_year"
                .lst_year.DataSource = bnds_inv_year

                ' bnds_inv_listing is a separate source from bnds_inv_frm, so selecting an entry
                ' here does not move the form's row by itself. The descending sort lists the
                ' highest inv_nb first.
                .lst_listing.DisplayMember = "inv_nb"
                .lst_listing.ValueMember = "id_inv"
                .lst_listing.DataSource = bnds_inv_listing
                bnds_inv_listing.Sort = "inv_nb DESC"

                ' The order list shows ord_nb but returns id_inv, so each entry gives the invoice
                ' key stored with that order row.
                .lbx_order_nb.DisplayMember = "ord_nb"
                .lbx_order_nb.ValueMember = "id_inv"
                .lbx_order_nb.DataSource = bnds_ord_listing


                'acount listing
                .lst_acount.DisplayMember = "acc_name"
                ' bnds_acc is shared. This acc_name sort also orders it for sub_bnd_inv_cst, where
                ' txt_acount shows its current row.
                .lst_acount.ValueMember = "id_acc"
                .lst_acount.DataSource = bnds_acc
                bnds_acc.Sort = "acc_name"


                'profils listing
                .lst_profil.DisplayMember = "prs_profil"
                .lst_profil.ValueMember = "id_prs"
                .lst_profil.DataSource = bnds_prs
                bnds_prs.Sort = "prs_profil"


                'dtl update

                sub_lng_cat()

                ' All five detail grids in this module take the same category and language
                ' sources, and sub_lng_cat runs first here as well.
                .col_cat_lst.DisplayMember = "cat_" & gstr_lng.ToLower
                .col_cat_lst.ValueMember = "id_cat"
                .col_cat_lst.DataSource = bnds_dtl_cat

                'source language
                .col_lng_s_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_s_lst.ValueMember = "id_lng"
                .col_lng_s_lst.DataSource = bnds_dtl_slng

                'target language
                .col_lng_t_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_t_lst.ValueMember = "id_lng"
                .col_lng_t_lst.DataSource = bnds_dtl_tlng

                .col_rate.DataPropertyName = "dtl_rate"
                .col_qty.DataPropertyName = "dtl_qty"
                .col_total.DataPropertyName = "dtl_total"

                ' Every detail grid shares bnds_dtl. This one maps id_inv where the estimate grids
                ' map id_est, so bnds_dtl needs both columns.
                .col_id_dtl.DataPropertyName = "id_dtl"
                .col_id_inv.DataPropertyName = "id_inv"
                .col_id_cat.DataPropertyName = "id_cat"
                .col_id_lng_s.DataPropertyName = "id_lng_s"
                .col_id_lng_t.DataPropertyName = "id_lng_t"

                'dtl datasource
                .dgv_detail.DataSource = bnds_dtl

            End With

        Catch ex As Exception
            'msg
            msg.sub_msg_000("m_bnd / sub_bnd_inv", Err.Description, gstr_appli)
            'If we are here error = error
            gstr_error = "error"
        End Try
    End Sub

    'sub bnd invoice add
    Friend Sub sub_bnd_inv_add()
        ' Sets up the add-invoice form: an order grid, the current invoice number, a VAT list and
        ' a terms list that this routine builds itself. Its handler only shows the message and
        ' leaves gstr_error unchanged.
        Try

            With frm_invoices_add

                ' These column mappings give each bnds_ord row in the grid its order fields and
                ' keys, including id_inv, for code that reads the selected row.
                .h_dgv_col_id_ord.DataPropertyName = "id_ord"
                .h_dgv_col_ord_project.DataPropertyName = "ord_project"
                .h_dgv_col_ord_refcust.DataPropertyName = "ord_refcust"
                .h_dgv_col_ord_object.DataPropertyName = "ord_object"
                .h_dgv_col_ord_total.DataPropertyName = "ord_total"
                .h_dgv_col_id_cust.DataPropertyName = "id_cust"
                .h_dgv_col_id_addr.DataPropertyName = "id_addr"
                .h_dgv_col_id_faddr.DataPropertyName = "id_faddr"
                .h_dgv_col_id_inv.DataPropertyName = "id_inv"
                .h_dgv_ord.DataSource = bnds_ord

                ' h_txt_nb follows the current row of bnds_inv. With the descending sort and the
                ' position on the first row, it shows the largest number: for numeric inv_nb, rows
                ' 7, 8 and 9 sort as 9, 8, 7, and the box reads 9.
                .h_txt_nb.DataBindings.Add("Text", bnds_inv, "inv_nb")
                bnds_inv.Sort = "inv_nb DESC"

                'vat listing
                .lst_vat.DisplayMember = "vat"
                ' No sort is set on bnds_vat, so VAT entries appear in its existing order. The
                ' list returns id_vat as its value.
                .lst_vat.ValueMember = "id_vat"
                .lst_vat.DataSource = bnds_vat

                'terms
                Dim bnds As BindingSource
                Dim tbl_terms As ds_frm.tbl_termsDataTable

                ' The terms list uses a local BindingSource over a new typed table, and the list
                ' control keeps both alive through its DataSource. DataSource is set before Fill,
                ' so the rows Fill loads reach the binding through the table's change
                ' notifications.
                bnds = New BindingSource
                tbl_terms = New ds_frm.tbl_termsDataTable
                bnds.DataSource = tbl_terms
                adpt_terms.Fill(tbl_terms)
                ' AddNew followed by EndEdit commits one extra row, holding only column defaults,
                ' into the in-memory table, so the list offers one entry beyond the stored terms.
                ' Nothing here saves that row through adpt_terms. If a column rejects nulls and
                ' has no default, EndEdit throws, and the catch leaves the list unbound.
                bnds.AddNew()
                bnds.EndEdit()
                ' The caption column depends on the language, for example terms_en when gstr_lng
                ' is "EN". The id_terms sort that follows decides where the added row appears,
                ' which depends on the id it was given.
                .lst_term.DisplayMember = "terms_" & gstr_lng.ToLower
                .lst_term.ValueMember = "id_terms"
                .lst_term.DataSource = bnds
                bnds.Sort = "id_terms"

            End With

        Catch ex As Exception
            'msg
            msg.sub_msg_000("m_bnd / sub_bnd_inv_add", Err.Description, gstr_appli)
        End Try
    End Sub

    'sub bnd invoice customer
    Friend Sub sub_bnd_inv_cst()
        ' Sets up the customer-view invoice form with the same header and address bindings as
        ' sub_bnd_inv, but shows profile and account as text boxes instead of lists. Its handler
        ' does not set gstr_error.
        Try
            With frm_invoices_cst

                .h_lbl_id.DataBindings.Add("Text", bnds_inv_frm, "id_inv")
                .h_lbl_id_cust.DataBindings.Add("Text", bnds_inv_frm, "id_cust")
                .h_lbl_id_addr.DataBindings.Add("Text", bnds_inv_frm, "id_addr")
                .h_lbl_id_faddr.DataBindings.Add("Text", bnds_inv_frm, "id_faddr")

                .h_lbl_year.DataBindings.Add("Text", bnds_inv_frm, "inv_year")
                .h_lbl_cur.DataBindings.Add("Text", bnds_inv_frm, "inv_cur")
                .h_lbl_vat.DataBindings.Add("Text", bnds_inv_frm, "inv_vat")
                .h_lbl_rate.DataBindings.Add("Text", bnds_inv_frm, "inv_rate")


                .h_lbl_id_prs.DataBindings.Add("Text", bnds_inv_frm, "id_prs")
                .h_lbl_id_acc.DataBindings.Add("Text", bnds_inv_frm, "id_acc")
                .h_lbl_id_terms.DataBindings.Add("Text", bnds_inv_frm, "id_terms")

                .txt_1.DataBindings.Add("Text", bnds_inv_frm, "inv_nb")
                .txt_date.DataBindings.Add("Text", bnds_inv_frm, "inv_date")
                .txt_paid.DataBindings.Add("Text", bnds_inv_frm, "inv_paid")
                .txt_project.DataBindings.Add("Text", bnds_inv_frm, "inv_project")
                .txt_refcust.DataBindings.Add("Text", bnds_inv_frm, "inv_refcust")
                .txt_object.DataBindings.Add("Text", bnds_inv_frm, "inv_object")
                .txt_term.DataBindings.Add("Text", bnds_inv_frm, "inv_terms")
                .txt_totalht.DataBindings.Add("Text", bnds_inv_frm, "inv_total")
                .txt_deposit.DataBindings.Add("Text", bnds_inv_frm, "inv_deposit")
                .lbl_cur.DataBindings.Add("Text", bnds_inv_frm, "inv_cur_issued")

                .txt_note.DataBindings.Add("Text", bnds_inv_frm, "inv_note")

                .txt_client.DataBindings.Add("Text", bnds_inv_frm, "cust_name")

                .txt_addr_1.DataBindings.Add("Text", bnds_inv_frm, "addr_1")
                .txt_addr_2.DataBindings.Add("Text", bnds_inv_frm, "addr_2")
                .txt_pcode.DataBindings.Add("Text", bnds_inv_frm, "addr_pcode")
                .txt_city.DataBindings.Add("Text", bnds_inv_frm, "addr_city")
                .txt_country.DataBindings.Add("Text", bnds_inv_frm, "addr_country")

                .txt_faddr_1.DataBindings.Add("Text", bnds_inv_frm, "faddr_1")
                .txt_faddr_2.DataBindings.Add("Text", bnds_inv_frm, "faddr_2")
                .txt_fpcode.DataBindings.Add("Text", bnds_inv_frm, "faddr_pcode")
                .txt_fcity.DataBindings.Add("Text", bnds_inv_frm, "faddr_city")
                .txt_fcountry.DataBindings.Add("Text", bnds_inv_frm, "faddr_country")

                ' These two boxes read the current rows of the shared bnds_prs and bnds_acc, not
                ' the rows matching the invoice's id_prs and id_acc. They agree with those ids
                ' only if both sources have been positioned to match.
                .txt_profil.DataBindings.Add("Text", bnds_prs, "prs_profil")
                .txt_acount.DataBindings.Add("Text", bnds_acc, "acc_name")

                ' Same order listing as the main invoice form, returning id_inv through the shared
                ' bnds_ord_listing.
                .lbx_order_nb.DisplayMember = "ord_nb"
                .lbx_order_nb.ValueMember = "id_inv"
                .lbx_order_nb.DataSource = bnds_ord_listing

                'dtl update
                sub_lng_cat()

                .col_cat_lst.DisplayMember = "cat_" & gstr_lng.ToLower
                .col_cat_lst.ValueMember = "id_cat"
                .col_cat_lst.DataSource = bnds_dtl_cat

                'source language
                .col_lng_s_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_s_lst.ValueMember = "id_lng"
                .col_lng_s_lst.DataSource = bnds_dtl_slng

                'target language
                .col_lng_t_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_t_lst.ValueMember = "id_lng"
                .col_lng_t_lst.DataSource = bnds_dtl_tlng


                .col_rate.DataPropertyName = "dtl_rate"
                .col_qty.DataPropertyName = "dtl_qty"
                .col_total.DataPropertyName = "dtl_total"

                ' This grid maps id_inv as its owner key, as in sub_bnd_inv, and relies on
                ' bnds_dtl holding that column.
                .col_id_dtl.DataPropertyName = "id_dtl"
                .col_id_inv.DataPropertyName = "id_inv"
                .col_id_cat.DataPropertyName = "id_cat"
                .col_id_lng_s.DataPropertyName = "id_lng_s"
                .col_id_lng_t.DataPropertyName = "id_lng_t"

                'dtl datasource
                .dgv_detail.DataSource = bnds_dtl

            End With

        Catch ex As Exception
            'msg
            msg.sub_msg_000("m_bnd / sub_bnd_inv_cst", Err.Description, gstr_appli)
        End Try
    End Sub

    'sub bnd invoice list
    Friend Sub sub_bnd_inv_lst()
        ' Sets up the invoice list screen: the main grid over bnds_inv_lst, a customer selection
        ' list, and a second grid over bnds_inv_paid.
        Try

            With lst_invoices

                ' difference, vat and total_ttc are mapped only in this grid, so bnds_inv_lst must
                ' supply them as columns of its own.
                .dgv_list_col_1.DataPropertyName = "inv_nb"
                .dgv_list_col_2.DataPropertyName = "cust_name"
                .dgv_list_col_3.DataPropertyName = "inv_date"
                .dgv_list_col_4.DataPropertyName = "inv_paid"
                .dgv_list_col_5.DataPropertyName = "difference"
                .dgv_list_col_6.DataPropertyName = "inv_total"
                .dgv_list_col_7.DataPropertyName = "vat"
                .dgv_list_col_8.DataPropertyName = "total_ttc"
                .dgv_list_col_id.DataPropertyName = "id_inv"

                .dgv_list.DataSource = bnds_inv_lst
                bnds_inv_lst.Sort = "inv_nb ASC"

                .lst_selection.DisplayMember = "cust_name"
                .lst_selection.ValueMember = "id_cust"
                .lst_selection.DataSource = bnds_cust_listing
                ' bnds_cust_listing is also bound and sorted by sub_bnd_est_lst. Both list screens
                ' share this one object, so its filter or position set from one screen shows on
                ' the other.
                bnds_cust_listing.Sort = "cust_name"

                ' The paid grid also maps inv_flt, so each row carries that value for code that
                ' reads the grid. No sort is set on bnds_inv_paid here.
                .dgv_list_2_col_2.DataPropertyName = "inv_paid"
                .dgv_list_2_col_3.DataPropertyName = "inv_nb"
                .dgv_list_2_col_4.DataPropertyName = "inv_date"
                .dgv_list_2_col_5.DataPropertyName = "total_ttc"
                .dgv_list_2_col_id.DataPropertyName = "id_inv"
                .dgv_list_2_col_flt.DataPropertyName = "inv_flt"
                .dgv_list_2.DataSource = bnds_inv_paid

            End With

        Catch ex As Exception
            'msg
            msg.sub_msg_000("m_bnd / sub_bnd_inv_lst", Err.Description, gstr_appli)
            ' As in the estimate list routine, failure is recorded in gstr_error for the caller.
            gstr_error = "error"
        End Try
    End Sub

#End Region


End Module
