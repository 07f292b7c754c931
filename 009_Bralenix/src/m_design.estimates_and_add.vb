' Lays out two Windows Forms at run time: frm_estimates, a read-only view of an estimate, and
' frm_estimates_add, the form for entering one. Each method removes unused tab pages, hides or
' locks controls, then reparents the rest onto tbp_01, tbp_02, tbp_03 or pnl_c. Positions are
' computed from the current sizes of tbc_1, pnl_c, txt_1 and the panel buttons. Controls are
' placed in sequence, and many take their coordinates from ones placed earlier, so the order of
' the steps matters. Shared button and grid styling comes from the dsgn helpers, and gstr_lng is
' passed through to the detail grid setup.
Partial Module m_design

    ''' <summary>
    ''' Builds the read-only layout: tbp_04 to tbp_10 are removed, bt_cmd_1 is disabled, and txt_1
    ''' and txt_customer become read-only. Every size is read from the form as it stands, so the
    ''' form must already have its final dimensions when this runs.
    ''' </summary>
    Friend Sub sub_dsgn_estimates()
        With frm_estimates
            .h_pnl.Visible = False
            .rpv.Visible = False

            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)
            .tbc_1.TabPages.Remove(.tbp_06)
            .tbc_1.TabPages.Remove(.tbp_07)
            .tbc_1.TabPages.Remove(.tbp_08)
            .tbc_1.TabPages.Remove(.tbp_09)
            .tbc_1.TabPages.Remove(.tbp_10)
            .bt_cmd_1.Enabled = False

            .txt_1.ReadOnly = True
            .txt_customer.ReadOnly = True

            ' The button is styled before it is positioned, because the bottom-right anchoring
            ' uses its styled size. For example, with tbp_01 at 800 by 500 and the button at 100
            ' by 30, it lands at (685, 460).
            dsgn.sub_dsgn_bt_info(.bt_info)
            .bt_info.Parent = .tbp_01
            .bt_info.Location = New Point(.tbp_01.Width - .bt_info.Width - 15, .tbp_01.Height - .bt_info.Height - 10)

            ' The language group is laid out below bt_view, in the column of bt_liste, but stays
            ' hidden. rb_language_2 starts at half the group width, and rb_language_1 is the
            ' default choice.
            .gbx_language.Visible = False
            .gbx_language.Parent = .pnl_c
            ' The gap below bt_view is 1% of the panel height, so a 600-pixel pnl_c gives a
            ' 6-pixel gap after CInt rounding.
            .gbx_language.Location = New Point(.bt_liste.Left, CInt(.bt_view.Top + .bt_view.Height + .pnl_c.Height * 0.01))
            .gbx_language.Width = .bt_liste.Width
            .gbx_language.Height = .bt_liste.Height + 5
            .rb_language_1.Location = New Point(5, 9)
            .rb_language_2.Location = New Point(CInt(.gbx_language.Width * 0.5), .rb_language_1.Top)
            .rb_language_1.Checked = True

            .lbl_lng_print.Parent = .pnl_c
            ' lbl_lng_print sits on the same row as gbx_language, but in the column of bt_view.
            .lbl_lng_print.Location = New Point(.bt_view.Left, CInt(.bt_view.Top + .bt_view.Height + .pnl_c.Height * 0.01))
            .lbl_lng_print.Width = .bt_view.Width
            .lbl_lng_print.Height = 11
            .lst_lng_print.Parent = .pnl_c
            .lst_lng_print.Width = 40
            .lst_lng_print.Height = 9
            ' Centres the 40-pixel list under its label. A label at Left 10 with Width 120 puts
            ' the list at 10 + (120 - 40) * 0.5 = 50.
            .lst_lng_print.Location = New Point(CInt(.lbl_lng_print.Left + (.lbl_lng_print.Width - .lst_lng_print.Width) * 0.5), .lbl_lng_print.Top + .lbl_lng_print.Height + 5)

            .lbl_profil.Parent = .pnl_c
            ' The profile label is dropped 4% of the panel height below the print-language list.
            .lbl_profil.Location = New Point(.lbl_lng_print.Left, CInt(.lst_lng_print.Top + .lst_lng_print.Height + .pnl_c.Height * 0.04))
            .lbl_profil.Width = .lbl_lng_print.Width
            .lbl_profil.Height = 11
            .lst_profil.Parent = .pnl_c
            .lst_profil.Location = New Point(.lbl_lng_print.Left, .lbl_profil.Top + .lbl_profil.Height)
            .lst_profil.Width = .lbl_profil.Width

            .lbl_id.Parent = .tbp_01
            ' lbl_id is measured from the right edge of tbc_1: 165 pixels in and 150 wide, which
            ' leaves a 15-pixel right margin.
            .lbl_id.Location = New Point(.tbc_1.Width - 165, 5)
            .lbl_id.Width = 150

            .lbl_date.Parent = .tbp_01
            ' The left-hand labels sit at fixed fractions of tbc_1.Height: 0.2, 0.25, 0.4, 0.45,
            ' 0.65, 0.7 and 0.85. With a height of 500 these are 100, 125, 200, 225, 325, 350 and
            ' 425 pixels.
            .lbl_date.Location = New Point(.txt_1.Left, CInt(.tbc_1.Height * 0.2))
            ' lbl_date takes 30% of txt_1's width and txt_date takes 70%, so together they span
            ' txt_1's width starting from txt_1.Left. The other labels copy lbl_date's width and
            ' height, so lbl_date must be set first.
            .lbl_date.Width = CInt(.txt_1.Width * 0.3)
            ' The label height is copied from txt_date, whose height is never changed later. This
            ' keeps each label the same height as its text box.
            .lbl_date.Height = .txt_date.Height

            .lbl_object.Parent = .tbp_01
            .lbl_object.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.25))
            .lbl_object.Width = .lbl_date.Width
            .lbl_object.Height = .lbl_date.Height

            .lbl_due_date.Parent = .tbp_01
            .lbl_due_date.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.4))
            .lbl_due_date.Width = .lbl_date.Width
            .lbl_due_date.Height = .lbl_date.Height

            .lbl_comment.Parent = .tbp_01
            .lbl_comment.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.45))
            .lbl_comment.Width = .lbl_date.Width
            .lbl_comment.Height = .lbl_date.Height

            .lbl_totalht.Parent = .tbp_01
            .lbl_totalht.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.65))
            .lbl_totalht.Width = .lbl_date.Width
            .lbl_totalht.Height = .lbl_date.Height

            .lbl_emission.Parent = .tbp_01
            .lbl_emission.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.7))
            ' This label is shortened to 60% of lbl_date's width so that the 30-pixel lbl_cur can
            ' follow it on the same row.
            .lbl_emission.Width = CInt(.lbl_date.Width * 0.6)
            .lbl_emission.Height = .lbl_date.Height

            .lbl_cur.Parent = .tbp_01
            .lbl_cur.Location = New Point(.lbl_emission.Left + .lbl_emission.Width, .lbl_emission.Top)
            .lbl_cur.Width = 30

            .lbl_order_nb.Parent = .tbp_01
            .lbl_order_nb.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.85))
            .lbl_order_nb.Width = .lbl_date.Width
            .lbl_order_nb.Height = .lbl_date.Height

            .txt_date.Parent = .tbp_01
            .txt_date.Location = New Point(.lbl_date.Left + .lbl_date.Width, .lbl_date.Top)
            .txt_date.Width = CInt(.txt_1.Width * 0.7)

            .txt_object.Parent = .tbp_01
            .txt_object.Location = New Point(.txt_date.Left, .lbl_object.Top)
            .txt_object.Width = .txt_date.Width
            ' The object box is 9% of the tab height, for example 45 pixels at 500. It fits in the
            ' 0.15 gap (75 pixels) before lbl_due_date, and txt_comment reuses this height.
            .txt_object.Height = CInt(.tbc_1.Height * 0.09)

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
            ' txt_totalht_cur sits on the lbl_emission row, below txt_totalht, and uses the same
            ' 100-pixel width.
            .txt_totalht_cur.Location = New Point(.txt_totalht.Left, .lbl_emission.Top)
            .txt_totalht_cur.Width = 100

            .txt_order_nb.Parent = .tbp_01
            .txt_order_nb.Location = New Point(.txt_totalht.Left, .lbl_order_nb.Top)
            .txt_order_nb.Width = 100

            .lbl_customer_main.Parent = .tbp_01
            ' The customer block starts at the horizontal middle of tbc_1, level with lbl_date.
            ' Its text box is indented 30 pixels and shortened by 30, so the right edges line up.
            .lbl_customer_main.Location = New Point(CInt(.tbc_1.Width * 0.5), .lbl_date.Top)
            .lbl_customer_main.Width = 300
            .lbl_customer_main.Height = dsgn.int_lbl_main_h

            .txt_customer.Parent = .tbp_01
            .txt_customer.Location = New Point(.lbl_customer_main.Left + 30, .lbl_customer_main.Top + 25)
            .txt_customer.Width = .lbl_customer_main.Width - 30

            .lbl_contact_main.Parent = .tbp_01
            ' The contact block takes the comment row, below the customer block, and copies its
            ' size.
            .lbl_contact_main.Location = New Point(.lbl_customer_main.Left, .lbl_comment.Top)
            .lbl_contact_main.Width = .lbl_customer_main.Width
            .lbl_contact_main.Height = .lbl_customer_main.Height
            .txt_contact.Parent = .tbp_01
            .txt_contact.Location = New Point(.lbl_contact_main.Left + 30, .lbl_contact_main.Top + 25)
            .txt_contact.Width = .lbl_contact_main.Width - 30
            .txt_contact.Height = 90

            .lbl_detail_main.Parent = .tbp_02
            .lbl_detail_main.Location = New Point(.txt_1.Left, .lbl_customer_main.Top)
            ' The width uses tbp_01 even though the label sits on tbp_02, with a margin equal to
            ' Left on both sides. For example, 800 - 2 * 20 = 760.
            .lbl_detail_main.Width = .tbp_01.Width - 2 * .lbl_detail_main.Left
            .lbl_detail_main.Height = dsgn.int_lbl_main_h

            .dgv_detail.Parent = .tbp_02
            .dgv_detail.Location = New Point(.lbl_detail_main.Left, .lbl_detail_main.Top + .lbl_detail_main.Height)
            .dgv_detail.Width = .lbl_detail_main.Width
            ' The grid ends at lbl_totalht.Top, a row measured on tbp_01. For that reason
            ' lbl_totalht must already be placed, and the space below the grid holds
            ' lbl_detail_total.
            .dgv_detail.Height = .lbl_totalht.Top - .dgv_detail.Top

            .lbl_detail_total.Parent = .tbp_02
            ' Right-aligns the total label with the grid, using the label's current width, and
            ' places it 5 pixels below the grid.
            .lbl_detail_total.Location = New Point(.dgv_detail.Left + .dgv_detail.Width - .lbl_detail_total.Width, .dgv_detail.Top + .dgv_detail.Height + 5)

            Dim int_width As Integer = .dgv_detail.Width
            ' The grid width is passed after the grid has been sized, so the column setup can work
            ' from the final width.
            dsgn.sub_dsgn_dgv_dtl(.dgv_detail, int_width, .col_cat_lst, .col_lng_s_lst, .col_lng_t_lst, .col_rate, .col_qty, .col_total, gstr_lng)

            .lbl_note_main.Parent = .tbp_03
            .lbl_note_main.Location = New Point(.lbl_detail_main.Left, .lbl_detail_main.Top)
            .lbl_note_main.Width = .lbl_detail_main.Width
            .lbl_note_main.Height = dsgn.int_lbl_main_h
            .txt_note.Parent = .tbp_03
            .txt_note.Location = New Point(.lbl_note_main.Left, .lbl_note_main.Top + 20)
            .txt_note.Width = .lbl_note_main.Width
            ' The note box matches the grid's height, so the note tab lines up with the detail
            ' tab.
            .txt_note.Height = .dgv_detail.Height
        End With
    End Sub

    ''' <summary>
    ''' Builds the entry layout: only tbp_04 and tbp_05 are removed, txt_1 becomes editable, and the
    ''' viewer's panel controls are hidden. Validate and cancel buttons and a customer selector are
    ''' added.
    ''' </summary>
    Friend Sub sub_dsgn_estimates_add()

        With frm_estimates_add

            .h_pnl.Visible = False

            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)

            .bt_option.Visible = False
            .txt_2.Visible = False
            .lst_selection.Visible = False
            .bt_option.Visible = False
            .bt_print.Visible = False
            .bt_view.Visible = False
            .bt_close.Visible = False
            .gbx_list.Visible = False
            .lbl_main.Visible = False
            .gbx_language.Visible = False
            ' The order-number controls are hidden, but they are still positioned further down, so
            ' showing them later needs no extra layout.
            .lbl_order_nb.Visible = False
            .txt_order_nb.Visible = False

            .txt_1.ReadOnly = False

            dsgn.sub_dsgn_bt_c(.bt_validate)
            .bt_validate.Parent = .pnl_c
            ' bt_validate takes over the spot of the hidden bt_close. Hidden controls keep their
            ' bounds, so bt_close's Left and Top still serve as anchors.
            .bt_validate.Location = New Point(.bt_close.Left, .bt_close.Top)

            dsgn.sub_dsgn_bt_c(.bt_cancel)
            .bt_cancel.Parent = .pnl_c
            ' bt_cancel sits near the panel bottom. With pnl_c at 600 and buttons 40 tall, its Top
            ' is 600 - 80 - 10 = 510.
            .bt_cancel.Location = New Point(.bt_close.Left, .pnl_c.Height - .bt_close.Height * 2 - 10)

            ' The hidden language group is still laid out, here under bt_view in the column of the
            ' hidden bt_print.
            .gbx_language.Parent = .pnl_c
            .gbx_language.Location = New Point(.bt_print.Left, CInt(.bt_view.Top + .bt_view.Height + .pnl_c.Height * 0.01))
            .gbx_language.Width = .bt_print.Width
            .gbx_language.Height = .bt_print.Height + 5
            .rb_language_1.Location = New Point(5, 9)
            .rb_language_2.Location = New Point(CInt(.gbx_language.Width * 0.5), .rb_language_1.Top)
            .rb_language_1.Checked = True

            .lbl_id.Parent = .tbp_01
            .lbl_id.Location = New Point(.tbc_1.Width - 165, 5)
            .lbl_id.Width = 150

            .lbl_date.Parent = .tbp_01
            .lbl_date.Location = New Point(.txt_1.Left, CInt(.tbc_1.Height * 0.2))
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

            .lbl_comment.Parent = .tbp_01
            .lbl_comment.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.45))
            .lbl_comment.Width = .lbl_date.Width
            .lbl_comment.Height = .lbl_date.Height

            .lbl_totalht.Parent = .tbp_01
            .lbl_totalht.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.65))
            .lbl_totalht.Width = .lbl_date.Width
            .lbl_totalht.Height = .lbl_date.Height

            .lbl_order_nb.Parent = .tbp_01
            .lbl_order_nb.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.85))
            .lbl_order_nb.Width = .lbl_date.Width
            .lbl_order_nb.Height = .lbl_date.Height

            .txt_date.Parent = .tbp_01
            .txt_date.Location = New Point(.lbl_date.Left + .lbl_date.Width, .lbl_date.Top)
            .txt_date.Width = CInt(.txt_1.Width * 0.7)

            .txt_object.Parent = .tbp_01
            .txt_object.Location = New Point(.txt_date.Left, .lbl_object.Top)
            .txt_object.Width = .txt_date.Width
            .txt_object.Height = CInt(.tbc_1.Height * 0.09)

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

            .txt_order_nb.Parent = .tbp_01
            .txt_order_nb.Location = New Point(.txt_totalht.Left, .lbl_order_nb.Top)
            .txt_order_nb.Width = 100

            .lbl_customer_main.Parent = .tbp_01
            .lbl_customer_main.Location = New Point(CInt(.tbc_1.Width * 0.5), .lbl_date.Top)
            .lbl_customer_main.Width = 300
            .lbl_customer_main.Height = dsgn.int_lbl_main_h

            .gbx_customers.Parent = .tbp_01
            ' The customer-type group sits 40 pixels above the customer header and is 35 tall,
            ' which leaves a 5-pixel gap.
            .gbx_customers.Location = New Point(.lbl_customer_main.Left, .lbl_customer_main.Top - 40)
            .gbx_customers.Width = .lbl_customer_main.Width
            .gbx_customers.Height = 35
            .rb_registred.Location = New Point(5, 12)
            .rb_registred.Width = CInt(.gbx_customers.Width * 0.4)
            ' Each radio button gets 40% of the group width, and the second one starts at 55%.
            ' With a 300-pixel group, they span 5 to 125 and 165 to 285.
            .rb_notregistered.Location = New Point(CInt(.gbx_customers.Width * 0.55), .rb_registred.Top)
            .rb_notregistered.Width = CInt(.gbx_customers.Width * 0.4)

            .txt_customer.Parent = .tbp_01
            .txt_customer.Location = New Point(.lbl_customer_main.Left + 30, .lbl_customer_main.Top + 25)
            .txt_customer.Width = .lbl_customer_main.Width - 30
            .lst_customers.Parent = .tbp_01
            ' lst_customers takes the same position and width as txt_customer, so the two overlap.
            ' Which one shows is not decided here.
            .lst_customers.Location = New Point(.txt_customer.Left, .txt_customer.Top)
            .lst_customers.Width = .txt_customer.Width

            .lbl_contact_main.Parent = .tbp_01
            .lbl_contact_main.Location = New Point(.lbl_customer_main.Left, .lbl_comment.Top)
            .lbl_contact_main.Width = .lbl_customer_main.Width
            .lbl_contact_main.Height = .lbl_customer_main.Height
            .txt_contact.Parent = .tbp_01
            .txt_contact.Location = New Point(.lbl_contact_main.Left + 30, .lbl_contact_main.Top + 25)
            .txt_contact.Width = .lbl_contact_main.Width - 30
            .txt_contact.Height = 90

            .lbl_detail_main.Parent = .tbp_02
            .lbl_detail_main.Location = New Point(.txt_1.Left, .lbl_customer_main.Top)
            .lbl_detail_main.Width = .tbp_01.Width - 2 * .lbl_detail_main.Left
            .lbl_detail_main.Height = dsgn.int_lbl_main_h

            .dgv_detail.Parent = .tbp_02
            .dgv_detail.Location = New Point(.lbl_detail_main.Left, .lbl_detail_main.Top + .lbl_detail_main.Height)
            .dgv_detail.Width = .lbl_detail_main.Width
            ' As on the viewer form, the grid stops at the lbl_totalht row, so the block that
            ' places lbl_totalht has to come before this.
            .dgv_detail.Height = .lbl_totalht.Top - .dgv_detail.Top

            .lbl_detail_total.Parent = .tbp_02
            .lbl_detail_total.Location = New Point(.dgv_detail.Left + .dgv_detail.Width - .lbl_detail_total.Width, .dgv_detail.Top + .dgv_detail.Height + 5)

            Dim int_width As Integer = .dgv_detail.Width
            dsgn.sub_dsgn_dgv_dtl(.dgv_detail, int_width, .col_cat_lst, .col_lng_s_lst, .col_lng_t_lst, .col_rate, .col_qty, .col_total, gstr_lng)

            .lbl_note_main.Parent = .tbp_03
            .lbl_note_main.Location = New Point(.lbl_detail_main.Left, .lbl_detail_main.Top)
            .lbl_note_main.Width = .lbl_detail_main.Width
            .lbl_note_main.Height = dsgn.int_lbl_main_h
            .txt_note.Parent = .tbp_03
            .txt_note.Location = New Point(.lbl_note_main.Left, .lbl_note_main.Top + 20)
            .txt_note.Width = .lbl_note_main.Width
            ' The note box copies the grid height, so the grid must be sized before this line.
            .txt_note.Height = .dgv_detail.Height
        End With

    End Sub

End Module
