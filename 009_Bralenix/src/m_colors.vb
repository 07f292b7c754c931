''' <summary>
''' Applies the colour scheme to the application's windows. Each Friend Sub targets one form or list
''' window and copies colours from the shared m_varsys.dsgn object onto its controls: ForeColor,
''' BackColor, grid column DefaultCellStyle, and in one case a button's flat border. The routines
''' take no arguments and return nothing. They read dsgn when they are called, so a control shows a
''' new dsgn colour only after its routine runs again. Many routines first loop over a container's
''' Controls by type and then assign named controls, and these later lines overwrite whatever the
''' loop put on the same control; several also pass panels to m_varsys.dsgn.sub_dsgn_pnl with the
''' mode "frm" or "adm".
''' </summary>
Module m_colors

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_start()

        ' Colours frm_start by mixing fixed framework colours with dsgn values. The form
        ' background is white whatever dsgn holds, while the bottom panel, the type label and the
        ' flag image follow dsgn.
        With frm_start
            .BackColor = Color.White
            .pnl_b.BackColor = m_varsys.dsgn.clr_pnl_b
            .lbl_type.ForeColor = m_varsys.dsgn.clr_type
            .lbl_appl.ForeColor = Color.DarkOrange
            .lbl_text.ForeColor = Color.DarkSlateBlue
            .lbl_hieronymus.ForeColor = Color.SlateGray
            ' lbl_patron takes the colour assigned to lbl_hieronymus on the line above, so the two
            ' always match. Color is a value type, so the value is copied at this point;
            ' recolouring lbl_hieronymus later will not reach lbl_patron unless this routine runs
            ' again.
            .lbl_patron.ForeColor = .lbl_hieronymus.ForeColor
            ' The flag image's background follows clr_fond rather than the white form background.
            ' If clr_fond differs from white, the image sits on a visible block of that colour.
            .img_flag.BackColor = m_varsys.dsgn.clr_fond
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_about()

        With frm_about
            .BackColor = m_varsys.dsgn.clr_tbp
            .lbl_subtitle.ForeColor = Color.DarkSlateBlue
            .lbl_version.ForeColor = Color.DarkGray
            .lbl_copyright.ForeColor = Color.DarkGray
            .lbl_contact.ForeColor = Color.Black
            ' clr_lbl_main_bg is the background of section headings in most other routines, but
            ' here it serves as a text colour. lbl_web and lbl_info copy it from lbl_mail, so all
            ' three follow this single line.
            .lbl_mail.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_web.ForeColor = .lbl_mail.ForeColor
            .lbl_info.ForeColor = .lbl_mail.ForeColor
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_rgst()

        ' Same pattern as the about window: a clr_tbp background, a fixed dark slate blue
        ' subtitle, and the heading-background colour reused as text for the status, user and
        ' licence lines.
        With frm_rgst
            .BackColor = m_varsys.dsgn.clr_tbp
            .lbl_subtitle.ForeColor = Color.DarkSlateBlue
            .lbl_rgst.ForeColor = Color.Black
            .lbl_status.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_user.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            ' Copies the colour assigned to lbl_user just above. Moved before that assignment, it
            ' would give lbl_licence lbl_user's previous colour instead.
            .lbl_licence.ForeColor = .lbl_user.ForeColor
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_rgst_main()

        ' Colours the registration main window. The three radio buttons share one colour by
        ' copying it from rb_buy, so changing the rb_buy line recolours all three.
        With frm_rgst_main
            .BackColor = m_varsys.dsgn.clr_tbp
            .lbl_subtitle.ForeColor = Color.DarkSlateBlue
            .lbl_version.ForeColor = Color.DarkGray
            .lbl_copyright.ForeColor = Color.DarkGray
            .lbl_pc.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_status.ForeColor = .lbl_pc.ForeColor
            .rb_buy.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .rb_activate.ForeColor = .rb_buy.ForeColor
            .rb_lcnc.ForeColor = .rb_buy.ForeColor
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_rgst_msg()

        ' sub_clr_rgst_msg and sub_clr_rgst_msg_pay assign identical values to identically named
        ' controls on two different forms. A change meant for both windows has to be made in both
        ' routines.
        With frm_rgst_msg
            .BackColor = m_varsys.dsgn.clr_tbp
            .lbl_subtitle.ForeColor = Color.DarkSlateBlue
            .lbl_version.ForeColor = Color.DarkGray
            .lbl_copyright.ForeColor = Color.DarkGray
            .lbl_info.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_rgst_msg_pay()

        ' Kept line for line the same as sub_clr_rgst_msg, only the target form differs.
        With frm_rgst_msg_pay
            .BackColor = m_varsys.dsgn.clr_tbp
            .lbl_subtitle.ForeColor = Color.DarkSlateBlue
            .lbl_version.ForeColor = Color.DarkGray
            .lbl_copyright.ForeColor = Color.DarkGray
            .lbl_info.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_customers()

        ' Colours the customer card view. Every control is set by name and nothing loops over the
        ' form's controls, so a label added to the form keeps its own colours until a line for it
        ' is added here.
        With frm_customers
            ' txt_1 gets only a text colour, while txt_2 gets both text and background. The same
            ' split appears in sub_clr_suppliers.
            .txt_1.ForeColor = m_varsys.dsgn.clr_txt_1_fr
            .txt_2.BackColor = m_varsys.dsgn.clr_txt_2_bg
            .txt_2.ForeColor = m_varsys.dsgn.clr_txt_2_fr
            ' The group box takes the panel colour clr_pnl_a. The two radio buttons inside it use
            ' clr_rb_pnl, which keeps them distinct from the clr_rb_lst colour given to radio
            ' buttons in the list and selection windows.
            .gb_customers.BackColor = m_varsys.dsgn.clr_pnl_a
            .rb_regular.ForeColor = m_varsys.dsgn.clr_rb_pnl
            .rb_occas.ForeColor = m_varsys.dsgn.clr_rb_pnl
            ' Six identification and status labels share clr_lbl_id as their text colour only;
            ' their backgrounds are left as they were.
            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_rdate.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_cbx_direct.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_status.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_txt_status.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_cbx_logo.ForeColor = m_varsys.dsgn.clr_lbl_id
            ' Each section heading (address, billing address, web, phones, mail, contacts, note,
            ' legal, bank) gets clr_lbl_main_bg as background and clr_lbl_main_fr as text. The
            ' same pair is repeated across the customer, supplier, order, invoice and estimate
            ' routines, so changing the look of all headings means changing those two dsgn values
            ' rather than these lines.
            .lbl_addr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_addr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_faddr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_faddr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_web.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_web.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_phone.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_phone.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_mobil.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mobil.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_fax.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_fax.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_mail.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mail.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_contacts.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_contacts.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_note.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_legal.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_legal.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_bank.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_bank.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            ' The web link label uses clr_txt_fr, the text colour of text boxes, rather than the
            ' heading pair, so it reads as field content.
            .lbl_link_web.ForeColor = m_varsys.dsgn.clr_txt_fr
            ' The address and billing-address number labels use clr_lbl_nb. Their legal and bank
            ' counterparts are set further down, after the panel calls.
            .lbl_addr_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb
            .lbl_faddr_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb
        End With

        ' Hands the four detail panels to sub_dsgn_pnl in "frm" mode. Of all the routines here,
        ' only sub_clr_orders_add passes "adm".
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_customers.pnl_addr, "frm")
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_customers.pnl_faddr, "frm")
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_customers.pnl_legal, "frm")
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_customers.pnl_bank, "frm")

        ' This block runs after the panel calls. If those calls set colours on txt_note or on the
        ' legal and bank number labels, the values written here replace them.
        With frm_customers
            .txt_note.BackColor = m_varsys.dsgn.clr_txt_bg
            .txt_note.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_legal_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb
            .lbl_bank_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_customers_cst()

        ' Mirrors sub_clr_customers for frm_customers_cst, without the txt_1 line, the group box
        ' or its radio buttons. The two routines are kept in step by hand, so a heading colour
        ' change must be made in both.
        With frm_customers_cst
            ' As in the editable forms' view counterpart, txt_2 gets the clr_txt_2 pair; txt_1 is
            ' left with whatever colours it already has.
            .txt_2.BackColor = m_varsys.dsgn.clr_txt_2_bg
            .txt_2.ForeColor = m_varsys.dsgn.clr_txt_2_fr
            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_rdate.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_cbx_direct.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_status.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_txt_status.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_cbx_logo.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_addr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_addr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_faddr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_faddr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_web.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_web.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_phone.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_phone.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_mobil.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mobil.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_fax.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_fax.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_mail.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mail.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_contacts.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_contacts.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_note.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_legal.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_legal.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_bank.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_bank.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_link_web.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_addr_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb
            .lbl_faddr_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb
        End With

        ' Same four panels and the same "frm" mode as the customer card.
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_customers_cst.pnl_addr, "frm")
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_customers_cst.pnl_faddr, "frm")
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_customers_cst.pnl_legal, "frm")
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_customers_cst.pnl_bank, "frm")

        ' As in sub_clr_customers, these lines follow the panel calls, so they are the last values
        ' written to these controls by this routine.
        With frm_customers_cst
            .txt_note.BackColor = m_varsys.dsgn.clr_txt_bg
            .txt_note.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_legal_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb
            .lbl_bank_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_customers_add()

        ' Walks only the form's direct children. Text boxes nested in panels, group boxes or tab
        ' pages are not reached by this loop and keep their current colours unless named below.
        For Each ctrl As Control In frm_customers_add.Controls
            'on passe les txt en couleur modif
            If TypeOf ctrl Is TextBox Then
                ' Only text boxes with TabStop set get the admin editing colours. A text box with
                ' TabStop False keeps its existing colours, so changing a box's TabStop in the
                ' form also changes how this routine colours it.
                If ctrl.TabStop Then
                    ctrl.BackColor = m_varsys.dsgn.clr_adm_txt_bg
                    ctrl.ForeColor = m_varsys.dsgn.clr_adm_txt_fr
                End If
            End If
        Next

        'on traite les cas particuliers
        With frm_customers_add
            ' txt_1 and txt_2 are set by name after the loop, so they get the admin colours even
            ' if they are not direct children or have TabStop off. txt_2 copies the values just
            ' given to txt_1.
            .txt_1.ForeColor = m_varsys.dsgn.clr_adm_txt_fr
            .txt_1.BackColor = m_varsys.dsgn.clr_adm_txt_bg

            .txt_2.ForeColor = .txt_1.ForeColor
            .txt_2.BackColor = .txt_1.BackColor

            ' txt_rdate and txt_link_web receive only the admin background. Their text colour
            ' stays whatever it was, unlike txt_status, which gets both.
            .txt_rdate.BackColor = m_varsys.dsgn.clr_adm_txt_bg
            .txt_link_web.BackColor = m_varsys.dsgn.clr_adm_txt_bg


            .txt_status.BackColor = m_varsys.dsgn.clr_adm_txt_bg
            .txt_status.ForeColor = m_varsys.dsgn.clr_adm_txt_fr

            ' In the edit windows the radio buttons use clr_lbl_id, whereas sub_clr_customers
            ' gives the same-named controls on the view form clr_rb_pnl.
            .rb_regular.ForeColor = m_varsys.dsgn.clr_lbl_id
            .rb_occas.ForeColor = .rb_regular.ForeColor

            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_rdate.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_cbx_direct.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_status.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_txt_status.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_cbx_logo.ForeColor = m_varsys.dsgn.clr_lbl_id

            ' The heading pair is the same as on the view form, so the headings look identical
            ' whether the card is viewed or edited.
            .lbl_addr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_addr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_faddr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_faddr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_web.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_web.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_phone.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_phone.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_mobil.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mobil.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_fax.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_fax.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_mail.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mail.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_contacts.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_contacts.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_legal.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_legal.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_bank.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_bank.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            ' Unlike the view routines, nothing here colours the number labels or calls
            ' sub_dsgn_pnl, so those controls on this form keep whatever colours they already had.
            .lbl_link_web.ForeColor = m_varsys.dsgn.clr_txt_fr
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_customers_mdf()

        ' Same loop and same special cases as sub_clr_customers_add, applied to frm_customers_mdf.
        ' The two routines assign the same dsgn values to the same control names and must be
        ' changed together.
        For Each ctrl As Control In frm_customers_mdf.Controls
            'on passe les txt en couleur modif
            If TypeOf ctrl Is TextBox Then
                ' TabStop again decides which direct-child text boxes take the editable look.
                If ctrl.TabStop Then
                    ctrl.BackColor = m_varsys.dsgn.clr_adm_txt_bg
                    ctrl.ForeColor = m_varsys.dsgn.clr_adm_txt_fr
                End If
            End If
        Next

        'on traite les cas particuliers
        With frm_customers_mdf
            ' txt_1 is forced to the admin pair by name, and txt_2 copies it on the following
            ' lines.
            .txt_1.ForeColor = m_varsys.dsgn.clr_adm_txt_fr
            .txt_1.BackColor = m_varsys.dsgn.clr_adm_txt_bg

            .txt_2.ForeColor = .txt_1.ForeColor
            .txt_2.BackColor = .txt_1.BackColor


            .txt_rdate.BackColor = m_varsys.dsgn.clr_adm_txt_bg
            .txt_link_web.BackColor = m_varsys.dsgn.clr_adm_txt_bg

            .txt_status.BackColor = m_varsys.dsgn.clr_adm_txt_bg
            .txt_status.ForeColor = m_varsys.dsgn.clr_adm_txt_fr

            .rb_regular.ForeColor = m_varsys.dsgn.clr_lbl_id
            .rb_occas.ForeColor = .rb_regular.ForeColor

            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_rdate.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_cbx_direct.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_status.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_txt_status.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_cbx_logo.ForeColor = m_varsys.dsgn.clr_lbl_id

            .lbl_addr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_addr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_faddr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_faddr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_web.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_web.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_phone.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_phone.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_mobil.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mobil.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_fax.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_fax.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_mail.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mail.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_contacts.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_contacts.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_legal.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_legal.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_bank.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_bank.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_link_web.ForeColor = m_varsys.dsgn.clr_txt_fr
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_customers_lst()

        ' Sets only the default cell text colour of six grid columns on lst_customers: column 1
        ' uses clr_dgv_name, column 5 clr_dgv_number, and the rest clr_dgv_txt. DefaultCellStyle
        ' applies to cells without a style of their own, so a cell given an explicit style
        ' elsewhere keeps it.
        With lst_customers
            .dgv_list_col_1.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_name
            .dgv_list_col_2.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_3.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_4.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_5.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_number
            .dgv_list_col_6.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_cur()

        ' First pass over frm_cur's direct children. Labels get clr_lbl_main_bg as text colour,
        ' and buttons get the heading pair. Any other control is left untouched; both If tests run
        ' for every control, but no control is both a Label and a Button.
        For Each ctrl As Control In frm_cur.Controls
            'on gère les labels
            If TypeOf ctrl Is Label Then
                ctrl.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            End If

            'on gère les button
            If TypeOf ctrl Is Button Then
                ctrl.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
                ctrl.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            End If
        Next

        'on gère la liste des pays
        For Each ctrl As Control In frm_cur.pnl_c.Controls
            'on gère les button
            If TypeOf ctrl Is Button Then
                ' Buttons inside pnl_c are not direct children of the form, so the first loop
                ' never reaches them. This second loop gives them the command-button pair
                ' clr_bt_cmd_bg/clr_bt_cmd_fr instead of the heading pair.
                ctrl.ForeColor = m_varsys.dsgn.clr_bt_cmd_fr
                ctrl.BackColor = m_varsys.dsgn.clr_bt_cmd_bg
            End If
        Next

        'on gère les cas particuliers
        With frm_cur
            ' lbl_main_3 copies the background lbl_main_2 receives on this line, so both end up on
            ' clr_lbl_main_bg.
            .lbl_main_2.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_main_3.BackColor = .lbl_main_2.BackColor
            ' bt_ok is set to the heading pair by name. If it is a direct child, the first loop
            ' already gave it these values; if it sits in pnl_c, this line replaces the command
            ' colours the second loop gave it.
            .bt_ok.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .bt_ok.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_stats()

        ' Every label directly on frm_stats first becomes a heading, with clr_lbl_main_bg
        ' background and clr_lbl_main_fr text. The special cases below then undo that for the year
        ' labels. Labels inside tab pages or panels are not direct children and are not covered.
        For Each ctrl As Control In frm_stats.Controls
            'on gère les labels
            If TypeOf ctrl Is Label Then
                ctrl.BackColor = m_varsys.dsgn.clr_lbl_main_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            End If
        Next

        'gestion des cas particuliers
        With frm_stats
            ' lbl_ord_year takes the background of tbp_01, and its text colour switches to
            ' clr_lbl_main_bg, reversing the heading look the loop may have given it.
            ' lbl_ord_year_1 copies both values, so its two lines must stay after the lbl_ord_year
            ' lines.
            .lbl_ord_year.BackColor = .tbp_01.BackColor
            .lbl_ord_year.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_ord_year_1.BackColor = .lbl_ord_year.BackColor
            .lbl_ord_year_1.ForeColor = .lbl_ord_year.ForeColor

            ' Four radio buttons share clr_rb_lst, each copying it from rb_cust_1.
            .rb_cust_1.ForeColor = m_varsys.dsgn.clr_rb_lst
            .rb_cust_2.ForeColor = .rb_cust_1.ForeColor
            .rb_lng_s.ForeColor = .rb_cust_1.ForeColor
            .rb_lng_t.ForeColor = .rb_cust_1.ForeColor
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_suppliers()

        ' Supplier card view. It follows the customer card pattern, but has no billing-address
        ' heading and adds a services heading and a services grid.
        With frm_suppliers
            .txt_1.ForeColor = m_varsys.dsgn.clr_txt_1_fr
            .txt_2.BackColor = m_varsys.dsgn.clr_txt_2_bg
            .txt_2.ForeColor = m_varsys.dsgn.clr_txt_2_fr

            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_rdate.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_cbx_direct.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_status.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_txt_status.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_addr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_addr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_web.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_web.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_phone.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_phone.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_mobil.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mobil.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_fax.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_fax.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_mail.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mail.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_contacts.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_contacts.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_legal.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_legal.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_bank.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_bank.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_services.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_services.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_link_web.ForeColor = m_varsys.dsgn.clr_txt_fr
            ' Only the address number label is coloured here; the legal and bank ones follow the
            ' panel calls below.
            .lbl_addr_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb
        End With

        ' Three panels, address, legal and bank, all in "frm" mode.
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_suppliers.pnl_addr, "frm")
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_suppliers.pnl_legal, "frm")
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_suppliers.pnl_bank, "frm")

        With frm_suppliers
            'services
            .dgv_services_col_1.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_bold
            ' Columns 1, 2 and 12 of the services grid share clr_dgv_bold as their default cell
            ' text; the other columns keep whatever default the grid already has.
            .dgv_services_col_2.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_bold
            .dgv_services_col_12.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_bold

            ' txt_note gets the view text-box pair after the panel calls. If those calls set
            ' colours on it, these values replace them.
            .txt_note.BackColor = m_varsys.dsgn.clr_txt_bg
            .txt_note.ForeColor = m_varsys.dsgn.clr_txt_fr

            .lbl_legal_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb
            .lbl_bank_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_suppliers_add()

        ' Same TabStop-filtered loop as the customer edit forms, then named overrides. This
        ' supplier form has no txt_rdate, txt_link_web or radio-button lines.
        For Each ctrl As Control In frm_suppliers_add.Controls
            'on passe les txt en couleur modif
            If TypeOf ctrl Is TextBox Then
                If ctrl.TabStop Then
                    ctrl.BackColor = m_varsys.dsgn.clr_adm_txt_bg
                    ctrl.ForeColor = m_varsys.dsgn.clr_adm_txt_fr
                End If
            End If
        Next

        'on traite les cas particuliers
        With frm_suppliers_add
            ' txt_1 is forced to the admin pair whatever the loop did, and txt_2 copies it.
            .txt_1.ForeColor = m_varsys.dsgn.clr_adm_txt_fr
            .txt_1.BackColor = m_varsys.dsgn.clr_adm_txt_bg

            .txt_2.ForeColor = .txt_1.ForeColor
            .txt_2.BackColor = .txt_1.BackColor

            .txt_status.BackColor = m_varsys.dsgn.clr_adm_txt_bg
            .txt_status.ForeColor = m_varsys.dsgn.clr_adm_txt_fr

            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_rdate.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_cbx_direct.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_status.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_txt_status.ForeColor = m_varsys.dsgn.clr_lbl_id

            .lbl_addr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_addr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_web.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_web.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_phone.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_phone.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_mobil.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mobil.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_fax.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_fax.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_mail.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mail.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_contacts.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_contacts.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_legal.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_legal.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_bank.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_bank.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            ' The services heading gets the same pair as the other headings, matching the supplier
            ' view routines.
            .lbl_services.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_services.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_suppliers_mdf()

        ' Same as sub_clr_suppliers_add for frm_suppliers_mdf, plus the delete-service button at
        ' the end.
        For Each ctrl As Control In frm_suppliers_mdf.Controls
            'on passe les txt en couleur modif
            If TypeOf ctrl Is TextBox Then
                If ctrl.TabStop Then
                    ctrl.BackColor = m_varsys.dsgn.clr_adm_txt_bg
                    ctrl.ForeColor = m_varsys.dsgn.clr_adm_txt_fr
                End If
            End If
        Next

        'on traite les cas particuliers
        With frm_suppliers_mdf
            .txt_1.ForeColor = m_varsys.dsgn.clr_adm_txt_fr
            .txt_1.BackColor = m_varsys.dsgn.clr_adm_txt_bg

            .txt_2.ForeColor = .txt_1.ForeColor
            .txt_2.BackColor = .txt_1.BackColor

            .txt_status.BackColor = m_varsys.dsgn.clr_adm_txt_bg
            .txt_status.ForeColor = m_varsys.dsgn.clr_adm_txt_fr

            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_rdate.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_cbx_direct.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_status.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_txt_status.ForeColor = m_varsys.dsgn.clr_lbl_id

            .lbl_addr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_addr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_web.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_web.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_phone.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_phone.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_mobil.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mobil.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_fax.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_fax.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_mail.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mail.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_contacts.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_contacts.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_legal.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_legal.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_bank.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_bank.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_services.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_services.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            ' bt_dlt_srv copies the colours of bt_dlt_addr, which this routine never sets, so it
            ' takes whatever bt_dlt_addr has when this runs. Recolouring bt_dlt_addr elsewhere
            ' afterwards does not reach bt_dlt_srv until this routine runs again.
            .bt_dlt_srv.BackColor = .bt_dlt_addr.BackColor
            .bt_dlt_srv.ForeColor = .bt_dlt_addr.ForeColor
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_suppliers_cst()

        ' View-only supplier card. Unlike sub_clr_suppliers, the web link and address number label
        ' are set by two standalone statements between the panel calls and the final block, not
        ' inside the first With block; they end with the same colours.
        With frm_suppliers_cst
            .txt_2.BackColor = m_varsys.dsgn.clr_txt_2_bg
            .txt_2.ForeColor = m_varsys.dsgn.clr_txt_2_fr

            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_rdate.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_cbx_direct.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_status.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_txt_status.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_addr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_addr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_web.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_web.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_phone.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_phone.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_mobil.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mobil.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_fax.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_fax.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_mail.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mail.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_contacts.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_contacts.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_legal.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_legal.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_bank.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_bank.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_services.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_services.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
        End With

        ' Same three panels and mode as the supplier view.
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_suppliers_cst.pnl_addr, "frm")
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_suppliers_cst.pnl_legal, "frm")
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_suppliers_cst.pnl_bank, "frm")

        ' These two lines come after the panel calls, so they are the last values written to these
        ' labels here.
        frm_suppliers_cst.lbl_link_web.ForeColor = m_varsys.dsgn.clr_txt_fr
        frm_suppliers_cst.lbl_addr_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb

        With frm_suppliers_cst
            'services
            .dgv_services_col_1.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_bold
            .dgv_services_col_2.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_bold
            .dgv_services_col_12.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_bold

            .txt_note.BackColor = m_varsys.dsgn.clr_txt_bg
            .txt_note.ForeColor = m_varsys.dsgn.clr_txt_fr

            .lbl_legal_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb
            .lbl_bank_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_suppliers_sel()

        ' The selection group box has its own pair, clr_gbx_bg/clr_gbx_fr. bt_all copies the
        ' heading pair given to bt_research.
        With frm_suppliers_sel
            .gbx_selection.ForeColor = m_varsys.dsgn.clr_gbx_fr
            .gbx_selection.BackColor = m_varsys.dsgn.clr_gbx_bg

            .bt_research.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .bt_research.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .bt_all.BackColor = .bt_research.BackColor
            .bt_all.ForeColor = .bt_research.ForeColor

            'on gère les radio button
            For Each ctrl As Control In .gbx_selection.Controls
                ' No type test is made: every direct child of gbx_selection, of any control type,
                ' gets clr_rb_lst as its text colour.
                ctrl.ForeColor = m_varsys.dsgn.clr_rb_lst
            Next

            ' The source and target lists take clr_lbl_main_bg as text colour, and lst_l_target
            ' copies it from lst_l_source.
            .lst_l_source.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lst_l_target.ForeColor = .lst_l_source.ForeColor

            ' Only the first services column is coloured in this window.
            .dgv_services_col_1.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_bold
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_suppliers_lst()

        ' Same column mapping as sub_clr_customers_lst, applied to lst_suppliers.
        With lst_suppliers
            .dgv_list_col_1.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_name
            .dgv_list_col_2.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_3.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_4.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_5.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_number
            .dgv_list_col_6.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_mail()

        ' The mail window sets its own background and panels from clr_fond, clr_pnl_a and
        ' clr_pnl_b. Besides sub_clr_start, this is the only routine here that colours a pnl_b.
        With frm_mail
            .BackColor = m_varsys.dsgn.clr_fond
            .pnl_a.BackColor = m_varsys.dsgn.clr_pnl_a
            .pnl_b.BackColor = m_varsys.dsgn.clr_pnl_b

            ' The title, subtitle and type labels each have their own text colour over the shared
            ' clr_lbl_bg.
            .lbl_title.ForeColor = m_varsys.dsgn.clr_title
            .lbl_title.BackColor = m_varsys.dsgn.clr_lbl_bg

            .lbl_subtitle.ForeColor = m_varsys.dsgn.clr_subtitle
            .lbl_subtitle.BackColor = m_varsys.dsgn.clr_lbl_bg

            .lbl_type.ForeColor = m_varsys.dsgn.clr_type
            .lbl_type.BackColor = m_varsys.dsgn.clr_lbl_bg


            .lbl_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg

            ' lbl_main_1 only gets a background; its text colour is not set here.
            .lbl_main_1.BackColor = m_varsys.dsgn.clr_lbl_main_bg

            .lbl_addrbook.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_addrbook.BackColor = m_varsys.dsgn.clr_lbl_main_bg

            .lbl_info.ForeColor = m_varsys.dsgn.clr_lbl
            .lbl_info.BackColor = m_varsys.dsgn.clr_lbl_bg

            ' lbl_addr and lbl_subject use the heading background as text colour over clr_lbl_bg,
            ' and lbl_subject copies both values from lbl_addr.
            .lbl_addr.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_addr.BackColor = m_varsys.dsgn.clr_lbl_bg

            .lbl_subject.ForeColor = .lbl_addr.ForeColor
            .lbl_subject.BackColor = .lbl_addr.BackColor

            ' The customer/supplier radio buttons share clr_lbl_main_bg through the copy from
            ' rb_cust.
            .rb_cust.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .rb_supp.ForeColor = .rb_cust.ForeColor

            ' Names in column 1 and plain text in column 2 use the same grid colours as the
            ' customer and supplier lists.
            .dgv_list_col_1.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_name
            .dgv_list_col_2.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_msg_db()

        ' Two groups of three labels. lbl_2a to lbl_4a take clr_pnl_a, a panel colour, as text,
        ' and lbl_5a to lbl_7a take clr_lbl_main_bg; in each group the first label's value is
        ' copied to the other two.
        With frm_msg_db
            .lbl_2a.ForeColor = m_varsys.dsgn.clr_pnl_a
            .lbl_3a.ForeColor = .lbl_2a.ForeColor
            .lbl_4a.ForeColor = .lbl_2a.ForeColor

            .lbl_5a.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_6a.ForeColor = .lbl_5a.ForeColor
            .lbl_7a.ForeColor = .lbl_5a.ForeColor

        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_orders()


        ' Walks two levels: text boxes directly on frm_orders, and for each TabControl directly on
        ' the form, the direct children of each of its TabPages. Text boxes get the view pair
        ' clr_txt_bg/clr_txt_fr with no TabStop test, and grids inside tab pages get clr_tbp
        ' behind their cells.
        For Each ctrl As Control In frm_orders.Controls
            'on passe les txt en couleur normale
            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = m_varsys.dsgn.clr_txt_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_txt_fr
            End If

            ' Controls deeper than a tab page's direct children, such as a text box inside a panel
            ' on a tab page, are not reached. A TabControl inside a panel is not reached either,
            ' because only the form's direct children are tested.
            If TypeOf ctrl Is TabControl Then
                For Each ctrl_1 As Control In ctrl.Controls
                    If TypeOf ctrl_1 Is TabPage Then
                        For Each ctrl_2 As Control In ctrl_1.Controls
                            If TypeOf ctrl_2 Is TextBox Then
                                ctrl_2.BackColor = m_varsys.dsgn.clr_txt_bg
                                ctrl_2.ForeColor = m_varsys.dsgn.clr_txt_fr
                            End If

                            If TypeOf ctrl_2 Is DataGridView Then
                                ' ctrl_2 is typed as Control, which has no BackgroundColor.
                                ' Assigning it to a DataGridView variable gives access to that
                                ' property; the variable then refers to the grid on the tab page,
                                ' so the colour lands there.
                                Dim dgv As New DataGridView
                                dgv = ctrl_2
                                dgv.BackgroundColor = m_varsys.dsgn.clr_tbp
                            End If
                        Next
                    End If
                Next
            End If
        Next

        'on traite les cas particuliers
        With frm_orders
            ' txt_client copies the txt_1 text colour just set, so the two change together.
            .txt_1.ForeColor = m_varsys.dsgn.clr_txt_1_fr
            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            .txt_client.ForeColor = .txt_1.ForeColor
            ' The total, costs and margin boxes each have their own dsgn text colour. The same
            ' three values are reused for the matching boxes in the order add, modify and view
            ' routines.
            .txt_totalht.ForeColor = m_varsys.dsgn.clr_txt_totalht
            .txt_costs.ForeColor = m_varsys.dsgn.clr_txt_costs
            .txt_margin.ForeColor = m_varsys.dsgn.clr_txt_margin
            .txt_invoice_nb.ForeColor = m_varsys.dsgn.clr_txt_ref
            .lbl_detail_total.ForeColor = m_varsys.dsgn.clr_txt_total
            .lbl_detail_costs_total.ForeColor = m_varsys.dsgn.clr_txt_total

            ' bt_prch uses the grid header pair clr_dgv_header_bg/clr_dgv_header_fr, the only
            ' place in this module those two values are read.
            .bt_prch.BackColor = m_varsys.dsgn.clr_dgv_header_bg
            .bt_prch.ForeColor = m_varsys.dsgn.clr_dgv_header_fr

            .lbl_client.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_client.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_addr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_addr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_faddr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_faddr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_order_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_order_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_costs_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_costs_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_contacts.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_contacts.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
        End With

        ' Only the address and billing-address panels go through sub_dsgn_pnl here.
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_orders.pnl_addr, "frm")
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_orders.pnl_faddr, "frm")

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_orders_add()
        ' TabStop-filtered admin colours for direct-child text boxes, then named overrides. Unlike
        ' sub_clr_orders, tab pages are not walked here.
        For Each ctrl As Control In frm_orders_add.Controls
            'on passe les txt en couleur modif
            If TypeOf ctrl Is TextBox Then
                If ctrl.TabStop Then
                    ctrl.BackColor = m_varsys.dsgn.clr_adm_txt_bg
                    ctrl.ForeColor = m_varsys.dsgn.clr_adm_txt_fr
                End If
            End If
        Next

        'on traite les cas particuliers
        With frm_orders_add
            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            ' txt_1 is not set in this routine. txt_client takes whatever text colour txt_1 has at
            ' this point, from the loop above if txt_1 is a direct child with TabStop on,
            ' otherwise its existing value.
            .txt_client.ForeColor = .txt_1.ForeColor

            ' lst_customers copies txt_client's text and background. txt_client's background comes
            ' from the loop above when it qualifies, so the loop must run before this line for the
            ' list to match.
            .lst_customers.ForeColor = .txt_client.ForeColor
            .lst_customers.BackColor = .txt_client.BackColor

            ' lst_contacts sits on clr_tbp rather than the admin background.
            .lst_contacts.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lst_contacts.BackColor = m_varsys.dsgn.clr_tbp

            .bt_customer.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .bt_customer.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .rb_regular.ForeColor = m_varsys.dsgn.clr_lbl_id
            .rb_occas.ForeColor = .rb_regular.ForeColor
            ' The totals get the view background clr_txt_bg. If they passed the TabStop test,
            ' these lines replace the admin background the loop gave them, so they do not look
            ' editable.
            .txt_totalht.ForeColor = m_varsys.dsgn.clr_txt_totalht
            .txt_totalht.BackColor = m_varsys.dsgn.clr_txt_bg

            .txt_costs.ForeColor = m_varsys.dsgn.clr_txt_costs
            .txt_costs.BackColor = m_varsys.dsgn.clr_txt_bg

            .txt_margin.ForeColor = m_varsys.dsgn.clr_txt_margin
            .txt_margin.BackColor = m_varsys.dsgn.clr_txt_bg

            .txt_invoice_nb.ForeColor = m_varsys.dsgn.clr_txt_ref
            .lbl_detail_total.ForeColor = m_varsys.dsgn.clr_txt_total
            .lbl_detail_costs_total.ForeColor = m_varsys.dsgn.clr_txt_total

            .lbl_client.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_client.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_addr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_addr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_faddr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_faddr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_order_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_order_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_costs_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_costs_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_contacts.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_contacts.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_addr_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb
            .lbl_faddr_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb
        End With

        ' This routine alone passes the mode "adm" to sub_dsgn_pnl.
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_orders_add.pnl_addr, "adm")
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_orders_add.pnl_faddr, "adm")

        ' After the panel calls, every text box directly inside pnl_addr and pnl_faddr gets
        ' clr_tbp as background. Because these loops come second, this value wins over any
        ' background the calls set on those boxes; the form-level loop never touched them, since
        ' they are not direct children of the form.
        For Each ctrl As Control In frm_orders_add.pnl_addr.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = m_varsys.dsgn.clr_tbp
            End If
        Next

        For Each ctrl As Control In frm_orders_add.pnl_faddr.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = m_varsys.dsgn.clr_tbp
            End If
        Next

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_orders_mdf()
        ' Same as sub_clr_orders_add up to the headings. The panels go through sub_dsgn_pnl in
        ' "frm" mode and are not recoloured afterwards, and two delete buttons get the heading
        ' pair.
        For Each ctrl As Control In frm_orders_mdf.Controls
            'on passe les txt en couleur modif
            If TypeOf ctrl Is TextBox Then
                If ctrl.TabStop Then
                    ctrl.BackColor = m_varsys.dsgn.clr_adm_txt_bg
                    ctrl.ForeColor = m_varsys.dsgn.clr_adm_txt_fr
                End If
            End If
        Next

        'on traite les cas particuliers
        With frm_orders_mdf
            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            ' As in the add routine, txt_1 is not coloured here, so txt_client inherits whatever
            ' txt_1 has after the loop.
            .txt_client.ForeColor = .txt_1.ForeColor

            .lst_customers.ForeColor = .txt_client.ForeColor
            .lst_customers.BackColor = .txt_client.BackColor

            .lst_contacts.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lst_contacts.BackColor = m_varsys.dsgn.clr_tbp

            .bt_customer.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .bt_customer.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .rb_regular.ForeColor = m_varsys.dsgn.clr_lbl_id
            .rb_occas.ForeColor = .rb_regular.ForeColor

            ' The totals are moved back to the view background after the loop.
            .txt_totalht.ForeColor = m_varsys.dsgn.clr_txt_totalht
            .txt_totalht.BackColor = m_varsys.dsgn.clr_txt_bg

            .txt_costs.ForeColor = m_varsys.dsgn.clr_txt_costs
            .txt_costs.BackColor = m_varsys.dsgn.clr_txt_bg

            .txt_margin.ForeColor = m_varsys.dsgn.clr_txt_margin
            .txt_margin.BackColor = m_varsys.dsgn.clr_txt_bg

            .txt_invoice_nb.ForeColor = m_varsys.dsgn.clr_txt_ref
            .lbl_detail_total.ForeColor = m_varsys.dsgn.clr_txt_total
            .lbl_detail_costs_total.ForeColor = m_varsys.dsgn.clr_txt_total

            .lbl_client.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_client.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_addr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_addr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_faddr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_faddr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_order_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_order_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_costs_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_costs_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_contacts.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_contacts.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_addr_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb
            .lbl_faddr_nb.ForeColor = m_varsys.dsgn.clr_lbl_nb

            .bt_dlt.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .bt_dlt.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            ' bt_dlt_cst copies both colours just given to bt_dlt.
            .bt_dlt_cst.BackColor = .bt_dlt.BackColor
            .bt_dlt_cst.ForeColor = .bt_dlt.ForeColor
        End With

        Call m_varsys.dsgn.sub_dsgn_pnl(frm_orders_mdf.pnl_addr, "frm")
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_orders_mdf.pnl_faddr, "frm")

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_orders_cst()
        ' View-only order: every direct-child text box, whatever its TabStop, gets the view pair.
        ' Unlike sub_clr_orders, tab pages are not walked.
        For Each ctrl As Control In frm_orders_cst.Controls
            'on passe les txt en couleur normale
            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = m_varsys.dsgn.clr_txt_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_txt_fr
            End If
        Next

        'on traite les cas particuliers
        With frm_orders_cst
            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            .txt_client.ForeColor = .txt_1.ForeColor
            .txt_totalht.ForeColor = m_varsys.dsgn.clr_txt_totalht
            .txt_costs.ForeColor = m_varsys.dsgn.clr_txt_costs
            .txt_margin.ForeColor = m_varsys.dsgn.clr_txt_margin
            .txt_invoice_nb.ForeColor = m_varsys.dsgn.clr_txt_ref
            .lbl_detail_total.ForeColor = m_varsys.dsgn.clr_txt_total
            .lbl_detail_costs_total.ForeColor = m_varsys.dsgn.clr_txt_total

            .lbl_client.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_client.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_addr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_addr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_faddr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_faddr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_order_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_order_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_costs_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_costs_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_contacts.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_contacts.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
        End With

        ' Same two panels and mode as the order view.
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_orders_cst.pnl_addr, "frm")
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_orders_cst.pnl_faddr, "frm")

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_orders_lst()

        ' Column text colours for two grids on lst_orders, then the total, costs and margin labels
        ' and their value labels.
        With lst_orders
            .lbl_main_2.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_main_2.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .bt_validate.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .bt_validate.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .dgv_list_col_1.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_number
            .dgv_list_col_2.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_3.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_name
            .dgv_list_col_4.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_5.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_6.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_7.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_bold
            .dgv_list_col_8.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_9.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_cost
            .dgv_list_col_10.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_margin

            ' In the second grid, only columns 2 to 5 are coloured here; column 1 keeps its
            ' existing style.
            .dgv_list_2_col_2.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_2_col_3.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_number
            .dgv_list_2_col_4.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_name
            .dgv_list_2_col_5.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_sum

            .lbl_total.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_costs.ForeColor = .lbl_total.ForeColor
            .lbl_margin.ForeColor = .lbl_total.ForeColor

            ' The value labels copy grid columns 8, 9 and 10, so each figure is shown in its
            ' column's colour: with the mapping above, lbl_total_txt becomes clr_dgv_txt,
            ' lbl_costs_txt clr_dgv_cost, and lbl_margin_txt clr_dgv_margin. These lines read the
            ' styles set above and must stay after them.
            .lbl_total_txt.ForeColor = .dgv_list_col_8.DefaultCellStyle.ForeColor
            .lbl_costs_txt.ForeColor = .dgv_list_col_9.DefaultCellStyle.ForeColor
            .lbl_margin_txt.ForeColor = .dgv_list_col_10.DefaultCellStyle.ForeColor

        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_invoices()


        ' Same two-level walk as sub_clr_orders: direct-child text boxes, then text boxes and
        ' grids directly on each tab page of each direct-child TabControl.
        For Each ctrl As Control In frm_invoices.Controls
            'on passe les txt en couleur normale
            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = m_varsys.dsgn.clr_txt_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_txt_fr
            End If

            If TypeOf ctrl Is TabControl Then
                For Each ctrl_1 As Control In ctrl.Controls
                    If TypeOf ctrl_1 Is TabPage Then
                        For Each ctrl_2 As Control In ctrl_1.Controls
                            If TypeOf ctrl_2 Is TextBox Then
                                ctrl_2.BackColor = m_varsys.dsgn.clr_txt_bg
                                ctrl_2.ForeColor = m_varsys.dsgn.clr_txt_fr
                            End If

                            ' The grid's BackgroundColor is the area not covered by cells; cell
                            ' colours come from the grid's styles, not from this line.
                            If TypeOf ctrl_2 Is DataGridView Then
                                Dim dgv As New DataGridView
                                dgv = ctrl_2
                                dgv.BackgroundColor = m_varsys.dsgn.clr_tbp
                            End If
                        Next
                    End If
                Next
            End If
        Next

        'on traite les cas particuliers
        With frm_invoices

            ' txt_1's text colour is reused for txt_client below.
            .txt_1.ForeColor = m_varsys.dsgn.clr_txt_1_fr

            'langue de la lettre du devis
            .rb_language_1.ForeColor = m_varsys.dsgn.clr_txt_fr
            .rb_language_2.ForeColor = .rb_language_1.ForeColor

            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id

            ' The clr_lbl_main_bg given to lbl_lng_print is copied to lbl_profil and lbl_account,
            ' so those three labels change together.
            .lbl_lng_print.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lst_lng_print.ForeColor = m_varsys.dsgn.clr_txt_1_fr

            .lbl_profil.ForeColor = .lbl_lng_print.ForeColor
            .lst_profil.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_profil_txt.ForeColor = m_varsys.dsgn.clr_txt_fr

            .lbl_account.ForeColor = .lbl_lng_print.ForeColor
            .lst_acount.ForeColor = .lst_profil.ForeColor
            .lbl_account_txt.ForeColor = .lbl_profil_txt.ForeColor
            .txt_client.ForeColor = .txt_1.ForeColor

            .txt_totalht.ForeColor = m_varsys.dsgn.clr_txt_totalht
            .txt_vat.ForeColor = m_varsys.dsgn.clr_txt_costs
            .txt_deposit.ForeColor = m_varsys.dsgn.clr_txt_fr
            .txt_totalttc.ForeColor = m_varsys.dsgn.clr_txt_totalttc

            ' lbl_vat is not coloured in this routine, so lbl_vat_rate, and through it cbx_vat,
            ' take whatever lbl_vat already shows. cbx_vat's background matches tbp_01.
            .lbl_vat_rate.ForeColor = .lbl_vat.ForeColor
            .cbx_vat.ForeColor = .lbl_vat_rate.ForeColor
            .cbx_vat.BackColor = .tbp_01.BackColor

            .txt_totalht_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .txt_vat_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .txt_deposit_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .txt_totalttc_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_emission.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_cur_issued.ForeColor = m_varsys.dsgn.clr_txt_fr

            ' The order-number list box uses clr_txt_ref on clr_tbp, the same look as in the
            ' invoice modify and view routines.
            .lbx_order_nb.ForeColor = m_varsys.dsgn.clr_txt_ref
            .lbx_order_nb.BackColor = m_varsys.dsgn.clr_tbp
            .lbl_detail_total.ForeColor = m_varsys.dsgn.clr_txt_total


            .lbl_client.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_client.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_addr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_addr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_faddr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_faddr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_invoice_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_invoice_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
        End With

        ' Address panels go through sub_dsgn_pnl last, after all named assignments.
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_invoices.pnl_addr, "frm")
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_invoices.pnl_faddr, "frm")

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_invoices_add()

        ' Every direct-child text box and combo box gets the admin pair with no TabStop test, so
        ' boxes taken out of the tab order are coloured as editable too unless overridden below.
        For Each ctrl As Control In frm_invoices_add.Controls
            'on passe les txt en couleur modif
            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = m_varsys.dsgn.clr_adm_txt_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_adm_txt_fr
            End If

            If TypeOf ctrl Is ComboBox Then
                'on passe les cbx en couleur modif
                ctrl.BackColor = m_varsys.dsgn.clr_adm_txt_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_adm_txt_fr
            End If
        Next

        'on traite les cas particuliers
        frm_invoices_add.txt_1.BackColor = frm_invoices_add.BackColor
        ' txt_1 is taken out of the admin look after the loop: its background becomes the form's
        ' own and its text becomes clr_lbl_main_bg. Placed before the loop, these lines would be
        ' overwritten if txt_1 is a direct child.
        frm_invoices_add.txt_1.ForeColor = m_varsys.dsgn.clr_lbl_main_bg

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_invoices_mdf()
        ' TabStop-filtered admin colours, as in the other modify routines; combo boxes are not
        ' handled by the loop here.
        For Each ctrl As Control In frm_invoices_mdf.Controls
            'on passe les txt en couleur modif
            If TypeOf ctrl Is TextBox Then
                If ctrl.TabStop Then
                    ctrl.BackColor = m_varsys.dsgn.clr_adm_txt_bg
                    ctrl.ForeColor = m_varsys.dsgn.clr_adm_txt_fr
                End If
            End If
        Next

        'on traite les cas particuliers
        With frm_invoices_mdf
            ' txt_client gets the view background rather than the admin one; its text colour is
            ' copied from txt_1 a few lines further down.
            .txt_client.BackColor = m_varsys.dsgn.clr_txt_bg

            .rb_language_1.ForeColor = m_varsys.dsgn.clr_txt_fr
            .rb_language_2.ForeColor = .rb_language_1.ForeColor

            .lbl_info.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_profil.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lst_profil.ForeColor = m_varsys.dsgn.clr_txt_fr

            .lbl_account.ForeColor = .lbl_profil.ForeColor
            .lst_acount.ForeColor = .lst_profil.ForeColor

            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            .txt_client.ForeColor = .txt_1.ForeColor

            .txt_totalht.ForeColor = m_varsys.dsgn.clr_txt_totalht
            .txt_vat.ForeColor = m_varsys.dsgn.clr_txt_costs
            .txt_deposit.ForeColor = m_varsys.dsgn.clr_txt_fr
            .txt_totalttc.ForeColor = m_varsys.dsgn.clr_txt_totalttc

            ' As in the view routine, lbl_vat_data copies lbl_vat's existing colour. lst_vat and
            ' lst_term are given the admin pair by name because the loop only handles text boxes.
            .lbl_vat_data.ForeColor = .lbl_vat.ForeColor
            .lst_vat.BackColor = m_varsys.dsgn.clr_adm_txt_bg
            .lst_vat.ForeColor = m_varsys.dsgn.clr_adm_txt_fr

            .txt_totalht_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .txt_vat_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .txt_deposit_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .txt_totalttc_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_emission.ForeColor = m_varsys.dsgn.clr_txt_fr

            ' The currency label and its button follow the same pair as in the estimate and
            ' purchase modify routines.
            .lbl_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .bt_cur.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .bt_cur.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lst_term.BackColor = m_varsys.dsgn.clr_adm_txt_bg
            .lst_term.ForeColor = m_varsys.dsgn.clr_adm_txt_fr

            .lbx_order_nb.ForeColor = m_varsys.dsgn.clr_txt_ref
            .lbx_order_nb.BackColor = m_varsys.dsgn.clr_tbp
            .lbl_detail_total.ForeColor = m_varsys.dsgn.clr_txt_total

            .lbl_client.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_client.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_addr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_addr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_faddr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_faddr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_invoice_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_invoice_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
        End With

        Call m_varsys.dsgn.sub_dsgn_pnl(frm_invoices_mdf.pnl_addr, "frm")
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_invoices_mdf.pnl_faddr, "frm")

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_invoices_cst()
        ' View-only invoice: all direct-child text boxes get the view pair; tab pages are not
        ' walked.
        For Each ctrl As Control In frm_invoices_cst.Controls
            'on passe les txt en couleur normale
            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = m_varsys.dsgn.clr_txt_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_txt_fr
            End If
        Next

        'on traite les cas particuliers
        With frm_invoices_cst
            .rb_language_1.ForeColor = m_varsys.dsgn.clr_txt_fr
            .rb_language_2.ForeColor = .rb_language_1.ForeColor

            .lbl_lng_print.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lst_lng_print.ForeColor = m_varsys.dsgn.clr_txt_1_fr

            .lbl_profil.ForeColor = .lbl_lng_print.ForeColor
            ' txt_profil and txt_acount sit on clr_pnl_c. These named lines come after the loop,
            ' so they replace the view background the loop gave them if they are direct children.
            .txt_profil.ForeColor = m_varsys.dsgn.clr_txt_fr
            .txt_profil.BackColor = m_varsys.dsgn.clr_pnl_c
            .lbl_account.ForeColor = .lbl_profil.ForeColor

            .txt_acount.ForeColor = .txt_profil.ForeColor
            .txt_acount.BackColor = .txt_profil.BackColor
            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            .txt_client.ForeColor = .txt_1.ForeColor

            .txt_totalht.ForeColor = m_varsys.dsgn.clr_txt_totalht
            .txt_vat.ForeColor = m_varsys.dsgn.clr_txt_costs
            .txt_deposit.ForeColor = m_varsys.dsgn.clr_txt_fr
            .txt_totalttc.ForeColor = m_varsys.dsgn.clr_txt_totalttc

            .lbl_vat_data.ForeColor = .lbl_vat.ForeColor

            .txt_totalht_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .txt_vat_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .txt_deposit_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .txt_totalttc_cur.ForeColor = m_varsys.dsgn.clr_txt_fr

            .lbl_emission.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_cur.ForeColor = m_varsys.dsgn.clr_txt_fr

            .lbx_order_nb.ForeColor = m_varsys.dsgn.clr_txt_ref
            .lbx_order_nb.BackColor = m_varsys.dsgn.clr_tbp
            .lbl_detail_total.ForeColor = m_varsys.dsgn.clr_txt_total

            .lbl_client.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_client.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_addr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_addr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_faddr.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_faddr.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_invoice_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_invoice_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
        End With

        Call m_varsys.dsgn.sub_dsgn_pnl(frm_invoices_cst.pnl_addr, "frm")
        Call m_varsys.dsgn.sub_dsgn_pnl(frm_invoices_cst.pnl_faddr, "frm")

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_invoices_lst()

        ' Mirrors sub_clr_orders_lst. lbl_totalht_txt copies column 6 (clr_dgv_txt), lbl_vat_txt
        ' copies column 7 (clr_dgv_txt), and lbl_totalttc_txt copies column 8 (clr_dgv_sum); these
        ' copies must stay after the column lines.
        With lst_invoices
            .lbl_main_2.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_main_2.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .bt_validate.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .bt_validate.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .dgv_list_col_1.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_number
            .dgv_list_col_2.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_name
            .dgv_list_col_3.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_4.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_5.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_bold
            .dgv_list_col_6.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_7.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_8.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_sum

            .dgv_list_2_col_2.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_2_col_3.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_number
            .dgv_list_2_col_4.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_name
            .dgv_list_2_col_5.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_sum

            .lbl_totalht.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_vat.ForeColor = .lbl_totalht.ForeColor
            .lbl_totalttc.ForeColor = .lbl_totalht.ForeColor

            .lbl_totalht_txt.ForeColor = .dgv_list_col_6.DefaultCellStyle.ForeColor
            .lbl_vat_txt.ForeColor = .dgv_list_col_7.DefaultCellStyle.ForeColor
            .lbl_totalttc_txt.ForeColor = .dgv_list_col_8.DefaultCellStyle.ForeColor
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_invoicing()

        ' Both buttons share the heading pair, bt_global copying it from bt_separate.
        With frm_invoicing
            .bt_separate.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .bt_separate.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .bt_global.BackColor = .bt_separate.BackColor
            .bt_global.ForeColor = .bt_separate.ForeColor

            'on gère les radio button
            For Each ctrl As Control In .gbx_list.Controls
                ' No type test: every direct child of gbx_list, of any type, gets clr_rb_lst.
                ctrl.ForeColor = m_varsys.dsgn.clr_rb_lst
            Next


            ' lst_selection uses the year pair clr_year_bg/clr_year_fr. In the grid, column 1 gets
            ' no colour here and columns 2 to 6 do.
            .lst_selection.BackColor = m_varsys.dsgn.clr_year_bg
            .lst_selection.ForeColor = m_varsys.dsgn.clr_year_fr

            .dgv_col_2.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_number
            .dgv_col_3.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_name
            .dgv_col_4.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_col_5.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_col_6.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_sum
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_purchases()


        ' Same two-level walk over direct children and tab pages as the order and invoice views.
        For Each ctrl As Control In frm_purchases.Controls
            'on passe les txt en couleur normale
            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = m_varsys.dsgn.clr_txt_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_txt_fr
            End If

            If TypeOf ctrl Is TabControl Then
                For Each ctrl_1 As Control In ctrl.Controls
                    If TypeOf ctrl_1 Is TabPage Then
                        For Each ctrl_2 As Control In ctrl_1.Controls
                            If TypeOf ctrl_2 Is TextBox Then
                                ctrl_2.BackColor = m_varsys.dsgn.clr_txt_bg
                                ctrl_2.ForeColor = m_varsys.dsgn.clr_txt_fr
                            End If

                            If TypeOf ctrl_2 Is DataGridView Then
                                Dim dgv As New DataGridView
                                dgv = ctrl_2
                                dgv.BackgroundColor = m_varsys.dsgn.clr_tbp
                            End If
                        Next
                    End If
                Next
            End If
        Next

        'on traite les cas particuliers
        With frm_purchases

            .txt_1.ForeColor = m_varsys.dsgn.clr_txt_1_fr

            'langue de la lettre du devis
            .rb_language_1.ForeColor = m_varsys.dsgn.clr_txt_fr
            .rb_language_2.ForeColor = .rb_language_1.ForeColor

            .lbl_lng_print.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lst_lng_print.ForeColor = m_varsys.dsgn.clr_txt_1_fr

            .lbl_profil.ForeColor = .lbl_lng_print.ForeColor
            .lst_profil.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_profil_txt.ForeColor = m_varsys.dsgn.clr_txt_fr

            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            .txt_supplier.ForeColor = .txt_1.ForeColor
            .txt_totalht.ForeColor = m_varsys.dsgn.clr_txt_totalht
            .txt_totalht_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_emission.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_cur_issued.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_detail_total.ForeColor = m_varsys.dsgn.clr_txt_total

            ' lbx_mail uses its own text colour, clr_mail, which is read only in the three
            ' purchase routines that colour lbx_mail.
            .lbx_mail.BackColor = m_varsys.dsgn.clr_tbp
            .lbx_mail.ForeColor = m_varsys.dsgn.clr_mail

            'les labels titres
            .lbl_supplier_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_supplier_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_mail_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mail_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_detail_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_detail_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_instructions_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_instructions_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_purchases_add()
        ' Only the direct children of pnl_c are coloured; nothing else on frm_purchases_add is
        ' touched by this routine.
        For Each ctrl As Control In frm_purchases_add.pnl_c.Controls
            'on passe les txt en couleur modif
            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = m_varsys.dsgn.clr_adm_txt_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_adm_txt_fr
            End If

            If TypeOf ctrl Is ComboBox Then
                'on passe les cbx en couleur modif
                ctrl.BackColor = m_varsys.dsgn.clr_adm_txt_bg
                ' Combo boxes take clr_lbl_main_fr as text colour while text boxes take
                ' clr_adm_txt_fr, so the two kinds of field can differ in text colour on the same
                ' background.
                ctrl.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            End If
        Next
    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_purchases_mdf()
        ' TabStop-filtered admin colours for direct-child text boxes, then named overrides.
        For Each ctrl As Control In frm_purchases_mdf.Controls
            'on passe les txt en couleur modif
            If TypeOf ctrl Is TextBox Then
                If ctrl.TabStop Then
                    ctrl.BackColor = m_varsys.dsgn.clr_adm_txt_bg
                    ctrl.ForeColor = m_varsys.dsgn.clr_adm_txt_fr
                End If
            End If
        Next

        'on traite les cas particuliers
        With frm_purchases_mdf

            .rb_language_1.ForeColor = m_varsys.dsgn.clr_txt_fr
            .rb_language_2.ForeColor = .rb_language_1.ForeColor

            .lbl_info.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            .lbl_profil.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lst_profil.ForeColor = m_varsys.dsgn.clr_txt_fr

            .txt_supplier.ForeColor = .txt_1.ForeColor
            ' lst_suppliers copies both of txt_1's colours, which come from the loop above when
            ' txt_1 is a direct child with TabStop on, so the list matches the supplier box.
            .lst_suppliers.ForeColor = .txt_1.ForeColor
            .lst_suppliers.BackColor = .txt_1.BackColor

            .txt_totalht.ForeColor = m_varsys.dsgn.clr_txt_totalht

            .txt_totalht_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_emission.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_cur_issued.ForeColor = m_varsys.dsgn.clr_txt_fr
            .bt_cur.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .bt_cur.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
            .lbl_detail_total.ForeColor = m_varsys.dsgn.clr_txt_total

            .lbx_mail.BackColor = m_varsys.dsgn.clr_tbp
            .lbx_mail.ForeColor = m_varsys.dsgn.clr_mail

            'les labels titres
            .lbl_supplier_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_supplier_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_mail_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mail_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_detail_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_detail_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_instructions_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_instructions_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_purchases_cst()
        ' View-only purchase: all direct-child text boxes get the view pair without a TabStop
        ' test.
        For Each ctrl As Control In frm_purchases_cst.Controls
            'on passe les txt en couleur normale
            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = m_varsys.dsgn.clr_txt_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_txt_fr
            End If
        Next

        'on traite les cas particuliers
        With frm_purchases_cst
            .rb_language_1.ForeColor = m_varsys.dsgn.clr_txt_fr
            .rb_language_2.ForeColor = .rb_language_1.ForeColor

            .lbl_lng_print.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lst_lng_print.ForeColor = m_varsys.dsgn.clr_txt_1_fr

            .lbl_profil.ForeColor = .lbl_lng_print.ForeColor
            .txt_profil.ForeColor = m_varsys.dsgn.clr_txt_fr
            ' txt_profil sits on clr_pnl_c; set after the loop, this replaces the view background
            ' the loop may have given it.
            .txt_profil.BackColor = m_varsys.dsgn.clr_pnl_c

            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            .txt_supplier.ForeColor = .txt_1.ForeColor
            .txt_totalht.ForeColor = m_varsys.dsgn.clr_txt_totalht
            .txt_totalht_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_emission.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_cur_issued.ForeColor = m_varsys.dsgn.clr_txt_fr

            .lbl_detail_total.ForeColor = m_varsys.dsgn.clr_txt_total

            .lbx_mail.BackColor = m_varsys.dsgn.clr_tbp
            .lbx_mail.ForeColor = m_varsys.dsgn.clr_mail

            'les labels titres
            .lbl_supplier_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_supplier_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_mail_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_mail_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_detail_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_detail_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_instructions_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_instructions_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_purchases_lst()

        ' Three grids and two heading/validate pairs. Only lbl_total_txt is tied to a column,
        ' copying column 8's clr_dgv_bold, so it must stay after the column lines.
        With lst_purchases
            .lbl_main_2.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_main_2.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_main_3.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_main_3.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .bt_validate_2.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .bt_validate_2.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .bt_validate_3.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .bt_validate_3.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .dgv_list_col_1.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_number
            .dgv_list_col_2.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_name
            .dgv_list_col_3.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_4.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_5.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_6.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_7.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_8.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_bold

            .dgv_list_2_col_2.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_2_col_3.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_number
            .dgv_list_2_col_4.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_name
            .dgv_list_2_col_5.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_sum

            ' The third grid uses the same column mapping as the second.
            .dgv_list_3_col_2.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_3_col_3.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_number
            .dgv_list_3_col_4.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_name
            .dgv_list_3_col_5.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_sum

            .lbl_total.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_total_txt.ForeColor = .dgv_list_col_8.DefaultCellStyle.ForeColor

        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_estimates()

        ' Same two-level walk as the other document views: direct-child text boxes, then text
        ' boxes and grids on each tab page.
        For Each ctrl As Control In frm_estimates.Controls
            If TypeOf ctrl Is TextBox Then
                'on passe les txt en couleur normale
                ctrl.BackColor = m_varsys.dsgn.clr_txt_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_txt_fr
            End If

            If TypeOf ctrl Is TabControl Then
                For Each ctrl_1 As Control In ctrl.Controls
                    If TypeOf ctrl_1 Is TabPage Then
                        For Each ctrl_2 As Control In ctrl_1.Controls
                            If TypeOf ctrl_2 Is TextBox Then
                                ctrl_2.BackColor = m_varsys.dsgn.clr_txt_bg
                                ctrl_2.ForeColor = m_varsys.dsgn.clr_txt_fr
                            End If

                            If TypeOf ctrl_2 Is DataGridView Then
                                Dim dgv As New DataGridView
                                dgv = ctrl_2
                                dgv.BackgroundColor = m_varsys.dsgn.clr_tbp
                            End If
                        Next
                    End If
                Next
            End If
        Next

        With frm_estimates
            .txt_1.ForeColor = m_varsys.dsgn.clr_txt_1_fr

            'le bouton optionnel
            .bt_option.BackColor = Color.DarkOrange
            ' bt_option uses fixed framework colours, dark orange with dark blue text, so it does
            ' not follow any dsgn setting.
            .bt_option.ForeColor = Color.DarkBlue

            'langue de la lettre du devis
            .rb_language_1.ForeColor = m_varsys.dsgn.clr_txt_fr
            .rb_language_2.ForeColor = .rb_language_1.ForeColor

            .lbl_lng_print.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lst_lng_print.ForeColor = m_varsys.dsgn.clr_txt_1_fr

            .lbl_profil.ForeColor = .lbl_lng_print.ForeColor
            .lst_profil.ForeColor = m_varsys.dsgn.clr_txt_fr

            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            ' txt_customer and txt_contact both copy txt_1's text colour set at the top of this
            ' block.
            .txt_customer.ForeColor = .txt_1.ForeColor
            .txt_contact.ForeColor = .txt_1.ForeColor
            .txt_totalht.ForeColor = m_varsys.dsgn.clr_txt_totalht
            .txt_totalht_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_emission.ForeColor = m_varsys.dsgn.clr_txt_fr
            .txt_order_nb.ForeColor = m_varsys.dsgn.clr_txt_ref
            .lbl_detail_total.ForeColor = m_varsys.dsgn.clr_txt_total

            'les labels titres
            .lbl_customer_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_customer_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_contact_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_contact_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_detail_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_detail_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

        End With
    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_estimates_add()
        ' TabStop-filtered admin colours for direct-child text boxes, then named overrides.
        For Each ctrl As Control In frm_estimates_add.Controls
            'on passe les txt en couleur modif
            If TypeOf ctrl Is TextBox Then
                If ctrl.TabStop Then
                    ctrl.BackColor = m_varsys.dsgn.clr_adm_txt_bg
                    ctrl.ForeColor = m_varsys.dsgn.clr_adm_txt_fr
                End If
            End If
        Next

        'on traite les cas particuliers
        With frm_estimates_add
            'langue de la lettre du devis
            .rb_language_1.ForeColor = m_varsys.dsgn.clr_txt_fr
            .rb_language_2.ForeColor = .rb_language_1.ForeColor

            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id

            'radio button des clients
            .rb_registred.ForeColor = m_varsys.dsgn.clr_rb_lst
            ' The two customer-type radio buttons share clr_rb_lst, rb_notregistered copying it
            ' from rb_registred.
            .rb_notregistered.ForeColor = .rb_registred.ForeColor

            ' txt_1 is not set in this routine, so these boxes take whatever text colour txt_1 has
            ' after the loop.
            .txt_customer.ForeColor = .txt_1.ForeColor
            .txt_contact.ForeColor = .txt_1.ForeColor
            .txt_totalht.ForeColor = m_varsys.dsgn.clr_txt_totalht
            .txt_order_nb.ForeColor = m_varsys.dsgn.clr_txt_ref
            .lbl_detail_total.ForeColor = m_varsys.dsgn.clr_txt_total

            'les labels titres
            .lbl_customer_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_customer_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_contact_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_contact_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_detail_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_detail_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
        End With
    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_estimates_mdf()
        ' Same loop as the add routine for frm_estimates_mdf, plus currency controls.
        For Each ctrl As Control In frm_estimates_mdf.Controls
            'on passe les txt en couleur modif
            If TypeOf ctrl Is TextBox Then
                If ctrl.TabStop Then
                    ctrl.BackColor = m_varsys.dsgn.clr_adm_txt_bg
                    ctrl.ForeColor = m_varsys.dsgn.clr_adm_txt_fr
                End If
            End If
        Next

        'on traite les cas particuliers
        With frm_estimates_mdf
            'langue de la lettre du devis
            .rb_language_1.ForeColor = m_varsys.dsgn.clr_txt_fr
            .rb_language_2.ForeColor = .rb_language_1.ForeColor

            .lbl_profil.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lst_profil.ForeColor = m_varsys.dsgn.clr_txt_fr

            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id

            .txt_customer.ForeColor = .txt_1.ForeColor
            .txt_contact.ForeColor = .txt_1.ForeColor
            ' lst_customers copies only txt_customer's text colour, which itself came from txt_1;
            ' its background is not set here.
            .lst_customers.ForeColor = .txt_customer.ForeColor

            .txt_totalht.ForeColor = m_varsys.dsgn.clr_txt_totalht

            .txt_totalht_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_emission.ForeColor = m_varsys.dsgn.clr_txt_fr

            .lbl_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .bt_cur.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .bt_cur.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .txt_order_nb.ForeColor = m_varsys.dsgn.clr_txt_ref
            .lbl_detail_total.ForeColor = m_varsys.dsgn.clr_txt_total

            'les labels titres
            .lbl_customer_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_customer_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_contact_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_contact_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_detail_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_detail_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
        End With
    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_estimates_cst()
        ' View-only estimate: all direct-child text boxes get the view pair.
        For Each ctrl As Control In frm_estimates_cst.Controls
            'on passe les txt en couleur normale
            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = m_varsys.dsgn.clr_txt_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_txt_fr
            End If
        Next

        'on traite les cas particuliers
        With frm_estimates_cst
            'langue de la lettre du devis
            .rb_language_1.ForeColor = m_varsys.dsgn.clr_txt_fr
            .rb_language_2.ForeColor = .rb_language_1.ForeColor

            .lbl_lng_print.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lst_lng_print.ForeColor = m_varsys.dsgn.clr_txt_1_fr

            .lbl_id.ForeColor = m_varsys.dsgn.clr_lbl_id
            ' txt_1 is not coloured here; both boxes inherit its text colour after the loop.
            .txt_customer.ForeColor = .txt_1.ForeColor
            .txt_contact.ForeColor = .txt_1.ForeColor
            .txt_totalht.ForeColor = m_varsys.dsgn.clr_txt_totalht
            .txt_totalht_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_emission.ForeColor = m_varsys.dsgn.clr_txt_fr
            .lbl_cur.ForeColor = m_varsys.dsgn.clr_txt_fr
            .txt_order_nb.ForeColor = m_varsys.dsgn.clr_txt_ref
            .lbl_detail_total.ForeColor = m_varsys.dsgn.clr_txt_total

            'les labels titres
            .lbl_customer_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_customer_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_contact_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_contact_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_detail_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_detail_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_note_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_note_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
        End With
    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_estimates_lst()

        ' Column 6 is the only clr_dgv_bold column in this grid.
        With lst_estimates
            .dgv_list_col_1.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_number
            .dgv_list_col_2.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_3.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_name
            .dgv_list_col_4.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_5.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_txt
            .dgv_list_col_6.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_dgv_bold

            .lbl_total.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            ' lbl_total_txt copies column 6's clr_dgv_bold, so the total below matches that
            ' column.
            .lbl_total_txt.ForeColor = .dgv_list_col_6.DefaultCellStyle.ForeColor
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_utils_ca()

        ' Only buttons that are direct children of a tab page in tbc_1 get the command pair.
        ' Buttons elsewhere on frm_utils_ca keep their colours.
        With frm_utils_ca
            'cycle des tabpage
            For Each ctrl As Control In .tbc_1.Controls
                ' The type test skips anything in tbc_1.Controls that is not a TabPage.
                If TypeOf ctrl Is TabPage Then
                    For Each ctrl_1 As Control In ctrl.Controls
                        If TypeOf ctrl_1 Is Button Then
                            ctrl_1.BackColor = m_varsys.dsgn.clr_bt_cmd_bg
                            ctrl_1.ForeColor = m_varsys.dsgn.clr_bt_cmd_fr
                        End If

                    Next
                End If
            Next

            'on gère les cas particuliers
            .lbl_main_2.BackColor = .lbl_main.BackColor
            ' lbl_main_2 and lbl_main_3 copy lbl_main's background, which this routine does not
            ' set, so they follow whatever lbl_main already has.
            .lbl_main_3.BackColor = .lbl_main.BackColor

        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_ut_present()


        ' Same two-loop pattern as sub_clr_cur: labels and buttons directly on the form, then
        ' buttons inside pnl_c with the command pair.
        For Each ctrl As Control In frm_ut_present.Controls
            'on gère les labels
            If TypeOf ctrl Is Label Then
                ctrl.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            End If

            'on gère les button
            If TypeOf ctrl Is Button Then
                ctrl.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
                ctrl.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            End If
        Next

        'on gère la liste des pays
        For Each ctrl As Control In frm_ut_present.pnl_c.Controls
            'on gère les button
            If TypeOf ctrl Is Button Then
                ctrl.ForeColor = m_varsys.dsgn.clr_bt_cmd_fr
                ctrl.BackColor = m_varsys.dsgn.clr_bt_cmd_bg
            End If
        Next

        'on gère les cas particuliers
        With frm_ut_present
            ' Only the background of lbl_main_2 is set; its text colour stays as the first loop
            ' left it if it is a direct child.
            .lbl_main_2.BackColor = m_varsys.dsgn.clr_lbl_main_bg

            ' The tab page gets fixed black text on clr_tbp.
            .tbp_1.ForeColor = Color.Black
            .tbp_1.BackColor = m_varsys.dsgn.clr_tbp
        End With

    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_ut_pwd()

        ' Buttons get the command pair, labels get clr_lbl_main_bg text on clr_lbl_bg, and text
        ' boxes get a fixed white background with clr_txt_fr text.
        For Each ctrl As Control In frm_ut_pwd.Controls
            If TypeOf ctrl Is Button Then
                ctrl.BackColor = m_varsys.dsgn.clr_bt_cmd_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_bt_cmd_fr
            End If

            If TypeOf ctrl Is Label Then
                ctrl.BackColor = m_varsys.dsgn.clr_lbl_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            End If

            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = Color.White
                ctrl.ForeColor = m_varsys.dsgn.clr_txt_fr
            End If
        Next

        'on gère les cas particuliers
        With frm_ut_pwd
            ' bt_ok is then moved to the heading pair, replacing the command pair from the loop if
            ' it is a direct child. lbl_info is set again after the loop, with the same text
            ' colour labels already received.
            .bt_ok.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .bt_ok.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .lbl_info.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
        End With
    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_ut_db()

        ' Buttons get the command pair and labels get clr_lbl text on clr_lbl_bg.
        For Each ctrl As Control In frm_ut_db.Controls
            If TypeOf ctrl Is Button Then
                ctrl.ForeColor = m_varsys.dsgn.clr_bt_cmd_fr
                ctrl.BackColor = m_varsys.dsgn.clr_bt_cmd_bg
            End If

            If TypeOf ctrl Is Label Then
                ctrl.ForeColor = m_varsys.dsgn.clr_lbl
                ctrl.BackColor = m_varsys.dsgn.clr_lbl_bg
            End If
        Next

        'on gère les cas particuliers
        With frm_ut_db
            ' lbl_db_title and lbl_db_activated_pc override the loop's clr_lbl; clr_activated is
            ' read only here.
            .lbl_db_title.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .lbl_db_activated_pc.ForeColor = m_varsys.dsgn.clr_activated
            .lbl_main_2.BackColor = m_varsys.dsgn.clr_lbl_main_bg
        End With
    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_ut_appli()
        ' Buttons get the command pair; labels get clr_lbl_main_bg text on clr_lbl_bg.
        For Each ctrl As Control In frm_ut_appli.Controls
            If TypeOf ctrl Is Button Then
                ctrl.BackColor = m_varsys.dsgn.clr_bt_cmd_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_bt_cmd_fr
            End If

            If TypeOf ctrl Is Label Then
                ctrl.BackColor = m_varsys.dsgn.clr_lbl_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            End If
        Next

        'on gère les cas particuliers
        With frm_ut_appli
            ' bt_reset and bt_default move from the command pair the loop gave them to the heading
            ' pair.
            .bt_reset.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .bt_reset.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            .bt_default.BackColor = m_varsys.dsgn.clr_lbl_main_bg
            .bt_default.ForeColor = m_varsys.dsgn.clr_lbl_main_fr

            ' txt_appli and the two lists blend into the form's background. lst_cur copies
            ' lst_version's value, so both follow the form.
            .txt_appli.BackColor = .BackColor
            .txt_appli.ForeColor = m_varsys.dsgn.clr_txt_fr

            .lst_version.BackColor = .BackColor
            .lst_cur.BackColor = .lst_version.BackColor
        End With
    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_ut_appli_cfg()
        ' Same button and label loop as sub_clr_ut_appli.
        For Each ctrl As Control In frm_ut_appli_cfg.Controls
            If TypeOf ctrl Is Button Then
                ctrl.BackColor = m_varsys.dsgn.clr_bt_cmd_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_bt_cmd_fr
            End If

            If TypeOf ctrl Is Label Then
                ctrl.BackColor = m_varsys.dsgn.clr_lbl_bg
                ctrl.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            End If
        Next

        'on gère les cas particuliers
        With frm_ut_appli_cfg
            ' Seven lists take the form background by copying from lst_corpnb, which is set first
            ' from .BackColor; only that first line reads the form, and the rest depend on it
            ' coming first.
            .lst_corpnb.BackColor = .BackColor
            .lst_vatnb.BackColor = .lst_corpnb.BackColor
            .lst_vat.BackColor = .lst_corpnb.BackColor
            .lst_vat_ex.BackColor = .lst_corpnb.BackColor
            .lst_term.BackColor = .lst_corpnb.BackColor
            .lst_profil.BackColor = .lst_corpnb.BackColor
            .lst_acount.BackColor = .lst_corpnb.BackColor

        End With
    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_ut_vat()
        ' Everything here is set by name; no loop is used.
        With frm_ut_vat
            ' lst_year sits on the form's own background with clr_year_fr text, while
            ' sub_clr_invoicing gives its selection list clr_year_bg.
            .lst_year.BackColor = .BackColor
            .lst_year.ForeColor = m_varsys.dsgn.clr_year_fr

            .rb_quartly.ForeColor = m_varsys.dsgn.clr_rb_lst
            .rb_month.ForeColor = .rb_quartly.ForeColor

            .bt_print.BackColor = m_varsys.dsgn.clr_bt_cmd_bg
            .bt_print.ForeColor = m_varsys.dsgn.clr_bt_cmd_fr

            .bt_preview.BackColor = .bt_print.BackColor
            .bt_preview.ForeColor = .bt_print.ForeColor

            ' Only grid columns 1 and 4 get a text colour here, clr_lbl_main_bg.
            .dgv_list_col_1.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .dgv_list_col_4.DefaultCellStyle.ForeColor = m_varsys.dsgn.clr_lbl_main_bg

        End With
    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_ut_perso()

        ' Labels get clr_lbl_main_bg text. Text boxes and combo boxes get clr_txt_fr on the form's
        ' own background, so they appear flat against it.
        For Each ctrl As Control In frm_ut_perso.Controls

            'on gère les labels
            If TypeOf ctrl Is Label Then
                ctrl.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            End If

            If TypeOf ctrl Is TextBox Then
                ctrl.ForeColor = m_varsys.dsgn.clr_txt_fr
                ctrl.BackColor = frm_ut_perso.BackColor
            End If

            If TypeOf ctrl Is ComboBox Then
                ctrl.ForeColor = m_varsys.dsgn.clr_txt_fr
                ctrl.BackColor = frm_ut_perso.BackColor
            End If

        Next

        'on gère les cas particuliers
        With frm_ut_perso
            .lbl_nb.ForeColor = m_varsys.dsgn.clr_lbl_main_bg

            ' txt_profil overrides the loop's text colour with the label colour.
            .txt_profil.ForeColor = m_varsys.dsgn.clr_lbl_main_bg

            ' bt_duplicate is styled to match bt_add's FlatStyle, with a one-pixel border in its
            ' own text colour. The border colour is read from ForeColor after ForeColor is set, so
            ' these lines keep that order, and the FlatAppearance border is drawn only when the
            ' copied FlatStyle is Flat.
            .bt_duplicate.BackColor = .pnl_c.BackColor
            .bt_duplicate.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .bt_duplicate.FlatStyle = .bt_add.FlatStyle
            .bt_duplicate.FlatAppearance.BorderSize = 1
            .bt_duplicate.FlatAppearance.BorderColor = .bt_duplicate.ForeColor

        End With
    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_ut_perso_add()

        ' Same loop as sub_clr_ut_perso, with the add form's own background used for text and
        ' combo boxes.
        For Each ctrl As Control In frm_ut_perso_add.Controls

            'on gère les labels
            If TypeOf ctrl Is Label Then
                ctrl.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            End If

            If TypeOf ctrl Is TextBox Then
                ctrl.ForeColor = m_varsys.dsgn.clr_txt_fr
                ctrl.BackColor = frm_ut_perso_add.BackColor
            End If

            If TypeOf ctrl Is ComboBox Then
                ctrl.ForeColor = m_varsys.dsgn.clr_txt_fr
                ctrl.BackColor = frm_ut_perso_add.BackColor
            End If

        Next

        With frm_ut_perso_add
            ' lbl_nb repeats the colour the loop already gave labels; txt_profil overrides the
            ' loop's text colour.
            .lbl_nb.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
            .txt_profil.ForeColor = m_varsys.dsgn.clr_lbl_main_bg
        End With
    End Sub

    '*************************************************************************************************************************************
    '*************************************************************************************************************************************
    Friend Sub sub_clr_hlp()
        'on gère les couleurs qui nous intéressent
        With frm_hlp
            ' The help window reads HelpBackColor and HelpLabelColor, the only dsgn members used
            ' here without the clr_ prefix. pnl_c copies the form background set on this line.
            .BackColor = m_varsys.dsgn.HelpBackColor

            .pnl_a.BackColor = m_varsys.dsgn.clr_hlp_panel
            .pnl_c.BackColor = .BackColor

            ' tbl_help's background matches the background every child receives in the loop below.
            .tbl_help.BackColor = m_varsys.dsgn.clr_hlp_tbl

            .lbl_title.ForeColor = m_varsys.dsgn.clr_hlp_title
            .lbl_subtitle.ForeColor = m_varsys.dsgn.clr_hlp_title

            .lbl_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg

            .lbl_info.ForeColor = m_varsys.dsgn.clr_hlp_info
            .lbl_info.BackColor = m_varsys.dsgn.clr_lbl_bg

            .bt_close.BackColor = m_varsys.dsgn.clr_bt_cmd_bg
            .bt_close.ForeColor = m_varsys.dsgn.clr_bt_cmd_fr

            'on gère les équivalent table
            For Each ctrl As Control In .tbl_help.Controls
                ' Labels whose Name has fewer than 7 characters get HelpLabelColor. A label named
                ' lbl_a1 (6 characters) qualifies; one named lbl_a10 (7) falls into the Else
                ' branch with clr_hlp_txt, as does every non-label child of tbl_help. Renaming a
                ' label can therefore switch its colour.
                If TypeOf ctrl Is Label And ctrl.Name.Length < 7 Then
                    ctrl.ForeColor = m_varsys.dsgn.HelpLabelColor
                    ctrl.BackColor = m_varsys.dsgn.clr_hlp_tbl
                Else
                    ctrl.ForeColor = m_varsys.dsgn.clr_hlp_txt
                    ' Both branches set the same background, clr_hlp_tbl, so only the text colour
                    ' differs between them.
                    ctrl.BackColor = m_varsys.dsgn.clr_hlp_tbl
                End If
            Next

        End With

    End Sub

End Module
