' Lays out two forms at run time: the invoice list form and the purchase form. Each routine hides
' unused controls, removes tab pages it does not use, moves controls onto tab pages or the side
' panel pnl_c, and then sizes and places them from the sizes of controls already placed. Because
' later statements read the Left, Top, Width and Height that earlier ones set, reordering them
' shifts the layout. Shared styling comes from the dsgn helpers, and most sizes are fractions of
' the tab control or panel, so both must already have their final size when these routines run.
Partial Module m_design
    ''' <summary>
    ''' Builds two pages on lst_invoices. tbp_01 holds the main grid with the three totals rows
    ''' under its right edge. tbp_02 holds a half-width second grid with the validate button beside
    ''' its header.
    ''' </summary>
    Friend Sub sub_dsgn_invoices_lst()
        With lst_invoices
            .rpv.Visible = False
            .tbc_1.TabPages.Remove(.tbp_03)
            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)
            .bt_option.Visible = False
            .txt_1.Visible = False
            .txt_2.Visible = False
            .gbx_list.Width = 600
            dsgn.sub_dsgn_bt_c(.bt_cancel)
            .bt_cancel.Parent = .pnl_c
            ' Puts bt_cancel in bt_close's column, two button heights plus 10 px above the panel
            ' bottom. For example, a 500 px panel with 30 px buttons gives a top of 500 - 60 - 10
            ' = 430.
            .bt_cancel.Location = New Point(.bt_close.Left, .pnl_c.Height - .bt_close.Height * 2 - 10)
            .dgv_list.Parent = .tbp_01
            ' The grid sits directly under the lbl_main header and takes its width. Its height is
            ' 70% of the tab control, so a 400 px tbc_1 gives 280; the Double result is rounded to
            ' Integer on assignment.
            .dgv_list.Location = New Point(.lbl_main.Left, .lbl_main.Top + .lbl_main.Height)
            .dgv_list.Width = .lbl_main.Width
            .dgv_list.Height = .tbc_1.Height * 0.7
            ' The eight fractions add up to 1.00, so the columns fill the grid width. For example,
            ' a 600 px grid gives 78, 138, 72, 72, 30, 66, 66 and 78, which sum to 600.
            .dgv_list_col_1.Width = .dgv_list.Width * 0.13
            .dgv_list_col_2.Width = .dgv_list.Width * 0.23
            .dgv_list_col_3.Width = .dgv_list.Width * 0.12
            .dgv_list_col_4.Width = .dgv_list.Width * 0.12
            .dgv_list_col_5.Width = .dgv_list.Width * 0.05
            .dgv_list_col_6.Width = .dgv_list.Width * 0.11
            .dgv_list_col_7.Width = .dgv_list.Width * 0.11
            .dgv_list_col_8.Width = .dgv_list.Width * 0.13
            dsgn.sub_dsgn_dgv_lst(.dgv_list)
            ' These alignments are set after the shared grid helper runs, so these per-column
            ' values are the last ones applied.
            .dgv_list_col_6.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_7.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_8.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .dgv_list_col_6.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_7.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_8.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ' Right padding keeps right-aligned numbers off the cell border; the last column gets
            ' 20 px instead of 10.
            .dgv_list_col_6.DefaultCellStyle.Padding = New Padding(0, 0, 10, 0)
            .dgv_list_col_7.DefaultCellStyle.Padding = New Padding(0, 0, 10, 0)
            .dgv_list_col_8.DefaultCellStyle.Padding = New Padding(0, 0, 20, 0)
            ' The space in this custom format is a literal character, not a group separator.
            ' Digits beyond the placeholders go to the leftmost one, so 1234 shows as 1 234 but
            ' 1234567 shows as 1234 567. NullValue shows 0 in cells whose value is null.
            .dgv_list_col_6.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_list_col_6.DefaultCellStyle.NullValue = "0"
            .dgv_list_col_7.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_list_col_7.DefaultCellStyle.NullValue = "0"
            .dgv_list_col_8.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_list_col_8.DefaultCellStyle.NullValue = "0"
            .lbl_totalht_txt.Parent = .tbp_01
            ' The three caption labels share a column whose right edge lines up with the grid's
            ' right edge, 5 px below the grid. Each caption sits one label height below the
            ' previous one, so their existing widths and heights decide the stacking.
            .lbl_totalht_txt.Location = New Point(.dgv_list.Left + .dgv_list.Width - .lbl_totalht_txt.Width, .dgv_list.Top + .dgv_list.Height + 5)
            ' Each label copies its Parent from the previous one, so all six totals labels stay on
            ' the same page as lbl_totalht_txt.
            .lbl_vat_txt.Parent = .lbl_totalht_txt.Parent
            .lbl_vat_txt.Location = New Point(.lbl_totalht_txt.Left, .lbl_totalht_txt.Top + .lbl_totalht_txt.Height)
            .lbl_totalttc_txt.Parent = .lbl_totalht_txt.Parent
            .lbl_totalttc_txt.Location = New Point(.lbl_totalht_txt.Left, .lbl_vat_txt.Top + .lbl_vat_txt.Height)
            .lbl_totalht.Parent = .lbl_totalht_txt.Parent
            ' The value labels sit just left of the captions: grid right edge minus caption width
            ' minus value width. For example, a grid at 10 with width 600, a caption width of 80
            ' and a value width of 100 put the captions at 530 and the values at 430.
            .lbl_totalht.Location = New Point(.dgv_list.Left + .dgv_list.Width - .lbl_totalht_txt.Width - .lbl_totalht.Width, .lbl_totalht_txt.Top)
            .lbl_vat.Parent = .lbl_totalht.Parent
            .lbl_vat.Location = New Point(.lbl_totalht.Left, .lbl_vat_txt.Top)
            .lbl_totalttc.Parent = .lbl_totalht.Parent
            .lbl_totalttc.Location = New Point(.lbl_totalht.Left, .lbl_totalttc_txt.Top)
            .lbl_main_2.Parent = .tbp_02
            .lbl_main_2.Location = New Point(.lbl_main.Left, .lbl_main.Top)
            ' On tbp_02 the header is half of lbl_main's width. The validate button goes 20 px to
            ' its right and 1 px higher.
            .lbl_main_2.Width = .lbl_main.Width * 0.5
            .lbl_main_2.Height = .lbl_main.Height
            dsgn.sub_dsgn_bt_vld(.bt_validate)
            .bt_validate.Parent = .tbp_02
            .bt_validate.Location = New Point(.lbl_main_2.Left + .lbl_main_2.Width + 20, .lbl_main_2.Top - 1)
            .dgv_list_2.Parent = .tbp_02
            .dgv_list_2.Location = New Point(.lbl_main_2.Left, .lbl_main_2.Top + .lbl_main_2.Height)
            .dgv_list_2.Width = .lbl_main_2.Width
            ' The second grid copies dgv_list's height, so dgv_list must be sized before this
            ' line.
            .dgv_list_2.Height = .dgv_list.Height
            ' These five fractions also add up to 1.00.
            .dgv_list_2_col_1.Width = .dgv_list_2.Width * 0.05
            .dgv_list_2_col_2.Width = .dgv_list_2.Width * 0.2
            .dgv_list_2_col_3.Width = .dgv_list_2.Width * 0.2
            .dgv_list_2_col_4.Width = .dgv_list_2.Width * 0.35
            .dgv_list_2_col_5.Width = .dgv_list_2.Width * 0.2
            dsgn.sub_dsgn_dgv_lst(.dgv_list_2)
            .dgv_list_2_col_5.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_2_col_5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_2_col_5.DefaultCellStyle.Padding = New Padding(0, 0, 20, 0)
            .dgv_list_2_col_5.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_list_2_col_5.DefaultCellStyle.NullValue = "0"
        End With
    End Sub

    ''' <summary>
    ''' Builds three pages on frm_purchases: tbp_01 for header fields, tbp_02 for the detail grid
    ''' and tbp_03 for instructions and notes. It also places the print-language and profile
    ''' controls in pnl_c under bt_view. Rows on tbp_01 sit at fixed fractions of tbc_1's height,
    ''' and the controls on tbp_02 and tbp_03 borrow the tops of lbl_totalht and lbl_paid, so
    ''' changing a tbp_01 row also moves the other pages.
    ''' </summary>
    Friend Sub sub_dsgn_purchases()
        With frm_purchases
            Dim int_w As Integer
            .h_pnl.Visible = False
            .rpv.Visible = False
            .bt_option.Visible = False

            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)
            .tbc_1.TabPages.Remove(.tbp_06)
            .tbc_1.TabPages.Remove(.tbp_07)
            .tbc_1.TabPages.Remove(.tbp_08)
            .tbc_1.TabPages.Remove(.tbp_09)
            .tbc_1.TabPages.Remove(.tbp_10)

            .bt_cmd_3.Enabled = False

            .txt_1.ReadOnly = True
            .txt_supplier.ReadOnly = True

            dsgn.sub_dsgn_bt_info(.bt_info)
            .bt_info.Parent = .tbp_01
            ' Pins bt_info to the bottom-right corner of tbp_01 with margins of 15 px from the
            ' right and 10 px from the bottom.
            .bt_info.Location = New Point(.tbp_01.Width - .bt_info.Width - 15, .tbp_01.Height - .bt_info.Height - 10)

            ' The language box is sized and placed even though it is hidden. Its left edge comes
            ' from bt_liste and its top is 1% of the panel height below bt_view.
            .gbx_language.Visible = False
            .gbx_language.Parent = .pnl_c
            .gbx_language.Location = New Point(.bt_liste.Left, .bt_view.Top + .bt_view.Height + .pnl_c.Height * 0.01)
            .gbx_language.Width = .bt_liste.Width
            .gbx_language.Height = .bt_liste.Height + 5
            .rb_language_1.Location = New Point(5, 9)
            ' The second radio button starts at the box's midpoint. rb_language_1 is checked by
            ' default.
            .rb_language_2.Location = New Point(.gbx_language.Width * 0.5, .rb_language_1.Top)
            .rb_language_1.Checked = True

            .lbl_lng_print.Parent = .pnl_c
            .lbl_lng_print.Location = New Point(.bt_view.Left, .bt_view.Top + .bt_view.Height + .pnl_c.Height * 0.01)
            .lbl_lng_print.Width = .bt_view.Width
            .lbl_lng_print.Height = 11

            .lst_lng_print.Parent = .pnl_c
            .lst_lng_print.Width = 40
            .lst_lng_print.Height = 9
            ' Centres the 40 px list under its label: left + (label width - 40) / 2. A 120 px
            ' label puts the list 40 px in from the label's left, 5 px below it.
            .lst_lng_print.Location = New Point(.lbl_lng_print.Left + (.lbl_lng_print.Width - .lst_lng_print.Width) * 0.5, .lbl_lng_print.Top + .lbl_lng_print.Height + 5)

            .lbl_profil.Parent = .pnl_c
            .lbl_profil.Location = New Point(.lbl_lng_print.Left, .lst_lng_print.Top + .lst_lng_print.Height + .pnl_c.Height * 0.04)
            .lbl_profil.Width = .lbl_lng_print.Width
            .lbl_profil.Height = 11

            ' lst_profil stays hidden, while lbl_profil_txt takes almost the same spot 2 px lower,
            ' so the profile is shown as a label under lbl_profil.
            .lst_profil.Visible = False
            .lst_profil.Parent = .pnl_c
            .lst_profil.Location = New Point(.lbl_lng_print.Left, .lbl_profil.Top + .lbl_profil.Height)
            .lst_profil.Width = .lbl_profil.Width

            .lbl_profil_txt.Parent = .pnl_c
            .lbl_profil_txt.Location = New Point(.lbl_lng_print.Left, .lbl_profil.Top + .lbl_profil.Height + 2)
            .lbl_profil_txt.Width = .lbl_profil.Width

            .lbl_id.Parent = .tbp_01
            ' lbl_id is placed 165 px in from tbc_1's right edge and is 150 px wide, leaving a 15
            ' px margin.
            .lbl_id.Location = New Point(.tbc_1.Width - 165, 5)
            .lbl_id.Width = 150
            .lbl_date.Parent = .tbp_01
            ' Field rows are placed at fractions of tbc_1's height: date 0.2, object 0.25, due
            ' 0.4, done 0.45, paid 0.5, total 0.65 and issued 0.7. A 500 px tab control gives tops
            ' of 100, 125, 200, 225, 250, 325 and 350.
            .lbl_date.Location = New Point(.txt_1.Left, .tbc_1.Height * 0.2)
            ' Captions take 30% of txt_1's width and the text boxes 70%, starting at the caption's
            ' right edge, so each row spans txt_1's width.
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
            .lbl_done_date.Parent = .tbp_01
            .lbl_done_date.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.45)
            .lbl_done_date.Width = .lbl_date.Width
            .lbl_done_date.Height = .lbl_date.Height
            .lbl_paid.Parent = .tbp_01
            .lbl_paid.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.5)
            .lbl_paid.Width = .lbl_date.Width
            .lbl_paid.Height = .lbl_date.Height
            .lbl_totalht.Parent = .tbp_01
            .lbl_totalht.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.65)
            .lbl_totalht.Width = .lbl_date.Width
            .lbl_totalht.Height = .lbl_date.Height
            .lbl_emission.Parent = .tbp_01
            .lbl_emission.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.7)
            ' The issued caption is 60% of a normal caption's width, and the 30 px currency label
            ' follows it directly.
            .lbl_emission.Width = .lbl_date.Width * 0.6
            .lbl_emission.Height = .lbl_date.Height
            .lbl_cur_issued.Parent = .tbp_01
            .lbl_cur_issued.Location = New Point(.lbl_emission.Left + .lbl_emission.Width, .lbl_emission.Top)
            .lbl_cur_issued.Width = 30

            .txt_date.Parent = .tbp_01
            .txt_date.Location = New Point(.lbl_date.Left + .lbl_date.Width, .lbl_date.Top)
            .txt_date.Width = .txt_1.Width * 0.7
            .txt_object.Parent = .tbp_01
            .txt_object.Location = New Point(.txt_date.Left, .lbl_object.Top)
            .txt_object.Width = .txt_date.Width
            ' The object box is 9% of tbc_1's height, so a 500 px control gives 45 px, ending at
            ' 170, before the due-date row at 200.
            .txt_object.Height = .tbc_1.Height * 0.09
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
            ' The right column starts at half of tbc_1's width on the date row. The supplier box
            ' is indented 30 px and sits 25 px below its header.
            .lbl_supplier_main.Location = New Point(.tbc_1.Width * 0.5, .lbl_date.Top)
            .lbl_supplier_main.Width = 300
            .lbl_supplier_main.Height = dsgn.int_lbl_main_h
            .txt_supplier.Parent = .tbp_01
            .txt_supplier.Location = New Point(.lbl_supplier_main.Left + 30, .lbl_supplier_main.Top + 25)
            .txt_supplier.Width = .lbl_supplier_main.Width - 30
            .lbl_mail_main.Parent = .tbp_01
            ' The mail header lines up with the due-date row and the mail list uses the same 30/25
            ' indent.
            .lbl_mail_main.Location = New Point(.lbl_supplier_main.Left, .lbl_due_date.Top)
            .lbl_mail_main.Width = .lbl_supplier_main.Width
            .lbl_mail_main.Height = .lbl_supplier_main.Height
            .lbx_mail.Parent = .tbp_01
            .lbx_mail.Location = New Point(.lbl_mail_main.Left + 30, .lbl_mail_main.Top + 25)
            .lbx_mail.Width = .lbl_mail_main.Width - 30
            .lbx_mail.Height = 90

            .lbl_detail_main.Parent = .tbp_02
            .lbl_detail_main.Location = New Point(.txt_1.Left, .lbl_supplier_main.Top)
            ' Uses tbp_01's width for this tbp_02 header, leaving the same margin on both sides;
            ' this holds only while both pages are the same size.
            .lbl_detail_main.Width = .tbp_01.Width - 2 * .lbl_detail_main.Left
            .lbl_detail_main.Height = dsgn.int_lbl_main_h
            .dgv_detail.Parent = .tbp_02
            .dgv_detail.Location = New Point(.lbl_detail_main.Left, .lbl_detail_main.Top + .lbl_detail_main.Height)
            .dgv_detail.Width = .lbl_detail_main.Width
            ' The detail grid runs down to the top of the tbp_01 total row, so on 500 px it spans
            ' from 100 plus the header height down to 325. The total label then sits 5 px below
            ' the grid, right-aligned to it.
            .dgv_detail.Height = .lbl_totalht.Top - .dgv_detail.Top
            .lbl_detail_total.Parent = .tbp_02
            .lbl_detail_total.Location = New Point(.dgv_detail.Left + .dgv_detail.Width - .lbl_detail_total.Width, .dgv_detail.Top + .dgv_detail.Height + 5)
            int_w = .dgv_detail.Width
            ' int_w holds the grid width as it is at this point and is passed to the shared helper
            ' together with the six detail columns and gstr_lng.
            dsgn.sub_dsgn_dgv_dtl(.dgv_detail, int_w, .col_cst_cat_lst, .col_cst_lng_s_lst, .col_cst_lng_t_lst, .col_cst_rate, .col_cst_qty, .col_cst_total, gstr_lng)

            .lbl_instructions_main.Parent = .tbp_03
            .lbl_instructions_main.Location = New Point(.lbl_detail_main.Left, .lbl_detail_main.Top)
            .lbl_instructions_main.Width = .lbl_detail_main.Width
            .lbl_instructions_main.Height = dsgn.int_lbl_main_h
            .txt_instructions.Parent = .tbp_03
            ' The instructions box starts 20 px under its header and stops 10 px above the paid
            ' row, where the note header begins. The note box copies the same height: on 500 px,
            ' the instructions run from 120 to 240 and the note from 270 to 390.
            .txt_instructions.Location = New Point(.lbl_instructions_main.Left, .lbl_instructions_main.Top + 20)
            .txt_instructions.Width = .lbl_instructions_main.Width
            .txt_instructions.Height = .lbl_paid.Top - .txt_instructions.Top - 10
            .lbl_note_main.Parent = .tbp_03
            .lbl_note_main.Location = New Point(.lbl_instructions_main.Left, .lbl_paid.Top)
            .lbl_note_main.Width = .lbl_detail_main.Width
            .lbl_note_main.Height = dsgn.int_lbl_main_h
            .txt_note.Parent = .tbp_03
            .txt_note.Location = New Point(.lbl_note_main.Left, .lbl_note_main.Top + 20)
            .txt_note.Width = .lbl_note_main.Width
            .txt_note.Height = .txt_instructions.Height
        End With
    End Sub
End Module
