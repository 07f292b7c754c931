' Lays out the frm_invoices_cst form at run time by hiding unused controls, removing two tab
' pages, and placing every remaining control relative to sizes already on the form. Nothing is
' hard-placed from the designer: positions come from tbc_1, txt_1, pnl_c, bt_view and bt_print, so
' those need their final size before this runs. The steps are order-dependent, because many
' controls copy the left, top, width or height of a control placed just before them, including
' across tab pages. The detail grid's column layout is handed off to
' m_varsys.dsgn.sub_dsgn_dgv_dtl once the grid has its size.
Imports Microsoft.VisualBasic.ControlChars
Imports System.Security.Cryptography
Imports System.Math
Imports System.Data.SqlServerCe
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Partial Module m_design
#Region "Margins & size defaults"

#Region "FORMS"
    ''' <summary>
    ''' Works on the My.Forms default instance, so only that instance is laid out; a form created
    ''' separately with New is left unchanged.
    ''' </summary>
    Friend Sub sub_dsgn_invoices_cst()
        With My.Forms.frm_invoices_cst
            .h_pnl.Visible = False
            .rpv.Visible = False
            ' The two pages are taken out of the TabPages collection, so they no longer appear as
            ' tabs, and tbp_04/tbp_05 stay as objects on the form.
            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)
            .txt_2.Visible = False
            .lst_selection.Visible = False
            .bt_option.Visible = False
            .gbx_list.Visible = False
            .lbl_main.Visible = False
            .txt_1.ReadOnly = True
            .gbx_language.Visible = False
            ' Reparenting to pnl_c makes the location relative to pnl_c. The top sits below
            ' bt_view with a gap of 1% of pnl_c's height, e.g. bt_view top 100 and height 30 with
            ' pnl_c height 400 gives 100+30+4 = 134, the same top that lbl_lng_print gets.
            .gbx_language.Parent = .pnl_c
            .gbx_language.Location = New Point(.bt_print.Left, CInt(.bt_view.Top + .bt_view.Height + (.pnl_c.Height * 0.01)))
            .gbx_language.Width = .bt_print.Width
            .gbx_language.Height = .bt_print.Height + 5
            .rb_language_1.Location = New Point(5, 9)
            ' The second radio button starts at half the group's width, e.g. a 120 px group puts
            ' it at x 60, next to the first at x 5.
            .rb_language_2.Location = New Point(CInt(.gbx_language.Width * 0.5), .rb_language_1.Top)
            .rb_language_1.Checked = True
            .lbl_lng_print.Parent = .pnl_c
            .lbl_lng_print.Location = New Point(.bt_view.Left, CInt(.bt_view.Top + .bt_view.Height + (.pnl_c.Height * 0.01)))
            .lbl_lng_print.Width = .bt_view.Width
            .lbl_lng_print.Height = 11
            .lst_lng_print.Parent = .pnl_c
            .lst_lng_print.Width = 40
            .lst_lng_print.Height = 9
            ' Centres the list under its label: label left 10, width 120, list width 40 gives 10 +
            ' (80 × 0.5) = 50.
            .lst_lng_print.Location = New Point(CInt(.lbl_lng_print.Left + ((.lbl_lng_print.Width - .lst_lng_print.Width) * 0.5)), .lbl_lng_print.Top + .lbl_lng_print.Height + 5)
            .lbl_profil.Parent = .pnl_c
            ' A larger gap here, 4% of pnl_c's height, separates the language block from the
            ' profile and account fields stacked below.
            .lbl_profil.Location = New Point(.lbl_lng_print.Left, CInt(.lst_lng_print.Top + .lst_lng_print.Height + (.pnl_c.Height * 0.04)))
            .lbl_profil.Width = .lbl_lng_print.Width
            .lbl_profil.Height = 11
            .txt_profil.Parent = .pnl_c
            .txt_profil.Location = New Point(.lbl_profil.Left, .lbl_profil.Top + .lbl_profil.Height + 3)
            .txt_profil.Width = .lbl_profil.Width
            .lbl_account.Parent = .pnl_c
            .lbl_account.Location = New Point(.lbl_profil.Left, .txt_profil.Top + .txt_profil.Height + 5)
            .lbl_account.Width = .lbl_lng_print.Width
            .lbl_account.Height = .lbl_profil.Height
            .txt_acount.Parent = .pnl_c
            .txt_acount.Location = New Point(.lbl_account.Left, .lbl_account.Top + .lbl_account.Height + 3)
            .txt_acount.Width = .lbl_account.Width
            .txt_acount.Height = .lbl_account.Height
            ' ID  
            .lbl_id.Parent = .tbp_01
            ' Right-aligned inside the tab: with tbc_1 width 800 the label starts at 635 and,
            ' being 150 wide, ends 15 px short of the edge.
            .lbl_id.Location = New Point(.tbc_1.Width - 165, 5)
            .lbl_id.Width = 150
            .lbl_date.Parent = .tbp_01
            ' Left-column rows sit at fixed fractions of tbc_1's height (0.2, 0.25, 0.3, 0.35,
            ' then 0.45 onward). With height 600 the rows fall at 120, 150, 180, 210, 270. The
            ' skipped 0.4 step leaves room for the taller object box.
            .lbl_date.Location = New Point(.txt_1.Left, CInt(.tbc_1.Height * 0.2))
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
            ' Placed over lbl_vat, 45 px in from its left, and brought to the front so it draws on
            ' top of the label it overlaps.
            .lbl_vat_data.Location = New Point(.lbl_vat.Left + 45, .lbl_vat.Top)
            .lbl_vat_data.BringToFront()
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
            ' The emission label is cut to 65% of the label width so lbl_cur can sit directly
            ' after it on the same row.
            .lbl_emission.Width = CInt(.lbl_date.Width * 0.65)
            .lbl_emission.Height = .lbl_date.Height
            .lbl_cur.Parent = .tbp_01
            .lbl_cur.Location = New Point(.lbl_emission.Left + .lbl_emission.Width, .lbl_emission.Top)
            .lbl_cur.Width = 30
            .lbl_term.Parent = .tbp_01
            .lbl_term.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.7))
            .lbl_term.Width = .lbl_date.Width
            .lbl_term.Height = .lbl_date.Height
            .lbl_paid.Parent = .tbp_01
            .lbl_paid.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.75))
            .lbl_paid.Width = .lbl_date.Width
            .lbl_paid.Height = .lbl_date.Height
            .lbl_order_nb.Parent = .tbp_01
            .lbl_order_nb.Location = New Point(.lbl_date.Left, CInt(.tbc_1.Height * 0.85))
            .lbl_order_nb.Width = .lbl_date.Width
            .lbl_order_nb.Height = .lbl_date.Height
            .txt_date.Parent = .tbp_01
            .txt_date.Location = New Point(.lbl_date.Left + .lbl_date.Width, .lbl_date.Top)
            ' Label (30%) and text box (70%) together span txt_1's width. For txt_1 width 400,
            ' lbl_date is 120 wide and txt_date starts at left+120 with width 280.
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
            ' The object box is 9% of tbc_1's height, e.g. 54 px at height 600, so from 210 it
            ' ends at 264, just above the totals row at 270.
            .txt_object.Height = CInt(.tbc_1.Height * 0.09)
            .txt_term.Parent = .tbp_01
            .txt_term.Location = New Point(.txt_date.Left, .lbl_term.Top)
            .txt_term.Width = .txt_date.Width
            .txt_paid.Parent = .tbp_01
            .txt_paid.Location = New Point(.txt_date.Left, .lbl_paid.Top)
            .txt_paid.Width = .txt_date.Width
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
            ' The *_cur boxes form a second 100 px column that starts where the 100 px amount
            ' boxes end, on the same rows as their labels.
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
            ' Stretches the list from its row to the bottom of tbp_01 plus 4 px, e.g. tab height
            ' 560 and top 510 give height 54.
            .lbx_order_nb.Height = .tbp_01.Height - .lbx_order_nb.Top + 4
            .lbl_client.Parent = .tbp_01
            ' The right column starts at half the tab control's width. Its headings take their
            ' height from m_varsys.dsgn.int_lbl_main_h, and each block's content is indented 30 px
            ' and starts 25 px below its heading.
            .lbl_client.Location = New Point(CInt(.tbc_1.Width * 0.5), .lbl_date.Top)
            .lbl_client.Width = 300
            .lbl_client.Height = m_varsys.dsgn.int_lbl_main_h
            .txt_client.Parent = .tbp_01
            .txt_client.Location = New Point(.lbl_client.Left + 30, .lbl_client.Top + 25)
            .txt_client.Width = .lbl_client.Width - 30
            .lbl_addr.Parent = .tbp_01
            .lbl_addr.Location = New Point(.lbl_client.Left, .lbl_object.Top)
            .lbl_addr.Width = .lbl_client.Width
            .lbl_addr.Height = .lbl_client.Height
            .pnl_addr.Parent = .tbp_01
            .pnl_addr.Location = New Point(.lbl_addr.Left + 30, .lbl_addr.Top + 25)
            .pnl_addr.Width = .lbl_addr.Width - 30
            ' The 90 px panel holds four rows at 25 px steps (0, 25, 50, 75). City starts at x 55,
            ' after the 50 px postal code plus a 5 px gap, and country is on the last row at the
            ' same x.
            .pnl_addr.Height = 90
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

            ' The faddr block repeats the address block's offsets and widths and is anchored to
            ' the lbl_totalttc row instead of lbl_object.
            .lbl_faddr.Parent = .tbp_01
            .lbl_faddr.Location = New Point(.lbl_client.Left, .lbl_totalttc.Top)
            .lbl_faddr.Width = .lbl_client.Width
            .lbl_faddr.Height = .lbl_client.Height
            .pnl_faddr.Parent = .tbp_01
            .pnl_faddr.Location = New Point(.lbl_faddr.Left + 30, .lbl_faddr.Top + 25)
            ' Takes its size from pnl_addr, so pnl_addr must be sized before this point.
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
            .lbl_invoice_main.Parent = .tbp_02
            .lbl_invoice_main.Location = New Point(.txt_1.Left, .lbl_client.Top)
            ' Width is tbp_01's width minus the left offset twice, which gives equal margins on
            ' both sides even though the label lives on tbp_02.
            .lbl_invoice_main.Width = .tbp_01.Width - 2 * .lbl_invoice_main.Left
            .lbl_invoice_main.Height = m_varsys.dsgn.int_lbl_main_h
            .dgv_detail.Parent = .tbp_02
            .dgv_detail.Location = New Point(.lbl_invoice_main.Left, .lbl_invoice_main.Top + .lbl_invoice_main.Height)
            .dgv_detail.Width = .lbl_invoice_main.Width
            ' The grid ends at lbl_order_nb's top from the first tab, so the grid on tbp_02 lines
            ' up with the order list and depends on that label being placed earlier.
            .dgv_detail.Height = .lbl_order_nb.Top - .dgv_detail.Top

            .lbl_detail_total.Parent = .tbp_02
            ' Right-aligns the total under the grid using the label's current width, 5 px below
            ' the grid's bottom edge.
            .lbl_detail_total.Location = New Point(.dgv_detail.Left + .dgv_detail.Width - .lbl_detail_total.Width, .dgv_detail.Top + .dgv_detail.Height + 5)
            ' Runs only after the grid's width and height are final, passing the grid, its width,
            ' six of its columns and m_varsys.gstr_lng to the shared designer routine.
            m_varsys.dsgn.sub_dsgn_dgv_dtl(.dgv_detail, .dgv_detail.Width, .col_cat_lst, .col_lng_s_lst, .col_lng_t_lst, .col_rate, .col_qty, .col_total, m_varsys.gstr_lng)
            .lbl_note.Parent = .tbp_03
            .lbl_note.Location = New Point(.lbl_invoice_main.Left, .lbl_invoice_main.Top)
            .lbl_note.Width = .lbl_invoice_main.Width
            .lbl_note.Height = m_varsys.dsgn.int_lbl_main_h
            .txt_note.Parent = .tbp_03
            ' The note box starts 20 px under its heading and copies the grid's height, so the
            ' notes tab matches the detail tab's layout.
            .txt_note.Location = New Point(.lbl_note.Left, .lbl_note.Top + 20)
            .txt_note.Width = .lbl_note.Width
            .txt_note.Height = .dgv_detail.Height
        End With
    End Sub


#End Region
#End Region
End Module
