' Lays out, at runtime, the controls of the purchase add form and the purchase modify form.
' Positions and sizes are fractions of the container (pnl_c or tbc_1) or are copied from controls
' placed earlier, so statement order matters: each anchor must be placed before the controls that
' read its Left, Top or Width. The modify layout also reads the bounds of buttons it has just
' hidden, and hiding a control does not change its bounds. Fractional results such as Height *
' 0.05 are Doubles, and VB rounds them to Integer when building a Point or setting a size.
Partial Module m_design

#Region "Purch"

#Region "Purchases_add"
    ''' <summary>
    ''' Lays out two columns on pnl_c: labels at the left edge taking 30% of the width, and inputs
    ''' starting at 40%. Rows sit at 5, 15, 25, 35, 55, 65 and 85% of the panel height; with a 400
    ''' px panel the label tops are 20, 60, 100, 140, 220, 260 and 340.
    ''' </summary>
    Friend Sub sub_dsgn_purchases_add()

        With frm_purchases_add

            .h_pnl.Visible = False
            .h_dgv_prch.Visible = False

            .lbl_order.Parent = .pnl_c
            ' lbl_order is the anchor: every other label copies its Left and Width, and lst_orders
            ' takes its Top.
            .lbl_order.Location = New Point(0, .pnl_c.Height * 0.05)
            .lbl_order.Width = .pnl_c.Width * 0.3

            .lbl_supplier.Parent = .pnl_c
            .lbl_supplier.Location = New Point(.lbl_order.Left, .pnl_c.Height * 0.15)
            .lbl_supplier.Width = .lbl_order.Width

            .lbl_date.Parent = .pnl_c
            .lbl_date.Location = New Point(.lbl_order.Left, .pnl_c.Height * 0.25)
            .lbl_date.Width = .lbl_order.Width

            .lbl_object.Parent = .pnl_c
            .lbl_object.Location = New Point(.lbl_order.Left, .pnl_c.Height * 0.35)
            .lbl_object.Width = .lbl_order.Width

            .lbl_due_date.Parent = .pnl_c
            .lbl_due_date.Location = New Point(.lbl_order.Left, .pnl_c.Height * 0.55)
            .lbl_due_date.Width = .lbl_order.Width

            .lbl_instructions.Parent = .pnl_c
            .lbl_instructions.Location = New Point(.lbl_order.Left, .pnl_c.Height * 0.65)
            .lbl_instructions.Width = .lbl_order.Width

            .lbl_note.Parent = .pnl_c
            .lbl_note.Location = New Point(.lbl_order.Left, .pnl_c.Height * 0.85)
            .lbl_note.Width = .lbl_order.Width


            .lst_orders.Parent = .pnl_c
            ' lst_orders sets the input column's Left, and the single-line inputs also copy its
            ' Width.
            .lst_orders.Location = New Point(.pnl_c.Width * 0.4, .lbl_order.Top)
            .lst_orders.Width = .pnl_c.Width * 0.3

            .lst_suppliers.Parent = .pnl_c
            .lst_suppliers.Location = New Point(.lst_orders.Left, .lbl_supplier.Top)
            .lst_suppliers.Width = .lst_orders.Width

            .txt_date.Parent = .pnl_c
            .txt_date.Location = New Point(.lst_orders.Left, .lbl_date.Top)
            .txt_date.Width = .lst_orders.Width

            .txt_object.Parent = .pnl_c
            .txt_object.Location = New Point(.lst_orders.Left, .lbl_object.Top)
            ' The multi-line boxes are 55% wide, so starting at 40% they end at 95% of the panel.
            ' At 15% height, txt_object (35% to 50%) ends before the due-date row at 55%, and
            ' txt_note (85% to 100%) reaches the panel bottom.
            .txt_object.Width = .pnl_c.Width * 0.55
            .txt_object.Height = .pnl_c.Height * 0.15

            .txt_due_date.Parent = .pnl_c
            .txt_due_date.Location = New Point(.lst_orders.Left, .lbl_due_date.Top)
            .txt_due_date.Width = .lst_orders.Width

            .txt_instructions.Parent = .pnl_c
            .txt_instructions.Location = New Point(.lst_orders.Left, .lbl_instructions.Top)
            .txt_instructions.Width = .txt_object.Width
            .txt_instructions.Height = .txt_object.Height

            .txt_note.Parent = .pnl_c
            .txt_note.Location = New Point(.lst_orders.Left, .lbl_note.Top)
            .txt_note.Width = .txt_object.Width
            .txt_note.Height = .txt_object.Height


        End With

    End Sub
#End Region


#Region "Purchases_mdf"
    ''' <summary>
    ''' Lays out the modify form: controls it does not use are hidden, and the remaining ones are
    ''' distributed over tabs tbp_01 to tbp_03. Rows on every tab are fractions of tbc_1's height,
    ''' so the sections on different tabs line up vertically.
    ''' </summary>
    Friend Sub sub_dsgn_purchases_mdf()

        With frm_purchases_mdf

            '//General

            .h_pnl.Visible = False

            ' Only tabs 01 to 03 stay in the tab control; every control placed below is parented
            ' to one of these tabs or to pnl_c.
            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)

            .txt_2.Visible = False
            .lst_selection.Visible = False

            .bt_option.Visible = False
            .bt_print.Visible = False
            .bt_view.Visible = False
            ' The hidden buttons still serve as anchors: bt_close for validate and cancel, and
            ' bt_print and bt_view for the language box.
            .bt_close.Visible = False

            .gbx_list.Visible = False
            .lbl_main.Visible = False
            .gbx_language.Visible = False

            ' txt_1 becomes editable; its Left and Width also set the left margin and width of the
            ' tbp_01 field columns.
            .txt_1.ReadOnly = False

            .txt_supplier.Visible = False


            dsgn.sub_dsgn_bt_c(.bt_validate)
            .bt_validate.Parent = .pnl_c
            .bt_validate.Location = New Point(.bt_close.Left, .bt_close.Top)

            dsgn.sub_dsgn_bt_c(.bt_cancel)
            .bt_cancel.Parent = .pnl_c
            ' Cancel sits two button heights plus 10 px above the panel bottom. With a 500 px
            ' panel and 30 px buttons its top is 500 - 60 - 10 = 430.
            .bt_cancel.Location = New Point(.bt_close.Left, .pnl_c.Height - .bt_close.Height * 2 - 10)

            .lbl_info.Parent = .tbp_01
            .lbl_info.Location = New Point(.txt_1.Left, 10)
            .lbl_info.Width = 500



            .gbx_language.Parent = .pnl_c
            ' The language box is placed below bt_view with a gap of 1% of the panel height, even
            ' though it was hidden above.
            .gbx_language.Location = New Point(.bt_print.Left, .bt_view.Top + .bt_view.Height + .pnl_c.Height * 0.01)
            .gbx_language.Width = .bt_print.Width
            .gbx_language.Height = .bt_print.Height + 5
            .rb_language_1.Location = New Point(5, 9)
            .rb_language_2.Location = New Point(.gbx_language.Width * 0.5, .rb_language_1.Top)
            .rb_language_1.Checked = True

            .lbl_profil.Parent = .pnl_c
            .lbl_profil.Location = New Point(.gbx_language.Left, .gbx_language.Top + .gbx_language.Height + .pnl_c.Height * 0.01)
            .lbl_profil.Width = .gbx_language.Width
            .lbl_profil.Height = 9

            .lst_profil.Parent = .pnl_c
            .lst_profil.Location = New Point(.gbx_language.Left, .lbl_profil.Top + .lbl_profil.Height)
            .lst_profil.Width = .gbx_language.Width

            .lbl_id.Parent = .tbp_01
            ' lbl_id is placed 165 px in from the tab control's right edge and is 150 px wide,
            ' which leaves a 15 px margin on the right.
            .lbl_id.Location = New Point(.tbc_1.Width - 165, 5)
            .lbl_id.Width = 150

            .lbl_date.Parent = .tbp_01
            ' Row tops on tbp_01 are 20, 25, 40, 45, 50, 65 and 70% of tbc_1's height. All labels
            ' copy lbl_date's Left, Width and Height.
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
            .lbl_emission.Width = .lbl_date.Width * 0.65
            .lbl_emission.Height = .lbl_date.Height


            .lbl_cur_issued.Parent = .tbp_01
            ' The currency label starts where the shortened emission label ends, and bt_cur goes
            ' directly below the emission label.
            .lbl_cur_issued.Location = New Point(.lbl_emission.Left + .lbl_emission.Width, .lbl_emission.Top)
            .lbl_cur_issued.Width = 30

            .bt_cur.Parent = .tbp_01
            .bt_cur.Location = New Point(.lbl_emission.Left, .lbl_emission.Top + .lbl_emission.Height)
            .bt_cur.Width = 50
            .bt_cur.Height = 18

            .txt_date.Parent = .tbp_01
            .txt_date.Location = New Point(.lbl_date.Left + .lbl_date.Width, .lbl_date.Top)
            .txt_date.Width = .txt_1.Width * 0.7

            .txt_object.Parent = .tbp_01
            .txt_object.Location = New Point(.txt_date.Left, .lbl_object.Top)
            .txt_object.Width = .txt_date.Width
            ' At 9% height, txt_object spans 25% to 34%, which keeps it clear of the due-date row
            ' at 40%.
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
            ' The issued-currency total is in the totals column, on the emission row.
            .txt_totalht_cur.Location = New Point(.txt_totalht.Left, .lbl_emission.Top)
            .txt_totalht_cur.Width = 100

            .lbl_supplier_main.Parent = .tbp_01
            ' The supplier and mail sections fill the right half, starting at the date and
            ' due-date rows.
            .lbl_supplier_main.Location = New Point(.tbc_1.Width * 0.5, .lbl_date.Top)
            .lbl_supplier_main.Width = 300
            .lbl_supplier_main.Height = dsgn.int_lbl_main_h

            .lst_suppliers.Parent = .tbp_01
            ' The list is indented 30 px and shortened by 30 px, so its right edge lines up with
            ' the header's; it starts 25 px below the header. lbx_mail uses the same offsets.
            .lst_suppliers.Location = New Point(.lbl_supplier_main.Left + 30, .lbl_supplier_main.Top + 25)
            .lst_suppliers.Width = .lbl_supplier_main.Width - 30

            .lbl_mail_main.Parent = .tbp_01
            .lbl_mail_main.Location = New Point(.lbl_supplier_main.Left, .lbl_due_date.Top)
            .lbl_mail_main.Width = .lbl_supplier_main.Width
            .lbl_mail_main.Height = .lbl_supplier_main.Height

            .lbx_mail.Parent = .tbp_01
            .lbx_mail.Location = New Point(.lbl_mail_main.Left + 30, .lbl_mail_main.Top + 25)
            .lbx_mail.Width = .lbl_mail_main.Width - 30
            .lbx_mail.Height = 90

            .lbl_detail_main.Parent = .tbp_02
            .lbl_detail_main.Location = New Point(.txt_1.Left, .lbl_supplier_main.Top)
            ' The width is tbp_01's width minus twice the left margin, which gives equal margins
            ' on both sides.
            .lbl_detail_main.Width = .tbp_01.Width - 2 * .lbl_detail_main.Left
            .lbl_detail_main.Height = dsgn.int_lbl_main_h

            .dgv_detail.Parent = .tbp_02
            .dgv_detail.Location = New Point(.lbl_detail_main.Left, .lbl_detail_main.Top + .lbl_detail_main.Height)
            .dgv_detail.Width = .lbl_detail_main.Width
            ' The grid runs from below its header down to the totals row of tbp_01. With tbc_1 500
            ' px high, that is from 100 + int_lbl_main_h to 325.
            .dgv_detail.Height = .lbl_totalht.Top - .dgv_detail.Top

            .lbl_detail_total.Parent = .tbp_02
            ' The total label is right-aligned with the grid's right edge, 5 px below it, and uses
            ' its own current Width.
            .lbl_detail_total.Location = New Point(.dgv_detail.Left + .dgv_detail.Width - .lbl_detail_total.Width, .dgv_detail.Top + .dgv_detail.Height + 5)

            Dim int_w As Integer
            ' The grid's final width is captured after it has been sized, then passed to
            ' sub_dsgn_dgv_dtl with the grid, its columns and gstr_lng.
            int_w = .dgv_detail.Width

            dsgn.sub_dsgn_dgv_dtl(.dgv_detail, int_w, .col_cst_cat_lst, .col_cst_lng_s_lst, .col_cst_lng_t_lst, .col_cst_rate, .col_cst_qty, .col_cst_total, gstr_lng)

            .lbl_instructions_main.Parent = .tbp_03
            .lbl_instructions_main.Location = New Point(.lbl_detail_main.Left, .lbl_detail_main.Top)
            .lbl_instructions_main.Width = .lbl_detail_main.Width
            .lbl_instructions_main.Height = dsgn.int_lbl_main_h


            .txt_instructions.Parent = .tbp_03
            .txt_instructions.Location = New Point(.lbl_instructions_main.Left, .lbl_instructions_main.Top + 20)
            .txt_instructions.Width = .lbl_instructions_main.Width
            ' The instructions box fills from 20 px below its header to 10 px above the paid row,
            ' where the note header begins. With tbc_1 500 px high: top 120, height 250 - 120 - 10
            ' = 120.
            .txt_instructions.Height = (.lbl_paid.Top - .txt_instructions.Top) - 10

            .lbl_note_main.Parent = .tbp_03
            .lbl_note_main.Location = New Point(.lbl_instructions_main.Left, .lbl_paid.Top)
            .lbl_note_main.Width = .lbl_detail_main.Width
            .lbl_note_main.Height = dsgn.int_lbl_main_h


            .txt_note.Parent = .tbp_03
            .txt_note.Location = New Point(.lbl_note_main.Left, .lbl_note_main.Top + 20)
            .txt_note.Width = .lbl_note_main.Width
            ' The note box reuses the instructions height. In the example it runs from 270 to 390.
            .txt_note.Height = .txt_instructions.Height

        End With

    End Sub

#End Region

#End Region


End Module
