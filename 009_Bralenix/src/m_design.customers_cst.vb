' Positions and sizes the controls of frm_customers_cst at run time, all inside one With block on
' that form. The sub first hides or removes controls the form does not use and locks two text
' boxes. It then moves each remaining control onto one of four tab pages. Nearly every location is
' computed from the width and height of tbc_1 or from a control placed earlier, so the statements
' depend on their order. Pages 2 to 4 reuse the columns and rows set on page 1, and the grid
' columns are built by the shared m_varsys.dsgn helpers using the language in gstr_lng.
Imports System.IO.Path
Imports System.Data.SqlServerCe

Partial Module m_design

    '4-cst
    Friend Sub sub_dsgn_customers_cst()

        ' Everything below acts on the form frm_customers_cst itself, so the layout is applied to
        ' whichever instance that name resolves to when the sub runs.
        With frm_customers_cst
            ' These header, list and option controls are hidden rather than disposed, so other
            ' code can still read or show them.
            .h_pnl.Visible = False
            .rpv.Visible = False
            ' Removing tbp_05 detaches the page from tbc_1, leaving only pages 1 to 4 visible.
            .tbc_1.TabPages.Remove(.tbp_05)
            .lbl_main.Visible = False
            .lst_selection.Visible = False
            .bt_option.Visible = False
            .gbx_list.Visible = False
            ' txt_1 and txt_2 stay visible but read-only; txt_1.Left also sets the left margin of
            ' every section below.
            .txt_1.ReadOnly = True
            .txt_2.ReadOnly = True

            ' Sets up a right-hand column on page 1 starting 145 px from the right edge of tbc_1
            ' and 115 px wide, leaving a 30 px margin; with a width of 800 it spans x 655 to 770.
            .lbl_id.Parent = .tbp_01
            .lbl_id.Location = New Point(.tbc_1.Width - 145, 5)
            .lbl_id.Width = 115
            ' Rows in this column step down 15 px from lbl_id at y 5, giving y 20, 35, 40, 60, 75,
            ' 90 and 95 for the controls that follow.
            .lbl_rdate.Parent = .tbp_01
            .lbl_rdate.Location = New Point(.lbl_id.Left, .lbl_id.Top + 15)
            .lbl_rdate.Width = .lbl_id.Width
            .cbx_direct.Parent = .tbp_01
            ' Left = lbl_id.Left + 115 - 24, so this 24 px checkbox ends exactly at the column's
            ' right edge (655 + 91 = 746, 746 + 24 = 770).
            .cbx_direct.Location = New Point(.lbl_id.Left + .lbl_id.Width - 24, .lbl_rdate.Top + 15)
            .cbx_direct.Width = 24
            .lbl_cbx_direct.Parent = .tbp_01
            .lbl_cbx_direct.Location = New Point(.lbl_id.Left, .cbx_direct.Top + 5)
            ' Its caption sits 5 px lower than the checkbox to line up with its text and is 20 px
            ' narrower than the column, ending just before the box.
            .lbl_cbx_direct.Width = .lbl_id.Width - 20
            .lbl_status.Parent = .tbp_01
            .lbl_status.Location = New Point(.lbl_id.Left, .cbx_direct.Top + 25)
            .lbl_status.Width = .lbl_id.Width
            .lbl_txt_status.Parent = .tbp_01
            .lbl_txt_status.Location = New Point(.lbl_id.Left, .lbl_status.Top + 15)
            .lbl_txt_status.Width = .lbl_id.Width
            ' cbx_logo reuses cbx_direct.Left so both checkboxes line up in the same right-aligned
            ' slot.
            .cbx_logo.Parent = .tbp_01
            .cbx_logo.Location = New Point(.cbx_direct.Left, .lbl_txt_status.Top + 15)
            .cbx_logo.Width = 24
            .lbl_cbx_logo.Parent = .tbp_01
            ' This caption starts 20 px left of the column and keeps the full 115 px width, ending
            ' at 750, next to the box at 746.
            .lbl_cbx_logo.Location = New Point(.lbl_id.Left - 20, .cbx_logo.Top + 5)
            .lbl_cbx_logo.Width = .lbl_id.Width

            .lbl_addr.Parent = .tbp_01
            ' The section headings sit at a quarter, half-width and three quarters of tbc_1.
            ' Integer times Double gives a Double that becomes a Point coordinate, so a height of
            ' 500 puts lbl_addr at y 125 and lbl_web at y 375.
            .lbl_addr.Location = New Point(.txt_1.Left, .tbc_1.Height * 0.25)
            .lbl_addr.Width = 300
            ' The heading height comes from the shared design setting, so all section headings on
            ' pages 1 to 4 share that height.
            .lbl_addr.Height = m_varsys.dsgn.int_lbl_main_h
            .lbl_faddr.Parent = .tbp_01
            ' The second address column starts at the horizontal middle of tbc_1, for example x
            ' 400 when the width is 800.
            .lbl_faddr.Location = New Point(.tbc_1.Width * 0.5, .lbl_addr.Top)
            .lbl_faddr.Width = .lbl_addr.Width
            .lbl_faddr.Height = .lbl_addr.Height
            .lbl_web.Parent = .tbp_01
            .lbl_web.Location = New Point(.lbl_addr.Left, .tbc_1.Height * 0.75)
            .lbl_web.Width = .lbl_addr.Width
            .lbl_web.Height = .lbl_addr.Height

            .pnl_addr.Parent = .tbp_01
            ' The panel is indented 50 px and shortened by 50 px, so its right edge matches the
            ' heading's right edge (left+50 plus 300-50).
            .pnl_addr.Location = New Point(.lbl_addr.Left + 50, .lbl_addr.Top + 25)
            .pnl_addr.Width = .lbl_addr.Width - 50
            .pnl_addr.Height = 120
            .txt_addr_1.Location = New Point(0, 0)
            .txt_addr_1.Width = .pnl_addr.Width
            .txt_addr_2.Location = New Point(0, 25)
            .txt_addr_2.Width = .pnl_addr.Width
            .txt_pcode.Location = New Point(0, 50)
            .txt_pcode.Width = 50
            ' The child boxes use panel coordinates on a 25 px grid: pcode is 50 px wide and city
            ' starts at 55, taking the rest of the row; country starts at x 55 and has the same
            ' width as city.
            .txt_city.Location = New Point(55, .txt_pcode.Top)
            .txt_city.Width = .pnl_addr.Width - 55
            .txt_country.Location = New Point(55, 75)
            .txt_country.Width = .txt_city.Width

            .pnl_faddr.Parent = .tbp_01
            ' This panel is indented only 30 px from its heading, but it copies pnl_addr's width
            ' and height.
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

            ' The link label is placed one 25 px row below lbl_web and has the same width.
            .lbl_link_web.Parent = .tbp_01
            .lbl_link_web.Location = New Point(.lbl_web.Left, .lbl_web.Top + 25)
            .lbl_link_web.Width = .lbl_web.Width

            ' Each pair of 10x10 pictures sits in the gap left by the panel indent, 5 px apart,
            ' spanning 25 px from the heading's left edge.
            .pct_addr_left.Parent = .tbp_01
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
            ' The count label below each pair has a width of 10 + 10 + 5 = 25 px, matching the
            ' span of the pair above it.
            .lbl_addr_nb.Parent = .tbp_01
            .lbl_addr_nb.Location = New Point(.pct_addr_left.Left, .pct_addr_left.Top + .pct_addr_left.Height)
            .lbl_addr_nb.Width = .pct_addr_left.Width + .pct_addr_right.Width + 5
            .lbl_addr_nb.Height = 25
            .lbl_faddr_nb.Parent = .tbp_01
            .lbl_faddr_nb.Location = New Point(.pct_faddr_left.Left, .pct_faddr_left.Top + .pct_faddr_left.Height)
            .lbl_faddr_nb.Width = .pct_faddr_left.Width + .pct_faddr_right.Width + 5
            .lbl_faddr_nb.Height = .lbl_addr_nb.Height

            ' Page 2 copies page 1's coordinates: phone takes the lbl_addr slot, mail the
            ' lbl_faddr slot, and mobil and fax drop to half and three quarters of tbc_1's height.
            .lbl_phone.Parent = .tbp_02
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
            ' Mail is 50 px wider than the other headings, and that wider value is used again for
            ' the mail grid columns and for the page 3 span.
            .lbl_mail.Width = .lbl_addr.Width + 50
            .lbl_mail.Height = .lbl_addr.Height

            ' Each grid starts directly under its heading, and its height fills the space down to
            ' 5 px above the next heading. With heading height h = 20 and tbc_1 height 500, the
            ' phone grid starts at 145 and measures 250 - 145 - 5 = 100.
            .dgv_phone.Parent = .tbp_02
            .dgv_phone.Location = New Point(.lbl_phone.Left, .lbl_phone.Top + .lbl_phone.Height)
            .dgv_phone.Width = .lbl_phone.Width
            ' This uses lbl_mobil.Top, so the mobil heading must be positioned before this line
            ' runs.
            .dgv_phone.Height = .lbl_mobil.Top - .dgv_phone.Top - 5
            .dgv_mobil.Parent = .tbp_02
            .dgv_mobil.Location = New Point(.dgv_phone.Left, .lbl_mobil.Top + .lbl_mobil.Height)
            .dgv_mobil.Width = .lbl_mobil.Width
            .dgv_mobil.Height = .lbl_fax.Top - .dgv_mobil.Top - 5
            .dgv_fax.Parent = .tbp_02
            .dgv_fax.Location = New Point(.dgv_phone.Left, .lbl_fax.Top + .lbl_fax.Height)
            .dgv_fax.Width = .lbl_fax.Width
            ' With no heading below it, the fax grid takes 15 percent of tbp_01's height. Mail
            ' takes half, because nothing sits below it in its column.
            .dgv_fax.Height = .tbp_01.Height * 0.15
            .dgv_mail.Parent = .tbp_02
            .dgv_mail.Location = New Point(.lbl_mail.Left, .lbl_mail.Top + .lbl_mail.Height)
            .dgv_mail.Width = .lbl_mail.Width
            .dgv_mail.Height = .tbp_01.Height * 0.5

            ' All three grids in the left column get their columns from the 300 px heading width.
            ' The mail grid is then built with the wider mail width.
            Dim col01w As Integer = .lbl_phone.Width
            m_varsys.dsgn.sub_dsgn_dgv_pfme(.dgv_phone, col01w, "cst", "phone", .dgv_phone_col_1, .dgv_phone_col_2, gstr_lng)
            m_varsys.dsgn.sub_dsgn_dgv_pfme(.dgv_fax, col01w, "cst", "fax", .dgv_fax_col_1, .dgv_fax_col_2, gstr_lng)
            m_varsys.dsgn.sub_dsgn_dgv_pfme(.dgv_mobil, col01w, "cst", "mobil", .dgv_mobil_col_1, .dgv_mobil_col_2, gstr_lng)
            col01w = .lbl_mail.Width
            m_varsys.dsgn.sub_dsgn_dgv_pfme(.dgv_mail, col01w, "cst", "mail", .dgv_mail_col_1, .dgv_mail_col_2, gstr_lng)

            ' The contacts heading spans from the phone column's left edge to the mail column's
            ' right edge: with lbl_phone.Left 20 and lbl_mail.Left 400 that is 400 - 20 + 350 =
            ' 730 px.
            .lbl_contacts.Parent = .tbp_03
            .lbl_contacts.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            .lbl_contacts.Width = .lbl_mail.Left - .lbl_phone.Left + .lbl_mail.Width
            .lbl_contacts.Height = .lbl_addr.Height
            .lbl_note.Parent = .tbp_03
            .lbl_note.Location = New Point(.lbl_contacts.Left, .lbl_fax.Top)
            .lbl_note.Width = .lbl_contacts.Width
            .lbl_note.Height = .lbl_contacts.Height
            .dgv_contacts.Parent = .tbp_03
            ' The contacts grid fills the space from under its heading to 5 px above lbl_note,
            ' which is at the fax row.
            .dgv_contacts.Location = New Point(.lbl_contacts.Left, .lbl_contacts.Top + .lbl_contacts.Height)
            .dgv_contacts.Width = .lbl_contacts.Width
            .dgv_contacts.Height = .lbl_note.Top - .dgv_contacts.Top - 5

            ' The column widths come from the grid's own width, which is why it is set before this
            ' call.
            Dim col02w As Integer = .dgv_contacts.Width
            m_varsys.dsgn.sub_dsgn_dgv_cont(.dgv_contacts, col02w, "cst", .dgv_contacts_col_1, .dgv_contacts_col_2,
                .dgv_contacts_col_3, .dgv_contacts_col_4, .dgv_contacts_col_5, .dgv_contacts_col_6, .dgv_contacts_col_7, gstr_lng)
            ' The note box sits one 25 px row below its heading and is 15 percent of tbp_01's
            ' height tall.
            .txt_note.Parent = .tbp_03
            .txt_note.Location = New Point(.lbl_note.Left, .lbl_note.Top + 25)
            .txt_note.Width = .lbl_note.Width
            .txt_note.Height = .tbp_01.Height * 0.15

            ' Page 4 reuses the two address column positions for the legal and bank sections.
            .lbl_legal.Parent = .tbp_04
            .lbl_legal.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            .lbl_legal.Width = .lbl_addr.Width
            .lbl_legal.Height = .lbl_addr.Height
            .lbl_bank.Parent = .tbp_04
            .lbl_bank.Location = New Point(.lbl_faddr.Left, .lbl_faddr.Top)
            .lbl_bank.Width = .lbl_addr.Width
            .lbl_bank.Height = .lbl_addr.Height

            ' The same 50 px indent is used as for the addresses, but this panel is 180 px tall to
            ' fit the lower note row.
            .pnl_legal.Parent = .tbp_04
            .pnl_legal.Location = New Point(.lbl_legal.Left + 50, .lbl_legal.Top + 25)
            .pnl_legal.Width = .lbl_legal.Width - 50
            .pnl_legal.Height = 180
            .lbl_siret.Location = New Point(0, 0)
            ' Captions take 20 percent of the panel and text boxes start 10 px after them with 80
            ' percent minus 10, so each row ends exactly at the panel edge (0.2w + 10 + 0.8w - 10
            ' = w).
            .lbl_siret.Width = .pnl_legal.Width * 0.2
            .lbl_vat.Location = New Point(0, 25)
            .lbl_vat.Width = .lbl_siret.Width
            .lbl_urssaf.Location = New Point(0, 50)
            .lbl_urssaf.Width = .lbl_siret.Width
            ' The note row sits at y 120, which leaves a gap after the three 25 px rows above it.
            .lbl_legal_note.Location = New Point(0, 120)
            .lbl_legal_note.Width = .lbl_siret.Width
            .txt_siret.Location = New Point(.lbl_siret.Width + 10, .lbl_siret.Top)
            .txt_siret.Width = .pnl_legal.Width * 0.8 - 10
            .txt_vat.Location = New Point(.txt_siret.Left, .lbl_vat.Top)
            .txt_vat.Width = .txt_siret.Width
            .txt_urssaf.Location = New Point(.txt_siret.Left, .lbl_urssaf.Top)
            .txt_urssaf.Width = .txt_siret.Width
            .txt_legal_note.Location = New Point(.txt_siret.Left, .lbl_legal_note.Top)
            .txt_legal_note.Width = .txt_siret.Width

            ' These markers and the count label repeat the 10x10 pair and 25 px label layout of
            ' the address sections.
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

            ' The bank panel mirrors pnl_legal's indent and height, so both page 4 panels line up.
            .pnl_bank.Parent = .tbp_04
            .pnl_bank.Location = New Point(.lbl_bank.Left + 50, .lbl_bank.Top + 25)
            .pnl_bank.Width = .lbl_bank.Width - 50
            .pnl_bank.Height = .pnl_legal.Height
            .lbl_bank_bank.Location = New Point(0, 0)
            .lbl_bank_bank.Width = .pnl_bank.Width * 0.2
            .lbl_bank_acount.Location = New Point(0, 25)
            .lbl_bank_acount.Width = .lbl_bank_bank.Width
            .lbl_bank_iban.Location = New Point(0, 50)
            .lbl_bank_iban.Width = .lbl_bank_bank.Width
            .lbl_bank_bic.Location = New Point(0, 75)
            .lbl_bank_bic.Width = .lbl_bank_bank.Width
            ' Bank has four 25 px rows, one more than legal, but its note row is also at y 120,
            ' level with the legal note.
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
            .pct_bank_left.Size = New Size(10, 10)
            .pct_bank_right.Parent = .tbp_04
            .pct_bank_right.Location = New Point(.pct_bank_left.Left + .pct_bank_left.Width + 5, .pct_bank_left.Top)
            .pct_bank_right.Size = .pct_bank_left.Size
            .lbl_bank_nb.Parent = .tbp_04
            .lbl_bank_nb.Location = New Point(.pct_bank_left.Left, .pct_bank_left.Top + .pct_bank_left.Height)
            .lbl_bank_nb.Width = .pct_bank_left.Width + .pct_bank_right.Width + 5
            ' The height is taken from lbl_legal_nb, so both count labels on page 4 stay the same
            ' size.
            .lbl_bank_nb.Height = .lbl_legal_nb.Height

        End With

    End Sub

End Module
