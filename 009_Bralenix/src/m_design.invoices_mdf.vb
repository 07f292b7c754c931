' Lays out the invoice modification form at runtime: it hides the header and the controls this
' form does not use, removes two tab pages, and moves the remaining controls onto their panels and
' tab pages. Most positions are fractions of the tab control's size, or are chained from controls
' placed earlier, so statement order matters: a control whose Left, Top, Width or Height is read
' must already be placed. Hidden controls keep their bounds and still act as anchors for visible
' ones. Styling helpers and the main label height come from dsgn, and the current language
' gstr_lng is passed to the detail grid setup.
Option Explicit On

Imports System.Math
Imports System.Data.SqlServerCe
Imports Bralenix.m_varsys

Partial Module m_design

    ' ----------------------------------------- CONFIGURATION INVOICES_MDF
    Friend Sub sub_dsgn_invoices_mdf()
        ' Every statement below acts on this one form object. The sub only sets visibility,
        ' parents, positions and sizes; it loads no data.
        With Bralenix.frm_invoices_mdf
            ' Head
            .h_pnl.Visible = False
            ' Delete uneccessary tabs
            .tbc_1.TabPages.Remove(.tbp_04)
            ' After the two pages are removed, tbp_01 to tbp_03 are the only pages filled below.
            .tbc_1.TabPages.Remove(.tbp_05)
            ' Tab 01 ----------------------------------------------
            ' Panel A (head form)
            .txt_2.Visible = False
            .lst_selection.Visible = False
            ' bt_option, bt_print, bt_view and bt_close are hidden but not moved, so their bounds
            ' still place the validate/cancel buttons, the language box and the profile list
            ' further down.
            .bt_option.Visible = False
            .bt_print.Visible = False
            .bt_view.Visible = False
            .bt_close.Visible = False
            .gbx_list.Visible = False
            .lbl_main.Visible = False
            .gbx_language.Visible = False
            .lbl_order_nb.Visible = False
            .lbx_order_nb.Visible = False
            ' txt_1's Left and Width become the left margin and the base width for the label and
            ' value columns on tab 1.
            .txt_1.ReadOnly = False
            ' Panel C
            ' buttons
            dsgn.sub_dsgn_bt_c(.bt_validate)
            ' Once Parent is changed, Location is read in pnl_c coordinates, and bt_validate
            ' copies bt_close's Left and Top.
            .bt_validate.Parent = .pnl_c
            .bt_validate.Location = New Point(.bt_close.Left, (.bt_close.Top))
            ' BringToFront raises the button in pnl_c's z-order, so it draws above any sibling in
            ' the same area.
            .bt_validate.BringToFront()
            dsgn.sub_dsgn_bt_c(.bt_cancel)
            .bt_cancel.Parent = .pnl_c
            ' The cancel button's Top is counted from the panel's bottom. With pnl_c height 400
            ' and bt_close height 30, Top is 400 - 60 - 10 = 330, which leaves one button height
            ' plus 10 px below it.
            .bt_cancel.Location = New Point(.bt_close.Left, (.pnl_c.Height - .bt_close.Height * 2 - 10))
            ' Main label
            .lbl_info.Parent = .tbp_01
            .lbl_info.Location = New Point(.txt_1.Left, 10)
            .lbl_info.Width = 500
            ' radiobuttons language
            .gbx_language.Visible = False
            .gbx_language.Parent = .pnl_c
            ' The box sits under bt_view with a gap of 1% of the panel height. With bt_view Top
            ' 100, height 30 and pnl_c height 400, Top is 134. lbl_profil gets the same Top at
            ' bt_view's Left.
            .gbx_language.Location = New Point(.bt_print.Left, CInt(.bt_view.Top + .bt_view.Height + .pnl_c.Height * 0.01))
            .gbx_language.Width = .bt_print.Width
            .gbx_language.Height = CInt(.bt_print.Height + 5)
            .rb_language_1.Location = New Point(5, 9)
            ' The second radio button starts halfway across the box, on the same row as the first.
            .rb_language_2.Location = New Point(CInt(.gbx_language.Width * 0.5), .rb_language_1.Top)
            ' The first language option is selected by default.
            .rb_language_1.Checked = True
            ' profils
            .lbl_profil.Parent = .pnl_c
            .lbl_profil.Location = New Point(.bt_view.Left, CInt(.bt_view.Top + .bt_view.Height + .pnl_c.Height * 0.01))
            .lbl_profil.Width = .bt_view.Width
            .lbl_profil.Height = 11
            .lst_profil.Parent = .pnl_c
            ' Each list sits 3 px below its label. The accounts block is placed from lst_profil's
            ' Top and Height, so resizing lst_profil moves the whole accounts section.
            .lst_profil.Location = New Point(.lbl_profil.Left, .lbl_profil.Top + .lbl_profil.Height + 3)
            .lst_profil.Width = .lbl_profil.Width
            ' accounts
            .lbl_account.Parent = .pnl_c
            .lbl_account.Location = New Point(.lbl_profil.Left, .lst_profil.Top + .lst_profil.Height + 5)
            .lbl_account.Width = .lbl_profil.Width
            .lbl_account.Height = .lbl_profil.Height
            .lst_acount.Parent = .pnl_c
            .lst_acount.Location = New Point(.lbl_profil.Left, .lbl_account.Top + .lbl_account.Height + 3)
            .lst_acount.Width = .lst_profil.Width
            ' Panel 1 (Main form)
            ' labels
            .lbl_id.Parent = .tbp_01
            ' lbl_id is 150 px wide and starts 165 px left of the tab control's width, which
            ' leaves a 15 px right margin.
            .lbl_id.Location = New Point(.tbc_1.Width - 165, 5)
            .lbl_id.Width = 150
            .lbl_date.Parent = .tbp_01
            ' Label rows are fractions of tbc_1's height. With height 600, date is at 120, project
            ' at 150, reference at 180, object at 210, totals at 270, VAT at 300, deposit at 330
            ' and total TTC at 360.
            .lbl_date.Location = New Point(.txt_1.Left, CInt(.tbc_1.Height * 0.2))
            ' The label column takes 30% of txt_1's width and the value column (txt_date, 70%)
            ' starts where it ends, so each row spans txt_1's width.
            .lbl_date.Width = CInt(.txt_1.Width * 0.3)
            .lbl_date.Height = .txt_date.Height
            .lbl_project.Parent = .tbp_01
            .lbl_project.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.25))
            .lbl_project.Width = .lbl_date.Width
            .lbl_project.Height = .lbl_date.Height
            .lbl_refcust.Parent = .tbp_01
            .lbl_refcust.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.3))
            .lbl_refcust.Width = .lbl_date.Width
            .lbl_refcust.Height = .lbl_date.Height
            .lbl_object.Parent = .tbp_01
            .lbl_object.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.35))
            .lbl_object.Width = .lbl_date.Width
            .lbl_object.Height = .lbl_date.Height
            .lbl_totalht.Parent = .tbp_01
            .lbl_totalht.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.45))
            .lbl_totalht.Width = .lbl_date.Width
            .lbl_totalht.Height = .lbl_date.Height
            .lbl_vat.Parent = .tbp_01
            .lbl_vat.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.5))
            .lbl_vat.Width = .lbl_date.Width
            .lbl_vat.Height = .lbl_date.Height
            .lbl_vat_data.Parent = .tbp_01
            .lbl_vat_data.Width = 50
            .lbl_vat_data.Height = .lbl_vat.Height
            ' The VAT value starts 45 px into the label column rather than in the value column.
            .lbl_vat_data.Location = New Point(.lbl_vat.Left + 45, .lbl_vat.Top)
            .lst_vat.Parent = .tbp_01
            ' lst_vat is the same size as lbl_vat_data but 2 px higher, and BringToFront puts it
            ' over the label.
            .lst_vat.Location = New Point(.lbl_vat_data.Left, .lbl_vat_data.Top - 2)
            .lst_vat.Width = .lbl_vat_data.Width
            .lst_vat.Height = .lbl_vat_data.Height
            .lst_vat.BringToFront()
            .lbl_deposit.Parent = .tbp_01
            .lbl_deposit.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.55))
            .lbl_deposit.Width = .lbl_date.Width
            .lbl_deposit.Height = .lbl_date.Height
            .lbl_totalttc.Parent = .tbp_01
            .lbl_totalttc.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.6))
            .lbl_totalttc.Width = .lbl_date.Width
            .lbl_totalttc.Height = .lbl_date.Height
            .lbl_emission.Parent = .tbp_01
            .lbl_emission.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.65))
            ' The emission label is shortened to 65% of the label column so lbl_cur fits right
            ' after it, and bt_cur starts at the end of the label column.
            .lbl_emission.Width = CInt(.lbl_date.Width * 0.65)
            .lbl_emission.Height = .lbl_date.Height
            .lbl_cur.Parent = .tbp_01
            .lbl_cur.Location = New Point(.lbl_emission.Left + .lbl_emission.Width, .lbl_emission.Top)
            .lbl_cur.Width = 30
            .bt_cur.Parent = .tbp_01
            .bt_cur.Location = New Point(.lbl_date.Left + .lbl_date.Width, .lbl_emission.Top)
            .bt_cur.Width = 50
            .bt_cur.Height = 18
            .lbl_term.Parent = .tbp_01
            .lbl_term.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.7))
            .lbl_term.Width = .lbl_date.Width
            .lbl_term.Height = .lbl_date.Height
            .lbl_paid.Parent = .tbp_01
            ' lbl_paid and the hidden lbl_order_nb both sit at 85% of the height, on the same row.
            .lbl_paid.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.85))
            .lbl_paid.Width = .lbl_date.Width
            .lbl_paid.Height = .lbl_date.Height
            .lbl_order_nb.Parent = .tbp_01
            .lbl_order_nb.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.85))
            .lbl_order_nb.Width = .lbl_date.Width
            .lbl_order_nb.Height = .lbl_date.Height
            ' values
            .txt_date.Parent = .tbp_01
            .txt_date.Location = New Point(.lbl_date.Left + .lbl_date.Width, .lbl_date.Top)
            .txt_date.Width = CInt(.txt_1.Width * 0.7)
            .txt_project.Parent = .tbp_01
            .txt_project.Location = New Point(.txt_date.Left, .lbl_project.Top)
            .txt_project.Width = .txt_date.Width
            .txt_refcust.Parent = .tbp_01
            .txt_refcust.Location = New Point(.txt_date.Left, .lbl_refcust.Top)
            .txt_refcust.Width = .txt_date.Width
            .txt_object.Parent = .tbp_01
            .txt_object.Location = New Point(.txt_date.Left, .lbl_object.Top)
            .txt_object.Width = .txt_date.Width
            ' The object box is 9% of tbc_1's height, 54 px at height 600. The gap between the
            ' object row (0.35) and the totals row (0.45) leaves room for it.
            .txt_object.Height = CInt(.tbc_1.Height * 0.09)
            .txt_totalht.Parent = .tbp_01
            .txt_totalht.Location = New Point(.txt_date.Left, .lbl_totalht.Top)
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
            .lst_term.Parent = .tbp_01
            .lst_term.Location = New Point(.txt_date.Left, .lbl_term.Top)
            .lst_term.Width = .txt_date.Width
            ' Only txt_term's Height is read here, so the list matches the free-text box even
            ' though that box is placed later.
            .lst_term.Height = .txt_term.Height
            .lbl_free_txt.Parent = .tbp_01
            .lbl_free_txt.Location = New Point(.lst_term.Left, .lst_term.Top + .lst_term.Height)
            .lbl_free_txt.Width = .lst_term.Width
            .lbl_free_txt.Height = 14
            .txt_term.Parent = .tbp_01
            ' Term list, free-text label and free-text box are stacked with no gaps.
            .txt_term.Location = New Point(.lst_term.Left, .lbl_free_txt.Top + .lbl_free_txt.Height)
            .txt_term.Width = .lst_term.Width
            .txt_paid.Parent = .tbp_01
            .txt_paid.Location = New Point(.txt_date.Left, .lbl_paid.Top)
            .txt_paid.Width = .txt_deposit.Width
            ' values of dgv currency
            .txt_totalht_cur.Parent = .tbp_01
            ' The currency column starts right after the 100 px totals column and uses the same
            ' rows.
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
            ' order_nb
            .lbx_order_nb.Parent = .tbp_01
            .lbx_order_nb.Location = New Point(.txt_date.Left, .lbl_order_nb.Top)
            .lbx_order_nb.Width = .txt_totalht.Width
            ' The order list runs from its row to 4 px past the tab page's bottom. With tbp_01
            ' height 560 and Top 510, its height is 54.
            .lbx_order_nb.Height = .tbp_01.Height - .lbx_order_nb.Top + 4
            ' Clients
            .lbl_client.Parent = .tbp_01
            ' The client block starts at the horizontal middle of tbc_1, on the date row.
            .lbl_client.Location = New Point(CInt(.tbc_1.Width * 0.5), .lbl_date.Top)
            .lbl_client.Width = 300
            .lbl_client.Height = dsgn.int_lbl_main_h
            .txt_client.Parent = .tbp_01
            ' Content under each address heading is indented 30 px and placed 25 px below it. The
            ' address and invoice address panels use the same offsets.
            .txt_client.Location = New Point(.lbl_client.Left + 30, .lbl_client.Top + 25)
            .txt_client.Width = .lbl_client.Width - 30
            ' Client address
            .lbl_addr.Parent = .tbp_01
            .lbl_addr.Location = New Point(.lbl_client.Left, .lbl_object.Top)
            .lbl_addr.Width = .lbl_client.Width
            .lbl_addr.Height = .lbl_client.Height
            .pnl_addr.Parent = .tbp_01
            .pnl_addr.Location = New Point(.lbl_addr.Left + 30, .lbl_addr.Top + 25)
            .pnl_addr.Width = .lbl_addr.Width - 30
            .pnl_addr.Height = 90
            ' The address text boxes are not reparented, so their coordinates are inside pnl_addr,
            ' with rows 25 px apart inside its 90 px height.
            .txt_addr_1.Location = New Point(0, 0)
            .txt_addr_1.Width = .pnl_addr.Width
            .txt_addr_2.Location = New Point(0, 25)
            .txt_addr_2.Width = .pnl_addr.Width
            .txt_pcode.Location = New Point(0, 50)
            .txt_pcode.Width = 50
            .txt_city.Location = New Point(55, .txt_pcode.Top)
            .txt_city.Width = 200
            .txt_country.Location = New Point(55, 75)
            .txt_country.Width = 95
            ' Invoice address
            .lbl_faddr.Parent = .tbp_01
            ' The invoice address heading lines up with the total TTC row.
            .lbl_faddr.Location = New Point(.lbl_client.Left, .lbl_totalttc.Top)
            .lbl_faddr.Width = .lbl_client.Width
            .lbl_faddr.Height = .lbl_client.Height
            .chk_faddr.Parent = .tbp_01
            ' The check box is a square as tall as the heading and sits just left of it.
            .chk_faddr.Location = New Point(.lbl_faddr.Left - .lbl_faddr.Height, .lbl_faddr.Top + 2)
            .chk_faddr.Width = .lbl_faddr.Height
            .chk_faddr.Height = .lbl_faddr.Height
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
            .txt_fcity.Location = New Point(55, .txt_fpcode.Top)
            .txt_fcity.Width = 200
            .txt_fcountry.Location = New Point(55, 75)
            .txt_fcountry.Width = 95
            ' Addresses pictures
            .pct_addr_left.Parent = .tbp_01
            ' Each pair of 10 px pictures with a 5 px gap is 25 px wide, which fits in the 30 px
            ' indent left of its address panel.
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
            ' New number from profil
            .lbl_addr_nb.Parent = .tbp_01
            .lbl_addr_nb.Location = New Point(.pct_addr_left.Left, .pct_addr_left.Top + .pct_addr_left.Height)
            ' The number label below the pictures is 10 + 10 + 5 = 25 px wide, matching the
            ' pictures above it.
            .lbl_addr_nb.Width = .pct_addr_left.Width + .pct_addr_right.Width + 5
            .lbl_addr_nb.Height = 25
            .lbl_faddr_nb.Parent = .tbp_01
            .lbl_faddr_nb.Location = New Point(.pct_faddr_left.Left, .pct_faddr_left.Top + .pct_faddr_left.Height)
            .lbl_faddr_nb.Width = .pct_faddr_left.Width + .pct_faddr_right.Width + 5
            .lbl_faddr_nb.Height = .lbl_addr_nb.Height
            ' Main datagridview title
            .lbl_invoice_main.Parent = .tbp_02
            .lbl_invoice_main.Location = New Point(.txt_1.Left, .lbl_client.Top)
            ' The title is on tab 2 but its width comes from tbp_01's width, minus the same margin
            ' on both sides.
            .lbl_invoice_main.Width = .tbp_01.Width - (2 * .lbl_invoice_main.Left)
            .lbl_invoice_main.Height = dsgn.int_lbl_main_h
            ' Main datagridview
            .dgv_detail.Parent = .tbp_02
            .dgv_detail.Location = New Point(.lbl_invoice_main.Left, .lbl_invoice_main.Top + .lbl_invoice_main.Height)
            .dgv_detail.Width = .lbl_invoice_main.Width
            ' The grid ends at lbl_order_nb's Top. That control is placed earlier, so moving that
            ' statement or changing its 0.85 factor resizes the grid.
            .dgv_detail.Height = .lbl_order_nb.Top - .dgv_detail.Top
            ' Total calculations
            .lbl_detail_total.Parent = .tbp_02
            ' The total label uses its current width to right-align with the grid, 5 px below it.
            .lbl_detail_total.Location = New Point(.dgv_detail.Left + .dgv_detail.Width - .lbl_detail_total.Width, _
                                                   .dgv_detail.Top + .dgv_detail.Height + 5)
            ' Columns are set up after the grid's final width is known, because that width is
            ' passed in along with the column objects and gstr_lng.
            dsgn.sub_dsgn_dgv_dtl(.dgv_detail, .dgv_detail.Width, _
                                  .col_cat_lst, .col_lng_s_lst, .col_lng_t_lst, _
                                  .col_rate, .col_qty, .col_total, _
                                  gstr_lng)
            ' Note
            .lbl_note.Parent = .tbp_03
            .lbl_note.Location = New Point(.lbl_invoice_main.Left, .lbl_invoice_main.Top)
            .lbl_note.Width = .lbl_invoice_main.Width
            .lbl_note.Height = dsgn.int_lbl_main_h
            .txt_note.Parent = .tbp_03
            .txt_note.Location = New Point(.lbl_note.Left, .lbl_note.Top + 20)
            .txt_note.Width = .lbl_note.Width
            ' The note box takes the grid's height, so tab 3 lines up with tab 2; the grid must be
            ' sized first.
            .txt_note.Height = .dgv_detail.Height
        End With
    End Sub

End Module
