' Lays out three forms that share one template of controls: the estimate detail form, the estimate
' list and the utilities form. Each routine hides the template controls and tab pages that form
' does not use, moves controls onto the remaining tab pages, and sizes and positions them from the
' current size of the tab control, panels or other controls. Many controls are placed relative to
' ones set earlier in the same routine, so the order of statements matters. Shared measurements
' and styling come from dsgn.
Partial Module m_design

    ''' <summary>
    ''' Keeps three tabs on the estimate form: header fields on tbp_01, the detail grid on tbp_02
    ''' and the note on tbp_03. Labels form a left column and text boxes a column to their right.
    ''' Rows sit at fixed fractions of tbc_1.Height, so the whole layout scales with the tab control
    ''' as it is sized when this runs.
    ''' </summary>
    Friend Sub sub_dsgn_estimates_cst()
        With frm_estimates_cst
            .h_pnl.Visible = False
            .rpv.Visible = False
            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)
            .bt_option.Visible = False
            .bt_info.Visible = False
            .txt_2.Visible = False
            .lst_selection.Visible = False
            .bt_option.Visible = False
            .gbx_list.Visible = False
            .lbl_main.Visible = False
            .txt_1.ReadOnly = True
            .txt_2.ReadOnly = True

            dsgn.sub_dsgn_bt_info(.bt_info)
            .bt_info.Parent = .tbp_01
            ' bt_info is styled by dsgn first, then moved onto tbp_01 and pinned 15 px from the
            ' right and 10 px from the bottom, using tbp_01's size at this moment.
            .bt_info.Location = New Point(.tbp_01.Width - .bt_info.Width - 15, _
                                          .tbp_01.Height - .bt_info.Height - 10)

            ' The language group is hidden but still laid out under bt_print and given the same
            ' width, with one radio button in each half. rb_language_1 is checked so a language is
            ' already selected whenever the group is shown.
            .gbx_language.Visible = False
            .gbx_language.Parent = .pnl_c
            ' The gap is 1% of pnl_c height, e.g. 5 px for a 500 px panel. Point takes Integers,
            ' so the Double result is converted with VB rounding, where halves go to the even
            ' number.
            .gbx_language.Location = New Point(.bt_print.Left, _
                                               .bt_view.Top + .bt_view.Height + .pnl_c.Height * 0.01)
            .gbx_language.Width = .bt_print.Width
            .gbx_language.Height = .bt_print.Height + 5
            .rb_language_1.Location = New Point(5, 9)
            .rb_language_2.Location = New Point(.gbx_language.Width * 0.5, .rb_language_1.Top)
            .rb_language_1.Checked = True

            .lbl_lng_print.Parent = .pnl_c
            ' Uses the same Y as gbx_language but sits under bt_view, so the label and the group
            ' sit side by side.
            .lbl_lng_print.Location = New Point(.bt_view.Left, _
                                                .bt_view.Top + .bt_view.Height + .pnl_c.Height * 0.01)
            .lbl_lng_print.Width = .bt_view.Width
            .lbl_lng_print.Height = 11
            .lst_lng_print.Parent = .pnl_c
            .lst_lng_print.Width = 40
            .lst_lng_print.Height = 9
            ' Centres the list under its label, e.g. a 100 px label and the 40 px list give an
            ' offset of 30.
            .lst_lng_print.Location = New Point(.lbl_lng_print.Left + _
                                                (.lbl_lng_print.Width - .lst_lng_print.Width) * 0.5, _
                                                .lbl_lng_print.Top + .lbl_lng_print.Height + 5)

            .lbl_id.Parent = .tbp_01
            ' Starts 165 px from the right edge of tbc_1 and is 150 wide, leaving a 15 px margin.
            .lbl_id.Location = New Point(.tbc_1.Width - 165, 5)
            .lbl_id.Width = 150
            .lbl_date.Parent = .tbp_01
            .lbl_date.Location = New Point(.txt_1.Left, .tbc_1.Height * 0.2)
            .lbl_date.Width = .txt_1.Width * 0.3
            .lbl_date.Height = .txt_date.Height
            .lbl_object.Parent = .tbp_01
            .lbl_object.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.25)
            .lbl_object.Width = .lbl_date.Width
            .lbl_object.Height = .lbl_date.Height
            .lbl_due_date.Parent = .tbp_01
            .lbl_due_date.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.4)
            .lbl_due_date.Width = .lbl_date.Width
            .lbl_due_date.Height = .lbl_date.Height
            .lbl_comment.Parent = .tbp_01
            .lbl_comment.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.45)
            .lbl_comment.Width = .lbl_date.Width
            .lbl_comment.Height = .lbl_date.Height
            .lbl_totalht.Parent = .tbp_01
            .lbl_totalht.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.65)
            .lbl_totalht.Width = .lbl_date.Width
            .lbl_totalht.Height = .lbl_date.Height
            .lbl_emission.Parent = .tbp_01
            .lbl_emission.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.7)
            ' lbl_emission is narrowed to 65% so the 30 px currency label can follow it on the
            ' same row.
            .lbl_emission.Width = .lbl_date.Width * 0.65
            .lbl_emission.Height = .lbl_date.Height
            .lbl_cur.Parent = .tbp_01
            .lbl_cur.Location = New Point(.lbl_emission.Left + .lbl_emission.Width, _
                                          .lbl_emission.Top)
            .lbl_cur.Width = 30
            .lbl_order_nb.Parent = .tbp_01
            .lbl_order_nb.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.85)
            .lbl_order_nb.Width = .lbl_date.Width
            .lbl_order_nb.Height = .lbl_date.Height

            .txt_date.Parent = .tbp_01
            .txt_date.Location = New Point(.lbl_date.Left + .lbl_date.Width, .lbl_date.Top)
            .txt_date.Width = .txt_1.Width * 0.7
            .txt_object.Parent = .tbp_01
            .txt_object.Location = New Point(.txt_date.Left, .lbl_object.Top)
            .txt_object.Width = .txt_date.Width
            .txt_object.Height = .tbc_1.Height * 0.09
            .txt_due_date.Parent = .tbp_01
            .txt_due_date.Location = New Point(.txt_date.Left, .lbl_due_date.Top)
            .txt_due_date.Width = .txt_date.Width
            .txt_comment.Parent = .tbp_01
            .txt_comment.Location = New Point(.txt_date.Left, .lbl_comment.Top)
            .txt_comment.Width = .txt_date.Width
            .txt_comment.Height = .txt_object.Height
            .txt_totalht.Parent = .tbp_01
            .txt_totalht.Location = New Point(.txt_date.Left, .lbl_totalht.Top)
            .txt_totalht.Width = 100
            .txt_totalht_cur.Parent = .tbp_01
            ' The converted total shares the emission row, while the plain total stays on the
            ' lbl_totalht row.
            .txt_totalht_cur.Location = New Point(.txt_totalht.Left, .lbl_emission.Top)
            .txt_totalht_cur.Width = 100
            .txt_order_nb.Parent = .tbp_01
            .txt_order_nb.Location = New Point(.txt_totalht.Left, .lbl_order_nb.Top)
            .txt_order_nb.Width = 100

            .lbl_customer_main.Parent = .tbp_01
            ' The customer and contact blocks start at the horizontal middle of tbc_1 and line up
            ' with the date and comment rows. Their text boxes are indented 30 px and moved 25 px
            ' down, and made 30 px narrower, so the right edges line up with the headers.
            .lbl_customer_main.Location = New Point(.tbc_1.Width * 0.5, .lbl_date.Top)
            .lbl_customer_main.Width = 300
            .lbl_customer_main.Height = dsgn.int_lbl_main_h
            .txt_customer.Parent = .tbp_01
            .txt_customer.Location = New Point(.lbl_customer_main.Left + 30, .lbl_customer_main.Top + 25)
            .txt_customer.Width = .lbl_customer_main.Width - 30
            .lbl_contact_main.Parent = .tbp_01
            .lbl_contact_main.Location = New Point(.lbl_customer_main.Left, .lbl_comment.Top)
            .lbl_contact_main.Width = .lbl_customer_main.Width
            .lbl_contact_main.Height = .lbl_customer_main.Height
            .txt_contact.Parent = .tbp_01
            .txt_contact.Location = New Point(.lbl_contact_main.Left + 30, .lbl_contact_main.Top + 25)
            .txt_contact.Width = .lbl_contact_main.Width - 30
            .txt_contact.Height = 90

            .lbl_detail_main.Parent = .tbp_02
            ' Takes its Top from a tbp_01 control, so headers on different tabs appear at the same
            ' height. The width leaves the same margin on both sides of tbp_01.
            .lbl_detail_main.Location = New Point(.txt_1.Left, .lbl_customer_main.Top)
            .lbl_detail_main.Width = .tbp_01.Width - 2 * .lbl_detail_main.Left
            .lbl_detail_main.Height = dsgn.int_lbl_main_h
            .dgv_detail.Parent = .tbp_02
            .dgv_detail.Location = New Point(.lbl_detail_main.Left, _
                                             .lbl_detail_main.Top + .lbl_detail_main.Height)
            .dgv_detail.Width = .lbl_detail_main.Width
            .dgv_detail.Height = .lbl_totalht.Top - .dgv_detail.Top
            .lbl_detail_total.Parent = .tbp_02
            ' Right-aligned under the grid with a 5 px gap, using the label's current width.
            .lbl_detail_total.Location = New Point(.dgv_detail.Left + .dgv_detail.Width - .lbl_detail_total.Width, _
                                                   .dgv_detail.Top + .dgv_detail.Height + 5)
            dsgn.sub_dsgn_dgv_dtl(.dgv_detail, .dgv_detail.Width, .col_cat_lst, .col_lng_s_lst, _
                                  .col_lng_t_lst, .col_rate, .col_qty, .col_total, gstr_lng)

            .lbl_note_main.Parent = .tbp_03
            .lbl_note_main.Location = New Point(.lbl_detail_main.Left, .lbl_detail_main.Top)
            .lbl_note_main.Width = .lbl_detail_main.Width
            .lbl_note_main.Height = dsgn.int_lbl_main_h
            .txt_note.Parent = .tbp_03
            .txt_note.Location = New Point(.lbl_note_main.Left, .lbl_note_main.Top + 20)
            .txt_note.Width = .lbl_note_main.Width
            .txt_note.Height = .dgv_detail.Height
        End With
    End Sub

    ''' <summary>
    ''' The list form keeps only tbp_01, with the list grid, a narrowed radio group and a total row
    ''' at the bottom.
    ''' </summary>
    Friend Sub sub_dsgn_estimates_lst()
        With lst_estimates
            '===Lay out
            .rpv.Visible = False
            .tbc_1.TabPages.Remove(.tbp_02)
            .tbc_1.TabPages.Remove(.tbp_03)
            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)
            .bt_option.Visible = False
            .txt_1.Visible = False
            .txt_2.Visible = False

            '===List
            .dgv_list.Parent = .tbp_01
            ' Placed directly under lbl_main and as wide as it, so it follows lbl_main's bounds as
            ' they stand when this runs.
            .dgv_list.Location = New Point(.lbl_main.Left, .lbl_main.Top + .lbl_main.Height)
            .dgv_list.Width = .lbl_main.Width
            .dgv_list.Height = .tbc_1.Height * 0.75
            ' Column fractions add up to exactly 1.00. For an 800 px grid that gives 120, 80, 192,
            ' 192, 120 and 96.
            .dgv_list_col_1.Width = .dgv_list.Width * 0.15
            .dgv_list_col_2.Width = .dgv_list.Width * 0.1
            .dgv_list_col_3.Width = .dgv_list.Width * 0.24
            .dgv_list_col_4.Width = .dgv_list.Width * 0.24
            .dgv_list_col_5.Width = .dgv_list.Width * 0.15
            .dgv_list_col_6.Width = .dgv_list.Width * 0.12
            dsgn.sub_dsgn_dgv_lst(.dgv_list)
            ' These settings come after the shared grid styling call. If that call sets the same
            ' properties, these later values are the ones that stay.
            .dgv_list_col_6.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_6.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_6.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
            ' In .NET custom formats the space is a literal, so amounts show a space before the
            ' thousands group and two decimals. NullValue shows "0" for empty cells.
            .dgv_list_col_6.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_list_col_6.DefaultCellStyle.NullValue = "0"

            '===Radio Buttons group
            .rb_list_4.Visible = False
            .rb_list_5.Visible = False
            ' Only the first three list options stay visible, so the group is narrowed to 315 px.
            .gbx_list.Width = 315

            '===Total
            .lbl_total_txt.Parent = .tbp_01
            ' The caption is right-aligned with the grid and sits 5 px above the bottom of tbp_01.
            ' lbl_total takes the same parent and sits just to its left on the same row.
            .lbl_total_txt.Location = New Point(.dgv_list.Left + .dgv_list.Width - .lbl_total_txt.Width, _
                                                .tbp_01.Height - .lbl_total_txt.Height - 5)
            .lbl_total.Parent = .lbl_total_txt.Parent
            .lbl_total.Location = New Point(.lbl_total_txt.Left - .lbl_total.Width, .lbl_total_txt.Top)
        End With
    End Sub

    ''' <summary>
    ''' Unlike the other two routines, this one sets the whole form geometry: the panels, the tab
    ''' control, side panel pnl_c and a three-column grid of buttons on each of three tabs.
    ''' </summary>
    Friend Sub sub_dsgn_utils_ca()
        Dim int_delta As Integer = 100    'Sum of panel_a height and panel_b height
        Dim int_bt_h As Integer

        With frm_utils_ca
            '===Global
            .bt_perso_mail.Visible = False
            .bt_option.Visible = False
            .bt_print.Visible = False
            .bt_view.Visible = False
            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)
            .txt_1.Visible = False
            .txt_2.Visible = False
            .lst_selection.Visible = False
            .gbx_list.Visible = False
            .lbl_counter.Visible = False

            '===.Form
            .MinimumSize = New Size(1000, 600)
            ' Positions below come from .Width and .Height when this runs and are not recomputed
            ' by this routine.
            .MaximumSize = New Size(1200, 800)

            '===Panel A
            .pnl_a.Location = New Point(0, 0)
            .pnl_a.Width = .Width
            .pnl_a.Height = dsgn.int_pnl_a_h

            '===Panel B
            .pnl_b.Location = New Point(0, .Height - 80)
            .pnl_b.Width = .Width
            .pnl_b.Height = dsgn.int_pnl_b_h

            '===Menu
            .tbc_1.Location = New Point(30, 105)
            .tbc_1.Width = .Width * 0.8
            ' For a 1000 x 600 form, tbc_1 is 800 wide and 600 - 105 - 100 = 395 high.
            .tbc_1.Height = .Height - .tbc_1.Top - int_delta
            ' Tabs have a fixed width of 19% of the control, which is 152 px at 800. The three
            ' remaining tabs fill 57% of the strip.
            .tbc_1.ItemSize = New Size(.tbc_1.Width * 0.19, 25)
            .tbc_1.SizeMode = TabSizeMode.Fixed

            '===Panel C
            .pnl_c.Location = New Point(.tbc_1.Left + .tbc_1.Width, .tbc_1.Top + .tbc_1.ItemSize.Height)
            .pnl_c.Width = .Width - .tbc_1.Left - .tbc_1.Width
            .pnl_c.Height = .Height - .pnl_c.Top - int_delta

            '===Option Area
            .bt_option.Location = New Point((.pnl_c.Width - .bt_option.Width) * 0.5, 0)
            .bt_print.Location = New Point(.bt_option.Left, .pnl_c.Height * 0.4)    'Y pose value than the general rule
            .bt_view.Location = New Point(.bt_option.Left, _
                                          .bt_print.Top + .bt_print.Height + .pnl_c.Height * 0.03)
            ' Bottom-aligned in pnl_c.
            .bt_close.Location = New Point(.bt_option.Left, .pnl_c.Height - .bt_close.Height)

            '===Title
            .lbl_title.Width = .pnl_a.Width * 0.5 - 20
            .lbl_title.Height = 25
            .lbl_title.Location = New Point(.pnl_a.Width * 0.5, 20)

            '===SubTitle
            .lbl_subtitle.Width = .lbl_title.Width
            .lbl_subtitle.Height = .lst_selection.Height
            ' Borrows lst_selection's height and Top even though that list is hidden.
            .lbl_subtitle.Location = New Point(.lbl_title.Left, .lst_selection.Top)
            .lbl_type.Location = New Point(.lst_selection.Left, 7)

            '===Panel Menu
            .lbl_main.Parent = .tbp_01
            .lbl_main.Location = New Point(.tbc_1.Width * 0.05, 50)
            .lbl_main.Width = .tbc_1.Width * 0.9
            .lbl_main.Height = dsgn.int_lbl_main_h

            '===Option - Clic
            int_bt_h = 60
            .bt_db.Parent = .tbp_01
            .bt_db.Location = New Point(.lbl_main.Left + 20, .lbl_main.Top + 50)
            .bt_db.Width = dsgn.int_bt_w * 1.5
            .bt_db.Height = dsgn.int_bt_h
            .bt_vat.Parent = .tbp_01
            ' Middle column: the button centre lands 20 px right of half of lbl_main's right edge.
            ' With tbc_1 at 800, lbl_main runs from 40 to 760, so the centre is 380 + 20 = 400.
            .bt_vat.Location = New Point((.lbl_main.Left + .lbl_main.Width) * 0.5 - .bt_db.Width * 0.5 + 20, _
                                         .bt_db.Top)
            .bt_vat.Width = .bt_db.Width
            .bt_vat.Height = .bt_db.Height

            '===Option - Utils
            .lbl_main_2.Parent = .tbp_02
            .lbl_main_2.Location = New Point(.lbl_main.Left, .lbl_main.Top)
            .lbl_main_2.Width = .lbl_main.Width
            .lbl_main_2.Height = .lbl_main.Height
            .bt_lng.Parent = .tbp_02
            .bt_lng.Location = New Point(.bt_db.Left, .bt_db.Top)
            .bt_lng.Width = .bt_db.Width
            .bt_lng.Height = .bt_db.Height
            .bt_cat.Parent = .tbp_02
            .bt_cat.Location = New Point(.bt_db.Left, .bt_lng.Top + int_bt_h)
            .bt_cat.Width = .bt_db.Width
            .bt_cat.Height = .bt_db.Height
            .bt_term.Parent = .tbp_02
            .bt_term.Location = New Point(.bt_vat.Left, .bt_lng.Top)
            .bt_term.Width = .bt_db.Width
            .bt_term.Height = .bt_db.Height
            .bt_cur.Parent = .tbp_02
            .bt_cur.Location = New Point(.bt_term.Left, .bt_cat.Top)
            .bt_cur.Width = .bt_db.Width
            .bt_cur.Height = .bt_db.Height
            .bt_vat_rate.Parent = .tbp_02
            .bt_vat_rate.Location = New Point(.lbl_main.Left + .lbl_main.Width - .bt_db.Width - 20, _
                                                .bt_lng.Top)
            .bt_vat_rate.Width = .bt_db.Width
            .bt_vat_rate.Height = .bt_db.Height
            .bt_vat_except.Parent = .tbp_02
            .bt_vat_except.Location = New Point(.bt_vat_rate.Left, .bt_cat.Top)
            .bt_vat_except.Width = .bt_db.Width
            .bt_vat_except.Height = .bt_db.Height

            '===Option - Config
            .lbl_main_3.Parent = .tbp_03
            ' tbp_03 uses the same header and grid. The left and right columns each hold three
            ' rows, and the middle column holds only bt_perso.
            .lbl_main_3.Location = New Point(.lbl_main.Left, .lbl_main.Top)
            .lbl_main_3.Width = .lbl_main.Width
            .lbl_main_3.Height = .lbl_main.Height
            .bt_appli.Parent = .tbp_03
            .bt_appli.Location = New Point(.bt_db.Left, .bt_db.Top)
            ' Sized with the same formula as bt_db, so it matches the other buttons.
            .bt_appli.Width = dsgn.int_bt_w * 1.5
            .bt_appli.Height = dsgn.int_bt_h
            .bt_config.Parent = .tbp_03
            .bt_config.Location = New Point(.bt_appli.Left, .bt_appli.Top + int_bt_h)
            .bt_config.Width = .bt_db.Width
            .bt_config.Height = .bt_db.Height
            .bt_perso_presentation.Parent = .tbp_03
            .bt_perso_presentation.Location = New Point(.bt_appli.Left, .bt_config.Top + int_bt_h)
            .bt_perso_presentation.Width = .bt_db.Width
            .bt_perso_presentation.Height = .bt_db.Height
            .bt_perso.Parent = .tbp_03
            .bt_perso.Location = New Point(.bt_vat.Left, .bt_appli.Top)
            .bt_perso.Width = .bt_db.Width
            .bt_perso.Height = .bt_db.Height
            .bt_appli_leg.Parent = .tbp_03
            .bt_appli_leg.Location = New Point(.bt_vat_rate.Left, .bt_appli.Top)
            .bt_appli_leg.Width = .bt_db.Width
            .bt_appli_leg.Height = .bt_db.Height
            .bt_perso_bank.Parent = .tbp_03
            .bt_perso_bank.Location = New Point(.bt_vat_rate.Left, .bt_appli_leg.Top + int_bt_h)
            .bt_perso_bank.Width = .bt_db.Width
            .bt_perso_bank.Height = .bt_db.Height
            .bt_perso_mail.Parent = .tbp_03
            ' bt_perso_mail was hidden at the start of this routine but still gets a slot, the
            ' third row of the right column.
            .bt_perso_mail.Location = New Point(.bt_vat_rate.Left, .bt_perso_bank.Top + int_bt_h)
            .bt_perso_mail.Width = .bt_db.Width
            .bt_perso_mail.Height = .bt_db.Height
        End With
    End Sub

End Module
