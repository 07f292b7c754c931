''' <summary>
''' Copies the current language strings from lng (and lnghlp for help text) into the controls of
''' each window, with one Friend sub per form. The assignments copy the text once and do not follow
''' lng afterwards. Each sub must therefore run after lng holds the chosen language, and again on
''' any open form when the language changes.
''' </summary>
Module m_lng

    ''' <summary>
    ''' Sets the main MDI window's menu captions and toolbar tooltips.
    ''' </summary>
    Friend Sub sub_txt_mdi()

        ' Naming the form class as a value gives its My.Forms default instance. That instance is
        ' created on first access, and a disposed one is replaced by a new one. Instances made
        ' with New elsewhere are never reached by this sub; the same holds for every sub in this
        ' module.
        Dim frm As frm_01_mdi = frm_01_mdi

#Region "--------- Menu --------------"

        ' Every assignment in this sub writes its own property and reads nothing back, so these
        ' lines can be reordered freely. In this module only the version label in sub_txt_start
        ' and the header copies in sub_txt_stats depend on line order.
        frm.AppMenu.Text = lng.str_appli
        frm.DBMenu.Text = lng.str_bd
        frm.ToolsMenu.Text = lng.str_tools
        ' Fixed literal, so the help menu caption is the same in every language.
        frm.HelpMenu.Text = "?"

        ' Captions reuse general lng entries, so editing one entry changes every caption that
        ' shares it. str_orders and str_purchases also appear under the delivery and payment menus
        ' below.
        frm.AppMenu_tables.Text = lng.str_tables
        ' The entries here also caption the buttons on the second tab of frm_utils_ca: str_cats,
        ' str_lngs, str_terms and str_vat_except. The menu item and the matching button therefore
        ' change together. The VAT menu item uses str_vat, while the table button there uses
        ' str_vat_rate.
        frm.AppMenu_cat.Text = lng.str_cats
        frm.AppMenu_lng.Text = lng.str_lngs
        frm.AppMenu_terms.Text = lng.str_terms
        frm.AppMenu_cur.Text = lng.str_curs
        frm.AppMenu_vat.Text = lng.str_vat
        frm.AppMenu_vat_except.Text = lng.str_vat_except

        ' These plural entries are also the lbl_title texts of the list windows. For example,
        ' str_estimates titles lst_estimates and str_orders titles lst_orders. str_custs and
        ' str_supps head the customer and supplier lists.
        frm.AppMenu_lists.Text = lng.str_lists
        frm.AppMenu_est.Text = lng.str_estimates
        frm.AppMenu_ord.Text = lng.str_orders
        frm.AppMenu_prch.Text = lng.str_purchases
        frm.AppMenu_inv.Text = lng.str_invoices
        frm.AppMenu_cust.Text = lng.str_custs
        frm.AppMenu_supp.Text = lng.str_supps

        ' str_supply also names the second tab of lst_orders and lst_purchases, so the delivery
        ' menu and those tabs share one text.
        frm.AppMenu_dlvr.Text = lng.str_supply
        ' Same text as AppMenu_ord; only the parent menu AppMenu_dlvr tells the two apart.
        frm.AppMenu_dlvr_ord.Text = lng.str_orders
        frm.AppMenu_dlvr_prch.Text = lng.str_purchases

        ' str_payment also names the second tab of lst_invoices and the third tab of
        ' lst_purchases.
        frm.AppMenu_settl.Text = lng.str_payment
        ' Same pattern: the parent AppMenu_settl gives these two their payment meaning.
        frm.AppMenu_settl_inv.Text = lng.str_invoices
        frm.AppMenu_settl_prch.Text = lng.str_purchases

        ' The menu uses str_print and str_preview. The VAT declaration window's buttons use the
        ' separate str_bt_print and str_bt_preview entries, so editing one pair leaves the other
        ' as it was.
        frm.AppMenu_print.Text = lng.str_print
        frm.AppMenu_preview.Text = lng.str_preview

        ' str_exit is also the last item of the start window's context menu. That item has no
        ' large button to match it.
        frm.AppMenu_exit.Text = lng.str_exit

        ' The same three entries caption the save, restore and empty buttons in sub_txt_ut_db.
        ' They also title help rows 2 to 4 in sub_txt_hlp_db.
        frm.DBMenu_save.Text = lng.str_save
        frm.DBMenu_restore.Text = lng.str_restore
        frm.DBMenu_clear.Text = lng.str_empty

        ' str_ca is also the title of frm_utils_ca, and str_rgst_lcnc is also the subtitle of the
        ' registration help topic. str_mail_send is used only on this menu item.
        frm.ToolsMenu_ca.Text = lng.str_ca
        frm.ToolsMenu_eml.Text = lng.str_mail_send
        frm.ToolsMenu_lcnc.Text = lng.str_rgst_lcnc

        ' str_help is also the lbl_title of every help topic filled by the sub_txt_hlp_* subs.
        frm.HelpMenu_help.Text = lng.str_help
        frm.HelpMenu_about.Text = lng.str_about

        ' Only the tooltips of these toolbar buttons are set; their Text stays as designed.
        frm.menu_bt_print.ToolTipText = lng.str_print
        ' With str_print and str_preview this is the second place each of these entries appears in
        ' this sub, after the menu items above.
        frm.menu_bt_preview.ToolTipText = lng.str_preview
        frm.menu_bt_help.ToolTipText = lng.str_help

#End Region

        ' Clears only the local variable. The default instance stays alive, and open if it was
        ' shown, with the text just set.
        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the start window. The context menu and the eight large buttons carry the same
    ''' captions, so a change to one list is only mirrored in the other if both are edited.
    ''' </summary>
    Friend Sub sub_txt_start()

        ' Default instance of the start window. If it has been disposed, a fresh one is created
        ' and gets these texts.
        Dim frm As frm_start = frm_start

        ' The nine context-menu items run in the same order as the eight large buttons below, with
        ' exit added at the end. For example, cntm_start_est and bt_cmd_1 both show
        ' str_bt_estimates.
        frm.cntm_start_est.Text = lng.str_bt_estimates
        frm.cntm_start_ord.Text = lng.str_bt_orders
        frm.cntm_start_prch.Text = lng.str_bt_purchases
        frm.cntm_start_inv.Text = lng.str_bt_invoices
        frm.cntm_start_cust.Text = lng.str_bt_customers
        frm.cntm_start_supp.Text = lng.str_bt_suppliers
        frm.cntm_start_sts.Text = lng.str_bt_stats
        frm.cntm_start_invoicing.Text = lng.str_bt_invoicing
        frm.cntm_start_exit.Text = lng.str_exit

        ' The numbered buttons have no meaning in their names, so the text set here is the only
        ' thing that tells them apart on screen. Button n takes the same entry as the nth
        ' context-menu item above.
        frm.bt_cmd_1.Text = lng.str_bt_estimates
        frm.bt_cmd_2.Text = lng.str_bt_orders
        frm.bt_cmd_3.Text = lng.str_bt_purchases
        frm.bt_cmd_4.Text = lng.str_bt_invoices
        frm.bt_cmd_5.Text = lng.str_bt_customers
        frm.bt_cmd_6.Text = lng.str_bt_suppliers
        frm.bt_cmd_7.Text = lng.str_bt_stats
        frm.bt_cmd_8.Text = lng.str_bt_invoicing

        ' str_lbl_text_start is also the lbl_subtitle of the about, registration, registration
        ' prompt and database message windows, and of the payment prompt. Editing that one entry
        ' changes all of them.
        frm.lbl_type.Text = lng.str_lbl_type_start
        frm.lbl_text.Text = lng.str_lbl_text_start

        ' The label briefly holds the format pattern, and the next line reads it back. These two
        ' lines must stay together and in this order.
        frm.lbl_version.Text = "{0}.{1:00}"
        ' {1:00} pads the minor number to at least two digits. Major 3 with minor 7 gives "3.07",
        ' minor 12 gives "3.12", and minor 123 gives "3.123". Build and revision numbers are not
        ' shown.
        frm.lbl_version.Text = lng.str_lbl_version & " " & String.Format(frm.lbl_version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        ' lbl_patron takes its text from lng like the labels above it, unlike img_flag below.
        frm.lbl_patron.Text = lng.str_lbl_patron
        ' The flag image is picked by the language code in gstr_lng, not by anything in lng.
        frm.img_flag.Image = lng.f_flag(gstr_lng)

        ' The instance keeps the texts set above after the local reference is cleared.
        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the about box.
    ''' </summary>
    Friend Sub sub_txt_about()

        ' Default instance of the about box, reached the same way as every other window in this
        ' module.
        Dim frm As frm_about = frm_about

        ' The caption is the application name, the same in every language.
        frm.Text = gstr_appli
        ' This is the same entry the start window shows in lbl_text.
        frm.lbl_subtitle.Text = lng.str_lbl_text_start
        ' The ": *" suffix is added after the translated word and is not itself translated.
        frm.lbl_contact.Text = lng.str_contact & ": *"

        ' The mail and web link texts come from wb, not lng, so they do not change with the
        ' language.
        frm.lbl_mail.Text = wb.str_link_mail
        frm.lbl_web.Text = wb.str_link_web

        ' str_info_about is used only by this window.
        frm.lbl_info.Text = lng.str_info_about
        ' str_bt_close also captions the close button of the mail window, the database message
        ' window and every help topic.
        frm.bt_close.Text = lng.str_bt_close

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the registration window. Its caption and subtitle match the about box, and the user
    ''' and licence labels get a colon appended in code.
    ''' </summary>
    Friend Sub sub_txt_rgst()

        Dim frm As frm_rgst = frm_rgst

        frm.Text = gstr_appli
        frm.lbl_subtitle.Text = lng.str_lbl_text_start

        ' lbl_rgst shows str_rgst, which is a separate entry from the str_rgst_* prompt texts used
        ' by sub_txt_rgst_msg.
        frm.lbl_rgst.Text = lng.str_rgst
        frm.lbl_user.Text = lng.str_lbl_user & ":"
        frm.lbl_licence.Text = lng.str_lbl_licence & ":"

        ' Both buttons use the bt_ entries here. The two prompt windows below label their confirm
        ' button with str_yes instead.
        frm.bt_ok.Text = lng.str_bt_ok
        frm.bt_cancel.Text = lng.str_bt_cancel

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the registration choice window: two group boxes, three radio buttons and OK and
    ''' Cancel.
    ''' </summary>
    Friend Sub sub_txt_rgst_main()

        Dim frm As frm_rgst_main = frm_rgst_main

        frm.Text = gstr_appli
        frm.lbl_subtitle.Text = lng.str_lbl_text_start

        ' gbx_buy reuses str_appli, the same entry as the main Application menu, rather than a
        ' registration entry.
        frm.gbx_buy.Text = lng.str_appli
        frm.gbx_lcn.Text = lng.str_licences

        frm.rb_buy.Text = lng.str_rgst_buy

        ' rb_lcnc uses str_rgst_lcnc_plus, which is a separate entry from the str_rgst_lcnc text
        ' on the Tools menu.
        frm.rb_lcnc.Text = lng.str_rgst_lcnc_plus

        ' str_rgst_activate appears only on this radio button.
        frm.rb_activate.Text = lng.str_rgst_activate

        frm.bt_ok.Text = lng.str_bt_ok
        frm.bt_cancel.Text = lng.str_bt_cancel

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Picks the registration prompt from the saved application status.
    ''' </summary>
    Friend Sub sub_txt_rgst_msg()

        ' The prompt text is chosen below from a saved setting, while the other labels follow lng
        ' as usual.
        Dim frm As frm_rgst_msg = frm_rgst_msg

        frm.Text = gstr_appli
        frm.lbl_subtitle.Text = lng.str_lbl_text_start

        ' Statuses are matched as whole strings. Any other value, an empty one included, falls to
        ' Case Else and gets the same text as "notregistered".
        Select Case My.Settings.st_appli_status

            ' A saved status of "notpayed" selects str_rgst_info_pay. That is the same text
            ' sub_txt_rgst_msg_pay shows whatever the status is.
            Case "notregistered" : frm.lbl_info.Text = lng.str_rgst_info

            Case "notpayed" : frm.lbl_info.Text = lng.str_rgst_info_pay

            Case "notactivated" : frm.lbl_info.Text = lng.str_rgst_info_lcnc_notact

            Case "nolcnc" : frm.lbl_info.Text = lng.str_rgst_info_nolcnc

            Case Else : frm.lbl_info.Text = lng.str_rgst_info

        End Select

        ' The confirm button is labelled with the "yes" text rather than str_bt_ok.
        frm.bt_ok.Text = lng.str_yes
        ' str_later is used only by this button.
        frm.bt_later.Text = lng.str_later

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the payment prompt. It has only a caption, a subtitle, the info label and one confirm
    ''' button.
    ''' </summary>
    Friend Sub sub_txt_rgst_msg_pay()

        Dim frm As frm_rgst_msg_pay = frm_rgst_msg_pay

        frm.Text = gstr_appli
        frm.lbl_subtitle.Text = lng.str_lbl_text_start

        ' Always shows the payment text, whatever st_appli_status holds.
        frm.lbl_info.Text = lng.str_rgst_info_pay

        ' Only bt_ok is set, with the same str_yes text as the registration prompt; this sub sets
        ' no second button.
        frm.bt_ok.Text = lng.str_yes

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the currency conversion window.
    ''' </summary>
    Friend Sub sub_txt_cur()

        ' Default instance of the currency conversion window.
        Dim frm As frm_cur = frm_cur

        ' str_cur is the singular currency entry. It also heads the single column of the currency
        ' table in sub_txt_tbl_cur.
        frm.lbl_title.Text = lng.str_cur
        ' The subtitle is emptied on each call, as in most record and list windows of this module.
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_cur_lbl_type

        ' The two total labels pair with the two currency labels below: the default (_df) texts go
        ' on the original side and the _new texts on the new side.
        frm.lbl_ttl_orig.Text = lng.str_cur_ttl_df
        frm.lbl_ttl_new.Text = lng.str_cur_ttl_new

        frm.lbl_cur_dft.Text = lng.str_cur_cur_df
        frm.lbl_cur_new.Text = lng.str_cur_cur_new

        ' str_cur_rate is used only here.
        frm.lbl_rate.Text = lng.str_cur_rate

        ' Fixed literal, not translated.
        frm.bt_ok.Text = "GO"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the customer record window. Besides captions it resets lbl_counter, lbl_id, lbl_rdate,
    ''' lbl_txt_status and lbl_link_web. Calling it on a window that already shows a record blanks
    ''' those values, so it belongs before the record is loaded.
    ''' </summary>
    Friend Sub sub_txt_customers()

        ' Default instance of the customer record window.
        Dim frm As frm_customers = frm_customers

        ' The window title and the first tab both show str_cust.
        frm.lbl_title.Text = lng.str_cust
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_frm

        ' The regular and occasional pair also labels the customer filters in lst_customers, the
        ' customer radio buttons in frm_stats and the order add and modify windows.
        frm.rb_regular.Text = lng.str_custs_regular
        frm.rb_occas.Text = lng.str_occas

        ' The counter goes back to "0" on every call.
        frm.lbl_counter.Text = "0"

        ' Tab 3 joins two entries with a literal. If str_contacts is "Contacts" and str_notes is
        ' "Notes", the tab reads "Contacts & Notes".
        frm.tbp_01.Text = lng.str_cust
        frm.tbp_02.Text = lng.str_telfaxmob
        ' The " & " joining the two tab words is a fixed literal and is not translated.
        frm.tbp_03.Text = lng.str_contacts & " & " & lng.str_notes
        frm.tbp_04.Text = lng.str_legal_info

        ' The id and registration-date labels are emptied, so they show nothing until a record is
        ' loaded after this call.
        frm.lbl_id.Text = ""
        frm.lbl_rdate.Text = ""
        ' The customer windows put str_cust_direct on lbl_cbx_direct. The supplier windows put
        ' str_software_cat on a label of the same name.
        frm.lbl_cbx_direct.Text = lng.str_cust_direct
        frm.lbl_status.Text = lng.str_legal_form
        frm.lbl_txt_status.Text = ""
        ' str_invoice_log labels the logo checkbox and appears only in the customer windows.
        frm.lbl_cbx_logo.Text = lng.str_invoice_log
        frm.lbl_addr.Text = lng.str_address
        frm.lbl_faddr.Text = lng.str_faddress
        frm.lbl_web.Text = lng.str_web
        frm.lbl_link_web.Text = ""
        ' The phone, mobile, fax and mail labels exist in this window and in frm_customers_cst.
        ' The add and modify subs do not set them.
        frm.lbl_phone.Text = lng.str_phone
        frm.lbl_mobil.Text = lng.str_mobile
        frm.lbl_fax.Text = lng.str_fax
        frm.lbl_mail.Text = lng.str_mail
        frm.lbl_contacts.Text = lng.str_contacts
        frm.lbl_note.Text = lng.str_notes

        ' Headers are reached through the designer's column names. Renaming or removing a column
        ' in the designer stops this line from compiling.
        frm.dgv_contacts_col_1.HeaderText = lng.str_last_name
        frm.dgv_contacts_col_2.HeaderText = lng.str_first_name
        frm.dgv_contacts_col_3.HeaderText = lng.str_function
        frm.dgv_contacts_col_4.HeaderText = lng.str_phone
        frm.dgv_contacts_col_5.HeaderText = lng.str_mobile
        frm.dgv_contacts_col_6.HeaderText = lng.str_mail
        frm.dgv_contacts_col_7.HeaderText = lng.str_notes

        ' The legal and bank section titles have no colon, while the detail labels below do.
        frm.lbl_legal.Text = lng.str_legal_info
        frm.lbl_bank.Text = lng.str_bank_details
        ' The colon is appended in code, so a translation that already ends in one shows it
        ' doubled.
        frm.lbl_siret.Text = lng.str_siret & ":"
        ' Each detail label below takes one lng entry plus a colon. The legal note and bank note
        ' labels both use str_note here.
        frm.lbl_vat.Text = lng.str_vat_nb & ":"
        frm.lbl_urssaf.Text = lng.str_urssaf & ":"
        frm.lbl_legal_note.Text = lng.str_note & ":"
        frm.lbl_bank_bank.Text = lng.str_bank_name & ":"
        frm.lbl_bank_acount.Text = lng.str_acount & ":"
        frm.lbl_bank_iban.Text = lng.str_iban & ":"
        frm.lbl_bank_bic.Text = lng.str_bic & ":"
        frm.lbl_bank_note.Text = lng.str_note & ":"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Add window. It takes the same captions as sub_txt_customers plus the cancel and validate
    ''' buttons. Phone, mobile, fax, mail and the legal and bank detail lines are not set by this
    ''' sub.
    ''' </summary>
    Friend Sub sub_txt_customers_add()

        ' Default instance of the add window, a separate class from frm_customers.
        Dim frm As frm_customers_add = frm_customers_add

        frm.lbl_title.Text = lng.str_cust
        frm.lbl_subtitle.Text = ""
        ' Each record family sets lbl_type the same way: str_type_frm for viewing, str_type_add
        ' for adding, str_type_adm for modifying, str_type_cst for the cst window, and
        ' str_type_lst for lists.
        frm.lbl_type.Text = lng.str_type_add

        ' The four tab captions match sub_txt_customers line for line.
        frm.tbp_01.Text = lng.str_cust
        frm.tbp_02.Text = lng.str_telfaxmob
        frm.tbp_03.Text = lng.str_contacts & " & " & lng.str_notes
        frm.tbp_04.Text = lng.str_legal_info

        ' The add and modify windows have cancel and validate buttons, which the record window
        ' does not.
        frm.bt_cancel.Text = lng.str_bt_cancel
        frm.bt_validate.Text = lng.str_bt_validate

        frm.rb_regular.Text = lng.str_custs_regular
        frm.rb_occas.Text = lng.str_occas

        ' The id and date are emptied, as in the record window.
        frm.lbl_id.Text = ""
        frm.lbl_rdate.Text = ""
        frm.lbl_cbx_direct.Text = lng.str_cust_direct
        frm.lbl_status.Text = lng.str_legal_form
        frm.lbl_txt_status.Text = ""
        frm.lbl_cbx_logo.Text = lng.str_invoice_log
        frm.lbl_addr.Text = lng.str_address
        frm.lbl_faddr.Text = lng.str_faddress

        ' Here lbl_link_web is emptied along with setting lbl_web. The modify sub sets only
        ' lbl_web.
        frm.lbl_web.Text = lng.str_web
        frm.lbl_link_web.Text = ""

        frm.lbl_contacts.Text = lng.str_contacts

        frm.lbl_note.Text = lng.str_notes

        frm.lbl_legal.Text = lng.str_legal_info

        frm.lbl_bank.Text = lng.str_bank_details

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Modify window. It matches the add window, except that lbl_link_web is left as it is.
    ''' </summary>
    Friend Sub sub_txt_customers_mdf()

        ' Default instance of the modify window.
        Dim frm As frm_customers_mdf = frm_customers_mdf

        frm.lbl_title.Text = lng.str_cust
        frm.lbl_subtitle.Text = ""
        ' str_type_adm marks the modify window, per the lbl_type pattern in sub_txt_customers_add.
        frm.lbl_type.Text = lng.str_type_adm

        frm.tbp_01.Text = lng.str_cust
        frm.tbp_02.Text = lng.str_telfaxmob
        frm.tbp_03.Text = lng.str_contacts & " & " & lng.str_notes
        frm.tbp_04.Text = lng.str_legal_info

        frm.bt_cancel.Text = lng.str_bt_cancel
        frm.bt_validate.Text = lng.str_bt_validate

        frm.rb_regular.Text = lng.str_custs_regular
        frm.rb_occas.Text = lng.str_occas

        ' As in the add window, id, date and status value labels start empty.
        frm.lbl_id.Text = ""
        frm.lbl_rdate.Text = ""
        frm.lbl_cbx_direct.Text = lng.str_cust_direct
        frm.lbl_status.Text = lng.str_legal_form
        frm.lbl_txt_status.Text = ""
        frm.lbl_cbx_logo.Text = lng.str_invoice_log
        frm.lbl_addr.Text = lng.str_address
        frm.lbl_faddr.Text = lng.str_faddress

        ' This is the last web-related line in this sub; lbl_link_web keeps whatever text it
        ' already had.
        frm.lbl_web.Text = lng.str_web

        frm.lbl_contacts.Text = lng.str_contacts

        frm.lbl_note.Text = lng.str_notes

        frm.lbl_legal.Text = lng.str_legal_info

        frm.lbl_bank.Text = lng.str_bank_details

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills frm_customers_cst with the full set of captions, including the phone, legal and bank
    ''' labels.
    ''' </summary>
    Friend Sub sub_txt_customers_cst()

        ' Default instance of frm_customers_cst.
        Dim frm As frm_customers_cst = frm_customers_cst

        frm.lbl_title.Text = lng.str_cust
        frm.lbl_subtitle.Text = ""
        ' str_type_cst marks this window, as in the other cst subs.
        frm.lbl_type.Text = lng.str_type_cst

        frm.tbp_01.Text = lng.str_cust
        frm.tbp_02.Text = lng.str_telfaxmob
        frm.tbp_03.Text = lng.str_contacts & " & " & lng.str_notes
        frm.tbp_04.Text = lng.str_legal_info

        ' This and the three other literal lines below write fixed values into the id, date,
        ' status and link labels on each call. Any value already shown there is replaced by these
        ' literals.
        frm.lbl_id.Text = "0000"
        ' This literal uses dots as separators, while the supplier subs write their date literal
        ' with slashes.
        frm.lbl_rdate.Text = "05.06.2017"
        frm.lbl_cbx_direct.Text = lng.str_cust_direct
        frm.lbl_status.Text = lng.str_legal_form
        frm.lbl_txt_status.Text = "OSVČ"
        frm.lbl_cbx_logo.Text = lng.str_invoice_log
        frm.lbl_addr.Text = lng.str_address
        frm.lbl_faddr.Text = lng.str_faddress

        frm.lbl_web.Text = lng.str_web
        ' A fixed literal, not an lng entry, so it is the same in every language.
        frm.lbl_link_web.Text = "http://www.agency.example"

        frm.lbl_phone.Text = lng.str_phone
        frm.lbl_mobil.Text = lng.str_mobile
        frm.lbl_fax.Text = lng.str_fax
        frm.lbl_mail.Text = lng.str_mail

        frm.lbl_contacts.Text = lng.str_contacts

        frm.lbl_note.Text = lng.str_notes

        frm.lbl_legal.Text = lng.str_legal_info
        frm.lbl_bank.Text = lng.str_bank_details
        frm.lbl_siret.Text = lng.str_siret & ":"
        frm.lbl_vat.Text = lng.str_vat_nb & ":"
        frm.lbl_urssaf.Text = lng.str_urssaf & ":"
        ' The two note labels use str_notes here, while sub_txt_customers uses str_note for the
        ' same labels.
        frm.lbl_legal_note.Text = lng.str_notes & ":"

        frm.lbl_bank_bank.Text = lng.str_bank_name & ":"
        frm.lbl_bank_acount.Text = lng.str_acount & ":"
        frm.lbl_bank_iban.Text = lng.str_iban & ":"
        frm.lbl_bank_bic.Text = lng.str_bic & ":"
        frm.lbl_bank_note.Text = lng.str_notes & ":"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the customer list window.
    ''' </summary>
    Friend Sub sub_txt_customers_lst()

        ' Default instance of the customer list window.
        Dim frm As lst_customers = lst_customers

        frm.lbl_title.Text = lng.str_custs
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_lst

        ' The tab reuses the list-type text that lbl_type also shows.
        frm.tbp_01.Text = lng.str_type_lst

        ' str_gbx_lst also titles the filter group in lst_estimates. The order, invoice and
        ' purchase lists empty their group title instead.
        frm.gbx_list.Text = lng.str_gbx_lst

        ' rb_list_1 reads str_all in the customer, order, invoice, purchase and estimate lists.
        frm.rb_list_1.Text = lng.str_all
        frm.rb_list_2.Text = lng.str_custs_regular
        frm.rb_list_3.Text = lng.str_occas

        ' The six list headers name the customer first, then its contact channels. The supplier
        ' list uses the same order with str_supp in column 1.
        frm.dgv_list_col_1.HeaderText = lng.str_cust
        frm.dgv_list_col_2.HeaderText = lng.str_phone
        frm.dgv_list_col_3.HeaderText = lng.str_mobile
        frm.dgv_list_col_4.HeaderText = lng.str_fax
        frm.dgv_list_col_5.HeaderText = lng.str_mail
        frm.dgv_list_col_6.HeaderText = lng.str_web

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the statistics window: tab names, grid headers and chart legends. Several headers are
    ''' copied from headers set earlier in this sub, so each source line must stay above its copies.
    ''' </summary>
    Friend Sub sub_txt_stats()

        ' Default instance of the statistics window.
        Dim frm As frm_stats = frm_stats

        ' " - A" and " - B" are fixed suffixes that tell the two results tabs apart; they are not
        ' translated.
        frm.tbp_01.Text = lng.str_results & " - A"
        frm.tbp_02.Text = lng.str_results & " - B"
        ' Tabs 3 to 5 reuse the plural entries from the Application menu: str_custs, str_lngs and
        ' str_cats.
        frm.tbp_03.Text = lng.str_custs

        frm.tbp_04.Text = lng.str_lngs
        frm.tbp_05.Text = lng.str_cats

        ' str_glb also labels the global sections of the customer, language and category tabs
        ' further down.
        frm.lbl_ord_adv.Text = lng.str_adv
        frm.lbl_ord_month.Text = lng.str_month
        frm.lbl_ord_q.Text = lng.str_quarter
        frm.lbl_ord_glb.Text = lng.str_glb
        ' Period columns (month, quarter, year) get empty headers in every grid of this tab.
        frm.dgv_ord_adv_m.HeaderText = ""
        ' Set first because the other quantity columns below copy this header. If this line moved
        ' lower, they would copy the previous text instead.
        frm.dgv_ord_adv_nb.HeaderText = lng.str_quantity_sh
        ' This copies dgv_ord_adv_m, which was just set to "", so it is empty too.
        frm.dgv_ord_adv_1_m.HeaderText = frm.dgv_ord_adv_m.HeaderText
        frm.dgv_ord_adv_1_nb.HeaderText = frm.dgv_ord_adv_nb.HeaderText
        frm.dgv_ord_m_m.HeaderText = ""
        ' If str_quantity_sh holds "Qty", dgv_ord_adv_nb and the six _nb headers that copy it all
        ' read "Qty", seven headers in total.
        frm.dgv_ord_m_nb.HeaderText = frm.dgv_ord_adv_nb.HeaderText
        frm.dgv_ord_m_1_m.HeaderText = ""
        frm.dgv_ord_m_1_nb.HeaderText = frm.dgv_ord_adv_nb.HeaderText
        frm.dgv_ord_q_q.HeaderText = ""
        frm.dgv_ord_q_nb.HeaderText = frm.dgv_ord_adv_nb.HeaderText
        frm.dgv_ord_q_1_q.HeaderText = ""
        frm.dgv_ord_q_1_nb.HeaderText = frm.dgv_ord_adv_nb.HeaderText
        frm.dgv_ord_glb_y.HeaderText = ""
        frm.dgv_ord_glb_nb.HeaderText = frm.dgv_ord_adv_nb.HeaderText

        ' Series are addressed by position: 0 sales, 1 costs, 2 margin. Each of the three charts
        ' needs at least three series, or the index throws ArgumentOutOfRangeException. Reordering
        ' series in the designer swaps the legend texts.
        frm.chart_m.Series(0).LegendText = lng.str_sales
        frm.chart_m.Series(1).LegendText = lng.str_costs
        frm.chart_m.Series(2).LegendText = lng.str_margin

        ' The year chart uses the same three legend entries at the same positions as chart_m.
        frm.chart_year.Series(0).LegendText = lng.str_sales
        frm.chart_year.Series(1).LegendText = lng.str_costs
        frm.chart_year.Series(2).LegendText = lng.str_margin

        ' The global chart repeats the pattern, so each chart depends on its own series order.
        frm.chart_glb.Series(0).LegendText = lng.str_sales
        frm.chart_glb.Series(1).LegendText = lng.str_costs
        frm.chart_glb.Series(2).LegendText = lng.str_margin

        ' The same regular and occasional pair used in the customer windows.
        frm.rb_cust_1.Text = lng.str_custs_regular
        frm.rb_cust_2.Text = lng.str_occas

        frm.lbl_cust_glb.Text = lng.str_glb
        frm.dgv_cust_name.HeaderText = lng.str_custs
        ' Copies the header set on the line above, so it must stay after it.
        frm.dgv_cust_name_1.HeaderText = frm.dgv_cust_name.HeaderText
        frm.dgv_cust_name_glb.HeaderText = frm.dgv_cust_name.HeaderText

        ' The long source and target language texts also head the language-pair grids below.
        frm.rb_lng_s.Text = lng.str_sl_long
        frm.rb_lng_t.Text = lng.str_tl_long

        ' str_comb labels the language-pair section, whose grids are set directly rather than by
        ' copying.
        frm.lbl_lng_glb.Text = lng.str_glb
        frm.lbl_lng_cmb.Text = lng.str_comb

        frm.dgv_lng_lng.HeaderText = lng.str_lng
        ' Same copy rule as the customer headers: keep these after dgv_lng_lng.
        frm.dgv_lng_lng_1.HeaderText = frm.dgv_lng_lng.HeaderText
        frm.dgv_lng_lng_glb.HeaderText = frm.dgv_lng_lng.HeaderText

        ' The language-pair grids set the long source and target texts directly on every grid
        ' instead of copying.
        frm.dgv_lng_cmb_lng_s.HeaderText = lng.str_sl_long
        frm.dgv_lng_cmb_lng_t.HeaderText = lng.str_tl_long

        ' The _1 and _glb pair grids repeat the two entries set just above.
        frm.dgv_lng_cmb_1_lng_s.HeaderText = lng.str_sl_long
        frm.dgv_lng_cmb_1_lng_t.HeaderText = lng.str_tl_long

        frm.dgv_lng_cmb_glb_lng_s.HeaderText = lng.str_sl_long
        frm.dgv_lng_cmb_glb_lng_t.HeaderText = lng.str_tl_long

        ' The category tab follows the customer and language tabs: a global label, then one source
        ' header copied twice.
        frm.lbl_cat_glb.Text = lng.str_glb
        frm.dgv_cat_cat.HeaderText = lng.str_cat
        ' Copies dgv_cat_cat, so it must stay after the line above.
        frm.dgv_cat_cat_1.HeaderText = frm.dgv_cat_cat.HeaderText
        frm.dgv_cat_cat_glb.HeaderText = frm.dgv_cat_cat.HeaderText

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the supplier record window. Like the customer window, it also writes fixed values into
    ''' lbl_counter, lbl_id, lbl_rdate, lbl_txt_status and lbl_link_web, replacing anything shown
    ''' there.
    ''' </summary>
    Friend Sub sub_txt_suppliers()

        ' Default instance of the supplier record window.
        Dim frm As frm_suppliers = frm_suppliers

        ' str_bt_selection also fills the subtitle and type of the supplier selection window.
        frm.bt_option.Text = lng.str_bt_selection

        frm.lbl_title.Text = lng.str_supp
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_frm
        ' Resets the counter to "0" on each call, as in the customer record window.
        frm.lbl_counter.Text = "0"

        frm.tbp_01.Text = lng.str_supp
        frm.tbp_02.Text = lng.str_telfaxmob
        frm.tbp_03.Text = lng.str_contacts & " & " & lng.str_notes
        frm.tbp_04.Text = lng.str_legal_info
        ' Supplier windows have a fifth tab for services, which the customer windows lack.
        frm.tbp_05.Text = lng.str_services

        ' Fixed literal values like those in sub_txt_customers_cst, written into the value labels
        ' on each call.
        frm.lbl_id.Text = "0000"
        frm.lbl_rdate.Text = "05/06/2017"
        ' Every supplier window puts str_software_cat on this label. The selection window uses the
        ' same entry for lbl_cat.
        frm.lbl_cbx_direct.Text = lng.str_software_cat
        frm.lbl_status.Text = lng.str_legal_form
        frm.lbl_txt_status.Text = "OSVČ"
        frm.lbl_addr.Text = lng.str_address

        frm.lbl_web.Text = lng.str_web
        frm.lbl_link_web.Text = "http://www.agency.example"

        frm.lbl_phone.Text = lng.str_phone
        frm.lbl_mobil.Text = lng.str_mobile
        frm.lbl_fax.Text = lng.str_fax
        frm.lbl_mail.Text = lng.str_mail

        frm.lbl_contacts.Text = lng.str_contacts

        frm.lbl_note.Text = lng.str_notes

        ' The legal and bank labels match those of frm_customers_cst, including str_notes on the
        ' two note labels.
        frm.lbl_legal.Text = lng.str_legal_info
        frm.lbl_bank.Text = lng.str_bank_details
        frm.lbl_siret.Text = lng.str_siret & ":"
        frm.lbl_vat.Text = lng.str_vat_nb & ":"
        frm.lbl_urssaf.Text = lng.str_urssaf & ":"
        frm.lbl_legal_note.Text = lng.str_notes & ":"

        frm.lbl_bank_bank.Text = lng.str_bank_name & ":"
        frm.lbl_bank_acount.Text = lng.str_acount & ":"
        frm.lbl_bank_iban.Text = lng.str_iban & ":"
        frm.lbl_bank_bic.Text = lng.str_bic & ":"
        frm.lbl_bank_note.Text = lng.str_notes & ":"

        ' The services label and grid headers below appear only in the supplier windows.
        frm.lbl_services.Text = lng.str_services
        ' The same thirteen service headers are set again in the add, modify and cst supplier
        ' windows. A change here is not carried over to those windows.
        frm.dgv_services_col_1.HeaderText = lng.str_sl_short
        frm.dgv_services_col_2.HeaderText = lng.str_tl_short
        frm.dgv_services_col_3.HeaderText = lng.str_price_word
        frm.dgv_services_col_4.HeaderText = lng.str_price_page
        frm.dgv_services_col_5.HeaderText = lng.str_revision
        frm.dgv_services_col_6.HeaderText = lng.str_mini
        frm.dgv_services_col_7.HeaderText = lng.str_hour
        frm.dgv_services_col_8.HeaderText = lng.str_day
        frm.dgv_services_col_9.HeaderText = lng.str_cons
        frm.dgv_services_col_10.HeaderText = lng.str_sim
        frm.dgv_services_col_11.HeaderText = lng.str_judge
        frm.dgv_services_col_12.HeaderText = lng.str_quality
        frm.dgv_services_col_13.HeaderText = lng.str_notes

        frm = Nothing

    End Sub

    ''' <summary>
    ''' In the add window the legal and bank data sit in grids, so their captions are column headers
    ''' (leg_*, bnk_*) rather than labels.
    ''' </summary>
    Friend Sub sub_txt_suppliers_add()

        ' Default instance of the supplier add window.
        Dim frm As frm_suppliers_add = frm_suppliers_add

        frm.bt_option.Text = lng.str_bt_selection

        frm.lbl_title.Text = lng.str_supp
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_add

        frm.tbp_01.Text = lng.str_supp
        frm.tbp_02.Text = lng.str_telfaxmob
        frm.tbp_03.Text = lng.str_contacts & " & " & lng.str_notes
        frm.tbp_04.Text = lng.str_legal_info
        frm.tbp_05.Text = lng.str_services

        ' Cancel and validate, as in the customer add window.
        frm.bt_cancel.Text = lng.str_bt_cancel
        frm.bt_validate.Text = lng.str_bt_validate

        ' The value labels are emptied, while the record and cst windows write literals there.
        frm.lbl_id.Text = ""
        frm.lbl_rdate.Text = ""
        frm.lbl_cbx_direct.Text = lng.str_software_cat
        frm.lbl_status.Text = lng.str_legal_form
        frm.lbl_txt_status.Text = ""
        frm.lbl_addr.Text = lng.str_address

        frm.lbl_web.Text = lng.str_web
        frm.lbl_link_web.Text = ""

        frm.lbl_contacts.Text = lng.str_contacts

        frm.lbl_note.Text = lng.str_notes

        frm.lbl_legal.Text = lng.str_legal_info
        ' These grid headers get no colon appended, unlike the matching lbl_siret-style labels in
        ' the record window.
        frm.leg_corpnb.HeaderText = lng.str_siret
        frm.leg_vatnb.HeaderText = lng.str_vat_nb
        frm.leg_regnb.HeaderText = lng.str_urssaf
        ' str_note, in the singular, heads the legal note column. The bank note column below uses
        ' it too.
        frm.leg_note.HeaderText = lng.str_note

        frm.lbl_bank.Text = lng.str_bank_details
        frm.bnk_name.HeaderText = lng.str_bank_name
        ' This header uses str_account. The label-based windows use str_acount for
        ' lbl_bank_acount.
        frm.bnk_account.HeaderText = lng.str_account
        frm.bnk_iban.HeaderText = lng.str_iban
        frm.bnk_bic.HeaderText = lng.str_bic
        frm.bnk_note.HeaderText = lng.str_note

        frm.lbl_services.Text = lng.str_services
        ' The thirteen service headers repeat those of sub_txt_suppliers.
        frm.dgv_services_col_1.HeaderText = lng.str_sl_short
        frm.dgv_services_col_2.HeaderText = lng.str_tl_short
        frm.dgv_services_col_3.HeaderText = lng.str_price_word
        frm.dgv_services_col_4.HeaderText = lng.str_price_page
        frm.dgv_services_col_5.HeaderText = lng.str_revision
        frm.dgv_services_col_6.HeaderText = lng.str_mini
        frm.dgv_services_col_7.HeaderText = lng.str_hour
        frm.dgv_services_col_8.HeaderText = lng.str_day
        frm.dgv_services_col_9.HeaderText = lng.str_cons
        frm.dgv_services_col_10.HeaderText = lng.str_sim
        frm.dgv_services_col_11.HeaderText = lng.str_judge
        frm.dgv_services_col_12.HeaderText = lng.str_quality
        frm.dgv_services_col_13.HeaderText = lng.str_notes

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Modify window. Every delete button gets the same short delete text.
    ''' </summary>
    Friend Sub sub_txt_suppliers_mdf()

        ' Default instance of the supplier modify window.
        Dim frm As frm_suppliers_mdf = frm_suppliers_mdf

        frm.bt_option.Text = lng.str_bt_selection

        frm.lbl_title.Text = lng.str_supp
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_adm

        frm.tbp_01.Text = lng.str_supp
        frm.tbp_02.Text = lng.str_telfaxmob
        frm.tbp_03.Text = lng.str_contacts & " & " & lng.str_notes
        frm.tbp_04.Text = lng.str_legal_info
        frm.tbp_05.Text = lng.str_services

        frm.bt_cancel.Text = lng.str_bt_cancel
        frm.bt_validate.Text = lng.str_bt_validate

        ' The modify window has nine delete buttons, one per section, all showing
        ' str_bt_delete_sh.
        frm.bt_dlt_addr.Text = lng.str_bt_delete_sh
        frm.bt_dlt_phone.Text = lng.str_bt_delete_sh
        frm.bt_dlt_fax.Text = lng.str_bt_delete_sh
        frm.bt_dlt_mobil.Text = lng.str_bt_delete_sh
        frm.bt_dlt_mail.Text = lng.str_bt_delete_sh

        frm.bt_dlt_cont.Text = lng.str_bt_delete_sh

        frm.bt_dlt_leg.Text = lng.str_bt_delete_sh
        frm.bt_dlt_bnk.Text = lng.str_bt_delete_sh
        frm.bt_dlt_srv.Text = lng.str_bt_delete_sh

        ' The value labels are emptied, as in the add window.
        frm.lbl_id.Text = ""
        frm.lbl_rdate.Text = ""
        frm.lbl_cbx_direct.Text = lng.str_software_cat
        frm.lbl_status.Text = lng.str_legal_form
        frm.lbl_txt_status.Text = ""
        frm.lbl_addr.Text = lng.str_address

        frm.lbl_web.Text = lng.str_web
        frm.lbl_link_web.Text = ""

        frm.lbl_contacts.Text = lng.str_contacts

        frm.lbl_note.Text = lng.str_notes

        frm.lbl_legal.Text = lng.str_legal_info

        frm.lbl_bank.Text = lng.str_bank_details

        frm.lbl_services.Text = lng.str_services
        ' The selection column's header is left empty.
        frm.col_services_sel.HeaderText = ""
        ' Column 1 follows the unlabelled selection column. The thirteen headers repeat those of
        ' sub_txt_suppliers.
        frm.dgv_services_col_1.HeaderText = lng.str_sl_short
        frm.dgv_services_col_2.HeaderText = lng.str_tl_short
        frm.dgv_services_col_3.HeaderText = lng.str_price_word
        frm.dgv_services_col_4.HeaderText = lng.str_price_page
        frm.dgv_services_col_5.HeaderText = lng.str_revision
        frm.dgv_services_col_6.HeaderText = lng.str_mini
        frm.dgv_services_col_7.HeaderText = lng.str_hour
        frm.dgv_services_col_8.HeaderText = lng.str_day
        frm.dgv_services_col_9.HeaderText = lng.str_cons
        frm.dgv_services_col_10.HeaderText = lng.str_sim
        frm.dgv_services_col_11.HeaderText = lng.str_judge
        frm.dgv_services_col_12.HeaderText = lng.str_quality
        frm.dgv_services_col_13.HeaderText = lng.str_notes

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills frm_suppliers_cst like sub_txt_suppliers. It writes the same fixed value literals and
    ''' sets the full set of labels and service headers, but leaves lbl_counter alone.
    ''' </summary>
    Friend Sub sub_txt_suppliers_cst()

        Dim frm As frm_suppliers_cst = frm_suppliers_cst

        frm.bt_option.Text = lng.str_bt_selection

        frm.lbl_title.Text = lng.str_supp
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_cst

        frm.tbp_01.Text = lng.str_supp
        frm.tbp_02.Text = lng.str_telfaxmob
        frm.tbp_03.Text = lng.str_contacts & " & " & lng.str_notes
        frm.tbp_04.Text = lng.str_legal_info
        frm.tbp_05.Text = lng.str_services

        ' Fixed literals again, replacing whatever the value labels showed before the call.
        frm.lbl_id.Text = "0000"
        frm.lbl_rdate.Text = "05/06/2017"
        frm.lbl_cbx_direct.Text = lng.str_software_cat
        frm.lbl_status.Text = lng.str_legal_form
        frm.lbl_txt_status.Text = "OSVČ"
        frm.lbl_addr.Text = lng.str_address

        frm.lbl_web.Text = lng.str_web
        frm.lbl_link_web.Text = "http://www.agency.example"

        frm.lbl_phone.Text = lng.str_phone
        frm.lbl_mobil.Text = lng.str_mobile
        frm.lbl_fax.Text = lng.str_fax
        frm.lbl_mail.Text = lng.str_mail

        frm.lbl_contacts.Text = lng.str_contacts

        frm.lbl_note.Text = lng.str_notes

        frm.lbl_legal.Text = lng.str_legal_info
        frm.lbl_bank.Text = lng.str_bank_details
        frm.lbl_siret.Text = lng.str_siret & ":"
        frm.lbl_vat.Text = lng.str_vat_nb & ":"
        frm.lbl_urssaf.Text = lng.str_urssaf & ":"
        frm.lbl_legal_note.Text = lng.str_notes & ":"

        frm.lbl_bank_bank.Text = lng.str_bank_name & ":"
        frm.lbl_bank_acount.Text = lng.str_acount & ":"
        frm.lbl_bank_iban.Text = lng.str_iban & ":"
        frm.lbl_bank_bic.Text = lng.str_bic & ":"
        frm.lbl_bank_note.Text = lng.str_notes & ":"

        frm.lbl_services.Text = lng.str_services
        frm.dgv_services_col_1.HeaderText = lng.str_sl_short
        frm.dgv_services_col_2.HeaderText = lng.str_tl_short
        frm.dgv_services_col_3.HeaderText = lng.str_price_word
        frm.dgv_services_col_4.HeaderText = lng.str_price_page
        frm.dgv_services_col_5.HeaderText = lng.str_revision
        frm.dgv_services_col_6.HeaderText = lng.str_mini
        frm.dgv_services_col_7.HeaderText = lng.str_hour
        frm.dgv_services_col_8.HeaderText = lng.str_day
        frm.dgv_services_col_9.HeaderText = lng.str_cons
        frm.dgv_services_col_10.HeaderText = lng.str_sim
        frm.dgv_services_col_11.HeaderText = lng.str_judge
        frm.dgv_services_col_12.HeaderText = lng.str_quality
        frm.dgv_services_col_13.HeaderText = lng.str_notes

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the supplier selection window. Its search criteria use the long language, category and
    ''' rating texts.
    ''' </summary>
    Friend Sub sub_txt_suppliers_sel()

        ' Default instance of the supplier selection window.
        Dim frm As frm_suppliers_sel = frm_suppliers_sel

        ' The selection group box is left without a title.
        frm.gbx_selection.Text = ""

        ' The title uses the plural str_supps. Subtitle and type both show str_bt_selection, the
        ' text of bt_option in the supplier windows.
        frm.lbl_title.Text = lng.str_supps
        frm.lbl_subtitle.Text = lng.str_bt_selection
        frm.lbl_type.Text = lng.str_bt_selection

        frm.tbp_01.Text = lng.str_supps

        ' The criteria use the _long entries. The matching _short entries head the service columns
        ' in the supplier windows.
        frm.lbl_l_source.Text = lng.str_sl_long
        frm.lbl_l_target.Text = lng.str_tl_long
        frm.lbl_cat.Text = lng.str_software_cat
        frm.lbl_judge.Text = lng.str_judge_long
        frm.lbl_con.Text = lng.str_cons_long
        frm.lbl_sim.Text = lng.str_sim_long

        ' str_bt_search is used only by this button.
        frm.bt_research.Text = lng.str_bt_search

        ' This button shares str_all with the list filters.
        frm.bt_all.Text = lng.str_all

        ' Column numbering differs from the supplier windows here. Column 1 is the supplier, and
        ' source and target languages have no column.
        frm.dgv_services_col_1.HeaderText = lng.str_supps
        frm.dgv_services_col_2.HeaderText = lng.str_price_word
        frm.dgv_services_col_3.HeaderText = lng.str_price_page
        frm.dgv_services_col_4.HeaderText = lng.str_revision
        frm.dgv_services_col_5.HeaderText = lng.str_mini
        frm.dgv_services_col_6.HeaderText = lng.str_hour
        frm.dgv_services_col_7.HeaderText = lng.str_day
        frm.dgv_services_col_8.HeaderText = lng.str_quality
        ' The last column uses str_note in the singular, while the supplier service grids use
        ' str_notes for their notes column.
        frm.dgv_services_col_9.HeaderText = lng.str_note

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the supplier list window. It matches the customer list except that no filter group or
    ''' radio captions are set.
    ''' </summary>
    Friend Sub sub_txt_suppliers_lst()

        Dim frm As lst_suppliers = lst_suppliers

        frm.lbl_title.Text = lng.str_supps
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_lst

        frm.tbp_01.Text = lng.str_type_lst

        ' Column 1 uses the singular str_supp, as column 1 of the customer list uses str_cust.
        frm.dgv_list_col_1.HeaderText = lng.str_supp
        frm.dgv_list_col_2.HeaderText = lng.str_phone
        frm.dgv_list_col_3.HeaderText = lng.str_mobile
        frm.dgv_list_col_4.HeaderText = lng.str_fax
        frm.dgv_list_col_5.HeaderText = lng.str_mail
        frm.dgv_list_col_6.HeaderText = lng.str_web

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the mail window. The address book grid reuses the customer header even when rb_supp is
    ''' chosen.
    ''' </summary>
    Friend Sub sub_txt_mail()

        ' Default instance of the mail window.
        Dim frm As frm_mail = frm_mail

        ' The caption is the application name, as in the about and registration windows.
        frm.Text = gstr_appli

        frm.lbl_title.Text = lng.str_mail
        frm.lbl_subtitle.Text = ""
        ' The type label is emptied here, as in the invoicing and VAT declaration windows.
        frm.lbl_type.Text = ""

        frm.lbl_info.Text = lng.str_mail_info

        frm.lbl_addr.Text = lng.str_address
        ' The subject label uses str_object, the same entry as the order and invoice object
        ' labels, without a colon.
        frm.lbl_subject.Text = lng.str_object

        frm.lbl_addrbook.Text = lng.str_addrbook
        frm.dgv_list_col_1.HeaderText = lng.str_cust
        frm.dgv_list_col_2.HeaderText = lng.str_mail
        ' The two address book sources use the plural entries.
        frm.rb_cust.Text = lng.str_custs
        frm.rb_supp.Text = lng.str_supps

        ' OK and Close use the bt_ entries.
        frm.bt_ok.Text = lng.str_bt_ok
        frm.bt_close.Text = lng.str_bt_close

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the database message window: a fixed title, the shared subtitle, a close button and
    ''' thirteen message labels.
    ''' </summary>
    Friend Sub sub_txt_msg_db()

        Dim frm As frm_msg_db = frm_msg_db

        ' Fixed literal, so this title does not follow gstr_appli.
        frm.lbl_title.Text = "Bralenix"
        ' This is the shared subtitle entry also used on the start window.
        frm.lbl_subtitle.Text = lng.str_lbl_text_start

        ' This sub sets only one button.
        frm.bt_close.Text = lng.str_bt_close

        ' Message lines come as one first line, then numbered pairs 2a/2b to 7a/7b. Each label
        ' takes the lng entry with the same suffix.
        frm.lbl_1.Text = lng.str_msg_db_1
        frm.lbl_2a.Text = lng.str_msg_db_2a
        frm.lbl_2b.Text = lng.str_msg_db_2b
        frm.lbl_3a.Text = lng.str_msg_db_3a
        frm.lbl_3b.Text = lng.str_msg_db_3b
        frm.lbl_4a.Text = lng.str_msg_db_4a
        frm.lbl_4b.Text = lng.str_msg_db_4b
        frm.lbl_5a.Text = lng.str_msg_db_5a
        frm.lbl_5b.Text = lng.str_msg_db_5b
        frm.lbl_6a.Text = lng.str_msg_db_6a
        frm.lbl_6b.Text = lng.str_msg_db_6b
        frm.lbl_7a.Text = lng.str_msg_db_7a
        frm.lbl_7b.Text = lng.str_msg_db_7b

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the order record window.
    ''' </summary>
    Friend Sub sub_txt_orders()

        ' Default instance of the order record window.
        Dim frm As frm_orders = frm_orders

        frm.lbl_title.Text = lng.str_order
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_frm

        frm.tbp_01.Text = lng.str_order
        frm.tbp_02.Text = lng.str_detail
        ' Tab 3 joins the singular str_contact with str_notes, while the customer and supplier
        ' windows use the plural str_contacts.
        frm.tbp_03.Text = lng.str_contact & " & " & lng.str_notes

        ' bt_info uses str_bt_info_cust. The purchase window's bt_info uses str_bt_info_sup.
        frm.bt_info.Text = lng.str_bt_info_cust
        frm.bt_prch.Text = lng.str_purchase

        frm.lbl_client.Text = lng.str_cust
        frm.lbl_addr.Text = lng.str_address
        frm.lbl_faddr.Text = lng.str_faddress

        ' These section titles carry no colon, while the field labels below do.
        frm.lbl_order_main.Text = lng.str_order
        frm.lbl_costs_main.Text = lng.str_costs
        frm.lbl_contacts.Text = lng.str_contact
        frm.lbl_note.Text = lng.str_notes

        ' These ten field labels, each with a colon, repeat unchanged in the add, modify and cst
        ' order subs.
        frm.lbl_date.Text = lng.str_date & ":"
        frm.lbl_project.Text = lng.str_project & ":"
        frm.lbl_refcust.Text = lng.str_refcust & ":"
        frm.lbl_object.Text = lng.str_object & ":"
        frm.lbl_due_date.Text = lng.str_due_date & ":"
        ' The order windows use str_done_date_sf. The purchase windows use str_done_date_sm for
        ' their done-date label.
        frm.lbl_done_date.Text = lng.str_done_date_sf & ":"
        frm.lbl_totalht.Text = lng.str_totalht & ":"
        frm.lbl_costs.Text = lng.str_costs & ":"
        frm.lbl_margin.Text = lng.str_margin & ":"
        ' lbl_invoice_nb uses str_invoice plus a colon, not the str_invoice_nb entry that heads
        ' the invoice list.
        frm.lbl_invoice_nb.Text = lng.str_invoice & ":"

        ' The seven contact headers match those of the customer record window.
        frm.dgv_contacts_col_1.HeaderText = lng.str_last_name
        frm.dgv_contacts_col_2.HeaderText = lng.str_first_name
        frm.dgv_contacts_col_3.HeaderText = lng.str_function
        frm.dgv_contacts_col_4.HeaderText = lng.str_phone
        frm.dgv_contacts_col_5.HeaderText = lng.str_mobile
        frm.dgv_contacts_col_6.HeaderText = lng.str_mail
        frm.dgv_contacts_col_7.HeaderText = lng.str_notes

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the order add window. It matches the record window but adds the option, cancel,
    ''' validate and new-customer buttons and the customer type radio buttons.
    ''' </summary>
    Friend Sub sub_txt_orders_add()

        Dim frm As frm_orders_add = frm_orders_add

        frm.lbl_title.Text = lng.str_order
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_add

        frm.tbp_01.Text = lng.str_order
        frm.tbp_02.Text = lng.str_detail
        frm.tbp_03.Text = lng.str_contact & " & " & lng.str_notes

        ' The "?" after the supplier word is a fixed literal.
        frm.bt_option.Text = lng.str_supp & "?"
        frm.bt_cancel.Text = lng.str_bt_cancel
        frm.bt_validate.Text = lng.str_bt_validate
        ' str_bt_new_m labels the new-customer button here and in the modify window.
        frm.bt_customer.Text = lng.str_bt_new_m

        frm.lbl_client.Text = lng.str_cust
        frm.lbl_addr.Text = lng.str_address
        frm.lbl_faddr.Text = lng.str_faddress

        frm.lbl_order_main.Text = lng.str_order
        frm.lbl_costs_main.Text = lng.str_costs

        frm.lbl_contacts.Text = lng.str_contact
        frm.lbl_note.Text = lng.str_notes

        frm.lbl_date.Text = lng.str_date & ":"
        frm.lbl_project.Text = lng.str_project & ":"
        frm.lbl_refcust.Text = lng.str_refcust & ":"
        frm.lbl_object.Text = lng.str_object & ":"
        frm.lbl_due_date.Text = lng.str_due_date & ":"
        frm.lbl_done_date.Text = lng.str_done_date_sf & ":"
        frm.lbl_totalht.Text = lng.str_totalht & ":"
        frm.lbl_costs.Text = lng.str_costs & ":"
        frm.lbl_margin.Text = lng.str_margin & ":"
        frm.lbl_invoice_nb.Text = lng.str_invoice & ":"

        ' The same regular and occasional pair as the customer windows.
        frm.rb_regular.Text = lng.str_custs_regular
        frm.rb_occas.Text = lng.str_occas

        ' The contact headers match those of sub_txt_orders.
        frm.dgv_contacts_col_1.HeaderText = lng.str_last_name
        frm.dgv_contacts_col_2.HeaderText = lng.str_first_name
        frm.dgv_contacts_col_3.HeaderText = lng.str_function
        frm.dgv_contacts_col_4.HeaderText = lng.str_phone
        frm.dgv_contacts_col_5.HeaderText = lng.str_mobile
        frm.dgv_contacts_col_6.HeaderText = lng.str_mail
        frm.dgv_contacts_col_7.HeaderText = lng.str_notes

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the order modify window, the add window's captions plus two delete buttons.
    ''' </summary>
    Friend Sub sub_txt_orders_mdf()

        Dim frm As frm_orders_mdf = frm_orders_mdf

        frm.lbl_title.Text = lng.str_order
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_adm

        frm.tbp_01.Text = lng.str_order
        frm.tbp_02.Text = lng.str_detail
        frm.tbp_03.Text = lng.str_contact & " & " & lng.str_notes

        frm.bt_option.Text = lng.str_supp & "?"
        frm.bt_cancel.Text = lng.str_bt_cancel
        frm.bt_validate.Text = lng.str_bt_validate
        ' Both delete buttons share str_bt_delete_sh, as in the supplier modify window.
        frm.bt_dlt.Text = lng.str_bt_delete_sh
        frm.bt_dlt_cst.Text = lng.str_bt_delete_sh
        ' As in the add window, this sets the new-customer button.
        frm.bt_customer.Text = lng.str_bt_new_m

        frm.lbl_client.Text = lng.str_cust
        frm.lbl_addr.Text = lng.str_address
        frm.lbl_faddr.Text = lng.str_faddress

        frm.lbl_order_main.Text = lng.str_order
        frm.lbl_costs_main.Text = lng.str_costs

        frm.lbl_contacts.Text = lng.str_contact
        frm.lbl_note.Text = lng.str_notes

        frm.lbl_date.Text = lng.str_date & ":"
        frm.lbl_project.Text = lng.str_project & ":"
        frm.lbl_refcust.Text = lng.str_refcust & ":"
        frm.lbl_object.Text = lng.str_object & ":"
        frm.lbl_due_date.Text = lng.str_due_date & ":"
        frm.lbl_done_date.Text = lng.str_done_date_sf & ":"
        frm.lbl_totalht.Text = lng.str_totalht & ":"
        frm.lbl_costs.Text = lng.str_costs & ":"
        frm.lbl_margin.Text = lng.str_margin & ":"
        frm.lbl_invoice_nb.Text = lng.str_invoice & ":"

        frm.rb_regular.Text = lng.str_custs_regular
        frm.rb_occas.Text = lng.str_occas

        frm.dgv_contacts_col_1.HeaderText = lng.str_last_name
        frm.dgv_contacts_col_2.HeaderText = lng.str_first_name
        frm.dgv_contacts_col_3.HeaderText = lng.str_function
        frm.dgv_contacts_col_4.HeaderText = lng.str_phone
        frm.dgv_contacts_col_5.HeaderText = lng.str_mobile
        frm.dgv_contacts_col_6.HeaderText = lng.str_mail
        frm.dgv_contacts_col_7.HeaderText = lng.str_notes

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the order cst window with the record window's labels and headers, without any buttons.
    ''' </summary>
    Friend Sub sub_txt_orders_cst()

        Dim frm As frm_orders_cst = frm_orders_cst

        frm.lbl_title.Text = lng.str_order
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_cst

        frm.tbp_01.Text = lng.str_order
        frm.tbp_02.Text = lng.str_detail
        frm.tbp_03.Text = lng.str_contact & " & " & lng.str_notes

        frm.lbl_client.Text = lng.str_cust
        frm.lbl_addr.Text = lng.str_address
        frm.lbl_faddr.Text = lng.str_faddress

        frm.lbl_order_main.Text = lng.str_order
        frm.lbl_costs_main.Text = lng.str_costs
        frm.lbl_contacts.Text = lng.str_contact
        frm.lbl_note.Text = lng.str_notes

        frm.lbl_date.Text = lng.str_date & ":"
        frm.lbl_project.Text = lng.str_project & ":"
        frm.lbl_refcust.Text = lng.str_refcust & ":"
        frm.lbl_object.Text = lng.str_object & ":"
        frm.lbl_due_date.Text = lng.str_due_date & ":"
        frm.lbl_done_date.Text = lng.str_done_date_sf & ":"
        frm.lbl_totalht.Text = lng.str_totalht & ":"
        frm.lbl_costs.Text = lng.str_costs & ":"
        frm.lbl_margin.Text = lng.str_margin & ":"
        frm.lbl_invoice_nb.Text = lng.str_invoice & ":"

        frm.dgv_contacts_col_1.HeaderText = lng.str_last_name
        frm.dgv_contacts_col_2.HeaderText = lng.str_first_name
        frm.dgv_contacts_col_3.HeaderText = lng.str_function
        frm.dgv_contacts_col_4.HeaderText = lng.str_phone
        frm.dgv_contacts_col_5.HeaderText = lng.str_mobile
        frm.dgv_contacts_col_6.HeaderText = lng.str_mail
        frm.dgv_contacts_col_7.HeaderText = lng.str_notes

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the order list window: a list tab and a delivery tab with its own validate and cancel
    ''' buttons.
    ''' </summary>
    Friend Sub sub_txt_orders_lst()

        ' Default instance of the order list window.
        Dim frm As lst_orders = lst_orders

        frm.lbl_title.Text = lng.str_orders
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_lst

        ' The first tab uses str_type_cst, not str_type_lst. The invoice and purchase lists do the
        ' same.
        frm.tbp_01.Text = lng.str_type_cst
        frm.tbp_02.Text = lng.str_supply

        ' The heading of the second tab starts empty.
        frm.lbl_main_2.Text = ""

        frm.bt_validate.Text = lng.str_bt_validate
        frm.bt_cancel.Text = lng.str_bt_cancel

        ' The filter group has no title here.
        frm.gbx_list.Text = ""

        ' Six filters: all, done, not supplied, invoiced, not invoiced and delay, using the _pf
        ' forms of the done and status entries.
        frm.rb_list_1.Text = lng.str_all
        frm.rb_list_2.Text = lng.str_done_date_pf
        frm.rb_list_3.Text = lng.str_notsupplied_pf
        frm.rb_list_4.Text = lng.str_invoiced_pf
        frm.rb_list_5.Text = lng.str_notinvoiced_pf
        frm.rb_list_6.Text = lng.str_delay

        ' Ten columns. Number and invoice number use the short _sh entries.
        frm.dgv_list_col_1.HeaderText = lng.str_order_nb_sh
        frm.dgv_list_col_2.HeaderText = lng.str_date
        frm.dgv_list_col_3.HeaderText = lng.str_cust
        frm.dgv_list_col_4.HeaderText = lng.str_refcust
        frm.dgv_list_col_5.HeaderText = lng.str_due_date
        frm.dgv_list_col_6.HeaderText = lng.str_done_date_sf
        frm.dgv_list_col_7.HeaderText = lng.str_invoice_nb_sh
        frm.dgv_list_col_8.HeaderText = lng.str_sum
        frm.dgv_list_col_9.HeaderText = lng.str_costs
        frm.dgv_list_col_10.HeaderText = lng.str_margin

        ' The first column of the delivery grid has no header.
        frm.dgv_list_2_col_1.HeaderText = ""
        ' The delivery grid's headers are taken from the same entries as the matching list
        ' columns.
        frm.dgv_list_2_col_2.HeaderText = lng.str_done_date_sf
        frm.dgv_list_2_col_3.HeaderText = lng.str_order_nb_sh
        frm.dgv_list_2_col_4.HeaderText = lng.str_due_date
        frm.dgv_list_2_col_5.HeaderText = lng.str_sum

        ' Only the sum, costs and margin totals are labelled, each with a colon.
        frm.lbl_total.Text = lng.str_sum & ":"
        frm.lbl_costs.Text = lng.str_costs & ":"
        frm.lbl_margin.Text = lng.str_margin & ":"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the invoice record window.
    ''' </summary>
    Friend Sub sub_txt_invoices()

        ' Default instance of the invoice record window.
        Dim frm As frm_invoices = frm_invoices

        frm.lbl_title.Text = lng.str_invoice
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_frm

        frm.tbp_01.Text = lng.str_invoice
        frm.tbp_02.Text = lng.str_detail
        ' Tab 3 shows only str_notes, while the order windows join contact and notes.
        frm.tbp_03.Text = lng.str_notes

        frm.bt_info.Text = lng.str_bt_info_cust

        ' The first print-language option shows the current language code, and the second is
        ' always "EN". When gstr_lng is "EN", both options read the same.
        frm.rb_language_1.Text = gstr_lng
        frm.rb_language_2.Text = "EN"

        frm.lbl_client.Text = lng.str_cust
        frm.lbl_addr.Text = lng.str_address
        frm.lbl_faddr.Text = lng.str_faddress

        ' lbl_invoice_main repeats the title entry.
        frm.lbl_invoice_main.Text = lng.str_invoice
        frm.lbl_note.Text = lng.str_notes

        frm.lbl_date.Text = lng.str_date & ":"
        frm.lbl_project.Text = lng.str_project & ":"
        frm.lbl_refcust.Text = lng.str_refcust & ":"
        frm.lbl_object.Text = lng.str_object & ":"
        ' The invoice field labels include term, paid, VAT and deposit, which the order windows
        ' lack.
        frm.lbl_term.Text = lng.str_term & ":"
        frm.lbl_paid.Text = lng.str_paid_sf & ":"
        frm.lbl_totalht.Text = lng.str_totalht & ":"
        frm.lbl_vat.Text = lng.str_vat & ":"
        frm.lbl_deposit.Text = lng.str_deposit & ":"
        frm.lbl_totalttc.Text = lng.str_totalttc & ":"
        ' lbl_emission gets no colon. The currency label next to it is set from the settings
        ' default.
        frm.lbl_emission.Text = lng.str_emission
        ' Shows the default value declared for the st_currency setting, not a value the user
        ' saved. If no setting of that name is found, the indexer gives Nothing and this line
        ' throws NullReferenceException. Renaming the setting therefore breaks every form that
        ' uses this pattern.
        frm.lbl_cur_issued.Text = CStr(My.Settings.PropertyValues("st_currency").Property.DefaultValue)
        ' Invoice windows use str_order_ref for the order number label. The estimate windows use
        ' str_order there.
        frm.lbl_order_nb.Text = lng.str_order_ref & ":"
        ' This label sits with the two print-language radio buttons set above.
        frm.lbl_lng_print.Text = lng.str_print_lng
        frm.lbl_account.Text = lng.str_account
        frm.lbl_profil.Text = lng.str_profil


        frm = Nothing

    End Sub

    ''' <summary>
    ''' Add-invoice window. Only the title, type and field labels are set; tab pages and buttons are
    ''' not touched.
    ''' </summary>
    Friend Sub sub_txt_invoices_add()

        ' Default instance of the invoice add window.
        Dim frm As frm_invoices_add = frm_invoices_add

        ' The title uses str_invoicing, while the other invoice subs use str_invoice. The subtitle
        ' is not set.
        frm.lbl_title.Text = lng.str_invoicing
        frm.lbl_type.Text = lng.str_type_add

        frm.lbl_date.Text = lng.str_date & ":"
        frm.lbl_project.Text = lng.str_project & ":"
        frm.lbl_refcust.Text = lng.str_refcust & ":"
        frm.lbl_object.Text = lng.str_object & ":"
        frm.lbl_vat.Text = lng.str_vat & ":"
        frm.lbl_deposit.Text = lng.str_deposit & ":"
        frm.lbl_term.Text = lng.str_term & ":"
        ' The free-text label appears only here and in the modify window.
        frm.lbl_free_txt.Text = lng.str_free_txt & ":"
        frm.lbl_note.Text = lng.str_note & ":"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the invoice modify window, with cancel and validate, the print-language options and
    ''' the currency change button.
    ''' </summary>
    Friend Sub sub_txt_invoices_mdf()

        Dim frm As frm_invoices_mdf = frm_invoices_mdf

        frm.lbl_title.Text = lng.str_invoice
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_adm

        frm.tbp_01.Text = lng.str_invoice
        frm.tbp_02.Text = lng.str_detail
        frm.tbp_03.Text = lng.str_notes

        frm.bt_cancel.Text = lng.str_bt_cancel
        frm.bt_validate.Text = lng.str_bt_validate

        frm.rb_language_1.Text = gstr_lng
        frm.rb_language_2.Text = "EN"

        frm.lbl_account.Text = lng.str_account
        frm.lbl_profil.Text = lng.str_profil

        ' str_info_editable also fills lbl_info in the purchase modify window.
        frm.lbl_info.Text = lng.str_info_editable

        frm.lbl_client.Text = lng.str_cust
        frm.lbl_addr.Text = lng.str_address
        frm.lbl_faddr.Text = lng.str_faddress

        frm.lbl_invoice_main.Text = lng.str_invoice
        frm.lbl_note.Text = lng.str_notes

        frm.lbl_date.Text = lng.str_date & ":"
        frm.lbl_project.Text = lng.str_project & ":"
        frm.lbl_refcust.Text = lng.str_refcust & ":"
        frm.lbl_object.Text = lng.str_object & ":"
        frm.lbl_term.Text = lng.str_term & ":"
        ' The modify window has the free-text label that the record and cst windows lack.
        frm.lbl_free_txt.Text = lng.str_free_txt & ":"
        frm.lbl_paid.Text = lng.str_paid_sf & ":"
        frm.lbl_totalht.Text = lng.str_totalht & ":"
        frm.lbl_vat.Text = lng.str_vat & ":"
        frm.lbl_deposit.Text = lng.str_deposit & ":"
        frm.lbl_totalttc.Text = lng.str_totalttc & ":"
        frm.lbl_emission.Text = lng.str_emission
        ' Same st_currency default as in sub_txt_invoices; bt_cur next to it gets the change text.
        frm.lbl_cur.Text = CStr(My.Settings.PropertyValues("st_currency").Property.DefaultValue)
        ' str_change is also the text of bt_pw in sub_txt_ut_appli and of the bt_cur buttons in
        ' the purchase and estimate modify windows.
        frm.bt_cur.Text = lng.str_change
        frm.lbl_order_nb.Text = lng.str_order_ref & ":"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the invoice cst window. It matches the record window, without bt_info.
    ''' </summary>
    Friend Sub sub_txt_invoices_cst()

        Dim frm As frm_invoices_cst = frm_invoices_cst

        frm.lbl_title.Text = lng.str_invoice
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_cst

        frm.tbp_01.Text = lng.str_invoice
        frm.tbp_02.Text = lng.str_detail
        frm.tbp_03.Text = lng.str_notes

        frm.rb_language_1.Text = gstr_lng
        frm.rb_language_2.Text = "EN"

        ' The print-language, profile and account labels come first here, but the order of these
        ' lines does not matter.
        frm.lbl_lng_print.Text = lng.str_print_lng
        frm.lbl_profil.Text = lng.str_profil
        frm.lbl_account.Text = lng.str_account

        frm.lbl_client.Text = lng.str_cust
        frm.lbl_addr.Text = lng.str_address
        frm.lbl_faddr.Text = lng.str_faddress

        frm.lbl_invoice_main.Text = lng.str_invoice
        frm.lbl_note.Text = lng.str_notes

        frm.lbl_date.Text = lng.str_date & ":"
        frm.lbl_project.Text = lng.str_project & ":"
        frm.lbl_refcust.Text = lng.str_refcust & ":"
        frm.lbl_object.Text = lng.str_object & ":"
        frm.lbl_term.Text = lng.str_term & ":"
        frm.lbl_paid.Text = lng.str_paid_sf & ":"
        frm.lbl_totalht.Text = lng.str_totalht & ":"
        frm.lbl_vat.Text = lng.str_vat & ":"
        frm.lbl_deposit.Text = lng.str_deposit & ":"
        frm.lbl_totalttc.Text = lng.str_totalttc & ":"
        frm.lbl_emission.Text = lng.str_emission
        ' Same st_currency default pattern as in sub_txt_invoices.
        frm.lbl_cur.Text = CStr(My.Settings.PropertyValues("st_currency").Property.DefaultValue)
        frm.lbl_order_nb.Text = lng.str_order_ref & ":"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the invoice list window: a list tab and a payment tab.
    ''' </summary>
    Friend Sub sub_txt_invoices_lst()

        ' Default instance of the invoice list window.
        Dim frm As lst_invoices = lst_invoices

        frm.lbl_title.Text = lng.str_invoices
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_lst

        ' str_type_cst on the list tab, as in the order list.
        frm.tbp_01.Text = lng.str_type_cst
        frm.tbp_02.Text = lng.str_payment

        ' The heading of the payment tab starts empty.
        frm.lbl_main_2.Text = ""

        frm.bt_validate.Text = lng.str_bt_validate
        frm.bt_cancel.Text = lng.str_bt_cancel

        frm.gbx_list.Text = ""

        frm.rb_list_1.Text = lng.str_all
        ' The paid and not-paid filters use the _pf forms. The purchase list uses the _pm forms.
        frm.rb_list_2.Text = lng.str_paied_pf
        frm.rb_list_3.Text = lng.str_notpaied_pf
        ' Fixed literals, shown unchanged in every language.
        frm.rb_list_4.Text = "> 30"
        ' These literals have no unit attached in the text; only their number differs.
        frm.rb_list_5.Text = "> 60"
        frm.rb_list_6.Text = "> 90"

        ' Column 1 uses str_invoice_nb, while column 3 of the payment grid uses the short
        ' str_invoice_nb_sh.
        frm.dgv_list_col_1.HeaderText = lng.str_invoice_nb
        frm.dgv_list_col_2.HeaderText = lng.str_cust
        frm.dgv_list_col_3.HeaderText = lng.str_emission_date_sf
        frm.dgv_list_col_4.HeaderText = lng.str_paid_sf
        ' "<>" is a fixed header, not translated.
        frm.dgv_list_col_5.HeaderText = "<>"
        frm.dgv_list_col_6.HeaderText = lng.str_sum
        frm.dgv_list_col_7.HeaderText = lng.str_vat
        frm.dgv_list_col_8.HeaderText = lng.str_totalttc

        ' The empty parentheses after HeaderText change nothing in Visual Basic; this is the same
        ' property assignment as in the other grids.
        frm.dgv_list_2_col_1.HeaderText() = ""
        frm.dgv_list_2_col_2.HeaderText() = lng.str_paid_sf
        frm.dgv_list_2_col_3.HeaderText() = lng.str_invoice_nb_sh
        frm.dgv_list_2_col_4.HeaderText() = lng.str_emission_date_sf
        frm.dgv_list_2_col_5.HeaderText() = lng.str_totalttc

        ' The three totals are labelled ht, VAT and ttc, each with a colon.
        frm.lbl_totalht.Text = lng.str_totalht & ":"
        frm.lbl_vat.Text = lng.str_vat & ":"
        frm.lbl_totalttc.Text = lng.str_totalttc & ":"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the invoicing window. Column 1 of the grid has an empty header.
    ''' </summary>
    Friend Sub sub_txt_invoicing()

        ' Default instance of the invoicing window.
        Dim frm As frm_invoicing = frm_invoicing

        frm.lbl_title.Text = lng.str_invoicing
        frm.lbl_subtitle.Text = ""
        ' The type label is emptied, so this window shows no type text.
        frm.lbl_type.Text = ""

        frm.tbp_01.Text = lng.str_invoicing

        frm.gbx_list.Text = ""

        ' The two filters use str_inv_without and str_inv_with.
        frm.rb_list_1.Text = lng.str_inv_without
        frm.rb_list_2.Text = lng.str_inv_with

        ' str_inv_separate and str_inv_global are used only by these two buttons.
        frm.bt_separate.Text = lng.str_inv_separate
        frm.bt_global.Text = lng.str_inv_global

        frm.dgv_col_1.HeaderText = ""
        ' Columns 2 to 6 name the order, customer, address, city and total. Only this window uses
        ' str_city.
        frm.dgv_col_2.HeaderText = lng.str_order
        frm.dgv_col_3.HeaderText = lng.str_cust
        frm.dgv_col_4.HeaderText = lng.str_address
        frm.dgv_col_5.HeaderText = lng.str_city
        frm.dgv_col_6.HeaderText = lng.str_totalht

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the password prompt.
    ''' </summary>
    Friend Sub sub_txt_pwd()

        ' Default instance of the password prompt.
        Dim frm As frm_pwd = frm_pwd

        ' str_pwd also titles the password change window and labels its current-password field.
        frm.lbl_pwd.Text = lng.str_pwd
        frm.lbl_rest.Text = lng.str_pwd_rest

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the purchase record window. Its labels follow the order window, with instructions in
    ''' place of contacts.
    ''' </summary>
    Friend Sub sub_txt_purchases()

        Dim frm As frm_purchases = frm_purchases

        frm.lbl_title.Text = lng.str_purchase
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_frm

        frm.tbp_01.Text = lng.str_purchase
        frm.tbp_02.Text = lng.str_detail
        ' Tab 3 joins str_instructions and str_notes with the fixed " & ".
        frm.tbp_03.Text = lng.str_instructions & " & " & lng.str_notes

        ' The supplier information button uses str_bt_info_sup.
        frm.bt_info.Text = lng.str_bt_info_sup

        frm.rb_language_1.Text = gstr_lng
        frm.rb_language_2.Text = "EN"

        ' The print-language label with the two options set above.
        frm.lbl_lng_print.Text = lng.str_print_lng
        frm.lbl_profil.Text = lng.str_profil

        ' The section titles have no colon.
        frm.lbl_supplier_main.Text = lng.str_supp
        frm.lbl_mail_main.Text = lng.str_mail
        frm.lbl_detail_main.Text = lng.str_detail
        frm.lbl_instructions_main.Text = lng.str_instructions
        frm.lbl_note_main.Text = lng.str_notes

        frm.lbl_date.Text = lng.str_date & ":"
        frm.lbl_object.Text = lng.str_object & ":"
        frm.lbl_due_date.Text = lng.str_due_date & ":"
        ' The purchase windows use the _sm forms of the done-date and paid entries.
        frm.lbl_done_date.Text = lng.str_done_date_sm & ":"
        frm.lbl_paid.Text = lng.str_paid_sm & ":"
        ' Only the ht total is labelled here.
        frm.lbl_totalht.Text = lng.str_totalht & ":"

        frm.lbl_emission.Text = lng.str_emission
        ' Same st_currency default as in sub_txt_invoices.
        frm.lbl_cur_issued.Text = CStr(My.Settings.PropertyValues("st_currency").Property.DefaultValue)

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the purchase add window. Only the title, type and field labels are set, and the
    ''' subtitle is not touched.
    ''' </summary>
    Friend Sub sub_txt_purchases_add()

        Dim frm As frm_purchases_add = frm_purchases_add

        frm.lbl_title.Text = lng.str_purchase
        frm.lbl_type.Text = lng.str_type_add

        ' lbl_order uses str_order_nb plus a colon.
        frm.lbl_order.Text = lng.str_order_nb & ":"
        frm.lbl_supplier.Text = lng.str_supp & ":"
        frm.lbl_date.Text = lng.str_date & ":"
        frm.lbl_object.Text = lng.str_object & ":"
        frm.lbl_due_date.Text = lng.str_due_date & ":"
        frm.lbl_instructions.Text = lng.str_instructions & ":"
        frm.lbl_note.Text = lng.str_note & ":"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the purchase modify window, with cancel, validate, the print-language options and the
    ''' currency change button.
    ''' </summary>
    Friend Sub sub_txt_purchases_mdf()

        Dim frm As frm_purchases_mdf = frm_purchases_mdf

        frm.lbl_title.Text = lng.str_purchase
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_adm

        frm.tbp_01.Text = lng.str_purchase
        frm.tbp_02.Text = lng.str_detail
        frm.tbp_03.Text = lng.str_instructions & " & " & lng.str_notes

        frm.bt_cancel.Text = lng.str_bt_cancel
        frm.bt_validate.Text = lng.str_bt_validate

        frm.rb_language_1.Text = gstr_lng
        frm.rb_language_2.Text = "EN"

        ' The same editable-information text as the invoice modify window.
        frm.lbl_info.Text = lng.str_info_editable

        frm.lbl_supplier_main.Text = lng.str_supp
        frm.lbl_mail_main.Text = lng.str_mail
        frm.lbl_detail_main.Text = lng.str_detail
        frm.lbl_instructions_main.Text = lng.str_instructions
        frm.lbl_note_main.Text = lng.str_notes

        frm.lbl_date.Text = lng.str_date & ":"
        frm.lbl_object.Text = lng.str_object & ":"
        frm.lbl_due_date.Text = lng.str_due_date & ":"
        frm.lbl_done_date.Text = lng.str_done_date_sm & ":"
        frm.lbl_paid.Text = lng.str_paid_sm & ":"
        frm.lbl_totalht.Text = lng.str_totalht & ":"

        frm.lbl_emission.Text = lng.str_emission
        frm.lbl_cur_issued.Text = CStr(My.Settings.PropertyValues("st_currency").Property.DefaultValue)
        ' bt_cur next to the currency label gets the change text, as in the invoice modify window.
        frm.bt_cur.Text = lng.str_change
        ' lbl_profil is set last here, without a colon.
        frm.lbl_profil.Text = lng.str_profil

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the purchase cst window like the record window, without bt_info.
    ''' </summary>
    Friend Sub sub_txt_purchases_cst()

        Dim frm As frm_purchases_cst = frm_purchases_cst

        frm.lbl_title.Text = lng.str_purchase
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_cst

        frm.tbp_01.Text = lng.str_purchase
        frm.tbp_02.Text = lng.str_detail
        frm.tbp_03.Text = lng.str_instructions & " & " & lng.str_notes

        frm.rb_language_1.Text = gstr_lng
        frm.rb_language_2.Text = "EN"

        frm.lbl_lng_print.Text = lng.str_print_lng
        frm.lbl_profil.Text = lng.str_profil

        frm.lbl_supplier_main.Text = lng.str_supp
        frm.lbl_mail_main.Text = lng.str_mail
        frm.lbl_detail_main.Text = lng.str_detail
        frm.lbl_instructions_main.Text = lng.str_instructions
        frm.lbl_note_main.Text = lng.str_notes

        frm.lbl_date.Text = lng.str_date & ":"
        frm.lbl_object.Text = lng.str_object & ":"
        frm.lbl_due_date.Text = lng.str_due_date & ":"
        frm.lbl_done_date.Text = lng.str_done_date_sm & ":"
        frm.lbl_paid.Text = lng.str_paid_sm & ":"
        frm.lbl_totalht.Text = lng.str_totalht & ":"

        frm.lbl_emission.Text = lng.str_emission
        ' Same st_currency default pattern as in sub_txt_invoices.
        frm.lbl_cur_issued.Text = CStr(My.Settings.PropertyValues("st_currency").Property.DefaultValue)

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the purchase list window, which has three tabs. The delivery and payment tabs each
    ''' have their own validate button.
    ''' </summary>
    Friend Sub sub_txt_purchases_lst()

        ' Default instance of the purchase list window.
        Dim frm As lst_purchases = lst_purchases

        frm.lbl_title.Text = lng.str_purchases
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_lst

        ' Three tabs: list, delivery and payment.
        frm.tbp_01.Text = lng.str_type_cst
        frm.tbp_02.Text = lng.str_supply
        frm.tbp_03.Text = lng.str_payment

        ' The headings of the delivery and payment tabs start empty.
        frm.lbl_main_2.Text = ""
        frm.lbl_main_3.Text = ""

        ' The delivery and payment tabs each have a validate button, but only one cancel button is
        ' set.
        frm.bt_validate_2.Text = lng.str_bt_validate
        frm.bt_validate_3.Text = lng.str_bt_validate
        frm.bt_cancel.Text = lng.str_bt_cancel

        frm.gbx_list.Text = ""

        ' The first three filters use the _pm done-date and not-supplied entries.
        frm.rb_list_1.Text = lng.str_all
        frm.rb_list_2.Text = lng.str_done_date_pm
        frm.rb_list_3.Text = lng.str_notsupplied_pm
        ' Left keeps the first three characters of the done-date text, and a hyphen joins it to
        ' the payment text. "Abcdef" and "Xyz" give "Abc-Xyz". A text shorter than three
        ' characters is kept whole, and Nothing becomes an empty string.
        frm.rb_list_4.Text = Left(lng.str_done_date_pm, 3) & "-" & lng.str_notpaied_pm
        ' Built the same way as rb_list_4, with the paid text in place of the not-paid text.
        frm.rb_list_5.Text = Left(lng.str_done_date_pm, 3) & "-" & lng.str_paied_pm
        ' The sixth option gets no caption.
        frm.rb_list_6.Text = ""

        ' Column 1 uses str_nb, not an order-number entry.
        frm.dgv_list_col_1.HeaderText = lng.str_nb
        frm.dgv_list_col_2.HeaderText = lng.str_supp
        frm.dgv_list_col_3.HeaderText = lng.str_emission_date_sm
        frm.dgv_list_col_4.HeaderText = lng.str_due_date
        frm.dgv_list_col_5.HeaderText = lng.str_done_date_sm
        ' The same fixed "<>" header as the invoice list.
        frm.dgv_list_col_6.HeaderText = "<>"
        frm.dgv_list_col_7.HeaderText = lng.str_paid_sm
        frm.dgv_list_col_8.HeaderText = lng.str_sum

        ' The delivery grid has an empty first column, then done date, number, due date and sum.
        frm.dgv_list_2_col_1.HeaderText = ""
        frm.dgv_list_2_col_2.HeaderText = lng.str_done_date_sm
        frm.dgv_list_2_col_3.HeaderText = lng.str_nb
        frm.dgv_list_2_col_4.HeaderText = lng.str_due_date
        frm.dgv_list_2_col_5.HeaderText = lng.str_sum


        ' The payment grid follows the same layout with the paid entry in column 2.
        frm.dgv_list_3_col_1.HeaderText = ""
        frm.dgv_list_3_col_2.HeaderText = lng.str_paid_sm
        frm.dgv_list_3_col_3.HeaderText = lng.str_nb
        frm.dgv_list_3_col_4.HeaderText = lng.str_done_date_sm
        frm.dgv_list_3_col_5.HeaderText = lng.str_sum

        ' Only the sum total is labelled, unlike the order list, which also labels costs and
        ' margin.
        frm.lbl_total.Text = lng.str_sum & ":"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the estimate record window.
    ''' </summary>
    Friend Sub sub_txt_estimates()

        ' Default instance of the estimate record window.
        Dim frm As frm_estimates = frm_estimates

        frm.lbl_title.Text = lng.str_estimate
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_frm

        frm.tbp_01.Text = lng.str_estimate
        frm.tbp_02.Text = lng.str_detail
        ' Tab 3 shows only notes, as in the invoice windows.
        frm.tbp_03.Text = lng.str_notes

        ' "=> " is a fixed prefix before the translated order word.
        frm.bt_option.Text = "=> " & lng.str_order
        ' The same customer information button as the order and invoice windows.
        frm.bt_info.Text = lng.str_bt_info_cust


        ' The print-language options, as in the invoice and purchase windows.
        frm.rb_language_1.Text = gstr_lng
        frm.rb_language_2.Text = "EN"

        ' The section titles name the customer, contact, detail and notes.
        frm.lbl_customer_main.Text = lng.str_cust
        frm.lbl_contact_main.Text = lng.str_contact
        frm.lbl_detail_main.Text = lng.str_detail
        frm.lbl_note_main.Text = lng.str_notes

        frm.lbl_date.Text = lng.str_date & ":"
        frm.lbl_object.Text = lng.str_object & ":"
        frm.lbl_due_date.Text = lng.str_due_date & ":"
        ' Only the estimate windows use str_comment.
        frm.lbl_comment.Text = lng.str_comment & ":"
        frm.lbl_totalht.Text = lng.str_totalht & ":"

        frm.lbl_emission.Text = lng.str_emission
        frm.lbl_cur.Text = CStr(My.Settings.PropertyValues("st_currency").Property.DefaultValue)

        ' The estimate windows label the order number with str_order, while the invoice windows
        ' use str_order_ref.
        frm.lbl_order_nb.Text = lng.str_order & ":"
        frm.lbl_lng_print.Text = lng.str_print_lng
        frm.lbl_profil.Text = lng.str_profil

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the estimate add window. It adds the registered and not-registered options, and no
    ''' currency label is set.
    ''' </summary>
    Friend Sub sub_txt_estimates_add()

        Dim frm As frm_estimates_add = frm_estimates_add

        frm.lbl_title.Text = lng.str_estimate
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_add

        frm.tbp_01.Text = lng.str_estimate
        frm.tbp_02.Text = lng.str_detail
        frm.tbp_03.Text = lng.str_notes

        frm.bt_cancel.Text = lng.str_bt_cancel
        frm.bt_validate.Text = lng.str_bt_validate

        frm.rb_language_1.Text = gstr_lng
        frm.rb_language_2.Text = "EN"

        ' These two options use str_registered and str_notregistered.
        frm.rb_registred.Text = lng.str_registered
        frm.rb_notregistered.Text = lng.str_notregistered


        frm.lbl_customer_main.Text = lng.str_cust
        frm.lbl_contact_main.Text = lng.str_contact
        frm.lbl_detail_main.Text = lng.str_detail
        frm.lbl_note_main.Text = lng.str_notes

        frm.lbl_date.Text = lng.str_date & ":"
        frm.lbl_object.Text = lng.str_object & ":"
        frm.lbl_due_date.Text = lng.str_due_date & ":"
        frm.lbl_comment.Text = lng.str_comment & ":"
        frm.lbl_totalht.Text = lng.str_totalht & ":"

        ' This is the last label set, still with a colon.
        frm.lbl_order_nb.Text = lng.str_order & ":"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the estimate modify window, with cancel, validate and the currency change button.
    ''' </summary>
    Friend Sub sub_txt_estimates_mdf()

        Dim frm As frm_estimates_mdf = frm_estimates_mdf

        frm.lbl_title.Text = lng.str_estimate
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_adm

        frm.tbp_01.Text = lng.str_estimate
        frm.tbp_02.Text = lng.str_detail
        frm.tbp_03.Text = lng.str_notes

        frm.bt_cancel.Text = lng.str_bt_cancel
        frm.bt_validate.Text = lng.str_bt_validate

        frm.rb_language_1.Text = gstr_lng
        frm.rb_language_2.Text = "EN"

        ' lbl_profil is set without a colon.
        frm.lbl_profil.Text = lng.str_profil

        frm.lbl_customer_main.Text = lng.str_cust
        frm.lbl_contact_main.Text = lng.str_contact
        frm.lbl_detail_main.Text = lng.str_detail
        frm.lbl_note_main.Text = lng.str_notes

        frm.lbl_date.Text = lng.str_date & ":"
        frm.lbl_object.Text = lng.str_object & ":"
        frm.lbl_due_date.Text = lng.str_due_date & ":"
        frm.lbl_comment.Text = lng.str_comment & ":"
        frm.lbl_totalht.Text = lng.str_totalht & ":"

        frm.lbl_emission.Text = lng.str_emission
        frm.lbl_cur.Text = CStr(My.Settings.PropertyValues("st_currency").Property.DefaultValue)
        ' str_change also labels the currency button in the invoice and purchase modify windows.
        frm.bt_cur.Text = lng.str_change

        frm.lbl_order_nb.Text = lng.str_order & ":"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the estimate cst window. It has bt_info and the print-language label.
    ''' </summary>
    Friend Sub sub_txt_estimates_cst()

        Dim frm As frm_estimates_cst = frm_estimates_cst

        frm.lbl_title.Text = lng.str_estimate
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_cst

        frm.tbp_01.Text = lng.str_estimate
        frm.tbp_02.Text = lng.str_detail
        frm.tbp_03.Text = lng.str_notes
        ' Of the estimate subs, only the record and cst windows set bt_info.
        frm.bt_info.Text = lng.str_bt_info_cust

        frm.rb_language_1.Text = gstr_lng
        frm.rb_language_2.Text = "EN"

        ' The print-language label, without a colon.
        frm.lbl_lng_print.Text = lng.str_print_lng

        frm.lbl_customer_main.Text = lng.str_cust
        frm.lbl_contact_main.Text = lng.str_contact
        frm.lbl_detail_main.Text = lng.str_detail
        frm.lbl_note_main.Text = lng.str_notes

        frm.lbl_date.Text = lng.str_date & ":"
        frm.lbl_object.Text = lng.str_object & ":"
        frm.lbl_due_date.Text = lng.str_due_date & ":"
        frm.lbl_comment.Text = lng.str_comment & ":"
        frm.lbl_totalht.Text = lng.str_totalht & ":"

        frm.lbl_emission.Text = lng.str_emission
        frm.lbl_cur.Text = CStr(My.Settings.PropertyValues("st_currency").Property.DefaultValue)

        frm.lbl_order_nb.Text = lng.str_order & ":"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Default instance of the estimate list window.
    ''' </summary>
    Friend Sub sub_txt_estimates_lst()

        Dim frm As lst_estimates = lst_estimates

        frm.lbl_title.Text = lng.str_estimates
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_lst

        frm.tbp_01.Text = lng.str_type_lst

        frm.gbx_list.Text = lng.str_gbx_lst

        frm.rb_list_1.Text = lng.str_all
        ' The second and third filters use str_trans and str_nottrans.
        frm.rb_list_2.Text = lng.str_trans
        frm.rb_list_3.Text = lng.str_nottrans

        ' Six columns ending with the sum.
        frm.dgv_list_col_1.HeaderText = lng.str_nb
        frm.dgv_list_col_2.HeaderText = lng.str_date
        frm.dgv_list_col_3.HeaderText = lng.str_cust
        frm.dgv_list_col_4.HeaderText = lng.str_contact
        frm.dgv_list_col_5.HeaderText = lng.str_order
        frm.dgv_list_col_6.HeaderText = lng.str_sum

        ' Only the sum total is labelled.
        frm.lbl_total.Text = lng.str_sum & ":"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills frm_utils_ca: three tabs of buttons for tools, tables and application settings.
    ''' </summary>
    Friend Sub sub_txt_utils_ca()

        ' Default instance of frm_utils_ca.
        Dim frm As frm_utils_ca = frm_utils_ca

        ' The second and third tab headings start empty.
        frm.lbl_main_2.Text = ""
        frm.lbl_main_3.Text = ""

        ' The title is the same str_ca entry as the Tools menu item.
        frm.lbl_title.Text = lng.str_ca
        frm.lbl_subtitle.Text = ""
        frm.lbl_type.Text = lng.str_type_cfg

        ' The tabs reuse the three top menu entries: str_tools, str_tables and str_appli.
        frm.tbp_01.Text = lng.str_tools
        frm.tbp_02.Text = lng.str_tables
        frm.tbp_03.Text = lng.str_appli

        ' First tab: the database and VAT declaration buttons.
        frm.bt_db.Text = lng.str_db
        frm.bt_vat.Text = lng.str_vat_decl

        ' Second tab: one button per table editor. Each uses the same entry as that editor's
        ' lbl_title.
        frm.bt_lng.Text = lng.str_lngs
        frm.bt_cat.Text = lng.str_cats
        frm.bt_term.Text = lng.str_terms
        frm.bt_vat_rate.Text = lng.str_vat_rate
        frm.bt_vat_except.Text = lng.str_vat_except

        ' The currency table button, with the same str_curs as the menu.
        frm.bt_cur.Text = lng.str_curs

        ' Third tab: application, configuration and personal settings.
        frm.bt_appli.Text = lng.str_appli
        ' bt_config shows str_type_cfg, the same entry that fills lbl_type in the configuration
        ' windows.
        frm.bt_config.Text = lng.str_type_cfg
        frm.bt_perso_presentation.Text = lng.str_present
        frm.bt_perso.Text = lng.str_profils
        frm.bt_appli_leg.Text = lng.str_legal_info
        frm.bt_perso_bank.Text = lng.str_bank_acounts
        frm.bt_perso_mail.Text = lng.str_mail_acounts

        frm = Nothing

    End Sub

    ''' <summary>
    ''' The table editors share one layout: a title, a warning line in lbl_type, a maximum in
    ''' lbl_info and column headers.
    ''' </summary>
    Friend Sub sub_txt_tbl_lng()

        ' Default instance of the language table editor.
        Dim frm As frm_tbl_lng = frm_tbl_lng

        ' The title is the same str_lngs entry as the menu and the utilities button.
        frm.lbl_title.Text = lng.str_lngs
        ' str_warning_tbl fills lbl_type in every table editor in this module, including
        ' frm_tbl_acc.
        frm.lbl_type.Text = lng.str_warning_tbl
        ' The maximum is literal text appended to the translated words. Nothing in this sub
        ' applies it, so a different limit has to be typed here by hand.
        frm.lbl_info.Text = lng.str_lbl_info_max & " 30"
        ' Columns are headed by language code: the current one first, then "EN".
        frm.dgv_list_col_1.HeaderText = gstr_lng
        frm.dgv_list_col_2.HeaderText = "EN"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the legal information table editor, which has a maximum of 50.
    ''' </summary>
    Friend Sub sub_txt_tbl_leg()

        Dim frm As frm_tbl_leg = frm_tbl_leg

        frm.lbl_title.Text = lng.str_legal_info
        frm.lbl_type.Text = lng.str_warning_tbl
        frm.lbl_info.Text = lng.str_lbl_info_max & " 50"
        ' The columns are headed by the company and VAT number entries, not by language codes.
        frm.dgv_list_col_1.HeaderText = lng.str_siret
        frm.dgv_list_col_2.HeaderText = lng.str_vat_nb

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the category table editor. It follows the language editor's layout and maximum.
    ''' </summary>
    Friend Sub sub_txt_tbl_cat()

        Dim frm As frm_tbl_cat = frm_tbl_cat

        frm.lbl_title.Text = lng.str_cats
        frm.lbl_type.Text = lng.str_warning_tbl
        ' The literal maximum is 30, as in the language editor.
        frm.lbl_info.Text = lng.str_lbl_info_max & " 30"
        frm.dgv_list_col_1.HeaderText = gstr_lng
        frm.dgv_list_col_2.HeaderText = "EN"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the terms table editor, with a maximum of 50 and language-code column headers.
    ''' </summary>
    Friend Sub sub_txt_tbl_terms()

        Dim frm As frm_tbl_terms = frm_tbl_terms

        frm.lbl_title.Text = lng.str_terms
        frm.lbl_type.Text = lng.str_warning_tbl
        frm.lbl_info.Text = lng.str_lbl_info_max & " 50"
        frm.dgv_list_col_1.HeaderText = gstr_lng
        frm.dgv_list_col_2.HeaderText = "EN"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the VAT rate table editor.
    ''' </summary>
    Friend Sub sub_txt_tbl_vat_rate()

        Dim frm As frm_tbl_vat_rate = frm_tbl_vat_rate

        frm.lbl_title.Text = lng.str_vat_rate
        frm.lbl_type.Text = lng.str_warning_tbl
        ' No maximum is shown for VAT rates.
        frm.lbl_info.Text = ""
        ' A single column, headed by the same entry as the title.
        frm.dgv_list_col_1.HeaderText = lng.str_vat_rate

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the VAT exception table editor.
    ''' </summary>
    Friend Sub sub_txt_tbl_vat_except()

        Dim frm As frm_tbl_vat_except = frm_tbl_vat_except

        frm.lbl_title.Text = lng.str_vat_except
        frm.lbl_type.Text = lng.str_warning_tbl
        ' Reads as the header text, " - ", the maximum words and " 100".
        frm.lbl_info.Text = lng.str_vat_except_header & " - " & lng.str_lbl_info_max & " 100"
        ' Language-code headers, as in the language editor.
        frm.dgv_list_col_1.HeaderText = gstr_lng
        frm.dgv_list_col_2.HeaderText = "EN"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the currency table editor.
    ''' </summary>
    Friend Sub sub_txt_tbl_cur()

        Dim frm As frm_tbl_cur = frm_tbl_cur

        frm.lbl_title.Text = lng.str_curs
        frm.lbl_type.Text = lng.str_warning_tbl
        ' Literal maximum of 3, appended like the others.
        frm.lbl_info.Text = lng.str_lbl_info_max & " 3"
        ' One column, headed by the singular str_cur.
        frm.dgv_list_col_1.HeaderText = lng.str_cur

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the database utilities window.
    ''' </summary>
    Friend Sub sub_txt_ut_db()

        ' Default instance of the database utilities window.
        Dim frm As frm_ut_db = frm_ut_db

        ' The title uses str_db, the same entry as the button in frm_utils_ca.
        frm.lbl_title.Text = lng.str_db
        frm.lbl_type.Text = lng.str_type_cfg
        ' The second heading starts empty.
        frm.lbl_main_2.Text = ""

        ' Fixed literal, the same in every language.
        frm.lbl_db_title.Text = "BralenixDB"

        ' The folder, save, restore and empty buttons.
        frm.bt_db_folder_path.Text = lng.str_folder_path
        frm.bt_db_save.Text = lng.str_save
        frm.bt_db_restore.Text = lng.str_restore
        frm.bt_db_empty.Text = lng.str_empty
        frm.lbl_db_save_auto.Text = lng.str_save_auto

        ' Starts empty every time this sub runs.
        frm.lbl_db_activated_pc.Text = ""

        ' str_location labels the backup folder button.
        frm.bt_db_folder_save.Text = lng.str_location

        ' str_db_cloud is used only here.
        frm.bt_db_cloud.Text = lng.str_db_cloud

        ' Each info label explains the button of the same topic above.
        frm.lbl_folder_path.Text = lng.str_db_path_info
        frm.lbl_db_save.Text = lng.str_db_save_info
        frm.lbl_db_restore.Text = lng.str_db_restore_info
        frm.lbl_db_empty.Text = lng.str_db_empty_info

        ' The automatic-save info goes with lbl_db_save_auto set above.
        frm.lbl_db_save_auto_info.Text = lng.str_db_save_auto_info

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the application settings window: the counter text, reset and default buttons, seven
    ''' field labels and three action buttons.
    ''' </summary>
    Friend Sub sub_txt_ut_appli()

        Dim frm As frm_ut_appli = frm_ut_appli

        frm.lbl_title.Text = lng.str_appli
        frm.lbl_type.Text = lng.str_type_cfg
        ' Here lbl_counter shows the str_counter text, while the record windows set lbl_counter to
        ' "0".
        frm.lbl_counter.Text = lng.str_counter

        ' str_reset and str_default appear only here. The presentation window uses str_default_sh.
        frm.bt_reset.Text = lng.str_reset
        frm.bt_default.Text = lng.str_default

        ' The seven labels use the same entries, in the same order, as rows 1 to 7 of
        ' sub_txt_hlp_appli.
        frm.lbl_appli.Text = lng.str_name_appli & ":"
        frm.lbl_version.Text = lng.str_version_lng & ":"
        frm.lbl_cur.Text = lng.str_cur_used & ":"
        frm.lbl_open_pw.Text = lng.str_open_pw & ":"
        frm.lbl_password.Text = lng.str_pw & ":"
        frm.lbl_logo.Text = lng.str_logo & ":"
        frm.lbl_sign.Text = lng.str_sign & ":"

        ' The password button uses str_change.
        frm.bt_pw.Text = lng.str_change
        ' The logo and signature buttons share str_bt_select.
        frm.bt_logo.Text = lng.str_bt_select
        frm.bt_sign.Text = lng.str_bt_select

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the application configuration window.
    ''' </summary>
    Friend Sub sub_txt_ut_appli_cfg()

        Dim frm As frm_ut_appli_cfg = frm_ut_appli_cfg

        frm.lbl_title.Text = lng.str_appli_cfg
        frm.lbl_type.Text = lng.str_type_cfg

        ' These five labels line up with rows 1 to 5 of sub_txt_hlp_appli_cfg. There, row 4 uses
        ' str_vat_except, while this label uses str_ut_info_vat.
        frm.lbl_corpnb.Text = lng.str_siret & ":"
        frm.lbl_vatnb.Text = lng.str_vat_nb & ":"
        frm.lbl_vat.Text = lng.str_vat_stand & ":"
        frm.lbl_vat_ex.Text = lng.str_ut_info_vat & ":"
        frm.lbl_term.Text = lng.str_term_stand & ":"

        ' The profile and account labels, each with a colon.
        frm.lbl_profil.Text = lng.str_profil & ":"
        frm.lbl_acount.Text = lng.str_account & ":"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the VAT declaration window.
    ''' </summary>
    Friend Sub sub_txt_ut_vat()

        ' Default instance of the VAT declaration window.
        Dim frm As frm_ut_vat = frm_ut_vat

        frm.lbl_title.Text = lng.str_vat_decl
        ' The type label is emptied.
        frm.lbl_type.Text = ""

        ' These use the bt_ entries, not the str_print and str_preview of the main menu.
        frm.bt_print.Text = lng.str_bt_print
        frm.bt_preview.Text = lng.str_bt_preview
        ' The period group box has no title.
        frm.gbx_periode.Text = ""

        ' Quarterly and monthly period options.
        frm.rb_quartly.Text = lng.str_quartly
        frm.rb_month.Text = lng.str_monthly

        ' Four columns: period, rate, base and sum.
        frm.dgv_list_col_1.HeaderText = lng.str_periode
        frm.dgv_list_col_2.HeaderText = lng.str_rate
        frm.dgv_list_col_3.HeaderText = lng.str_base
        frm.dgv_list_col_4.HeaderText = lng.str_sum

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the personal data window.
    ''' </summary>
    Friend Sub sub_txt_ut_perso()

        Dim frm As frm_ut_perso = frm_ut_perso

        frm.lbl_title.Text = lng.str_perso
        frm.lbl_type.Text = lng.str_type_cfg

        ' The duplicate button appears only here, not in the add window.
        frm.bt_duplicate.Text = lng.str_duplicate

        ' The entries match rows 1 to 5 of sub_txt_hlp_perso.
        frm.lbl_profil.Text = lng.str_profil & ":"
        frm.lbl_denom.Text = lng.str_ut_denom & ":"
        frm.lbl_name.Text = lng.str_name & ":"
        frm.lbl_address.Text = lng.str_address & ":"
        frm.lbl_place.Text = lng.str_ut_place & ":"

        frm.lbl_phone.Text = lng.str_phone & ":"
        frm.lbl_mobile.Text = lng.str_mobile & ":"
        frm.lbl_mail.Text = lng.str_mail & ":"
        ' The three mail-use labels take no colon.
        frm.lbl_mail_contact.Text = lng.str_ut_mail_contact
        frm.lbl_mail_supply.Text = lng.str_ut_mail_supply
        frm.lbl_mail_invoicing.Text = lng.str_ut_mail_invoicing


        ' Web, teaser and info labels, matching help rows 9 to 11.
        frm.lbl_web.Text = lng.str_web & ":"
        frm.lbl_teaser.Text = lng.str_ut_teaser & ":"
        frm.lbl_info_ag.Text = lng.str_ut_info_ag & ":"

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the personal data add window. It uses the same labels as sub_txt_ut_perso, but the
    ''' title is str_type_add and there is no duplicate button.
    ''' </summary>
    Friend Sub sub_txt_ut_perso_add()

        Dim frm As frm_ut_perso_add = frm_ut_perso_add

        ' The title uses str_type_add, the type entry that the record families put in lbl_type.
        frm.lbl_title.Text = lng.str_type_add
        frm.lbl_type.Text = lng.str_type_cfg

        frm.lbl_profil.Text = lng.str_profil & ":"
        frm.lbl_denom.Text = lng.str_ut_denom & ":"
        frm.lbl_name.Text = lng.str_name & ":"
        frm.lbl_address.Text = lng.str_address & ":"
        frm.lbl_place.Text = lng.str_ut_place & ":"

        frm.lbl_phone.Text = lng.str_phone & ":"
        frm.lbl_mobile.Text = lng.str_mobile & ":"
        frm.lbl_mail.Text = lng.str_mail & ":"
        frm.lbl_mail_contact.Text = lng.str_ut_mail_contact
        frm.lbl_mail_supply.Text = lng.str_ut_mail_supply
        frm.lbl_mail_invoicing.Text = lng.str_ut_mail_invoicing

        frm.lbl_web.Text = lng.str_web & ":"
        frm.lbl_teaser.Text = lng.str_ut_teaser & ":"
        frm.lbl_info_ag.Text = lng.str_ut_info_ag & ":"

        frm = Nothing

    End Sub


