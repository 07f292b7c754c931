' Lays out six forms at runtime by hiding unused controls, removing tab pages, reparenting
' controls and computing each position and size from other controls' bounds, the form's height or
' the screen size held in m_varsys.dsgn. Each Friend Sub works on one form instance inside a With
' block. Within a sub the order of steps matters, because most locations are derived from controls
' placed earlier. Grid columns get widths as fractions of the grid's width before the shared grid
' styling routine sub_dsgn_dgv_lst runs, and some column formats are set after it.
Partial Module m_design

#Region "frm Suppliers Selection"
    ''' <summary>
    ''' Reduces the suppliers selection form to its first tab page, holding a services grid and a
    ''' selection group box whose header labels, two list boxes and four checkboxes are laid out in
    ''' six columns.
    ''' </summary>
    Friend Sub sub_dsgn_suppliers_sel()
        With frm_suppliers_sel

            .h_pnl.Visible = False
            .rpv.Visible = False

            .tbc_1.TabPages.Remove(.tbp_02)
            .tbc_1.TabPages.Remove(.tbp_03)
            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)

            .bt_option.Visible = False
            .txt_1.Visible = False
            .txt_2.Visible = False
            .lst_selection.Visible = False
            .gbx_list.Visible = False
            .lbl_main.Top = 65

            ' Both buttons get the shared info style first, then FlatStyle is set back to
            ' Standard. They are moved onto tbp_01 so they appear on the only tab page left.
            m_varsys.dsgn.sub_dsgn_bt_info(.bt_research)
            .bt_research.FlatStyle = FlatStyle.Standard
            .bt_research.Parent = .tbp_01
            m_varsys.dsgn.sub_dsgn_bt_info(.bt_all)
            .bt_all.FlatStyle = .bt_research.FlatStyle
            .bt_all.Parent = .tbp_01

            .gbx_selection.Parent = .tbp_01
            ' The hidden gbx_list still has bounds, and they serve as the reference for the group
            ' box's Top and Height.
            .gbx_selection.Location = New Point(.lbl_main.Left, .gbx_list.Top)
            .gbx_selection.Width = .lbl_main.Width - 80
            .gbx_selection.Height = .gbx_list.Height + 15

            ' The right edge of bt_research lines up with the right edge of lbl_main. The group
            ' box is 80 pixels narrower than lbl_main, which leaves a strip to its right where
            ' both buttons sit.
            .bt_research.Location = New Point(.lbl_main.Left + .lbl_main.Width _
                                             - .bt_research.Width, .gbx_selection.Top + 5)
            ' bt_all shares the left edge of bt_research, and its bottom lines up with the group
            ' box's bottom.
            .bt_all.Location = New Point(.bt_research.Left, .gbx_selection.Top _
                                        + .gbx_selection.Height - .bt_all.Height)


            .lbl_l_source.Location = New Point(5, 10)
            ' Six header labels each take 0.158 of the group box width, rounded to whole pixels,
            ' with 5 pixels between them. With a group box 920 wide, each label is 145 and lbl_sim
            ' ends at 5 + 6*145 + 5*5 = 900, inside the box.
            .lbl_l_source.Width = .gbx_selection.Width * 0.158
            .lbl_l_target.Location = New Point(.lbl_l_source.Left + .lbl_l_source.Width + 5, _
                                             .lbl_l_source.Top)
            .lbl_l_target.Width = .lbl_l_source.Width
            .lbl_cat.Location = New Point(.lbl_l_target.Left + .lbl_l_target.Width + 5, _
                                             .lbl_l_source.Top)
            .lbl_cat.Width = .lbl_l_source.Width
            .lbl_judge.Location = New Point(.lbl_cat.Left + .lbl_cat.Width + 5, _
                                             .lbl_l_source.Top)
            .lbl_judge.Width = .lbl_l_source.Width
            .lbl_con.Location = New Point(.lbl_judge.Left + .lbl_judge.Width + 5, _
                                             .lbl_l_source.Top)
            .lbl_con.Width = .lbl_l_source.Width
            .lbl_sim.Location = New Point(.lbl_con.Left + .lbl_con.Width + 5, _
                                             .lbl_l_source.Top)
            .lbl_sim.Width = .lbl_l_source.Width

            ' Each list box sits 5 pixels under its header and copies that header's width.
            .lst_l_source.Location = New Point(.lbl_l_source.Left, _
                                               .lbl_l_source.Top + .lbl_l_source.Height + 5)
            .lst_l_source.Width = .lbl_l_source.Width
            .lst_l_target.Location = New Point(.lbl_l_target.Left, .lst_l_source.Top)
            .lst_l_target.Width = .lst_l_source.Width

            ' Each checkbox is centred under its header at header left plus half the header width,
            ' minus half the checkbox width. With lbl_cat at 305 and 145 wide and a checkbox 20
            ' wide, that gives 367.5, rounded to 368. The other three copy chb_cat.Top.
            .chb_cat.Location = New Point(.lbl_cat.Left + (.lbl_cat.Width * 0.5) _
                                             - (.chb_cat.Width * 0.5), .lst_l_source.Top + 4)
            .chb_judge.Location = New Point(.lbl_judge.Left + (.lbl_judge.Width * 0.5) _
                                           - (.chb_judge.Width * 0.5), .chb_cat.Top)
            .chb_con.Location = New Point(.lbl_con.Left + (.lbl_con.Width * 0.5) _
                                           - (.chb_con.Width * 0.5), .chb_cat.Top)
            .chb_sim.Location = New Point(.lbl_sim.Left + (.lbl_sim.Width * 0.5) _
                                           - (.chb_sim.Width * 0.5), .chb_cat.Top)

            .dgv_services.Parent = .tbp_01
            .dgv_services.Location = New Point(.lbl_main.Left, .lbl_main.Top + .lbl_main.Height)
            .dgv_services.Width = .lbl_main.Width
            .dgv_services.Height = .tbc_1.Height * 0.8

            ' The fractions add up to 1.00 (0.27 + 7*0.08 + 0.17), so the columns span the whole
            ' grid width.
            .dgv_services_col_1.Width = .dgv_services.Width * 0.27
            .dgv_services_col_2.Width = .dgv_services.Width * 0.08

            .dgv_services_col_3.Width = .dgv_services.Width * 0.08
            .dgv_services_col_4.Width = .dgv_services.Width * 0.08
            .dgv_services_col_5.Width = .dgv_services.Width * 0.08
            .dgv_services_col_6.Width = .dgv_services.Width * 0.08
            .dgv_services_col_7.Width = .dgv_services.Width * 0.08
            .dgv_services_col_8.Width = .dgv_services.Width * 0.08
            .dgv_services_col_9.Width = .dgv_services.Width * 0.17

            ' Formats are set after the shared styling. col_2 gets one more decimal digit position
            ' than cols 3 to 7, and NullValue "0" shows 0 in empty cells.
            m_varsys.dsgn.sub_dsgn_dgv_lst(.dgv_services)
            .dgv_services_col_2.DefaultCellStyle.Format = "# ##0.##0"
            .dgv_services_col_2.DefaultCellStyle.NullValue = "0"
            .dgv_services_col_3.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_services_col_3.DefaultCellStyle.NullValue = "0"
            .dgv_services_col_4.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_services_col_4.DefaultCellStyle.NullValue = "0"
            .dgv_services_col_5.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_services_col_5.DefaultCellStyle.NullValue = "0"
            .dgv_services_col_6.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_services_col_6.DefaultCellStyle.NullValue = "0"
            .dgv_services_col_7.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_services_col_7.DefaultCellStyle.NullValue = "0"

        End With
    End Sub
#End Region

#Region "frm Customers List"
    ''' <summary>
    ''' Lays out the customers list on tab 1, with the grid under lbl_main. Unlike the suppliers
    ''' list, gbx_list stays visible here and is set 300 wide.
    ''' </summary>
    Friend Sub sub_dsgn_customers_lst()

        With lst_customers

            .rpv.Visible = False
            .tbc_1.TabPages.Remove(.tbp_02)
            .tbc_1.TabPages.Remove(.tbp_03)
            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)
            .lst_selection.Visible = False
            .bt_option.Visible = False
            .txt_1.Visible = False
            .txt_2.Visible = False

            .dgv_list.Parent = .tbp_01
            .dgv_list.Location = New Point(.lbl_main.Left, .lbl_main.Top + .lbl_main.Height)
            .dgv_list.Width = .lbl_main.Width
            .dgv_list.Height = .tbc_1.Height * 0.8

            ' The five visible fractions add up to 1.00 (0.25 + 3*0.15 + 0.3).
            .dgv_list_col_1.Width = .dgv_list.Width * 0.25
            .dgv_list_col_2.Width = .dgv_list.Width * 0.15
            .dgv_list_col_3.Width = .dgv_list.Width * 0.15
            .dgv_list_col_4.Width = .dgv_list.Width * 0.15
            .dgv_list_col_5.Width = .dgv_list.Width * 0.3
            .dgv_list_col_6.Visible = False ' a Width of 0 is below MinimumWidth and throws

            m_varsys.dsgn.sub_dsgn_dgv_lst(.dgv_list)

            .gbx_list.Width = 300

        End With

    End Sub
#End Region

#Region "frm Currencies"
    ''' <summary>
    ''' Hides the list-editing controls of the currencies form and stacks rows of captions on the
    ''' left, with their value controls in a second column.
    ''' </summary>
    Friend Sub sub_dsgn_cur()

        With frm_cur

            .bt_add.Visible = False
            .bt_modify.Visible = False
            .bt_delete.Visible = False
            .bt_close.Visible = False
            .lbl_info.Visible = False
            .lbl_counter.Visible = False
            .dgv_list.Visible = False
            .pct_help.Visible = False

            ' One vertical step between rows, 8% of the form height. A form 500 high gives 40, so
            ' the new currency row, the rate row and lbl_main_3 each sit 40 below the row before.
            Dim add As Integer = frm_cur.Height * 0.08

            ' lbl_main_2 is a band starting 65 below lbl_main's top, with 20% of its height.
            ' lbl_ttl_orig sits 30 below lbl_main's top, above this band.
            .lbl_main_2.Location = New Point(.lbl_main.Left, .lbl_main.Top + 65)
            .lbl_main_2.Width = .lbl_main.Width
            .lbl_main_2.Height = .lbl_main.Height * 0.2
            .lbl_ttl_orig.Location = New Point(.lbl_main.Left + 20, .lbl_main.Top + 30)
            ' Captions span the left half of lbl_main, less a 20 pixel indent.
            .lbl_ttl_orig.Width = (.lbl_main.Width * 0.5) - 20
            .lbl_cur_dft.Location = New Point(.lbl_ttl_orig.Left, .lbl_main_2.Top + 20)
            .lbl_cur_dft.Width = .lbl_ttl_orig.Width
            .lbl_cur_new.Location = New Point(.lbl_ttl_orig.Left, .lbl_cur_dft.Top + add)
            .lbl_cur_new.Width = .lbl_ttl_orig.Width
            .lbl_rate.Location = New Point(.lbl_ttl_orig.Left, .lbl_cur_new.Top + add)
            .lbl_rate.Width = .lbl_ttl_orig.Width

            ' lbl_main_3 repeats lbl_main_2's size one step below the rate row, and lbl_ttl_new
            ' sits 20 inside it, the same offset used for lbl_cur_dft in lbl_main_2.
            .lbl_main_3.Location = New Point(.lbl_main_2.Left, .lbl_rate.Top + add)
            .lbl_main_3.Width = .lbl_main_2.Width
            .lbl_main_3.Height = .lbl_main_2.Height
            .lbl_ttl_new.Location = New Point(.lbl_ttl_orig.Left, .lbl_main_3.Top + 20)
            .lbl_ttl_new.Width = .lbl_ttl_orig.Width

            ' The value column starts at 60% of lbl_main's width as an absolute X, not offset by
            ' lbl_main.Left. Each value control takes the Top of its caption.
            .lbl_txt_ttl_orig.Location = New Point(.lbl_main.Width * 0.6, .lbl_ttl_orig.Top)
            .lbl_txt_ttl_orig.Width = 80
            .lbl_txt_cur_dft.Location = New Point(.lbl_txt_ttl_orig.Left, .lbl_cur_dft.Top)
            .lbl_txt_cur_dft.Width = .lbl_txt_ttl_orig.Width
            .lst_cur.Location = New Point(.lbl_txt_ttl_orig.Left, .lbl_cur_new.Top)
            .lst_cur.Width = 55
            .txt_rate.Location = New Point(.lbl_txt_ttl_orig.Left, .lbl_rate.Top)
            .txt_rate.Width = .lbl_txt_ttl_orig.Width

            ' bt_ok needs txt_rate already placed. It matches the text box's height and row, with
            ' its right edge on the right edge of lbl_main_2.
            .bt_ok.Width = 40
            .bt_ok.Height = .txt_rate.Height
            .bt_ok.Location = New Point(.lbl_main_2.Left + .lbl_main_2.Width _
                                        - .bt_ok.Width, .txt_rate.Top)
            .lbl_txt_ttl_new.Location = New Point(.lbl_txt_ttl_orig.Left, .lbl_ttl_new.Top)
            .lbl_txt_ttl_new.Width = .lbl_txt_ttl_orig.Width

        End With

    End Sub
#End Region

#Region "frm Suppliers List"
    ''' <summary>
    ''' Same layout as the customers list, except that gbx_list is hidden; its width is still set to
    ''' 300.
    ''' </summary>
    Friend Sub sub_dsgn_suppliers_lst()

        With lst_suppliers

            .rpv.Visible = False
            .tbc_1.TabPages.Remove(.tbp_02)
            .tbc_1.TabPages.Remove(.tbp_03)
            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)
            .lst_selection.Visible = False
            .bt_option.Visible = False
            .txt_1.Visible = False
            .txt_2.Visible = False
            .gbx_list.Visible = False

            .dgv_list.Parent = .tbp_01
            .dgv_list.Location = New Point(.lbl_main.Left, .lbl_main.Top + .lbl_main.Height)
            .dgv_list.Width = .lbl_main.Width
            .dgv_list.Height = .tbc_1.Height * 0.8

            .dgv_list_col_1.Width = .dgv_list.Width * 0.25
            .dgv_list_col_2.Width = .dgv_list.Width * 0.15
            .dgv_list_col_3.Width = .dgv_list.Width * 0.15
            .dgv_list_col_4.Width = .dgv_list.Width * 0.15
            .dgv_list_col_5.Width = .dgv_list.Width * 0.3
            .dgv_list_col_6.Visible = False ' a Width of 0 is below MinimumWidth and throws

            m_varsys.dsgn.sub_dsgn_dgv_lst(.dgv_list)

            .gbx_list.Width = 300

        End With

    End Sub
#End Region

#Region "frm Invoicing"
    ''' <summary>
    ''' Keeps tab 1 of the invoicing form with two radio buttons, two action buttons in pnl_c and a
    ''' six-column grid.
    ''' </summary>
    Friend Sub sub_dsgn_invoicing()

        With frm_invoicing

            .h_pnl.Visible = False

            .bt_option.Visible = False
            .tbc_1.TabPages.Remove(.tbp_02)
            .tbc_1.TabPages.Remove(.tbp_03)
            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)
            .txt_1.Visible = False
            .txt_2.Visible = False
            .bt_print.Visible = False
            .bt_view.Visible = False
            .rb_list_3.Visible = False
            .rb_list_4.Visible = False
            .rb_list_5.Visible = False
            .rb_list_6.Visible = False

            .lst_selection.Size = New Size(60, 20)
            .gbx_list.Width = 500
            ' This runs after gbx_list is set to 500, so rb_list_2 starts at 500*0.5 + 8 = 258, in
            ' the right half of the box.
            .rb_list_2.Location = New Point(.gbx_list.Width * 0.5 + 8, .rb_list_1.Top)

            ' Both buttons take the size of the hidden bt_print. bt_separate sits where the hidden
            ' bt_option is, and bt_global sits 10 pixels below it.
            .bt_separate.Parent = .pnl_c
            .bt_separate.Width = .bt_print.Width
            .bt_separate.Height = .bt_print.Height
            .bt_global.Parent = .pnl_c
            .bt_global.Width = .bt_separate.Width
            .bt_global.Height = .bt_separate.Height

            .bt_separate.Location = New Point(.bt_option.Left, .bt_option.Top)
            .bt_global.Location = New Point(.bt_separate.Left, _
                                            .bt_separate.Top + .bt_separate.Height + 10)

            .dgv_list.Parent = .tbp_01
            .dgv_list.Location = New Point(.lbl_main.Left, .lbl_main.Top + .lbl_main.Height)
            .dgv_list.Width = .lbl_main.Width
            ' This grid takes 70% of the tab control height, against 80% in the other list forms.
            .dgv_list.Height = .tbc_1.Height * 0.7

            ' The fractions add up to 1.00 (0.05 + 0.15 + 0.2 + 0.3 + 0.2 + 0.1).
            .dgv_col_1.Width = .dgv_list.Width * 0.05
            .dgv_col_2.Width = .dgv_list.Width * 0.15
            .dgv_col_3.Width = .dgv_list.Width * 0.2
            .dgv_col_4.Width = .dgv_list.Width * 0.3
            .dgv_col_5.Width = .dgv_list.Width * 0.2
            .dgv_col_6.Width = .dgv_list.Width * 0.1
            m_varsys.dsgn.sub_dsgn_dgv_lst(.dgv_list)

            ' These override the shared styling. col_6 is right-aligned in header and cells, its
            ' cells keep 20 pixels clear on the right, and it uses the same number format as the
            ' services grid.
            .dgv_col_1.HeaderCell.Style.Padding = New Padding(0, 0, 5, 0)
            .dgv_col_6.DefaultCellStyle.Padding = New Padding(0, 0, 20, 0)
            .dgv_col_6.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_col_6.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_col_6.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_col_6.DefaultCellStyle.NullValue = "0"

        End With

    End Sub
#End Region

#Region "frm Mail"
    ''' <summary>
    ''' Sizes the mail form from the screen, then places header and footer panels, an address and
    ''' subject block, a two-column grid and buttons relative to the form and to each other.
    ''' </summary>
    Friend Sub sub_dsgn_mail()

        ' Bottom margin kept free under the grid.
        Dim add As Integer = 80

        With frm_mail

            ' The 30% + 40% + 30% split centres the form horizontally. On a 1920x1080 screen this
            ' gives X 576, Y 32, width 768 and height 918.
            .Location = New Point(m_varsys.dsgn.int_screen_w * 0.3, m_varsys.dsgn.int_screen_h * 0.03)
            .Width = m_varsys.dsgn.int_screen_w * 0.4
            .Height = m_varsys.dsgn.int_screen_h * 0.85
            ' If the computed size is below 500x600, setting MinimumSize enlarges the form, and
            ' the later steps read the enlarged Width and Height.
            .MinimumSize = New Size(500, 600)

            .pnl_a.Location = New Point(0, 0)
            .pnl_a.Width = .Width
            .pnl_a.Height = m_varsys.dsgn.int_pnl_a_h
            ' The title starts at the horizontal middle of pnl_a and fills the right half, less 20
            ' pixels.
            .lbl_title.Width = (.pnl_a.Width * 0.5) - 20
            .lbl_title.Height = 25
            .lbl_title.Location = New Point(.pnl_a.Width * 0.5, 20)
            .lbl_subtitle.Width = .lbl_title.Width
            .lbl_subtitle.Height = 20
            .lbl_subtitle.Location = New Point(.lbl_title.Left, 48)

            ' The footer starts 75 above the form's bottom edge. lbl_type fills it with 20 pixel
            ' side insets.
            .pnl_b.Location = New Point(0, .Height - 75)
            .pnl_b.Width = .Width
            .pnl_b.Height = m_varsys.dsgn.int_pnl_b_h
            .lbl_type.Location = New Point(20, 5)
            .lbl_type.Width = .pnl_b.Width - 40
            .lbl_type.Height = .pnl_b.Height - 8

            ' The grid starts at Y 220 and reaches to 80 above the form's bottom. With height 918,
            ' that is 918 - 220 - 80 = 618. Its two columns split 45/55.
            .dgv_list.Location = New Point(.lbl_type.Left, 220)
            .dgv_list.Width = .Width * 0.7
            .dgv_list.Height = .Height - .dgv_list.Top - add
            .dgv_list_col_1.Width = .dgv_list.Width * 0.45
            .dgv_list_col_2.Width = .dgv_list.Width * 0.55
            m_varsys.dsgn.sub_dsgn_dgv_lst(.dgv_list)

            ' lbl_main sits directly on top of the grid. lbl_addrbook becomes its child, so (0,0)
            ' is lbl_main's own corner and the label covers it fully.
            .lbl_main.Location = New Point(.dgv_list.Left, .dgv_list.Top _
                                           - m_varsys.dsgn.int_lbl_main_h)
            .lbl_main.Width = .dgv_list.Width
            .lbl_main.Height = m_varsys.dsgn.int_lbl_main_h
            .lbl_addrbook.Parent = .lbl_main
            .lbl_addrbook.Width = .lbl_main.Width
            .lbl_addrbook.Location = New Point(0, 0)
            .lbl_addrbook.Height = .lbl_main.Height

            ' The info, address and subject controls sit at fixed offsets below pnl_a's height, so
            ' they follow that panel's height.
            .lbl_info.Location = New Point(.lbl_main.Left, .pnl_a.Height + 5)
            .lbl_info.Width = .dgv_list.Width
            .lbl_addr.Location = New Point(.lbl_info.Left, .pnl_a.Height + 25)
            .txt_addr.Location = New Point(.lbl_info.Left, .pnl_a.Height + 40)
            .txt_addr.Width = .lbl_main.Width
            .lbl_subject.Location = New Point(.lbl_addr.Left, .pnl_a.Height + 60)
            .txt_subject.Location = New Point(.txt_addr.Left, .pnl_a.Height + 75)
            .txt_subject.Width = .txt_addr.Width
            .lbl_main_1.Location = New Point(.lbl_addr.Left, .pnl_a.Height + 106)
            ' The width leaves equal margins on both sides of the form. The height depends on
            ' lbl_main, which is sized above.
            .lbl_main_1.Width = .Width - (.lbl_main_1.Left * 2)
            .lbl_main_1.Height = .lbl_main.Height * 0.2

            ' Buttons are styled before they are placed, because their widths feed the positions.
            ' bt_ok's right edge meets lbl_main_1's right edge. bt_close shares its left edge and
            ' ends level with the grid bottom.
            m_varsys.dsgn.sub_dsgn_bt_c(.bt_ok)
            .bt_ok.Location = New Point(.lbl_main_1.Left + .lbl_main_1.Width _
                                        - .bt_ok.Width, .lbl_subject.Top + 10)
            m_varsys.dsgn.sub_dsgn_bt_c(.bt_close)
            .bt_close.Location = New Point(.bt_ok.Left, .dgv_list.Top _
                                           + .dgv_list.Height - .bt_close.Height)

            ' A 15x15 square on the address row, at bt_ok's left edge.
            .pct_delete.Location = New Point(.bt_ok.Left, .txt_addr.Top)
            .pct_delete.Height = 15
            .pct_delete.Width = .pct_delete.Height

            ' The radio group is as wide as bt_ok and starts 5 above lbl_main. The two radio
            ' buttons sit at 10 and 33 inside it, 6 narrower than the box.
            .gbx.Location = New Point(.bt_ok.Left, .lbl_main.Top - 5)
            .gbx.Width = .bt_ok.Width
            .gbx.Height = 55
            .rb_cust.Location = New Point(5, 10)
            .rb_cust.Width = .gbx.Width - 6
            .rb_supp.Location = New Point(.rb_cust.Left, 33)
            .rb_supp.Width = .rb_cust.Width

            ' Placed from the form's outer width, 38 pixels in from its right edge.
            .pct_help.Location = New Point(.Width - 38, .pnl_a.Height + 5)

        End With

    End Sub
#End Region

End Module
