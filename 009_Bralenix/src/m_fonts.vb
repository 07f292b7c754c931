''' <summary>
''' Applies the program's shared fonts to the controls of many forms and list views, with one Friend
''' Sub per target object. The fonts come from members of dsgn, or from a control that already holds
''' one. They are written into Font properties or into grid members' DefaultCellStyle.Font. Two Subs
''' do more: sub_fonts_start also sets button colours and sub_fonts_mail also clears a label's text.
''' Many Subs first sweep a Controls collection by type to set a base font and then assign named
''' controls one by one, so the named lines win over the sweep; lines that copy a Font from a
''' control set just above must stay below their source. Assignment captures the Font present at
''' call time, so a font that dsgn holds later reaches a form only when its Sub runs again.
''' </summary>
Module m_fonts


    ''' <summary>
    ''' Sets three labels on frm_start by name. It then gives every Button sitting directly in pnl_b
    ''' the same font, text colour and back colour from dsgn, so all command buttons in that panel
    ''' look alike. Buttons placed anywhere else on the form keep whatever font and colours they
    ''' already had.
    ''' </summary>
    Friend Sub sub_fonts_start()

        ' Declared As Control so the loop can take any child. Font, ForeColor and BackColor all
        ' live on Control itself, so after the TypeOf test the assignments need no cast to Button.
        Dim ctc As Control

        With frm_start
            .lbl_type.Font = dsgn.fnt_lbl_type
            .lbl_hieronymus.Font = dsgn.fnt_txt_7_reg
            ' Reads back the Font just given to lbl_hieronymus, so both labels end on
            ' fnt_txt_7_reg. This line must stay below the one above; moved higher, it would copy
            ' whatever lbl_hieronymus held before the call.
            .lbl_patron.Font = .lbl_hieronymus.Font
            ' Control.Controls lists only the panel's direct children. A button inside a further
            ' container within pnl_b is not visited and keeps its old look.
            For Each ctc In .pnl_b.Controls
                ' TypeOf is also true for classes derived from Button, so a subclassed button is
                ' styled too. Labels and other controls in the panel pass through unchanged.
                If TypeOf ctc Is System.Windows.Forms.Button Then
                    ctc.Font = dsgn.fnt_bt_cmd_txt
                    ctc.ForeColor = dsgn.clr_bt_cmd_fr
                    ctc.BackColor = dsgn.clr_bt_cmd_bg
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' Fixed, named assignments for frm_about with no sweep. Any control on the form that is not
    ''' named here keeps the font it already had, so a newly added label needs its own line.
    ''' </summary>
    Friend Sub sub_fonts_about()

        With frm_about
            .lbl_subtitle.Font = dsgn.fnt_txt_8_bold
            .lbl_version.Font = dsgn.fnt_txt_7_reg
            .lbl_copyright.Font = dsgn.fnt_txt_7_reg
            .lbl_contact.Font = dsgn.fnt_txt_8_bold
            .lbl_mail.Font = dsgn.fnt_txt_8_bold
            ' lbl_web copies the font set on lbl_mail one line earlier, so both end on
            ' fnt_txt_8_bold. Moving this above that line would make it copy lbl_mail's previous
            ' font instead.
            .lbl_web.Font = .lbl_mail.Font
            .lbl_info.Font = dsgn.fnt_txt_7_ital
        End With

    End Sub

    ''' <summary>
    ''' Assigns frm_rgst fonts by name. The licence label and box reuse the user label and box
    ''' fonts, so after each call the two label/box pairs match each other.
    ''' </summary>
    Friend Sub sub_fonts_rgst()

        With frm_rgst
            .lbl_subtitle.Font = dsgn.fnt_txt_8_bold
            .lbl_rgst.Font = dsgn.fnt_txt_9_bold
            .lbl_status.Font = dsgn.fnt_txt_8_reg
            .lbl_user.Font = dsgn.fnt_txt_8_bold
            .txt_user.Font = dsgn.fnt_txt_9_reg
            ' Depends on the lines above it: lbl_licence gets fnt_txt_8_bold by way of lbl_user,
            ' and txt_licence gets fnt_txt_9_reg by way of txt_user.
            .lbl_licence.Font = .lbl_user.Font
            .txt_licence.Font = .txt_user.Font
        End With

    End Sub

    ''' <summary>
    ''' Styles frm_rgst_main by name. Setting Font on a container such as a group box also changes
    ''' the font WinForms passes to its children that have no Font of their own. The radio buttons
    ''' are assigned explicitly further down, so their font does not depend on where they sit.
    ''' </summary>
    Friend Sub sub_fonts_rgst_main()

        With frm_rgst_main
            .lbl_subtitle.Font = dsgn.fnt_txt_8_bold
            .lbl_version.Font = dsgn.fnt_txt_7_reg
            .lbl_copyright.Font = dsgn.fnt_txt_7_reg
            .lbl_pc.Font = dsgn.fnt_txt_7_reg
            ' lbl_status follows lbl_pc, so both end on fnt_txt_7_reg.
            .lbl_status.Font = .lbl_pc.Font
            .gbx_buy.Font = dsgn.fnt_txt_8_reg
            ' gbx_lcn copies gbx_buy, giving both group boxes fnt_txt_8_reg.
            .gbx_lcn.Font = .gbx_buy.Font
            .rb_buy.Font = dsgn.fnt_txt_8_reg
            ' rb_lcnc and rb_activate copy rb_buy's font from the line above. Changing rb_buy's
            ' source therefore changes all three radio buttons at once.
            .rb_lcnc.Font = .rb_buy.Font
            .rb_activate.Font = .rb_buy.Font
        End With

    End Sub

    ''' <summary>
    ''' Gives frm_rgst_msg the same four label fonts that sub_fonts_rgst_msg_pay gives its form. The
    ''' two Subs are separate, so an edit to one does not reach the other.
    ''' </summary>
    Friend Sub sub_fonts_rgst_msg()

        With frm_rgst_msg
            .lbl_subtitle.Font = dsgn.fnt_txt_8_bold
            .lbl_version.Font = dsgn.fnt_txt_7_reg
            .lbl_copyright.Font = dsgn.fnt_txt_7_reg
            .lbl_info.Font = dsgn.fnt_txt_9_reg
        End With

    End Sub

    ''' <summary>
    ''' Same four assignments as sub_fonts_rgst_msg, aimed at frm_rgst_msg_pay. If the two forms
    ''' should keep matching, both Subs have to be edited together.
    ''' </summary>
    Friend Sub sub_fonts_rgst_msg_pay()

        With frm_rgst_msg_pay
            .lbl_subtitle.Font = dsgn.fnt_txt_8_bold
            .lbl_version.Font = dsgn.fnt_txt_7_reg
            .lbl_copyright.Font = dsgn.fnt_txt_7_reg
            .lbl_info.Font = dsgn.fnt_txt_9_reg
        End With

    End Sub

    ''' <summary>
    ''' Sweeps frm_cur's direct children first: labels and text boxes get fnt_txt_8_reg and combo
    ''' boxes get fnt_lst_selection. It then overrides five named controls. The overrides must come
    ''' after the loop; otherwise the sweep would reset lbl_type and the three title labels to the
    ''' regular font.
    ''' </summary>
    Friend Sub sub_fonts_cur()

        Dim ctc As Control

        With frm_cur
            For Each ctc In .Controls
                ' The three TypeOf tests are separate Ifs, not ElseIf. Label, TextBox and ComboBox
                ' do not derive from one another, so a control matches at most one test. A
                ' LinkLabel is a Label, so it is caught by the first test.
                If TypeOf ctc Is System.Windows.Forms.Label Then
                    ctc.Font = dsgn.fnt_txt_8_reg
                End If
                ' Only TextBox and its subclasses match. RichTextBox and MaskedTextBox derive from
                ' TextBoxBase, not TextBox, so either would keep its own font.
                If TypeOf ctc Is System.Windows.Forms.TextBox Then
                    ctc.Font = dsgn.fnt_txt_8_reg
                End If
                ' Combo boxes get fnt_lst_selection rather than the text font, so list selections
                ' look different from plain text fields.
                If TypeOf ctc Is System.Windows.Forms.ComboBox Then
                    ctc.Font = dsgn.fnt_lst_selection
                End If
            Next
            ' From here on the named assignments win over the sweep. For example, lbl_txt_ttl_orig
            ' is regular after the loop and ends bold.
            .lbl_type.Font = dsgn.fnt_lbl_type
            .lbl_txt_ttl_orig.Font = dsgn.fnt_txt_8_bold
            ' lbl_txt_ttl_new and lbl_txt_cur_dft copy the font just set on lbl_txt_ttl_orig, so
            ' all three end on fnt_txt_8_bold.
            .lbl_txt_ttl_new.Font = .lbl_txt_ttl_orig.Font
            .lbl_txt_cur_dft.Font = .lbl_txt_ttl_orig.Font
            ' The loop has no Button test, so bt_ok only changes font through this named line.
            .bt_ok.Font = dsgn.fnt_txt_7_bold
        End With

    End Sub

    ''' <summary>
    ''' Named assignments only, for frm_customers. lbl_id through lbl_cbx_logo share fnt_lbl_id, the
    ''' labels from lbl_addr to lbl_bank share fnt_lbl_main, and the *_nb labels share fnt_lbl_nb.
    ''' Compared with sub_fonts_customers_cst, it also sets the two radio buttons.
    ''' </summary>
    Friend Sub sub_fonts_customers()

        With frm_customers
            ' txt_2 gets fnt_txt_2, a font no other member of this Sub uses.
            .txt_2.Font = dsgn.fnt_txt_2
            ' The two radio buttons get fnt_txt_8_reg, the same font as txt_note.
            .rb_regular.Font = dsgn.fnt_txt_8_reg
            .rb_occas.Font = dsgn.fnt_txt_8_reg
            .lbl_id.Font = dsgn.fnt_lbl_id
            .lbl_rdate.Font = dsgn.fnt_lbl_id
            .lbl_cbx_direct.Font = dsgn.fnt_lbl_id
            .lbl_status.Font = dsgn.fnt_lbl_id
            .lbl_txt_status.Font = dsgn.fnt_lbl_id
            .lbl_cbx_logo.Font = dsgn.fnt_lbl_id
            .lbl_addr.Font = dsgn.fnt_lbl_main
            .lbl_faddr.Font = dsgn.fnt_lbl_main
            .lbl_web.Font = dsgn.fnt_lbl_main
            .lbl_phone.Font = dsgn.fnt_lbl_main
            .lbl_mobil.Font = dsgn.fnt_lbl_main
            .lbl_fax.Font = dsgn.fnt_lbl_main
            .lbl_mail.Font = dsgn.fnt_lbl_main
            .lbl_contacts.Font = dsgn.fnt_lbl_main
            .lbl_note.Font = dsgn.fnt_lbl_main
            .lbl_legal.Font = dsgn.fnt_lbl_main
            .lbl_bank.Font = dsgn.fnt_lbl_main
            ' lbl_link_web is the only control here given fnt_lbl_link.
            .lbl_link_web.Font = dsgn.fnt_lbl_link
            ' The *_nb labels are set one by one, with txt_note placed between them; the order
            ' among these lines does not matter, because none of them reads another control's
            ' font.
            .lbl_addr_nb.Font = dsgn.fnt_lbl_nb
            .lbl_faddr_nb.Font = dsgn.fnt_lbl_nb
            .txt_note.Font = dsgn.fnt_txt_8_reg
            .lbl_legal_nb.Font = dsgn.fnt_lbl_nb
            .lbl_bank_nb.Font = dsgn.fnt_lbl_nb
        End With

    End Sub

    ''' <summary>
    ''' Same assignments as sub_fonts_customers, except that there are no radio-button lines. The
    ''' two Subs are edited independently.
    ''' </summary>
    Friend Sub sub_fonts_customers_cst()

        With frm_customers_cst
            .txt_2.Font = dsgn.fnt_txt_2
            .lbl_id.Font = dsgn.fnt_lbl_id
            .lbl_rdate.Font = dsgn.fnt_lbl_id
            .lbl_cbx_direct.Font = dsgn.fnt_lbl_id
            .lbl_status.Font = dsgn.fnt_lbl_id
            .lbl_txt_status.Font = dsgn.fnt_lbl_id
            .lbl_cbx_logo.Font = dsgn.fnt_lbl_id
            .lbl_addr.Font = dsgn.fnt_lbl_main
            .lbl_faddr.Font = dsgn.fnt_lbl_main
            .lbl_web.Font = dsgn.fnt_lbl_main
            .lbl_phone.Font = dsgn.fnt_lbl_main
            .lbl_mobil.Font = dsgn.fnt_lbl_main
            .lbl_fax.Font = dsgn.fnt_lbl_main
            .lbl_mail.Font = dsgn.fnt_lbl_main
            .lbl_contacts.Font = dsgn.fnt_lbl_main
            .lbl_note.Font = dsgn.fnt_lbl_main
            .lbl_legal.Font = dsgn.fnt_lbl_main
            .lbl_bank.Font = dsgn.fnt_lbl_main
            .lbl_link_web.Font = dsgn.fnt_lbl_link
            .lbl_addr_nb.Font = dsgn.fnt_lbl_nb
            .lbl_faddr_nb.Font = dsgn.fnt_lbl_nb
            .txt_note.Font = dsgn.fnt_txt_8_reg
            .lbl_legal_nb.Font = dsgn.fnt_lbl_nb
            .lbl_bank_nb.Font = dsgn.fnt_lbl_nb
        End With

    End Sub

    ''' <summary>
    ''' Differs from sub_fonts_customers in two ways: it sets txt_rdate and txt_status, and it does
    ''' not set any *_nb label.
    ''' </summary>
    Friend Sub sub_fonts_customers_add()

        With frm_customers_add
            .txt_2.Font = dsgn.fnt_txt_2
            .rb_regular.Font = dsgn.fnt_txt_8_reg
            .rb_occas.Font = dsgn.fnt_txt_8_reg
            .lbl_id.Font = dsgn.fnt_lbl_id
            .lbl_rdate.Font = dsgn.fnt_lbl_id
            .lbl_cbx_direct.Font = dsgn.fnt_lbl_id
            .lbl_status.Font = dsgn.fnt_lbl_id
            .lbl_txt_status.Font = dsgn.fnt_lbl_id
            .lbl_cbx_logo.Font = dsgn.fnt_lbl_id
            ' txt_rdate and txt_status copy the fonts of lbl_rdate and lbl_status, both
            ' fnt_lbl_id, set a few lines above. These two lines must stay below those label
            ' lines.
            .txt_rdate.Font = .lbl_rdate.Font
            .txt_status.Font = .lbl_status.Font
            .txt_note.Font = dsgn.fnt_txt_8_reg
            .lbl_addr.Font = dsgn.fnt_lbl_main
            .lbl_faddr.Font = dsgn.fnt_lbl_main
            .lbl_web.Font = dsgn.fnt_lbl_main
            .lbl_phone.Font = dsgn.fnt_lbl_main
            .lbl_mobil.Font = dsgn.fnt_lbl_main
            .lbl_fax.Font = dsgn.fnt_lbl_main
            .lbl_mail.Font = dsgn.fnt_lbl_main
            .lbl_contacts.Font = dsgn.fnt_lbl_main
            .lbl_note.Font = dsgn.fnt_lbl_main
            .lbl_legal.Font = dsgn.fnt_lbl_main
            .lbl_bank.Font = dsgn.fnt_lbl_main
            .lbl_link_web.Font = dsgn.fnt_lbl_link
        End With

    End Sub

    ''' <summary>
    ''' Same assignments, line for line, as sub_fonts_customers_add, but applied to
    ''' frm_customers_mdf.
    ''' </summary>
    Friend Sub sub_fonts_customers_mdf()

        With frm_customers_mdf
            .txt_2.Font = dsgn.fnt_txt_2
            .rb_regular.Font = dsgn.fnt_txt_8_reg
            .rb_occas.Font = dsgn.fnt_txt_8_reg
            .lbl_id.Font = dsgn.fnt_lbl_id
            .lbl_rdate.Font = dsgn.fnt_lbl_id
            .lbl_cbx_direct.Font = dsgn.fnt_lbl_id
            .lbl_status.Font = dsgn.fnt_lbl_id
            .lbl_txt_status.Font = dsgn.fnt_lbl_id
            .lbl_cbx_logo.Font = dsgn.fnt_lbl_id
            ' As in the add variant, these two boxes take their labels' fnt_lbl_id, so they depend
            ' on the label lines above them.
            .txt_rdate.Font = .lbl_rdate.Font
            .txt_status.Font = .lbl_status.Font
            .txt_note.Font = dsgn.fnt_txt_8_reg
            .lbl_addr.Font = dsgn.fnt_lbl_main
            .lbl_faddr.Font = dsgn.fnt_lbl_main
            .lbl_web.Font = dsgn.fnt_lbl_main
            .lbl_phone.Font = dsgn.fnt_lbl_main
            .lbl_mobil.Font = dsgn.fnt_lbl_main
            .lbl_fax.Font = dsgn.fnt_lbl_main
            .lbl_mail.Font = dsgn.fnt_lbl_main
            .lbl_contacts.Font = dsgn.fnt_lbl_main
            .lbl_note.Font = dsgn.fnt_lbl_main
            .lbl_legal.Font = dsgn.fnt_lbl_main
            .lbl_bank.Font = dsgn.fnt_lbl_main
            .lbl_link_web.Font = dsgn.fnt_lbl_link
        End With

    End Sub

    ''' <summary>
    ''' Writes fnt_dgv_bold into the DefaultCellStyle of six grid members on lst_customers. Because
    ''' the font goes into a cell-style default rather than a Font property, it governs how cells
    ''' render instead of a control's own text.
    ''' </summary>
    Friend Sub sub_fonts_customers_lst()

        With lst_customers
            .dgv_list_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_6.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
        End With

    End Sub

    ''' <summary>
    ''' Makes every Label directly on frm_stats bold, then names further labels and four radio
    ''' buttons. The named label lines repeat fnt_txt_8_bold, so those labels get it even if they
    ''' are not direct children of the form, which the loop would miss.
    ''' </summary>
    Friend Sub sub_fonts_stats()

        Dim ctc As Control

        With frm_stats
            ' Only Labels are changed by the sweep; radio buttons and any other direct children
            ' keep their fonts until named below.
            For Each ctc In .Controls
                If TypeOf ctc Is System.Windows.Forms.Label Then
                    ctc.Font = dsgn.fnt_txt_8_bold
                End If
            Next
            ' lbl_ord_year_1 on the next line copies this label's font, so this line must come
            ' first.
            .lbl_ord_year.Font = dsgn.fnt_txt_8_bold
            .lbl_ord_year_1.Font = .lbl_ord_year.Font
            ' The radio buttons take fnt_rb_lst. rb_cust_2, rb_lng_s and rb_lng_t copy rb_cust_1,
            ' so this line must run before those three copies.
            .rb_cust_1.Font = dsgn.fnt_rb_lst
            .rb_cust_2.Font = .rb_cust_1.Font
            ' lbl_cust is the source for the eleven label copies below, so all of them end on
            ' fnt_txt_8_bold.
            .lbl_cust.Font = dsgn.fnt_txt_8_bold
            .lbl_cust_1.Font = .lbl_cust.Font
            .lbl_cust_glb.Font = .lbl_cust.Font
            .rb_lng_s.Font = .rb_cust_1.Font
            .rb_lng_t.Font = .rb_cust_1.Font
            .lbl_lng.Font = .lbl_cust.Font
            .lbl_lng_1.Font = .lbl_cust.Font
            .lbl_lng_glb.Font = .lbl_cust.Font
            .lbl_lng_cmb.Font = .lbl_cust.Font
            .lbl_lng_cmb_1.Font = .lbl_cust.Font
            .lbl_lng_cmb_glb.Font = .lbl_cust.Font
            .lbl_cat.Font = .lbl_cust.Font
            .lbl_cat_1.Font = .lbl_cust.Font
            .lbl_cat_glb.Font = .lbl_cust.Font
        End With

    End Sub

    ''' <summary>
    ''' Named label fonts for frm_suppliers, followed by a fixed per-column pattern for the services
    ''' grid.
    ''' </summary>
    Friend Sub sub_fonts_suppliers()

        With frm_suppliers
            .txt_2.Font = dsgn.fnt_txt_2
            .lbl_id.Font = dsgn.fnt_lbl_id
            .lbl_rdate.Font = dsgn.fnt_lbl_id
            .lbl_cbx_direct.Font = dsgn.fnt_lbl_id
            .lbl_status.Font = dsgn.fnt_lbl_id
            .lbl_txt_status.Font = dsgn.fnt_lbl_id
            .lbl_addr.Font = dsgn.fnt_lbl_main
            .lbl_web.Font = dsgn.fnt_lbl_main
            .lbl_phone.Font = dsgn.fnt_lbl_main
            .lbl_mobil.Font = dsgn.fnt_lbl_main
            .lbl_fax.Font = dsgn.fnt_lbl_main
            .lbl_mail.Font = dsgn.fnt_lbl_main
            .lbl_contacts.Font = dsgn.fnt_lbl_main
            .lbl_note.Font = dsgn.fnt_lbl_main
            .lbl_legal.Font = dsgn.fnt_lbl_main
            .lbl_bank.Font = dsgn.fnt_lbl_main
            ' lbl_services is the label this Sub adds compared with the customer Subs; it uses
            ' fnt_lbl_main like the other section labels.
            .lbl_services.Font = dsgn.fnt_lbl_main
            .lbl_link_web.Font = dsgn.fnt_lbl_link
            .lbl_addr_nb.Font = dsgn.fnt_lbl_nb
            .txt_note.Font = dsgn.fnt_txt_8_reg
            .lbl_legal_nb.Font = dsgn.fnt_lbl_nb
            .lbl_bank_nb.Font = dsgn.fnt_lbl_nb
            'grid
            .dgv_services_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            ' Services grid pattern, together with column 1 above: columns 1, 2 and 12 bold,
            ' columns 3 to 11 regular, and column 13 italic. The same pattern is repeated in
            ' sub_fonts_suppliers_add, sub_fonts_suppliers_mdf and sub_fonts_suppliers_cst.
            .dgv_services_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_services_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_6.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_7.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_8.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_9.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_10.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_11.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_12.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_services_col_13.DefaultCellStyle.Font = dsgn.fnt_dgv_italic
        End With

    End Sub

    ''' <summary>
    ''' Sets the label fonts and services-grid pattern shared with sub_fonts_suppliers. It also
    ''' writes fnt_dgv_regular into the DefaultCellStyle of nine leg_* and bnk_* members. txt_2 is
    ''' set last here, but its position makes no difference because no later line reads it.
    ''' </summary>
    Friend Sub sub_fonts_suppliers_add()

        With frm_suppliers_add
            .lbl_id.Font = dsgn.fnt_lbl_id
            .lbl_rdate.Font = dsgn.fnt_lbl_id
            .lbl_cbx_direct.Font = dsgn.fnt_lbl_id
            .lbl_status.Font = dsgn.fnt_lbl_id
            .lbl_txt_status.Font = dsgn.fnt_lbl_id
            .lbl_addr.Font = dsgn.fnt_lbl_main
            .lbl_web.Font = dsgn.fnt_lbl_main
            .lbl_phone.Font = dsgn.fnt_lbl_main
            .lbl_mobil.Font = dsgn.fnt_lbl_main
            .lbl_fax.Font = dsgn.fnt_lbl_main
            .lbl_mail.Font = dsgn.fnt_lbl_main
            .lbl_contacts.Font = dsgn.fnt_lbl_main
            .lbl_note.Font = dsgn.fnt_lbl_main
            .lbl_legal.Font = dsgn.fnt_lbl_main
            .lbl_bank.Font = dsgn.fnt_lbl_main
            .lbl_services.Font = dsgn.fnt_lbl_main
            .lbl_link_web.Font = dsgn.fnt_lbl_link
            ' The leg_* and bnk_* members are styled through DefaultCellStyle, so their font
            ' governs cell rendering, not a Font property; all nine get the same regular font.
            .leg_corpnb.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .leg_vatnb.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .leg_regnb.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .leg_note.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .bnk_name.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .bnk_account.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .bnk_iban.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .bnk_bic.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .bnk_note.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .txt_note.Font = dsgn.fnt_txt_8_reg
            'grid
            .dgv_services_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_services_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_services_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_6.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_7.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_8.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_9.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_10.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_11.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_12.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_services_col_13.DefaultCellStyle.Font = dsgn.fnt_dgv_italic
            .txt_2.Font = dsgn.fnt_txt_2
        End With

    End Sub

    ''' <summary>
    ''' Like sub_fonts_suppliers_add, but without the leg_* and bnk_* lines and without any *_nb
    ''' label.
    ''' </summary>
    Friend Sub sub_fonts_suppliers_mdf()

        With frm_suppliers_mdf
            .lbl_id.Font = dsgn.fnt_lbl_id
            .lbl_rdate.Font = dsgn.fnt_lbl_id
            .lbl_cbx_direct.Font = dsgn.fnt_lbl_id
            .lbl_status.Font = dsgn.fnt_lbl_id
            .lbl_txt_status.Font = dsgn.fnt_lbl_id
            .lbl_addr.Font = dsgn.fnt_lbl_main
            .lbl_web.Font = dsgn.fnt_lbl_main
            .lbl_phone.Font = dsgn.fnt_lbl_main
            .lbl_mobil.Font = dsgn.fnt_lbl_main
            .lbl_fax.Font = dsgn.fnt_lbl_main
            .lbl_mail.Font = dsgn.fnt_lbl_main
            .lbl_contacts.Font = dsgn.fnt_lbl_main
            .lbl_contacts.Font = dsgn.fnt_lbl_main
            .lbl_note.Font = dsgn.fnt_lbl_main
            .lbl_legal.Font = dsgn.fnt_lbl_main
            .lbl_bank.Font = dsgn.fnt_lbl_main
            .lbl_services.Font = dsgn.fnt_lbl_main
            .lbl_link_web.Font = dsgn.fnt_lbl_link
            .txt_note.Font = dsgn.fnt_txt_8_reg
            'grid
            .dgv_services_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_services_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_services_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_6.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_7.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_8.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_9.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_10.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_11.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_12.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_services_col_13.DefaultCellStyle.Font = dsgn.fnt_dgv_italic
            .txt_2.Font = dsgn.fnt_txt_2
        End With

    End Sub

    ''' <summary>
    ''' Same content as sub_fonts_suppliers, including the three *_nb labels, with txt_2 moved to
    ''' the end.
    ''' </summary>
    Friend Sub sub_fonts_suppliers_cst()

        With frm_suppliers_cst
            .lbl_id.Font = dsgn.fnt_lbl_id
            .lbl_rdate.Font = dsgn.fnt_lbl_id
            .lbl_cbx_direct.Font = dsgn.fnt_lbl_id
            .lbl_status.Font = dsgn.fnt_lbl_id
            .lbl_txt_status.Font = dsgn.fnt_lbl_id
            .lbl_addr.Font = dsgn.fnt_lbl_main
            .lbl_web.Font = dsgn.fnt_lbl_main
            .lbl_phone.Font = dsgn.fnt_lbl_main
            .lbl_mobil.Font = dsgn.fnt_lbl_main
            .lbl_fax.Font = dsgn.fnt_lbl_main
            .lbl_mail.Font = dsgn.fnt_lbl_main
            .lbl_contacts.Font = dsgn.fnt_lbl_main
            .lbl_note.Font = dsgn.fnt_lbl_main
            .lbl_legal.Font = dsgn.fnt_lbl_main
            .lbl_bank.Font = dsgn.fnt_lbl_main
            .lbl_services.Font = dsgn.fnt_lbl_main
            .lbl_link_web.Font = dsgn.fnt_lbl_link
            .lbl_addr_nb.Font = dsgn.fnt_lbl_nb
            .txt_note.Font = dsgn.fnt_txt_8_reg
            .lbl_legal_nb.Font = dsgn.fnt_lbl_nb
            .lbl_bank_nb.Font = dsgn.fnt_lbl_nb
            'grid
            .dgv_services_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_services_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_services_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_6.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_7.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_8.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_9.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_10.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_11.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_services_col_12.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_services_col_13.DefaultCellStyle.Font = dsgn.fnt_dgv_italic
            .txt_2.Font = dsgn.fnt_txt_2
        End With

    End Sub

    ''' <summary>
    ''' Gives gbx_selection, and every direct child of gbx_list, the font fnt_rb_lst. The two lists
    ''' then get fnt_dgv_bold, and the services grid gets column 1 bold and columns 2 to 7 regular.
    ''' </summary>
    Friend Sub sub_fonts_suppliers_sel()

        Dim ctc As Control

        With frm_suppliers_sel
            .gbx_selection.Font = dsgn.fnt_rb_lst
            ' There is no TypeOf test here: labels, radio buttons or any other control placed
            ' directly in gbx_list all get fnt_rb_lst.
            For Each ctc In .gbx_list.Controls
                ctc.Font = dsgn.fnt_rb_lst
            Next
            .lst_l_source.Font = dsgn.fnt_dgv_bold
            ' lst_l_target copies lst_l_source, so both end on fnt_dgv_bold.
            .lst_l_target.Font = .lst_l_source.Font
            'dgv
            .dgv_services_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_services_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            ' Columns 3 to 7 read column 2's default font instead of reading dsgn. Changing column
            ' 2's source therefore changes all six columns, and these lines must stay below the
            ' column 2 line.
            .dgv_services_col_3.DefaultCellStyle.Font = .dgv_services_col_2.DefaultCellStyle.Font
            .dgv_services_col_4.DefaultCellStyle.Font = .dgv_services_col_2.DefaultCellStyle.Font
            .dgv_services_col_5.DefaultCellStyle.Font = .dgv_services_col_2.DefaultCellStyle.Font
            .dgv_services_col_6.DefaultCellStyle.Font = .dgv_services_col_2.DefaultCellStyle.Font
            .dgv_services_col_7.DefaultCellStyle.Font = .dgv_services_col_2.DefaultCellStyle.Font
        End With

    End Sub

    ''' <summary>
    ''' Same six-column bold pattern as sub_fonts_customers_lst, applied to lst_suppliers; the two
    ''' Subs are separate.
    ''' </summary>
    Friend Sub sub_fonts_suppliers_lst()

        With lst_suppliers
            .dgv_list_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_6.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
        End With

    End Sub

    ''' <summary>
    ''' Styles frm_mail's title, subtitle, info, address and subject labels, its two radio buttons
    ''' and two grid columns. It also clears one label's text.
    ''' </summary>
    Friend Sub sub_fonts_mail()

        With frm_mail
            .lbl_title.Font = dsgn.fnt_lbl_title
            .lbl_subtitle.Font = dsgn.fnt_lbl_subtitle
            .lbl_type.Font = dsgn.fnt_txt_7_reg
            .lbl_info.Font = dsgn.fnt_txt_7_ital
            .lbl_addr.Font = dsgn.fnt_txt_7_reg
            ' lbl_subject copies lbl_addr, so both end on fnt_txt_7_reg.
            .lbl_subject.Font = .lbl_addr.Font
            .lbl_main.Font = dsgn.fnt_lbl_main
            ' The only non-font assignment here: it overwrites lbl_main's Text. Any text put there
            ' before this call is lost, so the order of this call relative to code that fills
            ' lbl_main matters.
            .lbl_main.Text = ""
            .lbl_addrbook.Font = dsgn.fnt_lbl_main
            .rb_cust.Font = dsgn.fnt_txt_7_reg
            ' rb_supp follows rb_cust, so both end on fnt_txt_7_reg.
            .rb_supp.Font = .rb_cust.Font
            .dgv_list_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
        End With

    End Sub

    ''' <summary>
    ''' The labels on frm_msg_db come in a/b pairs numbered 2 to 7. Each *a label copies lbl_2a
    ''' (fnt_txt_8_bold) and each *b label copies lbl_2b (fnt_txt_8_reg).
    ''' </summary>
    Friend Sub sub_fonts_msg_db()

        With frm_msg_db
            .lbl_2a.Font = dsgn.fnt_txt_8_bold
            .lbl_2b.Font = dsgn.fnt_txt_8_reg
            ' These copies rely on lbl_2a and lbl_2b having been set on the two lines above. A
            ' further pair would copy the same two sources.
            .lbl_3a.Font = .lbl_2a.Font
            .lbl_3b.Font = .lbl_2b.Font
            .lbl_4a.Font = .lbl_2a.Font
            .lbl_4b.Font = .lbl_2b.Font
            .lbl_5a.Font = .lbl_2a.Font
            .lbl_5b.Font = .lbl_2b.Font
            .lbl_6a.Font = .lbl_2a.Font
            .lbl_6b.Font = .lbl_2b.Font
            .lbl_7a.Font = .lbl_2a.Font
            .lbl_7b.Font = .lbl_2b.Font
        End With

    End Sub


    ''' <summary>
    ''' Walks the tab pages of tbc_1 and styles the labels and text boxes directly on them. It then
    ''' overrides named controls and sets the contacts grid columns.
    ''' </summary>
    Friend Sub sub_fonts_orders()

        ' In VB.NET this single As clause declares both ctp and ctc As Control.
        Dim ctp, ctc As Control

        With frm_orders
            ' A TabControl's Controls collection holds its TabPage objects; the TypeOf check lets
            ' the inner loop run only on pages.
            For Each ctp In .tbc_1.Controls
                If TypeOf ctp Is System.Windows.Forms.TabPage Then
                    ' Only one level inside each page is visited. A label or text box inside a
                    ' group box or panel on a page keeps its old font unless it is named below.
                    For Each ctc In ctp.Controls
                        If TypeOf ctc Is System.Windows.Forms.Label Then
                            ctc.Font = dsgn.fnt_lbl
                        End If
                        If TypeOf ctc Is System.Windows.Forms.TextBox Then
                            ctc.Font = dsgn.fnt_txt_8_reg
                        End If
                    Next
                End If
            Next
            ' The named overrides start here and must stay after the sweep. For example, if
            ' txt_totalht lies directly on a page, the sweep first gives it fnt_txt_8_reg and this
            ' block then makes it fnt_txt_9_bold; in the reverse order it would end regular.
            .txt_1.Font = dsgn.fnt_txt_1
            .lbl_id.Font = dsgn.fnt_lbl_id
            .txt_due_date.Font = dsgn.fnt_txt_8_bold
            .txt_totalht.Font = dsgn.fnt_txt_9_bold
            .txt_costs.Font = dsgn.fnt_txt_8_bold
            .txt_margin.Font = dsgn.fnt_txt_9_bold
            .txt_invoice_nb.Font = dsgn.fnt_txt_8_bold
            .txt_client.Font = dsgn.fnt_txt_9_bold
            ' bt_prch gets fnt_txt_7_reg; the sweep never touches buttons.
            .bt_prch.Font = dsgn.fnt_txt_7_reg
            .lbl_detail_total.Font = dsgn.fnt_txt_8_bold
            .lbl_detail_costs_total.Font = dsgn.fnt_txt_8_bold
            .lbl_client.Font = dsgn.fnt_lbl_main
            .lbl_addr.Font = dsgn.fnt_lbl_main
            .lbl_faddr.Font = dsgn.fnt_lbl_main
            .lbl_order_main.Font = dsgn.fnt_lbl_main
            .lbl_costs_main.Font = dsgn.fnt_lbl_main
            .lbl_contacts.Font = dsgn.fnt_lbl_main
            .lbl_note.Font = dsgn.fnt_lbl_main
            'grid
            .dgv_contacts_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            ' Contacts grid, together with column 1 above: columns 1 and 2 bold, columns 3 and 7
            ' italic, columns 4 to 6 regular. The same pattern recurs in all four order Subs.
            .dgv_contacts_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_contacts_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_italic
            .dgv_contacts_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_contacts_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_contacts_col_6.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_contacts_col_7.DefaultCellStyle.Font = dsgn.fnt_dgv_italic
            .txt_note.Font = dsgn.fnt_txt_8_reg
        End With

    End Sub

    ''' <summary>
    ''' Same sweep and overrides as sub_fonts_orders, plus the customer and contact lists,
    ''' bt_customer, the two radio buttons and the two *_nb labels. bt_prch, set in
    ''' sub_fonts_orders, is not touched here.
    ''' </summary>
    Friend Sub sub_fonts_orders_add()

        Dim ctp, ctc As Control

        With frm_orders_add
            ' Same one-level tab-page sweep as in sub_fonts_orders: labels get fnt_lbl and text
            ' boxes get fnt_txt_8_reg.
            For Each ctp In .tbc_1.Controls
                If TypeOf ctp Is System.Windows.Forms.TabPage Then
                    For Each ctc In ctp.Controls
                        If TypeOf ctc Is System.Windows.Forms.Label Then
                            ctc.Font = dsgn.fnt_lbl
                        End If
                        If TypeOf ctc Is System.Windows.Forms.TextBox Then
                            ctc.Font = dsgn.fnt_txt_8_reg
                        End If
                    Next
                End If
            Next
            .txt_1.Font = dsgn.fnt_txt_1
            .lbl_id.Font = dsgn.fnt_lbl_id
            .txt_due_date.Font = dsgn.fnt_txt_8_bold
            .txt_totalht.Font = dsgn.fnt_txt_9_bold
            .txt_costs.Font = dsgn.fnt_txt_8_bold
            .txt_margin.Font = dsgn.fnt_txt_9_bold
            .txt_invoice_nb.Font = dsgn.fnt_txt_8_bold
            .txt_client.Font = dsgn.fnt_txt_9_bold
            ' lst_customers copies the font set on txt_client one line earlier, fnt_txt_9_bold, so
            ' the list and the client box match.
            .lst_customers.Font = .txt_client.Font
            .bt_customer.Font = dsgn.fnt_txt_7_reg
            .lst_contacts.Font = dsgn.fnt_txt_8_reg
            .rb_regular.Font = dsgn.fnt_txt_7_reg
            .rb_occas.Font = dsgn.fnt_txt_7_reg
            .lbl_detail_total.Font = dsgn.fnt_txt_8_bold
            .lbl_detail_costs_total.Font = dsgn.fnt_txt_8_bold
            .lbl_client.Font = dsgn.fnt_lbl_main
            .lbl_addr.Font = dsgn.fnt_lbl_main
            .lbl_faddr.Font = dsgn.fnt_lbl_main
            .lbl_order_main.Font = dsgn.fnt_lbl_main
            .lbl_costs_main.Font = dsgn.fnt_lbl_main
            .lbl_contacts.Font = dsgn.fnt_lbl_main
            .lbl_note.Font = dsgn.fnt_lbl_main
            .lbl_addr_nb.Font = dsgn.fnt_lbl_nb
            .lbl_faddr_nb.Font = dsgn.fnt_lbl_nb
            'grid
            .dgv_contacts_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_contacts_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_contacts_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_italic
            .dgv_contacts_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_contacts_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_contacts_col_6.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_contacts_col_7.DefaultCellStyle.Font = dsgn.fnt_dgv_italic
            .txt_note.Font = dsgn.fnt_txt_8_reg
        End With

    End Sub

    ''' <summary>
    ''' Same as sub_fonts_orders_add apart from the target form and the two delete buttons, which
    ''' get fnt_txt_6_bold.
    ''' </summary>
    Friend Sub sub_fonts_orders_mdf()

        Dim ctp, ctc As Control

        With frm_orders_mdf
            For Each ctp In .tbc_1.Controls
                If TypeOf ctp Is System.Windows.Forms.TabPage Then
                    For Each ctc In ctp.Controls
                        If TypeOf ctc Is System.Windows.Forms.Label Then
                            ctc.Font = dsgn.fnt_lbl
                        End If
                        If TypeOf ctc Is System.Windows.Forms.TextBox Then
                            ctc.Font = dsgn.fnt_txt_8_reg
                        End If
                    Next
                End If
            Next
            .txt_1.Font = dsgn.fnt_txt_1
            .lbl_id.Font = dsgn.fnt_lbl_id
            .txt_due_date.Font = dsgn.fnt_txt_8_bold
            .txt_totalht.Font = dsgn.fnt_txt_9_bold
            .txt_costs.Font = dsgn.fnt_txt_8_bold
            .txt_margin.Font = dsgn.fnt_txt_9_bold
            .txt_invoice_nb.Font = dsgn.fnt_txt_8_bold
            .txt_client.Font = dsgn.fnt_txt_9_bold
            .lst_customers.Font = .txt_client.Font
            .bt_customer.Font = dsgn.fnt_txt_7_reg
            .lst_contacts.Font = dsgn.fnt_txt_8_reg
            .rb_regular.Font = dsgn.fnt_txt_7_reg
            .rb_occas.Font = dsgn.fnt_txt_7_reg
            .lbl_detail_total.Font = dsgn.fnt_txt_8_bold
            .lbl_detail_costs_total.Font = dsgn.fnt_txt_8_bold
            .lbl_client.Font = dsgn.fnt_lbl_main
            .lbl_addr.Font = dsgn.fnt_lbl_main
            .lbl_faddr.Font = dsgn.fnt_lbl_main
            .lbl_order_main.Font = dsgn.fnt_lbl_main
            .lbl_costs_main.Font = dsgn.fnt_lbl_main
            .lbl_contacts.Font = dsgn.fnt_lbl_main
            .lbl_note.Font = dsgn.fnt_lbl_main
            .lbl_addr_nb.Font = dsgn.fnt_lbl_nb
            .lbl_faddr_nb.Font = dsgn.fnt_lbl_nb
            'btn
            .bt_dlt.Font = dsgn.fnt_txt_6_bold
            ' bt_dlt_cst copies bt_dlt, which was set just above.
            .bt_dlt_cst.Font = .bt_dlt.Font
            'grid
            .dgv_contacts_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_contacts_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_contacts_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_italic
            .dgv_contacts_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_contacts_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_contacts_col_6.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_contacts_col_7.DefaultCellStyle.Font = dsgn.fnt_dgv_italic
            .txt_note.Font = dsgn.fnt_txt_8_reg
        End With

    End Sub

    ''' <summary>
    ''' Same as sub_fonts_orders without bt_prch; the tab sweep and the contacts-grid pattern are
    ''' unchanged.
    ''' </summary>
    Friend Sub sub_fonts_orders_cst()

        Dim ctp, ctc As Control

        With frm_orders_cst
            For Each ctp In .tbc_1.Controls
                If TypeOf ctp Is System.Windows.Forms.TabPage Then
                    For Each ctc In ctp.Controls
                        If TypeOf ctc Is System.Windows.Forms.Label Then
                            ctc.Font = dsgn.fnt_lbl
                        End If
                        If TypeOf ctc Is System.Windows.Forms.TextBox Then
                            ctc.Font = dsgn.fnt_txt_8_reg
                        End If
                    Next
                End If
            Next
            .txt_1.Font = dsgn.fnt_txt_1
            .lbl_id.Font = dsgn.fnt_lbl_id
            .txt_due_date.Font = dsgn.fnt_txt_8_bold
            .txt_totalht.Font = dsgn.fnt_txt_9_bold
            .txt_costs.Font = dsgn.fnt_txt_8_bold
            .txt_margin.Font = dsgn.fnt_txt_9_bold
            .txt_invoice_nb.Font = dsgn.fnt_txt_8_bold
            .txt_client.Font = dsgn.fnt_txt_9_bold
            .lbl_detail_total.Font = dsgn.fnt_txt_8_bold
            .lbl_detail_costs_total.Font = dsgn.fnt_txt_8_bold
            .lbl_client.Font = dsgn.fnt_lbl_main
            .lbl_addr.Font = dsgn.fnt_lbl_main
            .lbl_faddr.Font = dsgn.fnt_lbl_main
            .lbl_order_main.Font = dsgn.fnt_lbl_main
            .lbl_costs_main.Font = dsgn.fnt_lbl_main
            .lbl_contacts.Font = dsgn.fnt_lbl_main
            .lbl_note.Font = dsgn.fnt_lbl_main
            'grid
            .dgv_contacts_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_contacts_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_contacts_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_italic
            .dgv_contacts_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_contacts_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_contacts_col_6.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_contacts_col_7.DefaultCellStyle.Font = dsgn.fnt_dgv_italic
            .txt_note.Font = dsgn.fnt_txt_8_reg
        End With

    End Sub

    ''' <summary>
    ''' Styles lst_orders: one heading, the validate button, ten columns of the first grid, four
    ''' columns of the second grid, and then the totals labels.
    ''' </summary>
    Friend Sub sub_fonts_orders_lst()

        With lst_orders
            .lbl_main_2.Font = dsgn.fnt_lbl_main
            .bt_validate.Font = dsgn.fnt_bt_validate
            .dgv_list_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_6.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_7.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_8.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_9.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_10.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            ' The second grid's styling starts at column 2, so its column 1 keeps whatever default
            ' it already had.
            .dgv_list_2_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_2_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_2_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_2_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            ' The three amount labels take fnt_dgv_regular. The matching *_txt labels below copy
            ' the fonts of columns 8, 9 and 10, so they must sit after those column lines.
            .lbl_total.Font = dsgn.fnt_dgv_regular
            .lbl_costs.Font = .lbl_total.Font
            .lbl_margin.Font = .lbl_total.Font
            ' Worked through: dgv_list_col_8 was given fnt_dgv_bold above, so lbl_total_txt
            ' becomes fnt_dgv_bold. If that column line were switched to regular, this label would
            ' follow on the next call.
            .lbl_total_txt.Font = .dgv_list_col_8.DefaultCellStyle.Font
            .lbl_costs_txt.Font = .dgv_list_col_9.DefaultCellStyle.Font
            .lbl_margin_txt.Font = .dgv_list_col_10.DefaultCellStyle.Font
        End With

    End Sub

    ''' <summary>
    ''' Tab sweep, then a long run of named overrides covering amounts, currency fields, print
    ''' language, profile and account controls, and section labels.
    ''' </summary>
    Friend Sub sub_fonts_invoices()

        Dim ctp, ctc As Control

        With frm_invoices
            For Each ctp In .tbc_1.Controls
                If TypeOf ctp Is System.Windows.Forms.TabPage Then
                    For Each ctc In ctp.Controls
                        If TypeOf ctc Is System.Windows.Forms.Label Then
                            ctc.Font = dsgn.fnt_lbl
                        End If
                        If TypeOf ctc Is System.Windows.Forms.TextBox Then
                            ctc.Font = dsgn.fnt_txt_8_reg
                        End If
                    Next
                End If
            Next
            .txt_1.Font = dsgn.fnt_txt_1
            .rb_language_1.Font = dsgn.fnt_txt_7_reg
            .rb_language_2.Font = .rb_language_1.Font
            .lbl_id.Font = dsgn.fnt_lbl_id
            .txt_term.Font = dsgn.fnt_txt_8_reg
            .txt_paid.Font = dsgn.fnt_txt_8_bold
            .txt_totalht.Font = dsgn.fnt_txt_9_bold
            .txt_vat.Font = dsgn.fnt_txt_8_bold
            .txt_deposit.Font = dsgn.fnt_txt_8_bold
            .txt_totalttc.Font = dsgn.fnt_txt_9_bold
            .lbl_vat_rate.Font = dsgn.fnt_txt_8_bold
            ' cbx_vat copies lbl_vat_rate, so both end on fnt_txt_8_bold.
            .cbx_vat.Font = .lbl_vat_rate.Font
            .txt_totalht_cur.Font = dsgn.fnt_txt_8_reg
            .txt_vat_cur.Font = dsgn.fnt_txt_7_reg
            .txt_deposit_cur.Font = dsgn.fnt_txt_7_reg
            .txt_totalttc_cur.Font = dsgn.fnt_txt_8_reg
            ' lbl_emission is italic in the invoice Subs, whereas the purchase and estimate Subs
            ' give it fnt_txt_8_reg.
            .lbl_emission.Font = dsgn.fnt_txt_8_ital
            .lbl_cur_issued.Font = dsgn.fnt_txt_8_bold
            .lbx_order_nb.Font = dsgn.fnt_txt_8_bold
            .txt_client.Font = dsgn.fnt_txt_9_bold
            .lbl_detail_total.Font = dsgn.fnt_txt_8_bold
            .lbl_lng_print.Font = dsgn.fnt_txt_7_reg
            .lst_lng_print.Font = dsgn.fnt_txt_7_bold
            .lbl_profil.Font = dsgn.fnt_txt_7_reg
            .lst_profil.Font = dsgn.fnt_txt_6_reg
            .lbl_profil_txt.Font = dsgn.fnt_txt_6_reg
            ' The account trio copies the profile trio: lbl_account takes lbl_profil's
            ' fnt_txt_7_reg, while lst_acount and lbl_account_txt take lst_profil's and
            ' lbl_profil_txt's fnt_txt_6_reg.
            .lbl_account.Font = .lbl_profil.Font
            .lst_acount.Font = .lst_profil.Font
            .lbl_account_txt.Font = .lbl_profil_txt.Font
            .lbl_client.Font = dsgn.fnt_lbl_main
            .lbl_addr.Font = dsgn.fnt_lbl_main
            .lbl_faddr.Font = dsgn.fnt_lbl_main
            .lbl_invoice_main.Font = dsgn.fnt_lbl_main
            .lbl_note.Font = dsgn.fnt_lbl_main
            .txt_note.Font = dsgn.fnt_txt_8_reg
        End With

    End Sub

    ''' <summary>
    ''' Sweeps twice, first over the form's direct children and then over those of pnl_c, because
    ''' the first loop does not go inside the panel. Both loops give labels fnt_lbl and text boxes
    ''' fnt_txt_8_reg.
    ''' </summary>
    Friend Sub sub_fonts_invoices_add()

        Dim ctc As Control

        For Each ctc In frm_invoices_add.Controls
            If TypeOf ctc Is System.Windows.Forms.Label Then
                ctc.Font = dsgn.fnt_lbl
            End If
            If TypeOf ctc Is System.Windows.Forms.TextBox Then
                ctc.Font = dsgn.fnt_txt_8_reg
            End If
        Next
        ' Without this second loop, labels and text boxes inside pnl_c would keep their previous
        ' fonts. Controls nested deeper than pnl_c are still not reached.
        For Each ctc In frm_invoices_add.pnl_c.Controls
            If TypeOf ctc Is System.Windows.Forms.Label Then
                ctc.Font = dsgn.fnt_lbl
            End If
            If TypeOf ctc Is System.Windows.Forms.TextBox Then
                ctc.Font = dsgn.fnt_txt_8_reg
            End If
        Next
        ' The With block starts only after both loops, so these four named settings override the
        ' sweeps.
        With frm_invoices_add
            .txt_1.Font = dsgn.fnt_txt_1
            .lst_vat.Font = dsgn.fnt_txt_8_reg
            .lst_term.Font = dsgn.fnt_txt_8_reg
            .lbl_free_txt.Font = dsgn.fnt_txt_7_ital
        End With

    End Sub

    ''' <summary>
    ''' Tab sweep, then overrides. Unlike sub_fonts_invoices, it sets lst_term, lst_vat, bt_cur and
    ''' lbl_free_txt, and it has no print-language pair and no *_txt labels.
    ''' </summary>
    Friend Sub sub_fonts_invoices_mdf()

        Dim ctp, ctc As Control

        With frm_invoices_mdf
            For Each ctp In .tbc_1.Controls
                If TypeOf ctp Is System.Windows.Forms.TabPage Then
                    For Each ctc In ctp.Controls
                        If TypeOf ctc Is System.Windows.Forms.Label Then
                            ctc.Font = dsgn.fnt_lbl
                        End If
                        If TypeOf ctc Is System.Windows.Forms.TextBox Then
                            ctc.Font = dsgn.fnt_txt_8_reg
                        End If
                    Next
                End If
            Next
            .txt_1.Font = dsgn.fnt_txt_1
            .rb_language_1.Font = dsgn.fnt_txt_7_reg
            .rb_language_2.Font = .rb_language_1.Font
            .lbl_info.Font = dsgn.fnt_txt_7_reg
            .lbl_profil.Font = dsgn.fnt_txt_7_reg
            .lst_profil.Font = dsgn.fnt_txt_6_reg
            ' lbl_account and lst_acount copy the profile label and list set on the two lines
            ' above.
            .lbl_account.Font = .lbl_profil.Font
            .lst_acount.Font = .lst_profil.Font
            .lbl_id.Font = dsgn.fnt_lbl_id
            .txt_term.Font = dsgn.fnt_txt_8_reg
            ' lst_term follows txt_term, so both end on fnt_txt_8_reg.
            .lst_term.Font = .txt_term.Font
            .lbl_free_txt.Font = dsgn.fnt_txt_7_ital
            .txt_paid.Font = dsgn.fnt_txt_8_bold
            .txt_totalht.Font = dsgn.fnt_txt_9_bold
            .txt_vat.Font = dsgn.fnt_txt_8_bold
            .txt_deposit.Font = dsgn.fnt_txt_8_bold
            .txt_totalttc.Font = dsgn.fnt_txt_9_bold
            .lbl_vat_data.Font = dsgn.fnt_txt_8_bold
            ' lst_vat follows lbl_vat_data, so both end on fnt_txt_8_bold.
            .lst_vat.Font = .lbl_vat_data.Font
            .txt_totalht_cur.Font = dsgn.fnt_txt_8_reg
            .txt_vat_cur.Font = dsgn.fnt_txt_7_reg
            .txt_deposit_cur.Font = dsgn.fnt_txt_7_reg
            .txt_totalttc_cur.Font = dsgn.fnt_txt_8_reg
            .lbl_emission.Font = dsgn.fnt_txt_8_ital
            .lbl_cur.Font = dsgn.fnt_txt_8_bold
            .bt_cur.Font = dsgn.fnt_txt_6_reg
            .lbx_order_nb.Font = dsgn.fnt_txt_8_bold
            .txt_client.Font = dsgn.fnt_txt_9_bold
            .lbl_detail_total.Font = dsgn.fnt_txt_8_bold
            .lbl_client.Font = dsgn.fnt_lbl_main
            .lbl_addr.Font = dsgn.fnt_lbl_main
            .lbl_faddr.Font = dsgn.fnt_lbl_main
            .lbl_invoice_main.Font = dsgn.fnt_lbl_main
            .lbl_note.Font = dsgn.fnt_lbl_main
            .txt_note.Font = dsgn.fnt_txt_8_reg
        End With

    End Sub

    ''' <summary>
    ''' Tab sweep, then overrides. Here the *_cur boxes take fnt_txt_9_reg and fnt_txt_8_reg,
    ''' instead of the fnt_txt_8_reg and fnt_txt_7_reg used by the other two invoice Subs. The
    ''' profile and account are shown in text boxes set to fnt_txt_6_reg.
    ''' </summary>
    Friend Sub sub_fonts_invoices_cst()

        Dim ctp, ctc As Control

        With frm_invoices_cst
            For Each ctp In .tbc_1.Controls
                If TypeOf ctp Is System.Windows.Forms.TabPage Then
                    For Each ctc In ctp.Controls
                        If TypeOf ctc Is System.Windows.Forms.Label Then
                            ctc.Font = dsgn.fnt_lbl
                        End If
                        If TypeOf ctc Is System.Windows.Forms.TextBox Then
                            ctc.Font = dsgn.fnt_txt_8_reg
                        End If
                    Next
                End If
            Next
            .txt_1.Font = dsgn.fnt_txt_1
            .rb_language_1.Font = dsgn.fnt_txt_7_reg
            .rb_language_2.Font = .rb_language_1.Font
            .lbl_lng_print.Font = dsgn.fnt_txt_7_reg
            .lst_lng_print.Font = dsgn.fnt_txt_7_bold
            .lbl_profil.Font = dsgn.fnt_txt_6_reg
            .txt_profil.Font = dsgn.fnt_txt_6_reg
            .lbl_account.Font = .lbl_profil.Font
            ' txt_acount follows txt_profil, and lbl_account follows lbl_profil one line earlier.
            .txt_acount.Font = .txt_profil.Font
            .lbl_id.Font = dsgn.fnt_lbl_id
            .txt_term.Font = dsgn.fnt_txt_8_reg
            .txt_paid.Font = dsgn.fnt_txt_8_bold
            .txt_totalht.Font = dsgn.fnt_txt_9_bold
            .txt_vat.Font = dsgn.fnt_txt_8_bold
            .txt_deposit.Font = dsgn.fnt_txt_8_bold
            .txt_totalttc.Font = dsgn.fnt_txt_9_bold
            .lbl_vat_data.Font = dsgn.fnt_txt_8_bold
            .txt_totalht_cur.Font = dsgn.fnt_txt_9_reg
            .txt_vat_cur.Font = dsgn.fnt_txt_8_reg
            .txt_deposit_cur.Font = dsgn.fnt_txt_8_reg
            .txt_totalttc_cur.Font = dsgn.fnt_txt_9_reg
            .lbl_emission.Font = dsgn.fnt_txt_8_ital
            .lbl_cur.Font = dsgn.fnt_txt_8_bold
            .lbx_order_nb.Font = dsgn.fnt_txt_8_bold
            .txt_client.Font = dsgn.fnt_txt_9_bold
            .lbl_detail_total.Font = dsgn.fnt_txt_8_bold
            .lbl_client.Font = dsgn.fnt_lbl_main
            .lbl_addr.Font = dsgn.fnt_lbl_main
            .lbl_faddr.Font = dsgn.fnt_lbl_main
            .lbl_invoice_main.Font = dsgn.fnt_lbl_main
            .lbl_note.Font = dsgn.fnt_lbl_main
            .txt_note.Font = dsgn.fnt_txt_8_reg
        End With

    End Sub

    ''' <summary>
    ''' Same layout as sub_fonts_orders_lst, but the first grid has eight styled columns and the
    ''' totals labels have different names.
    ''' </summary>
    Friend Sub sub_fonts_invoices_lst()

        With lst_invoices
            .lbl_main_2.Font = dsgn.fnt_lbl_main
            .bt_validate.Font = dsgn.fnt_bt_validate
            .dgv_list_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_6.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_7.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_8.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_2_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_2_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_2_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_2_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .lbl_totalht.Font = dsgn.fnt_dgv_regular
            .lbl_vat.Font = .lbl_totalht.Font
            .lbl_totalttc.Font = .lbl_totalht.Font
            ' Worked through: col_6 and col_7 are fnt_dgv_regular and col_8 is fnt_dgv_bold, so
            ' lbl_totalht_txt and lbl_vat_txt end regular while lbl_totalttc_txt ends bold.
            .lbl_totalht_txt.Font = .dgv_list_col_6.DefaultCellStyle.Font
            .lbl_vat_txt.Font = .dgv_list_col_7.DefaultCellStyle.Font
            .lbl_totalttc_txt.Font = .dgv_list_col_8.DefaultCellStyle.Font
        End With

    End Sub

    ''' <summary>
    ''' Every direct child of gbx_list gets fnt_rb_lst whatever its type. The two command buttons,
    ''' the selection list and grid columns 2 to 6 are then set; column 1 is not touched.
    ''' </summary>
    Friend Sub sub_fonts_invoicing()

        Dim ctc As Control

        With frm_invoicing
            For Each ctc In .gbx_list.Controls
                ctc.Font = dsgn.fnt_rb_lst
            Next
            .bt_separate.Font = dsgn.fnt_bt_cmd_txt
            .bt_global.Font = dsgn.fnt_bt_cmd_txt
            .lst_selection.Font = dsgn.fnt_lst_year
            .dgv_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_col_6.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
        End With

    End Sub

    ''' <summary>
    ''' Tab sweep, then overrides for frm_purchases. lbl_emission gets fnt_txt_8_reg here, whereas
    ''' the invoice Subs use fnt_txt_8_ital.
    ''' </summary>
    Friend Sub sub_fonts_purchases()

        Dim ctp, ctc As Control

        With frm_purchases
            For Each ctp In .tbc_1.Controls
                If TypeOf ctp Is System.Windows.Forms.TabPage Then
                    For Each ctc In ctp.Controls
                        If TypeOf ctc Is System.Windows.Forms.Label Then
                            ctc.Font = dsgn.fnt_lbl
                        End If
                        If TypeOf ctc Is System.Windows.Forms.TextBox Then
                            ctc.Font = dsgn.fnt_txt_8_reg
                        End If
                    Next
                End If
            Next
            .txt_1.Font = dsgn.fnt_txt_1
            .rb_language_1.Font = dsgn.fnt_txt_7_reg
            .rb_language_2.Font = .rb_language_1.Font
            .lbl_id.Font = dsgn.fnt_lbl_id
            .txt_paid.Font = dsgn.fnt_txt_8_bold
            .txt_totalht.Font = dsgn.fnt_txt_9_bold
            .txt_totalht_cur.Font = dsgn.fnt_txt_8_reg
            .lbl_emission.Font = dsgn.fnt_txt_8_reg
            .lbl_cur_issued.Font = dsgn.fnt_txt_8_bold
            .txt_supplier.Font = dsgn.fnt_txt_9_bold
            .lbl_detail_total.Font = dsgn.fnt_txt_8_bold
            ' lbx_mail is bold, matching the other purchase Subs.
            .lbx_mail.Font = dsgn.fnt_txt_8_bold
            .lbl_lng_print.Font = dsgn.fnt_txt_7_reg
            .lst_lng_print.Font = dsgn.fnt_txt_7_bold
            .lbl_profil.Font = dsgn.fnt_txt_7_reg
            .lst_profil.Font = dsgn.fnt_txt_6_reg
            .lbl_profil_txt.Font = dsgn.fnt_txt_6_reg
            .lbl_supplier_main.Font = dsgn.fnt_lbl_main
            .lbl_mail_main.Font = dsgn.fnt_lbl_main
            .lbl_detail_main.Font = dsgn.fnt_lbl_main
            .lbl_instructions_main.Font = dsgn.fnt_lbl_main
            .lbl_note_main.Font = dsgn.fnt_lbl_main
            .txt_instructions.Font = dsgn.fnt_txt_8_reg
            .txt_note.Font = dsgn.fnt_txt_8_reg
        End With

    End Sub

    ''' <summary>
    ''' Sweeps only the form's direct children, so anything inside a panel or tab is missed. It then
    ''' sets txt_1 and the two selection lists.
    ''' </summary>
    Friend Sub sub_fonts_purchases_add()

        Dim ctc As Control

        With frm_purchases_add
            For Each ctc In .Controls
                If TypeOf ctc Is System.Windows.Forms.Label Then
                    ctc.Font = dsgn.fnt_lbl
                End If
                If TypeOf ctc Is System.Windows.Forms.TextBox Then
                    ctc.Font = dsgn.fnt_txt_8_reg
                End If
            Next
            .txt_1.Font = dsgn.fnt_txt_1
            ' Both lists take fnt_lst_selection, so they look like the combo boxes in
            ' sub_fonts_cur.
            .lst_orders.Font = dsgn.fnt_lst_selection
            .lst_suppliers.Font = dsgn.fnt_lst_selection
        End With

    End Sub

    ''' <summary>
    ''' Tab sweep, then overrides. Unlike sub_fonts_purchases, lbl_profil and lst_profil both take
    ''' fnt_txt_6_reg, lst_suppliers and bt_cur are set, and there is no print-language pair.
    ''' </summary>
    Friend Sub sub_fonts_purchases_mdf()

        Dim ctp, ctc As Control

        With frm_purchases_mdf
            For Each ctp In .tbc_1.Controls
                If TypeOf ctp Is System.Windows.Forms.TabPage Then
                    For Each ctc In ctp.Controls
                        If TypeOf ctc Is System.Windows.Forms.Label Then
                            ctc.Font = dsgn.fnt_lbl
                        End If
                        If TypeOf ctc Is System.Windows.Forms.TextBox Then
                            ctc.Font = dsgn.fnt_txt_8_reg
                        End If
                    Next
                End If
            Next
            .txt_1.Font = dsgn.fnt_txt_1
            .rb_language_1.Font = dsgn.fnt_txt_7_reg
            .rb_language_2.Font = .rb_language_1.Font
            .lbl_info.Font = dsgn.fnt_txt_7_reg
            .lbl_id.Font = dsgn.fnt_lbl_id
            .txt_paid.Font = dsgn.fnt_txt_8_bold
            .txt_totalht.Font = dsgn.fnt_txt_9_bold
            .txt_totalht_cur.Font = dsgn.fnt_txt_8_reg
            .lbl_emission.Font = dsgn.fnt_txt_8_reg
            .lbl_cur_issued.Font = dsgn.fnt_txt_8_bold
            .bt_cur.Font = dsgn.fnt_txt_6_reg
            .txt_supplier.Font = dsgn.fnt_txt_9_bold
            .lst_suppliers.Font = dsgn.fnt_txt_9_bold
            .lbl_detail_total.Font = dsgn.fnt_txt_8_bold
            .lbx_mail.Font = dsgn.fnt_txt_8_bold
            .lbl_profil.Font = dsgn.fnt_txt_6_reg
            .lst_profil.Font = dsgn.fnt_txt_6_reg
            .lbl_supplier_main.Font = dsgn.fnt_lbl_main
            .lbl_mail_main.Font = dsgn.fnt_lbl_main
            .lbl_detail_main.Font = dsgn.fnt_lbl_main
            .lbl_instructions_main.Font = dsgn.fnt_lbl_main
            .lbl_note_main.Font = dsgn.fnt_lbl_main
            .txt_instructions.Font = dsgn.fnt_txt_8_reg
            .txt_note.Font = dsgn.fnt_txt_8_reg
        End With

    End Sub

    ''' <summary>
    ''' Tab sweep, then overrides. The profile is shown in txt_profil with fnt_txt_6_reg, next to
    ''' the print-language label and list.
    ''' </summary>
    Friend Sub sub_fonts_purchases_cst()

        Dim ctp, ctc As Control

        With frm_purchases_cst
            For Each ctp In .tbc_1.Controls
                If TypeOf ctp Is System.Windows.Forms.TabPage Then
                    For Each ctc In ctp.Controls
                        If TypeOf ctc Is System.Windows.Forms.Label Then
                            ctc.Font = dsgn.fnt_lbl
                        End If
                        If TypeOf ctc Is System.Windows.Forms.TextBox Then
                            ctc.Font = dsgn.fnt_txt_8_reg
                        End If
                    Next
                End If
            Next
            .txt_1.Font = dsgn.fnt_txt_1
            .rb_language_1.Font = dsgn.fnt_txt_7_reg
            .rb_language_2.Font = .rb_language_1.Font
            .lbl_lng_print.Font = dsgn.fnt_txt_7_reg
            .lst_lng_print.Font = dsgn.fnt_txt_7_bold
            .lbl_profil.Font = dsgn.fnt_txt_6_reg
            .txt_profil.Font = dsgn.fnt_txt_6_reg
            .lbl_id.Font = dsgn.fnt_lbl_id
            .txt_paid.Font = dsgn.fnt_txt_8_bold
            .txt_totalht.Font = dsgn.fnt_txt_9_bold
            .txt_totalht_cur.Font = dsgn.fnt_txt_8_reg
            .lbl_emission.Font = dsgn.fnt_txt_8_reg
            .lbl_cur_issued.Font = dsgn.fnt_txt_8_bold
            .txt_supplier.Font = dsgn.fnt_txt_9_bold
            .lbl_detail_total.Font = dsgn.fnt_txt_8_bold
            .lbx_mail.Font = dsgn.fnt_txt_8_bold
            .lbl_supplier_main.Font = dsgn.fnt_lbl_main
            .lbl_mail_main.Font = dsgn.fnt_lbl_main
            .lbl_detail_main.Font = dsgn.fnt_lbl_main
            .lbl_instructions_main.Font = dsgn.fnt_lbl_main
            .lbl_note_main.Font = dsgn.fnt_lbl_main
            .txt_instructions.Font = dsgn.fnt_txt_8_reg
            .txt_note.Font = dsgn.fnt_txt_8_reg
        End With

    End Sub

    ''' <summary>
    ''' Styles three grids on lst_purchases. The second and third grids both start at column 2 and
    ''' follow the pattern regular, bold, regular, bold.
    ''' </summary>
    Friend Sub sub_fonts_purchases_lst()

        With lst_purchases
            .lbl_main_2.Font = dsgn.fnt_lbl_main
            .lbl_main_3.Font = dsgn.fnt_lbl_main
            ' Both validate buttons share fnt_bt_validate, the same font the order and invoice
            ' lists use.
            .bt_validate_2.Font = dsgn.fnt_bt_validate
            .bt_validate_3.Font = dsgn.fnt_bt_validate
            .dgv_list_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_6.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_7.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_8.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_2_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_2_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_2_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_2_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_3_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_3_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_3_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_3_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .lbl_total.Font = dsgn.fnt_dgv_regular
            ' lbl_total_txt takes col_8's font, fnt_dgv_bold, while lbl_total stays on
            ' fnt_dgv_regular.
            .lbl_total_txt.Font = .dgv_list_col_8.DefaultCellStyle.Font
        End With

    End Sub

    ''' <summary>
    ''' Tab sweep, then overrides for frm_estimates. bt_option gets fnt_bt_cmd_txt, the
    ''' command-button font used in sub_fonts_start.
    ''' </summary>
    Friend Sub sub_fonts_estimates()

        Dim ctp, ctc As Control

        With frm_estimates
            For Each ctp In .tbc_1.Controls
                If TypeOf ctp Is System.Windows.Forms.TabPage Then
                    For Each ctc In ctp.Controls
                        If TypeOf ctc Is System.Windows.Forms.Label Then
                            ctc.Font = dsgn.fnt_lbl
                        End If
                        If TypeOf ctc Is System.Windows.Forms.TextBox Then
                            ctc.Font = dsgn.fnt_txt_8_reg
                        End If
                    Next
                End If
            Next
            .txt_1.Font = dsgn.fnt_txt_1
            .bt_option.Font = dsgn.fnt_bt_cmd_txt
            .rb_language_1.Font = dsgn.fnt_txt_7_reg
            .rb_language_2.Font = .rb_language_1.Font
            .lbl_id.Font = dsgn.fnt_lbl_id
            .txt_totalht.Font = dsgn.fnt_txt_9_bold
            .txt_totalht_cur.Font = dsgn.fnt_txt_8_reg
            .lbl_emission.Font = dsgn.fnt_txt_8_reg
            .lbl_cur.Font = dsgn.fnt_txt_8_bold
            .txt_order_nb.Font = dsgn.fnt_txt_8_bold
            .txt_customer.Font = dsgn.fnt_txt_9_bold
            .txt_contact.Font = dsgn.fnt_txt_8_bold
            .lbl_detail_total.Font = dsgn.fnt_txt_8_bold
            .lbl_lng_print.Font = dsgn.fnt_txt_7_reg
            .lst_lng_print.Font = dsgn.fnt_txt_7_bold
            .lbl_profil.Font = dsgn.fnt_txt_7_reg
            .lst_profil.Font = dsgn.fnt_txt_6_reg
            .lbl_customer_main.Font = dsgn.fnt_lbl_main
            .lbl_contact_main.Font = dsgn.fnt_lbl_main
            .lbl_detail_main.Font = dsgn.fnt_lbl_main
            .lbl_note_main.Font = dsgn.fnt_lbl_main
            .txt_note.Font = dsgn.fnt_txt_8_reg
        End With

    End Sub

    ''' <summary>
    ''' Sweeps only the form's direct children rather than tab pages, then applies the named
    ''' overrides afterwards so that they win.
    ''' </summary>
    Friend Sub sub_fonts_estimates_add()

        Dim ctc As Control

        For Each ctc In frm_estimates_add.Controls
            If TypeOf ctc Is System.Windows.Forms.Label Then
                ctc.Font = dsgn.fnt_lbl
            End If
            If TypeOf ctc Is System.Windows.Forms.TextBox Then
                ctc.Font = dsgn.fnt_txt_8_reg
            End If
        Next
        With frm_estimates_add
            .rb_language_1.Font = dsgn.fnt_txt_7_reg
            .rb_language_2.Font = .rb_language_1.Font
            .lbl_id.Font = dsgn.fnt_lbl_id
            .txt_totalht.Font = dsgn.fnt_txt_9_bold
            .txt_order_nb.Font = dsgn.fnt_txt_8_bold
            .rb_registred.Font = dsgn.fnt_txt_7_reg
            .rb_notregistered.Font = .rb_registred.Font
            .txt_customer.Font = dsgn.fnt_txt_9_bold
            .txt_contact.Font = dsgn.fnt_txt_8_bold
            ' lst_customers copies txt_customer's fnt_txt_9_bold, set two lines earlier.
            .lst_customers.Font = .txt_customer.Font
            .lbl_detail_total.Font = dsgn.fnt_txt_8_bold
            .lbl_customer_main.Font = dsgn.fnt_lbl_main
            .lbl_contact_main.Font = dsgn.fnt_lbl_main
            .lbl_detail_main.Font = dsgn.fnt_lbl_main
            .lbl_note_main.Font = dsgn.fnt_lbl_main
            .txt_note.Font = dsgn.fnt_txt_8_reg
        End With

    End Sub

    ''' <summary>
    ''' Uses the same form-level sweep as sub_fonts_estimates_add. lst_profil here is fnt_txt_7_reg,
    ''' not the fnt_txt_6_reg used in sub_fonts_estimates.
    ''' </summary>
    Friend Sub sub_fonts_estimates_mdf()

        Dim ctc As Control

        For Each ctc In frm_estimates_mdf.Controls
            If TypeOf ctc Is System.Windows.Forms.Label Then
                ctc.Font = dsgn.fnt_lbl
            End If
            If TypeOf ctc Is System.Windows.Forms.TextBox Then
                ctc.Font = dsgn.fnt_txt_8_reg
            End If
        Next
        With frm_estimates_mdf
            .rb_language_1.Font = dsgn.fnt_txt_7_reg
            .rb_language_2.Font = .rb_language_1.Font
            .lbl_id.Font = dsgn.fnt_lbl_id
            .lbl_profil.Font = dsgn.fnt_txt_7_reg
            .lst_profil.Font = dsgn.fnt_txt_7_reg
            .txt_totalht.Font = dsgn.fnt_txt_9_bold
            .txt_totalht_cur.Font = dsgn.fnt_txt_8_reg
            .lbl_emission.Font = dsgn.fnt_txt_8_reg
            .bt_cur.Font = dsgn.fnt_txt_6_reg
            .txt_order_nb.Font = dsgn.fnt_txt_8_bold
            .txt_customer.Font = dsgn.fnt_txt_9_bold
            .txt_contact.Font = dsgn.fnt_txt_8_bold
            ' lst_customers copies txt_customer, set two lines above.
            .lst_customers.Font = .txt_customer.Font
            .lbl_detail_total.Font = dsgn.fnt_txt_8_bold
            .lbl_customer_main.Font = dsgn.fnt_lbl_main
            .lbl_contact_main.Font = dsgn.fnt_lbl_main
            .lbl_detail_main.Font = dsgn.fnt_lbl_main
            .lbl_note_main.Font = dsgn.fnt_lbl_main
            .txt_note.Font = dsgn.fnt_txt_8_reg
        End With


    End Sub

    ''' <summary>
    ''' Form-level sweep, then overrides, including the print-language pair that the add and mdf
    ''' variants do not set.
    ''' </summary>
    Friend Sub sub_fonts_estimates_cst()

        Dim ctc As Control

        For Each ctc In frm_estimates_cst.Controls
            If TypeOf ctc Is System.Windows.Forms.Label Then
                ctc.Font = dsgn.fnt_lbl
            End If
            If TypeOf ctc Is System.Windows.Forms.TextBox Then
                ctc.Font = dsgn.fnt_txt_8_reg
            End If
        Next
        With frm_estimates_cst
            .rb_language_1.Font = dsgn.fnt_txt_7_reg
            .rb_language_2.Font = .rb_language_1.Font
            .lbl_lng_print.Font = dsgn.fnt_txt_7_reg
            .lst_lng_print.Font = dsgn.fnt_txt_7_bold
            .lbl_id.Font = dsgn.fnt_lbl_id
            .txt_totalht.Font = dsgn.fnt_txt_9_bold
            .txt_totalht_cur.Font = dsgn.fnt_txt_8_reg
            .lbl_emission.Font = dsgn.fnt_txt_8_reg
            .lbl_cur.Font = dsgn.fnt_txt_8_bold
            .txt_order_nb.Font = dsgn.fnt_txt_8_bold
            .txt_customer.Font = dsgn.fnt_txt_9_bold
            .txt_contact.Font = dsgn.fnt_txt_8_bold
            .lbl_detail_total.Font = dsgn.fnt_txt_8_bold
            .lbl_customer_main.Font = dsgn.fnt_lbl_main
            .lbl_contact_main.Font = dsgn.fnt_lbl_main
            .lbl_detail_main.Font = dsgn.fnt_lbl_main
            .lbl_note_main.Font = dsgn.fnt_lbl_main
            .txt_note.Font = dsgn.fnt_txt_8_reg
        End With


    End Sub

    ''' <summary>
    ''' Sets six columns of lst_estimates and the totals labels. Columns 1, 3 and 6 are bold and the
    ''' rest are regular.
    ''' </summary>
    Friend Sub sub_fonts_estimates_lst()

        With lst_estimates
            .dgv_list_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_5.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_6.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .lbl_total.Font = dsgn.fnt_dgv_regular
            ' lbl_total_txt copies col_6's font, fnt_dgv_bold.
            .lbl_total_txt.Font = .dgv_list_col_6.DefaultCellStyle.Font
        End With

    End Sub

    ''' <summary>
    ''' Only buttons lying directly on tbc_1's pages are touched. Labels and other controls keep
    ''' their fonts, and nothing outside tbc_1 changes.
    ''' </summary>
    Friend Sub sub_fonts_utils_ca()

        Dim ctp, ctc As Control

        With frm_utils_ca
            For Each ctp In .tbc_1.Controls
                If TypeOf ctp Is System.Windows.Forms.TabPage Then
                    For Each ctc In ctp.Controls
                        If TypeOf ctc Is System.Windows.Forms.Button Then
                            ctc.Font = dsgn.fnt_bt_cmd_txt
                        End If
                    Next
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' Direct Button children get fnt_bt_cmd_txt and direct Labels get fnt_txt_7_reg. Five labels
    ''' are then overridden; for example, lbl_db_title ends on fnt_txt_1 rather than the swept
    ''' fnt_txt_7_reg.
    ''' </summary>
    Friend Sub sub_fonts_ut_db()

        Dim ctc As Control

        With frm_ut_db
            For Each ctc In .Controls
                If TypeOf ctc Is System.Windows.Forms.Button Then
                    ctc.Font = dsgn.fnt_bt_cmd_txt
                End If
                If TypeOf ctc Is System.Windows.Forms.Label Then
                    ctc.Font = dsgn.fnt_txt_7_reg
                End If
            Next
            .lbl_type.Font = dsgn.fnt_lbl_type
            .lbl_db_title.Font = dsgn.fnt_txt_1
            .lbl_db_save_auto.Font = dsgn.fnt_txt_8_reg
            .lbl_db_activated_pc.Font = dsgn.fnt_txt_8_bold
            .lbl_db_activated_cloud.Font = dsgn.fnt_txt_8_bold
        End With

    End Sub

    ''' <summary>
    ''' Direct buttons get fnt_bt_cmd_txt and direct labels get fnt_lbl. The five buttons named
    ''' after the loop are then moved to fnt_txt_7_reg, so those lines must stay below the loop.
    ''' </summary>
    Friend Sub sub_fonts_ut_appli()

        Dim ctc As Control

        With frm_ut_appli
            For Each ctc In .Controls
                If TypeOf ctc Is System.Windows.Forms.Button Then
                    ctc.Font = dsgn.fnt_bt_cmd_txt
                End If
                If TypeOf ctc Is System.Windows.Forms.Label Then
                    ctc.Font = dsgn.fnt_lbl
                End If
            Next
            .lbl_type.Font = dsgn.fnt_lbl_type
            .bt_reset.Font = dsgn.fnt_txt_7_reg
            .bt_default.Font = dsgn.fnt_txt_7_reg
            .bt_pw.Font = dsgn.fnt_txt_7_reg ' Mono (a host fault): a button's text taller than the button is not drawn at all; these three are 20 px high, as the password dialog's OK
            .bt_logo.Font = dsgn.fnt_txt_7_reg
            .bt_sign.Font = dsgn.fnt_txt_7_reg
            .txt_appli.Font = dsgn.fnt_txt_8_reg
            .lst_version.Font = dsgn.fnt_txt_8_reg
            ' lst_cur follows lst_version, so both end on fnt_txt_8_reg.
            .lst_cur.Font = .lst_version.Font
        End With

    End Sub

    ''' <summary>
    ''' Same button and label sweep as sub_fonts_ut_appli. Then all seven lists take fnt_txt_8_reg
    ''' through lst_corpnb, so lst_corpnb has to be set first.
    ''' </summary>
    Friend Sub sub_fonts_ut_appli_cfg()

        Dim ctc As Control

        With frm_ut_appli_cfg
            For Each ctc In .Controls
                If TypeOf ctc Is System.Windows.Forms.Button Then
                    ctc.Font = dsgn.fnt_bt_cmd_txt
                End If
                If TypeOf ctc Is System.Windows.Forms.Label Then
                    ctc.Font = dsgn.fnt_lbl
                End If
            Next
            .lbl_type.Font = dsgn.fnt_lbl_type
            .lst_corpnb.Font = dsgn.fnt_txt_8_reg
            .lst_vatnb.Font = .lst_corpnb.Font
            .lst_vat.Font = .lst_corpnb.Font
            .lst_vat_ex.Font = .lst_corpnb.Font
            .lst_term.Font = .lst_corpnb.Font
            .lst_profil.Font = .lst_corpnb.Font
            .lst_acount.Font = .lst_corpnb.Font
        End With

    End Sub

    ''' <summary>
    ''' Named assignments only. bt_preview copies bt_print and rb_month copies rb_quartly, and the
    ''' four grid columns are bold, regular, regular, bold.
    ''' </summary>
    Friend Sub sub_fonts_ut_vat()

        With frm_ut_vat
            .bt_print.Font = dsgn.fnt_bt_cmd_txt
            .bt_preview.Font = .bt_print.Font
            .lst_year.Font = dsgn.fnt_txt_8_reg
            .rb_quartly.Font = dsgn.fnt_txt_7_reg
            .rb_month.Font = .rb_quartly.Font
            .lbl_type.Font = dsgn.fnt_lbl_type
            .dgv_list_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
            .dgv_list_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
            .dgv_list_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
        End With

    End Sub

    ''' <summary>
    ''' Labels, text boxes and combo boxes lying directly on frm_ut_perso get fnt_txt_8_reg, and
    ''' four named controls are then overridden.
    ''' </summary>
    Friend Sub sub_fonts_ut_perso()

        Dim ctc As Control

        With frm_ut_perso
            For Each ctc In .Controls
                If TypeOf ctc Is System.Windows.Forms.Label Then
                    ctc.Font = dsgn.fnt_txt_8_reg
                End If
                If TypeOf ctc Is System.Windows.Forms.TextBox Then
                    ctc.Font = dsgn.fnt_txt_8_reg
                End If
                If TypeOf ctc Is System.Windows.Forms.ComboBox Then
                    ctc.Font = dsgn.fnt_txt_8_reg
                End If
            Next
            .lbl_type.Font = dsgn.fnt_lbl_type
            .lbl_profil.Font = dsgn.fnt_txt_8_bold
            .txt_profil.Font = dsgn.fnt_txt_8_bold
            .lbl_nb.Font = dsgn.fnt_txt_7_reg
            ' bt_add is not assigned anywhere in this Sub and the sweep has no Button test.
            ' bt_duplicate therefore takes whatever Font bt_add has at call time, whether set
            ' earlier or inherited from its parent.
            .bt_duplicate.Font = .bt_add.Font
        End With

    End Sub

    ''' <summary>
    ''' Same sweep and overrides as sub_fonts_ut_perso, without the bt_duplicate line.
    ''' </summary>
    Friend Sub sub_fonts_ut_perso_add()

        Dim ctc As Control

        With frm_ut_perso_add
            For Each ctc In .Controls
                If TypeOf ctc Is System.Windows.Forms.Label Then
                    ctc.Font = dsgn.fnt_txt_8_reg
                End If
                If TypeOf ctc Is System.Windows.Forms.TextBox Then
                    ctc.Font = dsgn.fnt_txt_8_reg
                End If
                If TypeOf ctc Is System.Windows.Forms.ComboBox Then
                    ctc.Font = dsgn.fnt_txt_8_reg
                End If
            Next
            .lbl_type.Font = dsgn.fnt_lbl_type
            .lbl_profil.Font = dsgn.fnt_txt_8_bold
            .txt_profil.Font = dsgn.fnt_txt_8_bold
            .lbl_nb.Font = dsgn.fnt_txt_7_reg
        End With

    End Sub

    ''' <summary>
    ''' Buttons here get fnt_txt_7_reg, not the fnt_bt_cmd_txt used by the other ut_ Subs, and combo
    ''' boxes get fnt_lst_selection.
    ''' </summary>
    Friend Sub sub_fonts_ut_present()

        Dim ctc As Control

        With frm_ut_present
            For Each ctc In .Controls
                If TypeOf ctc Is System.Windows.Forms.Label Then
                    ctc.Font = dsgn.fnt_txt_8_reg
                End If
                If TypeOf ctc Is System.Windows.Forms.Button Then
                    ctc.Font = dsgn.fnt_txt_7_reg
                End If
                If TypeOf ctc Is System.Windows.Forms.ComboBox Then
                    ctc.Font = dsgn.fnt_lst_selection
                End If
            Next
            .lbl_type.Font = dsgn.fnt_lbl_type
            .lbl_font.Font = dsgn.fnt_txt_8_bold
            .lbl_color.Font = dsgn.fnt_txt_8_bold
            .lbl_buttons.Font = dsgn.fnt_txt_8_bold
            ' Setting tbp_1's Font also changes the inherited font of its child controls that have
            ' no Font of their own. Those children are not reached by the form-level loop.
            .tbp_1.Font = dsgn.fnt_txt_8_bold
        End With

    End Sub

    ''' <summary>
    ''' Direct buttons, labels and text boxes are swept, and then lbl_type and lbl_info are
    ''' overridden, with lbl_info becoming italic.
    ''' </summary>
    Friend Sub sub_fonts_ut_pwd()

        Dim ctc As Control

        With frm_ut_pwd
            For Each ctc In .Controls
                If TypeOf ctc Is System.Windows.Forms.Button Then
                    ctc.Font = dsgn.fnt_bt_cmd_txt
                End If
                If TypeOf ctc Is System.Windows.Forms.Label Then
                    ctc.Font = dsgn.fnt_lbl
                End If
                If TypeOf ctc Is System.Windows.Forms.TextBox Then
                    ctc.Font = dsgn.fnt_txt_8_reg
                End If
            Next
            .lbl_type.Font = dsgn.fnt_lbl_type
            .lbl_info.Font = dsgn.fnt_txt_8_ital
        End With

    End Sub

    ''' <summary>
    ''' Unlike most Subs here, the named controls come first and the sweep over tbl_help's direct
    ''' labels comes last. That order holds only while none of the named labels is a direct child of
    ''' tbl_help, since the loop would then replace its font with fnt_txt_8_reg.
    ''' </summary>
    Friend Sub sub_fonts_hlp()

        With frm_hlp
            .lbl_title.Font = dsgn.fnt_txt_10_reg
            .lbl_subtitle.Font = dsgn.fnt_txt_9_reg
            .lbl_info.Font = dsgn.fnt_txt_7_reg
            .bt_close.Font = dsgn.fnt_bt_cmd_txt
            ' A Dim inside the With block is allowed, and the variable's scope ends with the
            ' block.
            Dim ctc As Control
            For Each ctc In .tbl_help.Controls
                If TypeOf ctc Is System.Windows.Forms.Label Then
                    ctc.Font = dsgn.fnt_txt_8_reg
                End If
            Next
        End With

    End Sub

End Module
