' Wires the order, invoicing and purchase forms to shared module-level BindingSources: form fields
' get Text bindings to row columns, and grids, combo columns and lists get their data property
' names and sources. Each sub works on one form instance and expects its BindingSources, adapters
' and language setting (gstr_lng) to be ready before it runs. The lookup grid columns all call
' sub_lng_cat first, then take its category and language sources. Several sources (bnds_dtl_cst,
' bnds_dtl_cat, bnds_cust_listing) are shared by more than one form, so a Sort or position set
' through one form shows in the others. A failure is reported through msg.sub_msg_000 and flagged
' in gstr_error.
Partial Module m_bnd

#Region "Listing"
    ''' <summary>
    ''' ds_list and the adapters are not created here either. sub_bnd_prch_add reads
    ''' ds_list.tbl_prch_ord_add, and both order subs call adpt_supp_listing.Fill, so they must be
    ''' set before those subs run.
    ''' </summary>
    'Friend ds_list As ds_lst
    'Friend dt_prch_add As ds_frm.tbl_dtl_cstDataTable
    'Friend adpt_dtl_prch_add As ds_frmTableAdapters.tbl_dtl_cst_adpt
#End Region


#Region "Declaration des BindingSource"
    'Friend bnds_mail As BindingSource
    'Friend bnds_ord_inv As BindingSource
    'Friend bnds_prch_frm As BindingSource
    'Friend bnds_prch_listing As BindingSource
    'Friend bnds_prch_year As BindingSource
    'Friend bnds_prch_supp_add As BindingSource
    'Friend bnds_ord_lst As BindingSource
#End Region


    ''' <summary>
    ''' Binds frm_orders_cst, whose page fields and contacts grid all read bnds_ord_frm, with detail
    ''' and cost grids on bnds_dtl and bnds_dtl_cst. Run it once per form instance: adding a second
    ''' Text binding to the same control property throws, and the Catch below would take it.
    ''' </summary>
    Friend Sub sub_bnd_ord_cst()

        ' Any exception stops binding where it occurs, so bindings added before it stay on the
        ' form and the rest are never made.
        Try
            With frm_orders_cst

                ' bnd page
                .h_lbl_id.DataBindings.Add("Text", bnds_ord_frm, "id_ord")
                ' These labels take the key and header columns of bnds_ord_frm's current row, so
                ' their Text changes each time that source's position moves.
                .h_lbl_id_cust.DataBindings.Add("Text", bnds_ord_frm, "id_cust")
                .h_lbl_id_cont.DataBindings.Add("Text", bnds_ord_frm, "id_cont")
                .h_lbl_id_addr.DataBindings.Add("Text", bnds_ord_frm, "id_addr")
                .h_lbl_id_faddr.DataBindings.Add("Text", bnds_ord_frm, "id_faddr")
                .h_lbl_ord_faddr.DataBindings.Add("Text", bnds_ord_frm, "ord_faddr")
                .h_lbl_id_inv.DataBindings.Add("Text", bnds_ord_frm, "id_inv")
                .h_lbl_ord_year.DataBindings.Add("Text", bnds_ord_frm, "ord_year")
                .h_lbl_ord_curr.DataBindings.Add("Text", bnds_ord_frm, "ord_curr")

                ' Text bindings are two-way with the default update mode, so an edit is written to
                ' the current row when the text box validates, not on each keystroke.
                .txt_1.DataBindings.Add("Text", bnds_ord_frm, "ord_nb")
                .txt_date.DataBindings.Add("Text", bnds_ord_frm, "ord_date")
                .txt_project.DataBindings.Add("Text", bnds_ord_frm, "ord_project")
                .txt_refcust.DataBindings.Add("Text", bnds_ord_frm, "ord_refcust")
                .txt_object.DataBindings.Add("Text", bnds_ord_frm, "ord_object")
                .txt_due_date.DataBindings.Add("Text", bnds_ord_frm, "ord_due_date")
                .txt_done_date.DataBindings.Add("Text", bnds_ord_frm, "ord_done_date")
                .txt_costs.DataBindings.Add("Text", bnds_ord_frm, "ord_costs")
                .txt_totalht.DataBindings.Add("Text", bnds_ord_frm, "ord_total")
                .txt_invoice_nb.DataBindings.Add("Text", bnds_ord_frm, "ord_inv_bn")
                .txt_note.DataBindings.Add("Text", bnds_ord_frm, "ord_note")
                .txt_client.DataBindings.Add("Text", bnds_ord_frm, "cust_name")
                .txt_addr_1.DataBindings.Add("Text", bnds_ord_frm, "addr_1")
                .txt_addr_2.DataBindings.Add("Text", bnds_ord_frm, "addr_2")
                .txt_pcode.DataBindings.Add("Text", bnds_ord_frm, "addr_pcode")
                .txt_city.DataBindings.Add("Text", bnds_ord_frm, "addr_city")
                .txt_country.DataBindings.Add("Text", bnds_ord_frm, "addr_country")
                .txt_faddr_1.DataBindings.Add("Text", bnds_ord_frm, "faddr_1")
                .txt_faddr_2.DataBindings.Add("Text", bnds_ord_frm, "faddr_2")
                .txt_fpcode.DataBindings.Add("Text", bnds_ord_frm, "faddr_pcode")
                .txt_fcity.DataBindings.Add("Text", bnds_ord_frm, "faddr_city")
                .txt_fcountry.DataBindings.Add("Text", bnds_ord_frm, "faddr_country")

                .dgv_contacts_col_1.DataPropertyName = "cont_lname"
                .dgv_contacts_col_2.DataPropertyName = "cont_fname"
                .dgv_contacts_col_3.DataPropertyName = "cont_fnc"
                .dgv_contacts_col_4.DataPropertyName = "cont_phone"
                .dgv_contacts_col_5.DataPropertyName = "cont_mobile"
                .dgv_contacts_col_6.DataPropertyName = "cont_mail"
                .dgv_contacts_col_7.DataPropertyName = "cont_note"
                .dgv_contacts_col_id.DataPropertyName = "id_cont"
                ' The contacts grid uses the same BindingSource as the page bindings above, so
                ' selecting a grid row moves that source's position and the labels and text boxes
                ' follow it.
                .dgv_contacts.DataSource = bnds_ord_frm

                ' bnd detail
                sub_lng_cat()
                ' The display column is chosen by the current language, for example gstr_lng "FR"
                ' gives "cat_fr", so the source must carry a column with that exact name.
                ' sub_lng_cat is called just before so the columns take the sources it prepares.
                .col_cat_lst.DisplayMember = "cat_" & gstr_lng.ToLower
                .col_cat_lst.ValueMember = "id_cat"
                .col_cat_lst.DataSource = bnds_dtl_cat

                .col_lng_s_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_s_lst.ValueMember = "id_lng"
                .col_lng_s_lst.DataSource = bnds_dtl_slng

                .col_lng_t_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_t_lst.ValueMember = "id_lng"
                .col_lng_t_lst.DataSource = bnds_dtl_tlng

                .col_rate.DataPropertyName = "dtl_rate"
                .col_qty.DataPropertyName = "dtl_qty"
                .col_total.DataPropertyName = "dtl_total"
                .col_id_dtl.DataPropertyName = "id_dtl"
                .col_id_ord.DataPropertyName = "id_ord"
                .col_id_inv.DataPropertyName = "id_inv"
                .col_id_est.DataPropertyName = "id_est"
                .col_id_cat.DataPropertyName = "id_cat"
                .col_id_lng_s.DataPropertyName = "id_lng_s"
                .col_id_lng_t.DataPropertyName = "id_lng_t"
                ' Value columns and hidden id columns map to the detail rows. A row's category and
                ' both languages are picked through the combo columns above by id.
                .dgv_detail.DataSource = bnds_dtl


                ' bnd detail_costs
                Dim binding_supp As New BindingSource
                ' This table and its BindingSource are local to the call and are filled by the
                ' supplier adapter.
                Dim supp As New ds_lst.tbl_supp_listingDataTable


                binding_supp.DataSource = supp
                adpt_supp_listing.Fill(supp)

                ' AddNew followed by EndEdit commits one empty row to the local table before the
                ' sort by name_supp is set.
                binding_supp.AddNew()
                binding_supp.EndEdit()
                binding_supp.Sort = "name_supp"

                .col_cst_supp_lst.DisplayMember = "name_supp"
                .col_cst_supp_lst.ValueMember = "id_supp"
                ' The supplier combo column takes bnds_supp_listing, not the local binding_supp
                ' built above.
                .col_cst_supp_lst.DataSource = bnds_supp_listing

                .col_cst_cat_lst.DisplayMember = "cat_" & gstr_lng.ToLower
                .col_cst_cat_lst.ValueMember = "id_cat"
                .col_cst_cat_lst.DataSource = bnds_dtl_cat

                .col_cst_lng_s_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_cst_lng_s_lst.ValueMember = "id_lng"
                .col_cst_lng_s_lst.DataSource = bnds_dtl_slng

                .col_cst_lng_t_lst.DisplayMember = "lng_" & gstr_lng.ToLower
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
                ' Cost lines map to id_dtl_cst, not id_dtl, and carry both id_ord and id_prch, so
                ' the same rows can be bound to order and purchase forms.
                .dgv_detail_costs.DataSource = bnds_dtl_cst
            End With

        Catch ex As Exception
            ' The text passed names the module and sub, so the message tells which binding step
            ' failed. gstr_error set to "error" lets the caller find out the binding did not
            ' complete.
            msg.sub_msg_000("m_bnd / sub_bnd_ord_cst", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try

    End Sub

    ''' <summary>
    ''' Binds frm_orders_mdf, whose order fields read bnds_ord, while addresses, billing addresses
    ''' and contacts come from their own sources (bnds_addr, bnds_faddr, bnds_cont). Customer and
    ''' contact lists are added for picking. As with the other subs, it can only bind a given form
    ''' instance once.
    ''' </summary>
    Friend Sub sub_bnd_ord_mdf()

        Try
            With frm_orders_mdf

                ' bnd page
                .h_lbl_id.DataBindings.Add("Text", bnds_ord, "id_ord")
                .h_lbl_id_cust.DataBindings.Add("Text", bnds_ord, "id_cust")
                .h_lbl_id_cont.DataBindings.Add("Text", bnds_ord, "id_cont")
                .h_lbl_id_addr.DataBindings.Add("Text", bnds_ord, "id_addr")
                .h_lbl_id_faddr.DataBindings.Add("Text", bnds_ord, "id_faddr")
                .h_lbl_ord_faddr.DataBindings.Add("Text", bnds_ord, "ord_faddr")
                .h_lbl_id_inv.DataBindings.Add("Text", bnds_ord, "id_inv")
                .h_lbl_ord_year.DataBindings.Add("Text", bnds_ord, "ord_year")
                .h_lbl_ord_curr.DataBindings.Add("Text", bnds_ord, "ord_curr")
                ' This form alone among the order forms also binds ord_flt.
                .h_lbl_flt.DataBindings.Add("Text", bnds_ord, "ord_flt")

                .txt_1.DataBindings.Add("Text", bnds_ord, "ord_nb")
                .txt_date.DataBindings.Add("Text", bnds_ord, "ord_date")
                .txt_project.DataBindings.Add("Text", bnds_ord, "ord_project")
                .txt_refcust.DataBindings.Add("Text", bnds_ord, "ord_refcust")
                .txt_object.DataBindings.Add("Text", bnds_ord, "ord_object")
                .txt_due_date.DataBindings.Add("Text", bnds_ord, "ord_due_date")
                .txt_done_date.DataBindings.Add("Text", bnds_ord, "ord_done_date")
                .txt_costs.DataBindings.Add("Text", bnds_ord, "ord_costs")
                .txt_totalht.DataBindings.Add("Text", bnds_ord, "ord_total")
                .txt_note.DataBindings.Add("Text", bnds_ord, "ord_note")

                ' list customers
                .lst_customers.DisplayMember = "cust_name"
                .lst_customers.ValueMember = "id_cust"
                .lst_customers.DataSource = bnds_cust_listing
                ' The sort is set on the shared bnds_cust_listing after the list is attached.
                ' sub_bnd_ord_lst sorts the same source by cust_name, so both lists show the same
                ' order.
                bnds_cust_listing.Sort = "cust_name ASC"

                .h_id_addr.DataBindings.Add("Text", bnds_addr, "id_addr")
                .txt_addr_1.DataBindings.Add("Text", bnds_addr, "addr_1")
                .txt_addr_2.DataBindings.Add("Text", bnds_addr, "addr_2")
                .txt_pcode.DataBindings.Add("Text", bnds_addr, "addr_pcode")
                .txt_city.DataBindings.Add("Text", bnds_addr, "addr_city")
                .txt_country.DataBindings.Add("Text", bnds_addr, "addr_country")
                ' Sorting by id_addr descending puts the highest id first. Position 0 then shows
                ' that address unless the position is moved.
                bnds_addr.Sort = "id_addr DESC"


                .h_id_faddr.DataBindings.Add("Text", bnds_faddr, "id_faddr")
                .txt_faddr_1.DataBindings.Add("Text", bnds_faddr, "faddr_1")
                .txt_faddr_2.DataBindings.Add("Text", bnds_faddr, "faddr_2")
                .txt_fpcode.DataBindings.Add("Text", bnds_faddr, "faddr_pcode")
                .txt_fcity.DataBindings.Add("Text", bnds_faddr, "faddr_city")
                .txt_fcountry.DataBindings.Add("Text", bnds_faddr, "faddr_country")
                ' The billing address source follows the same rule: the highest id_faddr is at
                ' position 0.
                bnds_faddr.Sort = "id_faddr DESC"

                ' bnd details
                sub_lng_cat()
                ' Combo columns are set up the same way as in sub_bnd_ord_cst, with the display
                ' column chosen from gstr_lng.
                .col_cat_lst.DisplayMember = "cat_" & gstr_lng.ToLower
                .col_cat_lst.ValueMember = "id_cat"
                .col_cat_lst.DataSource = bnds_dtl_cat

                .col_lng_s_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_s_lst.ValueMember = "id_lng"
                .col_lng_s_lst.DataSource = bnds_dtl_slng

                .col_lng_t_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_t_lst.ValueMember = "id_lng"
                .col_lng_t_lst.DataSource = bnds_dtl_tlng

                .col_rate.DataPropertyName = "dtl_rate"
                .col_qty.DataPropertyName = "dtl_qty"
                .col_total.DataPropertyName = "dtl_total"
                .col_id_dtl.DataPropertyName = "id_dtl"
                .col_id_ord.DataPropertyName = "id_ord"
                .col_id_inv.DataPropertyName = "id_inv"
                .col_id_est.DataPropertyName = "id_est"
                .col_id_cat.DataPropertyName = "id_cat"
                .col_id_lng_s.DataPropertyName = "id_lng_s"
                .col_id_lng_t.DataPropertyName = "id_lng_t"
                .dgv_detail.DataSource = bnds_dtl


                ' bnd detail_costs


                Dim supp As New ds_lst.tbl_supp_listingDataTable
                Dim binding_supp As New BindingSource
                ' Here the table is filled before the BindingSource is attached, the reverse of
                ' sub_bnd_ord_cst. Both end with the same filled table.
                adpt_supp_listing.Fill(supp)
                binding_supp.DataSource = supp

                ' The array has one value, so only the table's first column is set to "0". The
                ' other columns of that row keep their defaults, and the row appears in the list
                ' next to the fetched suppliers.
                supp.Rows.Add(New Object() {"0"})
                ' AcceptChanges marks the added row unchanged, so it does not count as a pending
                ' insert in the local table.
                supp.AcceptChanges()

                binding_supp.Sort = "name_supp"

                .col_cst_supp_lst.DisplayMember = "name_supp"
                .col_cst_supp_lst.ValueMember = "id_supp"
                ' This form's supplier combo column takes the local source with the added row. The
                ' column keeps a reference to it, so it outlives this sub.
                .col_cst_supp_lst.DataSource = binding_supp

                .col_cst_cat_lst.DisplayMember = "cat_" & gstr_lng.ToLower
                .col_cst_cat_lst.ValueMember = "id_cat"
                .col_cst_cat_lst.DataSource = bnds_dtl_cat

                .col_cst_lng_s_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_cst_lng_s_lst.ValueMember = "id_lng"
                .col_cst_lng_s_lst.DataSource = bnds_dtl_slng

                .col_cst_lng_t_lst.DisplayMember = "lng_" & gstr_lng.ToLower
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
                ' bnds_dtl_cst is also the source of the cost grid in sub_bnd_ord_cst and of the
                ' purchase detail grid, so its filter and position are shared between those forms.
                .dgv_detail_costs.DataSource = bnds_dtl_cst

                ' bnd contacts
                .lst_contacts.DisplayMember = "contact"
                .lst_contacts.ValueMember = "id_cont"
                .lst_contacts.DataSource = bnds_cont_listing

                ' The contact list is sorted by the "contact" column. The contacts grid below
                ' reads bnds_cont, a separate source, so picking in the list does not move the
                ' grid unless other code links them.
                bnds_cont_listing.Sort = "contact ASC"

                .dgv_contacts_col_1.DataPropertyName = "cont_lname"
                .dgv_contacts_col_2.DataPropertyName = "cont_fname"
                .dgv_contacts_col_3.DataPropertyName = "cont_fnc"
                .dgv_contacts_col_4.DataPropertyName = "cont_phone"
                .dgv_contacts_col_5.DataPropertyName = "cont_mobile"
                .dgv_contacts_col_6.DataPropertyName = "cont_mail"
                .dgv_contacts_col_7.DataPropertyName = "cont_note"
                .dgv_contacts_col_id.DataPropertyName = "id_cont"
                ' Unlike sub_bnd_ord_cst, contacts here come from their own source rather than the
                ' order source.
                .dgv_contacts.DataSource = bnds_cont

            End With

        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_ord_mdf", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try

    End Sub

    ''' <summary>
    ''' Binds the orders list form: the main grid on bnds_ord_lst, the customer selection list and
    ''' the delivery grid on bnds_ord_delivery. Only column mappings and sources are set here, with
    ''' no Text bindings.
    ''' </summary>
    Friend Sub sub_bnd_ord_lst()

        Try
            With lst_orders
                .dgv_list_col_1.DataPropertyName = "ord_nb"
                .dgv_list_col_2.DataPropertyName = "ord_date"
                .dgv_list_col_3.DataPropertyName = "cust_name"
                .dgv_list_col_4.DataPropertyName = "ord_refcust"
                .dgv_list_col_5.DataPropertyName = "ord_due_date"
                .dgv_list_col_6.DataPropertyName = "ord_done_date"
                .dgv_list_col_7.DataPropertyName = "ord_inv_bn"
                .dgv_list_col_8.DataPropertyName = "ord_total"
                .dgv_list_col_9.DataPropertyName = "ord_costs"
                .dgv_list_col_10.DataPropertyName = "margin"
                ' The hidden id and ord_diff columns carry values the form can read from a row
                ' without showing them.
                .dgv_list_col_id.DataPropertyName = "id_ord"
                .dgv_list_col_diff.DataPropertyName = "ord_diff"
                .dgv_list.DataSource = bnds_ord_lst
                ' Sorting the source, not the grid, orders the rows by ord_nb for every control
                ' bound to bnds_ord_lst.
                bnds_ord_lst.Sort = "ord_nb ASC"

                .lst_selection.DisplayMember = "cust_name"
                .lst_selection.ValueMember = "id_cust"
                .lst_selection.DataSource = bnds_cust_listing
                ' Sort on the shared bnds_cust_listing applies to every control bound to it,
                ' including the customer list of frm_orders_mdf.
                bnds_cust_listing.Sort = "cust_name"

                .dgv_list_2_col_2.DataPropertyName = "ord_done_date"
                .dgv_list_2_col_3.DataPropertyName = "ord_nb"
                .dgv_list_2_col_4.DataPropertyName = "ord_due_date"
                .dgv_list_2_col_5.DataPropertyName = "ord_total"
                .dgv_list_2_col_id.DataPropertyName = "id_ord"
                .dgv_list_2_col_flt.DataPropertyName = "ord_flt"
                ' The second grid maps ord_flt and ord_done_date from bnds_ord_delivery, a source
                ' separate from the main list.
                .dgv_list_2.DataSource = bnds_ord_delivery
            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_ord_lst", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try

    End Sub

    ''' <summary>
    ''' Binds the invoicing form's order grid to bnds_ord_inv and its year list to bnds_ord_year.
    ''' </summary>
    Friend Sub sub_bnd_ord_inv()

        Try
            With frm_invoicing
                .dgv_col_2.DataPropertyName = "ord_nb"
                .dgv_col_3.DataPropertyName = "cust_name"
                .dgv_col_4.DataPropertyName = "addresse"
                .dgv_col_5.DataPropertyName = "addr_city"
                .dgv_col_6.DataPropertyName = "ord_total"

                .dgv_col_id_ord.DataPropertyName = "id_ord"
                .dgv_col_id_cust.DataPropertyName = "id_cust"
                .dgv_col_id_addr.DataPropertyName = "id_addr"
                .dgv_col_id_faddr.DataPropertyName = "id_faddr"

                .dgv_list.DataSource = bnds_ord_inv
                ' Rows are sorted by customer name on the source, so every control bound to
                ' bnds_ord_inv sees that order.
                bnds_ord_inv.Sort = "cust_name"

                .lst_selection.DisplayMember = "ord_year"
                ' No ValueMember is set, so the list's SelectedValue is the whole selected item
                ' rather than one of its columns.
                .lst_selection.DataSource = bnds_ord_year
            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_ord_inv", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try

    End Sub

#Region "Purchases   "

    ''' <summary>
    ''' Binds frm_purchases to bnds_prch_frm for the purchase header, with lookup lists for purchase
    ''' numbers, years, profiles and mail addresses, and its detail grid on the shared cost source
    ''' bnds_dtl_cst.
    ''' </summary>
    Friend Sub sub_bnd_prch()

        Try
            With frm_purchases

                .h_lbl_id.DataBindings.Add("Text", bnds_prch_frm, "id_prch")
                .h_lbl_id_supp.DataBindings.Add("Text", bnds_prch_frm, "id_supp")
                .h_lbl_id_ord.DataBindings.Add("Text", bnds_prch_frm, "id_ord")
                .h_lbl_id_prs.DataBindings.Add("Text", bnds_prch_frm, "id_prs")
                ' The labels keep the current purchase's keys and year, and they follow
                ' bnds_prch_frm's position.
                .h_lbl_year.DataBindings.Add("Text", bnds_prch_frm, "prch_year")

                .txt_1.DataBindings.Add("Text", bnds_prch_frm, "prch_nb")
                .txt_date.DataBindings.Add("Text", bnds_prch_frm, "prch_date")
                .txt_object.DataBindings.Add("Text", bnds_prch_frm, "prch_object")
                .txt_instructions.DataBindings.Add("Text", bnds_prch_frm, "prch_instr")
                .txt_due_date.DataBindings.Add("Text", bnds_prch_frm, "prch_due_date")
                .txt_done_date.DataBindings.Add("Text", bnds_prch_frm, "prch_done_date")
                .txt_paid.DataBindings.Add("Text", bnds_prch_frm, "prch_paid")
                .txt_note.DataBindings.Add("Text", bnds_prch_frm, "prch_note")

                .txt_totalht.DataBindings.Add("Text", bnds_prch_frm, "prch_total")
                ' The text box and the label both bind prch_total of the same row, so a validated
                ' edit in the text box also shows in the label.
                .lbl_detail_total.DataBindings.Add("Text", bnds_prch_frm, "prch_total")
                .lbl_cur_issued.DataBindings.Add("Text", bnds_prch_frm, "prch_cur_issued")
                ' Totals in the issued currency are bound beside prch_total, so the row carries
                ' both amounts.
                .txt_totalht_cur.DataBindings.Add("Text", bnds_prch_frm, "prch_total_cur")

                .lst_listing.DisplayMember = "prch_nb"
                .lst_listing.ValueMember = "id_prch"
                .lst_listing.DataSource = bnds_prch_listing
                ' The purchase number list is sorted by prch_nb on its source.
                bnds_prch_listing.Sort = "prch_nb"

                .lst_year.DisplayMember = "prch_year"
                ' As on the invoicing form, the year list has no ValueMember, so its SelectedValue
                ' is the whole item.
                .lst_year.DataSource = bnds_prch_year

                ' The supplier name is read from the "supplier" column of the purchase row itself,
                ' not from a supplier source.
                .txt_supplier.DataBindings.Add("Text", bnds_prch_frm, "supplier")

                .lst_profil.DisplayMember = "prs_profil"
                .lst_profil.ValueMember = "id_prs"
                .lst_profil.DataSource = bnds_prs
                bnds_prs.Sort = "prs_profil"

                .lbx_mail.DisplayMember = "mail"
                .lbx_mail.ValueMember = "id_supp"
                ' The mail list shows the "mail" column and gives id_supp as its value, so one
                ' supplier can appear once per mail row.
                .lbx_mail.DataSource = bnds_mail

                sub_lng_cat()
                .col_cst_cat_lst.DisplayMember = "cat_" & gstr_lng.ToLower
                .col_cst_cat_lst.ValueMember = "id_cat"
                .col_cst_cat_lst.DataSource = bnds_dtl_cat

                .col_cst_lng_s_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_cst_lng_s_lst.ValueMember = "id_lng"
                .col_cst_lng_s_lst.DataSource = bnds_dtl_slng

                .col_cst_lng_t_lst.DisplayMember = "lng_" & gstr_lng.ToLower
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
                ' The detail grid uses bnds_dtl_cst, the same source as the order forms' cost
                ' grids, so id_prch and id_ord from the same cost row are both available here.
                .dgv_detail.DataSource = bnds_dtl_cst

            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_prch", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try

    End Sub

    ''' <summary>
    ''' Binds frm_purchases_add: the new purchase's fields on bnds_prch, a distinct list of orders,
    ''' the supplier list, and a detail grid filled here from adpt_dtl_prch_add.
    ''' </summary>
    Friend Sub sub_bnd_prch_add()


        ' These two steps run outside the Try, so an exception from them reaches the caller
        ' instead of the message and gstr_error path. The source is attached before the Fill, so
        ' the grid sees the rows as they load.
        bnds_dtl_prch_add.DataSource = dt_prch_add
        adpt_dtl_prch_add.Fill(dt_prch_add)

        Try
            With frm_purchases_add
                .h_lbl_id.DataBindings.Add("Text", bnds_prch, "id_prch")
                .h_lbl_id_supp.DataBindings.Add("Text", bnds_prch, "id_supp")
                .h_lbl_id_ord.DataBindings.Add("Text", bnds_prch, "id_ord")
                .h_lbl_year.DataBindings.Add("Text", bnds_prch, "prch_year")
                ' The total is kept in a label. This form has no editable total field.
                .h_lbl_total.DataBindings.Add("Text", bnds_prch, "prch_total")

                .txt_1.DataBindings.Add("Text", bnds_prch, "prch_nb")
                .txt_date.DataBindings.Add("Text", bnds_prch, "prch_date")
                .txt_object.DataBindings.Add("Text", bnds_prch, "prch_object")
                .txt_instructions.DataBindings.Add("Text", bnds_prch, "prch_instr")
                .txt_due_date.DataBindings.Add("Text", bnds_prch, "prch_due_date")
                .txt_note.DataBindings.Add("Text", bnds_prch, "prch_note")

                ' List_orders: Unique dataview

                Dim data_view As DataView = ds_list.tbl_prch_ord_add.DefaultView
                ' ToTable(True, ...) keeps one row for each distinct ord_nb, id_ord and id_prch
                ' combination, taking the rows through the default view, including any filter set
                ' on it. For example, the rows (A1, 5, 9), (A1, 5, 9) and (A1, 5, 10) give two
                ' rows, so an order tied to two purchases appears twice in the list.
                Dim tb_uni_prch_add_ord As DataTable = data_view.ToTable(True,
                                                                         "ord_nb",
                                                                         "id_ord",
                                                                         "id_prch")
                ' lst_orders shows this detached copy rather than tbl_prch_ord_add, so rows
                ' reached through the list are not rows of ds_list. Each call gives a new binding
                ' source, as sub_lng_cat does: a closed form's list, which Mono never unbinds, keeps
                ' the previous copy (Mono's combo, its source's table swapped, reads its old rows
                ' with the new columns: "Column 'ord_nb' does not belong to table").
                bnds_prch_ord_add = New BindingSource(tb_uni_prch_add_ord, "")


                ' The list shows ord_nb and returns id_ord, read from the detached copy held by
                ' the new source.
                .lst_orders.DisplayMember = "ord_nb"
                .lst_orders.ValueMember = "id_ord"
                .lst_orders.DataSource = bnds_prch_ord_add

                .lst_suppliers.DisplayMember = "supplier"
                .lst_suppliers.ValueMember = "id_supp"
                .lst_suppliers.DataSource = bnds_prch_supp_add
                ' The supplier list is sorted by supplier name on its source.
                bnds_prch_supp_add.Sort = "supplier"


                ' dgv detail
                .col_id_ord.DataPropertyName = "id_ord"
                .col_id_prch.DataPropertyName = "id_prch"
                .col_id_supp.DataPropertyName = "id_supp"
                ' Only the three id columns are mapped by name here. The grid reads the detail
                ' table filled at the start of this sub.
                .h_dgv_prch.DataSource = bnds_dtl_prch_add

            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_prch_add", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try

    End Sub

#End Region


End Module
