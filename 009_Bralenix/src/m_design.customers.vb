' Lays out the customer form at run time: it hides controls not used here, cuts the tab control
' down to pages tbp_01 to tbp_04, then places and sizes each page's labels, panels, text boxes,
' grids and picture boxes. Most positions are built from controls placed earlier in the same
' routine (lbl_id, lbl_addr, lbl_faddr, lbl_siret, lbl_bank_bank, pnl_legal), so statement order
' matters; moving a block above the one it reads from would pick up that control's old position
' instead. Each control is given its Parent before its Location, so coordinates are relative to
' the tab page. After the grids on tbp_02 and tbp_03 are sized, their widths and gstr_lng are
' passed to the dsgn grid helpers.
Partial Module m_design

    '################################################# t1_cu
    Friend Sub sub_dsgn_customers()
        ' intlen and lon both carry a grid width into the dsgn helpers: lon for the phone, fax,
        ' mobile and mail grids, intlen for the contacts grid.
        Dim intlen As Integer
        Dim lon As Integer
        With frm_customers
            .h_pnl.Visible = False
            .rpv.Visible = False
            .bt_option.Visible = False
            .lst_year.Visible = False
            ' Removing tbp_05 to tbp_10 takes them out of the tab strip, but the page objects
            ' still exist, and later lines still read tbp_01's Height.
            .tbc_1.TabPages.Remove(.tbp_05)
            .tbc_1.TabPages.Remove(.tbp_06)
            .tbc_1.TabPages.Remove(.tbp_07)
            .tbc_1.TabPages.Remove(.tbp_08)
            .tbc_1.TabPages.Remove(.tbp_09)
            .tbc_1.TabPages.Remove(.tbp_10)
            .bt_cmd_5.Enabled = False
            .txt_1.ReadOnly = True
            .txt_2.ReadOnly = True

            'tbp_01
            .gb_customers.Location = New Point(.lst_year.Left, .lbl_title.Top + 5)
            .gb_customers.Width = 100
            .gb_customers.Height = 50
            ' The two radio buttons sit 18 px apart inside their container and are 90 px wide,
            ' which fits the 100 px wide group box.
            .rb_regular.Location = New Point(7, 10)
            .rb_regular.Width = 90
            .rb_occas.Location = New Point(7, 28)
            .rb_occas.Width = 90

            ' Setting Parent first makes the Location below relative to tbp_01, and txt_2 lands 30
            ' px under txt_1 with the same width.
            .txt_2.Parent = .tbp_01
            .txt_2.Location = New Point(.txt_1.Left, .txt_1.Top + 30)
            .txt_2.Width = .txt_1.Width

            .lbl_id.Parent = .tbp_01
            ' lbl_id is right-aligned: its Left is 165 px in from the tab control's width and it
            ' is 150 wide, leaving a 15 px margin; with tbc_1.Width 800, Left is 635 and the right
            ' edge is 785.
            .lbl_id.Location = New Point(.tbc_1.Width - 165, 5)
            .lbl_id.Width = 150

            .lbl_rdate.Parent = .tbp_01
            ' The right-hand column is stacked from lbl_id's Top of 5: lbl_rdate at 20, cbx_direct
            ' at 35, lbl_status at 60, lbl_txt_status at 75 and cbx_logo at 90.
            .lbl_rdate.Location = New Point(.lbl_id.Left, .lbl_id.Top + 15)
            .lbl_rdate.Width = .lbl_id.Width

            .cbx_direct.Parent = .tbp_01
            ' The 24 px check box ends exactly at lbl_id's right edge (Left + 150 - 24), and its
            ' caption label, 130 px wide and 5 px lower, sits to its left.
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

            .cbx_logo.Parent = .tbp_01
            .cbx_logo.Location = New Point(.cbx_direct.Left, .lbl_txt_status.Top + 15)
            .cbx_logo.Width = 24

            .lbl_cbx_logo.Parent = .tbp_01
            .lbl_cbx_logo.Location = New Point(.lbl_id.Left, .cbx_logo.Top + 5)
            .lbl_cbx_logo.Width = .lbl_id.Width - 20

            .lbl_addr.Parent = .tbp_01
            ' The Integer times Double product is converted back to Integer, with halves rounded
            ' to even; for example, a height of 402 gives 100.5, which becomes Top 100.
            .lbl_addr.Location = New Point(.txt_1.Left, .tbc_1.Height * 0.25)
            .lbl_addr.Width = 300
            .lbl_addr.Height = dsgn.int_lbl_main_h

            .lbl_faddr.Parent = .tbp_01
            ' The forwarding-address column starts at the tab control's horizontal midpoint, on
            ' the same row as lbl_addr.
            .lbl_faddr.Location = New Point(.tbc_1.Width * 0.5, .lbl_addr.Top)
            .lbl_faddr.Width = .lbl_addr.Width
            .lbl_faddr.Height = .lbl_addr.Height

            .lbl_web.Parent = .tbp_01
            .lbl_web.Location = New Point(.lbl_addr.Left, .tbc_1.Height * 0.75)
            .lbl_web.Width = .lbl_addr.Width
            .lbl_web.Height = .lbl_addr.Height

            .pnl_addr.Parent = .tbp_01
            ' The panel is indented 50 px from its label and starts 25 px below it; with lbl_addr
            ' 300 wide, the panel is 250 wide, and its fields go down in 25 px rows.
            .pnl_addr.Location = New Point(.lbl_addr.Left + 50, .lbl_addr.Top + 25)
            .pnl_addr.Width = .lbl_addr.Width - 50
            .pnl_addr.Height = 120
            .txt_addr_1.Location = New Point(0, 0)
            .txt_addr_1.Width = .pnl_addr.Width
            .txt_addr_2.Location = New Point(0, 25)
            .txt_addr_2.Width = .pnl_addr.Width
            .txt_pcode.Location = New Point(0, 50)
            .txt_pcode.Width = 50
            ' City starts 5 px after the 50 px postcode box and takes the rest of the panel (195
            ' px when the panel is 250); country keeps that left offset and width.
            .txt_city.Location = New Point(55, .txt_pcode.Top)
            .txt_city.Width = .pnl_addr.Width - 55
            .txt_country.Location = New Point(55, 75)
            .txt_country.Width = .txt_city.Width

            .pnl_faddr.Parent = .tbp_01
            ' Unlike pnl_addr, this panel is indented only 30 px from its label, but it copies
            ' pnl_addr's Top, width and height so both address blocks line up.
            .pnl_faddr.Location = New Point(.lbl_faddr.Left + 30, .pnl_addr.Top)
            .pnl_faddr.Width = .pnl_addr.Width
            .pnl_faddr.Height = .pnl_addr.Height
            .txt_faddr_1.Location = New Point(0, 0)
            .txt_faddr_1.Width = .pnl_faddr.Width
            .txt_faddr_2.Location = New Point(0, 25)
            .txt_faddr_2.Width = .pnl_faddr.Width
            .txt_fpcode.Location = New Point(0, 50)
            .txt_fpcode.Width = 50
            .txt_fcity.Location = New Point(55, .txt_fpcode.Top)
            .txt_fcity.Width = .pnl_faddr.Width - 55
            .txt_fcountry.Location = New Point(55, 75)
            .txt_fcountry.Width = .txt_fcity.Width

            .lbl_link_web.Parent = .tbp_01
            .lbl_link_web.Location = New Point(.lbl_web.Left, .lbl_web.Top + 25)
            .lbl_link_web.Width = .lbl_web.Width

            .pct_addr_left.Parent = .tbp_01
            ' The two 10x10 picture boxes sit in the panel's left indent, 5 px apart, and the
            ' label under them spans both: 10 + 10 + 5 = 25 px, which still fits the 30 px indent
            ' on the forwarding side.
            .pct_addr_left.Location = New Point(.lbl_addr.Left, .pnl_addr.Top)
            .pct_addr_left.Size = New Size(10, 10)

            .pct_addr_right.Parent = .tbp_01
            .pct_addr_right.Location = New Point(.pct_addr_left.Left + .pct_addr_left.Width + 5, .pct_addr_left.Top)
            .pct_addr_right.Size = .pct_addr_left.Size

            .pct_faddr_left.Parent = .tbp_01
            .pct_faddr_left.Location = New Point(.lbl_faddr.Left, .pnl_faddr.Top)
            .pct_faddr_left.Size = .pct_addr_left.Size

            .pct_faddr_right.Parent = .tbp_01
            .pct_faddr_right.Location = New Point(.pct_faddr_left.Left + .pct_faddr_left.Width + 5, .pct_faddr_left.Top)
            .pct_faddr_right.Size = .pct_addr_left.Size

            .lbl_addr_nb.Parent = .tbp_01
            .lbl_addr_nb.Location = New Point(.pct_addr_left.Left, .pct_addr_left.Top + .pct_addr_left.Height)
            .lbl_addr_nb.Width = .pct_addr_left.Width + .pct_addr_right.Width + 5
            .lbl_addr_nb.Height = 25

            .lbl_faddr_nb.Parent = .tbp_01
            .lbl_faddr_nb.Location = New Point(.pct_faddr_left.Left, .pct_faddr_left.Top + .pct_faddr_left.Height)
            .lbl_faddr_nb.Width = .pct_faddr_left.Width + .pct_faddr_right.Width + 5
            .lbl_faddr_nb.Height = .lbl_addr_nb.Height

            'tbp_02
            .lbl_phone.Parent = .tbp_02
            ' tbp_02 reuses tbp_01's grid of positions: phone takes lbl_addr's spot, mobile sits
            ' at half the tab height, fax at three quarters, and mail takes lbl_faddr's column, 50
            ' px wider.
            .lbl_phone.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            .lbl_phone.Width = .lbl_addr.Width
            .lbl_phone.Height = .lbl_addr.Height

            .lbl_mobil.Parent = .tbp_02
            .lbl_mobil.Location = New Point(.lbl_phone.Left, .tbc_1.Height * 0.5)
            .lbl_mobil.Width = .lbl_addr.Width
            .lbl_mobil.Height = .lbl_addr.Height

            .lbl_fax.Parent = .tbp_02
            .lbl_fax.Location = New Point(.lbl_phone.Left, .tbc_1.Height * 0.75)
            .lbl_fax.Width = .lbl_addr.Width
            .lbl_fax.Height = .lbl_addr.Height

            .lbl_mail.Parent = .tbp_02
            .lbl_mail.Location = New Point(.lbl_faddr.Left, .lbl_faddr.Top)
            .lbl_mail.Width = .lbl_addr.Width + 50
            .lbl_mail.Height = .lbl_addr.Height

            .dgv_phone.Parent = .tbp_02
            .dgv_phone.Location = New Point(.lbl_phone.Left, .lbl_phone.Top + .lbl_phone.Height)
            .dgv_phone.Width = .lbl_phone.Width
            ' Each grid starts just under its label and stretches to 5 px above the next label;
            ' with lbl_phone at Top 100 and height h, and lbl_mobil at Top 200, the height is 95 -
            ' h.
            .dgv_phone.Height = .lbl_mobil.Top - .dgv_phone.Top - 5

            .dgv_mobil.Parent = .tbp_02
            .dgv_mobil.Location = New Point(.dgv_phone.Left, .lbl_mobil.Top + .lbl_mobil.Height)
            .dgv_mobil.Width = .lbl_mobil.Width
            .dgv_mobil.Height = .lbl_fax.Top - .dgv_mobil.Top - 5

            .dgv_fax.Parent = .tbp_02
            .dgv_fax.Location = New Point(.dgv_phone.Left, .lbl_fax.Top + .lbl_fax.Height)
            .dgv_fax.Width = .lbl_fax.Width
            ' Fax and mail have no label below them, so their heights are set as a share of
            ' tbp_01's height (15% and 50%) instead.
            .dgv_fax.Height = .tbp_01.Height * 0.15

            .dgv_mail.Parent = .tbp_02
            .dgv_mail.Location = New Point(.lbl_mail.Left, .lbl_mail.Top + .lbl_mail.Height)
            .dgv_mail.Width = .lbl_mail.Width
            .dgv_mail.Height = .tbp_01.Height * 0.5

            ' lon equals each grid's width, because the grids copied their label's width; it is
            ' reset to the wider mail label before the mail grid call.
            lon = .lbl_phone.Width
            dsgn.sub_dsgn_dgv_pfme(.dgv_phone, lon, "normal", "phone",
                                   .dgv_phone_col_1, .dgv_phone_col_2, gstr_lng)
            dsgn.sub_dsgn_dgv_pfme(.dgv_fax, lon, "normal", "fax",
                                   .dgv_fax_col_1, .dgv_fax_col_2, gstr_lng)
            dsgn.sub_dsgn_dgv_pfme(.dgv_mobil, lon, "normal", "mobil",
                                   .dgv_mobil_col_1, .dgv_mobil_col_2, gstr_lng)
            lon = .lbl_mail.Width
            dsgn.sub_dsgn_dgv_pfme(.dgv_mail, lon, "normal", "mail",
                                   .dgv_mail_col_1, .dgv_mail_col_2, gstr_lng)

            'tbp_03
            .lbl_contacts.Parent = .tbp_03
            .lbl_contacts.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            ' The contacts label spans from the phone column's left edge to the mail column's
            ' right edge; for example, phone Left 20 with mail Left 400 and Width 350 gives 730,
            ' which ends at 750.
            .lbl_contacts.Width = .lbl_mail.Left - .lbl_phone.Left + .lbl_mail.Width
            .lbl_contacts.Height = dsgn.int_lbl_main_h

            .lbl_note.Parent = .tbp_03
            ' The note label shares lbl_fax's row, so the contacts grid fills the space between
            ' the contacts label and the note.
            .lbl_note.Location = New Point(.lbl_contacts.Left, .lbl_fax.Top)
            .lbl_note.Width = .lbl_contacts.Width
            .lbl_note.Height = dsgn.int_lbl_main_h

            .dgv_contacts.Parent = .tbp_03
            .dgv_contacts.Location = New Point(.lbl_contacts.Left, .lbl_contacts.Top + .lbl_contacts.Height)
            .dgv_contacts.Width = .lbl_contacts.Width
            .dgv_contacts.Height = .lbl_note.Top - .dgv_contacts.Top - 5

            ' This is read after the grid's width has been set, so the helper gets the full
            ' spanned width.
            intlen = .dgv_contacts.Width
            dsgn.sub_dsgn_dgv_cont(.dgv_contacts, intlen, "normal", .dgv_contacts_col_1, .dgv_contacts_col_2,
                                   .dgv_contacts_col_3, .dgv_contacts_col_4, .dgv_contacts_col_5, .dgv_contacts_col_6, .dgv_contacts_col_7, gstr_lng)

            .txt_note.Parent = .tbp_03
            ' The note box starts 25 px under its label and is 13% of tbp_01's height tall.
            .txt_note.Location = New Point(.lbl_note.Left, .lbl_note.Top + 25)
            .txt_note.Width = .lbl_note.Width
            .txt_note.Height = .tbp_01.Height * 0.13

            'tbp_04
            .lbl_legal.Parent = .tbp_04
            ' tbp_04 uses the same two columns again: legal data in the address column and bank
            ' data in the forwarding column.
            .lbl_legal.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            .lbl_legal.Width = .lbl_addr.Width
            .lbl_legal.Height = .lbl_addr.Height

            .lbl_bank.Parent = .tbp_04
            .lbl_bank.Location = New Point(.lbl_faddr.Left, .lbl_faddr.Top)
            .lbl_bank.Width = .lbl_addr.Width
            .lbl_bank.Height = .lbl_addr.Height

            .pnl_legal.Parent = .tbp_04
            .pnl_legal.Location = New Point(.lbl_legal.Left + 50, .lbl_legal.Top + 25)
            .pnl_legal.Width = .lbl_legal.Width - 50
            .pnl_legal.Height = 180

            .lbl_siret.Location = New Point(0, 0)
            ' Labels take a quarter of the panel and text boxes start 10 px further in with three
            ' quarters minus 10, so their right edges meet the panel's edge; at 250 px the label
            ' is 62 (62.5 rounded to even), the box starts at 72 and is 178 wide (177.5 rounded to
            ' even), and 72 + 178 = 250.
            .lbl_siret.Width = .pnl_legal.Width * 0.25

            .lbl_vat.Location = New Point(0, 25)
            .lbl_vat.Width = .lbl_siret.Width

            .lbl_urssaf.Location = New Point(0, 50)
            .lbl_urssaf.Width = .lbl_siret.Width

            ' The note row drops to 120 while the other rows step by 25, inside the 180 px panel.
            .lbl_legal_note.Location = New Point(0, 120)
            .lbl_legal_note.Width = .lbl_siret.Width

            .txt_siret.Location = New Point(.lbl_siret.Width + 10, .lbl_siret.Top)
            .txt_siret.Width = (.pnl_legal.Width * 0.75) - 10

            .txt_vat.Location = New Point(.txt_siret.Left, .lbl_vat.Top)
            .txt_vat.Width = .txt_siret.Width

            .txt_urssaf.Location = New Point(.txt_siret.Left, .lbl_urssaf.Top)
            .txt_urssaf.Width = .txt_siret.Width

            .txt_legal_note.Location = New Point(.txt_siret.Left, .lbl_legal_note.Top)
            .txt_legal_note.Width = .txt_siret.Width

            .pct_legal_left.Parent = .tbp_04
            .pct_legal_left.Location = New Point(.lbl_legal.Left, .pnl_legal.Top)
            .pct_legal_left.Size = New Size(10, 10)

            .pct_legal_right.Parent = .tbp_04
            .pct_legal_right.Location = New Point(.pct_legal_left.Left + .pct_legal_left.Width + 5, .pct_legal_left.Top)
            .pct_legal_right.Size = .pct_legal_left.Size

            .lbl_legal_nb.Parent = .tbp_04
            .lbl_legal_nb.Location = New Point(.pct_legal_left.Left, .pct_legal_left.Top + .pct_legal_left.Height)
            .lbl_legal_nb.Width = .pct_legal_left.Width + .pct_legal_right.Width + 5
            .lbl_legal_nb.Height = 25

            '##########################################################################
            '=====================================================================tbp_04
            '##########################################################################
            .pnl_bank.Parent = .tbp_04
            ' The bank panel mirrors the legal panel in the right-hand column and copies
            ' pnl_legal's height, so it must come after that panel has been sized.
            .pnl_bank.Location = New Point(.lbl_bank.Left + 50, .lbl_bank.Top + 25)
            .pnl_bank.Width = .lbl_bank.Width - 50
            .pnl_bank.Height = .pnl_legal.Height

            .lbl_bank_bank.Location = New Point(0, 0)
            .lbl_bank_bank.Width = .pnl_bank.Width * 0.25

            .lbl_bank_acount.Location = New Point(0, 25)
            .lbl_bank_acount.Width = .lbl_bank_bank.Width
            .lbl_bank_iban.Location = New Point(0, 50)
            .lbl_bank_iban.Width = .lbl_bank_bank.Width
            ' The bank panel has one more 25 px row than the legal one, for the BIC at 75, before
            ' its note row at 120.
            .lbl_bank_bic.Location = New Point(0, 75)
            .lbl_bank_bic.Width = .lbl_bank_bank.Width
            .lbl_bank_note.Location = New Point(0, 120)
            .lbl_bank_note.Width = .lbl_bank_bank.Width

            .txt_bank_bank.Location = New Point(.lbl_bank_bank.Width + 10, .lbl_bank_bank.Top)
            .txt_bank_bank.Width = (.pnl_bank.Width * 0.75) - 10
            .txt_bank_acount.Location = New Point(.txt_bank_bank.Left, .lbl_bank_acount.Top)
            .txt_bank_acount.Width = .txt_bank_bank.Width
            .txt_bank_iban.Location = New Point(.txt_bank_bank.Left, .lbl_bank_iban.Top)
            .txt_bank_iban.Width = .txt_bank_bank.Width
            .txt_bank_bic.Location = New Point(.txt_bank_bank.Left, .lbl_bank_bic.Top)
            .txt_bank_bic.Width = .txt_bank_bank.Width
            .txt_bank_note.Location = New Point(.txt_bank_bank.Left, .lbl_bank_note.Top)
            .txt_bank_note.Width = .txt_bank_bank.Width

            .pct_bank_left.Parent = .tbp_04
            .pct_bank_left.Location = New Point(.lbl_bank.Left, .pnl_bank.Top)
            .pct_bank_left.Size = New Size(10, 10)

            .pct_bank_right.Parent = .tbp_04
            .pct_bank_right.Location = New Point(.pct_bank_left.Left + .pct_bank_left.Width + 5, .pct_bank_left.Top)
            .pct_bank_right.Size = .pct_bank_left.Size

            .lbl_bank_nb.Parent = .tbp_04
            .lbl_bank_nb.Location = New Point(.pct_bank_left.Left, .pct_bank_left.Top + .pct_bank_left.Height)
            .lbl_bank_nb.Width = .pct_bank_left.Width + .pct_bank_right.Width + 5
            ' The bank marker label copies lbl_legal_nb's 25 px height, which ties it to the legal
            ' block above.
            .lbl_bank_nb.Height = .lbl_legal_nb.Height
        End With
    End Sub

End Module
