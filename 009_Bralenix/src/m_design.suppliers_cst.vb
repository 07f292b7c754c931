' Lays out the controls of frm_suppliers_cst across five tab pages. It hides controls that are not
' used here, moves each label, panel, grid and text box onto its tab page, and sizes each one from
' tbc_1, tbp_01 or controls already placed. The layout is a chain of references: lbl_id anchors
' the right-hand status column, lbl_addr fixes the left margin and top row for every tab, and
' lbl_mail fixes the second column, so each anchor must be set before the controls that read it.
' Grid columns are configured by dsgn helpers, which receive the grid, a width, the "cst" key, the
' column objects and the language in gstr_lng. All positions reflect tbc_1's size at the moment of
' the call.
Partial Module m_design

#Region "Design"

    ''' <summary>
    ''' Works on the default instance of frm_suppliers_cst and returns nothing. The statement order
    ''' matters, because later controls read the Left, Top, Width or Height of earlier ones.
    ''' </summary>
    Friend Sub sub_dsgn_suppliers_cst()
        ' Holds the width handed to each dsgn grid helper, and is reassigned before each group of
        ' calls.
        Dim int_w As Integer
        With frm_suppliers_cst
            .h_pnl.Visible = False
            .rpv.Visible = False
            .lbl_main.Visible = False
            .lst_selection.Visible = False
            .bt_option.Visible = False
            .gbx_list.Visible = False
            ' txt_1 is only made read-only, never moved, yet its Left becomes lbl_addr.Left below
            ' and so sets the left margin of all five tabs.
            .txt_1.ReadOnly = True
            .txt_2.ReadOnly = True

            .lbl_id.Parent = .tbp_01
            ' Places lbl_id 115 px in from tbc_1's right edge, with width 100, leaving a 15 px
            ' margin; with tbc_1 800 wide it spans 685 to 785.
            .lbl_id.Location = New Point(.tbc_1.Width - 115, 10)
            .lbl_id.Width = 100

            .lbl_rdate.Parent = .tbp_01
            ' The status column stacks downward in 15 px steps from lbl_id.
            .lbl_rdate.Location = New Point(.lbl_id.Left, .lbl_id.Top + 15)
            .lbl_rdate.Width = .lbl_id.Width

            .cbx_direct.Parent = .tbp_01
            ' Right-aligns the 24 px check box with lbl_id: 685 + 100 - 24 = 761, so it also ends
            ' at 785.
            .cbx_direct.Location = New Point(.lbl_id.Left + .lbl_id.Width - 24, .lbl_rdate.Top + 15)
            .cbx_direct.Width = 24

            .lbl_cbx_direct.Parent = .tbp_01
            ' Sits 5 px lower than the check box, which puts its text level with the box's caption
            ' area.
            .lbl_cbx_direct.Location = New Point(.lbl_id.Left, .cbx_direct.Top + 5)
            .lbl_cbx_direct.Width = .lbl_id.Width - 20

            .lbl_status.Parent = .tbp_01
            ' Starts 25 px below the check box so it clears the box's height, and lbl_txt_status
            ' follows 15 px lower.
            .lbl_status.Location = New Point(.lbl_id.Left, .cbx_direct.Top + 25)
            .lbl_status.Width = .lbl_id.Width

            .lbl_txt_status.Parent = .tbp_01
            .lbl_txt_status.Location = New Point(.lbl_id.Left, .lbl_status.Top + 15)
            .lbl_txt_status.Width = .lbl_id.Width
            '1
            .lbl_addr.Parent = .tbp_01
            ' tbc_1.Height * 0.25 is a Double converted implicitly to Integer, with banker's
            ' rounding; a height of 400 gives Top 100. Every later tab copies this Left and Top,
            ' so all their headers line up.
            .lbl_addr.Location = New Point(.txt_1.Left, .tbc_1.Height * 0.25)
            .lbl_addr.Width = 300
            .lbl_addr.Height = dsgn.int_lbl_main_h
            '2
            .lbl_web.Parent = .tbp_01
            ' Places the web section at three quarters of the tab height, below the address block.
            .lbl_web.Location = New Point(.lbl_addr.Left, .tbc_1.Height * 0.75)
            .lbl_web.Width = .lbl_addr.Width
            .lbl_web.Height = .lbl_addr.Height
            '3
            .pnl_addr.Parent = .tbp_01
            ' Indents the address panel 50 px under its header and shrinks it by the same 50 px,
            ' so with lbl_addr 300 wide the panel is 250 wide and ends at the header's right edge.
            .pnl_addr.Location = New Point(.lbl_addr.Left + 50, .lbl_addr.Top + 25)
            .pnl_addr.Width = .lbl_addr.Width - 50
            .pnl_addr.Height = 120

            ' No Parent is set for the address fields, so these coordinates are relative to
            ' whatever container already holds them.
            .txt_addr_1.Location = New Point(0, 0)
            .txt_addr_1.Width = .pnl_addr.Width

            .txt_addr_2.Location = New Point(0, 25)
            .txt_addr_2.Width = .pnl_addr.Width

            ' Rows are 25 px apart. The 50 px postcode and the city field have a 5 px gap between
            ' them, so the city starts at 55 and fills the rest: 250 - 55 = 195.
            .txt_pcode.Location = New Point(0, 50)
            .txt_pcode.Width = 50
            .txt_city.Location = New Point(55, .txt_pcode.Top)
            .txt_city.Width = .pnl_addr.Width - 55
            ' The country field lines up under the city field, with the same left edge and width.
            .txt_country.Location = New Point(55, 75)
            .txt_country.Width = .txt_city.Width

            .lbl_link_web.Parent = .tbp_01
            .lbl_link_web.Location = New Point(.lbl_web.Left, .lbl_web.Top + 25)
            .lbl_link_web.Width = .lbl_web.Width

            .pct_addr_left.Parent = .tbp_01
            ' The two 10x10 pictures fill the 50 px indent left of the panel, side by side with a
            ' 5 px gap. lbl_addr_nb sits under them with width 10 + 10 + 5 = 25.
            .pct_addr_left.Location = New Point(.lbl_addr.Left, .pnl_addr.Top)
            .pct_addr_left.Size = New System.Drawing.Size(10, 10)
            .pct_addr_right.Parent = .tbp_01
            .pct_addr_right.Location = New Point(.pct_addr_left.Left + .pct_addr_left.Width + 5, .pct_addr_left.Top)
            .pct_addr_right.Size = .pct_addr_left.Size
            .lbl_addr_nb.Parent = .tbp_01
            .lbl_addr_nb.Location = New Point(.pct_addr_left.Left, .pct_addr_left.Top + .pct_addr_left.Height)
            .lbl_addr_nb.Width = .pct_addr_left.Width + .pct_addr_right.Width + 5
            .lbl_addr_nb.Height = 25
            '============================================================================================
            .lbl_phone.Parent = .tbp_02
            ' The tab 2 headers reuse lbl_addr's position and size, so switching tabs keeps the
            ' header in the same place.
            .lbl_phone.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            .lbl_phone.Width = .lbl_addr.Width
            .lbl_phone.Height = .lbl_addr.Height

            .lbl_mobil.Parent = .tbp_02
            ' Phone, mobile and fax headers sit at the top row, half height and three-quarter
            ' height of tbc_1.
            .lbl_mobil.Location = New Point(.lbl_phone.Left, .tbc_1.Height * 0.5)
            .lbl_mobil.Width = .lbl_addr.Width
            .lbl_mobil.Height = .lbl_addr.Height

            .lbl_fax.Parent = .tbp_02
            .lbl_fax.Location = New Point(.lbl_phone.Left, .tbc_1.Height * 0.75)
            .lbl_fax.Width = .lbl_addr.Width
            .lbl_fax.Height = .lbl_addr.Height

            .lbl_mail.Parent = .tbp_02
            ' Starts the second column at the horizontal middle of tbc_1, 50 px wider than the
            ' left headers.
            .lbl_mail.Location = New Point(.tbc_1.Width * 0.5, .lbl_addr.Top)
            .lbl_mail.Width = .lbl_addr.Width + 50
            .lbl_mail.Height = .lbl_addr.Height

            .dgv_phone.Parent = .tbp_02
            .dgv_phone.Location = New Point(.lbl_phone.Left, .lbl_phone.Top + .lbl_phone.Height)
            .dgv_phone.Width = .lbl_phone.Width
            ' Each grid fills from under its header to 5 px above the next header. With tbc_1 400
            ' high and a 20 px header, dgv_phone starts at 120 and is 200 - 120 - 5 = 75 high.
            .dgv_phone.Height = .lbl_mobil.Top - .dgv_phone.Top - 5

            .dgv_mobil.Parent = .tbp_02
            .dgv_mobil.Location = New Point(.dgv_phone.Left, .lbl_mobil.Top + .lbl_mobil.Height)
            .dgv_mobil.Width = .lbl_mobil.Width
            .dgv_mobil.Height = .lbl_fax.Top - .dgv_mobil.Top - 5

            .dgv_fax.Parent = .tbp_02
            .dgv_fax.Location = New Point(.dgv_phone.Left, .lbl_fax.Top + .lbl_fax.Height)
            .dgv_fax.Width = .lbl_fax.Width
            ' The last grid in the column has no header below it, so its height is a fraction of
            ' tbp_01 instead.
            .dgv_fax.Height = .tbp_01.Height * 0.15

            .dgv_mail.Parent = .tbp_02
            .dgv_mail.Location = New Point(.lbl_mail.Left, .lbl_mail.Top + .lbl_mail.Height)
            .dgv_mail.Width = .lbl_mail.Width
            .dgv_mail.Height = .tbp_01.Height * 0.5

            ' The three left grids share lbl_phone's width, which equals their own width set
            ' above.
            int_w = .lbl_phone.Width
            dsgn.sub_dsgn_dgv_pfme(frm_suppliers_cst.dgv_phone, int_w, "cst", "phone", frm_suppliers_cst.dgv_phone_col_1, frm_suppliers_cst.dgv_phone_col_2, gstr_lng)
            dsgn.sub_dsgn_dgv_pfme(frm_suppliers_cst.dgv_fax, int_w, "cst", "fax", frm_suppliers_cst.dgv_fax_col_1, frm_suppliers_cst.dgv_fax_col_2, gstr_lng)
            dsgn.sub_dsgn_dgv_pfme(frm_suppliers_cst.dgv_mobil, int_w, "cst", "mobil", frm_suppliers_cst.dgv_mobil_col_1, frm_suppliers_cst.dgv_mobil_col_2, gstr_lng)
            int_w = .lbl_mail.Width
            dsgn.sub_dsgn_dgv_pfme(frm_suppliers_cst.dgv_mail, int_w, "cst", "mail", frm_suppliers_cst.dgv_mail_col_1, frm_suppliers_cst.dgv_mail_col_2, gstr_lng)
            '============================================================================================
            .lbl_contacts.Parent = .tbp_03
            .lbl_contacts.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            ' Spans from the left column to the mail column's right edge: with phone at 20 and
            ' mail at 400 wide 350, (400 - 20) + 350 = 730.
            .lbl_contacts.Width = (.lbl_mail.Left - .lbl_phone.Left) + .lbl_mail.Width
            .lbl_contacts.Height = .lbl_addr.Height

            .lbl_note.Parent = .tbp_03
            ' The note header takes the fax row's height on tab 3.
            .lbl_note.Location = New Point(.lbl_contacts.Left, .lbl_fax.Top)
            .lbl_note.Width = .lbl_contacts.Width
            .lbl_note.Height = .lbl_contacts.Height

            .dgv_contacts.Parent = .tbp_03
            .dgv_contacts.Location = New Point(.lbl_contacts.Left, .lbl_contacts.Top + .lbl_contacts.Height)
            .dgv_contacts.Width = .lbl_contacts.Width
            ' Uses the same fill-to-next-header rule, ending 5 px above lbl_note.
            .dgv_contacts.Height = .lbl_note.Top - .dgv_contacts.Top - 5

            int_w = .dgv_contacts.Width
            ' Passes all seven contact columns and the grid's full width to the helper.
            dsgn.sub_dsgn_dgv_cont(frm_suppliers_cst.dgv_contacts, int_w, "cst", frm_suppliers_cst.dgv_contacts_col_1, frm_suppliers_cst.dgv_contacts_col_2, frm_suppliers_cst.dgv_contacts_col_3, frm_suppliers_cst.dgv_contacts_col_4, frm_suppliers_cst.dgv_contacts_col_5, frm_suppliers_cst.dgv_contacts_col_6, frm_suppliers_cst.dgv_contacts_col_7, gstr_lng)

            .txt_note.Parent = .tbp_03
            .txt_note.Location = New Point(.lbl_note.Left, .lbl_note.Top + 25)
            .txt_note.Width = .lbl_note.Width
            .txt_note.Height = .tbp_01.Height * 0.15
            '============================================================================================
            .lbl_legal.Parent = .tbp_04
            ' On tab 4, the legal block reuses the left column and the bank block reuses the mail
            ' column's position.
            .lbl_legal.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            .lbl_legal.Width = .lbl_addr.Width
            .lbl_legal.Height = .lbl_addr.Height

            .lbl_bank.Parent = .tbp_04
            .lbl_bank.Location = New Point(.lbl_mail.Left, .lbl_mail.Top)
            .lbl_bank.Width = .lbl_addr.Width
            .lbl_bank.Height = .lbl_addr.Height

            .pnl_legal.Parent = .tbp_04
            .pnl_legal.Location = New Point(.lbl_legal.Left + 50, .lbl_legal.Top + 25)
            .pnl_legal.Width = .lbl_legal.Width - 50
            .pnl_legal.Height = 180

            .lbl_siret.Location = New Point(0, 0)
            ' Splits the panel 25/75 with a 10 px gap. For a width of 250, the label gets 62 (62.5
            ' rounds to even) and the text box starts at 72 with 178 (177.5 rounds to even),
            ' ending exactly at 250.
            .lbl_siret.Width = .pnl_legal.Width * 0.25
            .lbl_vat.Location = New Point(0, 25)
            .lbl_vat.Width = .lbl_siret.Width
            .lbl_urssaf.Location = New Point(0, 50)
            .lbl_urssaf.Width = .lbl_siret.Width
            ' The note row jumps to 120, leaving space below the last 25 px row.
            .lbl_legal_note.Location = New Point(0, 120)
            .lbl_legal_note.Width = .lbl_siret.Width

            .txt_siret.Location = New Point(.lbl_siret.Width + 10, .lbl_siret.Top)
            .txt_siret.Width = .pnl_legal.Width * 0.75 - 10
            .txt_vat.Location = New Point(.txt_siret.Left, .lbl_vat.Top)
            .txt_vat.Width = .txt_siret.Width
            .txt_urssaf.Location = New Point(.txt_siret.Left, .lbl_urssaf.Top)
            .txt_urssaf.Width = .txt_siret.Width
            .txt_legal_note.Location = New Point(.txt_siret.Left, .lbl_legal_note.Top)
            .txt_legal_note.Width = .txt_siret.Width

            .pct_legal_left.Parent = .tbp_04
            .pct_legal_left.Location = New Point(.lbl_legal.Left, .pnl_legal.Top)
            .pct_legal_left.Size = New System.Drawing.Size(10, 10)
            .pct_legal_right.Parent = .tbp_04
            .pct_legal_right.Location = New Point(.pct_legal_left.Left + .pct_legal_left.Width + 5, .pct_legal_left.Top)
            .pct_legal_right.Size = .pct_legal_left.Size
            .lbl_legal_nb.Parent = .tbp_04
            .lbl_legal_nb.Location = New Point(.pct_legal_left.Left, .pct_legal_left.Top + .pct_legal_left.Height)
            .lbl_legal_nb.Width = .pct_legal_left.Width + .pct_legal_right.Width + 5
            .lbl_legal_nb.Height = 25

            .pnl_bank.Parent = .tbp_04
            .pnl_bank.Location = New Point(.lbl_bank.Left + 50, .lbl_bank.Top + 25)
            .pnl_bank.Width = .lbl_bank.Width - 50
            ' Copies the legal panel's height so both blocks on tab 4 end level.
            .pnl_bank.Height = .pnl_legal.Height

            .lbl_bank_bank.Location = New Point(0, 0)
            ' The bank block uses a 20/80 split: for 250, the labels get 50 and the text boxes
            ' start at 60 with width 190.
            .lbl_bank_bank.Width = .pnl_bank.Width * 0.2
            .lbl_bank_acount.Location = New Point(0, 25)
            .lbl_bank_acount.Width = .lbl_bank_bank.Width
            .lbl_bank_iban.Location = New Point(0, 50)
            .lbl_bank_iban.Width = .lbl_bank_bank.Width
            .lbl_bank_bic.Location = New Point(0, 75)
            .lbl_bank_bic.Width = .lbl_bank_bank.Width
            .lbl_bank_note.Location = New Point(0, 120)
            .lbl_bank_note.Width = .lbl_bank_bank.Width

            .txt_bank_bank.Location = New Point(.lbl_bank_bank.Width + 10, .lbl_bank_bank.Top)
            .txt_bank_bank.Width = .pnl_bank.Width * 0.8 - 10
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
            .pct_bank_left.Size = New System.Drawing.Size(10, 10)
            .pct_bank_right.Parent = .tbp_04
            .pct_bank_right.Location = New Point(.pct_bank_left.Left + .pct_bank_left.Width + 5, .pct_bank_left.Top)
            .pct_bank_right.Size = .pct_bank_left.Size
            .lbl_bank_nb.Parent = .tbp_04
            .lbl_bank_nb.Location = New Point(.pct_bank_left.Left, .pct_bank_left.Top + .pct_bank_left.Height)
            .lbl_bank_nb.Width = .pct_bank_left.Width + .pct_bank_right.Width + 5
            ' Reads lbl_legal_nb's height, so the legal block must be laid out first.
            .lbl_bank_nb.Height = .lbl_legal_nb.Height
            '============================================================================================
            .lbl_services.Parent = .tbp_05
            .lbl_services.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            ' Subtracting twice the left offset from tbp_01's width leaves equal margins on both
            ' sides.
            .lbl_services.Width = .tbp_01.Width - (2 * .lbl_services.Left)
            .lbl_services.Height = .lbl_addr.Height

            .dgv_services.Parent = .tbp_05
            .dgv_services.Location = New Point(.lbl_services.Left, .lbl_services.Top + .lbl_services.Height)
            .dgv_services.Width = .lbl_services.Width
            ' Copies the contacts grid height, which is only valid after tab 3 has been laid out.
            .dgv_services.Height = .dgv_contacts.Height

            ' The thirteen fractions add up to exactly 1.00 (2 x 0.13 + 6 x 0.07 + 4 x 0.05 +
            ' 0.12). With a 730 px grid, 0.13 gives 94.9, converted to 95.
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
            .dgv_services_col_13.Width = .dgv_services.Width * 0.12
            ' Passes the grid to the shared dsgn list helper only after its column widths are set.
            dsgn.sub_dsgn_dgv_lst(.dgv_services)


            ' Column 3 gets its own format string while columns 4 to 8 share another. The
            ' NullValue of "0" makes empty or DBNull cells display 0 instead of a blank.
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
        End With

    End Sub

#End Region

End Module
