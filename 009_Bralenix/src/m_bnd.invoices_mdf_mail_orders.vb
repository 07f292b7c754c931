' Wires the invoice-edit, mail, order and add-order forms to BindingSources that live outside
' these subs. Each Friend sub works through one form's controls. It adds Text bindings to fields,
' sets DisplayMember, ValueMember and DataSource on lists and combo columns, and sets
' DataPropertyName on grid columns before the grid gets its DataSource. Because the BindingSources
' are shared, a Sort set here also reorders every other control bound to the same source. The
' terms and supplier lists are built on each call from their adapters into local tables that get
' one extra row. Any exception is reported through msg.sub_msg_000 and sets gstr_error to "error";
' bindings added before the failure stay in place.
Imports System.Windows.Forms

Partial Module m_bnd

    'Invoices
    'Orders
    'Friend bnds_ord_year As BindingSource
    'Friend bnds_ord_frm As BindingSource

    'Address of the customer (delivery)
    'Address of the customer (Billing)
    'Friend bnds_faddr As BindingSource
    'Customer listing for current order/invoice
    'Customer listing
    'Contacts list
    'Friend bnds_cont As BindingSource
    'Contacts listing
    'Friend bnds_cont_listing As BindingSource
    'Detail of order/invoice
    ''' <summary>
    ''' This feeds dgv_detail_costs. Its rows are keyed by id_dtl_cst, not id_dtl.
    ''' </summary>
    'Friend bnds_dtl_cst As BindingSource
    'Supplier listing for purchases
    'Accounts listing
    'Vat listing
    'Terms adapter for terms list on forms estimates/orders/invoices
    'Supplier listing adapter
    'all suppliers list for mailing purpose
    'Friend bnds_supp_lst As BindingSource
    'all customers and suppliers list for mailing
    'Friend bnds_mail_cust_supp As BindingSource
    'personnal profil listing


#Region "BindingsInvoicesMDF"
    ''' <summary>
    ''' bindings sub for frm_invoices_mdf
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub sub_bnd_inv_mdf()
        ' Binding the same property of a control twice makes DataBindings.Add throw, so a second
        ' call on the same form instance ends in the Catch at the first duplicate; run this once
        ' per form instance.
        Try
            With frm_invoices_mdf
                'Invoice
                .h_lbl_id.DataBindings.Add("Text", bnds_inv, "id_inv")
                ' The h_lbl_ labels hold the current bnds_inv row's id_ and inv_ fields as text,
                ' so code reading them gets whatever row bnds_inv's Position points at.
                .h_lbl_id_cust.DataBindings.Add("Text", bnds_inv, "id_cust")
                .h_lbl_id_addr.DataBindings.Add("Text", bnds_inv, "id_addr")
                .h_lbl_id_faddr.DataBindings.Add("Text", bnds_inv, "id_faddr")
                .h_lbl_year.DataBindings.Add("Text", bnds_inv, "inv_year")
                .h_lbl_cur.DataBindings.Add("Text", bnds_inv, "inv_cur")
                .h_lbl_vat.DataBindings.Add("Text", bnds_inv, "inv_vat")
                .h_lbl_rate.DataBindings.Add("Text", bnds_inv, "inv_rate")
                .h_lbl_id_prs.DataBindings.Add("Text", bnds_inv, "id_prs")
                .h_lbl_id_acc.DataBindings.Add("Text", bnds_inv, "id_acc")
                .h_lbl_id_terms.DataBindings.Add("Text", bnds_inv, "id_terms")
                .h_lbl_flt.DataBindings.Add("Text", bnds_inv, "inv_flt")
                ' These text boxes edit the same current row as the labels; with the default
                ' update mode of Binding, a change is written into the row when the control
                ' validates.
                .txt_1.DataBindings.Add("Text", bnds_inv, "inv_nb")
                .txt_date.DataBindings.Add("Text", bnds_inv, "inv_date")
                .txt_paid.DataBindings.Add("Text", bnds_inv, "inv_paid")
                .txt_project.DataBindings.Add("Text", bnds_inv, "inv_project")
                .txt_refcust.DataBindings.Add("Text", bnds_inv, "inv_refcust")
                .txt_object.DataBindings.Add("Text", bnds_inv, "inv_object")
                .txt_term.DataBindings.Add("Text", bnds_inv, "inv_terms")
                .txt_totalht.DataBindings.Add("Text", bnds_inv, "inv_total")
                .txt_deposit.DataBindings.Add("Text", bnds_inv, "inv_deposit")
                .lbl_cur.DataBindings.Add("Text", bnds_inv, "inv_cur_issued")
                .txt_note.DataBindings.Add("Text", bnds_inv, "inv_note")

                'customer (the invoice's, as the invoice screen shows it: nothing puts bnds_cust on it)
                .txt_client.DataBindings.Add("Text", bnds_inv_frm, "cust_name")

                'address
                .h_id_addr.DataBindings.Add("Text", bnds_addr, "id_addr")
                ' Address and billing address come from bnds_addr and bnds_faddr, separate from
                ' bnds_inv; this sub does not tie their positions to the id_addr and id_faddr in
                ' the labels above.
                .txt_addr_1.DataBindings.Add("Text", bnds_addr, "addr_1")
                .txt_addr_2.DataBindings.Add("Text", bnds_addr, "addr_2")
                .txt_pcode.DataBindings.Add("Text", bnds_addr, "addr_pcode")
                .txt_city.DataBindings.Add("Text", bnds_addr, "addr_city")
                .txt_country.DataBindings.Add("Text", bnds_addr, "addr_country")

                'billing address
                .h_id_faddr.DataBindings.Add("Text", bnds_faddr, "id_faddr")
                .txt_faddr_1.DataBindings.Add("Text", bnds_faddr, "faddr_1")
                .txt_faddr_2.DataBindings.Add("Text", bnds_faddr, "faddr_2")
                .txt_fpcode.DataBindings.Add("Text", bnds_faddr, "faddr_pcode")
                .txt_fcity.DataBindings.Add("Text", bnds_faddr, "faddr_city")
                .txt_fcountry.DataBindings.Add("Text", bnds_faddr, "faddr_country")

                'vat
                .lst_vat.DisplayMember = "vat"
                ' DisplayMember and ValueMember are set before DataSource, so the list is filled
                ' once with the right members instead of being re-read as each member changes.
                .lst_vat.ValueMember = "id_vat"
                .lst_vat.DataSource = bnds_vat

                'terms
                Dim bnds_terms As New BindingSource
                ' The terms list gets its own BindingSource over a fresh table filled by
                ' adpt_terms on every call, so it shares no position or sort with other forms.
                Dim dts_terms As New ds_frm.tbl_termsDataTable
                bnds_terms.DataSource = dts_terms
                adpt_terms.Fill(dts_terms)
                ' Rows.Add("0") appends one row whose first column gets "0" (converted to that
                ' column's type) and whose other columns take their defaults, giving the combo one
                ' entry beyond the filled rows.
                dts_terms.Rows.Add("0")
                ' AcceptChanges turns the added row from Added to Unchanged, so if the table were
                ' passed to an adapter's Update this row would not be inserted.
                dts_terms.AcceptChanges()
                ' The display column name is built from gstr_lng: with gstr_lng = "EN" the combo
                ' shows column "terms_en".
                .lst_term.DisplayMember = "terms_" & gstr_lng.ToLower
                .lst_term.ValueMember = "id_terms"
                .lst_term.DataSource = bnds_terms
                ' The Sort is applied after the combo is bound; the view orders by id_terms, so
                ' the extra row takes its place by its own id_terms value.
                bnds_terms.Sort = "id_terms"

                'accounts
                .lst_acount.DisplayMember = "acc_name"
                .lst_acount.ValueMember = "id_acc"
                .lst_acount.DataSource = bnds_acc
                ' Sorting bnds_acc by acc_name reorders every control bound to that shared
                ' BindingSource, not just this combo; the same holds for bnds_prs below.
                bnds_acc.Sort = "acc_name"

                'profil
                .lst_profil.DisplayMember = "prs_profil"
                .lst_profil.ValueMember = "id_prs"
                .lst_profil.DataSource = bnds_prs
                bnds_prs.Sort = "prs_profil"

                'detail
                sub_lng_cat()
                ' Three combo columns take their items from bnds_dtl_cat, bnds_dtl_slng and
                ' bnds_dtl_tlng; the two language columns build the same lng_ display name from
                ' gstr_lng but read separate sources, so each keeps its own list position.
                .col_cat_lst.DisplayMember = "cat_" & gstr_lng.ToLower
                .col_cat_lst.ValueMember = "id_cat"
                .col_cat_lst.DataSource = bnds_dtl_cat
                .col_lng_s_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_s_lst.ValueMember = "id_lng"
                .col_lng_s_lst.DataSource = bnds_dtl_slng
                .col_lng_t_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_t_lst.ValueMember = "id_lng"
                .col_lng_t_lst.DataSource = bnds_dtl_tlng

                ' When DataSource is set at the end, the grid matches its columns to bnds_dtl
                ' fields by DataPropertyName; a name matching no field leaves that column empty,
                ' and with AutoGenerateColumns on, fields that no column names get columns of
                ' their own.
                .col_rate.DataPropertyName = "dtl_rate"
                .col_qty.DataPropertyName = "dtl_qty"
                .col_total.DataPropertyName = "dtl_total"
                .col_id_dtl.DataPropertyName = "id_dtl"
                .col_id_inv.DataPropertyName = "id_inv"
                .col_id_cat.DataPropertyName = "id_cat"
                .col_id_lng_s.DataPropertyName = "id_lng_s"
                .col_id_lng_t.DataPropertyName = "id_lng_t"
                .dgv_detail.DataSource = bnds_dtl
            End With
        Catch ex As Exception
            ' Err.Description here holds the message of the exception just caught.
            msg.sub_msg_000("m_bnd / sub_bnd_inv_add", Err.Description, gstr_appli)
            ' gstr_error is left as "error" for the caller to test; nothing here clears it on
            ' success, so it keeps any earlier value.
            gstr_error = "error"
        End Try
    End Sub
#End Region

#Region "BindingsMail"
    ''' <summary>
    ''' Fills frm_mail's grid from bnds_mail_cust_supp; sub_bnd_mail_supp rebinds the same grid and
    ''' columns to bnds_supp_lst, so whichever of the two runs last decides what the grid shows.
    ''' </summary>
    Friend Sub sub_bnd_mail()
        Try
            With frm_mail
                ' Only the first column's field differs between the two mail subs (cust_name here,
                ' name in the supplier one); the second reads "mail" in both.
                .dgv_list_col_1.DataPropertyName = "cust_name"
                .dgv_list_col_2.DataPropertyName = "mail"
                .dgv_list.DataSource = bnds_mail_cust_supp
                ' The Sort goes on the shared bnds_mail_cust_supp after the grid is bound, and the
                ' grid follows the re-sorted view.
                bnds_mail_cust_supp.Sort = "cust_name ASC"
            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_mail", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub

    Friend Sub sub_bnd_mail_supp()
        Try
            With frm_mail
                ' DataPropertyName is changed before the new DataSource, so the grid maps its two
                ' columns to name and mail when it switches lists.
                .dgv_list_col_1.DataPropertyName = "name"
                .dgv_list_col_2.DataPropertyName = "mail"
                .dgv_list.DataSource = bnds_supp_lst
                bnds_supp_lst.Sort = "name ASC"
            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_mail_supp", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
#End Region

#Region "BindingsOrdersMDF"
    ''' <summary>
    ''' bindings sub for frm_orders
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub sub_bnd_ord()
        ' Unlike the add form, almost every order field here reads from bnds_ord_frm: header,
        ' customer, both addresses and the contacts grid. One Position therefore drives nearly the
        ' whole screen. The duplicate-binding rule of the invoice sub applies here too.
        Try
            With frm_orders
                .h_lbl_cntm.DataBindings.Add("Text", bnds_ord, "ord_done_date")
                .h_lbl_id.DataBindings.Add("Text", bnds_ord_frm, "id_ord")
                .h_lbl_id_cust.DataBindings.Add("Text", bnds_ord_frm, "id_cust")
                .h_lbl_id_cont.DataBindings.Add("Text", bnds_ord_frm, "id_cont")
                .h_lbl_id_addr.DataBindings.Add("Text", bnds_ord_frm, "id_addr")
                .h_lbl_id_faddr.DataBindings.Add("Text", bnds_ord_frm, "id_faddr")
                .h_lbl_id_est.DataBindings.Add("Text", bnds_ord_frm, "id_est")
                .h_lbl_id_inv.DataBindings.Add("Text", bnds_ord_frm, "id_inv")
                .h_lbl_ord_faddr.DataBindings.Add("Text", bnds_ord_frm, "ord_faddr")
                .h_lbl_ord_year.DataBindings.Add("Text", bnds_ord_frm, "ord_year")
                .h_lbl_ord_curr.DataBindings.Add("Text", bnds_ord_frm, "ord_curr")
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
                ' lst_listing shows ord_nb and returns id_ord as SelectedValue; with "ord_nb DESC"
                ' the highest order number, in the column's own type order, comes first.
                .lst_listing.DisplayMember = "ord_nb"
                .lst_listing.ValueMember = "id_ord"
                .lst_listing.DataSource = bnds_ord_listing
                bnds_ord_listing.Sort = "ord_nb DESC"
                .lst_year.DisplayMember = "ord_year"
                ' lst_year sets no ValueMember, so its SelectedValue is the row item itself rather
                ' than a single field.
                .lst_year.DataSource = bnds_ord_year

                'customer
                .txt_client.DataBindings.Add("Text", bnds_ord_frm, "cust_name")

                'address
                .txt_addr_1.DataBindings.Add("Text", bnds_ord_frm, "addr_1")
                .txt_addr_2.DataBindings.Add("Text", bnds_ord_frm, "addr_2")
                .txt_pcode.DataBindings.Add("Text", bnds_ord_frm, "addr_pcode")
                .txt_city.DataBindings.Add("Text", bnds_ord_frm, "addr_city")
                .txt_country.DataBindings.Add("Text", bnds_ord_frm, "addr_country")

                'billing address
                .txt_faddr_1.DataBindings.Add("Text", bnds_ord_frm, "faddr_1")
                .txt_faddr_2.DataBindings.Add("Text", bnds_ord_frm, "faddr_2")
                .txt_fpcode.DataBindings.Add("Text", bnds_ord_frm, "faddr_pcode")
                .txt_fcity.DataBindings.Add("Text", bnds_ord_frm, "faddr_city")
                .txt_fcountry.DataBindings.Add("Text", bnds_ord_frm, "faddr_country")

                'Contacts
                .dgv_contacts_col_1.DataPropertyName = "cont_lname"
                .dgv_contacts_col_2.DataPropertyName = "cont_fname"
                .dgv_contacts_col_3.DataPropertyName = "cont_fnc"
                .dgv_contacts_col_4.DataPropertyName = "cont_phone"
                .dgv_contacts_col_5.DataPropertyName = "cont_mobile"
                .dgv_contacts_col_6.DataPropertyName = "cont_mail"
                .dgv_contacts_col_7.DataPropertyName = "cont_note"
                .dgv_contacts_col_id.DataPropertyName = "id_cont"
                ' The contacts grid shares bnds_ord_frm with the text boxes, so selecting a grid
                ' row moves that BindingSource's Position and every field on the form switches to
                ' the same row.
                .dgv_contacts.DataSource = bnds_ord_frm

                'detail
                sub_lng_cat()
                .col_cat_lst.DisplayMember = "cat_" & gstr_lng.ToLower
                .col_cat_lst.ValueMember = "id_cat"
                .col_cat_lst.DataSource = bnds_dtl_cat
                .col_lng_s_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_s_lst.ValueMember = "id_lng"
                .col_lng_s_lst.DataSource = bnds_dtl_slng
                .col_lng_t_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_lng_t_lst.ValueMember = "id_lng"
                .col_lng_t_lst.DataSource = bnds_dtl_tlng

                ' col_id_ord, col_id_inv and col_id_est all map onto bnds_dtl, so one detail row
                ' shows its order, invoice and estimate keys together; the invoice form maps only
                ' id_inv of these.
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

                'Detail purchases
                Dim bnds_supp As New BindingSource
                Dim dts_supp As New ds_lst.tbl_supp_listingDataTable
                bnds_supp.DataSource = dts_supp
                adpt_supp_listing.Fill(dts_supp)
                bnds_supp.AddNew()
                bnds_supp.EndEdit()
                bnds_supp.Sort = "name_supp"
                .col_cst_supp_lst.DisplayMember = "name_supp"
                .col_cst_supp_lst.ValueMember = "id_supp"
                .col_cst_supp_lst.DataSource = bnds_supp_listing

                ' The cost grid's category and language combo columns draw on the same three lists
                ' as the detail grid, so a change to those lists shows in both grids.
                .col_cst_cat_lst.DisplayMember = "cat_" & gstr_lng.ToLower
                .col_cst_cat_lst.ValueMember = "id_cat"
                .col_cst_cat_lst.DataSource = bnds_dtl_cat
                .col_cst_lng_s_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_cst_lng_s_lst.ValueMember = "id_lng"
                .col_cst_lng_s_lst.DataSource = bnds_dtl_slng
                .col_cst_lng_t_lst.DisplayMember = "lng_" & gstr_lng.ToLower
                .col_cst_lng_t_lst.ValueMember = "id_lng"
                .col_cst_lng_t_lst.DataSource = bnds_dtl_tlng

                ' Rate, quantity and total use the same dtl_ field names as the detail grid but
                ' come from bnds_dtl_cst, a separate source; the cost rows also carry id_prch and
                ' id_supp.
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
                .dgv_detail_costs.DataSource = bnds_dtl_cst

            End With
        Catch ex As Exception
            msg.sub_msg_000("m_bnd / sub_bnd_ord", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
#End Region

#Region "BindingsOrdersAdd"
    ''' <summary>
    ''' bindings sub for add orders
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub sub_bnd_ord_add()
        ' The add form binds order fields to bnds_ord and draws customers, addresses and contacts
        ' from separate sources. Choosing a customer therefore moves none of the address or
        ' contact sources through anything set up here.
        Try
            With frm_orders_add
                'Order
                .h_lbl_id.DataBindings.Add("Text", bnds_ord, "id_ord")
                .h_lbl_id_cust.DataBindings.Add("Text", bnds_ord, "id_cust")
                .h_lbl_id_cont.DataBindings.Add("Text", bnds_ord, "id_cont")
                .h_lbl_id_addr.DataBindings.Add("Text", bnds_ord, "id_addr")
                .h_lbl_id_faddr.DataBindings.Add("Text", bnds_ord, "id_faddr")
                .h_lbl_ord_faddr.DataBindings.Add("Text", bnds_ord, "ord_faddr")
                .h_lbl_id_inv.DataBindings.Add("Text", bnds_ord, "id_inv")
                .h_lbl_ord_year.DataBindings.Add("Text", bnds_ord, "ord_year")
                .h_lbl_ord_curr.DataBindings.Add("Text", bnds_ord, "ord_curr")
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

                .lst_customers.DisplayMember = "cust_name"
                ' lst_customers returns id_cust as SelectedValue; the Sort on the shared
                ' bnds_cust_listing orders names ascending for every control bound to it.
                .lst_customers.ValueMember = "id_cust"
                .lst_customers.DataSource = bnds_cust_listing
                bnds_cust_listing.Sort = "cust_name ASC"

                .h_id_addr.DataBindings.Add("Text", bnds_addr, "id_addr")
                .txt_addr_1.DataBindings.Add("Text", bnds_addr, "addr_1")
                .txt_addr_2.DataBindings.Add("Text", bnds_addr, "addr_2")
                .txt_pcode.DataBindings.Add("Text", bnds_addr, "addr_pcode")
                .txt_city.DataBindings.Add("Text", bnds_addr, "addr_city")
                .txt_country.DataBindings.Add("Text", bnds_addr, "addr_country")
                ' Sorting by id_addr DESC puts the highest id first, so at Position 0 the address
                ' boxes show that row.
                bnds_addr.Sort = "id_addr DESC"

                .h_id_faddr.DataBindings.Add("Text", bnds_faddr, "id_faddr")
                .txt_faddr_1.DataBindings.Add("Text", bnds_faddr, "faddr_1")
                .txt_faddr_2.DataBindings.Add("Text", bnds_faddr, "faddr_2")
                .txt_fpcode.DataBindings.Add("Text", bnds_faddr, "faddr_pcode")
                .txt_fcity.DataBindings.Add("Text", bnds_faddr, "faddr_city")
                .txt_fcountry.DataBindings.Add("Text", bnds_faddr, "faddr_country")
                ' Billing addresses get the same ordering by id_faddr, highest first.
                bnds_faddr.Sort = "id_faddr DESC"

                'Detail order 
                sub_lng_cat()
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

                'detail purchases
                Dim bnds_supp As New BindingSource
                ' A local BindingSource over a fresh supplier table filled by adpt_supp_listing
                ' gives this form's supplier combo its own list, position and sort.
                Dim dts_supp As New ds_lst.tbl_supp_listingDataTable
                bnds_supp.DataSource = dts_supp
                adpt_supp_listing.Fill(dts_supp)
                dts_supp.Rows.Add(0) ' Mono (a host fault): added through the BindingSource (AddNew), the blank row stayed last under the sort until the list was reset under a pick on a new line, which then took the blank (0 stored); added to the table before the sort, as Modify's list (sub_bnd_ord_mdf)
                ' In an ascending DataView sort, a row with no name_supp value comes before the
                ' named ones, unless the column supplies a default name.
                bnds_supp.Sort = "name_supp"

                .col_cst_supp_lst.DisplayMember = "name_supp"
                .col_cst_supp_lst.ValueMember = "id_supp"
                ' After this sub ends, the combo column's DataSource is the only reference left to
                ' the local bnds_supp, and it keeps the list alive with the form.
                .col_cst_supp_lst.DataSource = bnds_supp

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
                .dgv_detail_costs.DataSource = bnds_dtl_cst

                'contacts
                .lst_contacts.DisplayMember = "contact"
                ' lst_contacts lists bnds_cont_listing sorted by contact. The contacts grid below
                ' reads bnds_cont, another source, so a pick in the list does not move the grid
                ' through these bindings.
                .lst_contacts.ValueMember = "id_cont"
                .lst_contacts.DataSource = bnds_cont_listing
                bnds_cont_listing.Sort = "contact ASC"

                .dgv_contacts_col_1.DataPropertyName = "cont_lname"
                .dgv_contacts_col_2.DataPropertyName = "cont_fname"
                .dgv_contacts_col_3.DataPropertyName = "cont_fnc"
                .dgv_contacts_col_4.DataPropertyName = "cont_phone"
                .dgv_contacts_col_5.DataPropertyName = "cont_mobile"
                .dgv_contacts_col_6.DataPropertyName = "cont_mail"
                .dgv_contacts_col_7.DataPropertyName = "cont_note"
                .dgv_contacts_col_id.DataPropertyName = "id_cont"
                .dgv_contacts.DataSource = bnds_cont

            End With
        Catch ex As Exception
            ' The sub stops at the first error: controls bound before it keep their bindings, and
            ' controls after it get none.
            msg.sub_msg_000("m_bnd / sub_bnd_ord_add", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try
    End Sub
#End Region

End Module
