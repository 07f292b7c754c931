''' <summary>
''' Sets fixed character limits on the text boxes and grid columns of the application's table forms,
''' document forms (estimates, invoices, orders, purchases), profile forms and customer and supplier
''' forms. Each sub opens one form in a With block and assigns limits, mostly as literal constants,
''' so calling a sub again gives the same result. Apart from the table subs, the subs come in add
''' and modify pairs that repeat the same numbers, so a limit changed in one sub has to be changed
''' in its partner by hand. These limits only stop further typing by the user: text already in a
''' control is not shortened, so a sub has to run before the user edits the form.
''' </summary>
Module m_maxlgt

#Region " MAX_LENGHT"

    ''' <summary>
    ''' Both grid columns take at most 30 typed characters; MaxInputLength limits only editing in a
    ''' cell, so values put into the grid by code are not cut to 30.
    ''' </summary>
    Friend Sub sub_maxlgt_lng()
        With frm_tbl_lng
            .dgv_list_col_1.MaxInputLength = 30
            .dgv_list_col_2.MaxInputLength = 30
        End With
    End Sub

    ''' <summary>
    ''' Same two-column pattern as the other table forms, with 50 characters per column.
    ''' </summary>
    Friend Sub sub_maxlgt_leg()
        With frm_tbl_leg
            .dgv_list_col_1.MaxInputLength = 50
            .dgv_list_col_2.MaxInputLength = 50
        End With
    End Sub

    ''' <summary>
    ''' Uses the same 30 as sub_maxlgt_lng, but the two subs hold separate constants, so changing
    ''' one does not change the other.
    ''' </summary>
    Friend Sub sub_maxlgt_cat()
        With frm_tbl_cat
            .dgv_list_col_1.MaxInputLength = 30
            .dgv_list_col_2.MaxInputLength = 30
        End With
    End Sub

    ''' <summary>
    ''' The widest table limits, at 100 characters in both columns.
    ''' </summary>
    Friend Sub sub_maxlgt_vat_except()
        With frm_tbl_vat_except
            .dgv_list_col_1.MaxInputLength = 100
            .dgv_list_col_2.MaxInputLength = 100
        End With
    End Sub

    ''' <summary>
    ''' Only the first column gets a limit here, 3 characters; no other column of this grid is
    ''' touched.
    ''' </summary>
    Friend Sub sub_maxlgt_cur()
        With frm_tbl_cur
            .dgv_list_col_1.MaxInputLength = 3
        End With
    End Sub

    ''' <summary>
    ''' A single column capped at 6 characters; this caps the length of what is typed but does not
    ''' check what kind of characters they are.
    ''' </summary>
    Friend Sub sub_maxlgt_vat()
        With frm_tbl_vat_rate
            .dgv_list_col_1.MaxInputLength = 6
        End With
    End Sub

    Friend Sub sub_maxlgt_terms()
        With frm_tbl_terms
            .dgv_list_col_1.MaxInputLength = 50
            .dgv_list_col_2.MaxInputLength = 50
        End With
    End Sub

    ''' <summary>
    ''' Mixed widths: the first and fourth columns take 20 characters and the middle two take 50.
    ''' </summary>
    Friend Sub sub_maxlgt_acc()
        With frm_tbl_acc
            .dgv_list_col_1.MaxInputLength = 20
            .dgv_list_col_2.MaxInputLength = 50
            .dgv_list_col_3.MaxInputLength = 50
            .dgv_list_col_4.MaxInputLength = 20
        End With
    End Sub

    ''' <summary>
    ''' The estimate add and modify subs set the same eight limits. If the modify form had a smaller
    ''' limit, a longer saved value would still show there, but the user could not type more into
    ''' it.
    ''' </summary>
    Friend Sub sub_maxlgt_est_add()
        With frm_estimates_add
            .txt_1.MaxLength = 12 'Reference
            .txt_date.MaxLength = 15 'Date
            .txt_object.MaxLength = 200 'Object
            ' The due date here allows 50 characters, but the order and purchase forms allow only
            ' 15 for theirs, so the document forms do not share one set of limits.
            .txt_due_date.MaxLength = 50 'Due Date
            .txt_comment.MaxLength = 100
            .txt_note.MaxLength = 500
            .txt_customer.MaxLength = 50
            .txt_contact.MaxLength = 50
        End With
    End Sub

    ''' <summary>
    ''' Same values as the estimate add sub, one for one.
    ''' </summary>
    Friend Sub sub_maxlgt_est_mdf()
        With frm_estimates_mdf
            .txt_1.MaxLength = 12 'Reference
            .txt_date.MaxLength = 15 'Date
            .txt_object.MaxLength = 200 'Object
            .txt_due_date.MaxLength = 50 'Due Date
            .txt_comment.MaxLength = 100
            .txt_note.MaxLength = 500
            .txt_customer.MaxLength = 50
            .txt_contact.MaxLength = 50
        End With
    End Sub


    ''' <summary>
    ''' The invoice reference shares the 12-character limit of estimates and orders, and the
    ''' customer reference allows 200.
    ''' </summary>
    Friend Sub sub_maxlgt_inv_add()
        With frm_invoices_add
            .txt_1.MaxLength = 12 'Reference
            .txt_date.MaxLength = 15 'Date
            .txt_project.MaxLength = 50 'Project
            .txt_refcust.MaxLength = 200 'Ref. Customer
            .txt_object.MaxLength = 200 'Object
            ' The add form names its terms control lst_term, while the modify form uses txt_term.
            ' Both get 50, so a change to the terms limit has to be made under both names.
            .lst_term.MaxLength = 50 'Terms
            .txt_deposit.MaxLength = 20 'Deposite
        End With
    End Sub

    ''' <summary>
    ''' Repeats the invoice add limits and adds txt_paid, which only the modify form sets.
    ''' </summary>
    Friend Sub sub_maxlgt_inv_mdf()
        With frm_invoices_mdf
            .txt_1.MaxLength = 12 'Reference
            .txt_date.MaxLength = 15 'Date
            .txt_project.MaxLength = 50 'Project
            .txt_refcust.MaxLength = 200 'Ref. Customer
            .txt_object.MaxLength = 200 'Object
            .txt_term.MaxLength = 50 'Terms
            .txt_deposit.MaxLength = 20 'Deposite
            ' The add sub sets no counterpart to this 15-character paid limit.
            .txt_paid.MaxLength = 15
        End With
    End Sub


    ''' <summary>
    ''' Order forms allow only 50 characters for the customer reference, against 200 on the invoice
    ''' forms. Due date and done date get 15 each.
    ''' </summary>
    Friend Sub sub_maxlgt_ord_add()
        With frm_orders_add
            .txt_1.MaxLength = 12 'Reference
            .txt_date.MaxLength = 15 'Date
            .txt_project.MaxLength = 50 'Project
            .txt_refcust.MaxLength = 50 'Ref. Customer
            .txt_object.MaxLength = 200 'Object
            .txt_due_date.MaxLength = 15 'Due Date
            .txt_done_date.MaxLength = 15 'Done Date
            .txt_note.MaxLength = 500
        End With
    End Sub

    ''' <summary>
    ''' Same values as the order add sub.
    ''' </summary>
    Friend Sub sub_maxlgt_ord_mdf()
        With frm_orders_mdf
            .txt_1.MaxLength = 12 'Reference
            .txt_date.MaxLength = 15 'Date
            .txt_project.MaxLength = 50 'Project
            .txt_refcust.MaxLength = 50 'Ref. Customer
            .txt_object.MaxLength = 200 'Object
            .txt_due_date.MaxLength = 15 'Due Date
            .txt_done_date.MaxLength = 15 'Done Date
            .txt_note.MaxLength = 500
        End With
    End Sub


    ''' <summary>
    ''' Purchase references allow 20 characters instead of the 12 used on the estimate, invoice and
    ''' order forms.
    ''' </summary>
    Friend Sub sub_maxlgt_prch_add()
        With frm_purchases_add
            .txt_1.MaxLength = 20 'Reference
            .txt_date.MaxLength = 15 'Date
            .txt_object.MaxLength = 200 'Object
            .txt_instructions.MaxLength = 200 'Instructions
            .txt_due_date.MaxLength = 15 'Due Date
            .txt_note.MaxLength = 500
        End With
    End Sub

    ''' <summary>
    ''' Same values as the purchase add sub.
    ''' </summary>
    Friend Sub sub_maxlgt_prch_mdf()
        With frm_purchases_mdf
            .txt_1.MaxLength = 20 'Reference
            .txt_date.MaxLength = 15 'Date
            .txt_object.MaxLength = 200 'Object
            .txt_instructions.MaxLength = 200 'Instructions
            .txt_due_date.MaxLength = 15 'Due Date
            .txt_note.MaxLength = 500
        End With
    End Sub


    ''' <summary>
    ''' Profile fields: the address is the widest at 300 characters, and the four mail fields share
    ''' 50.
    ''' </summary>
    Friend Sub sub_maxlgt_prs()
        With frm_ut_perso
            .txt_profil.MaxLength = 15
            .txt_denom.MaxLength = 50
            .txt_name.MaxLength = 50
            .txt_address.MaxLength = 300
            .txt_place.MaxLength = 50
            .txt_phone.MaxLength = 30
            .txt_mobile.MaxLength = 30
            .txt_mail.MaxLength = 50
            .txt_mail_contact.MaxLength = 50
            .txt_mail_supply.MaxLength = 50
            .txt_mail_invoicing.MaxLength = 50
            .txt_web.MaxLength = 100
            .txt_teaser.MaxLength = 100
            .txt_info_ag.MaxLength = 500
        End With
    End Sub

    ''' <summary>
    ''' Same fourteen limits as sub_maxlgt_prs, for the profile add form.
    ''' </summary>
    Friend Sub sub_maxlgt_prs_add()
        With frm_ut_perso_add
            .txt_profil.MaxLength = 15
            .txt_denom.MaxLength = 50
            .txt_name.MaxLength = 50
            .txt_address.MaxLength = 300
            .txt_place.MaxLength = 50
            .txt_phone.MaxLength = 30
            .txt_mobile.MaxLength = 30
            .txt_mail.MaxLength = 50
            .txt_mail_contact.MaxLength = 50
            .txt_mail_supply.MaxLength = 50
            .txt_mail_invoicing.MaxLength = 50
            .txt_web.MaxLength = 100
            .txt_teaser.MaxLength = 100
            .txt_info_ag.MaxLength = 500
        End With
    End Sub


    ''' <summary>
    ''' Text boxes get MaxLength, while the addr_, faddr_, leg_, bnk_ and dgv_ members are limited
    ''' through MaxInputLength, the property the grid columns use.
    ''' </summary>
    Friend Sub sub_maxlgt_cust_add()
        With frm_customers_add
            .txt_rdate.MaxLength = 20
            .txt_1.MaxLength = 50
            .txt_2.MaxLength = 50
            .txt_status.MaxLength = 20
            .txt_link_web.MaxLength = 50
            .txt_note.MaxLength = 500

            .addr_1.MaxInputLength = 60
            .addr_2.MaxInputLength = 60
            .addr_pcode.MaxInputLength = 15
            .addr_city.MaxInputLength = 50
            .addr_country.MaxInputLength = 30

            ' The faddr_ limits copy the addr_ limits instead of repeating constants, so these
            ' lines must stay after the addr_ block. For example, addr_1 is set to 60 first and
            ' faddr_1 then reads 60; moved above, faddr_1 would copy whatever addr_1 held before.
            .faddr_1.MaxInputLength = .addr_1.MaxInputLength
            .faddr_2.MaxInputLength = .addr_2.MaxInputLength
            .faddr_pcode.MaxInputLength = .addr_pcode.MaxInputLength
            .faddr_city.MaxInputLength = .addr_city.MaxInputLength
            .faddr_country.MaxInputLength = .addr_country.MaxInputLength

            ' The first columns of the phone, mobile and fax grids take 22 characters and their
            ' second columns 50; both mail columns take 50.
            .dgv_phone_col_1.MaxInputLength = 22
            .dgv_phone_col_2.MaxInputLength = 50
            .dgv_mobil_col_1.MaxInputLength = 22
            .dgv_mobil_col_2.MaxInputLength = 50
            .dgv_fax_col_1.MaxInputLength = 22
            .dgv_fax_col_2.MaxInputLength = 50
            .dgv_mail_col_1.MaxInputLength = 50
            .dgv_mail_col_2.MaxInputLength = 50
            ' The seven contact columns use 50, 50, 30, 20, 20, 50, 50 in order.
            .dgv_contacts_col_1.MaxInputLength = 50
            .dgv_contacts_col_2.MaxInputLength = 50
            .dgv_contacts_col_3.MaxInputLength = 30
            .dgv_contacts_col_4.MaxInputLength = 20
            .dgv_contacts_col_5.MaxInputLength = 20
            .dgv_contacts_col_6.MaxInputLength = 50
            .dgv_contacts_col_7.MaxInputLength = 50

            ' Company, VAT and registration numbers take 20, 20 and 30 characters.
            .leg_corpnb.MaxInputLength = 20
            .leg_vatnb.MaxInputLength = 20
            .leg_regnb.MaxInputLength = 30
            .leg_note.MaxInputLength = 50

            ' IBAN allows 50 characters and BIC 15.
            .bnk_name.MaxInputLength = 50
            .bnk_account.MaxInputLength = 30
            .bnk_iban.MaxInputLength = 50
            .bnk_bic.MaxInputLength = 15
            .bnk_note.MaxInputLength = 50
        End With
    End Sub

    ''' <summary>
    ''' Repeats every customer add value, including the faddr_ copies, which again depend on running
    ''' after the addr_ block.
    ''' </summary>
    Friend Sub sub_maxlgt_cust_mdf()
        With frm_customers_mdf
            .txt_rdate.MaxLength = 20
            .txt_1.MaxLength = 50
            .txt_2.MaxLength = 50
            .txt_status.MaxLength = 20
            .txt_link_web.MaxLength = 50
            .txt_note.MaxLength = 500

            .addr_1.MaxInputLength = 60
            .addr_2.MaxInputLength = 60
            .addr_pcode.MaxInputLength = 15
            .addr_city.MaxInputLength = 50
            .addr_country.MaxInputLength = 30

            .faddr_1.MaxInputLength = .addr_1.MaxInputLength
            .faddr_2.MaxInputLength = .addr_2.MaxInputLength
            .faddr_pcode.MaxInputLength = .addr_pcode.MaxInputLength
            .faddr_city.MaxInputLength = .addr_city.MaxInputLength
            .faddr_country.MaxInputLength = .addr_country.MaxInputLength

            .dgv_phone_col_1.MaxInputLength = 22
            .dgv_phone_col_2.MaxInputLength = 50
            .dgv_mobil_col_1.MaxInputLength = 22
            .dgv_mobil_col_2.MaxInputLength = 50
            .dgv_fax_col_1.MaxInputLength = 22
            .dgv_fax_col_2.MaxInputLength = 50
            .dgv_mail_col_1.MaxInputLength = 50
            .dgv_mail_col_2.MaxInputLength = 50
            .dgv_contacts_col_1.MaxInputLength = 50
            .dgv_contacts_col_2.MaxInputLength = 50
            .dgv_contacts_col_3.MaxInputLength = 30
            .dgv_contacts_col_4.MaxInputLength = 20
            .dgv_contacts_col_5.MaxInputLength = 20
            .dgv_contacts_col_6.MaxInputLength = 50
            .dgv_contacts_col_7.MaxInputLength = 50

            .leg_corpnb.MaxInputLength = 20
            .leg_vatnb.MaxInputLength = 20
            .leg_regnb.MaxInputLength = 30
            .leg_note.MaxInputLength = 50

            .bnk_name.MaxInputLength = 50
            .bnk_account.MaxInputLength = 30
            .bnk_iban.MaxInputLength = 50
            .bnk_bic.MaxInputLength = 15
            .bnk_note.MaxInputLength = 50
        End With
    End Sub


    ''' <summary>
    ''' Same field limits as the customer subs, but with no faddr_ members and with two extra
    ''' services grid columns at the end.
    ''' </summary>
    Friend Sub sub_maxlgt_supp_add()
        With frm_suppliers_add
            .txt_rdate.MaxLength = 20
            .txt_1.MaxLength = 50
            .txt_2.MaxLength = 50
            .txt_status.MaxLength = 20
            .txt_link_web.MaxLength = 50
            .txt_note.MaxLength = 500

            .addr_1.MaxInputLength = 60
            .addr_2.MaxInputLength = 60
            .addr_pcode.MaxInputLength = 15
            .addr_city.MaxInputLength = 50
            .addr_country.MaxInputLength = 30

            .dgv_phone_col_1.MaxInputLength = 22
            .dgv_phone_col_2.MaxInputLength = 50
            .dgv_mobil_col_1.MaxInputLength = 22
            .dgv_mobil_col_2.MaxInputLength = 50
            .dgv_fax_col_1.MaxInputLength = 22
            .dgv_fax_col_2.MaxInputLength = 50
            .dgv_mail_col_1.MaxInputLength = 50
            .dgv_mail_col_2.MaxInputLength = 50
            .dgv_contacts_col_1.MaxInputLength = 50
            .dgv_contacts_col_2.MaxInputLength = 50
            .dgv_contacts_col_3.MaxInputLength = 30
            .dgv_contacts_col_4.MaxInputLength = 20
            .dgv_contacts_col_5.MaxInputLength = 20
            .dgv_contacts_col_6.MaxInputLength = 50
            .dgv_contacts_col_7.MaxInputLength = 50

            .leg_corpnb.MaxInputLength = 20
            .leg_vatnb.MaxInputLength = 20
            .leg_regnb.MaxInputLength = 30
            .leg_note.MaxInputLength = 50

            .bnk_name.MaxInputLength = 50
            .bnk_account.MaxInputLength = 30
            .bnk_iban.MaxInputLength = 50
            .bnk_bic.MaxInputLength = 15
            .bnk_note.MaxInputLength = 50

            ' Column 12 of the services grid accepts a single typed character; column 13 takes 50.
            .dgv_services_col_12.MaxInputLength = 1
            .dgv_services_col_13.MaxInputLength = 50
        End With
    End Sub

    ''' <summary>
    ''' Same values as the supplier add sub, including the two services columns.
    ''' </summary>
    Friend Sub sub_maxlgt_supp_mdf()
        With frm_suppliers_mdf
            .txt_rdate.MaxLength = 20
            .txt_1.MaxLength = 50
            .txt_2.MaxLength = 50
            .txt_status.MaxLength = 20
            .txt_link_web.MaxLength = 50
            .txt_note.MaxLength = 500

            .addr_1.MaxInputLength = 60
            .addr_2.MaxInputLength = 60
            .addr_pcode.MaxInputLength = 15
            .addr_city.MaxInputLength = 50
            .addr_country.MaxInputLength = 30

            .dgv_phone_col_1.MaxInputLength = 22
            .dgv_phone_col_2.MaxInputLength = 50
            .dgv_mobil_col_1.MaxInputLength = 22
            .dgv_mobil_col_2.MaxInputLength = 50
            .dgv_fax_col_1.MaxInputLength = 22
            .dgv_fax_col_2.MaxInputLength = 50
            .dgv_mail_col_1.MaxInputLength = 50
            .dgv_mail_col_2.MaxInputLength = 50
            .dgv_contacts_col_1.MaxInputLength = 50
            .dgv_contacts_col_2.MaxInputLength = 50
            .dgv_contacts_col_3.MaxInputLength = 30
            .dgv_contacts_col_4.MaxInputLength = 20
            .dgv_contacts_col_5.MaxInputLength = 20
            .dgv_contacts_col_6.MaxInputLength = 50
            .dgv_contacts_col_7.MaxInputLength = 50

            .leg_corpnb.MaxInputLength = 20
            .leg_vatnb.MaxInputLength = 20
            .leg_regnb.MaxInputLength = 30
            .leg_note.MaxInputLength = 50

            .bnk_name.MaxInputLength = 50
            .bnk_account.MaxInputLength = 30
            .bnk_iban.MaxInputLength = 50
            .bnk_bic.MaxInputLength = 15
            .bnk_note.MaxInputLength = 50

            .dgv_services_col_12.MaxInputLength = 1
            .dgv_services_col_13.MaxInputLength = 50
        End With
    End Sub

#End Region 'MAX_LENGHT

End Module
