' Connects the customer edit form, the customer detail form, the customer list and the statistics
' form to BindingSource objects held at module level, so their controls follow shared data.
' Single-value controls get simple Text bindings that track the current row of a source. Each grid
' gets its columns' DataPropertyName set before its DataSource is assigned. Each source then gets
' a Sort string that fixes its row order. The statistics routine also creates new typed
' DataTables, attaches them to sources and only then fills them from data adapters. Every routine
' sends any exception to msg.sub_msg_000 and sets gstr_error to "error" so the caller can test it
' afterwards.
Partial Module m_bnd

    '//gestion stats 

    'Friend bnds_bnk As BindingSource
    'Friend bnds_fax As BindingSource
    'Friend bnds_mobil As BindingSource
    'Friend bnds_leg As BindingSource

    'Friend bnds_cust_lst As BindingSource


    '//actions stats orders
    'Friend bnds_sts_ord_adv As BindingSource
    'Friend bnds_sts_ord_glb As BindingSource
    'Friend bnds_sts_cust_glb As BindingSource
    '//actions stats langs
    'Friend bnds_sts_lng_s As BindingSource
    'Friend bnds_sts_lng_s_glb As BindingSource

    'Friend bnds_sts_lng_t As BindingSource

    'Friend bnds_sts_lng_cmb As BindingSource
    'Friend bnds_sts_lng_cmb_glb As BindingSource
    '//actions stats categories
    'Friend bnds_sts_cat As BindingSource
    'Friend bnds_sts_cat_glb As BindingSource
    '//grpah shares
    'Friend bnds_ord_m_1_sts As BindingSource
    'Friend bnds_ord_q_sts As BindingSource
    'Friend bnds_ord_q_1_sts As BindingSource
    'Friend bnds_grph_ord_m As BindingSource
    'Friend bnds_grph_ord_glb As BindingSource
    'Friend bnds_cust_sts_1 As BindingSource


    'Friend bnds_lng_s_sts As BindingSource
    'Friend bnds_lng_s_sts_1 As BindingSource
    'Friend bnds_lng_t_sts As BindingSource
    'Friend bnds_lng_t_sts_1 As BindingSource
    'Friend bnds_lng_t_glb_sts As BindingSource
    'Friend bnds_lng_cmb_sts_1 As BindingSource
    'Friend bnds_lng_cmb_glb_sts As BindingSource
    'Friend bnds_cat_sts_1 As BindingSource


    Friend Sub sub_bnd_cust_mdf()
        ' A single Try covers every step below, so the first failure skips all later bindings and
        ' sorts, while bindings already added stay on the form.
        Try
            With frm_customers_mdf
                ' Each Add creates a simple binding to the current row of bnds_cust. A second call
                ' on the same form instance would bind the same Text property twice, which
                ' WinForms rejects with an exception, so this must run once per form instance.
                .h_lbl_id.DataBindings.Add("Text", bnds_cust, "id_cust")
                .h_lbl_reg.DataBindings.Add("Text", bnds_cust, "cust_reg")
                .h_lbl_direct.DataBindings.Add("Text", bnds_cust, "cust_direct")
                .h_lbl_logo.DataBindings.Add("Text", bnds_cust, "cust_logo")
                ' These text boxes are two-way: with the default update mode an edit is written
                ' back into the current bnds_cust row when the control validates, and moving
                ' bnds_cust to another row refreshes every control bound to it at once.
                .txt_rdate.DataBindings.Add("Text", bnds_cust, "cust_rdate")
                .txt_1.DataBindings.Add("Text", bnds_cust, "cust_name")
                .txt_2.DataBindings.Add("Text", bnds_cust, "cust_compl")
                .txt_status.DataBindings.Add("Text", bnds_cust, "cust_status")
                .txt_link_web.DataBindings.Add("Text", bnds_cust, "cust_web")
                .txt_note.DataBindings.Add("Text", bnds_cust, "cust_note")

                '//addr label
                .addr_1.DataPropertyName = "addr_1"
                .addr_2.DataPropertyName = "addr_2"
                .addr_pcode.DataPropertyName = "addr_pcode"
                .addr_city.DataPropertyName = "addr_city"
                .addr_country.DataPropertyName = "addr_country"
                .addr_id.DataPropertyName = "id_addr"
                .addr_id_cust.DataPropertyName = "id_cust"
                ' Key columns (the row id, id_cust and id_supp) are mapped like the visible ones
                ' so every grid row carries the keys of its record; each name must match a column
                ' of the source exactly.
                .addr_id_supp.DataPropertyName = "id_supp"

                ' Columns are mapped before DataSource is set, so the designed columns pick up
                ' their fields as soon as the grid attaches to bnds_addr.
                .dgv_addr.DataSource = bnds_addr
                '......................

                '//Faddress label
                .faddr_1.DataPropertyName = "faddr_1"
                .faddr_2.DataPropertyName = "faddr_2"
                .faddr_pcode.DataPropertyName = "faddr_pcode"
                .faddr_city.DataPropertyName = "faddr_city"
                .faddr_country.DataPropertyName = "faddr_country"
                .faddr_id.DataPropertyName = "id_faddr"
                .faddr_id_cust.DataPropertyName = "id_cust"
                .faddr_id_supp.DataPropertyName = "id_supp"

                ' Billing addresses use the same map-then-attach order, on bnds_faddr.
                .dgv_faddr.DataSource = bnds_faddr
                '................................

                '//phones dgv
                '=========================================================
                .dgv_phone_col_1.DataPropertyName = "phone"
                .dgv_phone_col_2.DataPropertyName = "phone_inf"
                .dgv_phone_col_id_cust.DataPropertyName = "id_cust"
                .dgv_phone_col_id_supp.DataPropertyName = "id_supp"
                .dgv_phone_col_id.DataPropertyName = "id_phone"
                ' Phones follow the same pattern, with id_phone as the row key.
                .dgv_phone.DataSource = bnds_phone
                '//.......................................


                '//mobils dgv
                '=========================================================
                .dgv_mobil_col_1.DataPropertyName = "mobil"
                .dgv_mobil_col_2.DataPropertyName = "mobil_inf"
                .dgv_mobil_col_id_cust.DataPropertyName = "id_cust"
                .dgv_mobil_col_id_supp.DataPropertyName = "id_supp"
                .dgv_mobil_col_id.DataPropertyName = "id_mobil"
                ' Mobiles follow the same pattern on bnds_mobil, keyed by id_mobil.
                .dgv_mobil.DataSource = bnds_mobil
                '//.......................................


                '//fax
                '=========================================================
                .dgv_fax_col_1.DataPropertyName = "fax"
                .dgv_fax_col_2.DataPropertyName = "fax_inf"
                .dgv_fax_col_id_cust.DataPropertyName = "id_cust"
                .dgv_fax_col_id_supp.DataPropertyName = "id_supp"
                .dgv_fax_col_id.DataPropertyName = "id_fax"
                ' Fax numbers follow the same pattern on bnds_fax, keyed by id_fax.
                .dgv_fax.DataSource = bnds_fax
                '//.......................................

                '//mail
                '=========================================================
                .dgv_mail_col_1.DataPropertyName = "mail"
                .dgv_mail_col_2.DataPropertyName = "mail_inf"
                .dgv_mail_col_id_cust.DataPropertyName = "id_cust"
                .dgv_mail_col_id_supp.DataPropertyName = "id_supp"
                .dgv_mail_col_id.DataPropertyName = "id_mail"
                ' Mail addresses follow the same pattern on bnds_mail, keyed by id_mail.
                .dgv_mail.DataSource = bnds_mail
                '//.......................................

                '//Contacts
                '=========================================================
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


                ' Contacts map seven visible fields plus three keys before the grid attaches to
                ' bnds_cont.
                .dgv_contacts.DataSource = bnds_cont
                '//...................................

                '//LeGALS
                '=========================================================
                .leg_corpnb.DataPropertyName = "leg_corpnb"
                .leg_vatnb.DataPropertyName = "leg_vatnb"
                .leg_regnb.DataPropertyName = "leg_regnb"
                .leg_note.DataPropertyName = "leg_note"
                .leg_id_leg.DataPropertyName = "id_leg"
                .leg_id_cust.DataPropertyName = "id_cust"
                .leg_id_supp.DataPropertyName = "id_supp"

                ' Legal data is shown as a grid here, so every row of bnds_leg is visible at once.
                .dgv_leg.DataSource = bnds_leg
                '//...................................


                '//BANKS
                '=========================================================
                .bnk_name.DataPropertyName = "bnk_name"
                .bnk_account.DataPropertyName = "bnk_account"
                .bnk_iban.DataPropertyName = "bnk_iban"
                .bnk_bic.DataPropertyName = "bnk_bic"
                .bnk_note.DataPropertyName = "bnk_note"
                .bnk_id.DataPropertyName = "id_bnk"
                .bnk_id_cust.DataPropertyName = "id_cust"
                .bnk_id_supp.DataPropertyName = "id_supp"

                ' Bank data is shown as a grid as well, on bnds_bnk.
                .dgv_bnk.DataSource = bnds_bnk
                '//...................................



                '//trier ascendant les BDS
                '=========================================================
                bnds_addr.Sort = "id_addr ASC"
                ' A BindingSource passes Sort to its underlying list, so the order holds for every
                ' control bound to that source. Ascending ids list the lowest first; for example,
                ' ids 3, 1, 2 are shown as 1, 2, 3.
                bnds_faddr.Sort = "id_faddr ASC"
                ' Two sort keys: the first name only breaks ties on the last name. For example,
                ' rows (B, A) and (A, C) come out as (A, C) then (B, A).
                bnds_cont.Sort = "cont_lname ASC, cont_fname ASC"
                ' Each sort column must exist in the source's list; an unknown name makes Sort
                ' throw and sends control to the Catch.
                bnds_leg.Sort = "id_leg ASC"
                bnds_bnk.Sort = "id_bnk ASC"
                '//...........................................

            End With
        Catch ex As Exception
            ' Err.Description carries the message of the exception just caught; the routine name
            ' is passed so the message shows where it failed.
            msg.sub_msg_000("m_bnd / sub_bnd_cust_mdf", Err.Description, gstr_appli)
            ' Acts as a failure flag for the caller. None of these routines ever resets it, so it
            ' stays "error" until something else clears it.
            gstr_error = "error"
        End Try
    End Sub

    ''' <summary>
    ''' Binds the customer detail form. Unlike the edit form, addresses, legal data and bank data go
    ''' into single text boxes, so each shows only the current row of its source.
    ''' </summary>
    Friend Sub sub_bnd_cust_cst()
        Try
            With frm_customers_cst
                '//bind entete ===========================================
                .h_lbl_id.DataBindings.Add("Text", bnds_cust, "id_cust")
                .h_lbl_reg.DataBindings.Add("Text", bnds_cust, "cust_reg")
                .h_lbl_direct.DataBindings.Add("Text", bnds_cust, "cust_direct")
                .h_lbl_logo.DataBindings.Add("Text", bnds_cust, "cust_logo")
                ' These header labels track bnds_addr, bnds_leg and bnds_bnk, so they hold the id
                ' of the same current row that the text boxes below display.
                .h_lbl_id_addr.DataBindings.Add("Text", bnds_addr, "id_addr")
                .h_lbl_id_leg.DataBindings.Add("Text", bnds_leg, "id_leg")
                .h_lbl_id_bnk.DataBindings.Add("Text", bnds_bnk, "id_bnk")
                '//...................


                '//bind customer ========================================
                .lbl_rdate.DataBindings.Add("Text", bnds_cust, "cust_rdate")
                .txt_1.DataBindings.Add("Text", bnds_cust, "cust_name")
                .txt_2.DataBindings.Add("Text", bnds_cust, "cust_compl")
                .lbl_txt_status.DataBindings.Add("Text", bnds_cust, "cust_status")
                .lbl_link_web.DataBindings.Add("Text", bnds_cust, "cust_web")
                .txt_note.DataBindings.Add("Text", bnds_cust, "cust_note")
                ' This sort is set on the DefaultView of ds.tbl_cust, not on a BindingSource. A
                ' source bound to the table reads that view, so sorting by cust_name and then
                ' cust_compl orders such a source too, with cust_compl breaking ties between equal
                ' names.
                ds.tbl_cust.DefaultView.Sort = "cust_name ASC, cust_compl ASC"
                '//...................

                '//bind Address =========================================
                .txt_addr_1.DataBindings.Add("Text", bnds_addr, "addr_1")
                ' Address fields show only the current row of bnds_addr; the DESC sort set at the
                ' end decides where the highest id sits in that list.
                .txt_addr_2.DataBindings.Add("Text", bnds_addr, "addr_2")
                .txt_pcode.DataBindings.Add("Text", bnds_addr, "addr_pcode")
                .txt_city.DataBindings.Add("Text", bnds_addr, "addr_city")
                .txt_country.DataBindings.Add("Text", bnds_addr, "addr_country")
                '//...................

                '//bind Facturation address =============================
                .txt_faddr_1.DataBindings.Add("Text", bnds_faddr, "faddr_1")
                ' Billing address fields bind the same way to the current row of bnds_faddr.
                .txt_faddr_2.DataBindings.Add("Text", bnds_faddr, "faddr_2")
                .txt_fpcode.DataBindings.Add("Text", bnds_faddr, "faddr_pcode")
                .txt_fcity.DataBindings.Add("Text", bnds_faddr, "faddr_city")
                .txt_fcountry.DataBindings.Add("Text", bnds_faddr, "faddr_country")
                '//...................

                '//bind legal ===========================================
                .txt_siret.DataBindings.Add("Text", bnds_leg, "leg_corpnb")
                ' Legal fields show one bnds_leg row, the same row whose id_leg is in the header
                ' label.
                .txt_vat.DataBindings.Add("Text", bnds_leg, "leg_vatnb")
                .txt_urssaf.DataBindings.Add("Text", bnds_leg, "leg_regnb")
                .txt_legal_note.DataBindings.Add("Text", bnds_leg, "leg_note")
                '//...................

                '//bind banks ===========================================
                .txt_bank_bank.DataBindings.Add("Text", bnds_bnk, "bnk_name")
                ' Bank fields show one bnds_bnk row, the same row whose id_bnk is in the header
                ' label.
                .txt_bank_acount.DataBindings.Add("Text", bnds_bnk, "bnk_account")
                .txt_bank_iban.DataBindings.Add("Text", bnds_bnk, "bnk_iban")
                .txt_bank_bic.DataBindings.Add("Text", bnds_bnk, "bnk_bic")
                .txt_bank_note.DataBindings.Add("Text", bnds_bnk, "bnk_note")
                '//...................

                '//bind phones
                '=========================================================
                .dgv_phone_col_1.DataPropertyName = "phone"
                .dgv_phone_col_2.DataPropertyName = "phone_inf"
                .dgv_phone_col_id_cust.DataPropertyName = "id_cust"
                .dgv_phone_col_id_supp.DataPropertyName = "id_supp"
                ' In this form the contact-channel grids map only the owner keys, with no row-id
                ' column.
                .dgv_phone.DataSource = bnds_phone
                '//.......................................


                '//bind mobils
                '=========================================================
                .dgv_mobil_col_1.DataPropertyName = "mobil"
                .dgv_mobil_col_2.DataPropertyName = "mobil_inf"
                .dgv_mobil_col_id_cust.DataPropertyName = "id_cust"
                .dgv_mobil_col_id_supp.DataPropertyName = "id_supp"
                .dgv_mobil.DataSource = bnds_mobil
                '//.......................................

                '//bind fax
                '=========================================================
                .dgv_fax_col_1.DataPropertyName = "fax"
                .dgv_fax_col_2.DataPropertyName = "fax_inf"
                .dgv_fax_col_id_cust.DataPropertyName = "id_cust"
                .dgv_fax_col_id_supp.DataPropertyName = "id_supp"
                .dgv_fax.DataSource = bnds_fax
                '//.......................................

                '//bind mail
                '=========================================================
                .dgv_mail_col_1.DataPropertyName = "mail"
                .dgv_mail_col_2.DataPropertyName = "mail_inf"
                .dgv_mail_col_id_cust.DataPropertyName = "id_cust"
                .dgv_mail_col_id_supp.DataPropertyName = "id_supp"
                .dgv_mail.DataSource = bnds_mail
                '//.......................................

                '//bind Contacts
                '=========================================================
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

                ' Contacts map the same columns as in the edit form, including the row id.
                .dgv_contacts.DataSource = bnds_cont
                '//...................................

                '//trier descendant les BDS
                '=========================================================
                bnds_addr.Sort = "id_addr DESC"
                ' The order here is the reverse of sub_bnd_cust_mdf: DESC lists the highest id
                ' first. For example, ids 1, 2, 3 become 3, 2, 1.
                bnds_faddr.Sort = "id_faddr DESC"
                ' Contacts keep the same last-name-then-first-name order as in the edit form.
                bnds_cont.Sort = "cont_lname ASC, cont_fname ASC"

                bnds_leg.Sort = "id_leg DESC"
                bnds_bnk.Sort = "id_bnk DESC"
                '//...........................................

            End With
        Catch ex As Exception
            ' Reports with this routine's name so the source of the failure can be told apart from
            ' the other routines.
            msg.sub_msg_000("m_bnd / sub_bnd_cust_cst", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
    ''' <summary>
    ''' Binds the customer list grid: one row per customer with a phone, mobile, fax and mail, plus
    ''' the hidden id_cust key.
    ''' </summary>
    Friend Sub sub_bnd_cust_lst()
        Try
            With lst_customers
                .dgv_list_col_1.DataPropertyName = "cust_name"
                .dgv_list_col_2.DataPropertyName = "phone"
                .dgv_list_col_3.DataPropertyName = "mobil"
                .dgv_list_col_4.DataPropertyName = "fax"
                .dgv_list_col_5.DataPropertyName = "mail"
                .dgv_list_col_id.DataPropertyName = "id_cust"

                .dgv_list.DataSource = bnds_cust_lst
                ' The sort is set after the grid is attached, so the rows already bound are
                ' redrawn in name order.
                bnds_cust_lst.Sort = "cust_name ASC"
            End With

        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_cust_lst", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
    ''' <summary>
    ''' Binds every grid, list and chart of the statistics form, then builds, fills and sorts the
    ''' language and category tables.
    ''' </summary>
    Friend Sub sub_bnd_stats()
        Try
            With frm_stats
                '//lst year
                '=========================================================
                .lst_year.DisplayMember = "ord_year"
                ' DisplayMember is set before DataSource so the list shows ord_year values as soon
                ' as rows arrive.
                .lst_year.DataSource = bnds_ord_year

                '//ord advanced
                '=========================================================
                .dgv_ord_adv_nb_h.DataPropertyName = "rst_nb"
                .dgv_ord_adv_total_h.DataPropertyName = "rst_total"
                .dgv_ord_adv_costs_h.DataPropertyName = "rst_costs"
                .dgv_ord_adv_margin_h.DataPropertyName = "rst_margin"
                ' Every order grid in this routine uses the same result fields: rst_nb, rst_total,
                ' rst_costs and rst_margin.
                .dgv_ord_adv_h.DataSource = bnds_sts_ord_adv

                '//ord advanced1
                '=========================================================
                .dgv_ord_adv_1_nb.DataPropertyName = "rst_nb"
                .dgv_ord_adv_1_total.DataPropertyName = "rst_total"
                .dgv_ord_adv_1_costs.DataPropertyName = "rst_costs"
                .dgv_ord_adv_1_margin.DataPropertyName = "rst_margin"
                ' Same layout as the grid above, but bound to its own source, bnds_sts_ord_adv_1,
                ' so its rows are independent of that grid.
                .dgv_ord_adv_1.DataSource = bnds_sts_ord_adv_1

                '//ord shares month
                '=========================================================
                .dgv_ord_m_m.DataPropertyName = "rst_month"
                .dgv_ord_m_nb.DataPropertyName = "rst_nb"
                .dgv_ord_m_total.DataPropertyName = "rst_total"
                .dgv_ord_m_costs.DataPropertyName = "rst_costs"
                .dgv_ord_m_margin.DataPropertyName = "rst_margin"
                ' Monthly breakdown: the rst_month column is added to the four shared result
                ' fields.
                .dgv_ord_m.DataSource = bnds_ord_m_sts

                '//ord shares month 1
                '=========================================================
                .dgv_ord_m_1_m.DataPropertyName = "rst_month"
                .dgv_ord_m_1_nb.DataPropertyName = "rst_nb"
                .dgv_ord_m_1_total.DataPropertyName = "rst_total"
                .dgv_ord_m_1_costs.DataPropertyName = "rst_costs"
                .dgv_ord_m_1_margin.DataPropertyName = "rst_margin"
                ' The second monthly grid is bound to bnds_ord_m_1_sts, a separate source.
                .dgv_ord_m_1.DataSource = bnds_ord_m_1_sts

                '//ord shares quarter actual
                '=========================================================
                .dgv_ord_q_q.DataPropertyName = "rst_quarter"
                .dgv_ord_q_nb.DataPropertyName = "rst_nb"
                .dgv_ord_q_total.DataPropertyName = "rst_total"
                .dgv_ord_q_costs.DataPropertyName = "rst_costs"
                .dgv_ord_q_margin.DataPropertyName = "rst_margin"
                ' Quarterly breakdown, keyed by rst_quarter.
                .dgv_ord_q.DataSource = bnds_ord_q_sts

                '//ord shares quarter actual 1
                '=========================================================
                .dgv_ord_q_1_q.DataPropertyName = "rst_quarter"
                .dgv_ord_q_1_nb.DataPropertyName = "rst_nb"
                .dgv_ord_q_1_total.DataPropertyName = "rst_total"
                .dgv_ord_q_1_costs.DataPropertyName = "rst_costs"
                .dgv_ord_q_1_margin.DataPropertyName = "rst_margin"
                ' The second quarterly grid is bound to bnds_ord_q_1_sts, a separate source.
                .dgv_ord_q_1.DataSource = bnds_ord_q_1_sts

                '//ord shares Globals
                '=========================================================
                .dgv_ord_glb_y.DataPropertyName = "ord_year"
                .dgv_ord_glb_nb.DataPropertyName = "rst_nb"
                .dgv_ord_glb_total.DataPropertyName = "rst_total"
                .dgv_ord_glb_costs.DataPropertyName = "rst_costs"
                .dgv_ord_glb_margin.DataPropertyName = "rst_margin"
                .dgv_ord_glb.DataSource = bnds_sts_ord_glb
                ' Sorting is done after the grid is attached, so the yearly totals show the
                ' highest ord_year first.
                bnds_sts_ord_glb.Sort = "ord_year DESC"


                '//ord shares in charts
                '=========================================================
                .chart_m.DataSource = bnds_grph_ord_m
                ' The chart's DataSource is set first; each series then names its X and Y fields.
                ' All three series use rst_month for X, so the total, cost and margin values of
                ' one month line up at the same point. The names in quotes must match series
                ' defined on the chart.
                .chart_m.Series("Series_sum").XValueMember = "rst_month"
                .chart_m.Series("Series_sum").YValueMembers = "rst_total"
                .chart_m.Series("Series_costs").XValueMember = "rst_month"
                .chart_m.Series("Series_costs").YValueMembers = "rst_costs"
                .chart_m.Series("Series_margin").XValueMember = "rst_month"
                .chart_m.Series("Series_margin").YValueMembers = "rst_margin"
                ' The global chart plots only the margin per ord_year.
                .chart_glb.DataSource = bnds_grph_ord_glb
                .chart_glb.Series("Series_margin").XValueMember = "ord_year"
                .chart_glb.Series("Series_margin").YValueMembers = "rst_margin"

                '//cust
                '=========================================================
                .dgv_cust_name.DataPropertyName = "cust_name"
                .dgv_cust_total.DataPropertyName = "cust_total"
                .dgv_cust_costs.DataPropertyName = "cust_costs"
                .dgv_cust_margin.DataPropertyName = "cust_margin"
                .dgv_cust.DataSource = bnds_cust_sts
                ' Customers are ranked by cust_total, largest first.
                bnds_cust_sts.Sort = "cust_total DESC"

                '//cust 1
                '=========================================================
                .dgv_cust_name_1.DataPropertyName = "cust_name"
                .dgv_cust_total_1.DataPropertyName = "cust_total"
                .dgv_cust_costs_1.DataPropertyName = "cust_costs"
                .dgv_cust_margin_1.DataPropertyName = "cust_margin"
                .dgv_cust_1.DataSource = bnds_cust_sts_1
                ' The second customer grid has its own source and the same ranking.
                bnds_cust_sts_1.Sort = "cust_total DESC"

                '//cust glb
                '=========================================================
                .dgv_cust_name_glb.DataPropertyName = "cust_name"
                .dgv_cust_total_glb.DataPropertyName = "cust_total"
                .dgv_cust_costs_glb.DataPropertyName = "cust_costs"
                .dgv_cust_margin_glb.DataPropertyName = "cust_margin"
                .dgv_cust_glb.DataSource = bnds_sts_cust_glb
                ' The global customer grid is ranked the same way.
                bnds_sts_cust_glb.Sort = "cust_total DESC"

                '//Declaring datatables 
                '=========================================================
                Dim tbl_lng_s As New ds_sts.tbl_sts_lng_sDataTable
                ' New typed tables are created on every call, so each run starts with empty tables
                ' and points the sources at new objects.
                Dim tbl_lng_s_1 As New ds_sts.tbl_sts_lng_sDataTable

                Dim tbl_lng_t As New ds_sts.tbl_sts_lng_tDataTable
                Dim tbl_lng_t_1 As New ds_sts.tbl_sts_lng_tDataTable

                Dim tbl_lng_cmb As New ds_sts.tbl_sts_lng_cmbDataTable
                Dim tbl_lng_cmb_1 As New ds_sts.tbl_sts_lng_cmbDataTable
                Dim tbl_lng_cmb_glb As New ds_sts.tbl_sts_lng_cmbDataTable


                '//Affect DataTables to BD
                '=========================================================
                bnds_lng_s_sts.DataSource = tbl_lng_s
                bnds_lng_s_sts_1.DataSource = tbl_lng_s_1
                ' bnds_lng_s_glb_sts receives the same tbl_lng_s as bnds_lng_s_sts. A
                ' BindingSource over a DataTable works on that table's DefaultView, so both share
                ' the rows and one view: a Sort set through either changes the order seen through
                ' the other.
                bnds_lng_s_glb_sts.DataSource = tbl_lng_s

                '//fill DataTables and DataAdapter
                '=========================================================
                adpt_sts_lng_s.Fill(tbl_lng_s)
                ' Both Fill calls run the adapter's current select command into empty tables, so
                ' the two tables start with the same rows but stay separate objects. The sources
                ' were attached first, so they are notified as rows are added.
                adpt_sts_lng_s.Fill(tbl_lng_s_1)

                '//LANG T
                '//////////////////////////////////////////////////////////////

                '//Affect DataTables to BD
                '=========================================================
                bnds_lng_t_sts.DataSource = tbl_lng_t
                bnds_lng_t_sts_1.DataSource = tbl_lng_t_1
                ' The same sharing applies here: bnds_lng_t_glb_sts and bnds_lng_t_sts both view
                ' tbl_lng_t.
                bnds_lng_t_glb_sts.DataSource = tbl_lng_t

                '//fill DataTables and DataAdapter
                '=========================================================
                adpt_sts_lng_t.Fill(tbl_lng_t)
                ' Fills the lng_t pair from adpt_sts_lng_t, the same way as the lng_s pair.
                adpt_sts_lng_t.Fill(tbl_lng_t_1)

                '//LANG CMB
                '//////////////////////////////////////////////////////////////

                '//Affect DataTables to BD
                '=========================================================
                bnds_lng_cmb_sts.DataSource = tbl_lng_cmb
                ' Each cmb source gets its own table, so no view is shared in this group.
                bnds_lng_cmb_sts_1.DataSource = tbl_lng_cmb_1

                '//fill DataTables and DataAdapter
                '=========================================================
                adpt_sts_lng_cmb.Fill(tbl_lng_cmb)
                ' tbl_lng_cmb_glb is then attached to bnds_lng_cmb_glb_sts and filled by this same
                ' adapter, giving a third table of the same query.
                adpt_sts_lng_cmb.Fill(tbl_lng_cmb_1)

                '//Affect DataTables to BD
                '=========================================================
                bnds_lng_cmb_glb_sts.DataSource = tbl_lng_cmb_glb

                '//fill DataTables and DataAdapter
                '=========================================================
                adpt_sts_lng_cmb.Fill(tbl_lng_cmb_glb)

                '//sort bnds
                '=========================================================
                bnds_lng_s_sts.Sort = "lng_total DESC"
                ' Sorting is done after filling. The pairs that share a view get identical
                ' strings, so their common order stays consistent. Every table must have a
                ' lng_total column, or Sort throws.
                bnds_lng_s_sts_1.Sort = "lng_total DESC"
                bnds_lng_s_glb_sts.Sort = "lng_total DESC"
                bnds_lng_t_sts.Sort = "lng_total DESC"
                bnds_lng_t_sts_1.Sort = "lng_total DESC"
                bnds_lng_t_glb_sts.Sort = "lng_total DESC"
                bnds_lng_cmb_sts.Sort = "lng_total DESC"
                bnds_lng_cmb_sts_1.Sort = "lng_total DESC"
                bnds_lng_cmb_glb_sts.Sort = "lng_total DESC"

                ' These four sources are not given a table in this routine; only their order is
                ' set here.
                bnds_sts_lng_s.Sort = "lng_total DESC"
                bnds_sts_lng_t.Sort = "lng_total DESC"
                bnds_sts_lng_cmb.Sort = "lng_total DESC"
                bnds_sts_lng_cmb_glb.Sort = "lng_total DESC"

                '.................................................
                '//lng adv value
                .dgv_lng_lng.DataPropertyName = "lng_" + gstr_lng.ToLower
                ' The language column is chosen at run time from gstr_lng in lower case; for
                ' example, "EN" gives "lng_en". The table needs a column with exactly that name
                ' for the grid to show names.
                .dgv_lng_total.DataPropertyName = "lng_total"
                .dgv_lng.DataSource = bnds_lng_s_sts

                '//lng adv value1
                .dgv_lng_lng_1.DataPropertyName = "lng_" + gstr_lng.ToLower
                .dgv_lng_total_1.DataPropertyName = "lng_total"
                ' The second language grid uses the separate tbl_lng_s_1 through bnds_lng_s_sts_1.
                .dgv_lng_1.DataSource = bnds_lng_s_sts_1

                '//lng glb value
                .dgv_lng_lng_glb.DataPropertyName = "lng_" + gstr_lng.ToLower
                .dgv_lng_total_glb.DataPropertyName = "lng_total"
                ' This grid is bound to bnds_sts_lng_s_glb, not to bnds_lng_s_glb_sts, which was
                ' given tbl_lng_s above.
                .dgv_lng_glb.DataSource = bnds_sts_lng_s_glb
                bnds_sts_lng_s_glb.Sort = "lng_total DESC"

                '.................................................

                '//lng cmb 
                .dgv_lng_cmb_lng_s.DataPropertyName = "lng_" + gstr_lng.ToLower
                ' Combined grids show two name columns with different prefixes; for example, "FR"
                ' gives "lng_fr" and "lng_t_fr".
                .dgv_lng_cmb_lng_t.DataPropertyName = "lng_t_" + gstr_lng.ToLower
                .dgv_lng_cmb_total.DataPropertyName = "lng_total"
                .dgv_lng_cmb.DataSource = bnds_lng_cmb_sts

                '//lng cmb 1
                .dgv_lng_cmb_1_lng_s.DataPropertyName = "lng_" + gstr_lng.ToLower
                .dgv_lng_cmb_1_lng_t.DataPropertyName = "lng_t_" + gstr_lng.ToLower
                .dgv_lng_cmb_1_total.DataPropertyName = "lng_total"
                ' The second combined grid reads tbl_lng_cmb_1 through bnds_lng_cmb_sts_1.
                .dgv_lng_cmb_1.DataSource = bnds_lng_cmb_sts_1


                '//lng cmb Global 
                .dgv_lng_cmb_glb_lng_s.DataPropertyName = "lng_" + gstr_lng.ToLower
                .dgv_lng_cmb_glb_lng_t.DataPropertyName = "lng_t_" + gstr_lng.ToLower
                .dgv_lng_cmb_glb_total.DataPropertyName = "lng_total"
                ' This grid is bound to bnds_sts_lng_cmb_glb, not to bnds_lng_cmb_glb_sts, which
                ' holds tbl_lng_cmb_glb.
                .dgv_lng_cmb_glb.DataSource = bnds_sts_lng_cmb_glb
                bnds_sts_lng_cmb_glb.Sort = "lng_total DESC"

                '=========================================================
                Dim tbl_cat As New ds_sts.tbl_sts_catDataTable
                ' The category tables are separate objects, so unlike the shared language views,
                ' sorting one does not reorder the other.
                Dim tbl_cat_1 As New ds_sts.tbl_sts_catDataTable

                '//Affect DataTables to BD
                '=========================================================
                bnds_cat_sts.DataSource = tbl_cat
                bnds_cat_sts_1.DataSource = tbl_cat_1

                '//fill DataTables and DataAdapter
                '=========================================================
                adpt_sts_cat.Fill(tbl_cat)
                ' Both Fill calls run adpt_sts_cat's current command into fresh, empty tables.
                adpt_sts_cat.Fill(tbl_cat_1)


                '//sort bnds
                '=========================================================
                bnds_cat_sts.Sort = "cat_total DESC"
                ' Categories are ranked by cat_total, largest first; the column must exist in each
                ' table.
                bnds_cat_sts_1.Sort = "cat_total DESC"
                bnds_sts_cat_glb.Sort = "cat_total DESC"

                bnds_sts_cat.Sort = "cat_total DESC"
                bnds_sts_cat_glb.Sort = "cat_total DESC"
                '.................................................

                '//cat adv value
                .dgv_cat_cat.DataPropertyName = "cat_" + gstr_lng.ToLower
                ' The category name column is built the same way as the language one; for example,
                ' "EN" gives "cat_en".
                .dgv_cat_total.DataPropertyName = "cat_total"
                .dgv_cat.DataSource = bnds_cat_sts

                '//cat adv value1
                .dgv_cat_cat_1.DataPropertyName = "cat_" + gstr_lng.ToLower
                .dgv_cat_total_1.DataPropertyName = "cat_total"
                .dgv_cat_1.DataSource = bnds_cat_sts_1

                '//cat glb value
                .dgv_cat_cat_glb.DataPropertyName = "cat_" + gstr_lng.ToLower
                .dgv_cat_total_glb.DataPropertyName = "cat_total"
                ' The global category grid reads bnds_sts_cat_glb, whose order was set just above.
                .dgv_cat_glb.DataSource = bnds_sts_cat_glb

                '.................................................


            End With

        Catch ex As Exception
            ' An exception anywhere in the statistics binding ends here, and every step after the
            ' failing one is left undone.
            msg.sub_msg_000("m_bnd / sub_bnd_stats", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub

End Module
