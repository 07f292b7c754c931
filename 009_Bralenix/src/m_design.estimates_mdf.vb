' Lays out the estimate form for editing. It hides the list-mode controls and removes tabs 04 and
' 05. It then places the validate and cancel buttons, the language group and the profile list on
' pnl_c, followed by the header fields on tbp_01, the detail grid on tbp_02 and the note on
' tbp_03. Positions come from reference controls such as bt_close, bt_print, bt_view and txt_1,
' which keep their design-time geometry even when hidden, and from fractions of tbc_1's size. Many
' controls copy the position or size of one placed earlier, so the order of the steps matters.
Partial Module m_design

#Region "estimates mdf form"
    ''' <summary>
    ''' resize estimate modification form
    ''' </summary>
    Friend Sub sub_dsgn_estimates_mdf()

        With frm_estimates_mdf

            '-------------- start form 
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
            .lbl_order_nb.Visible = False
            .txt_order_nb.Visible = False
            .txt_1.ReadOnly = False
            '----------------------------------------------------------------

            '-------------- CREATE/MOD/DUPL FORM (estimate - invoice) ----------------------------
            '===========================================================================================

            ' buttons
            m_varsys.dsgn.sub_dsgn_bt_c(.bt_validate)
            .bt_validate.Parent = .pnl_c
            ' bt_close is hidden above, but its design-time location still decides where the
            ' validate button lands.
            .bt_validate.Location = New Point(.bt_close.Left, .bt_close.Top)
            .bt_validate.BringToFront()
            m_varsys.dsgn.sub_dsgn_bt_c(.bt_cancel)
            .bt_cancel.Parent = .pnl_c
            ' Cancel sits two button heights plus 10 above the bottom of pnl_c, in the validate
            ' column. For a pnl_c height of 600 and a button height of 30, that is 530.
            .bt_cancel.Location = New Point(.bt_close.Left, .pnl_c.Height - .bt_close.Height * 2 - 10)
            ' language
            .gbx_language.Parent = .pnl_c
            ' The gap below bt_view is 1% of pnl_c's height, so 6 pixels for a height of 600. The
            ' Double result is rounded to an Integer.
            .gbx_language.Location = New Point(.bt_print.Left, .bt_view.Top + .bt_view.Height + .pnl_c.Height * 0.01)
            .gbx_language.Width = .bt_print.Width
            .gbx_language.Height = .bt_print.Height + 5
            .rb_language_1.Location = New Point(5, 9)
            ' The second option starts halfway across the group box, so each option gets half its
            ' width.
            .rb_language_2.Location = New Point(.gbx_language.Width * 0.5, .rb_language_1.Top)
            .rb_language_1.Checked = True
            ' profil list
            .lst_profil.Parent = .pnl_c
            ' The profile list copies the language group's width and height and sits one more 1%
            ' gap below it. That is why gbx_language must be placed first.
            .lst_profil.Location = New Point(.gbx_language.Left, .gbx_language.Top + .gbx_language.Height + .pnl_c.Height * 0.01)
            .lst_profil.Width = .gbx_language.Width
            .lst_profil.Height = .gbx_language.Height
            ' profil label
            .lbl_profil.Parent = .pnl_c
            .lbl_profil.Location = New Point(.lst_profil.Left, .lst_profil.Top - 20)
            .lbl_profil.Width = .lst_profil.Width

            ' tbp_01
            .lbl_id.Parent = .tbp_01
            ' The 165 offset with a width of 150 leaves a 15-pixel margin at the right of tbc_1.
            .lbl_id.Location = New Point(.tbc_1.Width - 165, 5)
            .lbl_id.Width = 150
            .lbl_date.Parent = .tbp_01
            ' Rows in the left column sit at fractions 0.2, 0.25, 0.4, 0.45, 0.65, 0.7 and 0.85 of
            ' tbc_1's height. For a height of 500 that gives 100, 125, 200, 225, 325, 350 and 425.
            .lbl_date.Location = New Point(.txt_1.Left, .tbc_1.Height * 0.2)
            ' The label takes 30% and the text box 70% of txt_1's width, so each pair spans
            ' txt_1's width. Later labels copy this width and height.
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
            ' The emission label takes 65% of the label width so lbl_cur fits right after it. With
            ' a label width of 100 it is 65 wide, and lbl_cur starts 65 further right.
            .lbl_emission.Width = .lbl_date.Width * 0.65
            .lbl_emission.Height = .lbl_date.Height
            .lbl_cur.Parent = .tbp_01
            .lbl_cur.Location = New Point(.lbl_emission.Left + .lbl_emission.Width, .lbl_emission.Top)
            .lbl_cur.Width = 30
            .bt_cur.Parent = .tbp_01
            ' The currency button sits directly under the emission label.
            .bt_cur.Location = New Point(.lbl_emission.Left, .lbl_emission.Top + .lbl_emission.Height)
            .bt_cur.Width = 50
            .bt_cur.Height = 18
            ' The order number row is positioned even though it is hidden at the start.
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
            ' At a tab height of 500 this is 45, so the object box runs from 125 to 170, clear of
            ' the due-date row at 200. The comment box copies this height.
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
            ' The converted total shares the emission row and the left edge of the pre-tax total.
            .txt_totalht_cur.Location = New Point(.txt_totalht.Left, .lbl_emission.Top)
            .txt_totalht_cur.Width = 100
            .txt_order_nb.Parent = .tbp_01
            .txt_order_nb.Location = New Point(.txt_totalht.Left, .lbl_order_nb.Top)
            .txt_order_nb.Width = 100
            'customer
            .lbl_customer_main.Parent = .tbp_01
            ' The customer column starts halfway across tbc_1, on the date row.
            .lbl_customer_main.Location = New Point(.tbc_1.Width * 0.5, .lbl_date.Top)
            .lbl_customer_main.Width = 300
            .lbl_customer_main.Height = m_varsys.dsgn.int_lbl_main_h
            .txt_customer.Parent = .tbp_01
            ' The box is indented 30 and sits 25 below its caption. Its width shrinks by the same
            ' 30, so its right edge lines up with the label.
            .txt_customer.Location = New Point(.lbl_customer_main.Left + 30, .lbl_customer_main.Top + 25)
            .txt_customer.Width = .lbl_customer_main.Width - 30
            .lst_customers.Parent = .tbp_01
            ' The customer list is placed exactly over txt_customer and takes its width.
            .lst_customers.Location = New Point(.txt_customer.Left, .txt_customer.Top)
            .lst_customers.Width = .txt_customer.Width
            'contact of customer
            .lbl_contact_main.Parent = .tbp_01
            .lbl_contact_main.Location = New Point(.lbl_customer_main.Left, .lbl_comment.Top)
            .lbl_contact_main.Width = .lbl_customer_main.Width
            .lbl_contact_main.Height = .lbl_customer_main.Height
            .txt_contact.Parent = .tbp_01
            .txt_contact.Location = New Point(.lbl_contact_main.Left + 30, .lbl_contact_main.Top + 25)
            .txt_contact.Width = .lbl_contact_main.Width - 30
            .txt_contact.Height = 90
            ' tbp_02
            .lbl_detail_main.Parent = .tbp_02
            .lbl_detail_main.Location = New Point(.txt_1.Left, .lbl_customer_main.Top)
            ' This leaves equal margins on both sides. For a page width of 800 and a Left of 20 it
            ' gives 760. The pages of tbc_1 share one size, so tbp_01's width holds for tbp_02.
            .lbl_detail_main.Width = .tbp_01.Width - 2 * .lbl_detail_main.Left
            .lbl_detail_main.Height = m_varsys.dsgn.int_lbl_main_h
            .dgv_detail.Parent = .tbp_02
            .dgv_detail.Location = New Point(.lbl_detail_main.Left, .lbl_detail_main.Top + .lbl_detail_main.Height)
            .dgv_detail.Width = .lbl_detail_main.Width
            ' lbl_totalht belongs to tbp_01, but its Top is used here as a y value on tbp_02. For
            ' a height of 500 the grid ends at 325.
            .dgv_detail.Height = .lbl_totalht.Top - .dgv_detail.Top
            .lbl_detail_total.Parent = .tbp_02
            ' This right-aligns the total under the grid using the label's current width.
            .lbl_detail_total.Location = New Point(.dgv_detail.Left + .dgv_detail.Width - .lbl_detail_total.Width, .dgv_detail.Top + .dgv_detail.Height + 5)
            Dim int_w As Integer = .dgv_detail.Width
            ' The column layout gets the grid's final width, so this call must follow the width
            ' assignment.
            m_varsys.dsgn.sub_dsgn_dgv_dtl_sel(.dgv_detail, int_w, .col_est_sel, .col_cat_lst, .col_lng_s_lst, .col_lng_t_lst, .col_rate, .col_qty, .col_total, m_varsys.gstr_lng)
            m_varsys.dsgn.sub_dsgn_bt_dlt(.bt_dlt, .bt_dlt_tooltip, m_varsys.gstr_lng)
            .bt_dlt.Parent = .tbp_02
            ' The delete button sits in the left margin, 15 pixels left of the grid's top corner.
            .bt_dlt.Location = New Point(.dgv_detail.Left - .bt_dlt.Width - 15, .dgv_detail.Top)

            ' tbp_03 note
            .lbl_note_main.Parent = .tbp_03
            ' The note header mirrors the detail header, so both tabs line up.
            .lbl_note_main.Location = New Point(.lbl_detail_main.Left, .lbl_detail_main.Top)
            .lbl_note_main.Width = .lbl_detail_main.Width
            .lbl_note_main.Height = m_varsys.dsgn.int_lbl_main_h
            .txt_note.Parent = .tbp_03
            .txt_note.Location = New Point(.lbl_note_main.Left, .lbl_note_main.Top + 20)
            .txt_note.Width = .lbl_note_main.Width
            ' This copies the detail grid's height, so it must run after that grid is sized.
            .txt_note.Height = .dgv_detail.Height
            '===========================================================================================

        End With
    End Sub
#End Region

End Module
