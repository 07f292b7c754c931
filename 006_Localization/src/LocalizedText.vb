''' <summary>
''' Holds the program's user-visible captions and messages as public string fields, and fills them
''' for one of five languages. A two-letter code comes either from f_lng_start, which maps the
''' current thread culture, or from a combo box filled by sub_lstlng_fill. That code goes to
''' sub_txt_init, which calls one of five sub_lng_* routines; each routine overwrites the fields of
''' this instance in place. f_flag maps the same codes to a flag image. Every field starts as an
''' empty string, so sub_txt_init has to run before any caption is read.
''' </summary>
Public Class LocalizedText

    'buttons
    Public str_bt_estimates As String = ""
    ''' <summary>
    ''' Each field keeps its empty initial value until a sub_lng_* routine assigns it. A control
    ''' that copies a caption before sub_txt_init has run therefore shows blank text, and it keeps
    ''' that text until it reads the field again.
    ''' </summary>
    Public str_bt_orders As String = ""
    ''' <summary>
    ''' In a WinForms control that shows mnemonics, an ampersand makes the next letter the keyboard
    ''' access key. For example, the French "&amp;Devis" displays as Devis with D underlined and
    ''' reachable with Alt+D. A literal ampersand would have to be written as two ampersands.
    ''' </summary>
    Public str_bt_purchases As String = ""
    Public str_bt_invoices As String = ""
    Public str_bt_customers As String = ""
    Public str_bt_suppliers As String = ""
    Public str_bt_stats As String = ""
    Public str_bt_invoicing As String = ""
    Public str_bt_liste As String = ""
    Public str_bt_selection As String = ""
    Public str_bt_print As String = ""
    Public str_bt_preview As String = ""
    Public str_bt_add As String = ""
    Public str_bt_modify As String = ""
    Public str_bt_delete As String = ""
    ''' <summary>
    ''' The _sh fields hold shortened captions without an access-key ampersand, for example "Supp."
    ''' beside "&amp;Supprimer" in French, for places with little room.
    ''' </summary>
    Public str_bt_delete_sh As String = ""
    Public str_bt_cancel As String = ""
    Public str_bt_close As String = ""
    Public str_bt_validate As String = ""
    Public str_bt_search As String = ""
    Public str_bt_select As String = ""
    Public str_bt_ok As String = ""
    Public str_bt_info_cust As String = ""
    Public str_bt_info_sup As String = ""
    ''' <summary>
    ''' The _m, _f and _n variants give one word in three grammatical genders. French sets Nouveau,
    ''' Nouvelle and Nouv.; Czech and Slovak set Nový, Nová and Nové; German sets Neu, Neue and
    ''' Neues; English sets New for all three. The right field depends on the noun displayed next to
    ''' it.
    ''' </summary>
    Public str_bt_new_m As String = ""
    Public str_bt_new_f As String = ""
    Public str_bt_new_n As String = ""

    ''' <summary>
    ''' These words name a kind of form or action rather than a business entity. In French they read
    ''' Fiche, Consultation, Liste, Configuration, Modification and Ajout.
    ''' </summary>
    Public str_type_frm As String = ""
    Public str_type_cst As String = ""
    Public str_type_lst As String = ""
    Public str_type_cfg As String = ""
    Public str_type_adm As String = ""
    Public str_type_add As String = ""

    ''' <summary>
    ''' Most French values in this block end with a space; most values in the other four languages
    ''' do not. Text that joins a label to a value therefore gets a different separator per
    ''' language, so the space cannot be counted on.
    ''' </summary>
    Public str_appli As String = ""
    Public str_lists As String = ""
    Public str_record As String = ""
    Public str_records As String = ""
    Public str_bd As String = ""
    Public str_tools As String = ""
    Public str_help As String = ""
    Public str_ca As String = ""
    Public str_print As String = ""
    Public str_preview As String = ""
    Public str_exit As String = ""
    Public str_delete As String = ""
    ''' <summary>
    ''' Singular and plural nouns are separate fields even where a language uses one word for both.
    ''' For example, French sets "Devis " in both fields, while English sets Estimate and Estimates.
    ''' </summary>
    Public str_estimate As String = ""
    Public str_estimates As String = ""
    Public str_order As String = ""
    Public str_orders As String = ""
    Public str_purchase As String = ""
    Public str_purchases As String = ""
    Public str_purchase_ord As String = ""
    Public str_invoice As String = ""
    Public str_invoices As String = ""
    Public str_invoicing As String = ""
    Public str_cust As String = ""
    Public str_custs As String = ""
    Public str_supp As String = ""
    Public str_supps As String = ""
    Public str_stat As String = ""
    Public str_contact As String = ""
    Public str_contacts As String = ""
    Public str_account As String = ""
    Public str_accounts As String = ""
    Public str_selection As String = ""
    Public str_service As String = ""
    Public str_services As String = ""
    Public str_quality As String = ""
    ''' <summary>
    ''' Price column heading: "P.U. " in French, Rate in English, Sazba/Sadzba in Czech and Slovak,
    ''' Tarif in German.
    ''' </summary>
    Public str_price As String = ""
    Public str_quantity As String = ""
    ''' <summary>
    ''' Short quantity label. French and English set "Qt."; German uses "Zahl" for both the short
    ''' and the long form.
    ''' </summary>
    Public str_quantity_sh As String = ""
    Public str_table As String = ""
    Public str_tables As String = ""
    Public str_db As String = ""
    Public str_lng As String = ""
    Public str_lngs As String = ""
    Public str_cat As String = ""
    Public str_cats As String = ""
    Public str_terms As String = ""
    ''' <summary>
    ''' VAT labels. Czech and Slovak use DPH and DIČ; German uses MwSt and joins it with a hyphen,
    ''' as in MwSt-Nr. and MwSt-Satz.
    ''' </summary>
    Public str_vat As String = ""
    Public str_vat_nb As String = ""
    Public str_vat_rate As String = ""
    Public str_vat_except As String = ""
    Public str_cur As String = ""
    Public str_curs As String = ""
    Public str_bank_acounts As String = ""
    Public str_mail_acounts As String = ""
    Public str_code As String = ""
    Public str_location As String = ""
    Public str_address As String = ""
    Public str_faddress As String = ""
    Public str_web As String = ""
    Public str_phone As String = ""
    ''' <summary>
    ''' Short phone label. In English it equals the long form "Phone", so a layout sized for the
    ''' short form must still fit that width.
    ''' </summary>
    Public str_phone_sh As String = ""
    Public str_mobile As String = ""
    Public str_fax As String = ""
    Public str_mail As String = ""
    Public str_pcode As String = ""
    Public str_city As String = ""
    Public str_country As String = ""
    Public str_first_name As String = ""
    Public str_last_name As String = ""
    Public str_function As String = ""
    Public str_note As String = ""
    Public str_notes As String = ""
    Public str_telfaxmob As String = ""
    Public str_instructions As String = ""
    Public str_comment As String = ""
    Public str_comments As String = ""
    Public str_supply As String = ""
    Public str_supplies As String = ""
    Public str_payment As String = ""
    Public str_detail As String = ""
    Public str_costs As String = ""
    ''' <summary>
    ''' Number abbreviation placed before an identifier: "N° " in French, "No." in English, "Č." in
    ''' Czech and Slovak, "Nr." in German.
    ''' </summary>
    Public str_nb As String = ""
    Public str_date As String = ""
    Public str_project As String = ""
    Public str_refcust As String = ""
    Public str_object As String = ""
    ''' <summary>
    ''' Deadline label: Délai in French, Deadline in English, Termín in Czech and Slovak, and the
    ''' same spelling in the German routine.
    ''' </summary>
    Public str_due_date As String = ""
    ''' <summary>
    ''' The _sm, _sf, _pm and _pf fields hold one participle in four agreement forms. Only French
    ''' makes them differ (Livré, Livrée, Livrés, Livrées); Czech, English, Slovak and German put
    ''' the same word in all four, so choosing between them only changes the French text.
    ''' </summary>
    Public str_done_date_sm As String = ""
    Public str_done_date_sf As String = ""
    Public str_done_date_pm As String = ""
    Public str_done_date_pf As String = ""
    ''' <summary>
    ''' This participle has three agreement fields, with no _pm member, and each language routine
    ''' assigns these three. French uses Emis, Emise and Emises; the other languages repeat one
    ''' word.
    ''' </summary>
    Public str_emission_date_sm As String = ""
    Public str_emission_date_sf As String = ""
    Public str_emission_date_pf As String = ""
    ''' <summary>
    ''' Same four-form pattern as the delivered fields. French sets Réglé, Réglée, Réglés and
    ''' Réglées; the other languages repeat one word (Uhrazeno, Settled, Uhradené, Bezahlt).
    ''' </summary>
    Public str_paid_sm As String = ""
    Public str_paid_sf As String = ""
    Public str_paid_pm As String = ""
    Public str_paid_pf As String = ""
    Public str_term As String = ""
    Public str_sales As String = ""
    Public str_sum As String = ""
    ''' <summary>
    ''' Totals before and after VAT. French uses Total HT and Total TTC, English "excl. VAT" and
    ''' "incl. VAT", Czech and Slovak "bez DPH" and "s DPH", German "ohne MwSt" and "mit MwSt".
    ''' </summary>
    Public str_totalht As String = ""
    Public str_totalttc As String = ""
    Public str_deposit As String = ""
    Public str_margin As String = ""
    Public str_emission As String = ""
    Public str_invoice_ref As String = ""
    Public str_order_ref As String = ""
    Public str_invoice_nb As String = ""
    ''' <summary>
    ''' Short invoice-number prefix: "Fac. n° ", "Fak. č.", "Inv. no. ", "Fak. č." and "Rech. Nr."
    ''' in French, Czech, English, Slovak and German.
    ''' </summary>
    Public str_invoice_nb_sh As String = ""
    Public str_order_nb As String = ""
    Public str_order_nb_sh As String = ""
    Public str_default As String = ""
    ''' <summary>
    ''' Short form of the default label: Dft in French and English (with a trailing space in
    ''' French), Std in Czech, Štan in Slovak, Stan. in German.
    ''' </summary>
    Public str_default_sh As String = ""
    Public str_counter As String = ""
    ''' <summary>
    ''' General internal-error caption. Each language gives a two-word phrase, such as "Erreur
    ''' interne " in French or "Internal error" in English.
    ''' </summary>
    Public str_error As String = ""
    Public str_info_editable As String = ""
    ''' <summary>
    ''' Label placed before a character limit. Every language ends it with a colon so a number can
    ''' follow directly; French also puts a space before that colon.
    ''' </summary>
    Public str_lbl_info_max As String = ""
    Public str_free_txt As String = ""
    ''' <summary>
    ''' Multi-line warning. Each routine builds it from three pieces joined with vbLf: a heading, a
    ''' sentence about documents already issued, and a short call for care.
    ''' </summary>
    Public str_warning_tbl As String = ""
    ''' <summary>
    ''' Prefix for a count of remaining printouts. Every language ends it with a colon and a space,
    ''' so a number can be appended as-is; for example the English value followed by 3 reads
    ''' "Remaining printings: 3".
    ''' </summary>
    Public str_print_info As String = ""
    Public str_print_lng As String = ""
    ''' <summary>
    ''' Start-page texts: a page title, a subtitle describing the program, the word for version, and
    ''' a short phrase about the patron of translators.
    ''' </summary>
    Public str_lbl_type_start As String = ""
    Public str_lbl_text_start As String = ""
    Public str_lbl_version As String = ""
    Public str_lbl_patron As String = ""
    ''' <summary>
    ''' Hint that an item reacts to a double click. It starts with an asterisk in every language, to
    ''' match an asterisk shown next to that item.
    ''' </summary>
    Public str_info_about As String = ""
    Public str_about As String = ""
    ''' <summary>
    ''' Setup guidance. str_msg_db_1 is the heading, and each numbered step is split into an a part
    ''' with the menu path and a b part with the instruction. The heading and the b parts of steps
    ''' one to three end in vbLf &amp; " ", so joining the parts in order leaves a line holding one
    ''' space between steps.
    ''' </summary>
    Public str_msg_db_1 As String = ""
    Public str_msg_db_2a As String = ""
    Public str_msg_db_2b As String = ""
    Public str_msg_db_3a As String = ""
    Public str_msg_db_3b As String = ""
    Public str_msg_db_4a As String = ""
    Public str_msg_db_4b As String = ""
    Public str_msg_db_5a As String = ""
    Public str_msg_db_5b As String = ""
    Public str_msg_db_6a As String = ""
    Public str_msg_db_6b As String = ""
    Public str_msg_db_7a As String = ""
    Public str_msg_db_7b As String = ""

    ''' <summary>
    ''' Labels for legal and bank identification data. str_siret and str_urssaf hold registration
    ''' labels whose wording differs by country, and English sets str_urssaf to an empty string.
    ''' </summary>
    Public str_legal_info As String = ""
    Public str_siret As String = ""
    Public str_urssaf As String = ""
    Public str_bank_details As String = ""
    Public str_bank_name As String = ""
    Public str_acount As String = ""
    Public str_iban As String = ""
    Public str_bic As String = ""
    ''' <summary>
    ''' Customer category labels: regular and occasional customers, direct customers in singular and
    ''' plural, and registered or not-registered status.
    ''' </summary>
    Public str_custs_regular As String = ""
    Public str_occas As String = ""
    Public str_cust_direct As String = ""
    Public str_custs_direct As String = ""
    Public str_registered As String = ""
    Public str_notregistered As String = ""
    Public str_legal_form As String = ""
    Public str_legal_forms As String = ""
    Public str_invoice_log As String = ""

    ''' <summary>
    ''' Translation-trade vocabulary: the CAT-software label, source and target language in _short
    ''' and _long forms, rate units per word and per page, and the minimum, hour and day units.
    ''' </summary>
    Public str_software_cat As String = ""
    Public str_sl_short As String = ""
    Public str_sl_long As String = ""
    Public str_tl_short As String = ""
    Public str_tl_long As String = ""
    Public str_price_word As String = ""
    Public str_price_page As String = ""
    Public str_revision As String = ""
    Public str_mini As String = ""
    Public str_hour As String = ""
    Public str_day As String = ""
    ''' <summary>
    ''' Interpretation modes (consecutive, simultaneous) and sworn translation. Each comes as an
    ''' abbreviation and a _long form; the abbreviation suits narrow columns.
    ''' </summary>
    Public str_interpr As String = ""
    Public str_cons As String = ""
    Public str_cons_long As String = ""
    Public str_sim As String = ""
    Public str_sim_long As String = ""
    Public str_judge As String = ""
    Public str_judge_long As String = ""

    ''' <summary>
    ''' Every language routine assigns an empty string here, so a control reading this field shows
    ''' no caption in any language.
    ''' </summary>
    Public str_gbx_lst As String = ""
    Public str_all As String = ""
    ''' <summary>
    ''' List-filter labels. The _pm and _pf pairs differ only in French, for example Non livrés
    ''' against Non livrées, to agree with masculine or feminine plural nouns; the other languages
    ''' repeat one word.
    ''' </summary>
    Public str_notsupplied_pm As String = ""
    Public str_notsupplied_pf As String = ""
    Public str_invoiced_pm As String = ""
    Public str_invoiced_pf As String = ""
    Public str_notinvoiced_pm As String = ""
    Public str_notinvoiced_pf As String = ""
    Public str_delay As String = ""
    ''' <summary>
    ''' In every language these hold the same text as str_paid_pm and str_paid_pf, so the two pairs
    ''' show identical wording.
    ''' </summary>
    Public str_paied_pm As String = ""
    Public str_paied_pf As String = ""
    Public str_notpaied_pm As String = ""
    Public str_notpaied_pf As String = ""
    ''' <summary>
    ''' Labels for documents converted into orders or not yet converted. German and Czech abbreviate
    ''' the converted form because it is longer.
    ''' </summary>
    Public str_trans As String = ""
    Public str_nottrans As String = ""
    Public str_notcusts As String = ""

    ''' <summary>
    ''' Personalisation and profile labels, plus the VAT declaration heading and the heading for the
    ''' legal reason of a VAT exemption.
    ''' </summary>
    Public str_perso As String = ""
    Public str_profil As String = ""
    Public str_profils As String = ""
    Public str_profil_chng As String = ""
    Public str_vat_decl As String = ""
    Public str_vat_except_header As String = ""

    ''' <summary>
    ''' Database maintenance captions: back up, restore, empty and automatic backup. The _info
    ''' fields that follow hold the longer descriptive sentences for the same actions.
    ''' </summary>
    Public str_save As String = ""
    Public str_restore As String = ""
    Public str_empty As String = ""
    Public str_save_auto As String = ""
    ''' <summary>
    ''' Status words for a setting. They are lower case in every language, unlike most labels in
    ''' this class.
    ''' </summary>
    Public str_activated As String = ""
    Public str_notactivated As String = ""
    Public str_folder_path As String = ""
    Public str_fld_description As String = ""
    ''' <summary>
    ''' Descriptive sentences for the database location, backup, restore, erase-all and
    ''' backup-on-exit actions. str_db_cloud is "Cloud" in all five languages.
    ''' </summary>
    Public str_db_path_info As String = ""
    Public str_db_save_info As String = ""
    Public str_db_restore_info As String = ""
    Public str_db_empty_info As String = ""
    Public str_db_save_auto_info As String = ""
    Public str_db_cloud As String = ""

    ''' <summary>
    ''' Labels for application-wide settings: application name, language version, password on
    ''' opening, logo, signature, and the default VAT rate, due date and print currency.
    ''' </summary>
    Public str_appli_cfg As String = ""
    Public str_name_appli As String = ""
    Public str_version_lng As String = ""
    ''' <summary>
    ''' Password-on-opening label; str_pw is the plain password label used beside it.
    ''' </summary>
    Public str_open_pw As String = ""
    Public str_pw As String = ""
    Public str_logo As String = ""
    Public str_sign As String = ""
    ''' <summary>
    ''' Default VAT rate and default due date labels. Several languages abbreviate the word for
    ''' standard or default to keep them short.
    ''' </summary>
    Public str_vat_stand As String = ""
    Public str_term_stand As String = ""
    Public str_cur_used As String = ""

    ''' <summary>
    ''' Short action captions. French uses the abbreviation RAZ for reset; Czech and Slovak use
    ''' "Vynul.".
    ''' </summary>
    Public str_reset As String = ""
    Public str_import As String = ""
    Public str_change As String = ""

    ''' <summary>
    ''' Period words for quarterly and monthly, each starting with a capital letter.
    ''' </summary>
    Public str_quartly As String = ""
    Public str_monthly As String = ""

    ''' <summary>
    ''' Rate, period and base labels. German spells out Steuerbasis where the other languages use a
    ''' single short word.
    ''' </summary>
    Public str_rate As String = ""
    Public str_periode As String = ""
    Public str_base As String = ""

    ''' <summary>
    ''' Labels for the user's own business data: trade name, name, place, three e-mail purposes, a
    ''' teaser and two info lines.
    ''' </summary>
    Public str_ut_denom As String = ""
    Public str_name As String = ""
    Public str_ut_place As String = ""
    ''' <summary>
    ''' The three e-mail purpose labels start with "- " in every language, so each reads as a
    ''' sub-item under an e-mail label.
    ''' </summary>
    Public str_ut_mail_contact As String = ""
    Public str_ut_mail_supply As String = ""
    Public str_ut_mail_invoicing As String = ""
    ''' <summary>
    ''' Teaser line, plus info lines about an approved accounting body and a VAT exemption; the
    ''' French values abbreviate both.
    ''' </summary>
    Public str_ut_teaser As String = ""
    Public str_ut_info_ag As String = ""
    Public str_ut_info_vat As String = ""

    ''' <summary>
    ''' Appearance labels: duplicate, presentation, font, colours, background, panel, tabs, a
    ''' number/name caption, buttons and text.
    ''' </summary>
    Public str_duplicate As String = ""
    Public str_present As String = ""
    Public str_font As String = ""
    Public str_color As String = ""
    Public str_bg As String = ""
    Public str_pnl As String = ""
    Public str_tbp As String = ""
    ''' <summary>
    ''' Caption combining number and name with a slash: Numéro/Nom in French, Number/Name in
    ''' English, Nr./Name in German.
    ''' </summary>
    Public str_txt_1 As String = ""
    Public str_buttons As String = ""
    Public str_txt As String = ""

    ''' <summary>
    ''' Short designation label and the caption for a default group.
    ''' </summary>
    Public str_ut_denomination As String = ""
    Public str_ut_gbx As String = ""
    ''' <summary>
    ''' Invoice layout choices: with or without a separate invoicing address, and separate or global
    ''' invoices. The last two are abbreviated in most languages.
    ''' </summary>
    Public str_inv_with As String = ""
    Public str_inv_without As String = ""
    Public str_inv_separate As String = ""
    Public str_inv_global As String = ""

    ''' <summary>
    ''' Password-length hint. Every language states a range of 4 to 8 characters. The range exists
    ''' only as text in this class, so changing the accepted length means editing all five values.
    ''' </summary>
    Public str_pwd_info As String = ""
    Public str_pwd As String = ""
    Public str_pwd_new As String = ""
    Public str_pwd_conf As String = ""
    ''' <summary>
    ''' Prefix placed before a remaining quantity: Il reste in French, Remaining in English, Zbývá
    ''' in Czech, Zostáva in Slovak, Es bleibt in German.
    ''' </summary>
    Public str_pwd_rest As String = ""

    ''' <summary>
    ''' Currency-conversion labels: amount and currency of the application versus amount and
    ''' currency of issue, the exchange rate, and a conversion title.
    ''' </summary>
    Public str_cur_ttl_df As String = ""
    Public str_cur_ttl_new As String = ""
    Public str_cur_cur_df As String = ""
    Public str_cur_cur_new As String = ""
    Public str_cur_rate As String = ""
    Public str_cur_lbl_type As String = ""

    ''' <summary>
    ''' Statistics labels: result and results, average, month, quarter, global and combinations.
    ''' </summary>
    Public str_result As String = ""
    Public str_results As String = ""
    Public str_adv As String = ""
    Public str_month As String = ""
    Public str_quarter As String = ""
    Public str_glb As String = ""
    Public str_comb As String = ""
    ''' <summary>
    ''' Sentences asking the reader to quote this reference on their invoice, and thanking them. The
    ''' thank-you is in capitals in every language.
    ''' </summary>
    Public str_info_ref As String = ""
    Public str_info_thanks As String = ""

    ''' <summary>
    ''' E-mail sending captions, an instruction to type an address or double-click an address-book
    ''' line, and the address-book title.
    ''' </summary>
    Public str_send As String = ""
    Public str_mail_send As String = ""
    Public str_mail_info As String = ""
    Public str_addrbook As String = ""

    ''' <summary>
    ''' Licence registration and activation captions: dialog title, user ID, licence number and the
    ''' licences list heading.
    ''' </summary>
    Public str_rgst As String = ""
    Public str_lbl_user As String = ""
    Public str_lbl_licence As String = ""
    Public str_licences As String = ""
    ''' <summary>
    ''' Dialog texts for each licensing state: demo or unregistered, licence unpaid, licence not
    ''' activated, and no licence on this computer. The limit of three licences is written into the
    ''' text itself in every language.
    ''' </summary>
    Public str_rgst_info As String = ""
    ''' <summary>
    ''' Shown for a licence that exists but is not activated. The French value puts a non-breaking
    ''' space before its question mark.
    ''' </summary>
    Public str_rgst_info_lcnc_notact As String = ""
    Public str_rgst_info_nolcnc As String = ""
    Public str_rgst_info_pay As String = ""
    ''' <summary>
    ''' Answer captions for yes and later. They have no ampersand, so they carry no access key.
    ''' </summary>
    Public str_yes As String = ""
    Public str_later As String = ""
    ''' <summary>
    ''' Error texts for incomplete data, an invalid licence number and an unregistered user. Each
    ''' ends with an exclamation mark in every language.
    ''' </summary>
    Public str_rgst_data As String = ""
    Public str_rgst_error As String = ""
    Public str_rgst_cust_error As String = ""
    ''' <summary>
    ''' Licence-management option texts: register the application, get an additional licence, remove
    ''' one when the limit of three is reached, and activate the licence obtained for this computer.
    ''' </summary>
    Public str_rgst_lcnc As String = ""
    Public str_rgst_buy As String = ""
    Public str_rgst_lcnc_plus As String = ""
    Public str_rgst_lcnc_delete As String = ""
    Public str_rgst_activate As String = ""

    ''' <summary>
    ''' Fills a ComboBox with the five language codes that sub_txt_init and f_flag recognise.
    ''' Because the list is sorted before binding, the items appear as CS, DE, EN, FR, SK whatever
    ''' the Add order. A new language needs its code here, a Case in sub_txt_init and f_flag, and,
    ''' if it should be detected, a Case in f_lng_start.
    ''' </summary>
    Public Sub sub_lstlng_fill(ByRef a_lst As ComboBox)

        ' A new list on each call, so each call rebinds the combo to a fresh object instead of
        ' appending to the previous items.
        Dim ls_lngs As New List(Of String)

        ' These codes must match the Case labels in sub_txt_init and f_flag exactly, including
        ' upper case, or a choice made in the combo falls to their default branches.
        ls_lngs.Add("FR")
        ls_lngs.Add("CS")
        ls_lngs.Add("EN")
        ls_lngs.Add("SK")
        ls_lngs.Add("DE")
        ' Sort uses the default string comparer. For these five upper-case ASCII codes the result
        ' is alphabetical: CS, DE, EN, FR, SK.
        ls_lngs.Sort()

        ' With a List(Of String) as DataSource and no ValueMember, each string is both the
        ' displayed text and the value, so SelectedItem and SelectedValue both yield the bare
        ' code.
        a_lst.DataSource = ls_lngs

    End Sub

    ''' <summary>
    ''' Loads every text field for a language code by calling the matching sub_lng_* routine. Codes
    ''' must match exactly; under the default binary Option Compare, "fr" or "Fr" fall to the
    ''' English branch. The optional argument defaults to an empty string, which also selects
    ''' English, and so does Nothing, because VB compares Nothing as equal to an empty string. A
    ''' second call with another code overwrites the fields again.
    ''' </summary>
    Public Sub sub_txt_init(Optional ByVal a_lng As String = "")

        ' Select Case tests the Cases in order and runs only the first match. The five codes are
        ' distinct, so their order here has no effect.
        Select Case a_lng

            ' Each Case calls exactly one routine. Nothing is reset before the call, so a field
            ' that routine does not assign keeps its previous value.
            Case "FR"
                Call sub_lng_fr()

            Case "CS"
                Call sub_lng_cs()

            Case "EN"
                Call sub_lng_en()

            Case "SK"
                Call sub_lng_sk()

            Case "DE"
                Call sub_lng_de()

            ' Any unrecognised code, including an empty string, loads English, so every call runs
            ' exactly one of the five routines.
            Case Else
                Call sub_lng_en()

        End Select

    End Sub

    ''' <summary>
    ''' Returns the flag image for a language code, using the same codes as sub_txt_init. No return
    ''' type is declared, so the result is typed Object and is late-bound where it is assigned to an
    ''' image property. An unknown code falls to flag_eu, not to the English flag, so an unknown
    ''' code can show a generic flag while the texts are English.
    ''' </summary>
    Public Function f_flag(ByVal a_lng As String)

        ' Same exact matching as in sub_txt_init. Each branch returns at once, so at most one
        ' resource is read per call.
        Select Case a_lng

            Case "FR"
                Return My.Resources.flag_fr

            Case "CS"
                Return My.Resources.flag_cs

            Case "EN"
                Return My.Resources.flag_en

            Case "SK"
                Return My.Resources.flag_sk

            Case "DE"
                Return My.Resources.flag_de

            ' Unrecognised or empty codes get flag_eu, which keeps the image separate from the
            ' five language flags.
            Case Else
                Return My.Resources.flag_eu

        End Select

    End Function

    ''' <summary>
    ''' Chooses a starting language code from the current thread culture. The culture name is
    ''' compared with a fixed list of full names; names that miss every Case yield "EN". For example
    ''' "de-AT" returns "DE", while "fr-BE" or "en-AU" return "EN". The result is always one of the
    ''' five codes that sub_txt_init and f_flag accept, and it is typed Object because no return
    ''' type is declared.
    ''' </summary>
    Public Function f_lng_start()

        ' CultureInfo.ToString returns the culture name, such as "fr-FR". CurrentCulture is the
        ' formatting culture, which can differ from the user-interface culture; only the
        ' formatting culture is read here.
        Dim ThisCulture As String = Threading.Thread.CurrentThread.CurrentCulture.ToString
        Dim ls_lng As String

        ' Select Case True runs the first Case whose expression is True, so this works as an
        ' ordered chain of conditions on full culture names.
        Select Case True

            ' French is matched only for France; Belgian, Swiss or Canadian French names reach
            ' Case Else and start in English.
            Case ThisCulture = "fr-FR"
                ls_lng = "FR"

            Case ThisCulture = "cs-CZ"
                ls_lng = "CS"

            ' Or evaluates both comparisons, unlike OrElse. Plain string equality has no side
            ' effects, so the result is the same either way. Other English regions also reach EN
            ' through Case Else.
            Case ThisCulture = "en-GB" Or ThisCulture = "en-US"
                ls_lng = "EN"

            Case ThisCulture = "sk-SK"
                ls_lng = "SK"

            ' German is matched for five regional cultures: Germany, Austria, Switzerland,
            ' Luxembourg and Liechtenstein. The line continuation keeps them in one Case
            ' expression.
            Case ThisCulture = "de-DE" Or _
            ThisCulture = "de-AT" Or ThisCulture = "de-CH" Or ThisCulture = "de-LU" Or ThisCulture = "de-LI"
                ls_lng = "DE"

            ' Every unlisted culture, including neutral names without a region such as "cs" or
            ' "de", defaults to English.
            Case Else
                ls_lng = "EN"

        End Select

        ' ls_lng is assigned in every branch, Case Else included, so it is never returned unset.
        Return ls_lng

    End Function


#Region "language"

    ''' <summary>
    ''' Sets the text fields to French values. Like the other four sub_lng_* routines it is Friend,
    ''' so code in the same assembly can call it directly without the code mapping in sub_txt_init.
    ''' A new field must be assigned in each of the five routines; otherwise, after a language
    ''' switch, it keeps the previous language's text, or an empty string if it was never set.
    ''' </summary>
    Friend Sub sub_lng_fr()

        ' The access letter need not be the first one: C&lients marks l, F&ournisseurs marks o and
        ' Factu&ration marks r. Apperç&u marks u in the preview caption.
        str_bt_estimates = "&Devis"
        str_bt_orders = "&Commandes"
        str_bt_purchases = "&BdC"
        str_bt_invoices = "&Factures"
        str_bt_customers = "C&lients"
        str_bt_suppliers = "F&ournisseurs"
        str_bt_stats = "&Statistiques"
        str_bt_invoicing = "Factu&ration"
        str_bt_liste = "&Liste"
        str_bt_selection = "&Sélection"
        str_bt_print = "Im&primer"
        str_bt_preview = "Apperç&u + pdf"
        str_bt_add = "&Ajouter"
        str_bt_modify = "&Modifier"
        str_bt_delete = "&Supprimer"
        ' Short delete caption with no ampersand, so it gives no access key where it is shown.
        str_bt_delete_sh = "Supp."
        str_bt_cancel = "&Annuler"
        str_bt_close = "&Fermer"
        str_bt_validate = "&Valider"
        str_bt_search = "&Rechercher"
        str_bt_select = "Choisir"
        str_bt_ok = "OK"
        str_bt_info_cust = "Info client"
        str_bt_info_sup = "Info fourn."
        ' French gender forms of new: Nouveau for masculine nouns, Nouvelle for feminine nouns,
        ' and Nouv. as a short form.
        str_bt_new_m = "Nouveau"
        str_bt_new_f = "Nouvelle"
        str_bt_new_n = "Nouv."

        str_type_frm = "Fiche"
        str_type_cst = "Consultation"
        str_type_lst = "Liste"
        str_type_cfg = "Configuration"
        str_type_adm = "Modification"
        str_type_add = "Ajout"

        ' Menu and heading words. Most French values end with a space so a following word can be
        ' appended; str_print, str_preview, str_exit and str_delete do not.
        str_appli = "Application "
        str_lists = "Listes"
        str_record = "Enregistrement "
        str_records = "Enregistrements "
        str_bd = "Base de données "
        str_tools = "Outils "
        str_help = "Aide "
        str_ca = "Centre d'administration "
        ' These four action words have no trailing space and no ampersand, unlike the str_bt_
        ' captions above.
        str_print = "Imprimer"
        str_preview = "Apperçu"
        str_exit = "Quitter"
        str_delete = "Supprimer"
        ' French sets "Devis " for both singular and plural because the noun does not change; the
        ' separate plural field lets other languages differ.
        str_estimate = "Devis "
        str_estimates = "Devis "
        str_order = "Commande "
        str_orders = "Commandes "
        str_purchase = "BdC "
        str_purchases = "BdC "
        ' Short purchase-order label without the trailing space that str_purchase and
        ' str_purchases carry.
        str_purchase_ord = "BdC"
        str_invoice = "Facture "
        str_invoices = "Factures "
        str_invoicing = "Facturation "
        str_cust = "Client "
        str_custs = "Clients "
        str_supp = "Fournisseur "
        str_supps = "Fournisseurs "
        str_stat = "Statistiques "
        str_contact = "Contact "
        str_contacts = "Contacts "
        str_account = "Compte "
        str_accounts = "Comptes "
        str_selection = "Sélection "
        str_service = "Prestation "
        str_services = "Prestations "
        ' One-letter heading in French and English; Czech and Slovak use Kv and German uses Kv.
        ' with a period.
        str_quality = "Q"
        ' Unit price abbreviation with a trailing space, set for the price column heading.
        str_price = "P.U. "
        str_quantity = "Quantité "
        str_quantity_sh = "Qt."
        str_table = "Table "
        str_tables = "Tables "
        str_db = "Base de données "
        str_lng = "Langue "
        str_lngs = "Langues "
        str_cat = "Catégorie "
        str_cats = "Catégories "
        str_terms = "Echéances "
        ' French VAT labels: TVA, N° de TVA, Taux de TVA and Exemption TVA.
        str_vat = "TVA "
        str_vat_nb = "N° de TVA "
        str_vat_rate = "Taux de TVA "
        str_vat_except = "Exemption TVA "
        str_cur = "Devise "
        str_curs = "Devises "
        str_bank_acounts = "Comptes bancaires "
        str_mail_acounts = "Comptes e-mail "
        str_code = "Code "
        str_location = "Emplacement "
        str_address = "Adresse "
        str_faddress = "Adresse de facturation "
        str_web = "Web "
        str_phone = "Téléphone "
        str_phone_sh = "Tél. "
        str_mobile = "Portable "
        str_fax = "Fax "
        str_mail = "E-mail "
        str_pcode = "CP"
        str_city = "Ville "
        str_country = "Pays"
        str_first_name = "Prénom "
        str_last_name = "Nom "
        str_function = "Fonction "
        str_note = "Note "
        str_notes = "Notes "
        str_telfaxmob = "Tél. - Fax - E-mail "
        str_instructions = "Consignes "
        str_comment = "Remarque "
        str_comments = "Remarques "
        str_supply = "Livraison "
        str_supplies = "Livraisons "
        str_payment = "Règlement "
        str_detail = "Détail "
        str_costs = "Frais "
        str_nb = "N° "
        str_date = "Date "
        str_project = "Projet "
        str_refcust = "Réf. client "
        str_object = "Objet "
        str_due_date = "Délai "
        ' The four agreement forms differ only in their endings. The last one has no trailing
        ' space while the other three do.
        str_done_date_sm = "Livré "
        str_done_date_sf = "Livrée "
        str_done_date_pm = "Livrés "
        str_done_date_pf = "Livrées"
        ' Issued participle in three agreement forms, each followed by a space.
        str_emission_date_sm = "Emis "
        str_emission_date_sf = "Emise "
        str_emission_date_pf = "Emises "
        ' Paid participle in masculine and feminine, singular and plural.
        str_paid_sm = "Réglé "
        str_paid_sf = "Réglée "
        str_paid_pm = "Réglés "
        str_paid_pf = "Réglées "
        str_term = "Echéance "
        str_sales = "C.A."
        str_sum = "Montant "
        str_totalht = "Total HT "
        str_totalttc = "Total TTC "
        str_deposit = "Acompte "
        str_margin = "Marge "
        ' The parenthesised (e) covers both genders in a single string, unlike the separate
        ' agreement fields. The value ends with "en " so a following word can be appended.
        str_emission = "Emis(e) en "
        ' The (s) suffix lets one string stand for one or several invoices or orders.
        str_invoice_ref = "Facture(s) "
        str_order_ref = "Commande(s) "
        str_invoice_nb = "Facture n° "
        str_invoice_nb_sh = "Fac. n° "
        str_order_nb = "Commande n° "
        str_order_nb_sh = "Com. n° "
        str_default = "Défaut "
        str_default_sh = "Dft "
        ' French puts a space before the colon. Every language ends this label with a colon and a
        ' space so a number can follow.
        str_counter = "Compteur : "
        str_error = "Erreur interne "
        ' Full-sentence note about fields that cannot be edited here and can only be changed
        ' through the related order.
        str_info_editable = "Note : Les champs non éditables ne sont modifiables que via la/les commande(s) concernée(s)."
        ' Character-limit label. Like the counter label, the French value has a space before its
        ' colon.
        str_lbl_info_max = "Signes - maxi :"
        str_free_txt = "Texte libre "
        ' vbLf splits the warning into three lines: the heading "AVERTISSEMENT :", the sentence
        ' about documents already issued, and the closing caution.
        str_warning_tbl = "AVERTISSEMENT : " & vbLf & "Toute modification peut avoir un impact sur les commandes, les facures, les bdc ou les devis déjà émis." & vbLf & "Faire preuve de vigilance !"
        ' A remaining count is appended after the colon and space, giving for example "Impressions
        ' restantes : 3".
        str_print_info = "Impressions restantes : "
        str_print_lng = "Imprimer en : "
        ' Start-page title and subtitle, followed by the version word and the patron phrase.
        str_lbl_type_start = "Accueil"
        str_lbl_text_start = "Logiciel de gestion pour les traducteurs"
        str_lbl_version = "Version"
        str_lbl_patron = "patron des traducteurs"
        ' The leading asterisk refers back to an asterisk displayed on the item that reacts to a
        ' double click.
        str_info_about = "* Activer par un double click."
        str_about = "A propos de Bralenix ..."
        ' Heading of the setup guidance. It ends with vbLf & " ", so step 1 starts after a line
        ' holding only a space; a Label or MessageBox renders vbLf, character 10, as a line break.
        str_msg_db_1 = "Votre application ne contient pas tous les enregistrements nécessaires à son fonctionnement à plein régime !" & vbLf &
            "Veuillez ajouter les données nécessaires et configurer l'application en procédant comme suit :" & vbLf & " "
        ' The numbering 1) to 5) is written into each a-string. Inserting a step means renumbering
        ' the later a-strings in all five languages.
        str_msg_db_2a = "1) Outils -> Centre d'administration -> onglet Application -> Infos légales/Comptes bancaires"
        str_msg_db_2b = "Ajoutez au moins 1 enregistrement à chaque table." & vbLf & " "
        str_msg_db_3a = "2) Outils -> Centre d'administration -> onglet Application -> Profils"
        str_msg_db_3b = "Créez au moins 1 profil." & vbLf & " "
        str_msg_db_4a = "3) Outils -> Centre d'administration -> onglet Application -> Configuration"
        ' Besides the spacer line, this part carries the divider that marks steps 4 and 5 as
        ' optional, so it has to stay between step 3 and step 4 when the parts are joined.
        str_msg_db_4b = "Choisissez les paramètres par défaut parmi les données précédemment saisies." & vbLf & " " & vbLf & "Optionnel : ------------------" & vbLf & " "
        ' Step 4, marked optional in its path text. It lists fine-tuning items such as the
        ' password, logo and signature.
        str_msg_db_5a = "4) Outils -> Centre d'administration -> onglet Application -> Application (optionnel)"
        str_msg_db_5b = "Peaufinez la configuration (mot de passe, logo, signature, version linguistique...)."
        ' Step 5 points to the database tab and mentions automatic backup when the application
        ' closes.
        str_msg_db_6a = "5) Outils -> Centre d'administration -> onglet Outils -> Base de données (optionnel)"
        str_msg_db_6b = "Vous pouvez cocher une sauvegarde automatique de votre base de données en quittant l'application."

        ' French legal and bank labels, each followed by a space.
        str_legal_info = "Infos légales "
        ' SIRET and Urssaf are French registration labels; the other languages set their own
        ' labels in these two fields.
        str_siret = "SIRET "
        str_urssaf = "Urssaf "
        str_bank_details = "Coordonnées bancaires "
        str_bank_name = "Banque "
        str_acount = "Compte "
        str_iban = "Iban "
        str_bic = "Bic "
        ' Regular and occasional customers, then direct customers in singular and plural.
        str_custs_regular = "Réguliers "
        str_occas = "Occasionnels "
        str_cust_direct = "Client direct "
        str_custs_direct = "Clients directs "
        str_registered = "Déjà enregistré "
        str_notregistered = "Non enregistré "
        str_legal_form = "Forme juridique "
        str_legal_forms = "Formes juridiques "
        str_invoice_log = "Factures avec logo "

        ' French uses TAO where the other four languages use CAT.
        str_software_cat = "TAO "
        str_sl_short = "L. source"
        str_sl_long = "Langue source "
        str_tl_short = "L. cible"
        str_tl_long = "Langue cible "
        ' Rate units in lower case, so they can follow a number or a slash.
        str_price_word = "prix/mot"
        str_price_page = "prix/page"
        str_revision = "rel."
        str_mini = "mini"
        str_hour = "heure"
        str_day = "jour"
        ' Interpretation and sworn-translation labels: each mode has a short lower-case
        ' abbreviation and a longer capitalised form.
        str_interpr = "Interprétariat "
        str_cons = "cons."
        str_cons_long = "Int. consécutif "
        str_sim = "sim."
        str_sim_long = "Int. simultané "
        str_judge = "asser."
        str_judge_long = "Assermenté "

        'Gbx and Else
        str_gbx_lst = ""
        ' French filter labels with masculine and feminine plural forms, for example Non facturés
        ' and Non facturées.
        str_all = "Tout "
        str_notsupplied_pm = "Non livrés "
        str_notsupplied_pf = "Non livrées "
        str_invoiced_pm = "Facturés "
        str_invoiced_pf = "Facturées "
        str_notinvoiced_pm = "Non facturés "
        str_notinvoiced_pf = "Non facturées "
        str_delay = "En retard "
        ' Same text as str_paid_pm and str_paid_pf above.
        str_paied_pm = "Réglés "
        str_paied_pf = "Réglées "
        str_notpaied_pm = "Non réglés "
        str_notpaied_pf = "Non réglées "
        str_trans = "Transformés "
        str_nottrans = "Non-transformés "

        ' Label for non-customers, with no trailing space, unlike the filter labels above it.
        str_notcusts = "Non-clients"

        ' Profile and personalisation labels, plus VAT declaration headings.
        str_perso = "Personnalisation "
        str_profil = "Profil "
        str_profils = "Profils"
        str_profil_chng = "Changer profil"
        str_vat_decl = "Déclaration de TVA "
        str_vat_except_header = "Justification légale de l'exonération"

        ' Database action captions without ampersands or trailing spaces.
        str_save = "Sauvegarder"
        str_restore = "Restaurer"
        str_empty = "Vider"
        str_save_auto = "Sauvegarde automatique"
        ' Lower-case status words; the negative form adds "non" before the positive one.
        str_activated = "activée"
        str_notactivated = "non activée"
        str_folder_path = "Répertoire BD"
        str_fld_description = "Choisissez le répertoire de sauvegarde"
        str_db_path_info = "Emplacement de la base de données"
        str_db_save_info = "Sauvegarder la base de données"
        str_db_restore_info = "Restaurer la base de données sauvegardée"
        str_db_empty_info = "Supprimer tous les enregistrements"
        str_db_save_auto_info = "Sauvegarde automatique à la fermeture"
        str_db_cloud = "Cloud"

        ' Application settings labels, each followed by a space except the section title.
        str_appli_cfg = "Paramètres par défaut"
        str_name_appli = "Nom de l'application "
        str_version_lng = "Version linguistique "
        str_open_pw = "Ouvrir avec mot de passe "
        str_pw = "Mot de passe "
        str_logo = "Logo "
        str_sign = "Signature "
        str_vat_stand = "Taux TVA par défaut "
        str_term_stand = "Echéance par défaut "
        str_cur_used = "Devise pour les imprimés "

        ' RAZ is a short French caption for reset.
        str_reset = "RAZ"
        str_import = "Importer"
        str_change = "Changer"

        ' Quarterly and monthly written as French adjectives, each followed by a space.
        str_quartly = "Trimestrielle "
        str_monthly = "Mensuelle "

        str_rate = "Taux "
        str_periode = "Période "
        str_base = "Base "

        ' Labels for the user's business identity. The e-mail purpose labels start with a dash so
        ' they read as sub-items.
        str_ut_denom = "Nom commercial "
        str_name = "Nom "
        str_ut_place = "Lieu "
        ' Each French purpose label begins with "- " and ends with a space.
        str_ut_mail_contact = "- contact "
        str_ut_mail_supply = "- livraison "
        str_ut_mail_invoicing = "- facturation "
        str_ut_teaser = "Accroche "
        str_ut_info_ag = "Info - ass. agréée "
        str_ut_info_vat = "Info - exonér. de TVA "

        ' Appearance labels for duplicating and for presentation settings such as font, colours,
        ' background, panel, tabs and buttons.
        str_duplicate = "Dupliquer"
        str_present = "Présentation "
        str_font = "Fonte "
        str_color = "Couleurs "
        str_bg = "Fond "
        str_pnl = "Bandeau "
        str_tbp = "Onglets "
        str_txt_1 = "Numéro/Nom"
        str_buttons = "Boutons "
        str_txt = "Texte "

        ' Designation label and the French caption for a default group.
        str_ut_denomination = "Désign. "
        str_ut_gbx = "Par défaut "
        str_inv_with = "Avec adresse de facturation "
        str_inv_without = "Sans adresse de facturation "
        str_inv_separate = "F. séparée"
        str_inv_global = "F. globale"

        ' The French hint gives the password length as 4 to 8 signs.
        str_pwd_info = "4 signes mini - 8 signes maxi "
        str_pwd = "Mot de passe "
        str_pwd_new = "Nouveau mot de pas "
        str_pwd_conf = "Confirmer le MdP "
        str_pwd_rest = "Il reste "

        ' French currency-conversion labels; "d'application" marks the application's own amount
        ' and currency.
        str_cur_ttl_df = "Montant d'application "
        str_cur_ttl_new = "Montant en devise "
        str_cur_cur_df = "Devise d'application "
        str_cur_cur_new = "Devise d'émission "
        str_cur_rate = "Taux "
        str_cur_lbl_type = "Conversion "

        ' Statistics labels without trailing spaces.
        str_result = "Résultat"
        str_results = "Résultats"
        str_adv = "Moyenne"
        str_month = "Mois"
        str_quarter = "Trimestres"
        str_glb = "Global"
        str_comb = "Combinaisons"
        ' Reference request and thank-you. The thank-you is written entirely in capitals.
        str_info_ref = "Merci de reporter cette référence sur votre facture"
        ' Closing thank-you sentence in capitals.
        str_info_thanks = "MERCI POUR VOTRE COLLABORATION"

        ' E-mail captions and the address-book instruction.
        str_send = "Envoyer"
        str_mail_send = "Envoyer l'e-mail"
        str_mail_info = "Entrer une adresse ou double-clicker sur une ligne du carnet."
        str_addrbook = "Carnet d'adresses"

        ' French licence captions.
        str_rgst = "Activation de la licence"
        str_lbl_user = "ID utilisateur "
        str_lbl_licence = "N° de licence "
        str_licences = "Licences"

        ' Built from literals joined with & and implicit line continuation after each &. vbLf &
        ' vbLf puts an empty line between paragraphs; the closing question gives the limit of
        ' three licences.
        str_rgst_info = "Vous utilisez une version démo de Bralenix." & vbLf &
            "(application non enregistrée, application sans abonnement," & vbLf &
            "licence non activée)" &
            vbLf & vbLf &
            "Passez à la version non limitée (Outils --> Gestion des licences)," & vbLf &
            "ou réglez votre abonnement, pour retrouver toutes ses fonctions." &
            vbLf & vbLf &
            "Voulez-vous enregistrer l'application ou" & vbLf &
            "activer/obtenir une autre licence (3 maxi) ?"
        ' Unpaid-licence message in three paragraphs separated by vbLf & vbLf.
        str_rgst_info_pay = "Vous utilisez l'application avec licence mais non réglée." &
            vbLf & vbLf &
            "Réglez-la afin de pouvoir profiter de toutes ses fonctions." &
            vbLf & vbLf &
            "En attendant, elle fonctionnera en version démo avec fonctionnalité limitée."
        ' ChrW(160) is a non-breaking space before the question mark, as French typography
        ' requires, so a wrapping label cannot leave the "?" alone at the start of a line.
        str_rgst_info_lcnc_notact = "Vous utilisez l'application avec licence non activée." &
            vbLf & vbLf &
            "Voulez-vous activez la licence afin de pouvoir profiter de toutes les fonctions" & ChrW(160) & "?"
        ' No-licence message. Like str_rgst_info, it repeats the limit of three licences in its
        ' question.
        str_rgst_info_nolcnc = "Vous utilisez une version sans licence pour cet ordinateur." &
            vbLf & vbLf &
            "Voulez-vous obtenir une autre licence (3 maxi) ?"

        ' Answer captions Oui and Plus tard.
        str_yes = "Oui"
        str_later = "Plus tard"

        ' Error messages, each ending with an exclamation mark.
        str_rgst_data = "Données incomplètes !"
        str_rgst_error = "N° de licence non valide !"
        str_rgst_cust_error = "Utilisateur non enregistré !"

        str_rgst_lcnc = "Gestion des licences"
        str_rgst_buy = "Enregistrer l'application."
        ' The explicit " _" continuation before & and the implicit continuation after & both
        ' produce one string, split by a single vbLf into two lines.
        str_rgst_lcnc_plus = "Utilisateur déjà enregistrée :" & vbLf _
            & "obtenir une licence supplémentaire pour cet ordinateur."
        ' Tells the user the limit of three licences is reached and that one must be removed
        ' before another is obtained.
        str_rgst_lcnc_delete = "Application enregistrée et maximum de 3 licences atteint :" & vbLf _
            & "supprimer une licence afin d'en obtenir une nouvelle pour cet ordinateur."
        str_rgst_activate = "Activer la licence obtenue pour cet ordinateur."

    End Sub


    ''' <summary>
    ''' Sets the text fields to Czech values. Unlike French, most Czech labels have no trailing
    ''' space, and the agreement-form fields repeat one word.
    ''' </summary>
    Friend Sub sub_lng_cs()

        ' Czech access keys: Zák&azníci marks a, Statistik&y marks y, Přeh&ledy marks l and Vý&běr
        ' marks b.
        str_bt_estimates = "&Nacenění"
        str_bt_orders = "&Zakázky"
        str_bt_purchases = "&Subdodávky"
        str_bt_invoices = "&Faktury"
        str_bt_customers = "Zák&azníci"
        str_bt_suppliers = "&Dodavatelé"
        str_bt_stats = "Statistik&y"
        str_bt_invoicing = "Faktu&race"
        str_bt_liste = "Přeh&ledy"
        str_bt_selection = "Vý&běr"
        str_bt_print = "&Tisk"
        str_bt_preview = "&Náhled + pdf"
        str_bt_add = "&Přidat"
        str_bt_modify = "&Upravit"
        str_bt_delete = "&Vymazat"
        str_bt_delete_sh = "Vym."
        str_bt_cancel = "&Storno"
        str_bt_close = "&Konec"
        str_bt_validate = "&Potvrdit"
        str_bt_search = "&Vyhledat"
        str_bt_select = "Vybrat"
        str_bt_ok = "OK"
        str_bt_info_cust = "Info klient"
        str_bt_info_sup = "Info dod."
        str_bt_new_m = "Nový"
        str_bt_new_f = "Nová"
        str_bt_new_n = "Nové"

        str_type_frm = "Složka"
        str_type_cst = "Konzultace"
        str_type_lst = "Přehled"
        str_type_cfg = "Nastavení"
        str_type_adm = "Úprava"
        str_type_add = "Přidání"

        ' Czech menu and heading words, without trailing spaces.
        str_appli = "Aplikace"
        str_lists = "Přehledy"
        str_record = "Záznam"
        str_records = "Záznamy"
        str_bd = "Databáze"
        str_tools = "Nástroje"
        str_help = "Nápověda"
        str_ca = "Centrum správy"
        str_print = "Tisk"
        str_preview = "Náhled"
        str_exit = "Konec"
        str_delete = "Vymazat"
        str_estimate = "Nacenění"
        str_estimates = "Nacenění"
        str_order = "Zakázka"
        str_orders = "Zakázky"
        str_purchase = "Subdodávka"
        str_purchases = "Subdodávky"
        str_purchase_ord = "Objednávka"
        str_invoice = "Faktura"
        str_invoices = "Faktury"
        str_invoicing = "Fakturace"
        str_cust = "Zákazník"
        str_custs = "Zákazníci"
        str_supp = "Dodavatel"
        str_supps = "Dodavatelé"
        str_stat = "Statistiky"
        str_contact = "Kontakt"
        str_contacts = "Kontakty"
        str_account = "Účet"
        str_accounts = "Účty"
        str_selection = "Výběr"
        str_service = "Služba"
        str_services = "Služby"
        ' Kv is the two-letter Czech heading in this field.
        str_quality = "Kv"
        str_price = "Sazba"
        str_quantity = "Počet"
        str_quantity_sh = "Poč."
        str_table = "Tabulka"
        str_tables = "Tabulky"
        str_db = "Databáze"
        str_lng = "Jazyk"
        str_lngs = "Jazyky"
        str_cat = "Kategorie"
        str_cats = "Kategorie"
        str_terms = "Termíny splatnosti"
        str_vat = "DPH"
        str_vat_nb = "DIČ"
        str_vat_rate = "Sazba DPH"
        str_vat_except = "Osvobození od DPH"
        str_cur = "Měna"
        str_curs = "Měny"
        str_bank_acounts = "Bankovní účty"
        str_mail_acounts = "Účty e-mail"
        str_code = "Kód"
        str_location = "Umístění"
        str_address = "Adresa"
        str_faddress = "Fakturační adresa"
        str_web = "Web"
        str_phone = "Telefon"
        str_phone_sh = "Tel."
        str_mobile = "Mobil"
        str_fax = "Fax"
        str_mail = "E-mail"
        str_pcode = "PSČ"
        str_city = "Obec"
        str_country = "Země"
        ' Last name is assigned before first name here. Assignment order has no effect, because
        ' each field is assigned independently.
        str_last_name = "Příjmení"
        str_first_name = "Jméno"
        str_function = "Funkce"
        str_note = "Pozn."
        str_notes = "Poznámky"
        str_telfaxmob = "Tel. - Fax - E-mail"
        str_instructions = "Pokyny"
        str_comment = "Upřesnění"
        str_comments = "Upřesnění"
        str_supply = "Dodání"
        str_supplies = "Dodání"
        str_payment = "Úhrada"
        str_detail = "Detail"
        str_costs = "Náklady"
        str_nb = "Č."
        str_date = "Datum"
        str_project = "Projekt"
        str_refcust = "Ref. klienta"
        str_object = "Věc"
        str_due_date = "Termín"
        ' All four agreement forms receive Dodáno, so the choice among them does not change the
        ' Czech text.
        str_done_date_sm = "Dodáno"
        str_done_date_sf = "Dodáno"
        str_done_date_pm = "Dodáno"
        str_done_date_pf = "Dodáno"
        str_emission_date_sm = "Vystaveno"
        str_emission_date_sf = "Vystaveno"
        str_emission_date_pf = "Vystaveno"
        str_paid_sm = "Uhrazeno"
        str_paid_sf = "Uhrazeno"
        str_paid_pm = "Uhrazeno"
        str_paid_pf = "Uhrazeno"
        str_term = "Splatnost"
        str_sales = "Obrat"
        str_sum = "Celkem"
        str_totalht = "Celkem bez DPH"
        str_totalttc = "Celkem s DPH"
        str_deposit = "Záloha"
        str_margin = "Marže"
        str_emission = "Vystaveno v "
        str_invoice_ref = "Faktura/y"
        str_order_ref = "Zakázka/y"
        str_invoice_nb = "Faktura č."
        str_invoice_nb_sh = "Fak. č."
        str_order_nb = "Zakázka č."
        str_order_nb_sh = "Zak. č."
        str_default = "Standardní"
        str_default_sh = "Std"
        ' Counter label ending in a colon and a space, like the other languages.
        str_counter = "Počitadlo: "
        str_error = "Interní chyba"
        str_info_editable = "Upozornění: nepřístupná pole lze upravit pouze přes příslušnou zakázku."
        str_lbl_info_max = "Max. počet znaků:"
        str_free_txt = "Volný text"
        str_warning_tbl = "UPOZORNĚNÍ: " & vbLf & "Každá změna může mít dopad na již vydané zakázky, faktury, subdodávky nebo nacenění." & vbLf & "Postupujte opatrně."
        str_print_info = "Zbývající výtisky: "
        str_print_lng = "Vytisknout v: "
        str_lbl_type_start = "Úvodní stránka"
        str_lbl_text_start = "Ekonomický software pro překladatele"
        str_lbl_version = "Verze"
        str_lbl_patron = "patron překladatelů"
        str_info_about = "* Aktivovat dvojím kliknutím."
        str_about = "O aplikaci Bralenix ..."
        ' Czech setup heading, also ending with vbLf & " " so the first step follows a spacer
        ' line.
        str_msg_db_1 = "Vaše aplikace neobsahuje záznamy nutné pro plné fungování!" & vbLf &
            "Doplňte nutné údaje a nakonfigurujte aplikaci v následujících krocích:" & vbLf & " "
        str_msg_db_2a = "1) Nástroje -> Centrum správy -> záložka Aplikace -> Zákonné údaje/Bankovní účty"
        str_msg_db_2b = "Přidejte alespoň jeden záznam do každé tabulky." & vbLf & " "
        str_msg_db_3a = "2) Nástroje -> Centrum správy -> záložka Aplikace -> Profily"
        str_msg_db_3b = "Vytvořte alespoň jeden profil." & vbLf & " "
        str_msg_db_4a = "3) Nástroje -> Centrum správy -> záložka Aplikace -> Nastavení"
        str_msg_db_4b = "Zvolte standardní parametry nastavení z údajů předtím zanesených do tabulek." & vbLf & " " & vbLf & "Volitelné: ------------------" & vbLf & " "
        str_msg_db_5a = "4) Nástroje -> Centrum správy -> záložka Aplikace -> Aplikace (volitelné)"
        str_msg_db_5b = "Dolaďte nastavení aplikace (heslo, logo, podpis, jazyková verze atd.)."
        str_msg_db_6a = "5) Nástroje -> Centrum správy -> záložka Nástroje -> Databáze (volitelné)"
        str_msg_db_6b = "Zde můžete nastavit automatické zálohování databáze při ukončení práce s aplikací."

        ' The Czech values for the two registration labels are IČO and Obch. r.
        str_legal_info = "Zákonné údaje"
        str_siret = "IČO"
        str_urssaf = "Obch. r."
        str_bank_details = "Bankovní spojení"
        str_bank_name = "Banka"
        str_acount = "Účet"
        str_iban = "Iban"
        str_bic = "Bic"
        str_custs_regular = "Pravidelní"
        str_occas = "Příležitostní"
        str_cust_direct = "Přímý klient"
        str_custs_direct = "Přímí klienti"
        str_registered = "Již registrovaný"
        str_notregistered = "Neregistrovaný"
        str_legal_form = "Právní forma"
        str_legal_forms = "Právní formy"
        str_invoice_log = "Faktury s logem"

        ' Translation vocabulary. Rate units use abbreviated forms such as cena/sl. and cena/str.
        str_software_cat = "CAT"
        str_sl_short = "Výchozí j."
        str_sl_long = "Výchozí jazyk"
        str_tl_short = "Cílový j."
        str_tl_long = "Cílový jazyk"
        str_price_word = "cena/sl."
        str_price_page = "cena/str."
        str_revision = "revize"
        str_mini = "min."
        str_hour = "hod."
        str_day = "den"
        str_interpr = "Tlumočení"
        str_cons = "kons."
        str_cons_long = "Konsekutivní tl."
        str_sim = "sim."
        str_sim_long = "Simultání tl."
        str_judge = "soudní"
        str_judge_long = "Soudní př."

        ' Empty caption, as in every language.
        str_gbx_lst = ""
        str_all = "Vše"
        str_notsupplied_pm = "Nedodáno"
        str_notsupplied_pf = "Nedodáno"
        str_invoiced_pm = "Fakturováno"
        str_invoiced_pf = "Fakturováno"
        str_notinvoiced_pm = "Nefakturováno"
        str_notinvoiced_pf = "Nefakturováno"
        str_delay = "Zpoždění"
        str_paied_pm = "Uhrazeno"
        str_paied_pf = "Uhrazeno"
        str_notpaied_pm = "Neuhrazeno"
        str_notpaied_pf = "Neuhrazeno"
        str_trans = "Přem. na zak."
        str_nottrans = "Nepřeměněné"
        str_notcusts = "Neklienti"

        str_perso = "Osobní nastavení"
        str_profil = "Profil"
        str_profils = "Profily"
        str_profil_chng = "Změnit profil"
        str_vat_decl = "Přiznání DPH"
        str_vat_except_header = "Právní zdůvodnění osvobození"

        str_save = "Zálohovat"
        str_restore = "Obnovit"
        str_empty = "Vyprázdnit"
        str_save_auto = "Automatické zálohování"
        str_activated = "aktivováno"
        str_notactivated = "neaktivováno"
        str_folder_path = "Adresář DB"
        str_fld_description = "Vyberte adresář pro zálohování"
        str_db_path_info = "Umístění databáze"
        str_db_save_info = "Zálohovat databázi"
        str_db_restore_info = "Restaurování databáze"
        str_db_empty_info = "Vymazat všechny záznamy"
        str_db_save_auto_info = "Automatické zálohování při ukončení aplikace"
        str_db_cloud = "Cloud"

        str_appli_cfg = "Standardní nastavení"
        str_name_appli = "Název aplikace"
        str_version_lng = "Jazyková verze"
        str_open_pw = "Otevřít pomocí hesla"
        str_pw = "Heslo"
        str_logo = "Logo"
        str_sign = "Podpis"
        str_vat_stand = "Standardní sazba DPH"
        str_term_stand = "Standardní splatnost"
        str_cur_used = "Měna pro tisk"

        ' "Vynul." is the abbreviated Czech reset caption.
        str_reset = "Vynul."
        str_import = "Import"
        str_change = "Změnit"

        str_quartly = "Čtvrtletně"
        str_monthly = "Měsíčně"

        str_rate = "Sazba"
        str_periode = "Období"
        str_base = "Základ"

        str_ut_denom = "Obchodní název"
        str_name = "Jméno"
        str_ut_place = "Místo"
        str_ut_mail_contact = "- kontakt"
        str_ut_mail_supply = "- dodání"
        str_ut_mail_invoicing = "- fakturace"
        str_ut_teaser = "Upoutávka"
        str_ut_info_ag = "Info - kontrola účet."
        str_ut_info_vat = "Info - osvob. od DPH"

        str_duplicate = "Duplikovat"
        str_present = "Prezentace"
        str_font = "Písmo"
        str_color = "Barvy"
        str_bg = "Pozadí"
        str_pnl = "Lišty"
        str_tbp = "Záložky"
        str_txt_1 = "Číslo/Jméno"
        str_buttons = "Tlačítka"
        str_txt = "Text"

        str_ut_denomination = "Název"
        str_ut_gbx = "Standardní"
        str_inv_with = "S fakturační adresou"
        str_inv_without = "Bez fakturační adresy"
        str_inv_separate = "Jednotlivé f."
        str_inv_global = "Souhrnná f."

        ' The password hint states the same 4 to 8 range as the other languages.
        str_pwd_info = "Min. 4 znaky - max. 8 znaků"
        str_pwd = "Heslo"
        str_pwd_new = "Nové heslo"
        str_pwd_conf = "Potvrdit nové heslo"
        str_pwd_rest = "Zbývá"

        str_cur_ttl_df = "Částka aplikace"
        str_cur_ttl_new = "Částka v měně"
        str_cur_cur_df = "Měna aplikace"
        str_cur_cur_new = "Měna vystavení"
        str_cur_rate = "Kurz"
        str_cur_lbl_type = "Převod"

        str_result = "Výsledek"
        str_results = "Výsledky"
        str_adv = "Průměr"
        str_month = "Měsíce"
        str_quarter = "Čtvrtletí"
        str_glb = "Souhrn"
        str_comb = "Kombinace"
        str_info_ref = "Tuto referenci uveďte prosím na vaši faktuře."
        str_info_thanks = "DĚKUJEME ZA SPOLUPRÁCI"

        str_send = "Odeslat"
        str_mail_send = "Poslat e-mail"
        str_mail_info = "Zadejte adresu nebo dvakrát klikněte na položku adresáře."
        str_addrbook = "Adresář"

        str_rgst = "Aktivace licence"
        str_lbl_user = "ID uživatele"
        str_lbl_licence = "Číslo licence"
        str_licences = "Licence"

        ' Czech demo-mode message in three paragraphs; the closing question gives "max. 3" as the
        ' licence limit.
        str_rgst_info = "Používáte aplikaci v její demo verzi s omezenými funkcemi." & vbLf &
            "(nezaregistrovaná aplikace, aplikace bez předplatného," & vbLf &
            "neaktivovaná licence)" &
            vbLf & vbLf &
            "Přejděte na plnou verzi (Nástroje --> Správa licencí)," & vbLf &
            "nebo uhraďte předplatné, abyste mohli používat všechny funkce." &
            vbLf & vbLf &
            "Chcete zaregistrovat aplikaci nebo aktivovat/získat licenci" & vbLf &
            "pro tento počítač (max. 3)?"
        str_rgst_info_pay = "Používáte aplikaci s licencí ale nezaplacenou." &
            vbLf & vbLf &
            "Zaplaťte ji, abyste mohli používat všechny její funkce." &
            vbLf & vbLf &
            "Do té doby bude fungovat ve své demo verzi s omezenými funkcemi."
        str_rgst_info_lcnc_notact = "Používáte aplikaci s neaktivovanou licencí." &
            vbLf & vbLf &
            "Chcete aktivovat licenci, abyste mohli používat všechny funkce aplikace?"
        str_rgst_info_nolcnc = "Používáte verzi bez licence." &
            vbLf & vbLf &
            "Chcete získat licenci pro tento počítač (max. 3)?"

        str_yes = "Ano"
        str_later = "Později"

        str_rgst_data = "Neúplné údaje!"
        str_rgst_error = "Neplatné číslo licence!"
        str_rgst_cust_error = "Neregistrovaný uživatel!"

        str_rgst_lcnc = "Správa licencí"
        str_rgst_buy = "Zaregistrovat aplikaci."
        ' Two lines joined by vbLf: the already-registered heading and the instruction to get an
        ' additional licence.
        str_rgst_lcnc_plus = "Již registrovaný uživatel:" & vbLf _
            & "získat dodatečnou licenci pro tento počítač."
        str_rgst_lcnc_delete = "Aplikace již zaregistrována a maximální počet 3 licencí dosažen:" & vbLf _
            & "zrušit jednu licenci a získat novou pro tento počítač."
        str_rgst_activate = "Aktivovat licenci získanou pro tento počítač."

    End Sub


    ''' <summary>
    ''' Sets the text fields to English values. This is also the fallback language: sub_txt_init
    ''' calls it for any unrecognised code, and f_lng_start returns EN for unlisted cultures.
    ''' </summary>
    Friend Sub sub_lng_en()

        ' English access keys: Pu&rchases marks r, S&tatistics marks t, Invoicin&g marks g,
        ' Selectio&n marks n, Pre&view marks v and Clos&e marks e.
        str_bt_estimates = "&Estimates"
        str_bt_orders = "&Orders"
        str_bt_purchases = "Pu&rchases"
        str_bt_invoices = "&Invoices"
        str_bt_customers = "&Customers"
        str_bt_suppliers = "&Suppliers"
        str_bt_stats = "S&tatistics"
        str_bt_invoicing = "Invoicin&g"
        str_bt_liste = "&List"
        str_bt_selection = "Selectio&n"
        str_bt_print = "&Print"
        str_bt_preview = "Pre&view + pdf"
        str_bt_add = "&Add"
        str_bt_modify = "&Modify"
        str_bt_delete = "&Delete"
        str_bt_delete_sh = "Dlt."
        str_bt_cancel = "&Cancel"
        str_bt_close = "Clos&e"
        str_bt_validate = "&Validate"
        str_bt_search = "&Find"
        str_bt_select = "Select"
        str_bt_ok = "OK"
        str_bt_info_cust = "Cust. info"
        str_bt_info_sup = "Supp. info"
        ' English has no grammatical gender, so the three variants hold the same word.
        str_bt_new_m = "New"
        str_bt_new_f = "New"
        str_bt_new_n = "New"

        str_type_frm = "File"
        str_type_cst = "Consultation"
        str_type_lst = "List"
        str_type_cfg = "Settings"
        str_type_adm = "Modification"
        str_type_add = "Addition"

        str_appli = "Application"
        str_lists = "Lists"
        str_record = "Record"
        str_records = "Records"
        str_bd = "Database"
        str_tools = "Tools"
        str_help = "Help"
        str_ca = "Admin center"
        str_print = "Print"
        str_preview = "Preview"
        str_exit = "Exit"
        str_delete = "Delete"
        str_estimate = "Estimate"
        str_estimates = "Estimates"
        str_order = "Order"
        str_orders = "Orders"
        str_purchase = "Purchase"
        str_purchases = "Purchases"
        str_purchase_ord = "Purchase order"
        str_invoice = "Invoice"
        str_invoices = "Invoices"
        str_invoicing = "Invoicing"
        str_cust = "Customer"
        str_custs = "Customers"
        str_supp = "Supplier"
        str_supps = "Suppliers"
        str_stat = "Statistics"
        str_contact = "Contact"
        str_contacts = "Contacts"
        str_account = "Account"
        str_accounts = "Accounts"
        str_selection = "Selection"
        str_service = "Service"
        str_services = "Services"
        str_quality = "Q"
        str_price = "Rate"
        str_quantity = "Quantity"
        str_quantity_sh = "Qt."
        str_table = "Table"
        str_tables = "Tables"
        str_db = "Database"
        str_lng = "Language"
        str_lngs = "Languages"
        str_cat = "Category"
        str_cats = "Categories"
        str_terms = "Due dates"
        str_vat = "VAT"
        str_vat_nb = "VAT no."
        str_vat_rate = "VAT rate"
        str_vat_except = "VAT exemption"
        str_cur = "Currency"
        str_curs = "Currencies"
        str_bank_acounts = "Bank accounts"
        str_mail_acounts = "E-mail accounts"
        str_code = "Code"
        str_location = "Location"
        str_address = "Address"
        str_faddress = "Invoicing address"
        str_web = "Web"
        str_phone = "Phone"
        ' The short and long phone labels are both "Phone" in English.
        str_phone_sh = "Phone"
        str_mobile = "Mobile"
        str_fax = "Fax"
        str_mail = "E-mail"
        str_pcode = "Postcode"
        str_city = "City"
        str_country = "Country"
        str_first_name = "First name"
        str_last_name = "Surname"
        str_function = "Position"
        str_note = "Note"
        str_notes = "Notes"
        str_telfaxmob = "Phone - Fax - E-mail"
        str_instructions = "Instructions"
        str_comment = "Comment"
        str_comments = "Comments"
        str_supply = "Delivery"
        str_supplies = "Deliveries"
        str_payment = "Payment"
        str_detail = "Detail"
        str_costs = "Costs"
        str_nb = "No."
        str_date = "Date"
        str_project = "Project"
        str_refcust = "Cust. ref."
        str_object = "Subject"
        str_due_date = "Deadline"
        ' One English participle fills all four agreement forms.
        str_done_date_sm = "Delivered"
        str_done_date_sf = "Delivered"
        str_done_date_pm = "Delivered"
        str_done_date_pf = "Delivered"
        str_emission_date_sm = "Issued"
        str_emission_date_sf = "Issued"
        str_emission_date_pf = "Issued"
        str_paid_sm = "Settled"
        str_paid_sf = "Settled"
        str_paid_pm = "Settled"
        str_paid_pf = "Settled"
        str_term = "Due date"
        str_sales = "Turnover"
        str_sum = "Amount"
        str_totalht = "Total excl. VAT"
        str_totalttc = "Total incl. VAT"
        str_deposit = "Advance payment"
        str_margin = "Margin"
        str_emission = "Issued in"
        str_invoice_ref = "Invoice(s)"
        str_order_ref = "Order(s)"
        str_invoice_nb = "Invoice no."
        ' The short invoice-number prefix keeps a trailing space, while the long form "Invoice
        ' no." does not.
        str_invoice_nb_sh = "Inv. no. "
        str_order_nb = "Order no."
        str_order_nb_sh = "Ord. no."
        str_default = "Default"
        str_default_sh = "Dft"
        str_counter = "Counter: "
        str_error = "Internal error"
        str_info_editable = "Note: The inaccessible fields can only be updated via the respective order."
        str_lbl_info_max = "Character limit:"
        str_free_txt = "Free text"
        str_warning_tbl = "WARNING:" & vbLf & "Any modification can impact the existing orders, estimates, deliveries, and invoices." & vbLf & "Be careful!"
        str_print_info = "Remaining printings: "
        str_print_lng = "Print in: "
        str_lbl_type_start = "Homepage"
        str_lbl_text_start = "Management software for translators"
        str_lbl_version = "Version"
        str_lbl_patron = "patron of translators"
        str_info_about = "* Activate by double-clicking."
        str_about = "About Bralenix ..."
        ' English setup guidance, with the same a/b split and spacer lines as the other languages.
        str_msg_db_1 = "Your application does not include all the records necessary for its complete functionality." & vbLf &
            "Add the necessary data and configure the application as follows:" & vbLf & " "
        str_msg_db_2a = "1) Tools -> Admin centre -> Application tab -> Mandatory data / Bank accounts"
        str_msg_db_2b = "Add at least one record to each table." & vbLf & " "
        str_msg_db_3a = "2) Tools -> Admin centre -> Application tab -> Profiles"
        str_msg_db_3b = "Create at least one profile." & vbLf & " "
        str_msg_db_4a = "3) Tools -> Admin centre -> Application tab -> Settings"
        str_msg_db_4b = "Choose the standard setting parameters using the data previously entered in the tables." & vbLf & " " & vbLf & "Optional : ------------------" & vbLf & " "
        str_msg_db_5a = "4) Tools -> Admin centre -> Application tab -> Application (optional)"
        str_msg_db_5b = "Fine-tune the application settings (password, logo, signature, language version, etc.)."
        str_msg_db_6a = "5) Tools -> Admin centre -> Tools tab -> Database (optional)"
        str_msg_db_6b = "Here you can configure automatic database backup on exiting the application."

        str_legal_info = "Data required by law"
        str_siret = "Comp. ID"
        ' English leaves this label empty, so a control showing it displays nothing in English
        ' while the other four languages show text.
        str_urssaf = ""
        str_bank_details = "Bank details"
        str_bank_name = "Bank"
        str_acount = "Account"
        str_iban = "IBAN"
        str_bic = "BIC"
        str_custs_regular = "Regular"
        str_occas = "Occasional"
        str_cust_direct = "Direct customer"
        str_custs_direct = "Direct customers"
        str_registered = "Registered"
        str_notregistered = "Not registered"
        str_legal_form = "Legal form"
        str_legal_forms = "Legal forms"
        str_invoice_log = "Invoices with logo"

        str_software_cat = "CAT"
        str_sl_short = "Source l."
        str_sl_long = "Source language"
        str_tl_short = "Target l."
        str_tl_long = "Target language"
        str_price_word = "rate/word"
        str_price_page = "rate/page"
        str_revision = "proofr."
        str_mini = "min."
        str_hour = "hour"
        str_day = "day"
        str_interpr = "Interpretation"
        str_cons = "cons."
        str_cons_long = "Consecutive int."
        str_sim = "sim."
        str_sim_long = "Simult. int."
        str_judge = "sworn"
        str_judge_long = "Sworn transl."

        str_gbx_lst = ""
        str_all = "All"
        str_notsupplied_pm = "Not delivered"
        str_notsupplied_pf = "Not delivered"
        str_invoiced_pm = "Invoiced"
        str_invoiced_pf = "Invoiced"
        str_notinvoiced_pm = "Not invoiced"
        str_notinvoiced_pf = "Not invoiced"
        str_delay = "Delayed"
        str_paied_pm = "Settled"
        str_paied_pf = "Settled"
        str_notpaied_pm = "Unsettled"
        str_notpaied_pf = "Unsettled"
        str_trans = "Converted"
        str_nottrans = "Uncoverted"
        str_notcusts = "Non-customers"

        str_perso = "Customization"
        str_profil = "Profile"
        str_profils = "Profiles"
        str_profil_chng = "Change profile"
        str_vat_decl = "VAT declaration"
        str_vat_except_header = "Legal justification of VAT exemption"

        ' The English database captions include "DB", as in "Backup DB", where the other languages
        ' use a single verb.
        str_save = "Backup DB"
        str_restore = "Restore DB"
        str_empty = "Erase DB"
        str_save_auto = "Automatic backup"
        str_activated = "activated"
        str_notactivated = "not activated"
        str_folder_path = "DB folder"
        str_fld_description = "Choose the folder for backup"
        str_db_path_info = "Database location"
        str_db_save_info = "Back up database"
        str_db_restore_info = "Restore database"
        str_db_empty_info = "Delete all records"
        str_db_save_auto_info = "Automatic backup on exit"
        str_db_cloud = "Cloud"

        str_appli_cfg = "Default settings"
        str_name_appli = "Application name"
        str_version_lng = "Language version"
        str_open_pw = "Open with password"
        str_pw = "Password"
        str_logo = "Logo"
        str_sign = "Signature"
        str_vat_stand = "Default VAT rate"
        str_term_stand = "Default due date"
        str_cur_used = "Printed forms currency"

        str_reset = "Reset"
        str_import = "Import"
        str_change = "Change"

        str_quartly = "Quarterly"
        str_monthly = "Monthly"

        str_rate = "Rate"
        str_periode = "Period"
        str_base = "Base"

        str_ut_denom = "Business name"
        str_name = "Name"
        str_ut_place = "Place"
        str_ut_mail_contact = "- contact"
        str_ut_mail_supply = "- delivery"
        str_ut_mail_invoicing = "- invoicing"
        str_ut_teaser = "Teaser"
        str_ut_info_ag = "Info - certif. audit ass."
        str_ut_info_vat = "Info - exemption from VAT"

        str_duplicate = "Duplicate"
        str_present = "Presentation"
        str_font = "Font"
        str_color = "Colours"
        str_bg = "Background"
        str_pnl = "Panel"
        str_tbp = "Tabs"
        str_txt_1 = "Number/Name"
        str_buttons = "Buttons"
        str_txt = "Text"

        str_ut_denomination = "Designation"
        str_ut_gbx = "By default"
        str_inv_with = "With invoicing address"
        str_inv_without = "Without invoicing address"
        str_inv_separate = "Single inv."
        str_inv_global = "Global inv."

        ' The hint states the length as "Between 4 and 8 characters".
        str_pwd_info = "Between 4 and 8 characters"
        str_pwd = "Password"
        str_pwd_new = "New password"
        str_pwd_conf = "Confirm new Pwd"
        str_pwd_rest = "Remaining"

        str_cur_ttl_df = "Amount in app"
        str_cur_ttl_new = "Amount in currency"
        str_cur_cur_df = "Application currency"
        str_cur_cur_new = "Issue currency"
        str_cur_rate = "Exchange rate"
        str_cur_lbl_type = "Conversion"

        str_result = "Result"
        str_results = "Results"
        str_adv = "Adverage"
        str_month = "Months"
        str_quarter = "Quarters"
        str_glb = "Global"
        str_comb = "Combinations"
        str_info_ref = "Please mention this reference on your invoice."
        str_info_thanks = "THANKS FOR YOUR COOPERATION"

        str_send = "Send"
        str_mail_send = "Send e-mail"
        str_mail_info = "Enter the address or double-click an item in the address book."
        str_addrbook = "Address book"

        str_rgst = "Licence activation"
        str_lbl_user = "User's ID"
        str_lbl_licence = "Licence no."
        str_licences = "Licences"

        ' Pieces without vbLf rely on a trailing space in the earlier literal; for example, "for
        ' your subscription " is followed by "to exploit". Dropping that space would join two
        ' words.
        str_rgst_info = "You are currently using a trial version of Bralenix." & vbLf &
        "(not registered application, application without subscription, " & vbLf &
        "not activated licence)" &
        vbLf & vbLf &
        "Register for the full version (Tools --> Licence management)" & vbLf &
        "or remit the payment for your subscription " &
        "to exploit all the functionality." &
        vbLf & vbLf &
        "Would you like to register the full version or " & vbLf &
        "activate/obtain the licence for this computer (up to 3 computers)?"
        ' Literal pieces joined across lines; the first piece ends with ", " so the sentence
        ' continues correctly in the next piece.
        str_rgst_info_pay = "You are using the application with the licence, " &
            "but you have not paid for it yet." &
            vbLf & vbLf &
            "Please remit the payment so that you can enjoy the full functionality." &
            vbLf & vbLf &
            "In the meantime, the application will only be working in the demo mode " &
            "with limited functionality."
        str_rgst_info_lcnc_notact = "You are currently using the application " &
            "with not activated licence." &
            vbLf & vbLf &
            "Would you like to activate the licence to exploit all the functionality?"
        str_rgst_info_nolcnc = "You are currently using an unlicensed version." &
            vbLf & vbLf &
            "Would you like to obtain the licence " &
            "for this computer (up to 3 computers)?"

        str_yes = "Yes"
        str_later = "Later"

        str_rgst_data = "Incomplete data!"
        str_rgst_error = "Invalid licence No.!"
        str_rgst_cust_error = "Not registered user!"

        str_rgst_lcnc = "Licence management"
        str_rgst_buy = "Register the application."
        str_rgst_lcnc_plus = "Already registered user:" & vbLf _
            & "obtain the additional licence for this computer."
        ' Mixes implicit continuation after & with the explicit " _" form; the result is one
        ' string with a single vbLf line break.
        str_rgst_lcnc_delete = "The application has already been registered " &
            "and the maximum number of 3 licences reached:" & vbLf _
            & "deactivate one licence and obtain a new one for this computer."
        str_rgst_activate = "Activate the licence obtained for this computer."
    End Sub


    ''' <summary>
    ''' Sets the text fields to Slovak values, in the same field layout as the Czech routine, with
    ''' Slovak wording.
    ''' </summary>
    Friend Sub sub_lng_sk()

        ' Slovak access keys: Ukážk&a marks a, Zoz&nam marks n and Vý&ber marks b.
        str_bt_estimates = "&Cenová ponuka"
        str_bt_orders = "&Zákazky"
        str_bt_purchases = "&Subdodávky"
        str_bt_invoices = "&Faktúry"
        str_bt_customers = "&Klienti"
        str_bt_suppliers = "&Dodávatelia"
        str_bt_stats = "Štatistik&y"
        str_bt_invoicing = "Faktu&rácia"
        str_bt_liste = "Zoz&nam"
        str_bt_selection = "Vý&ber"
        str_bt_print = "&Tlač"
        str_bt_preview = "Ukážk&a + pdf"
        str_bt_add = "&Pridať"
        str_bt_modify = "&Upraviť"
        str_bt_delete = "&Odstrániť"
        str_bt_delete_sh = "Odst."
        str_bt_cancel = "&Storno"
        str_bt_close = "&Zatvoriť"
        str_bt_validate = "&Potvrdiť"
        str_bt_search = "&Vyhľadať"
        str_bt_select = "Vybrať"
        str_bt_ok = "OK"
        str_bt_info_cust = "Inf. o klient."
        str_bt_info_sup = "Inf. o dod."
        str_bt_new_m = "Nový"
        str_bt_new_f = "Nová"
        str_bt_new_n = "Nové"

        str_type_frm = "Zložka"
        str_type_cst = "Konzultácie"
        str_type_lst = "Zoznam"
        str_type_cfg = "Nastavenie"
        str_type_adm = "Úprava"
        str_type_add = "Pridanie"

        str_appli = "Aplikácia"
        str_lists = "Zoznamy"
        str_record = "Záznam"
        str_records = "Záznamy"
        str_bd = "Databáza"
        str_tools = "Nástroje"
        str_help = "Pomocník"
        str_ca = "Centrum správy"
        str_print = "Tlač"
        str_preview = "Ukážka"
        str_exit = "Ukončiť"
        str_delete = "Odstrániť"
        str_estimate = "Cenová ponuka"
        str_estimates = "Cenové ponuky"
        str_order = "Zákazka"
        str_orders = "Zákazky"
        str_purchase = "Subdodávka"
        str_purchases = "Subdodávky"
        str_purchase_ord = "Objednávka"
        str_invoice = "Faktúra"
        str_invoices = "Faktúry"
        str_invoicing = "Fakturácia"
        str_cust = "Klient"
        str_custs = "Klienti"
        str_supp = "Dodávateľ"
        str_supps = "Dodavatelia"
        str_stat = "Štatistiky"
        str_contact = "Kontakt"
        str_contacts = "Kontakty"
        str_account = "Účet"
        str_accounts = "Účty"
        str_selection = "Výber"
        str_service = "Služba"
        str_services = "Služby"
        str_quality = "Kv"
        str_price = "Sadzba"
        str_quantity = "Počet"
        str_quantity_sh = "Poč."
        str_table = "Tabuľka"
        str_tables = "Tabuľky"
        str_db = "Databáza"
        str_lng = "Jazyk"
        str_lngs = "Jazyky"
        str_cat = "Kategória"
        str_cats = "Kategórie"
        str_terms = "Termíny splatnosti"
        str_vat = "DPH"
        str_vat_nb = "DIČ"
        str_vat_rate = "Sadzba DPH"
        str_vat_except = "Oslobodenie od DPH"
        str_cur = "Mena"
        str_curs = "Meny"
        str_bank_acounts = "Bankové účty"
        str_mail_acounts = "E-mailové kontá"
        str_code = "Kód"
        str_location = "Umiestnenie"
        str_address = "Adresa"
        str_faddress = "Fakturačná adresa"
        str_web = "Web"
        str_phone = "Telefón"
        str_phone_sh = "Tel."
        str_mobile = "Mobil"
        str_fax = "Fax"
        str_mail = "E-mail"
        str_pcode = "PSČ"
        str_city = "Mesto"
        str_country = "Krajina"
        str_last_name = "Priezvisko"
        str_first_name = "Meno"
        str_function = "Funkcia"
        str_note = "Pozn."
        str_notes = "Poznámky"
        str_telfaxmob = "Tel. - Fax - E-mail"
        str_instructions = "Pokyny"
        str_comment = "Upresnenie"
        str_comments = "Upresnenia"
        str_supply = "Dodanie"
        str_supplies = "Dodania"
        str_payment = "Úhrada"
        str_detail = "Detail"
        str_costs = "Náklady"
        str_nb = "Č."
        str_date = "Dátum"
        str_project = "Projekt"
        str_refcust = "Ref. klienta"
        str_object = "Predmet"
        str_due_date = "Termín"
        ' Dodané fills all four agreement forms.
        str_done_date_sm = "Dodané"
        str_done_date_sf = "Dodané"
        str_done_date_pm = "Dodané"
        str_done_date_pf = "Dodané"
        str_emission_date_sm = "Vystavené"
        str_emission_date_sf = "Vystavené"
        str_emission_date_pf = "Vystavené"
        str_paid_sm = "Uhradené"
        str_paid_sf = "Uhradené"
        str_paid_pm = "Uhradené"
        str_paid_pf = "Uhradené"
        str_term = "Splatnosť"
        str_sales = "Obrat"
        str_sum = "Celkom"
        str_totalht = "Celkom bez DPH"
        str_totalttc = "Celkom s DPH"
        str_deposit = "Záloha"
        str_margin = "Marža"
        str_emission = "Vystavené v "
        str_invoice_ref = "Faktúra/y"
        str_order_ref = "Zákazka/y"
        str_invoice_nb = "Faktúra č."
        str_invoice_nb_sh = "Fak. č."
        str_order_nb = "Zákazka č."
        str_order_nb_sh = "Zak. č."
        str_default = "Štandardný"
        str_default_sh = "Štan"
        str_counter = "Počítadlo: "
        str_error = "Interná chyba"
        str_info_editable = "Upozornenie: Neprístupné pole je možné upraviť iba cez príslušnú zákazku."
        str_lbl_info_max = "Max. počet znakov:"
        str_free_txt = "Voľný text"
        str_warning_tbl = "UPOZORNENIE: " & vbLf & "Každá zmena môže ovplyvniť už vydané zákazky, faktúry, subdodávky alebo cenové ponuky." & vbLf & "Postupujte opatrne."
        str_print_info = "Zostávajúci výtlačky: "
        str_print_lng = "Tlač v: "
        str_lbl_type_start = "Úvodná stránka"
        str_lbl_text_start = "Ekonomický software pre prekladateľov"
        str_lbl_version = "Verzia"
        str_lbl_patron = "patron prekladateľov"
        str_info_about = "* Aktivovať dvojitým kliknutím."
        str_about = "O aplikácii Bralenix…"
        ' Slovak setup heading ending with a spacer line, followed by the numbered steps.
        str_msg_db_1 = "Vaša aplikácia neobsahuje záznamy potrebné na plné fungovanie!" & vbLf &
            "Doplňte potrebné údaje a nakonfigurujte aplikáciu v nasledujúcich krokoch:" & vbLf & " "
        str_msg_db_2a = "1) Nástroje -> Centrum správy -> karta Aplikácie -> Zákonné údaje/Bankové účty"
        str_msg_db_2b = "Do každej tabuľky pridajte aspoň jeden záznam." & vbLf & " "
        str_msg_db_3a = "2) Nástroje -> Centrum správy -> karta Aplikácie -> Profily"
        str_msg_db_3b = "Vytvorte aspoň jeden profil." & vbLf & " "
        str_msg_db_4a = "3) Nástroje -> Centrum správy -> karta Aplikácie -> Nastavenie"
        str_msg_db_4b = "Zvoľte štandardné parameter nastavenia z údajov, ktoré boli vopred zadané do tabuliek." & vbLf & " " & vbLf & "Voliteľné: ------------------" & vbLf & " "
        str_msg_db_5a = "4) Nástroje -> Centrum správy -> karta Aplikácie -> Aplikácia (voliteľné)"
        str_msg_db_5b = "Dolaďte nastavenie aplikácie (heslo, logo, podpis, jazyková verzia a pod.)."
        str_msg_db_6a = "5) Nástroje -> Centrum správy -> karta Nástroja -> Databáza (voliteľné)"
        str_msg_db_6b = "Tu môžete nastaviť automatické zálohovanie databázy po ukončení práce s aplikáciou."

        str_legal_info = "Zákonné údaje"
        str_siret = "IČO"
        str_urssaf = "Obch. r."
        str_bank_details = "Údaje o banke"
        str_bank_name = "Banka"
        str_acount = "Účet"
        str_iban = "Iban"
        str_bic = "Bic"
        str_custs_regular = "Pravidelný"
        str_occas = "Nepravidelný"
        str_cust_direct = "Priamy klient"
        str_custs_direct = "Priami klienti"
        str_registered = "Už zaregistrovaný"
        str_notregistered = "Nezaregistrovaný"
        str_legal_form = "Právna forma"
        str_legal_forms = "Právné formy"
        str_invoice_log = "Faktúry s logom"

        str_software_cat = "CAT"
        str_sl_short = "Zdroj. j."
        str_sl_long = "Zdrojový jazyk"
        str_tl_short = "Cieľ. j."
        str_tl_long = "Cieľový jazyk"
        str_price_word = "cena/sl."
        str_price_page = "cena/str."
        str_revision = "korektúra"
        str_mini = "min."
        str_hour = "hod."
        str_day = "deň"
        str_interpr = "Tlmočenie"
        str_cons = "kons."
        str_cons_long = "Konsekutívne tl."
        str_sim = "sim."
        str_sim_long = "Simultánne tl."
        str_judge = "súdny"
        str_judge_long = "Súdny pr."

        str_gbx_lst = ""
        str_all = "Všetko"
        str_notsupplied_pm = "Nedodané"
        str_notsupplied_pf = "Nedodané"
        str_invoiced_pm = "Fakturované"
        str_invoiced_pf = "Fakturované"
        str_notinvoiced_pm = "Nefakturované"
        str_notinvoiced_pf = "Nefakturované"
        str_delay = "Oneskorenie"
        str_paied_pm = "Uhradené"
        str_paied_pf = "Uhradené"
        str_notpaied_pm = "Nezaplatené"
        str_notpaied_pf = "Nezaplatené"
        str_trans = "Prem. na zák."
        str_nottrans = "Nepremenené"
        str_notcusts = "Neklienti"

        str_perso = "Osobné nastavenie"
        str_profil = "Profil"
        str_profils = "Profily"
        str_profil_chng = "Zmeniť profil"
        str_vat_decl = "Priznanie DPH"
        str_vat_except_header = "Právne odôvodnenie oslobodenia"

        str_save = "Zálohovať"
        str_restore = "Obnoviť"
        str_empty = "Vyprázdniť"
        str_save_auto = "Automatické zálohovanie"
        str_activated = "aktivované"
        str_notactivated = "neaktivované"
        str_folder_path = "Adresár DB"
        str_fld_description = "Vyberte adresár na zálohovanie"
        str_db_path_info = "Umiestnenie databázy"
        str_db_save_info = "Zálohovať databázu"
        str_db_restore_info = "Obnova databázy"
        str_db_empty_info = "Odstrániť všetky záznamy"
        str_db_save_auto_info = "Automatické zálohovanie po ukončení aplikácie"
        str_db_cloud = "Cloud"

        str_appli_cfg = "Štandardné nastavenie"
        str_name_appli = "Názov aplikácie"
        str_version_lng = "Jazyková verzia"
        str_open_pw = "Otvoriť pomocou hesla"
        str_pw = "Heslo"
        str_logo = "Logo"
        str_sign = "Podpis"
        str_vat_stand = "Štandardná sadzba DPH"
        str_term_stand = "Štandardná splatnosť"
        str_cur_used = "Mena na tlač"

        str_reset = "Vynul."
        str_import = "Import"
        str_change = "Zmeniť"

        str_quartly = "Štvrťročne"
        str_monthly = "Měsíčně"

        str_rate = "Sadzba"
        str_periode = "Obdobie"
        str_base = "Základ"

        str_ut_denom = "Obchodný názov"
        str_name = "Meno"
        str_ut_place = "Miesto"
        str_ut_mail_contact = "- kontakt"
        str_ut_mail_supply = "- dodanie"
        str_ut_mail_invoicing = "- fakturácia"
        str_ut_teaser = "Upútavka"
        str_ut_info_ag = "Info - kontrola účet."
        str_ut_info_vat = "Info - oslob. od DPH"

        str_duplicate = "Duplikovať"
        str_present = "Prezentácia"
        str_font = "Písmo"
        str_color = "Farby"
        str_bg = "Pozadie"
        str_pnl = "Lišty"
        str_tbp = "Karty"
        str_txt_1 = "Číslo/meno"
        str_buttons = "Tlačidlá"
        str_txt = "Text"

        str_ut_denomination = "Názov"
        str_ut_gbx = "Štandardný"
        str_inv_with = "S fakturačnou adresou"
        str_inv_without = "Bez fakturačnej adresy"
        str_inv_separate = "Jednotlivé f."
        str_inv_global = "Súhrnná f."

        str_pwd_info = "Min. 4 znaky - max. 8 znakov"
        str_pwd = "Heslo"
        str_pwd_new = "Nové heslo"
        str_pwd_conf = "Potvrdiť nové heslo"
        str_pwd_rest = "Zostáva"

        str_cur_ttl_df = "Suma aplikácie"
        str_cur_ttl_new = "Suma v mene"
        str_cur_cur_df = "Mena aplikácie"
        str_cur_cur_new = "Mena vystavenia"
        str_cur_rate = "Kurz"
        str_cur_lbl_type = "Prevod"

        str_result = "Výsledok"
        str_results = "Výsledky"
        str_adv = "Priemer"
        str_month = "Mesiac"
        str_quarter = "Štvrťrok"
        str_glb = "Súhrn"
        str_comb = "Kombinácia"
        str_info_ref = "Túto referenciu uveďte na vašej faktúre."
        str_info_thanks = "ĎAKUJEME ZA SPOLUPRÁCU"

        str_send = "Odoslať"
        str_mail_send = "Odoslať e-mail"
        str_mail_info = "Zadajte adresu alebo dvakrát kliknite na položku adresára."
        str_addrbook = "Adresár"

        str_rgst = "Aktivácia licencie"
        str_lbl_user = "ID používateľa"
        str_lbl_licence = "Číslo licencie"
        str_licences = "Licencie"

        ' Slovak demo-mode message in three paragraphs; its closing question gives "max. 3".
        str_rgst_info = "Používate aplikáciu v predvádzacej verzii s obmedzenými funkciami." & vbLf &
        "(niezaregistrovaná aplikácia, aplikácia bez predplatného," & vbLf &
            "nieaktivovaná licencia)" &
            vbLf & vbLf &
            "Zaregistrujte si aplikáciu (Nástroje --> Správa licencií) alebo uhradte predplatné," & vbLf &
            "aby ste mohli používať všetky funkcie." &
            vbLf & vbLf &
            "Chcete si zaregistrovať aplikáciu alebo aktivovať/získať licenciu" & vbLf &
        "pre tento počítač (max. 3)?"
        str_rgst_info_pay = "Aplikáciu používate s licenciou, ktorá však zatiaľ nie je uhradená." &
            vbLf & vbLf &
            "Uhradte ju, aby ste mohli používať všetky jej funkcie." &
            vbLf & vbLf &
            "Do úhrady bude fungovať iba v predvádzacej verzii s obmedzenými funkciami."
        str_rgst_info_lcnc_notact = "Aplikáciu používate s licenciou, ktorá však zatiaľ nie je aktivovaná." &
            vbLf & vbLf &
            "Chcete aktivovať licenciu, aby ste mohli používať všetky funkcie?"
        str_rgst_info_nolcnc = "Používate verziu bez licencie." &
            vbLf & vbLf &
            "Chcete získať licenciu pre tento počítač (max. 3)?"

        str_yes = "Áno"
        str_later = "Neskôr"

        str_rgst_data = "Neúplné údaje!"
        str_rgst_error = "Neplatné číslo licencie!"
        str_rgst_cust_error = "Neregistrovany uživateľ!"

        str_rgst_lcnc = "Správa licencií"
        str_rgst_buy = "Zaregistrovať aplikáciu."
        str_rgst_lcnc_plus = "Už zaregistrovany uživateľ:" & vbLf _
            & "získať dodatočnú licenciu pre tento počítač."
        ' States the limit of three licences, as the matching texts in the other routines do.
        str_rgst_lcnc_delete = "Aplikácia je už zaregistrovaná a k dispozícii je maximálny počet 3 licencií:" & vbLf _
            & "zrušiť jednu licenciu a získať novú licenciu pre tento počítač."
        str_rgst_activate = "Aktivovať licenciu získanú pre tento počítač."

    End Sub


    ''' <summary>
    ''' Sets the text fields to German values.
    ''' </summary>
    Friend Sub sub_lng_de()

        ' German access keys: Lieferun&gen marks g, Ä&ndern marks n, Lösc&hen marks h, Hin&zufügen
        ' marks z and Schl&iessen marks i.
        str_bt_estimates = "&Preisangeboten"
        str_bt_orders = "&Aufträge"
        str_bt_purchases = "Lieferun&gen"
        str_bt_invoices = "&Rechnungen"
        str_bt_customers = "&Kunden"
        str_bt_suppliers = "&Lieferanten"
        str_bt_stats = "&Statistik"
        str_bt_invoicing = "&Fakturierung"
        str_bt_liste = "List&e"
        str_bt_selection = "Aus&wahl"
        str_bt_print = "&Drucken"
        str_bt_preview = "&Vorschau + pdf"
        str_bt_add = "Hin&zufügen"
        str_bt_modify = "Ä&ndern"
        str_bt_delete = "Lösc&hen"
        str_bt_delete_sh = "Lsch."
        str_bt_cancel = "&Canceln"
        str_bt_close = "Schl&iessen"
        str_bt_validate = "&Bestätigen"
        str_bt_search = "S&uchen"
        str_bt_select = "Auswählen"
        str_bt_ok = "OK"
        str_bt_info_cust = "Kunde Info"
        str_bt_info_sup = "Lief. Info"
        ' German gender forms: Neu, Neue and Neues.
        str_bt_new_m = "Neu"
        str_bt_new_f = "Neue"
        str_bt_new_n = "Neues"

        str_type_frm = "Karte"
        str_type_cst = "Konsultation"
        str_type_lst = "Liste"
        str_type_cfg = "Einstellungen"
        str_type_adm = "Änderung"
        str_type_add = "Hinzufügung"

        str_appli = "Applikation"
        str_lists = "Listen"
        str_record = "Datensatz"
        str_records = "Datensätze"
        str_bd = "Datenbestand"
        str_tools = "Tools"
        str_help = "Hilfe"
        str_ca = "Managementzentrum"
        str_print = "Drucken"
        str_preview = "Vorschau"
        str_exit = "Schliessen"
        str_delete = "Löschen"
        str_estimate = "Preisangebot"
        str_estimates = "Preisangebote"
        str_order = "Auftrag"
        str_orders = "Aufträge"
        str_purchase = "Lieferung"
        str_purchases = "Lieferungen"
        str_purchase_ord = "Bestellung"
        str_invoice = "Rechnung"
        str_invoices = "Rechnungen"
        str_invoicing = "Fakturierung"
        str_cust = "Kunde"
        str_custs = "Kunden"
        str_supp = "Lieferant"
        str_supps = "Lieferanten"
        str_stat = "Statistik"
        str_contact = "Kontakt"
        str_contacts = "Kontakten"
        str_account = "Konto"
        str_accounts = "Konten"
        str_selection = "Auswahl"
        str_service = "Dienst"
        str_services = "Diensten"
        str_quality = "Kv."
        str_price = "Tarif"
        str_quantity = "Zahl"
        ' The short and long quantity labels are both Zahl in German.
        str_quantity_sh = "Zahl"
        str_table = "Tabelle"
        str_tables = "Tabellen"
        str_db = "Datenbestand"
        str_lng = "Sprache"
        str_lngs = "Sprachen"
        str_cat = "Kategorie"
        str_cats = "Kategorien"
        str_terms = "Fälligkeitstermin"
        str_vat = "MwSt"
        str_vat_nb = "MwSt-Nr."
        str_vat_rate = "MwSt-Satz"
        str_vat_except = "MwSt-Befreiung"
        str_cur = "Währung"
        str_curs = "Währungen"
        str_bank_acounts = "Bankkonten"
        str_mail_acounts = "E-mail Accounts"
        str_code = "Code"
        str_location = "Standort"
        str_address = "Adresse"
        str_faddress = "Rechnungsadresse"
        str_web = "Web"
        str_phone = "Telefon"
        str_phone_sh = "Tel."
        str_mobile = "Handy"
        str_fax = "Fax"
        str_mail = "E-mail"
        str_pcode = "Postleitzahl"
        str_city = "Stadt"
        str_country = "Land"
        str_last_name = "Name"
        str_first_name = "Vorname"
        str_function = "Funktion"
        str_note = "Notiz"
        str_notes = "Notizen"
        str_telfaxmob = "Tel. - Fax - E-mail"
        str_instructions = "Instruktionen"
        str_comment = "Präzisierung"
        str_comments = "Präzisierungen"
        str_supply = "Lieferung"
        str_supplies = "Lieferungen"
        str_payment = "Zahlung"
        str_detail = "Details"
        str_costs = "Kosten"
        str_nb = "Nr."
        str_date = "Datum"
        str_project = "Projekt"
        str_refcust = "Kundenref."
        str_object = "Zweck"
        str_due_date = "Termín"
        str_done_date_sm = "Geliefert"
        str_done_date_sf = "Geliefert"
        str_done_date_pm = "Geliefert"
        str_done_date_pf = "Geliefert"
        str_emission_date_sm = "Ausgestellt"
        str_emission_date_sf = "Ausgestellt"
        str_emission_date_pf = "Ausgestellt"
        str_paid_sm = "Bezahlt"
        str_paid_sf = "Bezahlt"
        str_paid_pm = "Bezahlt"
        str_paid_pf = "Bezahlt"
        str_term = "Fälligkeitstermin"
        str_sales = "Umsatz"
        str_sum = "Gesamtbetr."
        str_totalht = "Betrag ohne MwSt"
        str_totalttc = "Betrag mit MwSt"
        str_deposit = "Vorschuss"
        str_margin = "Marge"
        str_emission = "Ausgestellt in "
        str_invoice_ref = "Rechnung(en)"
        str_order_ref = "Auftrag(e)"
        str_invoice_nb = "Rechnung"
        str_invoice_nb_sh = "Rech. Nr."
        str_order_nb = "Auftrag Nr."
        str_order_nb_sh = "Auftr. Nr."
        str_default = "Standard"
        str_default_sh = "Stan."
        str_counter = "Zähler: "
        str_error = "Interner Fehler"
        str_info_editable = "Bemerkung: Die unzugänglichen Felder können nur in dem entsprechenden Auftrag geändert werden."
        str_lbl_info_max = "Max. Zahl von Zeichen:"
        str_free_txt = "Freier Text"
        ' Three-line German warning split with vbLf.
        str_warning_tbl = "WARNUNG: " & vbLf & "Jede Änderung kann Folgen für schon ausgestellte Aufträge, Rechnungen, Lieferungen oder Preisangebote haben." & vbLf & "Sehr vorsichtig handeln!"
        str_print_info = "Restliche Drücke: "
        str_print_lng = "Drücken in:"
        str_lbl_type_start = "Homepage"
        str_lbl_text_start = "Managementsoftware für Übersetzer"
        str_lbl_version = "Version"
        str_lbl_patron = "Schutzpatron der Übersetzer"
        str_info_about = "* Aktivieren mit Doppelklicking."
        str_about = "Über die Applikation Bralenix ..."
        ' German setup heading ending with a spacer line.
        str_msg_db_1 = "Ihr Applikation enthält keine Daten, die für ihre volle Funtionierung nötig sind!" & vbLf &
            "Tragen Sie die notwendigen Daten ein und stellen Sie die Applikation ein:" & vbLf & " "
        str_msg_db_2a = "1) Tools -> Managementzentrum -> Tab Applikation -> Gesetzhinweisen / Bankkonten"
        str_msg_db_2b = "Tragen Sie in jede Tabelle  wenigstens eine Angabe ein." & vbLf & " "
        str_msg_db_3a = "2) Tools -> Managementzentrum -> Tab Applikation -> Profils"
        str_msg_db_3b = "Schaffen Sie wenigstens ein persönliches Profil." & vbLf & " "
        str_msg_db_4a = "3) Tools -> Managementzentrum -> Tab Applikation -> Einstellungen"
        str_msg_db_4b = "Aus den bevor in die Tabellen eingetragenen Daten wählen Sie die standarden Einstellungsparameter aus." & vbLf & " " & vbLf & "Fakultativ: ------------------" & vbLf & " "
        str_msg_db_5a = "4) Tools -> Managementzentrum -> Tab Applikation -> Applikation (fakultativ)"
        str_msg_db_5b = "Feilen Sie die Einstellung Ihrer Applikation aus (Passwort, Logo, Unterschrift, Sprachversion usw.)."
        str_msg_db_6a = "5) Tools -> Managementzentrum -> Tab Tools -> Datenbestand (fakultativ)"
        str_msg_db_6b = "Hier können Sie zum Beispiel einstellen, dass am Schliessen der Applikation eine automatische Datensicherung stattfindet."

        str_legal_info = "Gesetzliche Hinweise"
        str_siret = "Ident.-Nr."
        str_urssaf = "Betriebreg.-Nr."
        str_bank_details = "Bankangaben"
        str_bank_name = "Bank"
        str_acount = "Konto"
        str_iban = "IBAN"
        str_bic = "BIC"
        str_custs_regular = "Regelmässige"
        str_occas = "Gelegentliche"
        str_cust_direct = "Direktkunde"
        str_custs_direct = "Direktkunden"
        str_registered = "Schon registriert"
        str_notregistered = "Nichtregistriert"
        str_legal_form = "Rechtsform"
        str_legal_forms = "Rechtsformen"
        str_invoice_log = "Rechnungen mit Logo"

        str_software_cat = "CAT"
        str_sl_short = "Ausg.-Spr."
        str_sl_long = "Ausgangssprache"
        str_tl_short = "Zielspr."
        str_tl_long = "Zielsprache"
        str_price_word = "Pr./Wort"
        str_price_page = "Pr./Seite"
        str_revision = "Korrektur"
        str_mini = "min."
        str_hour = "St."
        str_day = "Tag"
        str_interpr = "Dolmetschen"
        str_cons = "kons."
        str_cons_long = "kons. Dolm."
        str_sim = "sim."
        str_sim_long = "sim. Dolm."
        str_judge = "gerichtl."
        str_judge_long = "Gerichtsübersetz."

        str_gbx_lst = ""
        str_all = "Alles"
        str_notsupplied_pm = "Nichtgeliefert"
        str_notsupplied_pf = "Nichtgeliefert"
        str_invoiced_pm = "Fakturiert"
        str_invoiced_pf = "Fakturiert"
        str_notinvoiced_pm = "Nichtfakturiert"
        str_notinvoiced_pf = "Nichtfakturiert"
        str_delay = "Überfällig"
        str_paied_pm = "Bezahlt"
        str_paied_pf = "Bezahlt"
        str_notpaied_pm = "Nichtbezahlt"
        str_notpaied_pf = "Nichtbezahlt"
        str_trans = "In Auftr. überwand."
        str_nottrans = "Nichtüberwand."
        str_notcusts = "Nicht-Kunden"

        str_perso = "Persönliche Einstellung"
        str_profil = "Profil"
        str_profils = "Profils"
        str_profil_chng = "Profil ändern"
        str_vat_decl = "MwSt.-Erklärung"
        str_vat_except_header = "Rechtl. Begr. von MwSt.-Befreiung"

        str_save = "Speichern"
        str_restore = "Wiederherstellen"
        str_empty = "Leeren"
        str_save_auto = "Automat. Datensicherung"
        str_activated = "aktiviert"
        str_notactivated = "nichtaktiviert"
        str_folder_path = "DB-Verzeichniss"
        str_fld_description = "Wählen Sie Datensicherungverzeichniss aus."
        str_db_path_info = "DB-Verzeichniss"
        str_db_save_info = "Datenbestand speichern"
        str_db_restore_info = "Datenbestand wiederherstellen"
        str_db_empty_info = "Alle Daten löschen"
        str_db_save_auto_info = "Automatische Datensicherung am Schliessen der Applikation"
        str_db_cloud = "Cloud"

        str_appli_cfg = "Standarde Einstellung"
        str_name_appli = "Applikationsname"
        str_version_lng = "Sprachversion"
        str_open_pw = "Öffnen mit Passwort"
        str_pw = "Passwort"
        str_logo = "Logo"
        str_sign = "Unterschrift"
        str_vat_stand = "Stand. MwSt.-Satz"
        str_term_stand = "Stand. Fälligkeit"
        str_cur_used = "Währung für Druck"

        ' Reset caption written out in full as one word.
        str_reset = "Nullsetzen"
        str_import = "Importieren"
        str_change = "Ändern"

        str_quartly = "Vierteljährlich"
        str_monthly = "Monatlich"

        str_rate = "Satz"
        str_periode = "Periode"
        str_base = "Steuerbasis"

        str_ut_denom = "Geschäftsname"
        str_name = "Name"
        str_ut_place = "Ort"
        str_ut_mail_contact = "- Kontakt"
        str_ut_mail_supply = "- Lieferung"
        str_ut_mail_invoicing = "- Rechnung"
        str_ut_teaser = "Blickfang"
        str_ut_info_ag = "Info - Buchführ.-Kontrolle"
        str_ut_info_vat = "Info - MwSt.-Befreiung"

        str_duplicate = "Duplikation"
        str_present = "Äussere Erscheinung"
        str_font = "Schrift"
        str_color = "Farben"
        str_bg = "Hintergrund"
        str_pnl = "Banners"
        str_tbp = "Tabs"
        str_txt_1 = "Nr./Name"
        str_buttons = "Schaltflächen"
        str_txt = "Text"

        str_ut_denomination = "Bezeichnung"
        str_ut_gbx = "Standard"
        str_inv_with = "Mit Rechnungsadresse"
        str_inv_without = "Ohne Rechnungsadresse"
        str_inv_separate = "Einzelne R."
        str_inv_global = "Gesamtrechn."

        str_pwd_info = "Zwischen 4 und 8 Zeichen"
        str_pwd = "Passwort"
        str_pwd_new = "Neues Passwort"
        str_pwd_conf = "Neues Passwort bestätigen"
        str_pwd_rest = "Es bleibt"

        str_cur_ttl_df = "Betrag in der Appli"
        str_cur_ttl_new = "Betrag in Währung"
        str_cur_cur_df = "Applikationwährung"
        str_cur_cur_new = "Ausstellungswährung"
        str_cur_rate = "Kurs"
        str_cur_lbl_type = "Konversion"

        str_result = "Ergebnis"
        str_results = "Ergebnisse"
        str_adv = "Durchschnitt"
        str_month = "Monat"
        str_quarter = "Vierteljahr"
        str_glb = "Insgesamt"
        str_comb = "Kombination"
        str_info_ref = "Geben Sie bitte diese Referenznummer in Ihrer Rechnung an."
        str_info_thanks = "DANKE FÜR IHRE ZUSAMMENARBEIT"

        str_send = "Senden"
        str_mail_send = "E-mail senden"
        str_mail_info = "Eine E-mailadresse eintragen oder doppelklickung auf eine Zeile im Adressbuch."
        str_addrbook = "Adressbuch"

        str_rgst = "Lizenzaktivierung"
        str_lbl_user = "Benutzer-ID"
        str_lbl_licence = "Lizenznummer"
        str_licences = "Lizenzen"

        ' German demo-mode text in three paragraphs; the closing question gives "max. 3".
        str_rgst_info = "Sie benutzen die Applikation in ihrer Demoversion." & vbLf &
        "(nichtergistrierte Appli, Appli ohne Abonnement," & vbLf &
        "nichtaktivierte Lizenz)" &
        vbLf & vbLf &
        "Regstrieren Sie die Applikation (Tools --> Lizenzmanagement)," & vbLf &
        "oder bezahlen Sie das Abo, um alle Applifunktionen ausnutzen zu können." &
        vbLf & vbLf &
        "Wollen Sie die Applikation registrieren oder eine Lizenz" & vbLf &
        "für diesen Computer aktivieren/bekommen (max. 3)?"
        str_rgst_info_pay = "Sie benutzen die Applikation mit Lizenzdie aber unbezahlt bleibt." &
            vbLf & vbLf &
            "Bezahlen Sie die Lizenz um alle Funktionen ausnutzen zu können." &
            vbLf & vbLf &
            "Bis dahin wird die Applikation in ihrer Demoversion laufen."
        str_rgst_info_lcnc_notact = "Sie benutzen die Applikation mit Lizenz, " &
            "die aber unaktiviert bleibt." &
            vbLf & vbLf &
            "Wollen Sie die Lizenz aktivieren, um alle Funktionen ausnutzen zu können?"
        str_rgst_info_nolcnc = "Sie benutzen eine Version ohne Lizenz." &
            vbLf & vbLf &
            "Wollen Sie die Lizenz für diesen Computer ersuchen," & vbLf &
            "um alle Applikationsfunktionen ausnutzen zu können (max. 3)?"

        str_yes = "Ja"
        str_later = "Später"

        str_rgst_data = "Unvollständige Daten!"
        str_rgst_error = "Ungültige Lizenznummer!"
        str_rgst_cust_error = "Nichtregistrierter Benutzer!"

        str_rgst_lcnc = "Lizenzmanagement"
        str_rgst_buy = "Applikation registrieren."
        str_rgst_lcnc_plus = "Schon registrierte Appli:" & vbLf _
            & "zusätzliche Lizenz für diesen Computer bekommen."
        ' States the limit of three licences in two lines joined by vbLf.
        str_rgst_lcnc_delete = "Die Applikation ist registriert und das Maximum von 3 Lizenzen erreicht:" & vbLf _
            & "eine Lizenz absagen und eine neue für diesen Computer stattdessen bekommen."
        str_rgst_activate = "Für diesen Computer bestimmte Lizenz aktivieren."
    End Sub

#End Region


End Class
