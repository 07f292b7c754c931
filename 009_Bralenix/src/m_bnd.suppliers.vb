' Wires the supplier screens to their data. Each of the four subs takes one form (browse, add,
' modify or per-customer) and maps its labels, text boxes and grid columns to fields of
' module-level BindingSources such as bnds_supp, bnds_addr, bnds_leg, bnds_bnk and the phone,
' mobile, fax, mail, contact and service sources. Each sub runs top to bottom inside a single Try.
' Single-record controls bind their Text to the current row, grids get their column
' DataPropertyName values before their DataSource, the language combo columns are set up right
' after sub_lng_cat runs, and the sorts come last. Because the binding sources are shared, the
' sort order left in them is the one set by whichever sub ran last. A failure is shown through
' msg.sub_msg_000 and flagged in gstr_error rather than thrown, so the caller carries on with a
' partly bound form.
Partial Module m_bnd

    'obj ds et bnds
    ''' <summary>
    ''' These BindingSources are module-wide and shared by the browse, add, modify and per-customer
    ''' supplier forms. Each bind sub attaches the same objects to its own form. So a Sort or
    ''' current position set through one form is what every other form bound to the same source
    ''' sees.
    ''' </summary>
    'Friend bnds_srv As BindingSource
    'Friend bnds_supp As BindingSource

