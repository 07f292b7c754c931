' Lays out two purchase screens at runtime by hiding unused controls, dropping the fourth and
' fifth tab pages, moving controls onto panels or tab pages and sizing them. One routine handles
' frm_purchases_cst: dated fields, supplier, mail list, a detail grid, and instruction and note
' boxes. The other handles lst_purchases: a full-width grid with a total on the first tab and
' half-width grids with validate buttons on the next two. Most positions are taken from controls
' placed earlier, or from fractions of tbc_1 and pnl_c, so the statements must run in this order
' after those containers have their final size. Grid styling goes through dsgn helpers, which are
' called once column widths are set.
Partial Module m_design
#Region "etat"
#Region "purchases"
    Friend Sub sub_dsgn_purchases_cst()

        With frm_purchases_cst

            .h_pnl.Visible = False

            .rpv.Visible = False

            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)

            .txt_2.Visible = False
            .lst_selection.Visible = False
            .bt_option.Visible = False
            .gbx_list.Visible = False
            .lbl_main.Visible = False
            .txt_1.ReadOnly = True
            .txt_supplier.ReadOnly = True

            ' The language group box is hidden here but still placed on pnl_c under bt_print, so
            ' showing it later needs no layout work.
            .gbx_language.Visible = False
            .gbx_language.Parent = .pnl_c
            ' The gap below bt_view is 1% of pnl_c height; for example bt_view Top 100 and Height
            ' 30 with pnl_c Height 500 gives a Top of 100 + 30 + 5 = 135.
            .gbx_language.Location = New Point(.bt_print.Left, CInt(.bt_view.Top + .bt_view.Height + (.pnl_c.Height * 0.01)))
            .gbx_language.Width = .bt_print.Width
            .gbx_language.Height = .bt_print.Height + 5
            .rb_language_1.Location = New Point(5, 9)
            ' The second radio button starts at half the group box width, so the box Width must be
            ' set first; checking the first button gives a default choice.
            .rb_language_2.Location = New Point(CInt(.gbx_language.Width * 0.5), .rb_language_1.Top)
            .rb_language_1.Checked = True
            .lbl_lng_print.Parent = .pnl_c
            ' This label sits on the same row as gbx_language but under bt_view, so the two stacks
            ' start at one height.
            .lbl_lng_print.Location = New Point(.bt_view.Left, CInt(.bt_view.Top + .bt_view.Height + (.pnl_c.Height * 0.01)))
            .lbl_lng_print.Width = .bt_view.Width
            .lbl_lng_print.Height = 11
            .lst_lng_print.Parent = .pnl_c
            .lst_lng_print.Width = 40
            .lst_lng_print.Height = 9
            ' Centres the list under its label, which is why its width is set first: label Left 10
            ' and Width 100 with list Width 40 gives 10 + (100 - 40) * 0.5 = 40.
            .lst_lng_print.Location = New Point(CInt(.lbl_lng_print.Left + (.lbl_lng_print.Width - .lst_lng_print.Width) * 0.5), .lbl_lng_print.Top + .lbl_lng_print.Height + 5)
            .lbl_profil.Parent = .pnl_c
            ' The profile label drops below the list by 4% of pnl_c height, a wider gap than the
            ' 1% used above.
            .lbl_profil.Location = New Point(.lbl_lng_print.Left, CInt(.lst_lng_print.Top + .lst_lng_print.Height + (.pnl_c.Height * 0.04)))
            .lbl_profil.Width = .lbl_lng_print.Width
            .lbl_profil.Height = 11
            .txt_profil.Parent = .pnl_c
            .txt_profil.Location = New Point(.lbl_profil.Left, .lbl_profil.Top + .lbl_profil.Height + 3)
            .txt_profil.Width = .lbl_profil.Width



            .lbl_id.Parent = .tbp_01
            ' lbl_id sits 165 px from the tab control's right edge and is 150 px wide, leaving a
            ' 15 px margin.
            .lbl_id.Location = New Point(.tbc_1.Width - 165, 5)
            .lbl_id.Width = 150

            .lbl_date.Parent = .tbp_01
            ' The left column rows sit at fixed fractions of tbc_1 height; with a height of 600
            ' the tops are 120, 150, 240, 270, 300, 390 and 420.
            .lbl_date.Location = New Point(.txt_1.Left, CInt(.tbc_1.Height * 0.2))
            ' Labels take 30% of txt_1 width and their text boxes 70%, so each pair spans exactly
            ' txt_1's width starting at its Left.
            .lbl_date.Width = CInt(.txt_1.Width * 0.3)
            .lbl_date.Height = .txt_date.Height
            .lbl_object.Parent = .tbp_01
            .lbl_object.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.25))
            .lbl_object.Width = .lbl_date.Width
            .lbl_object.Height = .lbl_date.Height
            .lbl_due_date.Parent = .tbp_01
            .lbl_due_date.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.4))
            .lbl_due_date.Width = .lbl_date.Width
            .lbl_due_date.Height = .lbl_date.Height
            .lbl_done_date.Parent = .tbp_01
            .lbl_done_date.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.45))
            .lbl_done_date.Width = .lbl_date.Width
            .lbl_done_date.Height = .lbl_date.Height
            .lbl_paid.Parent = .tbp_01
            .lbl_paid.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.5))
            .lbl_paid.Width = .lbl_date.Width
            .lbl_paid.Height = .lbl_date.Height
            .lbl_totalht.Parent = .tbp_01
            .lbl_totalht.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.65))
            .lbl_totalht.Width = .lbl_date.Width
            .lbl_totalht.Height = .lbl_date.Height
            .lbl_emission.Parent = .tbp_01
            .lbl_emission.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.7))
            ' The issued label takes 65% of the label column and lbl_cur_issued follows it
            ' directly at 30 px, on the same row as txt_totalht_cur.
            .lbl_emission.Width = CInt(.lbl_date.Width * 0.65)
            .lbl_emission.Height = .lbl_date.Height
            .lbl_cur_issued.Parent = .tbp_01
            .lbl_cur_issued.Location = New Point(.lbl_emission.Left + .lbl_emission.Width, .lbl_emission.Top)
            .lbl_cur_issued.Width = 30

            .txt_date.Parent = .tbp_01
            .txt_date.Location = New Point(.lbl_date.Left + .lbl_date.Width, .lbl_date.Top)
            .txt_date.Width = CInt(.txt_1.Width * 0.7)
            .txt_object.Parent = .tbp_01
            .txt_object.Location = New Point(.txt_date.Left, .lbl_object.Top)
            .txt_object.Width = .txt_date.Width
            ' With tbc_1 height 600 the object box is 54 px tall, ending at 204, before the due
            ' date row at 240.
            .txt_object.Height = CInt(.tbc_1.Height * 0.09)
            .txt_due_date.Parent = .tbp_01
            .txt_due_date.Location = New Point(.txt_date.Left, .lbl_due_date.Top)
            .txt_due_date.Width = .txt_date.Width
            .txt_done_date.Parent = .tbp_01
            .txt_done_date.Location = New Point(.txt_date.Left, .lbl_done_date.Top)
            .txt_done_date.Width = .txt_date.Width
            .txt_paid.Parent = .tbp_01
            .txt_paid.Location = New Point(.txt_date.Left, .lbl_paid.Top)
            .txt_paid.Width = .txt_date.Width
            .txt_totalht.Parent = .tbp_01
            .txt_totalht.Location = New Point(.txt_date.Left, .lbl_totalht.Top)
            .txt_totalht.Width = 100
            .txt_totalht_cur.Parent = .tbp_01
            .txt_totalht_cur.Location = New Point(.txt_totalht.Left, .lbl_emission.Top)
            .txt_totalht_cur.Width = 100


            .lbl_supplier_main.Parent = .tbp_01
            ' The right column starts at the horizontal middle of tbc_1 on the date row; content
            ' under each heading is indented 30 px and set 25 px lower.
            .lbl_supplier_main.Location = New Point(CInt(.tbc_1.Width * 0.5), .lbl_date.Top)
            .lbl_supplier_main.Width = 300
            .lbl_supplier_main.Height = dsgn.int_lbl_main_h
            .txt_supplier.Parent = .tbp_01
            .txt_supplier.Location = New Point(.lbl_supplier_main.Left + 30, .lbl_supplier_main.Top + 25)
            .txt_supplier.Width = .lbl_supplier_main.Width - 30
            .lbl_mail_main.Parent = .tbp_01
            ' The mail heading lines up with the due date row on the left.
            .lbl_mail_main.Location = New Point(.lbl_supplier_main.Left, .lbl_due_date.Top)
            .lbl_mail_main.Width = .lbl_supplier_main.Width
            .lbl_mail_main.Height = .lbl_supplier_main.Height
            .lbx_mail.Parent = .tbp_01
            .lbx_mail.Location = New Point(.lbl_mail_main.Left + 30, .lbl_mail_main.Top + 25)
            .lbx_mail.Width = .lbl_mail_main.Width - 30
            .lbx_mail.Height = 90

            .lbl_detail_main.Parent = .tbp_02
            ' Tab 2 reuses tab 1 geometry: it starts at txt_1's Left and the supplier heading's
            ' Top, and its width leaves that same margin on the right.
            .lbl_detail_main.Location = New Point(.txt_1.Left, .lbl_supplier_main.Top)
            .lbl_detail_main.Width = .tbp_01.Width - (2 * .lbl_detail_main.Left)
            .lbl_detail_main.Height = dsgn.int_lbl_main_h
            .dgv_detail.Parent = .tbp_02
            .dgv_detail.Location = New Point(.lbl_detail_main.Left, .lbl_detail_main.Top + .lbl_detail_main.Height)
            .dgv_detail.Width = .lbl_detail_main.Width
            ' The grid ends where lbl_totalht starts on tab 1, so that label must be placed first.
            .dgv_detail.Height = .lbl_totalht.Top - .dgv_detail.Top
            .lbl_detail_total.Parent = .tbp_02
            ' Right-aligns the total label 5 px under the grid using the label's current width.
            .lbl_detail_total.Location = New Point(.dgv_detail.Left + .dgv_detail.Width - .lbl_detail_total.Width, .dgv_detail.Top + .dgv_detail.Height + 5)
            ' The helper receives the grid's final width, its six columns and gstr_lng, so it runs
            ' after the grid is sized.
            dsgn.sub_dsgn_dgv_dtl(.dgv_detail, .dgv_detail.Width, .col_cst_cat_lst, .col_cst_lng_s_lst, .col_cst_lng_t_lst, .col_cst_rate, .col_cst_qty, .col_cst_total, gstr_lng)

            .lbl_instructions_main.Parent = .tbp_03
            .lbl_instructions_main.Location = New Point(.lbl_detail_main.Left, .lbl_detail_main.Top)
            .lbl_instructions_main.Width = .lbl_detail_main.Width
            .lbl_instructions_main.Height = dsgn.int_lbl_main_h
            .txt_instructions.Parent = .tbp_03
            .txt_instructions.Location = New Point(.lbl_instructions_main.Left, .lbl_instructions_main.Top + 20)
            .txt_instructions.Width = .lbl_instructions_main.Width
            ' The instructions box ends 10 px above lbl_paid's Top and the note block starts
            ' there; with tbc_1 height 600 this gives a box from 140 to 290, then a note heading
            ' at 300.
            .txt_instructions.Height = .lbl_paid.Top - .txt_instructions.Top - 10
            .lbl_note_main.Parent = .tbp_03
            .lbl_note_main.Location = New Point(.lbl_instructions_main.Left, .lbl_paid.Top)
            .lbl_note_main.Width = .lbl_detail_main.Width
            .lbl_note_main.Height = dsgn.int_lbl_main_h
            .txt_note.Parent = .tbp_03
            .txt_note.Location = New Point(.lbl_note_main.Left, .lbl_note_main.Top + 20)
            .txt_note.Width = .lbl_note_main.Width
            ' The note box copies the instructions height, so it must follow that calculation.
            .txt_note.Height = .txt_instructions.Height
        End With
    End Sub
    Friend Sub sub_dsgn_purchases_lst()
        With lst_purchases
            .rpv.Visible = False

            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)
            .bt_option.Visible = False
            .txt_1.Visible = False

            .txt_2.Visible = False
            .gbx_list.Width = 500

            dsgn.sub_dsgn_bt_c(.bt_cancel)
            .bt_cancel.Parent = .pnl_c
            ' Cancel goes two button heights plus 10 px above the panel bottom; pnl_c Height 500
            ' and bt_close Height 30 give a Top of 430.
            .bt_cancel.Location = New Point(.bt_close.Left, .pnl_c.Height - (.bt_close.Height * 2) - 10)

            .dgv_list.Parent = .tbp_01
            .dgv_list.Location = New Point(.lbl_main.Left, .lbl_main.Top + .lbl_main.Height)
            .dgv_list.Width = .lbl_main.Width
            .dgv_list.Height = CInt(.tbc_1.Height * 0.75)
            ' The eight column fractions add up to 1.00 of the grid width; each is rounded on its
            ' own, so the sum can differ from the width by a few pixels.
            .dgv_list_col_1.Width = CInt(.dgv_list.Width * 0.15)
            .dgv_list_col_2.Width = CInt(.dgv_list.Width * 0.23)
            .dgv_list_col_3.Width = CInt(.dgv_list.Width * 0.11)
            .dgv_list_col_4.Width = CInt(.dgv_list.Width * 0.11)
            .dgv_list_col_5.Width = CInt(.dgv_list.Width * 0.11)
            .dgv_list_col_6.Width = CInt(.dgv_list.Width * 0.05)
            .dgv_list_col_7.Width = CInt(.dgv_list.Width * 0.11)
            .dgv_list_col_8.Width = CInt(.dgv_list.Width * 0.13)
            dsgn.sub_dsgn_dgv_lst(.dgv_list)

            ' These styles are set after the helper call, so they are the values left on these
            ' columns.
            .dgv_list_col_6.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .dgv_list_col_8.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .dgv_list_col_6.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .dgv_list_col_8.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ' Amounts are right-aligned with 20 px of right padding, and NullValue shows 0 for
            ' cells whose value is null or DBNull.
            .dgv_list_col_8.DefaultCellStyle.Padding = New Padding(0, 0, 20, 0)
            .dgv_list_col_8.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_list_col_8.DefaultCellStyle.NullValue = "0"

            .lbl_main_2.Parent = .tbp_02
            .lbl_main_2.Location = New Point(.lbl_main.Left, .lbl_main.Top)
            .lbl_main_2.Width = CInt(.lbl_main.Width * 0.5)
            .lbl_main_2.Height = .lbl_main.Height
            dsgn.sub_dsgn_bt_vld(.bt_validate_2)
            .bt_validate_2.Parent = .tbp_02
            ' The validate button sits 20 px right of the half-width heading and 1 px higher.
            .bt_validate_2.Location = New Point(.lbl_main_2.Left + .lbl_main_2.Width + 20, .lbl_main_2.Top - 1)
            .dgv_list_2.Parent = .tbp_02
            .dgv_list_2.Location = New Point(.lbl_main_2.Left, .lbl_main_2.Top + .lbl_main_2.Height)
            .dgv_list_2.Width = .lbl_main_2.Width
            .dgv_list_2.Height = .dgv_list.Height
            ' These five fractions also sum to 1.00; the third tab repeats them.
            .dgv_list_2_col_1.Width = CInt(.dgv_list_2.Width * 0.05)
            .dgv_list_2_col_2.Width = CInt(.dgv_list_2.Width * 0.2)
            .dgv_list_2_col_3.Width = CInt(.dgv_list_2.Width * 0.24)
            .dgv_list_2_col_4.Width = CInt(.dgv_list_2.Width * 0.31)
            .dgv_list_2_col_5.Width = CInt(.dgv_list_2.Width * 0.2)
            dsgn.sub_dsgn_dgv_lst(.dgv_list_2)

            .dgv_list_2_col_5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_2_col_5.DefaultCellStyle.Padding = New Padding(0, 0, 20, 0)
            .dgv_list_2_col_5.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_list_2_col_5.DefaultCellStyle.NullValue = "0"

            .lbl_main_3.Parent = .tbp_03
            .lbl_main_3.Location = New Point(.lbl_main.Left, .lbl_main.Top)
            .lbl_main_3.Width = CInt(.lbl_main.Width * 0.5)
            .lbl_main_3.Height = .lbl_main.Height
            dsgn.sub_dsgn_bt_vld(.bt_validate_3)
            .bt_validate_3.Parent = .tbp_03
            .bt_validate_3.Location = New Point(.lbl_main_3.Left + .lbl_main_3.Width + 20, .lbl_main_3.Top - 1)
            .dgv_list_3.Parent = .tbp_03
            .dgv_list_3.Location = New Point(.lbl_main_3.Left, .lbl_main_3.Top + .lbl_main_3.Height)
            ' lbl_main_2 has the same computed width as lbl_main_3, so the grids on tabs 2 and 3
            ' match.
            .dgv_list_3.Width = .lbl_main_2.Width
            .dgv_list_3.Height = .dgv_list.Height
            .dgv_list_3_col_1.Width = CInt(.dgv_list_3.Width * 0.05)
            .dgv_list_3_col_2.Width = CInt(.dgv_list_3.Width * 0.2)
            .dgv_list_3_col_3.Width = CInt(.dgv_list_3.Width * 0.24)
            .dgv_list_3_col_4.Width = CInt(.dgv_list_3.Width * 0.31)
            .dgv_list_3_col_5.Width = CInt(.dgv_list_3.Width * 0.2)
            dsgn.sub_dsgn_dgv_lst(.dgv_list_3)

            .dgv_list_3_col_5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_3_col_5.DefaultCellStyle.Padding = New Padding(0, 0, 20, 0)
            .dgv_list_3_col_5.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_list_3_col_5.DefaultCellStyle.NullValue = "0"

            .lbl_total_txt.Parent = .tbp_01
            ' The total text is right-aligned to the grid's right edge, 5 px above the tab bottom;
            ' lbl_total copies its parent and Top and sits just to its left, so this label must be
            ' placed first.
            .lbl_total_txt.Location = New Point(.dgv_list.Left + .dgv_list.Width - .lbl_total_txt.Width, .tbp_01.Height - .lbl_total_txt.Height - 5)
            .lbl_total.Parent = .lbl_total_txt.Parent
            .lbl_total.Location = New Point(.lbl_total_txt.Left - .lbl_total.Width, .lbl_total_txt.Top)

        End With
    End Sub
#End Region
#End Region
End Module
