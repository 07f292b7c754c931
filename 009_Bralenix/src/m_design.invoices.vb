' Lays out the invoice form once. It hides unused parts, removes tab pages tbp_04 to tbp_10, locks
' a few fields, then moves controls onto tbp_01, the side panel pnl_c, tbp_02 and tbp_03, sizing
' each. Most positions are computed from controls placed earlier in the same sub, so the order of
' the blocks is a dependency chain. Any reordering can read a Left, Top, Width or Height that has
' not been set yet. The calls into dsgn for the info button and the detail grid are made only
' after their containers are sized.
Partial Module m_design

    Friend Sub sub_dsgn_invoices()

        With frm_invoices

            ' . HELP sab
            .h_pnl.Visible = False
            .rpv.Visible() = False

            .bt_option.Visible() = False

            ' . TABS
            .tbc_1.TabPages.Remove(.tbp_04) ' Timing
            ' Only the pages removed here leave the tab control; tbp_01, tbp_02 and tbp_03 are
            ' filled further down.
            .tbc_1.TabPages.Remove(.tbp_05)
            .tbc_1.TabPages.Remove(.tbp_06) ' Photos
            .tbc_1.TabPages.Remove(.tbp_07) ' publications
            .tbc_1.TabPages.Remove(.tbp_08)
            .tbc_1.TabPages.Remove(.tbp_09)
            .tbc_1.TabPages.Remove(.tbp_10)

            ' . TAB 1 : INVOICE GENERAL 

            .cbx_vat.Visible = False
            .bt_cmd_4.Enabled = False
            .txt_1.ReadOnly = True
            .txt_client.ReadOnly = True

            ' . BT_INFO
            dsgn.sub_dsgn_bt_info(.bt_info)
            .bt_info.Parent = .tbp_01
            ' Anchors the info button to the bottom-right corner of tbp_01 with 15 px right and 10
            ' px bottom margins; e.g. a page 800 wide with a 100 px button gives X = 685.
            .bt_info.Location = _
            New Point(.tbp_01.Width - .bt_info.Width - 15, .tbp_01.Height - .bt_info.Height - 10)

            ' . GBX_LANGUAGE
            .gbx_language.Visible = False
            .gbx_language.Parent = .pnl_c
            ' Left-aligned with bt_liste, one gap below bt_view; the gap is 1% of pnl_c height,
            ' converted to Integer with rounding (450 px gives 4.5, rounded to 4).
            .gbx_language.Location = New Point(.bt_liste.Left, .bt_view.Top + .bt_view.Height + _
            .pnl_c.Height * 0.01)
            .gbx_language.Width = .bt_liste.Width
            .gbx_language.Height = .bt_liste.Height + 5
            .rb_language_1.Location = New Point(5, 9)
            ' The second radio button starts at the group box's horizontal midpoint, on the same
            ' row as the first.
            .rb_language_2.Location = New Point(.gbx_language.Width * 0.5, .rb_language_1.Top)
            ' The first language is the default choice.
            .rb_language_1.Checked = True

            ' . lbl_lng_print
            .lbl_lng_print.Parent = .pnl_c
            ' Uses the same vertical slot as gbx_language but under bt_view, so it shows while the
            ' group box stays hidden.
            .lbl_lng_print.Location = New Point(.bt_view.Left, .bt_view.Top + .bt_view.Height + _
            .pnl_c.Height * 0.01)
            .lbl_lng_print.Width = .bt_view.Width
            .lbl_lng_print.Height = 11

            .lst_lng_print.Parent = .pnl_c
            .lst_lng_print.Width = 40
            .lst_lng_print.Height = 9
            ' Centres the 40 px list under its label; a 120 px label gives an offset of (120 - 40)
            ' * 0.5 = 40.
            .lst_lng_print.Location = _
            New Point(.lbl_lng_print.Left + (.lbl_lng_print.Width - .lst_lng_print.Width) * 0.5, _
            .lbl_lng_print.Top + .lbl_lng_print.Height + 5)

            .lbl_profil.Parent = .pnl_c
            ' Sits below the language list with a larger gap, 4% of pnl_c height.
            .lbl_profil.Location = New Point(.lbl_lng_print.Left, .lst_lng_print.Top + _
            .lst_lng_print.Height + .pnl_c.Height * 0.04)
            .lbl_profil.Width = .lbl_lng_print.Width
            .lbl_profil.Height = 11

            ' The profile list is hidden, and lbl_profil_txt takes nearly the same spot 2 px
            ' lower, so the text label is what shows in that slot.
            .lst_profil.Visible = False
            .lst_profil.Parent = .pnl_c
            .lst_profil.Location = New Point(.lbl_lng_print.Left, .lbl_profil.Top + .lbl_profil.Height)
            .lst_profil.Width = .lbl_profil.Width

            .lbl_profil_txt.Parent = .pnl_c
            .lbl_profil_txt.Location = _
            New Point(.lbl_lng_print.Left, .lbl_profil.Top + .lbl_profil.Height + 2)
            .lbl_profil_txt.Width = .lbl_profil.Width

            .lbl_account.Parent = .pnl_c
            ' Placed from the hidden list's Top and Height; a hidden control keeps its size, so
            ' its slot stays reserved.
            .lbl_account.Location = New Point(.lbl_lng_print.Left, .lst_profil.Top + _
            .lst_profil.Height + 5)
            .lbl_account.Width = .lbl_lng_print.Width
            .lbl_account.Height = .lbl_profil.Height

            ' Same hidden-list-plus-text-label pattern as the profile block above.
            .lst_acount.Visible = False
            .lst_acount.Parent = .pnl_c
            .lst_acount.Location = New Point(.lbl_lng_print.Left, .lbl_account.Top + .lbl_account.Height)
            .lst_acount.Width = .lst_profil.Width

            .lbl_account_txt.Parent = .pnl_c
            .lbl_account_txt.Location = New Point(.lbl_lng_print.Left, .lbl_account.Top + .lbl_account.Height + 2)
            .lbl_account_txt.Width = .lst_profil.Width

            ' . lbl_id
            .lbl_id.Parent = .tbp_01
            ' Keeps a 15 px right margin: 165 px in from tbc_1's right edge, with a width of 150.
            .lbl_id.Location = New Point(.tbc_1.Width - 165, 5)
            .lbl_id.Width = 150

            .lbl_date.Parent = .tbp_01
            ' Tab 1 rows are placed at fractions of tbc_1 height (0.20 up to 0.85); with a height
            ' of 600 the date row is at Y 120 and the order row at 510. Labels take 30% of txt_1's
            ' width, and the text boxes take the other 70%.
            .lbl_date.Location = New Point(.txt_1.Left, .tbc_1.Height * 0.20)
            .lbl_date.Width = .txt_1.Width * 0.3
            ' Label heights follow txt_date so each label lines up with its box; txt_date already
            ' has a height even though it is positioned later.
            .lbl_date.Height = .txt_date.Height

            .lbl_project.Parent = .tbp_01
            .lbl_project.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.25)
            .lbl_project.Width = .lbl_date.Width
            .lbl_project.Height = .lbl_date.Height

            .lbl_refcust.Parent = .tbp_01
            .lbl_refcust.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.3)
            .lbl_refcust.Width = .lbl_date.Width
            .lbl_refcust.Height = .lbl_date.Height

            .lbl_object.Parent = .tbp_01
            ' txt_object below is 9% of tbc_1 high, so it spans from 0.35 to about 0.44, which is
            ' why no row sits at 0.40.
            .lbl_object.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.35)
            .lbl_object.Width = .lbl_date.Width
            .lbl_object.Height = .lbl_date.Height

            .lbl_totalht.Parent = .tbp_01
            .lbl_totalht.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.45)
            .lbl_totalht.Width = .lbl_date.Width
            .lbl_totalht.Height = .lbl_date.Height

            .lbl_vat.Parent = .tbp_01
            .lbl_vat.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.5)
            .lbl_vat.Width = .lbl_date.Width
            .lbl_vat.Height = .lbl_date.Height

            .lbl_vat_rate.Parent = .tbp_01
            ' The rate label sits inside the VAT row, 50 px right of lbl_vat; BringToFront draws
            ' it over the wider lbl_vat.
            .lbl_vat_rate.Location = New Point(.lbl_vat.Left + 50, .lbl_vat.Top)
            .lbl_vat_rate.Width = 50
            .lbl_vat_rate.Height = .lbl_vat.Height
            .lbl_vat_rate.BringToFront()

            .cbx_vat.Parent = .tbp_01
            .cbx_vat.Width = .lbl_vat_rate.Width
            .cbx_vat.Height = .lbl_vat_rate.Height
            ' Covers the rate label 3 px higher so the combo box would replace it in place; it is
            ' also brought to the front.
            .cbx_vat.Location = New Point(.lbl_vat_rate.Left, .lbl_vat_rate.Top - 3)
            .cbx_vat.BringToFront()

            .lbl_deposit.Parent = .tbp_01
            .lbl_deposit.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.55)
            .lbl_deposit.Width = .lbl_date.Width
            .lbl_deposit.Height = .lbl_date.Height

            .lbl_totalttc.Parent = .tbp_01
            .lbl_totalttc.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.6)
            .lbl_totalttc.Width = .lbl_date.Width
            .lbl_totalttc.Height = .lbl_date.Height

            .lbl_emission.Parent = .tbp_01
            .lbl_emission.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.65)
            ' The issue label is shortened to 60% of the label column so that lbl_cur_issued fits
            ' right after it on the same row.
            .lbl_emission.Width = .lbl_date.Width * 0.6
            .lbl_emission.Height = .lbl_date.Height

            .lbl_cur_issued.Parent = .tbp_01
            .lbl_cur_issued.Location = New Point(.lbl_emission.Left + .lbl_emission.Width, .lbl_emission.Top)
            .lbl_cur_issued.Width = 30

            .lbl_term.Parent = .tbp_01
            .lbl_term.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.7)
            .lbl_term.Width = .lbl_date.Width
            .lbl_term.Height = .lbl_date.Height

            .lbl_paid.Parent = .tbp_01
            .lbl_paid.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.75)
            .lbl_paid.Width = .lbl_date.Width
            .lbl_paid.Height = .lbl_date.Height

            .lbl_order_nb.Parent = .tbp_01
            .lbl_order_nb.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.85)
            .lbl_order_nb.Width = .lbl_date.Width
            .lbl_order_nb.Height = .lbl_date.Height

            .txt_date.Parent = .tbp_01
            ' All value boxes share txt_date's Left, so this line must run before the boxes below
            ' that copy it.
            .txt_date.Location = New Point(.lbl_date.Left + .lbl_date.Width, .lbl_date.Top)
            .txt_date.Width = .txt_1.Width * 0.7

            .txt_project.Parent = .tbp_01
            .txt_project.Location = New Point(.txt_date.Left, .lbl_project.Top)
            .txt_project.Width = .txt_date.Width

            .txt_refcust.Parent = .tbp_01
            .txt_refcust.Location = New Point(.txt_date.Left, .lbl_refcust.Top)
            .txt_refcust.Width = .txt_date.Width

            .txt_object.Parent = .tbp_01
            .txt_object.Location = New Point(.txt_date.Left, .lbl_object.Top)
            .txt_object.Width = .txt_date.Width
            .txt_object.Height = .tbc_1.Height * 0.09

            .txt_term.Parent = .tbp_01
            .txt_term.Location = New Point(.txt_date.Left, .lbl_term.Top)
            .txt_term.Width = .txt_date.Width

            .txt_paid.Parent = .tbp_01
            .txt_paid.Location = New Point(.txt_date.Left, .lbl_paid.Top)
            .txt_paid.Width = .txt_date.Width

            .txt_totalht.Parent = .tbp_01
            .txt_totalht.Location = New Point(.txt_date.Left, .lbl_totalht.Top)
            ' Amount boxes use a fixed 100 px width; the matching _cur boxes start exactly at
            ' their right edge.
            .txt_totalht.Width = 100

            .txt_vat.Parent = .tbp_01
            .txt_vat.Location = New Point(.txt_date.Left, .lbl_vat.Top)
            .txt_vat.Width = .txt_totalht.Width

            .txt_deposit.Parent = .tbp_01
            .txt_deposit.Location = New Point(.txt_date.Left, .lbl_deposit.Top)
            .txt_deposit.Width = .txt_totalht.Width

            .txt_totalttc.Parent = .tbp_01
            .txt_totalttc.Location = New Point(.txt_date.Left, .lbl_totalttc.Top)
            .txt_totalttc.Width = .txt_totalht.Width

            .txt_totalht_cur.Parent = .tbp_01
            .txt_totalht_cur.Location = New Point(.txt_totalht.Left + .txt_totalht.Width, .lbl_totalht.Top)
            .txt_totalht_cur.Width = 100

            .txt_vat_cur.Parent = .tbp_01
            .txt_vat_cur.Location = New Point(.txt_totalht_cur.Left, .lbl_vat.Top)
            .txt_vat_cur.Width = .txt_totalht_cur.Width

            .txt_deposit_cur.Parent = .tbp_01
            .txt_deposit_cur.Location = New Point(.txt_totalht_cur.Left, .lbl_deposit.Top)
            .txt_deposit_cur.Width = .txt_totalht_cur.Width

            .txt_totalttc_cur.Parent = .tbp_01
            .txt_totalttc_cur.Location = New Point(.txt_totalht_cur.Left, .lbl_totalttc.Top)
            .txt_totalttc_cur.Width = .txt_totalht_cur.Width

            .lbx_order_nb.Parent = .tbp_01
            .lbx_order_nb.Location = New Point(.txt_date.Left, .lbl_order_nb.Top)
            .lbx_order_nb.Width = .txt_totalht.Width
            ' The list runs from the order row to 4 px past the bottom of tbp_01; a page 570 high
            ' with Top 510 gives a height of 64.
            .lbx_order_nb.Height = .tbp_01.Height - .lbx_order_nb.Top + 4

            .lbl_client.Parent = .tbp_01
            ' The client column starts at half the tab control's width, on the date row; its box
            ' is indented 30 px and sits 25 px lower.
            .lbl_client.Location = New Point(.tbc_1.Width * 0.5, .lbl_date.Top)
            .lbl_client.Width = 300
            .lbl_client.Height = dsgn.int_lbl_main_h

            .txt_client.Parent = .tbp_01
            .txt_client.Location = New Point(.lbl_client.Left + 30, .lbl_client.Top + 25)
            .txt_client.Width = .lbl_client.Width - 30

            ' ADDRESSES

            ' ADDR_needed for CRM

            .lbl_addr.Parent = .tbp_01
            ' The address block starts on the object row of the client column, with the same 30/25
            ' px indent as the client box.
            .lbl_addr.Location = New Point(.lbl_client.Left, .lbl_object.Top)
            .lbl_addr.Width = .lbl_client.Width
            .lbl_addr.Height = .lbl_client.Height

            .pnl_addr.Parent = .tbp_01
            .pnl_addr.Location = New Point(.lbl_addr.Left + 30, .lbl_addr.Top + 25)
            .pnl_addr.Width = .lbl_addr.Width - 30
            .pnl_addr.Height = 90

            ' The Parent of these fields is not changed, so the coordinates are relative to their
            ' existing container. Rows are 25 px apart (0, 25, 50, 75), inside the 90 px panel
            ' height.
            .txt_addr_1.Location = New Point(0, 0)
            .txt_addr_1.Width = .pnl_addr.Width

            .txt_addr_2.Location = New Point(0, 25)
            .txt_addr_2.Width = .pnl_addr.Width

            .txt_pcode.Location = New Point(0, 50)
            .txt_pcode.Width = 50

            ' City starts 5 px after the 50 px postal code field; country uses the same X of 55 on
            ' the last row.
            .txt_city.Location = New Point(55, .txt_pcode.Top)
            .txt_city.Width = 200

            .txt_country.Location = New Point(55, 75)
            .txt_country.Width = 95

            ' . FADDRESSES : invoice address for billing ONLY
            .lbl_faddr.Parent = .tbp_01
            ' The billing address block starts on the total incl. tax row and copies pnl_addr's
            ' size, so it must follow the pnl_addr sizing.
            .lbl_faddr.Location = New Point(.lbl_client.Left, .lbl_totalttc.Top)
            .lbl_faddr.Width = .lbl_client.Width
            .lbl_faddr.Height = .lbl_client.Height

            .pnl_faddr.Parent = .tbp_01
            .pnl_faddr.Location = New Point(.lbl_faddr.Left + 30, .lbl_faddr.Top + 25)
            .pnl_faddr.Width = .pnl_addr.Width
            .pnl_faddr.Height = .pnl_addr.Height

            .txt_faddr_1.Location = New Point(0, 0)
            .txt_faddr_1.Width = .pnl_faddr.Width

            .txt_faddr_2.Location = New Point(0, 25)
            .txt_faddr_2.Width = .pnl_faddr.Width

            .txt_fpcode.Location = New Point(0, 50)
            .txt_fpcode.Width = 50

            .txt_fcity.Location = _
                New Point(55, .txt_fpcode.Top)
            .txt_fcity.Width = 200

            .txt_fcountry.Location = New Point(55, 75)
            .txt_fcountry.Width = 95

            '//////////////////////////////////////////////////////////////////////////////
            ' tbp_02 - INVOICE DETAIL DG view

            ' . lbl_invoice_main
            .lbl_invoice_main.Parent = .tbp_02
            ' Reuses txt_1's Left and lbl_client's Top from tab 1 so the detail page lines up with
            ' it. The width leaves equal margins: tbp_01 800 wide with Left 20 gives 760.
            .lbl_invoice_main.Location = New Point(.txt_1.Left, .lbl_client.Top)
            .lbl_invoice_main.Width = .tbp_01.Width - (2 * .lbl_invoice_main.Left)
            .lbl_invoice_main.Height = dsgn.int_lbl_main_h

            .dgv_detail.Parent = .tbp_02
            .dgv_detail.Location = _
            New Point(.lbl_invoice_main.Left, _
            .lbl_invoice_main.Top + .lbl_invoice_main.Height)
            .dgv_detail.Width = .lbl_invoice_main.Width
            ' The grid's bottom edge is at the Y of tab 1's order-number row.
            .dgv_detail.Height = .lbl_order_nb.Top - .dgv_detail.Top

            .lbl_detail_total.Parent = .tbp_02
            ' Right-aligns the total label with the grid's right edge, 5 px below it, using the
            ' label's current width.
            .lbl_detail_total.Location = _
            New Point(.dgv_detail.Left + .dgv_detail.Width - .lbl_detail_total.Width, _
            .dgv_detail.Top + .dgv_detail.Height + 5)

            ' The grid width is read only after the grid is sized, then passed with the columns
            ' and gstr_lng to the dsgn helper.
            Dim int_g_w As Integer = .dgv_detail.Width
            dsgn.sub_dsgn_dgv_dtl( _
            .dgv_detail, int_g_w, .col_cat_lst, .col_lng_s_lst, .col_lng_t_lst, _
            .col_rate, .col_qty, .col_total, gstr_lng)

            ' . tbp_03 

            ' . lbl_note
            .lbl_note.Parent = .tbp_03
            ' The note label takes the detail label's position and width; the text box, 20 px
            ' lower, copies the grid height, so it must come after the grid is sized.
            .lbl_note.Location = New Point(.lbl_invoice_main.Left, .lbl_invoice_main.Top)
            .lbl_note.Width = .lbl_invoice_main.Width
            .lbl_note.Height = dsgn.int_lbl_main_h

            .txt_note.Parent = .tbp_03
            .txt_note.Location = New Point(.lbl_note.Left, .lbl_note.Top + 20)
            .txt_note.Width = .lbl_note.Width
            .txt_note.Height = .dgv_detail.Height

        End With
    End Sub

End Module