#Region "supp_property"

    '-----------------------------------------------------------------------------------------------------
    '    
    '    CI : 
    '    CS : sub_bnd_supp
    '
    '-----------------------------------------------------------------------------------------------------
    Friend Sub sub_bnd_supp()

        ' Every step sits in one Try, so the first exception skips all later bindings and the
        ' closing sorts. DataBindings.Add throws when the control's Text property is already
        ' bound. Calling this sub a second time on the same form instance therefore fails on the
        ' first binding and leaves the earlier bindings as they were.
        Try
            With frm_suppliers
                'form
                .h_lbl_id.DataBindings.Add("Text", bnds_supp, "id_supp")
                .h_lbl_cat.DataBindings.Add("Text", bnds_supp, "supp_cat")
                ' The key labels each follow the current row of their own source, not of
                ' bnds_supp. h_lbl_id_addr shows the id_addr of the row the address boxes display.
                ' With address ids 3, 5 and 7 under the descending sort set at the end, a freshly
                ' positioned source shows 7.
                .h_lbl_id_addr.DataBindings.Add("Text", bnds_addr, "id_addr")
                .h_lbl_id_leg.DataBindings.Add("Text", bnds_leg, "id_leg")
                .h_lbl_id_bnk.DataBindings.Add("Text", bnds_bnk, "id_bnk")
                ' supp_rdate goes to a label here, so the date is shown but cannot be typed; the
                ' add and modify forms bind it to txt_rdate instead.
                .lbl_rdate.DataBindings.Add("Text", bnds_supp, "supp_rdate")
                .txt_1.DataBindings.Add("Text", bnds_supp, "supp_name")
                .txt_2.DataBindings.Add("Text", bnds_supp, "supp_compl")
                .lbl_txt_status.DataBindings.Add("Text", bnds_supp, "supp_status")
                .lbl_link_web.DataBindings.Add("Text", bnds_supp, "supp_web")
                .txt_note.DataBindings.Add("Text", bnds_supp, "supp_note")
                'lst
                ds.tbl_supp.DefaultView.Sort = "supp_name ASC, supp_compl ASC"
                ' DisplayMember and ValueMember are set before DataSource so the list fills once,
                ' with name_supp as the text and id_supp as SelectedValue. In the other order it
                ' would first fill using each item's ToString and then refill.
                .lst_listing.DisplayMember = "name_supp"
                .lst_listing.ValueMember = "id_supp"
                .lst_listing.DataSource = bnds_supp_listing
                ' The listing is ordered on name_supp alone, while the table's default view above
                ' orders on supp_name and then supp_compl. With two equal names and complements B
                ' and A, that view gives A then B, but this sort does not look at the complement.
                bnds_supp_listing.Sort = "name_supp ASC"
                'addr
                .txt_addr_1.DataBindings.Add("Text", bnds_addr, "addr_1")
                ' The address, legal and bank boxes each show a single row: the current row of
                ' their source. Typing in a box writes to that one row through the binding, not to
                ' every address, legal or bank row of the supplier.
                .txt_addr_2.DataBindings.Add("Text", bnds_addr, "addr_2")
                .txt_pcode.DataBindings.Add("Text", bnds_addr, "addr_pcode")
                .txt_city.DataBindings.Add("Text", bnds_addr, "addr_city")
                .txt_country.DataBindings.Add("Text", bnds_addr, "addr_country")
                'leg
                .txt_siret.DataBindings.Add("Text", bnds_leg, "leg_corpnb")
                .txt_vat.DataBindings.Add("Text", bnds_leg, "leg_vatnb")
                .txt_urssaf.DataBindings.Add("Text", bnds_leg, "leg_regnb")
                .txt_legal_note.DataBindings.Add("Text", bnds_leg, "leg_note")
                'bank
                .txt_bank_bank.DataBindings.Add("Text", bnds_bnk, "bnk_name")
                .txt_bank_acount.DataBindings.Add("Text", bnds_bnk, "bnk_account")
                .txt_bank_iban.DataBindings.Add("Text", bnds_bnk, "bnk_iban")
                .txt_bank_bic.DataBindings.Add("Text", bnds_bnk, "bnk_bic")
                .txt_bank_note.DataBindings.Add("Text", bnds_bnk, "bnk_note")
                'phone
                .dgv_phone_col_1.DataPropertyName = "phone"
                ' The phone grid maps only phone, phone_inf and the two key fields. Unlike on the
                ' add and modify forms, no id_phone column is mapped here.
                .dgv_phone_col_2.DataPropertyName = "phone_inf"
                .dgv_phone_col_id_cust.DataPropertyName = "id_cust"
                .dgv_phone_col_id_supp.DataPropertyName = "id_supp"
                ' The grid gets its source only after its columns are mapped, so its first read of
                ' bnds_phone finds each field already tied to a designer column. A field with no
                ' mapped column may still get an extra generated column if the grid's
                ' AutoGenerateColumns is on.
                .dgv_phone.DataSource = bnds_phone
                'mobil
                .dgv_mobil_col_1.DataPropertyName = "mobil"
                ' The mobile, fax and mail grids repeat the phone pattern: a value field, its _inf
                ' field and both key fields, with the DataSource assigned last.
                .dgv_mobil_col_2.DataPropertyName = "mobil_inf"
                .dgv_mobil_col_id_cust.DataPropertyName = "id_cust"
                .dgv_mobil_col_id_supp.DataPropertyName = "id_supp"
                .dgv_mobil.DataSource = bnds_mobil
                'fax
                .dgv_fax_col_1.DataPropertyName = "fax"
                .dgv_fax_col_2.DataPropertyName = "fax_inf"
                .dgv_fax_col_id_cust.DataPropertyName = "id_cust"
                .dgv_fax_col_id_supp.DataPropertyName = "id_supp"
                .dgv_fax.DataSource = bnds_fax
                'mail
                .dgv_mail_col_1.DataPropertyName = "mail"
                .dgv_mail_col_2.DataPropertyName = "mail_inf"
                .dgv_mail_col_id_cust.DataPropertyName = "id_cust"
                .dgv_mail_col_id_supp.DataPropertyName = "id_supp"
                .dgv_mail.DataSource = bnds_mail
                'contact
                .dgv_contacts_col_1.DataPropertyName = "cont_lname"
                ' Contacts map seven visible fields plus id_cont and both key fields. bnds_cont is
                ' sorted by last name and then first name at the end, so rows (B, A), (A, C), (A,
                ' B) list as A B, A C, B A.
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
                'services
                sub_lng_cat()
                ' sub_lng_cat is called at this point in each of the four subs, before the combo
                ' columns are pointed at bnds_dtl_slng. The shown field name is built from
                ' gstr_lng at run time: "Ab" gives "lng_ab". The display therefore relies on the
                ' source having a column of that name, while the value stored is id_lng.
                .dgv_services_col_1.DisplayMember = "lng_" & gstr_lng.ToLower
                .dgv_services_col_1.ValueMember = "id_lng"
                .dgv_services_col_1.DataSource = bnds_dtl_slng
                .dgv_services_col_2.DisplayMember = "lng_" & gstr_lng.ToLower
                .dgv_services_col_2.ValueMember = "id_lng"
                ' Both combo columns share bnds_dtl_slng, so they offer the same list of id_lng
                ' choices.
                .dgv_services_col_2.DataSource = bnds_dtl_slng
                .dgv_services_col_3.DataPropertyName = "srv_word"
                .dgv_services_col_4.DataPropertyName = "srv_page"
                .dgv_services_col_5.DataPropertyName = "srv_proof"
                .dgv_services_col_6.DataPropertyName = "srv_mini"
                .dgv_services_col_7.DataPropertyName = "srv_hour"
                .dgv_services_col_8.DataPropertyName = "srv_day"
                .dgv_services_col_9.DataPropertyName = "srv_cons"
                .dgv_services_col_10.DataPropertyName = "srv_sim"
                .dgv_services_col_11.DataPropertyName = "srv_judge"
                .dgv_services_col_12.DataPropertyName = "srv_qlt"
                .dgv_services_col_13.DataPropertyName = "srv_note"
                ' The row id, supplier key, srv_id_slng and srv_id_tlng each get their own column,
                ' separate from the two combo columns above.
                .dgv_services_col_id.DataPropertyName = "id_srv"
                .dgv_services_col_id_supp.DataPropertyName = "id_supp"
                .dgv_services_col_id_slng.DataPropertyName = "srv_id_slng"
                .dgv_services_col_id_tlng.DataPropertyName = "srv_id_tlng"
                ' None of the four subs sets a sort on bnds_srv, so service rows keep whatever
                ' order that source already has.
                .dgv_services.DataSource = bnds_srv
                'bnds sort
                bnds_addr.Sort = "id_addr DESC"
                ' The sorts run after every control is bound. With ids 3, 7 and 5, the descending
                ' id sorts put 7 at position 0, where a freshly bound source starts, so the
                ' single-row address, legal and bank boxes open on the highest id. The add and
                ' modify subs set these same sources to ascending, and the last sub to run decides
                ' the order every bound form sees.
                bnds_cont.Sort = "cont_lname ASC, cont_fname ASC"
                bnds_leg.Sort = "id_leg DESC"
                bnds_bnk.Sort = "id_bnk DESC"
            End With

        Catch ex As Exception
            ' Err.Description carries the caught exception's message. It is shown with this sub's
            ' name as the source, and the exception is not rethrown.
            msg.sub_msg_000("m_bnd / sub_bnd_supp", Err.Description, gstr_appli)
            ' The flag is set to "error" for later code to read. Nothing in this module resets it.
            gstr_error = "error"
        End Try

    End Sub
    '-----------------------------------------------------------------------------------------------------
    '    
    '    CI : Add
    '    CS : sub_bnd_supp_add
    '
    '-----------------------------------------------------------------------------------------------------
    Friend Sub sub_bnd_supp_add()
        ' This sub has the same one-pass structure as sub_bnd_supp, but every sub-record,
        ' including address, legal and bank, appears as a grid of all rows rather than text boxes
        ' tied to one current row. Each grid also maps its own row id (id_addr, id_phone, id_leg
        ' and so on).
        Try
            With frm_suppliers_add
                'form
                .h_lbl_id.DataBindings.Add("Text", bnds_supp, "id_supp")
                .h_lbl_cat.DataBindings.Add("Text", bnds_supp, "supp_cat")
                ' supp_rdate is bound to a text box here, so the date can be typed, unlike the
                ' label on the browse form.
                .txt_rdate.DataBindings.Add("Text", bnds_supp, "supp_rdate")
                .txt_1.DataBindings.Add("Text", bnds_supp, "supp_name")
                .txt_2.DataBindings.Add("Text", bnds_supp, "supp_compl")
                .lbl_txt_status.DataBindings.Add("Text", bnds_supp, "supp_status")
                .lbl_link_web.DataBindings.Add("Text", bnds_supp, "supp_web")
                .txt_note.DataBindings.Add("Text", bnds_supp, "supp_note")
                ' All four subs set the same default-view sort, so which one runs last makes no
                ' difference to it. This form has no listing control to bind.
                ds.tbl_supp.DefaultView.Sort = "supp_name ASC, supp_compl ASC"
                'addr
                .addr_1.DataPropertyName = "addr_1"
                ' The address grid maps id_addr and both key fields alongside the visible fields,
                ' so each grid row carries its own id and its owner keys.
                .addr_2.DataPropertyName = "addr_2"
                .addr_pcode.DataPropertyName = "addr_pcode"
                .addr_city.DataPropertyName = "addr_city"
                .addr_country.DataPropertyName = "addr_country"
                .addr_id.DataPropertyName = "id_addr"
                .addr_id_cust.DataPropertyName = "id_cust"
                .addr_id_supp.DataPropertyName = "id_supp"
                .dgv_addr.DataSource = bnds_addr
                'phone
                .dgv_phone_col_1.DataPropertyName = "phone"
                .dgv_phone_col_2.DataPropertyName = "phone_inf"
                .dgv_phone_col_id_cust.DataPropertyName = "id_cust"
                .dgv_phone_col_id_supp.DataPropertyName = "id_supp"
                ' id_phone is mapped here and on the modify form, but not on the browse or
                ' per-customer forms.
                .dgv_phone_col_id.DataPropertyName = "id_phone"
                .dgv_phone.DataSource = bnds_phone
                'mobil
                .dgv_mobil_col_1.DataPropertyName = "mobil"
                .dgv_mobil_col_2.DataPropertyName = "mobil_inf"
                .dgv_mobil_col_id_cust.DataPropertyName = "id_cust"
                .dgv_mobil_col_id_supp.DataPropertyName = "id_supp"
                .dgv_mobil_col_id.DataPropertyName = "id_mobil"
                .dgv_mobil.DataSource = bnds_mobil
                'fax
                .dgv_fax_col_1.DataPropertyName = "fax"
                .dgv_fax_col_2.DataPropertyName = "fax_inf"
                .dgv_fax_col_id_cust.DataPropertyName = "id_cust"
                .dgv_fax_col_id_supp.DataPropertyName = "id_supp"
                .dgv_fax_col_id.DataPropertyName = "id_fax"
                .dgv_fax.DataSource = bnds_fax
                'mail
                .dgv_mail_col_1.DataPropertyName = "mail"
                .dgv_mail_col_2.DataPropertyName = "mail_inf"
                .dgv_mail_col_id_cust.DataPropertyName = "id_cust"
                .dgv_mail_col_id_supp.DataPropertyName = "id_supp"
                .dgv_mail_col_id.DataPropertyName = "id_mail"
                .dgv_mail.DataSource = bnds_mail
                'contact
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
                'leg
                .leg_corpnb.DataPropertyName = "leg_corpnb"
                ' Legal and bank data are grids here rather than the single-row text boxes of the
                ' browse form. id_leg and id_bnk are mapped so each row keeps its key.
                .leg_vatnb.DataPropertyName = "leg_vatnb"
                .leg_regnb.DataPropertyName = "leg_regnb"
                .leg_note.DataPropertyName = "leg_note"
                .leg_id_leg.DataPropertyName = "id_leg"
                .leg_id_cust.DataPropertyName = "id_cust"
                .leg_id_supp.DataPropertyName = "id_supp"
                .dgv_leg.DataSource = bnds_leg
                'bnk
                .bnk_name.DataPropertyName = "bnk_name"
                .bnk_account.DataPropertyName = "bnk_account"
                .bnk_iban.DataPropertyName = "bnk_iban"
                .bnk_bic.DataPropertyName = "bnk_bic"
                .bnk_note.DataPropertyName = "bnk_note"
                .bnk_id.DataPropertyName = "id_bnk"
                .bnk_id_cust.DataPropertyName = "id_cust"
                .bnk_id_supp.DataPropertyName = "id_supp"
                .dgv_bnk.DataSource = bnds_bnk
                'services
                sub_lng_cat()
                ' The combo setup matches sub_bnd_supp. gstr_lng is read now, so a later change to
                ' it does not alter the DisplayMember of columns already bound.
                .dgv_services_col_1.DisplayMember = "lng_" & gstr_lng.ToLower
                .dgv_services_col_1.ValueMember = "id_lng"
                .dgv_services_col_1.DataSource = bnds_dtl_slng
                .dgv_services_col_2.DisplayMember = "lng_" & gstr_lng.ToLower
                .dgv_services_col_2.ValueMember = "id_lng"
                .dgv_services_col_2.DataSource = bnds_dtl_slng
                .dgv_services_col_3.DataPropertyName = "srv_word"
                .dgv_services_col_4.DataPropertyName = "srv_page"
                .dgv_services_col_5.DataPropertyName = "srv_proof"
                .dgv_services_col_6.DataPropertyName = "srv_mini"
                .dgv_services_col_7.DataPropertyName = "srv_hour"
                .dgv_services_col_8.DataPropertyName = "srv_day"
                .dgv_services_col_9.DataPropertyName = "srv_cons"
                .dgv_services_col_10.DataPropertyName = "srv_sim"
                .dgv_services_col_11.DataPropertyName = "srv_judge"
                .dgv_services_col_12.DataPropertyName = "srv_qlt"
                .dgv_services_col_13.DataPropertyName = "srv_note"
                .dgv_services_col_id.DataPropertyName = "id_srv"
                .dgv_services_col_id_supp.DataPropertyName = "id_supp"
                .dgv_services_col_id_slng.DataPropertyName = "srv_id_slng"
                .dgv_services_col_id_tlng.DataPropertyName = "srv_id_tlng"
                .dgv_services.DataSource = bnds_srv
                'bnds sort
                bnds_addr.Sort = "id_addr ASC"
                ' The ascending id sorts list grid rows lowest id first, for example 3, 5, 7.
                ' bnds_addr, bnds_leg and bnds_bnk are the objects the browse form also uses, so
                ' running this sub after sub_bnd_supp changes which row sits at position 0 there
                ' too.
                bnds_cont.Sort = "cont_lname ASC, cont_fname ASC"
                bnds_leg.Sort = "id_leg ASC"
                bnds_bnk.Sort = "id_bnk ASC"
            End With

        Catch ex As Exception
            ' Failure handling matches sub_bnd_supp, with this sub's name passed as the source of
            ' the message.
            msg.sub_msg_000("m_bnd / sub_bnd_supp_add", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try

    End Sub
    ''' <summary>
    ''' This sub must run once per form instance. A second call on the same frm_suppliers_mdf throws
    ''' on the first DataBindings.Add because h_lbl_id's Text is already bound, and the catch then
    ''' skips every later step, including the sorts.
    ''' </summary>
    Friend Sub sub_bnd_supp_mdf()

        ' Binds frm_suppliers_mdf with the same mappings and sorts as sub_bnd_supp_add, but the
        ' legal form and web address go to this form's boxes (txt_status, txt_link_web), the ones
        ' typed into. The two lists match line for line, so a column or field changed in one needs
        ' the same change in the other.
        Try
            With frm_suppliers_mdf
                'form
                .h_lbl_id.DataBindings.Add("Text", bnds_supp, "id_supp")
                .h_lbl_cat.DataBindings.Add("Text", bnds_supp, "supp_cat")
                .txt_rdate.DataBindings.Add("Text", bnds_supp, "supp_rdate")
                .txt_1.DataBindings.Add("Text", bnds_supp, "supp_name")
                .txt_2.DataBindings.Add("Text", bnds_supp, "supp_compl")
                ' Edits typed into txt_status and txt_link_web are written back to the current
                ' bnds_supp row when the binding pushes the value, which by default happens when
                ' the control is validated.
                .txt_status.DataBindings.Add("Text", bnds_supp, "supp_status")
                .txt_link_web.DataBindings.Add("Text", bnds_supp, "supp_web")
                .txt_note.DataBindings.Add("Text", bnds_supp, "supp_note")
                ds.tbl_supp.DefaultView.Sort = "supp_name ASC, supp_compl ASC"
                'addr
                .addr_1.DataPropertyName = "addr_1"
                .addr_2.DataPropertyName = "addr_2"
                .addr_pcode.DataPropertyName = "addr_pcode"
                .addr_city.DataPropertyName = "addr_city"
                .addr_country.DataPropertyName = "addr_country"
                .addr_id.DataPropertyName = "id_addr"
                .addr_id_cust.DataPropertyName = "id_cust"
                .addr_id_supp.DataPropertyName = "id_supp"
                .dgv_addr.DataSource = bnds_addr
                'phone
                .dgv_phone_col_1.DataPropertyName = "phone"
                .dgv_phone_col_2.DataPropertyName = "phone_inf"
                .dgv_phone_col_id_cust.DataPropertyName = "id_cust"
                .dgv_phone_col_id_supp.DataPropertyName = "id_supp"
                .dgv_phone_col_id.DataPropertyName = "id_phone"
                .dgv_phone.DataSource = bnds_phone
                'mobil
                .dgv_mobil_col_1.DataPropertyName = "mobil"
                .dgv_mobil_col_2.DataPropertyName = "mobil_inf"
                .dgv_mobil_col_id_cust.DataPropertyName = "id_cust"
                .dgv_mobil_col_id_supp.DataPropertyName = "id_supp"
                .dgv_mobil_col_id.DataPropertyName = "id_mobil"
                .dgv_mobil.DataSource = bnds_mobil
                'fax
                .dgv_fax_col_1.DataPropertyName = "fax"
                .dgv_fax_col_2.DataPropertyName = "fax_inf"
                .dgv_fax_col_id_cust.DataPropertyName = "id_cust"
                .dgv_fax_col_id_supp.DataPropertyName = "id_supp"
                .dgv_fax_col_id.DataPropertyName = "id_fax"
                .dgv_fax.DataSource = bnds_fax
                'mail
                .dgv_mail_col_1.DataPropertyName = "mail"
                .dgv_mail_col_2.DataPropertyName = "mail_inf"
                .dgv_mail_col_id_cust.DataPropertyName = "id_cust"
                .dgv_mail_col_id_supp.DataPropertyName = "id_supp"
                .dgv_mail_col_id.DataPropertyName = "id_mail"
                .dgv_mail.DataSource = bnds_mail
                'contact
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
                'leg
                .leg_corpnb.DataPropertyName = "leg_corpnb"
                .leg_vatnb.DataPropertyName = "leg_vatnb"
                .leg_regnb.DataPropertyName = "leg_regnb"
                .leg_note.DataPropertyName = "leg_note"
                .leg_id_leg.DataPropertyName = "id_leg"
                .leg_id_cust.DataPropertyName = "id_cust"
                .leg_id_supp.DataPropertyName = "id_supp"
                .dgv_leg.DataSource = bnds_leg
                'bnk
                .bnk_name.DataPropertyName = "bnk_name"
                .bnk_account.DataPropertyName = "bnk_account"
                .bnk_iban.DataPropertyName = "bnk_iban"
                .bnk_bic.DataPropertyName = "bnk_bic"
                .bnk_note.DataPropertyName = "bnk_note"
                .bnk_id.DataPropertyName = "id_bnk"
                .bnk_id_cust.DataPropertyName = "id_cust"
                .bnk_id_supp.DataPropertyName = "id_supp"
                .dgv_bnk.DataSource = bnds_bnk
                'services
                sub_lng_cat()
                .dgv_services_col_1.DisplayMember = "lng_" & gstr_lng.ToLower
                .dgv_services_col_1.ValueMember = "id_lng"
                .dgv_services_col_1.DataSource = bnds_dtl_slng
                .dgv_services_col_2.DisplayMember = "lng_" & gstr_lng.ToLower
                .dgv_services_col_2.ValueMember = "id_lng"
                .dgv_services_col_2.DataSource = bnds_dtl_slng
                .dgv_services_col_3.DataPropertyName = "srv_word"
                .dgv_services_col_4.DataPropertyName = "srv_page"
                .dgv_services_col_5.DataPropertyName = "srv_proof"
                .dgv_services_col_6.DataPropertyName = "srv_mini"
                .dgv_services_col_7.DataPropertyName = "srv_hour"
                .dgv_services_col_8.DataPropertyName = "srv_day"
                .dgv_services_col_9.DataPropertyName = "srv_cons"
                .dgv_services_col_10.DataPropertyName = "srv_sim"
                .dgv_services_col_11.DataPropertyName = "srv_judge"
                .dgv_services_col_12.DataPropertyName = "srv_qlt"
                .dgv_services_col_13.DataPropertyName = "srv_note"
                .dgv_services_col_id.DataPropertyName = "id_srv"
                .dgv_services_col_id_supp.DataPropertyName = "id_supp"
                .dgv_services_col_id_slng.DataPropertyName = "srv_id_slng"
                .dgv_services_col_id_tlng.DataPropertyName = "srv_id_tlng"
                .dgv_services.DataSource = bnds_srv
                'bnds sort
                bnds_addr.Sort = "id_addr ASC"
                bnds_cont.Sort = "cont_lname ASC, cont_fname ASC"
                bnds_leg.Sort = "id_leg ASC"
                bnds_bnk.Sort = "id_bnk ASC"
            End With

        Catch ex As Exception
            ' The error is reported under this sub's own name, so the message tells which form
            ' failed to bind.
            msg.sub_msg_000("m_bnd / sub_bnd_supp_mdf", Err.Description, gstr_appli)
            gstr_error = "error"
        End Try

    End Sub
    '-----------------------------------------------------------------------------------------------------
    '    
    '    CI : cust
    '    CS : sub_bnd_supp_cst
    '
    '-----------------------------------------------------------------------------------------------------
    Friend Sub sub_bnd_supp_cst()

        ' Binds frm_suppliers_cst the way sub_bnd_supp binds the browse form, with two
        ' differences: supp_cat goes to h_lbl_direct, and there is no listing control, so the list
        ' section only sets the default-view sort.
        Try
            With frm_suppliers_cst
                'form
                .h_lbl_id.DataBindings.Add("Text", bnds_supp, "id_supp")
                .h_lbl_direct.DataBindings.Add("Text", bnds_supp, "supp_cat")
                .h_lbl_id_addr.DataBindings.Add("Text", bnds_addr, "id_addr")
                .h_lbl_id_leg.DataBindings.Add("Text", bnds_leg, "id_leg")
                .h_lbl_id_bnk.DataBindings.Add("Text", bnds_bnk, "id_bnk")
                .lbl_rdate.DataBindings.Add("Text", bnds_supp, "supp_rdate")
                .txt_1.DataBindings.Add("Text", bnds_supp, "supp_name")
                .txt_2.DataBindings.Add("Text", bnds_supp, "supp_compl")
                .lbl_txt_status.DataBindings.Add("Text", bnds_supp, "supp_status")
                .lbl_link_web.DataBindings.Add("Text", bnds_supp, "supp_web")
                .txt_note.DataBindings.Add("Text", bnds_supp, "supp_note")
                'lst
                ds.tbl_supp.DefaultView.Sort = "supp_name ASC, supp_compl ASC"
                'addr
                .txt_addr_1.DataBindings.Add("Text", bnds_addr, "addr_1")
                ' As on the browse form, the address, legal and bank boxes show only the current
                ' row of each source, and their key labels above follow that same row.
                .txt_addr_2.DataBindings.Add("Text", bnds_addr, "addr_2")
                .txt_pcode.DataBindings.Add("Text", bnds_addr, "addr_pcode")
                .txt_city.DataBindings.Add("Text", bnds_addr, "addr_city")
                .txt_country.DataBindings.Add("Text", bnds_addr, "addr_country")
                'leg
                .txt_siret.DataBindings.Add("Text", bnds_leg, "leg_corpnb")
                .txt_vat.DataBindings.Add("Text", bnds_leg, "leg_vatnb")
                .txt_urssaf.DataBindings.Add("Text", bnds_leg, "leg_regnb")
                .txt_legal_note.DataBindings.Add("Text", bnds_leg, "leg_note")
                'bank
                .txt_bank_bank.DataBindings.Add("Text", bnds_bnk, "bnk_name")
                .txt_bank_acount.DataBindings.Add("Text", bnds_bnk, "bnk_account")
                .txt_bank_iban.DataBindings.Add("Text", bnds_bnk, "bnk_iban")
                .txt_bank_bic.DataBindings.Add("Text", bnds_bnk, "bnk_bic")
                .txt_bank_note.DataBindings.Add("Text", bnds_bnk, "bnk_note")
                'phone
                .dgv_phone_col_1.DataPropertyName = "phone"
                .dgv_phone_col_2.DataPropertyName = "phone_inf"
                .dgv_phone_col_id_cust.DataPropertyName = "id_cust"
                .dgv_phone_col_id_supp.DataPropertyName = "id_supp"
                ' As on the browse form, the contact-channel grids here map no row id column.
                .dgv_phone.DataSource = bnds_phone
                'mobil
                .dgv_mobil_col_1.DataPropertyName = "mobil"
                .dgv_mobil_col_2.DataPropertyName = "mobil_inf"
                .dgv_mobil_col_id_cust.DataPropertyName = "id_cust"
                .dgv_mobil_col_id_supp.DataPropertyName = "id_supp"
                .dgv_mobil.DataSource = bnds_mobil
                'fax
                .dgv_fax_col_1.DataPropertyName = "fax"
                .dgv_fax_col_2.DataPropertyName = "fax_inf"
                .dgv_fax_col_id_cust.DataPropertyName = "id_cust"
                .dgv_fax_col_id_supp.DataPropertyName = "id_supp"
                .dgv_fax.DataSource = bnds_fax
                'mail
                .dgv_mail_col_1.DataPropertyName = "mail"
                .dgv_mail_col_2.DataPropertyName = "mail_inf"
                .dgv_mail_col_id_cust.DataPropertyName = "id_cust"
                .dgv_mail_col_id_supp.DataPropertyName = "id_supp"
                .dgv_mail.DataSource = bnds_mail
                'contact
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
                'services
                sub_lng_cat()
                .dgv_services_col_1.DisplayMember = "lng_" & gstr_lng.ToLower
                .dgv_services_col_1.ValueMember = "id_lng"
                .dgv_services_col_1.DataSource = bnds_dtl_slng
                .dgv_services_col_2.DisplayMember = "lng_" & gstr_lng.ToLower
                .dgv_services_col_2.ValueMember = "id_lng"
                .dgv_services_col_2.DataSource = bnds_dtl_slng
                .dgv_services_col_3.DataPropertyName = "srv_word"
                .dgv_services_col_4.DataPropertyName = "srv_page"
                .dgv_services_col_5.DataPropertyName = "srv_proof"
                .dgv_services_col_6.DataPropertyName = "srv_mini"
                .dgv_services_col_7.DataPropertyName = "srv_hour"
                .dgv_services_col_8.DataPropertyName = "srv_day"
                .dgv_services_col_9.DataPropertyName = "srv_cons"
                .dgv_services_col_10.DataPropertyName = "srv_sim"
                .dgv_services_col_11.DataPropertyName = "srv_judge"
                .dgv_services_col_12.DataPropertyName = "srv_qlt"
                .dgv_services_col_13.DataPropertyName = "srv_note"
                .dgv_services_col_id.DataPropertyName = "id_srv"
                .dgv_services_col_id_supp.DataPropertyName = "id_supp"
                .dgv_services_col_id_slng.DataPropertyName = "srv_id_slng"
                .dgv_services_col_id_tlng.DataPropertyName = "srv_id_tlng"
                .dgv_services.DataSource = bnds_srv
                'bnds sort
                bnds_addr.Sort = "id_addr DESC"
                ' These descending id sorts match sub_bnd_supp, so this form and the browse form
                ' agree. Running this sub after the add or modify sub reverses those forms' grids
                ' to highest id first.
                bnds_cont.Sort = "cont_lname ASC, cont_fname ASC"
                bnds_leg.Sort = "id_leg DESC"
                bnds_bnk.Sort = "id_bnk DESC"
            End With

        Catch ex As Exception
            ' An error is reported with this sub's name, and the message is shown rather than
            ' rethrown.
            msg.sub_msg_000("m_bnd / sub_bnd_supp_cst", Err.Description, gstr_appli)
            ' The same shared flag is set as in the other three subs, so a caller cannot tell from
            ' it alone which bind sub failed.
            gstr_error = "error"
        End Try

    End Sub

#End Region

End Module