#Region "frm_ut_present"

    ''' <summary>
    ''' Fills the presentation settings window.
    ''' </summary>
    Friend Sub sub_txt_ut_present()

        ' Default instance of the presentation settings window.
        Dim frm As frm_ut_present = frm_ut_present

        frm.lbl_title.Text = lng.str_present
        frm.lbl_type.Text = lng.str_type_cfg

        ' Font and color section labels.
        frm.lbl_font.Text = lng.str_font
        frm.lbl_color.Text = lng.str_color
        frm.lbl_clr_fond.Text = lng.str_bg
        frm.lbl_clr_pnl.Text = lng.str_pnl
        ' lbl_clr_nb shows str_txt_1.
        frm.lbl_clr_nb.Text = lng.str_txt_1
        frm.lbl_clr_tbp.Text = lng.str_tbp
        frm.lbl_buttons.Text = lng.str_buttons
        ' The button colour labels reuse str_txt and str_bg.
        frm.lbl_clr_bt_fr.Text = lng.str_txt
        frm.lbl_clr_bt_bg.Text = lng.str_bg

        ' This tab is named tbp_1, not tbp_01.
        frm.tbp_1.Text = lng.str_tbp

        ' Every reset button shares the short default text.
        frm.bt_df_font.Text = lng.str_default_sh
        frm.bt_df_fond.Text = lng.str_default_sh
        frm.bt_df_pnl.Text = lng.str_default_sh
        frm.bt_df_tbp.Text = lng.str_default_sh
        frm.bt_df_nb.Text = lng.str_default_sh
        frm.bt_df_bt_fr.Text = lng.str_default_sh
        frm.bt_df_bt_bg.Text = lng.str_default_sh


        frm = Nothing

    End Sub

#End Region

#Region "frm_ut_pwd"

    ''' <summary>
    ''' Fills the password change window.
    ''' </summary>
    Friend Sub sub_txt_ut_pwd()

        Dim frm As frm_ut_pwd = frm_ut_pwd

        ' The title and the current-password label both use str_pwd.
        frm.lbl_title.Text = lng.str_pwd
        frm.lbl_info.Text = lng.str_pwd_info
        frm.lbl_pwd.Text = lng.str_pwd
        frm.lbl_pwd_new.Text = lng.str_pwd_new
        frm.lbl_pwd_conf.Text = lng.str_pwd_conf
        ' Fixed "OK" here, while other windows use lng.str_bt_ok.
        frm.bt_ok.Text = "OK"

        frm = Nothing

    End Sub

