' Binds the controls of the purchase forms, the purchase listing, the profile form and the
' customer forms to BindingSource fields held at module level, one sub per form. Each sub adds
' Text bindings to text boxes and labels, sets DisplayMember and ValueMember on list controls, and
' sets DataPropertyName on grid columns before handing the grid its source. Several forms share
' the same sources, so position, rows and any Sort set by one sub show on every form bound to
' them. Every sub catches any exception, reports it through msg.sub_msg_000 and sets gstr_error to
' "error".
Partial Module m_bnd
    ''' <summary>
    ''' These BindingSource fields are shared by every form this module binds. A Sort set through
    ''' one sub shows on every control, on every form, that is bound to the same source. Setting
    ''' Sort on a field that is still Nothing throws NullReferenceException, which ends in the sub's
    ''' Catch.
    ''' </summary>
    'Friend bnds_prch As BindingSource, bnds_prch_frm As BindingSource, bnds_prs As BindingSource, _
    'bnds_supp_listing As BindingSource, bnds_prch_lst As BindingSource, bnds_prch_delivery As BindingSource, bnds_prch_paid As BindingSource, _
    'bnds_dtl_cat As BindingSource, bnds_dtl_slng As BindingSource, bnds_dtl_tlng As BindingSource
    ''' <summary>
    ''' bnds_mail fills the customer mail grids and also lbx_mail on both purchase forms, so the
    ''' rows it holds show on all of them.
    ''' </summary>
    'Friend bnds_addr As BindingSource, bnds_bnk As BindingSource, bnds_cont As BindingSource, _
    'bnds_cust As BindingSource, bnds_cust_listing As BindingSource, bnds_dtl_cst As BindingSource, _
    'bnds_faddr As BindingSource, bnds_fax As BindingSource, bnds_mail As BindingSource, _
    'bnds_mobil As BindingSource, bnds_leg As BindingSource, bnds_phone As BindingSource
    ''' <summary>
    ''' Datas binding the form frm_purchases_cst (Note: No binding for the listing)
    ''' </summary>
    Friend Sub sub_bnd_prch_cst()
        ' An exception at any step skips the rest of the With block, but the bindings already
        ' added stay on the form, so a failure can leave the form only partly bound.
        Try
            With frm_purchases_cst
                ' Adding a second "Text" binding to the same control throws ArgumentException, so
                ' this sub can run only once per instance of frm_purchases_cst. The h_lbl_ labels
                ' carry the current row's ids as text, for other code to read.
                .h_lbl_id.DataBindings.Add("Text", bnds_prch_frm, "id_prch")
                .h_lbl_id_supp.DataBindings.Add("Text", bnds_prch_frm, "id_supp")
                .h_lbl_id_ord.DataBindings.Add("Text", bnds_prch_frm, "id_ord")
                .h_lbl_id_prs.DataBindings.Add("Text", bnds_prch_frm, "id_prs")
                .h_lbl_year.DataBindings.Add("Text", bnds_prch_frm, "prch_year")
                .txt_1.DataBindings.Add("Text", bnds_prch_frm, "prch_nb")
                .txt_date.DataBindings.Add("Text", bnds_prch_frm, "prch_date")
                .txt_object.DataBindings.Add("Text", bnds_prch_frm, "prch_object")
                .txt_instructions.DataBindings.Add("Text", bnds_prch_frm, "prch_instr")
                .txt_due_date.DataBindings.Add("Text", bnds_prch_frm, "prch_due_date")
                .txt_done_date.DataBindings.Add("Text", bnds_prch_frm, "prch_done_date")
                .txt_paid.DataBindings.Add("Text", bnds_prch_frm, "prch_paid")
                .txt_note.DataBindings.Add("Text", bnds_prch_frm, "prch_note")
                ' txt_totalht and lbl_detail_total both show prch_total. An edit in txt_totalht is
                ' written back when the box validates, and the label then shows the new value.
                .txt_totalht.DataBindings.Add("Text", bnds_prch_frm, "prch_total")
                .lbl_detail_total.DataBindings.Add("Text", bnds_prch_frm, "prch_total")
                .lbl_cur_issued.DataBindings.Add("Text", bnds_prch_frm, "prch_cur_issued")
                .txt_totalht_cur.DataBindings.Add("Text", bnds_prch_frm, "prch_total_cur")
                ' This box follows bnds_prs, not bnds_prch_frm, so it shows the profile at
                ' bnds_prs's own current position. Nothing here ties that position to the
                ' purchase's id_prs.
                .txt_profil.DataBindings.Add("Text", bnds_prs, "prs_profil")
                .txt_supplier.DataBindings.Add("Text", bnds_prch_frm, "supplier")
                ' DisplayMember and ValueMember are set before DataSource, so the list fills once
                ' with the mail text and not with each row's default ToString.
                .lbx_mail.DisplayMember = "mail"
                ' SelectedValue gives the id_supp of the selected mail row, not the mail address.
                .lbx_mail.ValueMember = "id_supp"
                .lbx_mail.DataSource = bnds_mail
                ' sub_lng_cat runs before the three combo columns below are given their members
                ' and sources.
                sub_lng_cat()
                ' The display field name comes from the current language, e.g. gstr_lng "EN" gives
                ' "cat_en". If the source has no field of that name, setting the source fails and
                ' control goes to the Catch.
                .col_cst_cat_lst.DisplayMember = "cat_" + gstr_lng.ToLower
                .col_cst_cat_lst.ValueMember = "id_cat"
                .col_cst_cat_lst.DataSource = bnds_dtl_cat
                .col_cst_lng_s_lst.DisplayMember = "lng_" + gstr_lng.ToLower
                .col_cst_lng_s_lst.ValueMember = "id_lng"
                .col_cst_lng_s_lst.DataSource = bnds_dtl_slng
                .col_cst_lng_t_lst.DisplayMember = "lng_" + gstr_lng.ToLower
                .col_cst_lng_t_lst.ValueMember = "id_lng"
                .col_cst_lng_t_lst.DataSource = bnds_dtl_tlng
                ' A grid column whose DataPropertyName names no field in bnds_dtl_cst stays empty.
                ' The combo columns above turn the stored id in each cell into the name from their
                ' own source.
                .col_cst_rate.DataPropertyName = "dtl_rate"
                .col_cst_qty.DataPropertyName = "dtl_qty"
                .col_cst_total.DataPropertyName = "dtl_total"
                .col_cst_id_dtl.DataPropertyName = "id_dtl_cst"
                .col_cst_id_ord.DataPropertyName = "id_ord"
                .col_cst_id_prch.DataPropertyName = "id_prch"
                .col_cst_id_supp.DataPropertyName = "id_supp"
                .col_cst_id_cat.DataPropertyName = "id_cat"
                .col_cst_id_lng_s.DataPropertyName = "id_lng_s"
                .col_cst_id_lng_t.DataPropertyName = "id_lng_t"
                ' The grid gets its source only after every column has been mapped, so each column
                ' finds its field as soon as rows arrive.
                .dgv_detail.DataSource = bnds_dtl_cst
            End With
        Catch ex As Exception
            ' The caller is named in the message, so a failure report shows which form binding
            ' broke.
            msg.sub_msg_000("m_bnd / sub_bnd_prch_cst", Err.Description, gstr_appli)
            ' gstr_error is only ever set here, never cleared, so it stays "error" until other
            ' code resets it.
            gstr_error = "error"
        End Try
    End Sub
    ''' <summary>
    ''' Datas binding the form lst_purchases (Note: No binding for the commercial datagridview)
    ''' </summary>
    Friend Sub sub_bnd_prch_lst()
        Try
            With lst_purchases
                ' The listing columns map to fields of bnds_prch_lst. prch_diff is shown as the
                ' source supplies it and is not computed here.
                .dgv_list_col_1.DataPropertyName = "prch_nb"
                .dgv_list_col_2.DataPropertyName = "supplier"
                .dgv_list_col_3.DataPropertyName = "prch_date"
                .dgv_list_col_4.DataPropertyName = "prch_due_date"
                .dgv_list_col_5.DataPropertyName = "prch_done_date"
                .dgv_list_col_6.DataPropertyName = "prch_diff"
                .dgv_list_col_7.DataPropertyName = "prch_paid"
                .dgv_list_col_8.DataPropertyName = "prch_total"
                .dgv_list_col_id.DataPropertyName = "id_prch"
                .dgv_list.DataSource = bnds_prch_lst
                ' The sort is set on the shared source, not on the grid, so other controls bound
                ' to bnds_prch_lst see the same order by prch_nb.
                bnds_prch_lst.Sort = "prch_nb ASC"
                .lst_selection.DisplayMember = "name_supp"
                .lst_selection.ValueMember = "id_supp"
                .lst_selection.DataSource = bnds_supp_listing
                ' A Sort with no direction sorts ascending, so the supplier list runs A to Z by
                ' name_supp.
                bnds_supp_listing.Sort = "name_supp"
                .dgv_list_2_col_2.DataPropertyName = "prch_done_date"
                .dgv_list_2_col_3.DataPropertyName = "prch_nb"
                .dgv_list_2_col_4.DataPropertyName = "prch_due_date"
                .dgv_list_2_col_5.DataPropertyName = "prch_total"
                .dgv_list_2_col_id.DataPropertyName = "id_prch"
                ' prch_flt is bound like the other columns, so its value reaches each row of the
                ' delivery grid.
                .dgv_list_2_col_flt.DataPropertyName = "prch_flt"
                ' The delivery and payment grids each use their own source, so they can hold a
                ' different set of rows from dgv_list.
                .dgv_list_2.DataSource = bnds_prch_delivery
                .dgv_list_3_col_2.DataPropertyName = "prch_paid"
                .dgv_list_3_col_3.DataPropertyName = "prch_nb"
                .dgv_list_3_col_4.DataPropertyName = "prch_done_date"
                .dgv_list_3_col_5.DataPropertyName = "prch_total"
                .dgv_list_3_col_id.DataPropertyName = "id_prch"
                .dgv_list_3_col_flt.DataPropertyName = "prch_flt"
                ' No Sort is set on bnds_prch_delivery or bnds_prch_paid, so these grids keep
                ' whatever order their sources hold.
                .dgv_list_3.DataSource = bnds_prch_paid
            End With
        Catch ex As Exception
            ' On failure, the bindings made before the error stay on lst_purchases.
            msg.sub_msg_000("m_bnd / sub_bnd_prch_lst", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
    ''' <summary>
    ''' Datas binding the form frm_purchases_mdf
    ''' </summary>
    Friend Sub sub_bnd_prch_mdf()
        Try
            With frm_purchases_mdf
                ' Most fields here follow bnds_prch, while frm_purchases_cst uses bnds_prch_frm.
                ' Each form therefore shows the current row of a different source.
                .h_lbl_id.DataBindings.Add("Text", bnds_prch, "id_prch")
                .h_lbl_id_supp.DataBindings.Add("Text", bnds_prch, "id_supp")
                .h_lbl_id_ord.DataBindings.Add("Text", bnds_prch, "id_ord")
                .h_lbl_prch_year.DataBindings.Add("Text", bnds_prch, "prch_year")
                .h_lbl_rate.DataBindings.Add("Text", bnds_prch, "prch_rate")
                .h_lbl_flt.DataBindings.Add("Text", bnds_prch, "prch_flt")
                .h_lbl_id_prs.DataBindings.Add("Text", bnds_prch, "id_prs")
                .txt_1.DataBindings.Add("Text", bnds_prch, "prch_nb")
                .txt_date.DataBindings.Add("Text", bnds_prch, "prch_date")
                .txt_object.DataBindings.Add("Text", bnds_prch, "prch_object")
                .txt_instructions.DataBindings.Add("Text", bnds_prch, "prch_instr")
                .txt_due_date.DataBindings.Add("Text", bnds_prch, "prch_due_date")
                .txt_done_date.DataBindings.Add("Text", bnds_prch, "prch_done_date")
                .txt_paid.DataBindings.Add("Text", bnds_prch, "prch_paid")
                .txt_note.DataBindings.Add("Text", bnds_prch, "prch_note")
                ' The two total controls follow bnds_prch_frm and not bnds_prch. They show that
                ' source's current prch_total, which can belong to another purchase than the one
                ' in the fields above.
                .txt_totalht.DataBindings.Add("Text", bnds_prch_frm, "prch_total")
                .lbl_detail_total.DataBindings.Add("Text", bnds_prch_frm, "prch_total")
                .lbl_cur_issued.DataBindings.Add("Text", bnds_prch, "prch_cur_issued")
                .txt_totalht_cur.DataBindings.Add("Text", bnds_prch, "prch_total_cur")
                .lst_suppliers.DisplayMember = "name_supp"
                .lst_suppliers.ValueMember = "id_supp"
                ' lst_suppliers shares bnds_supp_listing with lst_selection on lst_purchases.
                ' Choosing a supplier in one moves the shared position, and the other list
                ' follows.
                .lst_suppliers.DataSource = bnds_supp_listing
                .lbx_mail.DisplayMember = "mail"
                .lbx_mail.ValueMember = "id_supp"
                ' bnds_mail also fills lbx_mail on frm_purchases_cst and the dgv_mail grids of
                ' both customer forms, so they all show the same rows and the same current row.
                .lbx_mail.DataSource = bnds_mail
                .lst_profil.DisplayMember = "prs_profil"
                .lst_profil.ValueMember = "id_prs"
                .lst_profil.DataSource = bnds_prs
                ' This replaces any earlier Sort on bnds_prs. sub_bnd_prs sets "id_prs DESC", so
                ' the order every profile control sees depends on which of the two subs ran last.
                bnds_prs.Sort = "prs_profil"
                ' As in sub_bnd_prch_cst, sub_lng_cat runs before the language-based DisplayMember
                ' names are built from gstr_lng.
                sub_lng_cat()
                .col_cst_cat_lst.DisplayMember = "cat_" + gstr_lng.ToLower
                .col_cst_cat_lst.ValueMember = "id_cat"
                .col_cst_cat_lst.DataSource = bnds_dtl_cat
                .col_cst_lng_s_lst.DisplayMember = "lng_" + gstr_lng.ToLower
                .col_cst_lng_s_lst.ValueMember = "id_lng"
                .col_cst_lng_s_lst.DataSource = bnds_dtl_slng
                .col_cst_lng_t_lst.DisplayMember = "lng_" + gstr_lng.ToLower
                .col_cst_lng_t_lst.ValueMember = "id_lng"
                .col_cst_lng_t_lst.DataSource = bnds_dtl_tlng
                .col_cst_rate.DataPropertyName = "dtl_rate"
                .col_cst_qty.DataPropertyName = "dtl_qty"
                .col_cst_total.DataPropertyName = "dtl_total"
                .col_cst_id_dtl.DataPropertyName = "id_dtl_cst"
                .col_cst_id_ord.DataPropertyName = "id_ord"
                .col_cst_id_prch.DataPropertyName = "id_prch"
                .col_cst_id_supp.DataPropertyName = "id_supp"
                .col_cst_id_cat.DataPropertyName = "id_cat"
                .col_cst_id_lng_s.DataPropertyName = "id_lng_s"
                .col_cst_id_lng_t.DataPropertyName = "id_lng_t"
                ' The grid is bound last, after its columns are mapped. Its combo columns read
                ' bnds_dtl_cat, bnds_dtl_slng and bnds_dtl_tlng, which frm_purchases_cst uses too.
                .dgv_detail.DataSource = bnds_dtl_cst
            End With
        Catch ex As Exception
            ' A failure leaves gstr_error set to "error" for the caller to check.
            msg.sub_msg_000("m_bnd / sub_bnd_prch_mdf", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
    ''' <summary>
    ''' Datas binding the form frm_ut_perso (Note: No binding for the listing)
    ''' </summary>
    Friend Sub sub_bnd_prs()
        Try
            With frm_ut_perso
                ' Every profile field reads the current row of bnds_prs, the same source that
                ' feeds txt_profil and lst_profil on the purchase forms.
                .h_lbl_id.DataBindings.Add("Text", bnds_prs, "id_prs")
                .txt_profil.DataBindings.Add("Text", bnds_prs, "prs_profil")
                .txt_denom.DataBindings.Add("Text", bnds_prs, "prs_denom")
                .txt_name.DataBindings.Add("Text", bnds_prs, "prs_name")
                .txt_address.DataBindings.Add("Text", bnds_prs, "prs_address")
                .txt_place.DataBindings.Add("Text", bnds_prs, "prs_place")
                .txt_phone.DataBindings.Add("Text", bnds_prs, "prs_phone")
                .txt_mobile.DataBindings.Add("Text", bnds_prs, "prs_mobile")
                .txt_mail.DataBindings.Add("Text", bnds_prs, "prs_mail")
                .txt_mail_contact.DataBindings.Add("Text", bnds_prs, "prs_mail_contact")
                .txt_mail_supply.DataBindings.Add("Text", bnds_prs, "prs_mail_supply")
                .txt_mail_invoicing.DataBindings.Add("Text", bnds_prs, "prs_mail_invoice")
                .txt_web.DataBindings.Add("Text", bnds_prs, "prs_web")
                .txt_teaser.DataBindings.Add("Text", bnds_prs, "prs_teaser")
                .txt_info_ag.DataBindings.Add("Text", bnds_prs, "prs_info_ass")
                ' Sorting by id descending puts the newest profile first. With ids 2, 9 and 5, row
                ' 0 is 9, so at position 0 the boxes show profile 9. The same order also shows on
                ' lst_profil.
                bnds_prs.Sort = "id_prs DESC"
            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_prs", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
    ''' <summary>
    ''' Datas binding the form frm_ut_perso_add (Note: No binding for the listing)
    ''' </summary>
    Friend Sub sub_bnd_prs_add()
        Try
            ' The With block holds no statements, so no control of frm_ut_perso_add is bound here.
            With frm_ut_perso_add
            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_prs_add", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
    ''' <summary>
    ''' Datas binding the form frm_customers
    ''' </summary>
    Friend Sub sub_bnd_cust()
        Try
            With frm_customers
                ' These labels and the text boxes below share the current row of bnds_cust. The
                ' h_lbl_ labels expose its ids and flags as text.
                .h_lbl_id.DataBindings.Add("Text", bnds_cust, "id_cust")
                .h_lbl_reg.DataBindings.Add("Text", bnds_cust, "cust_reg")
                .h_lbl_direct.DataBindings.Add("Text", bnds_cust, "cust_direct")
                .h_lbl_logo.DataBindings.Add("Text", bnds_cust, "cust_logo")
                ' Address, legal and bank ids each come from their own source, so each shows the
                ' current row of that source. Only the shared position and sort of that source
                ' decide which row it is.
                .h_lbl_id_addr.DataBindings.Add("Text", bnds_addr, "id_addr")
                .h_lbl_id_leg.DataBindings.Add("Text", bnds_leg, "id_leg")
                .h_lbl_id_bnk.DataBindings.Add("Text", bnds_bnk, "id_bnk")
                .lbl_rdate.DataBindings.Add("Text", bnds_cust, "cust_rdate")
                .txt_1.DataBindings.Add("Text", bnds_cust, "cust_name")
                .txt_2.DataBindings.Add("Text", bnds_cust, "cust_compl")
                .lbl_txt_status.DataBindings.Add("Text", bnds_cust, "cust_status")
                .lbl_link_web.DataBindings.Add("Text", bnds_cust, "cust_web")
                .txt_note.DataBindings.Add("Text", bnds_cust, "cust_note")
                ' Customers sort by name, then by complement on ties. For two rows named "Dupont"
                ' with complements "B" and "A", the row with "A" comes first.
                bnds_cust.Sort = "cust_name ASC, cust_compl ASC"
                .lst_listing.DisplayMember = "cust_name"
                .lst_listing.ValueMember = "id_cust"
                ' The list uses bnds_cust_listing, a separate source from bnds_cust. These
                ' bindings alone do not move the text boxes when an entry is chosen.
                .lst_listing.DataSource = bnds_cust_listing
                ' With no direction given, the customer list sorts by cust_name ascending.
                bnds_cust_listing.Sort = "cust_name"
                .txt_addr_1.DataBindings.Add("Text", bnds_addr, "addr_1")
                .txt_addr_2.DataBindings.Add("Text", bnds_addr, "addr_2")
                .txt_pcode.DataBindings.Add("Text", bnds_addr, "addr_pcode")
                .txt_city.DataBindings.Add("Text", bnds_addr, "addr_city")
                .txt_country.DataBindings.Add("Text", bnds_addr, "addr_country")
                ' The billing address fields read bnds_faddr, apart from the street address fields
                ' bound to bnds_addr just above.
                .txt_faddr_1.DataBindings.Add("Text", bnds_faddr, "faddr_1")
                .txt_faddr_2.DataBindings.Add("Text", bnds_faddr, "faddr_2")
                .txt_fpcode.DataBindings.Add("Text", bnds_faddr, "faddr_pcode")
                .txt_fcity.DataBindings.Add("Text", bnds_faddr, "faddr_city")
                .txt_fcountry.DataBindings.Add("Text", bnds_faddr, "faddr_country")
                .txt_siret.DataBindings.Add("Text", bnds_leg, "leg_corpnb")
                .txt_vat.DataBindings.Add("Text", bnds_leg, "leg_vatnb")
                .txt_urssaf.DataBindings.Add("Text", bnds_leg, "leg_regnb")
                .txt_legal_note.DataBindings.Add("Text", bnds_leg, "leg_note")
                .txt_bank_bank.DataBindings.Add("Text", bnds_bnk, "bnk_name")
                .txt_bank_acount.DataBindings.Add("Text", bnds_bnk, "bnk_account")
                .txt_bank_iban.DataBindings.Add("Text", bnds_bnk, "bnk_iban")
                .txt_bank_bic.DataBindings.Add("Text", bnds_bnk, "bnk_bic")
                .txt_bank_note.DataBindings.Add("Text", bnds_bnk, "bnk_note")
                ' Each contact grid maps its columns, then takes its source. The id_cust and
                ' id_supp columns carry the owner ids of each row.
                .dgv_phone_col_1.DataPropertyName = "phone"
                .dgv_phone_col_2.DataPropertyName = "phone_inf"
                .dgv_phone_col_id_cust.DataPropertyName = "id_cust"
                .dgv_phone_col_id_supp.DataPropertyName = "id_supp"
                .dgv_phone_col_id.DataPropertyName = "id_phone"
                .dgv_phone.DataSource = bnds_phone
                .dgv_mobil_col_1.DataPropertyName = "mobil"
                .dgv_mobil_col_2.DataPropertyName = "mobil_inf"
                .dgv_mobil_col_id_cust.DataPropertyName = "id_cust"
                .dgv_mobil_col_id_supp.DataPropertyName = "id_supp"
                .dgv_mobil_col_id.DataPropertyName = "id_mobil"
                .dgv_mobil.DataSource = bnds_mobil
                .dgv_fax_col_1.DataPropertyName = "fax"
                .dgv_fax_col_2.DataPropertyName = "fax_inf"
                .dgv_fax_col_id_cust.DataPropertyName = "id_cust"
                .dgv_fax_col_id_supp.DataPropertyName = "id_supp"
                .dgv_fax_col_id.DataPropertyName = "id_fax"
                .dgv_fax.DataSource = bnds_fax
                .dgv_mail_col_1.DataPropertyName = "mail"
                .dgv_mail_col_2.DataPropertyName = "mail_inf"
                .dgv_mail_col_id_cust.DataPropertyName = "id_cust"
                .dgv_mail_col_id_supp.DataPropertyName = "id_supp"
                .dgv_mail_col_id.DataPropertyName = "id_mail"
                ' dgv_mail shares bnds_mail with lbx_mail on both purchase forms, so a mail row
                ' added or removed here also shows there.
                .dgv_mail.DataSource = bnds_mail
                .dgv_contacts_col_1.DataPropertyName = "cont_lname"
                .dgv_contacts_col_2.DataPropertyName = "cont_fname"
                .dgv_contacts_col_3.DataPropertyName = "cont_fnc"
                .dgv_contacts_col_4.DataPropertyName = "cont_phone"
                .dgv_contacts_col_5.DataPropertyName = "cont_mobile"
                .dgv_contacts_col_6.DataPropertyName = "cont_mail"
                .dgv_contacts_col_7.DataPropertyName = "cont_note"
                .dgv_contacts_col_id.DataPropertyName = "id_cont"
                .dgv_contacts_col_id_cust.DataPropertyName = "id_cust"
                .dgv_contacts_col_id_supp.DataPropertyName = "id_supp"
                .dgv_contacts.DataSource = bnds_cont
                ' Descending sorts put the highest id first. With address ids 3, 7 and 5, row 0 is
                ' 7, so the address boxes at position 0 show address 7.
                bnds_addr.Sort = "id_addr DESC"
                bnds_faddr.Sort = "id_faddr DESC"
                ' Contacts sort by last name, then by first name, in both customer subs.
                bnds_cont.Sort = "cont_lname ASC, cont_fname ASC"
                bnds_leg.Sort = "id_leg DESC"
                bnds_bnk.Sort = "id_bnk DESC"
            End With
        Catch ex As Exception
            ' Any field or sort name missing from its source ends here, and the steps after it are
            ' skipped.
            msg.sub_msg_000("m_bnd / sub_bnd_cust", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
    ''' <summary>
    ''' Datas binding the form frm_customers_add (Note: No binding for the listing)
    ''' </summary>
    Friend Sub sub_bnd_cust_add()
        Try
            With frm_customers_add
                ' This form binds the same bnds_cust as frm_customers, so both show and edit the
                ' same current customer row.
                .h_lbl_id.DataBindings.Add("Text", bnds_cust, "id_cust")
                .h_lbl_reg.DataBindings.Add("Text", bnds_cust, "cust_reg")
                .h_lbl_direct.DataBindings.Add("Text", bnds_cust, "cust_direct")
                .h_lbl_logo.DataBindings.Add("Text", bnds_cust, "cust_logo")
                ' This form binds cust_rdate, cust_status and cust_web to text boxes, where
                ' frm_customers binds them to labels.
                .txt_rdate.DataBindings.Add("Text", bnds_cust, "cust_rdate")
                .txt_1.DataBindings.Add("Text", bnds_cust, "cust_name")
                .txt_2.DataBindings.Add("Text", bnds_cust, "cust_compl")
                .txt_status.DataBindings.Add("Text", bnds_cust, "cust_status")
                .txt_link_web.DataBindings.Add("Text", bnds_cust, "cust_web")
                .txt_note.DataBindings.Add("Text", bnds_cust, "cust_note")
                ' Here addresses show as grid rows of bnds_addr, not as single text boxes, so
                ' every row in the source is visible at once.
                .addr_1.DataPropertyName = "addr_1"
                .addr_2.DataPropertyName = "addr_2"
                .addr_pcode.DataPropertyName = "addr_pcode"
                .addr_city.DataPropertyName = "addr_city"
                .addr_country.DataPropertyName = "addr_country"
                .addr_id.DataPropertyName = "id_addr"
                .addr_id_cust.DataPropertyName = "id_cust"
                .addr_id_supp.DataPropertyName = "id_supp"
                ' Each detail grid takes its source only after its columns are mapped, as with
                ' dgv_addr.
                .dgv_addr.DataSource = bnds_addr
                .faddr_1.DataPropertyName = "faddr_1"
                .faddr_2.DataPropertyName = "faddr_2"
                .faddr_pcode.DataPropertyName = "faddr_pcode"
                .faddr_city.DataPropertyName = "faddr_city"
                .faddr_country.DataPropertyName = "faddr_country"
                .faddr_id.DataPropertyName = "id_faddr"
                .faddr_id_cust.DataPropertyName = "id_cust"
                .faddr_id_supp.DataPropertyName = "id_supp"
                .dgv_faddr.DataSource = bnds_faddr
                .dgv_phone_col_1.DataPropertyName = "phone"
                .dgv_phone_col_2.DataPropertyName = "phone_inf"
                .dgv_phone_col_id_cust.DataPropertyName = "id_cust"
                .dgv_phone_col_id_supp.DataPropertyName = "id_supp"
                .dgv_phone_col_id.DataPropertyName = "id_phone"
                .dgv_phone.DataSource = bnds_phone
                .dgv_mobil_col_1.DataPropertyName = "mobil"
                .dgv_mobil_col_2.DataPropertyName = "mobil_inf"
                .dgv_mobil_col_id_cust.DataPropertyName = "id_cust"
                .dgv_mobil_col_id_supp.DataPropertyName = "id_supp"
                .dgv_mobil_col_id.DataPropertyName = "id_mobil"
                .dgv_mobil.DataSource = bnds_mobil
                .dgv_fax_col_1.DataPropertyName = "fax"
                .dgv_fax_col_2.DataPropertyName = "fax_inf"
                .dgv_fax_col_id_cust.DataPropertyName = "id_cust"
                .dgv_fax_col_id_supp.DataPropertyName = "id_supp"
                .dgv_fax_col_id.DataPropertyName = "id_fax"
                .dgv_fax.DataSource = bnds_fax
                .dgv_mail_col_1.DataPropertyName = "mail"
                .dgv_mail_col_2.DataPropertyName = "mail_inf"
                .dgv_mail_col_id_cust.DataPropertyName = "id_cust"
                .dgv_mail_col_id_supp.DataPropertyName = "id_supp"
                .dgv_mail_col_id.DataPropertyName = "id_mail"
                .dgv_mail.DataSource = bnds_mail
                .dgv_contacts_col_1.DataPropertyName = "cont_lname"
                .dgv_contacts_col_2.DataPropertyName = "cont_fname"
                .dgv_contacts_col_3.DataPropertyName = "cont_fnc"
                .dgv_contacts_col_4.DataPropertyName = "cont_phone"
                .dgv_contacts_col_5.DataPropertyName = "cont_mobile"
                .dgv_contacts_col_6.DataPropertyName = "cont_mail"
                .dgv_contacts_col_7.DataPropertyName = "cont_note"
                .dgv_contacts_col_id.DataPropertyName = "id_cont"
                .dgv_contacts_col_id_cust.DataPropertyName = "id_cust"
                .dgv_contacts_col_id_supp.DataPropertyName = "id_supp"
                .dgv_contacts.DataSource = bnds_cont
                ' Legal and bank data also show as grids here, bound to bnds_leg and bnds_bnk.
                .leg_corpnb.DataPropertyName = "leg_corpnb"
                .leg_vatnb.DataPropertyName = "leg_vatnb"
                .leg_regnb.DataPropertyName = "leg_regnb"
                .leg_note.DataPropertyName = "leg_note"
                .leg_id_leg.DataPropertyName = "id_leg"
                .leg_id_cust.DataPropertyName = "id_cust"
                .leg_id_supp.DataPropertyName = "id_supp"
                .dgv_leg.DataSource = bnds_leg
                .bnk_name.DataPropertyName = "bnk_name"
                .bnk_account.DataPropertyName = "bnk_account"
                .bnk_iban.DataPropertyName = "bnk_iban"
                .bnk_bic.DataPropertyName = "bnk_bic"
                .bnk_note.DataPropertyName = "bnk_note"
                .bnk_id.DataPropertyName = "id_bnk"
                .bnk_id_cust.DataPropertyName = "id_cust"
                .bnk_id_supp.DataPropertyName = "id_supp"
                .dgv_bnk.DataSource = bnds_bnk
                ' These ascending sorts override the descending ones set by sub_bnd_cust on the
                ' same shared sources. After this runs, ids 3, 7 and 5 order as 3, 5, 7, and
                ' frm_customers at position 0 shows address 3.
                bnds_addr.Sort = "id_addr ASC"
                bnds_faddr.Sort = "id_faddr ASC"
                ' The contact sort repeats the one in sub_bnd_cust, so running either sub leaves
                ' the contact order unchanged.
                bnds_cont.Sort = "cont_lname ASC, cont_fname ASC"
                bnds_leg.Sort = "id_leg ASC"
                bnds_bnk.Sort = "id_bnk ASC"
            End With
        Catch ex As Exception
            ' As in the other subs, a failure is reported and gstr_error is set.
            msg.sub_msg_000("m_bnd / sub_bnd_cust_add", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
End Module
