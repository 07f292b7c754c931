' Lays out the supplier edit form (frm_suppliers_mdf) at run time: it hides the list-mode
' controls, moves the validate and cancel buttons into pnl_c, and places the controls of five tab
' pages by fixed offsets and by fractions of the tab control's size. Later controls are positioned
' from earlier ones, so the order of the blocks matters: the grids on tab 1 need txt_link_web
' placed first, and the services grid on tab 5 copies the contacts grid height from tab 3. Column
' widths and grid styling are handed to the shared m_varsys.dsgn routines together with the grid
' width and the language string m_varsys.gstr_lng.
Partial Module m_design
    Friend Sub sub_dsgn_suppliers_mdf()
        With frm_suppliers_mdf
            ' hide dsgn controls
            .h_pnl.Visible = False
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

            ' buttons
            m_varsys.dsgn.sub_dsgn_bt_c(.bt_validate)
            .bt_validate.Parent = .pnl_c
            ' validate takes the exact spot of the hidden close button
            .bt_validate.Location = New Point(.bt_close.Left, .bt_close.Top)
            .bt_validate.BringToFront()
            m_varsys.dsgn.sub_dsgn_bt_c(.bt_cancel)
            .bt_cancel.Parent = .pnl_c
            ' cancel sits two button heights plus 10 px above the panel bottom, e.g. panel 600 and
            ' button 40 gives top 600 - 80 - 10 = 510
            .bt_cancel.Location = New Point(.bt_close.Left, .pnl_c.Height - .bt_close.Height * 2 - 10)

            ' 1
            .lbl_id.Parent = .tbp_01
            ' right-aligned with a 15 px margin: a tab control 900 wide gives left 785, and with
            ' width 100 the label ends at 885
            .lbl_id.Location = New Point(.tbc_1.Width - 115, 10)
            .lbl_id.Width = 100

            .lbl_rdate.Parent = .tbp_01
            .lbl_rdate.Location = New Point(.lbl_id.Left, .lbl_id.Top + 15)
            .lbl_rdate.Width = .lbl_id.Width

            .txt_rdate.Parent = .tbp_01
            ' txt_rdate is laid exactly over the hidden lbl_rdate, so it takes over the label's
            ' slot
            .txt_rdate.Location = New Point(.lbl_rdate.Left, .lbl_rdate.Top)
            .txt_rdate.Width = .lbl_id.Width

            .cbx_direct.Parent = .tbp_01
            ' the checkbox's right edge lines up with lbl_id's right edge: left + 100 - 24
            .cbx_direct.Location = New Point(.lbl_id.Left + .lbl_id.Width - 24, .lbl_rdate.Top + 15)
            .cbx_direct.Width = 24

            .lbl_cbx_direct.Parent = .tbp_01
            .lbl_cbx_direct.Location = New Point(.lbl_id.Left, .cbx_direct.Top + 5)
            ' narrower than lbl_id so its text stays left of the checkbox sitting at the right end
            ' of the same column
            .lbl_cbx_direct.Width = .lbl_id.Width - 20

            .lbl_status.Parent = .tbp_01
            .lbl_status.Location = New Point(.lbl_id.Left, .cbx_direct.Top + 25)
            .lbl_status.Width = .lbl_id.Width

            .lbl_txt_status.Parent = .tbp_01
            .lbl_txt_status.Location = New Point(.lbl_id.Left, .lbl_status.Top + 15)
            .lbl_txt_status.Width = .lbl_id.Width

            ' same parent, position and width as the hidden lbl_txt_status, so it replaces that
            ' label on screen
            .txt_status.Parent = .lbl_txt_status.Parent
            .txt_status.Location = New Point(.lbl_txt_status.Left, .lbl_txt_status.Top)
            .txt_status.Width = .lbl_txt_status.Width
            ' 20 px shorter than the label it covers
            .txt_status.Height = .lbl_txt_status.Height - 20

            .lbl_addr.Parent = .tbp_01
            ' txt_1's current Left sets the left column for every tab, so txt_1 must already be
            ' placed; the Double result is converted to Integer, e.g. tab control height 500 gives
            ' top 125
            .lbl_addr.Location = New Point(.txt_1.Left, .tbc_1.Height * 0.25)
            ' equal margins left and right: page width minus twice the left offset
            .lbl_addr.Width = .tbp_01.Width - .lbl_addr.Left * 2
            .lbl_addr.Height = m_varsys.dsgn.int_lbl_main_h

            .lbl_web.Parent = .tbp_01
            .lbl_web.Location = New Point(.lbl_addr.Left, .tbc_1.Height * 0.75)
            .lbl_web.Width = .txt_1.Width
            .lbl_web.Height = .lbl_addr.Height

            .lbl_link_web.Parent = .tbp_01
            .lbl_link_web.Location = New Point(.lbl_web.Left, .lbl_web.Top + 25)
            .lbl_link_web.Width = .lbl_web.Width

            .txt_link_web.Parent = .tbp_01
            ' like txt_rdate and txt_status, it covers its hidden label exactly
            .txt_link_web.Location = New Point(.lbl_link_web.Left, .lbl_link_web.Top)
            .txt_link_web.Width = .lbl_link_web.Width

            .dgv_addr.Parent = .tbp_01
            .dgv_addr.Location = New Point(.lbl_addr.Left, .lbl_addr.Top + .lbl_addr.Height)
            .dgv_addr.Width = .lbl_addr.Width
            ' the grid fills from under its header to 40 px above the web box, e.g. header at 125
            ' with height 25 and txt_link_web at 400 gives 400 - 150 - 40 = 210
            .dgv_addr.Height = .txt_link_web.Top - .dgv_addr.Top - 40
            Dim int_w As Integer
            ' the width is copied into a local and passed to the shared routine with the column
            ' objects and the language string
            int_w = .dgv_addr.Width
            m_varsys.dsgn.sub_dsgn_dgv_addr_sel(.dgv_addr, int_w, .col_addr_sel, .addr_1, .addr_2, .addr_pcode, .addr_city, .addr_country, m_varsys.gstr_lng)

            m_varsys.dsgn.sub_dsgn_bt_dlt(.bt_dlt_addr, .bt_dlt_tooltip, m_varsys.gstr_lng)
            .bt_dlt_addr.Parent = .tbp_01
            ' each delete button goes 15 px left of its grid, top-aligned with it; the same
            ' pattern repeats on every tab
            .bt_dlt_addr.Location = New Point(.dgv_addr.Left - .bt_dlt_addr.Width - 15, .dgv_addr.Top)

            ' 2
            .lbl_phone.Parent = .tbp_02
            ' on this tab the three headers sit at 25 %, 50 % and 75 % of the tab control height,
            ' with mail in a second column at half the width
            .lbl_phone.Location = New Point(.txt_1.Left, .tbc_1.Height * 0.25)
            .lbl_phone.Width = 300
            .lbl_phone.Height = m_varsys.dsgn.int_lbl_main_h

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
            ' each grid fills the space down to 5 px above the next header
            .dgv_phone.Height = .lbl_mobil.Top - .dgv_phone.Top - 5

            .dgv_mobil.Parent = .tbp_02
            .dgv_mobil.Location = New Point(.dgv_phone.Left, .lbl_mobil.Top + .lbl_mobil.Height)
            .dgv_mobil.Width = .lbl_mobil.Width
            .dgv_mobil.Height = .lbl_fax.Top - .dgv_mobil.Top - 5

            .dgv_fax.Parent = .tbp_02
            .dgv_fax.Location = New Point(.dgv_phone.Left, .lbl_fax.Top + .lbl_fax.Height)
            .dgv_fax.Width = .lbl_fax.Width
            ' sized from tbp_01, which has the same size as tbp_02 since pages of one TabControl
            ' share a size
            .dgv_fax.Height = .tbp_01.Height * 0.15

            .dgv_mail.Parent = .tbp_02
            .dgv_mail.Location = New Point(.lbl_mail.Left, .lbl_mail.Top + .lbl_mail.Height)
            .dgv_mail.Width = .lbl_mail.Width
            .dgv_mail.Height = .tbp_01.Height * 0.5
            Dim int_a As Integer
            ' phone, fax and mobil grids all have lbl_phone's width, so one value serves the first
            ' three calls; int_a is then reset to the mail width, so the mail call must stay last
            int_a = .lbl_phone.Width
            m_varsys.dsgn.sub_dsgn_dgv_pfme_sel(.dgv_phone, int_a, "phone", .col_phone_sel, .dgv_phone_col_1, .dgv_phone_col_2, m_varsys.gstr_lng)
            m_varsys.dsgn.sub_dsgn_dgv_pfme_sel(.dgv_fax, int_a, "fax", .col_fax_sel, .dgv_fax_col_1, .dgv_fax_col_2, m_varsys.gstr_lng)
            m_varsys.dsgn.sub_dsgn_dgv_pfme_sel(.dgv_mobil, int_a, "mobil", .col_mobil_sel, .dgv_mobil_col_1, .dgv_mobil_col_2, m_varsys.gstr_lng)
            int_a = .lbl_mail.Width
            m_varsys.dsgn.sub_dsgn_dgv_pfme_sel(.dgv_mail, int_a, "mail", .col_mail_sel, .dgv_mail_col_1, .dgv_mail_col_2, m_varsys.gstr_lng)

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

            ' 3
            .lbl_contacts.Parent = .tbp_03
            ' reuses lbl_addr's position and size so the section headers line up across tabs
            .lbl_contacts.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            .lbl_contacts.Width = .lbl_addr.Width
            .lbl_contacts.Height = .lbl_addr.Height

            .lbl_note.Parent = .tbp_03
            .lbl_note.Location = New Point(.lbl_addr.Left, .tbc_1.Height * 0.65)
            .lbl_note.Width = .lbl_addr.Width
            .lbl_note.Height = .lbl_addr.Height

            .dgv_contacts.Parent = .tbp_03
            .dgv_contacts.Location = New Point(.lbl_contacts.Left, .lbl_contacts.Top + .lbl_contacts.Height)
            .dgv_contacts.Width = .lbl_contacts.Width
            ' contacts grid stops 10 px above the note header
            .dgv_contacts.Height = .lbl_note.Top - .dgv_contacts.Top - 10
            int_a = .dgv_contacts.Width
            m_varsys.dsgn.sub_dsgn_dgv_cont_sel(.dgv_contacts, int_a, .col_contacts_sel, .dgv_contacts_col_1, .dgv_contacts_col_2, .dgv_contacts_col_3, .dgv_contacts_col_4, .dgv_contacts_col_5, .dgv_contacts_col_6, .dgv_contacts_col_7, m_varsys.gstr_lng)

            m_varsys.dsgn.sub_dsgn_bt_dlt(.bt_dlt_cont, .bt_dlt_tooltip, m_varsys.gstr_lng)
            .bt_dlt_cont.Parent = .tbp_03
            .bt_dlt_cont.Location = New Point(.dgv_contacts.Left - .bt_dlt_cont.Width - 15, .dgv_contacts.Top)

            .txt_note.Parent = .tbp_03
            ' the note box starts 25 px below its header
            .txt_note.Location = New Point(.lbl_note.Left, .lbl_note.Top + 25)
            .txt_note.Width = .lbl_note.Width
            .txt_note.Height = .tbp_01.Height * 0.15

            ' 4
            .lbl_legal.Parent = .tbp_04
            .lbl_legal.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            .lbl_legal.Width = .lbl_addr.Width
            .lbl_legal.Height = .lbl_addr.Height

            .lbl_bank.Parent = .tbp_04
            ' the bank header starts at 55 % of the tab control height, leaving the top part to
            ' the legal grid
            .lbl_bank.Location = New Point(.lbl_addr.Left, .tbc_1.Height * 0.55)
            .lbl_bank.Width = .lbl_addr.Width
            .lbl_bank.Height = .lbl_addr.Height

            .dgv_leg.Parent = .tbp_04
            .dgv_leg.Location = New Point(.lbl_legal.Left, .lbl_legal.Top + .lbl_legal.Height)
            .dgv_leg.Width = .lbl_legal.Width
            .dgv_leg.Height = .lbl_bank.Top - .dgv_leg.Top - 10

            .dgv_bnk.Parent = .tbp_04
            .dgv_bnk.Location = New Point(.lbl_bank.Left, .lbl_bank.Top + .lbl_bank.Height)
            .dgv_bnk.Width = .lbl_bank.Width
            ' the bank grid takes the same height as the legal grid rather than filling to the
            ' page bottom
            .dgv_bnk.Height = .dgv_leg.Height
            Dim int_b As Integer
            ' the legal and bank grids share lbl_legal's width, so one value serves both calls
            int_b = .lbl_legal.Width
            m_varsys.dsgn.sub_dsgn_dgv_leg_sel(.dgv_leg, int_b, .col_leg_sel, .leg_corpnb, .leg_vatnb, .leg_regnb, .leg_note, m_varsys.gstr_lng)
            m_varsys.dsgn.sub_dsgn_dgv_bank_sel(.dgv_bnk, int_b, .col_bnk_sel, .bnk_name, .bnk_account, .bnk_iban, .bnk_bic, .bnk_note, m_varsys.gstr_lng)

            m_varsys.dsgn.sub_dsgn_bt_dlt(.bt_dlt_leg, .bt_dlt_tooltip, m_varsys.gstr_lng)
            .bt_dlt_leg.Parent = .tbp_04
            .bt_dlt_leg.Location = New Point(.dgv_leg.Left - .bt_dlt_leg.Width - 15, .dgv_leg.Top)

            m_varsys.dsgn.sub_dsgn_bt_dlt(.bt_dlt_bnk, .bt_dlt_tooltip, m_varsys.gstr_lng)
            .bt_dlt_bnk.Parent = .tbp_04
            .bt_dlt_bnk.Location = New Point(.dgv_bnk.Left - .bt_dlt_bnk.Width - 15, .dgv_bnk.Top)

            ' 5
            .lbl_services.Parent = .tbp_05
            .lbl_services.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            ' same margin formula as lbl_addr, so the result matches lbl_addr's width
            .lbl_services.Width = .tbp_01.Width - 2 * .lbl_services.Left
            .lbl_services.Height = .lbl_addr.Height

            .dgv_services.Parent = .tbp_05
            .dgv_services.Location = New Point(.lbl_services.Left, .lbl_services.Top + .lbl_services.Height)
            .dgv_services.Width = .lbl_services.Width
            ' copies the contacts grid height, so tab 3 must be laid out before this line
            .dgv_services.Height = .dgv_contacts.Height

            ' the fourteen fractions add up to exactly 1.00, so the columns fill the grid width;
            ' e.g. width 1000 gives 30, 130, 130, six columns of 70, four of 50 and 90
            .col_services_sel.Width = .dgv_services.Width * 0.03
            .dgv_services_col_1.Width = .dgv_services.Width * 0.13
            .dgv_services_col_2.Width = .dgv_services.Width * 0.13
            .dgv_services_col_3.Width = .dgv_services.Width * 0.07
            .dgv_services_col_4.Width = .dgv_services.Width * 0.07
            .dgv_services_col_5.Width = .dgv_services.Width * 0.07
            .dgv_services_col_6.Width = .dgv_services.Width * 0.07
            .dgv_services_col_7.Width = .dgv_services.Width * 0.07
            .dgv_services_col_8.Width = .dgv_services.Width * 0.07
            .dgv_services_col_9.Width = .dgv_services.Width * 0.05
            .dgv_services_col_10.Width = .dgv_services.Width * 0.05
            .dgv_services_col_11.Width = .dgv_services.Width * 0.05
            .dgv_services_col_12.Width = .dgv_services.Width * 0.05
            .dgv_services_col_13.Width = .dgv_services.Width * 0.09

            ' the settings after this call are assigned later, so they are what remains whatever
            ' the shared routine sets on this grid
            m_varsys.dsgn.sub_dsgn_dgv_lst(.dgv_services)
            .dgv_services.CellBorderStyle = DataGridViewCellBorderStyle.Sunken
            .col_services_sel.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .col_services_sel.DefaultCellStyle.Padding = New Padding(5, 0, 0, 0)
            ' column 3 gets a different decimal pattern from columns 4 to 8; NullValue "0" makes
            ' empty cells in these numeric columns show 0 instead of a blank
            .dgv_services_col_3.DefaultCellStyle.Format = "# ##0.##0"
            .dgv_services_col_3.DefaultCellStyle.NullValue = "0"
            .dgv_services_col_4.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_services_col_4.DefaultCellStyle.NullValue = "0"
            .dgv_services_col_5.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_services_col_5.DefaultCellStyle.NullValue = "0"
            .dgv_services_col_6.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_services_col_6.DefaultCellStyle.NullValue = "0"
            .dgv_services_col_7.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_services_col_7.DefaultCellStyle.NullValue = "0"
            .dgv_services_col_8.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_services_col_8.DefaultCellStyle.NullValue = "0"

            m_varsys.dsgn.sub_dsgn_bt_dlt(.bt_dlt_srv, .bt_dlt_tooltip, m_varsys.gstr_lng)
            .bt_dlt_srv.Parent = .tbp_05
            .bt_dlt_srv.Location = New Point(.dgv_services.Left - .bt_dlt_srv.Width - 15, .dgv_services.Top)

        End With
    End Sub

End Module