#End Region


    ''' <summary>
    ''' Fills the bank account table editor.
    ''' </summary>
    Friend Sub sub_txt_tbl_acc()

        Dim frm As frm_tbl_acc = frm_tbl_acc

        ' The title uses str_bank_details, the same entry as the bank section labels. No maximum
        ' is set.
        frm.lbl_title.Text = lng.str_bank_details
        frm.lbl_type.Text = lng.str_warning_tbl

        ' Four columns: name, bank, IBAN and BIC.
        frm.dgv_list_col_1.HeaderText = lng.str_ut_denomination
        frm.dgv_list_col_2.HeaderText = lng.str_bank_name
        frm.dgv_list_col_3.HeaderText = lng.str_iban
        frm.dgv_list_col_4.HeaderText = lng.str_bic

        frm = Nothing

    End Sub

    ''' <summary>
    ''' All sub_txt_hlp_* subs fill the same frm_hlp default instance, one topic each. A sub sets
    ''' only the rows it names, so any row it skips keeps the text of the last topic shown in that
    ''' instance.
    ''' </summary>
    Friend Sub sub_txt_hlp_perso()

        ' frm_hlp default instance, shared by every help topic.
        Dim frm As frm_hlp = frm_hlp

        ' The title is always str_help, and the topic name goes in the subtitle.
        frm.lbl_title.Text = lng.str_help
        frm.lbl_subtitle.Text = lng.str_perso
        ' lbl_main is emptied in every help topic.
        frm.lbl_main.Text = ""

        ' str_bt_close, as in the other windows with a close button.
        frm.bt_close.Text = lng.str_bt_close

        ' The help paragraphs come from lnghlp, and the short row titles come from lng.
        frm.lbl_info.Text = lnghlp.str_hlp_prs_info

        ' This topic fills rows 1 to 11. Rows 12 to 14 keep whatever the previous topic left
        ' there.
        frm.lbl_1.Text = lng.str_profil
        frm.lbl_2.Text = lng.str_ut_denom
        frm.lbl_3.Text = lng.str_name
        frm.lbl_4.Text = lng.str_address
        frm.lbl_5.Text = lng.str_ut_place
        frm.lbl_6.Text = lng.str_phone
        frm.lbl_7.Text = lng.str_mobile
        frm.lbl_8.Text = lng.str_mail

        frm.lbl_9.Text = lng.str_web
        frm.lbl_10.Text = lng.str_ut_teaser
        frm.lbl_11.Text = lng.str_ut_info_ag

        ' Each help text row matches the title row with the same number.
        frm.lbl_txt_1.Text = lnghlp.str_hlp_prs_profil
        frm.lbl_txt_2.Text = lnghlp.str_hlp_prs_denom
        frm.lbl_txt_3.Text = lnghlp.str_hlp_prs_name
        frm.lbl_txt_4.Text = lnghlp.str_hlp_prs_addr
        frm.lbl_txt_5.Text = lnghlp.str_hlp_prs_place
        frm.lbl_txt_6.Text = lnghlp.str_hlp_prs_phone
        frm.lbl_txt_7.Text = lnghlp.str_hlp_prs_mobil
        ' Two help texts are joined with a line feed so they show on two lines in one label.
        frm.lbl_txt_8.Text = lnghlp.str_hlp_prs_mail_gnrl & vbLf & lnghlp.str_hlp_prs_mail

        frm.lbl_txt_9.Text = lnghlp.str_hlp_prs_web
        frm.lbl_txt_10.Text = lnghlp.str_hlp_prs_teaser
        frm.lbl_txt_11.Text = lnghlp.str_hlp_prs_assoc


        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the registration help topic.
    ''' </summary>
    Friend Sub sub_txt_hlp_rgst()

        Dim frm As frm_hlp = frm_hlp

        frm.lbl_title.Text = lng.str_help
        frm.lbl_subtitle.Text = lng.str_rgst_lcnc
        frm.lbl_main.Text = ""

        frm.bt_close.Text = lng.str_bt_close

        ' lbl_info is emptied, as in every help topic except personal data.
        frm.lbl_info.Text = ""

        ' Only row 1 is used, and its title is blanked so the text stands alone.
        frm.lbl_1.Text = ""

        ' After sub_txt_hlp_perso, only rows 1 change here, so rows 2 to 11 still show the
        ' personal-data rows.
        frm.lbl_txt_1.Text = lnghlp.str_hlp_rgst

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the VAT exception help topic, a single row.
    ''' </summary>
    Friend Sub sub_txt_hlp_vat_except()

        Dim frm As frm_hlp = frm_hlp

        frm.lbl_title.Text = lng.str_help
        frm.lbl_subtitle.Text = lng.str_vat_except
        frm.lbl_main.Text = ""

        frm.bt_close.Text = lng.str_bt_close

        frm.lbl_info.Text = ""

        ' Row 1 is titled with the same entry as the subtitle.
        frm.lbl_1.Text = lng.str_vat_except

        frm.lbl_txt_1.Text = lnghlp.str_hlp_vat_except

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the accounts help topic, a single row.
    ''' </summary>
    Friend Sub sub_txt_hlp_accounts()

        Dim frm As frm_hlp = frm_hlp

        frm.lbl_title.Text = lng.str_help
        frm.lbl_subtitle.Text = lng.str_accounts
        frm.lbl_main.Text = ""

        frm.bt_close.Text = lng.str_bt_close

        frm.lbl_info.Text = ""

        frm.lbl_1.Text = lng.str_accounts

        frm.lbl_txt_1.Text = lnghlp.str_hlp_accounts

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the application help topic, rows 1 to 7.
    ''' </summary>
    Friend Sub sub_txt_hlp_appli()

        Dim frm As frm_hlp = frm_hlp

        frm.lbl_title.Text = lng.str_help
        frm.lbl_subtitle.Text = lng.str_appli
        frm.lbl_main.Text = ""

        frm.bt_close.Text = lng.str_bt_close

        frm.lbl_info.Text = ""

        frm.lbl_1.Text = lng.str_name_appli
        frm.lbl_2.Text = lng.str_version_lng
        frm.lbl_3.Text = lng.str_cur_used
        frm.lbl_4.Text = lng.str_open_pw
        frm.lbl_5.Text = lng.str_pw
        frm.lbl_6.Text = lng.str_logo
        frm.lbl_7.Text = lng.str_sign

        frm.lbl_txt_1.Text = lnghlp.str_hlp_appli_name
        frm.lbl_txt_2.Text = lnghlp.str_hlp_appli_lng
        frm.lbl_txt_3.Text = lnghlp.str_hlp_appli_cur
        frm.lbl_txt_4.Text = lnghlp.str_hlp_appli_open_pw
        frm.lbl_txt_5.Text = lnghlp.str_hlp_appli_pw
        frm.lbl_txt_6.Text = lnghlp.str_hlp_appli_logo
        frm.lbl_txt_7.Text = lnghlp.str_hlp_appli_sgn

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the application configuration help topic, rows 1 to 7.
    ''' </summary>
    Friend Sub sub_txt_hlp_appli_cfg()

        Dim frm As frm_hlp = frm_hlp

        frm.lbl_title.Text = lng.str_help
        frm.lbl_subtitle.Text = lng.str_appli_cfg
        frm.lbl_main.Text = ""

        frm.bt_close.Text = lng.str_bt_close

        frm.lbl_info.Text = ""

        ' These rows follow the labels of frm_ut_appli_cfg.
        frm.lbl_1.Text = lng.str_siret
        frm.lbl_2.Text = lng.str_vat_nb
        frm.lbl_3.Text = lng.str_vat_stand
        frm.lbl_4.Text = lng.str_vat_except
        frm.lbl_5.Text = lng.str_term_stand
        frm.lbl_6.Text = lng.str_profil
        frm.lbl_7.Text = lng.str_acount

        frm.lbl_txt_1.Text = lnghlp.str_hlp_appli_cfg_corpnb
        frm.lbl_txt_2.Text = lnghlp.str_hlp_appli_cfg_vatnb
        frm.lbl_txt_3.Text = lnghlp.str_hlp_appli_cfg_vat
        frm.lbl_txt_4.Text = lnghlp.str_hlp_appli_cfg_info_vat
        frm.lbl_txt_5.Text = lnghlp.str_hlp_appli_cfg_term
        ' Reuses the profile help text from the personal-data topic.
        frm.lbl_txt_6.Text = lnghlp.str_hlp_prs_profil
        frm.lbl_txt_7.Text = lnghlp.str_hlp_appli_cfg_acc

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the database help topic.
    ''' </summary>
    Friend Sub sub_txt_hlp_db()

        Dim frm As frm_hlp = frm_hlp

        frm.lbl_title.Text = lng.str_help
        frm.lbl_subtitle.Text = lng.str_db
        frm.lbl_main.Text = ""

        frm.bt_close.Text = lng.str_bt_close

        frm.lbl_info.Text = ""

        ' Rows 6 to 14 are blanked so that a longer topic, such as the eleven-row personal-data
        ' one, leaves nothing behind under this one.
        frm.lbl_6.Text = ""
        frm.lbl_txt_6.Text = ""
        frm.lbl_7.Text = ""
        frm.lbl_txt_7.Text = ""
        frm.lbl_8.Text = ""
        frm.lbl_txt_8.Text = ""
        frm.lbl_9.Text = ""
        frm.lbl_txt_9.Text = ""
        frm.lbl_10.Text = ""
        frm.lbl_txt_10.Text = ""
        frm.lbl_11.Text = ""
        frm.lbl_txt_11.Text = ""
        frm.lbl_12.Text = ""
        frm.lbl_txt_12.Text = ""
        frm.lbl_13.Text = ""
        frm.lbl_txt_13.Text = ""
        frm.lbl_14.Text = ""
        frm.lbl_txt_14.Text = ""

        ' Rows start at 2; lbl_1 and lbl_txt_1 are not written by this sub.
        frm.lbl_2.Text = lng.str_save
        frm.lbl_3.Text = lng.str_restore
        frm.lbl_4.Text = lng.str_empty
        frm.lbl_5.Text = lng.str_save_auto

        ' Row n's text goes with the row n title set above.
        frm.lbl_txt_2.Text = lnghlp.str_hlp_db_2
        frm.lbl_txt_3.Text = lnghlp.str_hlp_db_3
        frm.lbl_txt_4.Text = lnghlp.str_hlp_db_4
        frm.lbl_txt_5.Text = lnghlp.str_hlp_db_5

        frm = Nothing

    End Sub

    ''' <summary>
    ''' Fills the mail help topic, a single row.
    ''' </summary>
    Friend Sub sub_txt_hlp_mail()

        Dim frm As frm_hlp = frm_hlp

        frm.lbl_title.Text = lng.str_help
        frm.lbl_subtitle.Text = lng.str_mail
        frm.lbl_main.Text = ""

        frm.bt_close.Text = lng.str_bt_close

        frm.lbl_info.Text = ""

        frm.lbl_1.Text = lng.str_mail

        frm.lbl_txt_1.Text = lnghlp.str_hlp_mail_1

        frm = Nothing

    End Sub

End Module
