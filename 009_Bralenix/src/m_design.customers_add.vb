' Lays out the customer-entry form: it hides controls that this layout does not show, drops the
' fifth tab page, and then places the controls on tab pages 01 to 04. Each control is positioned
' relative to txt_1, the size of tbc_1, or controls already placed. The grids are then handed to
' dsgn helpers, which take a width, the grid's column objects and gstr_lng. Pages 03 and 04 copy
' the bounds of the address labels on page 01, so page 01 has to be laid out first.
Partial Module m_design

    Friend Sub sub_dsgn_customers_add()
        Dim i_w As Integer
        With frm_customers_add
            ' Hiding a control leaves its Left and Top unchanged, so the hidden bt_close can still
            ' serve below as the position reference for bt_validate and bt_cancel.
            .h_pnl.Visible = False
            ' After this removal only tbp_01 to tbp_04 remain, and those are the only pages the
            ' rest of the method fills.
            .tbc_1.TabPages.Remove(.tbp_05)
            .lbl_main.Visible = False
            .lst_selection.Visible = False
            .bt_option.Visible = False
            .bt_print.Visible = False
            .bt_view.Visible = False
            .bt_close.Visible = False
            .gbx_list.Visible = False
            .lbl_rdate.Visible = False
            .lbl_txt_status.Visible = False
            .lbl_link_web.Visible = False
            '_____________________________________________________________________________________tbp_1
            .gb_customers.Parent = .tbp_01
            ' The group box sits 40 px above txt_1 at the same width; for example, txt_1.Top = 100
            ' gives Top = 60. A height of 30 leaves room for radio buttons placed at Y = 10.
            .gb_customers.Location = New Point(.txt_1.Left, .txt_1.Top - 40)
            .gb_customers.Width = .txt_1.Width
            .gb_customers.Height = 30
            .rb_regular.Location = New Point(7, 10)
            ' Each radio button gets 45% of the box width, and rb_occas starts at the midpoint.
            ' For a box width of 300, rb_regular spans X 7 to 142 (width 135) and rb_occas spans X
            ' 150 to 285.
            .rb_regular.Width = .gb_customers.Width * 0.45
            .rb_occas.Location = New Point(.gb_customers.Width * 0.5, .rb_regular.Top)
            .rb_occas.Width = .gb_customers.Width * 0.45
            '___________________________________________________________________________________panels
            dsgn.sub_dsgn_bt_c(.bt_validate)
            .bt_validate.Parent = .pnl_c
            .bt_validate.Location = New Point(.bt_close.Left, .bt_close.Top)
            dsgn.sub_dsgn_bt_c(.bt_cancel)
            .bt_cancel.Parent = .pnl_c
            ' bt_cancel is placed two button heights plus 10 px above the bottom of pnl_c; for
            ' example, pnl_c.Height = 500 and a button height of 30 give Top = 430.
            .bt_cancel.Location = New Point(.bt_close.Left, .pnl_c.Height - .bt_close.Height * 2 - 10)
            .lbl_id.Parent = .tbp_01
            ' lbl_id starts 145 px before the right edge of tbc_1 and is 115 px wide, so it ends
            ' 30 px short of that edge. The status controls below it step down in 15 px increments
            ' from Y = 5.
            .lbl_id.Location = New Point(.tbc_1.Width - 145, 5)
            .lbl_id.Width = 115
            .lbl_rdate.Parent = .tbp_01
            .lbl_rdate.Location = New Point(.lbl_id.Left, .lbl_id.Top + 15)
            .lbl_rdate.Width = .lbl_id.Width
            .txt_rdate.Parent = .tbp_01
            ' txt_rdate takes exactly the bounds of the hidden lbl_rdate. txt_status and
            ' txt_link_web later copy the positions of lbl_txt_status and lbl_link_web in the same
            ' way.
            .txt_rdate.Location = New Point(.lbl_rdate.Left, .lbl_rdate.Top)
            .txt_rdate.Width = .lbl_id.Width
            .cbx_direct.Parent = .tbp_01
            ' The checkbox is right-aligned with lbl_id: Left = lbl_id.Left + 115 - 24, so its
            ' right edge matches the right edge of lbl_id.
            .cbx_direct.Location = New Point(.lbl_id.Left + .lbl_id.Width - 24, .lbl_rdate.Top + 15)
            .cbx_direct.Width = 24
            .lbl_cbx_direct.Parent = .tbp_01
            .lbl_cbx_direct.Location = New Point(.lbl_id.Left, .cbx_direct.Top + 5)
            .lbl_cbx_direct.Width = .lbl_id.Width - 20
            .lbl_status.Parent = .tbp_01
            .lbl_status.Location = New Point(.lbl_id.Left, .cbx_direct.Top + 25)
            .lbl_status.Width = .lbl_id.Width
            .lbl_txt_status.Parent = .tbp_01
            .lbl_txt_status.Location = New Point(.lbl_id.Left, .lbl_status.Top + 15)
            .lbl_txt_status.Width = .lbl_id.Width
            .txt_status.Parent = .lbl_txt_status.Parent
            .txt_status.Location = New Point(.lbl_txt_status.Left, .lbl_txt_status.Top)
            .txt_status.Width = .lbl_txt_status.Width
            .txt_status.Height = .lbl_txt_status.Height - 20
            .cbx_logo.Parent = .tbp_01
            .cbx_logo.Location = New Point(.cbx_direct.Left, .lbl_txt_status.Top + 20)
            .cbx_logo.Width = 24
            .lbl_cbx_logo.Parent = .tbp_01
            ' Unlike lbl_cbx_direct, this label starts 20 px left of lbl_id and uses its full
            ' width.
            .lbl_cbx_logo.Location = New Point(.lbl_id.Left - 20, .cbx_logo.Top + 5)
            .lbl_cbx_logo.Width = .lbl_id.Width
            .lbl_addr.Parent = .tbp_01
            ' Page 01 is split into bands at 25%, 55% and 75% of the tbc_1 height; for a height of
            ' 400 these are Y = 100, 220 and 300. The width subtracts the left margin twice,
            ' giving equal margins on both sides.
            .lbl_addr.Location = New Point(.txt_1.Left, .tbc_1.Height * 0.25)
            .lbl_addr.Width = .tbp_01.Width - .lbl_addr.Left * 2
            .lbl_addr.Height = dsgn.int_lbl_main_h
            .lbl_faddr.Parent = .tbp_01
            .lbl_faddr.Location = New Point(.lbl_addr.Left, .tbc_1.Height * 0.55)
            .lbl_faddr.Width = .lbl_addr.Width
            .lbl_faddr.Height = .lbl_addr.Height
            .lbl_web.Parent = .tbp_01
            .lbl_web.Location = New Point(.lbl_addr.Left, .tbc_1.Height * 0.75)
            .lbl_web.Width = .txt_1.Width
            .lbl_web.Height = .lbl_addr.Height
            .lbl_link_web.Parent = .tbp_01
            .lbl_link_web.Location = New Point(.lbl_web.Left, .lbl_web.Top + 25)
            .lbl_link_web.Width = .lbl_web.Width
            .txt_link_web.Parent = .tbp_01
            .txt_link_web.Location = New Point(.lbl_link_web.Left, .lbl_link_web.Top)
            .txt_link_web.Width = .lbl_link_web.Width
            .dgv_addr.Parent = .tbp_01
            .dgv_addr.Location = New Point(.lbl_addr.Left, .lbl_addr.Top + .lbl_addr.Height)
            .dgv_addr.Width = .lbl_addr.Width
            ' The grid fills the space from under lbl_addr to 20 px above lbl_faddr. With the 400
            ' px example and int_lbl_main_h = 20, Top = 120 and Height = 220 - 120 - 20 = 80.
            .dgv_addr.Height = .lbl_faddr.Top - .dgv_addr.Top - 20
            .dgv_faddr.Parent = .tbp_01
            .dgv_faddr.Location = New Point(.lbl_faddr.Left, .lbl_faddr.Top + .lbl_faddr.Height)
            .dgv_faddr.Width = .lbl_faddr.Width
            ' This grid stops 10 px above lbl_web; in the same example, Top = 240 and Height = 300
            ' - 240 - 10 = 50.
            .dgv_faddr.Height = .lbl_web.Top - .dgv_faddr.Top - 10
            ' One width is used for both address grids because both grids copy lbl_addr.Width.
            i_w = .dgv_addr.Width
            dsgn.sub_dsgn_dgv_addr(.dgv_addr, i_w, .addr_1, .addr_2, .addr_pcode, .addr_city, .addr_country, gstr_lng)
            dsgn.sub_dsgn_dgv_addr(.dgv_faddr, i_w, .faddr_1, .faddr_2, .faddr_pcode, .faddr_city, .faddr_country, gstr_lng)
            '______________________________________________________________________________________________________________________________________
            .lbl_phone.Parent = .tbp_02
            ' Page 02 uses bands at 25%, 50% and 75% for phone, mobile and fax. The mail column
            ' starts at the horizontal midpoint of tbc_1, beside the phone band.
            .lbl_phone.Location = New Point(.txt_1.Left, .tbc_1.Height * 0.25)
            .lbl_phone.Width = 300
            .lbl_phone.Height = dsgn.int_lbl_main_h
            .lbl_mobil.Parent = .tbp_02
            .lbl_mobil.Location = New Point(.lbl_phone.Left, .tbc_1.Height * 0.5)
            .lbl_mobil.Width = .lbl_phone.Width
            .lbl_mobil.Height = .lbl_phone.Height
            .lbl_fax.Parent = .tbp_02
            .lbl_fax.Location = New Point(.lbl_phone.Left, .tbc_1.Height * 0.75)
            .lbl_fax.Width = .lbl_phone.Width
            .lbl_fax.Height = .lbl_phone.Height
            .lbl_mail.Parent = .tbp_02
            .lbl_mail.Location = New Point(.tbc_1.Width * 0.5, .lbl_phone.Top)
            .lbl_mail.Width = .lbl_phone.Width + 50
            .lbl_mail.Height = .lbl_phone.Height
            .dgv_phone.Parent = .tbp_02
            .dgv_phone.Location = New Point(.lbl_phone.Left, .lbl_phone.Top + .lbl_phone.Height)
            .dgv_phone.Width = .lbl_phone.Width
            ' The phone and mobile grids stretch to 5 px above the next label. The fax and mail
            ' grids instead take 15% and 50% of the tbp_01 height.
            .dgv_phone.Height = .lbl_mobil.Top - .dgv_phone.Top - 5
            .dgv_mobil.Parent = .tbp_02
            .dgv_mobil.Location = New Point(.dgv_phone.Left, .lbl_mobil.Top + .lbl_mobil.Height)
            .dgv_mobil.Width = .lbl_mobil.Width
            .dgv_mobil.Height = .lbl_fax.Top - .dgv_mobil.Top - 5
            .dgv_fax.Parent = .tbp_02
            .dgv_fax.Location = New Point(.dgv_phone.Left, .lbl_fax.Top + .lbl_fax.Height)
            .dgv_fax.Width = .lbl_fax.Width
            .dgv_fax.Height = .tbp_01.Height * 0.15
            .dgv_mail.Parent = .tbp_02
            .dgv_mail.Location = New Point(.lbl_mail.Left, .lbl_mail.Top + .lbl_mail.Height)
            .dgv_mail.Width = .lbl_mail.Width
            .dgv_mail.Height = .tbp_01.Height * 0.5
            ' i_w is reset for the three 300 px grids and then reset again to the mail width,
            ' which is 50 px wider. The string arguments tell the shared helper which mode and
            ' which contact kind each grid is for.
            i_w = .lbl_phone.Width
            dsgn.sub_dsgn_dgv_pfme(.dgv_phone, i_w, "add", "phone", .dgv_phone_col_1, .dgv_phone_col_2, gstr_lng)
            dsgn.sub_dsgn_dgv_pfme(.dgv_fax, i_w, "add", "fax", .dgv_fax_col_1, .dgv_fax_col_2, gstr_lng)
            dsgn.sub_dsgn_dgv_pfme(.dgv_mobil, i_w, "add", "mobil", .dgv_mobil_col_1, .dgv_mobil_col_2, gstr_lng)
            i_w = .lbl_mail.Width
            dsgn.sub_dsgn_dgv_pfme(.dgv_mail, i_w, "add", "mail", .dgv_mail_col_1, .dgv_mail_col_2, gstr_lng)
            '______________________________________________________________________________________________________________________________
            .lbl_contacts.Parent = .tbp_03
            ' The contacts and note labels copy the bounds of lbl_addr and lbl_faddr from page 01,
            ' so the bands line up across tabs and rely on those labels already being placed.
            .lbl_contacts.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            .lbl_contacts.Width = .lbl_addr.Width
            .lbl_contacts.Height = .lbl_addr.Height
            .lbl_note.Parent = .tbp_03
            .lbl_note.Location = New Point(.lbl_faddr.Left, .lbl_faddr.Top)
            .lbl_note.Width = .lbl_faddr.Width
            .lbl_note.Height = .lbl_faddr.Height
            .dgv_contacts.Parent = .tbp_03
            .dgv_contacts.Location = New Point(.lbl_contacts.Left, .lbl_contacts.Top + .lbl_contacts.Height)
            .dgv_contacts.Width = .lbl_contacts.Width
            .dgv_contacts.Height = .lbl_note.Top - .dgv_contacts.Top - 10
            i_w = .dgv_contacts.Width
            dsgn.sub_dsgn_dgv_cont(.dgv_contacts, i_w, "add", .dgv_contacts_col_1, .dgv_contacts_col_2, .dgv_contacts_col_3, .dgv_contacts_col_4, .dgv_contacts_col_5, .dgv_contacts_col_6, .dgv_contacts_col_7, gstr_lng)
            .txt_note.Parent = .tbp_03
            ' The note box is offset 25 px from the top of its label rather than by the label
            ' height.
            .txt_note.Location = New Point(.lbl_note.Left, .lbl_note.Top + 25)
            .txt_note.Width = .lbl_note.Width
            ' Like the fax grid, this height is 15% of the tbp_01 height.
            .txt_note.Height = .tbp_01.Height * 0.15
            '______________________________________________________________________________________________________________________________
            .lbl_legal.Parent = .tbp_04
            ' Page 04 repeats the page 01 band positions for the legal and bank sections.
            .lbl_legal.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            .lbl_legal.Width = .lbl_addr.Width
            .lbl_legal.Height = .lbl_addr.Height
            .lbl_bank.Parent = .tbp_04
            .lbl_bank.Location = New Point(.lbl_faddr.Left, .lbl_faddr.Top)
            .lbl_bank.Width = .lbl_faddr.Width
            .lbl_bank.Height = .lbl_faddr.Height
            .dgv_leg.Parent = .tbp_04
            .dgv_leg.Location = New Point(.lbl_legal.Left, .lbl_legal.Top + .lbl_legal.Height)
            .dgv_leg.Width = .lbl_legal.Width
            .dgv_leg.Height = .lbl_bank.Top - .dgv_leg.Top - 10
            .dgv_bnk.Parent = .tbp_04
            .dgv_bnk.Location = New Point(.lbl_bank.Left, .lbl_bank.Top + .lbl_bank.Height)
            .dgv_bnk.Width = .lbl_bank.Width
            ' The bank grid copies the height of the legal grid instead of measuring the space
            ' below lbl_bank.
            .dgv_bnk.Height = .dgv_leg.Height
            ' Both grids on this page share the lbl_legal width, which equals lbl_bank.Width
            ' because both copy the address label widths.
            i_w = .lbl_legal.Width
            dsgn.sub_dsgn_dgv_leg(.dgv_leg, i_w, .leg_corpnb, .leg_vatnb, .leg_regnb, .leg_note, gstr_lng)
            dsgn.sub_dsgn_dgv_bank(.dgv_bnk, i_w, .bnk_name, .bnk_account, .bnk_iban, .bnk_bic, .bnk_note, gstr_lng)
            '______________________________________________________________________________________________________________________________
        End With
    End Sub

End Module
