' Lays out the supplier-add form. It hides the list, print, view and close controls and moves the
' validate and cancel buttons into pnl_c. It then positions labels, grids and text boxes on five
' tab pages, using the tab control's size and the left edge of txt_1 as anchors. Each grid is
' sized before it is passed to a dsgn helper, which receives that width, the grid's columns and
' gstr_lng to finish the columns. Most positions are computed from controls placed earlier, so the
' statements must keep their order.
Partial Module m_design

#Region " ADD SUBS "
    '---------------------------------------------------------------------------------------------------------
    ' SUB DESIGN
    '---------------------------------------------------------------------------------------------------------
    Friend Sub sub_dsgn_suppliers_add()

        ' Every member reference below resolves against the form's default instance, so the layout
        ' applies to whichever instance that is when this runs.
        With frm_suppliers_add

            ' These controls are hidden, but bt_close, lbl_rdate and lbl_txt_status still have
            ' their coordinates read further down as layout anchors.
            .h_pnl.Visible = False
            .lbl_main.Visible = False
            .lst_selection.Visible = False
            .bt_option.Visible = False
            .bt_print.Visible = False
            .bt_view.Visible = False
            .bt_close.Visible = False
            .gbx_list.Visible = False
            ' lbl_rdate is hidden here yet still positioned below, because txt_rdate is placed
            ' exactly over it and it sets the 15 px row rhythm of the right-hand column.
            .lbl_rdate.Visible = False
            ' txt_status later takes this hidden label's parent, location and width, so the label
            ' acts as an invisible placeholder.
            With .lbl_txt_status
                .Visible = False
            End With

            ' The hidden link label reserves the spot where txt_link_web is drawn, and dgv_addr's
            ' height is measured against that spot.
            With .lbl_link_web
                .Visible = False
            End With

            ' button
            dsgn.sub_dsgn_bt_c(.bt_validate)
            .bt_validate.Parent = .pnl_c
            ' The validate button takes the hidden close button's coordinates, so moving bt_close
            ' in the designer moves validate too.
            .bt_validate.Location = New Point(.bt_close.Left, .bt_close.Top)
            .bt_validate.BringToFront()

            dsgn.sub_dsgn_bt_c(.bt_cancel)
            .bt_cancel.Parent = .pnl_c
            ' The cancel button sits two button heights plus 10 px above the bottom of pnl_c. For
            ' example, a 600 px panel with 30 px buttons gives Top = 600 - 60 - 10 = 530.
            .bt_cancel.Location = New Point(.bt_close.Left, .pnl_c.Height - .bt_close.Height * 2 - 10)


            ' TAB 1 
            .lbl_id.Parent = .tbp_01
            ' Anchors the right-hand info column 115 px from the tab control's right edge. With
            ' the 100 px width this leaves a 15 px margin; for tbc_1.Width = 800 the column spans
            ' 685 to 785.
            .lbl_id.Location = New Point(.tbc_1.Width - 115, 10)
            .lbl_id.Width = 100

            .lbl_rdate.Parent = .tbp_01
            .lbl_rdate.Location = New Point(.lbl_id.Left, .lbl_id.Top + 15)
            .lbl_rdate.Width = .lbl_id.Width
            .txt_rdate.Parent = .tbp_01
            .txt_rdate.Location = New Point(.lbl_rdate.Left, .lbl_rdate.Top)
            .txt_rdate.Width = .lbl_id.Width

            .cbx_direct.Parent = .tbp_01
            ' Right-aligns the 24 px checkbox with lbl_id's right edge (Left + 100 - 24), one 15
            ' px row below the date.
            .cbx_direct.Location = New Point(.lbl_id.Left + .lbl_id.Width - 24, .lbl_rdate.Top + 15)
            .cbx_direct.Width = 24

            .lbl_cbx_direct.Parent = .tbp_01
            ' The label is offset 5 px down to line up with the checkbox. It is 20 px narrower
            ' than lbl_id, so it stops before the checkbox.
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
            ' The status text box is 20 px shorter than the placeholder label it overlays, so its
            ' height depends on the label's designer height.
            .txt_status.Height = .lbl_txt_status.Height - 20


            .lbl_addr.Parent = .tbp_01
            ' The address block starts at a quarter of the tab control's height. Its width leaves
            ' the same margin on both sides: a 780 px page with Left = 20 gives 780 - 40 = 740.
            .lbl_addr.Location = New Point(.txt_1.Left, CInt(.tbc_1.Height * 0.25))
            .lbl_addr.Width = .tbp_01.Width - (.lbl_addr.Left * 2)
            .lbl_addr.Height = dsgn.int_lbl_main_h


            .lbl_web.Parent = .tbp_01
            ' The web section starts at three quarters of the tab height, and the address grid
            ' fills the space between the two sections.
            .lbl_web.Location = New Point(.lbl_addr.Left, CInt(.tbc_1.Height * 0.75))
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
            ' The grid runs from just under its header to 40 px above the link box. For
            ' tbc_1.Height = 400 and a 25 px header, Top = 125, the link box sits at 325 and
            ' Height = 325 - 125 - 40 = 160.
            .dgv_addr.Height = .txt_link_web.Top - .dgv_addr.Top - 40

            ' The address column fractions add up to 0.998, so the columns fill just under the
            ' grid's width.
            .addr_1.Width = CInt(.dgv_addr.Width * 0.25)
            .addr_2.Width = CInt(.dgv_addr.Width * 0.25)
            .addr_pcode.Width = CInt(.dgv_addr.Width * 0.1)
            .addr_city.Width = CInt(.dgv_addr.Width * 0.2)
            .addr_country.Width = CInt(.dgv_addr.Width * 0.198)
            Dim int_w_sup_dgv_1 As Integer = .dgv_addr.Width
            ' The helper receives the width measured after sizing, so it sees the final grid
            ' width.
            dsgn.sub_dsgn_dgv_addr(.dgv_addr, int_w_sup_dgv_1, .addr_1, .addr_2, .addr_pcode,
                                   .addr_city, .addr_country,
                                   gstr_lng)

            ' TAB PHONES
            .lbl_phone.Parent = .tbp_02
            ' The phone, mobile and fax blocks sit at 25%, 50% and 75% of the tab height. The mail
            ' block is placed at the horizontal midpoint, level with phone.
            .lbl_phone.Location = New Point(.txt_1.Left, CInt(.tbc_1.Height * 0.25))
            .lbl_phone.Width = 300
            .lbl_phone.Height = dsgn.int_lbl_main_h
            .lbl_mobil.Parent = .tbp_02
            .lbl_mobil.Location = New Point(.lbl_phone.Left, CInt(.tbc_1.Height * 0.5))
            .lbl_mobil.Width = .lbl_phone.Width
            .lbl_mobil.Height = .lbl_phone.Height
            .lbl_fax.Parent = .tbp_02
            .lbl_fax.Location = New Point(.lbl_phone.Left, CInt(.tbc_1.Height * 0.75))
            .lbl_fax.Width = .lbl_phone.Width
            .lbl_fax.Height = .lbl_phone.Height
            .lbl_mail.Parent = .tbp_02
            .lbl_mail.Location = New Point(CInt(.tbc_1.Width * 0.5), .lbl_phone.Top)
            .lbl_mail.Width = .lbl_phone.Width + 50
            .lbl_mail.Height = .lbl_phone.Height

            .dgv_phone.Parent = .tbp_02
            .dgv_phone.Location = New Point(.lbl_phone.Left, .lbl_phone.Top + .lbl_phone.Height)
            .dgv_phone.Width = .lbl_phone.Width
            ' Each grid stops 5 px above the next block's label, so the label positions set the
            ' grid heights.
            .dgv_phone.Height = .lbl_mobil.Top - .dgv_phone.Top - 5
            .dgv_mobil.Parent = .tbp_02
            .dgv_mobil.Location = New Point(.dgv_phone.Left, .lbl_mobil.Top + .lbl_mobil.Height)
            .dgv_mobil.Width = .lbl_mobil.Width
            .dgv_mobil.Height = .lbl_fax.Top - .dgv_mobil.Top - 5
            .dgv_fax.Parent = .tbp_02
            .dgv_fax.Location = New Point(.dgv_phone.Left, .lbl_fax.Top + .lbl_fax.Height)
            .dgv_fax.Width = .lbl_fax.Width
            ' The fax and mail grid heights are taken from tbp_01's height, not tbp_02's.
            .dgv_fax.Height = CInt(.tbp_01.Height * 0.15)
            .dgv_mail.Parent = .tbp_02
            .dgv_mail.Location = New Point(.lbl_mail.Left, .lbl_mail.Top + .lbl_mail.Height)
            .dgv_mail.Width = .lbl_mail.Width
            .dgv_mail.Height = CInt(.tbp_01.Height * 0.5)

            Dim int_w_sup_dgv_2 As Integer = .lbl_phone.Width
            dsgn.sub_dsgn_dgv_pfme(.dgv_phone, int_w_sup_dgv_2, "add", "phone", .dgv_phone_col_1, .dgv_phone_col_2, gstr_lng)
            dsgn.sub_dsgn_dgv_pfme(.dgv_fax, int_w_sup_dgv_2, "add", "fax", .dgv_fax_col_1, .dgv_fax_col_2, gstr_lng)
            dsgn.sub_dsgn_dgv_pfme(.dgv_mobil, int_w_sup_dgv_2, "add", "mobil", .dgv_mobil_col_1, .dgv_mobil_col_2, gstr_lng)
            ' The width variable is reused. Phone, fax and mobile are set up with lbl_phone's 300
            ' px, then it is reassigned to the 350 px mail width before the mail call.
            int_w_sup_dgv_2 = .lbl_mail.Width
            dsgn.sub_dsgn_dgv_pfme(.dgv_mail, int_w_sup_dgv_2, "add", "mail", .dgv_mail_col_1, .dgv_mail_col_2, gstr_lng)
            ' TAB CONTACTS 
            .lbl_contacts.Parent = .tbp_03
            ' The contacts header copies lbl_addr's coordinates, so headers line up across tabs;
            ' this needs lbl_addr to be placed first.
            .lbl_contacts.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            .lbl_contacts.Width = .lbl_addr.Width
            .lbl_contacts.Height = .lbl_addr.Height

            ' NOTES 
            .lbl_note.Parent = .tbp_03
            .lbl_note.Location = New Point(.lbl_addr.Left, CInt(.tbc_1.Height * 0.65))
            .lbl_note.Width = .lbl_addr.Width
            .lbl_note.Height = .lbl_addr.Height

            .dgv_contacts.Parent = .tbp_03
            .dgv_contacts.Location = New Point(.lbl_contacts.Left, .lbl_contacts.Top + .lbl_contacts.Height)
            .dgv_contacts.Width = .lbl_contacts.Width
            ' The contacts grid fills down to 10 px above the notes label at 65% of the tab
            ' height.
            .dgv_contacts.Height = .lbl_note.Top - .dgv_contacts.Top - 10

            Dim int_w_sup_dgv_3 As Integer = .dgv_contacts.Width
            dsgn.sub_dsgn_dgv_cont(.dgv_contacts, int_w_sup_dgv_3, "add",
                                   .dgv_contacts_col_1,
                                   .dgv_contacts_col_2,
                                   .dgv_contacts_col_3,
                                   .dgv_contacts_col_4,
                                   .dgv_contacts_col_5,
                                   .dgv_contacts_col_6,
                                   .dgv_contacts_col_7, gstr_lng)

            .txt_note.Parent = .tbp_03
            ' The note box starts 25 px below its label's top.
            .txt_note.Location = New Point(.lbl_note.Left, .lbl_note.Top + 25)
            .txt_note.Width = .lbl_note.Width
            .txt_note.Height = CInt(.tbp_01.Height * 0.15)

            ' TAB LEGAL / BANK 
            .lbl_legal.Parent = .tbp_04
            .lbl_legal.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            .lbl_legal.Width = .lbl_addr.Width
            .lbl_legal.Height = .lbl_addr.Height

            .lbl_bank.Parent = .tbp_04
            ' The bank block begins at 55% of the tab height, and the legal grid fills the space
            ' above it less 10 px.
            .lbl_bank.Location = New Point(.lbl_addr.Left, CInt(.tbc_1.Height * 0.55))
            .lbl_bank.Width = .lbl_addr.Width
            .lbl_bank.Height = .lbl_addr.Height

            .dgv_leg.Parent = .tbp_04
            .dgv_leg.Location = New Point(.lbl_legal.Left, .lbl_legal.Top + .lbl_legal.Height)
            .dgv_leg.Width = .lbl_legal.Width
            .dgv_leg.Height = .lbl_bank.Top - .dgv_leg.Top - 10

            .dgv_bnk.Parent = .tbp_04
            .dgv_bnk.Location = New Point(.lbl_bank.Left, .lbl_bank.Top + .lbl_bank.Height)
            .dgv_bnk.Width = .lbl_bank.Width
            ' The bank grid copies the legal grid's height instead of fitting the page, so both
            ' tables are the same size.
            .dgv_bnk.Height = .dgv_leg.Height

            ' The legal and bank grids share the legal header's width.
            Dim int_w_sup_dgv_4 As Integer = .lbl_legal.Width
            dsgn.sub_dsgn_dgv_leg(.dgv_leg, int_w_sup_dgv_4, .leg_corpnb, .leg_vatnb, .leg_regnb, .leg_note, gstr_lng)
            dsgn.sub_dsgn_dgv_bank(.dgv_bnk, int_w_sup_dgv_4,
                                   .bnk_name, .bnk_account, .bnk_iban, .bnk_bic, .bnk_note,
                                   gstr_lng)

            ' TAB SERVICES
            .lbl_services.Parent = .tbp_05
            .lbl_services.Location = New Point(.lbl_addr.Left, .lbl_addr.Top)
            ' This uses the same symmetric-margin formula as lbl_addr.
            .lbl_services.Width = .tbp_01.Width - (2 * .lbl_services.Left)
            .lbl_services.Height = .lbl_addr.Height
            .dgv_services.Parent = .tbp_05
            .dgv_services.Location = New Point(.lbl_services.Left, .lbl_services.Top + .lbl_services.Height)
            .dgv_services.Width = .lbl_services.Width
            ' The services grid copies dgv_contacts' height, so the contacts grid must already be
            ' sized.
            .dgv_services.Height = .dgv_contacts.Height

            ' The services column fractions add up to exactly 1.00 (0.26 + 6 × 0.07 + 4 × 0.05 +
            ' 0.12). For a 740 px grid the first column is 96 px and each 0.07 column is 52 px
            ' after CInt rounding.
            .dgv_services_col_1.Width = CInt(.dgv_services.Width * 0.13)
            .dgv_services_col_2.Width = CInt(.dgv_services.Width * 0.13)
            .dgv_services_col_3.Width = CInt(.dgv_services.Width * 0.07)
            .dgv_services_col_4.Width = CInt(.dgv_services.Width * 0.07)
            .dgv_services_col_5.Width = CInt(.dgv_services.Width * 0.07)
            .dgv_services_col_6.Width = CInt(.dgv_services.Width * 0.07)
            .dgv_services_col_7.Width = CInt(.dgv_services.Width * 0.07)
            .dgv_services_col_8.Width = CInt(.dgv_services.Width * 0.07)
            .dgv_services_col_9.Width = CInt(.dgv_services.Width * 0.05)
            .dgv_services_col_10.Width = CInt(.dgv_services.Width * 0.05)
            .dgv_services_col_11.Width = CInt(.dgv_services.Width * 0.05)
            .dgv_services_col_12.Width = CInt(.dgv_services.Width * 0.05)
            .dgv_services_col_13.Width = CInt(.dgv_services.Width * 0.12)

            dsgn.sub_dsgn_dgv_lst(.dgv_services)
            ' The border style is set after the helper call, so this value replaces any border
            ' style that sub_dsgn_dgv_lst sets.
            .dgv_services.CellBorderStyle = DataGridViewCellBorderStyle.Sunken


            ' The trailing 0 after the decimal point forces three decimals in column 3, so 1.5
            ' shows as 1.500. An empty cell shows "0".
            .dgv_services_col_3.DefaultCellStyle.Format = "# ##0.##0"
            .dgv_services_col_3.DefaultCellStyle.NullValue = "0"

            ' Columns 4 to 8 end in ".#0", which forces two decimals: 1.5 shows as 1.50, and empty
            ' cells show "0".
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
