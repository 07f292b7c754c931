' Lays out the customer edit form in code: it hides unused shared controls, drops the fifth tab
' page, and then places every group box, label, grid and button across pages one to four.
' Positions are computed from a few anchors: txt_1 sets the left column, bt_close sets the
' buttons, lbl_id sets the right-hand status column, and tbc_1.Height sets the vertical bands.
' Grid columns and delete buttons are styled through the m_varsys.dsgn helpers, each given the
' current language m_varsys.gstr_lng. Pages three and four copy the page-one label coordinates, so
' page one must be placed first.
Partial Module m_design
#Region "frm_customers_mdf"
    Friend Sub sub_dsgn_customers_mdf()

        ' Widths passed to the grid column helpers. i_0 serves the address grids, i_1 the phone,
        ' fax, mobile and mail grids, i_2 the contacts grid and i_3 the legal and bank grids.
        Dim i_0 As Integer
        Dim i_1 As Integer
        Dim i_2 As Integer
        Dim i_3 As Integer

        With frm_customers_mdf

            ' design elements
            .h_pnl.Visible = False
            ' Removing tbp_05 takes it off the tab strip, leaving four pages to lay out below.
            .tbc_1.TabPages.Remove(.tbp_05)
            .lbl_main.Visible = False
            .lst_selection.Visible = False
            .bt_option.Visible = False
            .bt_print.Visible = False
            .bt_view.Visible = False
            ' bt_close is hidden but keeps its Left and Top, which later place bt_validate and
            ' bt_cancel.
            .bt_close.Visible = False
            .gbx_list.Visible = False
            .lbl_rdate.Visible = False
            .lbl_txt_status.Visible = False
            ' Hidden labels such as lbl_rdate, lbl_txt_status and lbl_link_web still give their
            ' location to the text boxes placed on top of them further down.
            .lbl_link_web.Visible = False
            ' customer type
            .gb_customers.Parent = .tbp_01
            ' The customer-type box sits 40 px above txt_1 and matches its width. For example,
            ' with txt_1 at Top 100 and Width 400, the box is at y 60, 400 wide and 30 high.
            .gb_customers.Location = New Point(.txt_1.Left, .txt_1.Top - 40)
            .gb_customers.Width = .txt_1.Width
            .gb_customers.Height = 30
            .rb_regular.Location = New Point(7, 10)
            .rb_regular.Width = CInt(.gb_customers.Width * 0.45)
            ' Each radio button takes 45% of the box width, and the second starts at the midpoint.
            ' With a box width of 400, rb_regular spans x 7 to 187 and rb_occas spans x 200 to
            ' 380, so the two never overlap.
            .rb_occas.Location = New Point(CInt(.gb_customers.Width * 0.5), .rb_regular.Top)
            .rb_occas.Width = CInt(.gb_customers.Width * 0.45)
            ' buttons
            m_varsys.dsgn.sub_dsgn_bt_c(.bt_validate)
            .bt_validate.Parent = .pnl_c
            ' bt_validate is styled by the helper first, then reparented onto pnl_c and placed
            ' where the hidden bt_close sits.
            .bt_validate.Location = New Point(.bt_close.Left, .bt_close.Top)
            m_varsys.dsgn.sub_dsgn_bt_c(.bt_cancel)
            .bt_cancel.Parent = .pnl_c
            ' bt_cancel sits two button heights plus 10 px above the bottom of pnl_c. With
            ' pnl_c.Height 500 and bt_close.Height 30, Top is 500 - 60 - 10 = 430.
            .bt_cancel.Location = New Point(.bt_close.Left, .pnl_c.Height - .bt_close.Height * 2 - 10)
            ' active
            .lbl_id.Parent = .tbp_01
            ' The right-hand status column starts 145 px from the right edge of tbc_1. The rows
            ' below step down from lbl_id by about 15 px each and reuse its 115 px width.
            .lbl_id.Location = New Point(.tbc_1.Width - 145, 5)
            .lbl_id.Width = 115
            .lbl_rdate.Parent = .tbp_01
            .lbl_rdate.Location = New Point(.lbl_id.Left, .lbl_id.Top + 15)
            .lbl_rdate.Width = .lbl_id.Width
            .txt_rdate.Parent = .tbp_01
            ' txt_rdate takes the exact slot of the hidden lbl_rdate.
            .txt_rdate.Location = New Point(.lbl_rdate.Left, .lbl_rdate.Top)
            .txt_rdate.Width = .lbl_id.Width
            .cbx_direct.Parent = .tbp_01
            ' The check box is right-aligned inside the lbl_id column: Left = lbl_id.Left + 115 -
            ' 24. Its label starts at the column's left edge and is 20 px narrower, so it stops
            ' just short of the box.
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
            ' txt_status fills the hidden lbl_txt_status slot but is 20 px shorter than that
            ' label.
            .txt_status.Height = .lbl_txt_status.Height - 20
            .cbx_logo.Parent = .tbp_01
            ' cbx_logo lines up with cbx_direct horizontally and sits 20 px below the hidden
            ' lbl_txt_status. Its label is shifted 20 px left of the column.
            .cbx_logo.Location = New Point(.cbx_direct.Left, .lbl_txt_status.Top + 20)
            .cbx_logo.Width = 24
            .lbl_cbx_logo.Parent = .tbp_01
            .lbl_cbx_logo.Location = New Point(.lbl_id.Left - 20, .cbx_logo.Top + 5)
            .lbl_cbx_logo.Width = .lbl_id.Width
            ' plac lbl
            .lbl_addr.Parent = .tbp_01
            ' The section labels sit at 25%, 55% and 75% of the tab control height. With
            ' tbc_1.Height 600 they land at y 150, 330 and 450.
            .lbl_addr.Location = New Point(.txt_1.Left, CInt(.tbc_1.Height * 0.25))
            ' Width = page width minus twice Left, giving equal margins on both sides of the page.
            .lbl_addr.Width = .tbp_01.Width - .lbl_addr.Left * 2
            .lbl_addr.Height = m_varsys.dsgn.int_lbl_main_h
            .lbl_faddr.Parent = .tbp_01
            .lbl_faddr.Location = New Point(.lbl_addr.Left, CInt(.tbc_1.Height * 0.55))
            .lbl_faddr.Width = .lbl_addr.Width
            .lbl_faddr.Height = .lbl_addr.Height
            .lbl_web.Parent = .tbp_01
            .lbl_web.Location = New Point(.lbl_addr.Left, CInt(.tbc_1.Height * 0.75))
            .lbl_web.Width = .txt_1.Width
            .lbl_web.Height = .lbl_addr.Height
            .lbl_link_web.Parent = .tbp_01
            .lbl_link_web.Location = New Point(.lbl_web.Left, .lbl_web.Top + 25)
            .lbl_link_web.Width = .lbl_web.Width
            .txt_link_web.Parent = .tbp_01
            .txt_link_web.Location = New Point(.lbl_link_web.Left, .lbl_link_web.Top)
            .txt_link_web.Width = .lbl_link_web.Width
            ' plac dgv
            .dgv_addr.Parent = .tbp_01
            ' Each grid starts directly under its label, and its height fills the space down to
            ' the next label, less a gap. These lines depend on lbl_faddr and lbl_web already
            ' being placed. Example: lbl_addr at y 150 with height 25 and lbl_faddr at y 330 give
            ' a grid at y 175 with height 330 - 175 - 20 = 135.
            .dgv_addr.Location = New Point(.lbl_addr.Left, .lbl_addr.Top + .lbl_addr.Height)
            .dgv_addr.Width = .lbl_addr.Width
            .dgv_addr.Height = .lbl_faddr.Top - .dgv_addr.Top - 20
            .dgv_faddr.Parent = .tbp_01
            .dgv_faddr.Location = New Point(.lbl_faddr.Left, .lbl_faddr.Top + .lbl_faddr.Height)
            .dgv_faddr.Width = .dgv_addr.Width
            .dgv_faddr.Height = .lbl_web.Top - .dgv_faddr.Top - 10
            i_0 = .dgv_addr.Width
            ' Both address grids have the same width, so the single value in i_0 is passed for
            ' both.
            m_varsys.dsgn.sub_dsgn_dgv_addr_sel(.dgv_addr, i_0, .col_addr_sel, .addr_1, .addr_2, .addr_pcode, .addr_city, .addr_country, m_varsys.gstr_lng)
            m_varsys.dsgn.sub_dsgn_dgv_addr_sel(.dgv_faddr, i_0, .col_faddr_sel, .faddr_1, .faddr_2, .faddr_pcode, .faddr_city, .faddr_country, m_varsys.gstr_lng)
            ' Every delete button gets the same shared bt_dlt_tooltip.
            m_varsys.dsgn.sub_dsgn_bt_dlt(.bt_dlt_addr, .bt_dlt_tooltip, m_varsys.gstr_lng)
            .bt_dlt_addr.Parent = .tbp_01
            ' The button is placed after the styling call, so its Width is whatever that call
            ' leaves. It sits 15 px left of its grid's left edge, top-aligned with the grid.
            .bt_dlt_addr.Location = New Point(.dgv_addr.Left - .bt_dlt_addr.Width - 15, .dgv_addr.Top)
            m_varsys.dsgn.sub_dsgn_bt_dlt(.bt_dlt_faddr, .bt_dlt_tooltip, m_varsys.gstr_lng)
            .bt_dlt_faddr.Parent = .tbp_01
            .bt_dlt_faddr.Location = New Point(.dgv_faddr.Left - .bt_dlt_faddr.Width - 15, .dgv_faddr.Top)

            ' page 02 - phone
            .lbl_phone.Parent = .tbp_02
            .lbl_phone.Location = New Point(.txt_1.Left, CInt(.tbc_1.Height * 0.25))
            ' The phone, mobile and fax column uses a fixed 300 px width. The bands reuse the 25%,
            ' 50% and 75% vertical fractions.
            .lbl_phone.Width = 300
            .lbl_phone.Height = m_varsys.dsgn.int_lbl_main_h
            .lbl_mobil.Parent = .tbp_02
            .lbl_mobil.Location = New Point(.lbl_phone.Left, CInt(.tbc_1.Height * 0.5))
            .lbl_mobil.Width = .lbl_phone.Width
            .lbl_mobil.Height = .lbl_phone.Height
            .lbl_fax.Parent = .tbp_02
            .lbl_fax.Location = New Point(.lbl_phone.Left, CInt(.tbc_1.Height * 0.75))
            .lbl_fax.Width = .lbl_phone.Width
            .lbl_fax.Height = .lbl_phone.Height
            .lbl_mail.Parent = .tbp_02
            ' The mail column starts at the horizontal midpoint of the tab control and is 50 px
            ' wider than the phone column.
            .lbl_mail.Location = New Point(CInt(.tbc_1.Width * 0.5), .lbl_phone.Top)
            .lbl_mail.Width = .lbl_phone.Width + 50
            .lbl_mail.Height = .lbl_phone.Height
            ' page 02 - dgv
            .dgv_phone.Parent = .tbp_02
            .dgv_phone.Location = New Point(.lbl_phone.Left, .lbl_phone.Top + .lbl_phone.Height)
            .dgv_phone.Width = .lbl_phone.Width
            ' The phone and mobile grids fill the gap to the next label minus 5 px. The fax and
            ' mail grids, which have no label beneath them, take fixed fractions of tbp_01's
            ' height instead.
            .dgv_phone.Height = .lbl_mobil.Top - .dgv_phone.Top - 5
            .dgv_fax.Parent = .tbp_02
            .dgv_fax.Location = New Point(.dgv_phone.Left, .lbl_fax.Top + .lbl_fax.Height)
            .dgv_fax.Width = .lbl_fax.Width
            .dgv_fax.Height = CInt(.tbp_01.Height * 0.15)
            .dgv_mobil.Parent = .tbp_02
            .dgv_mobil.Location = New Point(.dgv_phone.Left, .lbl_mobil.Top + .lbl_mobil.Height)
            .dgv_mobil.Width = .lbl_mobil.Width
            .dgv_mobil.Height = .lbl_fax.Top - .dgv_mobil.Top - 5
            .dgv_mail.Parent = .tbp_02
            .dgv_mail.Location = New Point(.lbl_mail.Left, .lbl_mail.Top + .lbl_mail.Height)
            .dgv_mail.Width = .lbl_mail.Width
            .dgv_mail.Height = CInt(.tbp_01.Height * 0.5)
            ' dgv
            i_1 = .lbl_phone.Width
            m_varsys.dsgn.sub_dsgn_dgv_pfme_sel(.dgv_phone, i_1, "phone", .col_phone_sel, .dgv_phone_col_1, .dgv_phone_col_2, m_varsys.gstr_lng)
            m_varsys.dsgn.sub_dsgn_dgv_pfme_sel(.dgv_fax, i_1, "fax", .col_fax_sel, .dgv_fax_col_1, .dgv_fax_col_2, m_varsys.gstr_lng)
            m_varsys.dsgn.sub_dsgn_dgv_pfme_sel(.dgv_mobil, i_1, "mobil", .col_mobil_sel, .dgv_mobil_col_1, .dgv_mobil_col_2, m_varsys.gstr_lng)
            ' i_1 is reassigned here, so only the mail grid gets the wider 350 px column width.
            ' The three grids above keep lbl_phone's width.
            i_1 = .lbl_mail.Width
            m_varsys.dsgn.sub_dsgn_dgv_pfme_sel(.dgv_mail, i_1, "mail", .col_mail_sel, .dgv_mail_col_1, .dgv_mail_col_2, m_varsys.gstr_lng)
            m_varsys.dsgn.sub_dsgn_bt_dlt(.bt_dlt_phone, .bt_dlt_tooltip, m_varsys.gstr_lng)
            .bt_dlt_phone.Parent = .tbp_02
            .bt_dlt_phone.Location = New Point(.dgv_phone.Left - .bt_dlt_phone.Width - 15, .dgv_phone.Top)
            m_varsys.dsgn.sub_dsgn_bt_dlt(.bt_dlt_fax, .bt_dlt_tooltip, m_varsys.gstr_lng)
            .bt_dlt_fax.Parent = .tbp_02
            .bt_dlt_fax.Location = New Point(.dgv_fax.Left - .bt_dlt_fax.Width - 15, .dgv_fax.Top)
            m_varsys.dsgn.sub_dsgn_bt_dlt(.bt_dlt_mobil, .bt_dlt_tooltip, m_varsys.gstr_lng)
            .bt_dlt_mobil.Parent = .tbp_02
            .bt_dlt_mobil.Location = New Point(.dgv_mobil.Left - .bt_dlt_mobil.Width - 15, .dgv_mobil.Top)
            m_varsys.dsgn.sub_dsgn_bt_dlt(.bt_dlt_mail, .bt_dlt_tooltip, m_varsys.gstr_lng)
            .bt_dlt_mail.Parent = .tbp_02
            .bt_dlt_mail.Location = New Point(.dgv_mail.Left - .bt_dlt_mail.Width - 15, .dgv_mail.Top)

            ' page 03 - contacts
            .lbl_contacts.Parent = .tbp_03
            ' Pages three and four copy lbl_addr and lbl_faddr coordinates, so their sections line
            ' up with page one when switching tabs.
            .lbl_contacts.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            .lbl_contacts.Width = .lbl_addr.Width
            .lbl_contacts.Height = .lbl_addr.Height
            .lbl_note.Parent = .tbp_03
            .lbl_note.Location = New Point(.lbl_faddr.Left, .lbl_faddr.Top)
            .lbl_note.Width = .lbl_faddr.Width
            .lbl_note.Height = .lbl_faddr.Height
            ' page 03 - dgv
            .dgv_contacts.Parent = .tbp_03
            .dgv_contacts.Location = New Point(.lbl_contacts.Left, .lbl_contacts.Top + .lbl_contacts.Height)
            .dgv_contacts.Width = .lbl_contacts.Width
            ' The same fill rule applies: the grid runs from under its label down to 10 px above
            ' the note label.
            .dgv_contacts.Height = .lbl_note.Top - .dgv_contacts.Top - 10
            i_2 = .dgv_contacts.Width
            m_varsys.dsgn.sub_dsgn_dgv_cont_sel(.dgv_contacts, i_2, .col_contacts_sel, _
                                                .dgv_contacts_col_1, .dgv_contacts_col_2, .dgv_contacts_col_3, _
                                                .dgv_contacts_col_4, .dgv_contacts_col_5, .dgv_contacts_col_6, _
                                                .dgv_contacts_col_7, m_varsys.gstr_lng)
            m_varsys.dsgn.sub_dsgn_bt_dlt(.bt_dlt_cont, .bt_dlt_tooltip, m_varsys.gstr_lng)
            .bt_dlt_cont.Parent = .tbp_03
            .bt_dlt_cont.Location = New Point(.dgv_contacts.Left - .bt_dlt_cont.Width - 15, .dgv_contacts.Top)
            ' page 03 - note
            .txt_note.Parent = .tbp_03
            ' The note box starts 25 px under its label, with a height of 15% of tbp_01.
            .txt_note.Location = New Point(.lbl_note.Left, .lbl_note.Top + 25)
            .txt_note.Width = .lbl_note.Width
            .txt_note.Height = CInt(.tbp_01.Height * 0.15)

            ' page 04 - corp
            .lbl_legal.Parent = .tbp_04
            .lbl_legal.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            .lbl_legal.Width = .lbl_addr.Width
            .lbl_legal.Height = .lbl_addr.Height
            .lbl_bank.Parent = .tbp_04
            .lbl_bank.Location = New Point(.lbl_faddr.Left, .lbl_faddr.Top)
            .lbl_bank.Width = .lbl_faddr.Width
            .lbl_bank.Height = .lbl_faddr.Height
            ' page 04 - dgv
            .dgv_leg.Parent = .tbp_04
            .dgv_leg.Location = New Point(.lbl_legal.Left, .lbl_legal.Top + .lbl_legal.Height)
            .dgv_leg.Width = .lbl_legal.Width
            .dgv_leg.Height = .lbl_bank.Top - .dgv_leg.Top - 10
            .dgv_bnk.Parent = .tbp_04
            .dgv_bnk.Location = New Point(.lbl_bank.Left, .lbl_bank.Top + .lbl_bank.Height)
            .dgv_bnk.Width = .lbl_bank.Width
            ' The bank grid copies the legal grid's height rather than filling down to a following
            ' label, and both grids are styled with the width in i_3.
            .dgv_bnk.Height = .dgv_leg.Height
            i_3 = .lbl_legal.Width
            m_varsys.dsgn.sub_dsgn_dgv_leg_sel(.dgv_leg, i_3, .col_leg_sel, .leg_corpnb, .leg_vatnb, .leg_regnb, .leg_note, m_varsys.gstr_lng)
            m_varsys.dsgn.sub_dsgn_dgv_bank_sel(.dgv_bnk, i_3, .col_bnk_sel, .bnk_name, .bnk_account, .bnk_iban, .bnk_bic, .bnk_note, m_varsys.gstr_lng)
            ' bouton delete accessibles
            m_varsys.dsgn.sub_dsgn_bt_dlt(.bt_dlt_leg, .bt_dlt_tooltip, m_varsys.gstr_lng)
            .bt_dlt_leg.Parent = .tbp_04
            ' The page-four delete buttons follow the same 15 px left-of-grid placement used on
            ' the other pages.
            .bt_dlt_leg.Location = New Point(.dgv_leg.Left - .bt_dlt_leg.Width - 15, .dgv_leg.Top)
            m_varsys.dsgn.sub_dsgn_bt_dlt(.bt_dlt_bnk, .bt_dlt_tooltip, m_varsys.gstr_lng)
            .bt_dlt_bnk.Parent = .tbp_04
            .bt_dlt_bnk.Location = New Point(.dgv_bnk.Left - .bt_dlt_bnk.Width - 15, .dgv_bnk.Top)

        End With
    End Sub
#End Region

End Module
