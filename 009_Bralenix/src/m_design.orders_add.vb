' Lays out the add-order form frm_orders_add at run time. It hides the controls this mode does not
' use and drops two tab pages. It moves the validate and cancel buttons into pnl_c and then places
' every control on the three remaining tabs. Positions come from tbc_1's size, from txt_1's left
' edge and width, and from controls placed earlier, so the order of statements matters: a control
' must be sized and placed before another control reads its bounds. Column widths of the two
' detail grids and the contacts grid are handed to dsgn helper routines.
Partial Module m_design

#Region "m_dsgn_orders"
#Region "m_dsgn_orders_add"
    ''' <summary>
    ''' Reads the current sizes of tbc_1, txt_1, bt_close and pnl_c, so it must run once those
    ''' controls exist and have their final dimensions.
    ''' </summary>
    Friend Sub sub_dsgn_orders_add()

        With frm_orders_add

            .h_pnl.Visible = False
            ' Removing tbp_04 and tbp_05 detaches them from tbc_1 so they are not shown as tabs;
            ' nothing below places controls on them.
            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)

            .txt_2.Visible = False
            .txt_client.Visible = False
            .lst_selection.Visible = False
            .bt_option.Visible = False
            .bt_print.Visible = False
            .bt_view.Visible = False
            .bt_close.Visible = False

            .gbx_list.Visible = False
            .lbl_main.Visible = False
            .lbl_invoice_nb.Visible = False
            ' The invoice number label and box are hidden here, yet they are still positioned
            ' further down; setting Parent or Location does not make them visible again.
            .txt_invoice_nb.Visible = False

            .txt_1.ReadOnly = False

            dsgn.sub_dsgn_bt_c(.bt_validate)
            ' Parent is set before Location, so the point is taken in pnl_c's coordinates rather
            ' than the form's.
            .bt_validate.Parent = .pnl_c
            .bt_validate.Location = New Point(.bt_close.Left, .bt_close.Top)

            dsgn.sub_dsgn_bt_c(.bt_cancel)
            .bt_cancel.Parent = .pnl_c
            ' The cancel button sits near the bottom of pnl_c: with a panel 600 px high and
            ' bt_close 30 px high, Top = 600 - 60 - 10 = 530.
            .bt_cancel.Location = New Point(.bt_close.Left, .pnl_c.Height - (.bt_close.Height * 2) - 10)
            'tab N°1
            'main
            .lbl_id.Parent = .tbp_01
            ' Anchored to the right of the tab control: with the 150 px width set next, the label
            ' ends 15 px before tbc_1's right edge.
            .lbl_id.Location = New Point(.tbc_1.Width - 165, 5)
            .lbl_id.Width = 150
            'column 1
            .lbl_date.Parent = .tbp_01
            ' Rows of column 1 are placed at fractions of tbc_1's height, and the Double result is
            ' implicitly converted to Integer. With a height of 500, rows fall at 100, 125, 150
            ' and 175, then 225, 250, 300, 325, 350 and 425. The steps skipped at 0.4, 0.55 and
            ' 0.75–0.8 leave room for taller controls and separate the groups.
            .lbl_date.Location = New Point(.txt_1.Left, .tbc_1.Height * 0.2)
            .lbl_date.Width = .txt_1.Width * 0.3
            ' Labels are matched to txt_date's existing height, which this routine never changes,
            ' so all rows share one height.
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
            .lbl_object.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.35)
            .lbl_object.Width = .lbl_date.Width
            .lbl_object.Height = .lbl_date.Height
            .lbl_due_date.Parent = .tbp_01
            .lbl_due_date.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.45)
            .lbl_due_date.Width = .lbl_date.Width
            .lbl_due_date.Height = .lbl_date.Height
            .lbl_done_date.Parent = .tbp_01
            .lbl_done_date.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.5)
            .lbl_done_date.Width = .lbl_date.Width
            .lbl_done_date.Height = .lbl_date.Height
            .lbl_totalht.Parent = .tbp_01
            .lbl_totalht.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.6)
            .lbl_totalht.Width = .lbl_date.Width
            .lbl_totalht.Height = .lbl_date.Height
            .lbl_costs.Parent = .tbp_01
            .lbl_costs.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.65)
            .lbl_costs.Width = .lbl_date.Width
            .lbl_costs.Height = .lbl_date.Height
            .lbl_margin.Parent = .tbp_01
            .lbl_margin.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.7)
            .lbl_margin.Width = .lbl_date.Width
            .lbl_margin.Height = .lbl_date.Height
            .lbl_invoice_nb.Parent = .tbp_01
            .lbl_invoice_nb.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.85)
            .lbl_invoice_nb.Width = .lbl_date.Width
            .lbl_invoice_nb.Height = .lbl_date.Height

            .txt_date.Parent = .tbp_01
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
            ' txt_object is 9% of tbc_1 high (45 px at 500), filling the skipped 0.4 row and
            ' ending just before the due-date row at 0.45.
            .txt_object.Height = .tbc_1.Height * 0.09
            .txt_due_date.Parent = .tbp_01
            .txt_due_date.Location = New Point(.txt_date.Left, .lbl_due_date.Top)
            .txt_due_date.Width = .txt_date.Width
            .txt_done_date.Parent = .tbp_01
            .txt_done_date.Location = New Point(.txt_date.Left, .lbl_done_date.Top)
            .txt_done_date.Width = .txt_date.Width
            .txt_totalht.Parent = .tbp_01
            .txt_totalht.Location = New Point(.txt_date.Left, .lbl_totalht.Top)
            ' Amount boxes get a fixed 100 px width and right alignment; costs and margin copy
            ' both from txt_totalht, so it must be set first.
            .txt_totalht.Width = 100
            .txt_totalht.TextAlign = HorizontalAlignment.Right
            .txt_costs.Parent = .tbp_01
            .txt_costs.Location = New Point(.txt_date.Left, .lbl_costs.Top)
            .txt_costs.Width = .txt_totalht.Width
            .txt_costs.TextAlign = .txt_totalht.TextAlign
            .txt_margin.Parent = .tbp_01
            .txt_margin.Location = New Point(.txt_date.Left, .lbl_margin.Top)
            .txt_margin.Width = .txt_totalht.Width
            .txt_margin.TextAlign = .txt_totalht.TextAlign
            .txt_invoice_nb.Parent = .tbp_01
            .txt_invoice_nb.Location = New Point(.txt_date.Left, .lbl_invoice_nb.Top)
            .txt_invoice_nb.Width = .txt_date.Width

            'column 2
            'client
            .lbl_client.Parent = .tbp_01
            ' Column 2 starts at the horizontal middle of the tab control, level with the date
            ' row.
            .lbl_client.Location = New Point(.tbc_1.Width * 0.5, .lbl_date.Top)
            .lbl_client.Width = 300
            .lbl_client.Height = dsgn.int_lbl_main_h

            .bt_customer.Parent = .tbp_01
            ' The button sits 5 px right of the client label, 2 px above it and 4 px taller, which
            ' centres it vertically on the label.
            .bt_customer.Location = New Point(.lbl_client.Left + .lbl_client.Width + 5, .lbl_client.Top - 2)
            .bt_customer.Width = 60
            .bt_customer.Height = .lbl_client.Height + 4
            .txt_client.Parent = .tbp_01
            ' Content under each column-2 header is indented 30 px and dropped 25 px below the
            ' header's top.
            .txt_client.Location = New Point(.lbl_client.Left + 30, .lbl_client.Top + 25)
            .txt_client.Width = .lbl_client.Width - 30
            .lst_customers.Parent = .tbp_01
            ' lst_customers is placed exactly over txt_client, which was hidden at the top, so
            ' only the list shows in that spot.
            .lst_customers.Location = New Point(.txt_client.Left, .txt_client.Top)
            .lst_customers.Width = .txt_client.Width
            .gb_customers.Parent = .tbp_01
            .gb_customers.Location = New Point(.lst_customers.Left, .lst_customers.Top + 20)
            .gb_customers.Width = .lst_customers.Width
            .gb_customers.Height = 24
            ' The radio buttons are not reparented here, so these coordinates are in their
            ' existing container; each takes half of gb_customers' width, side by side.
            .rb_regular.Location = New Point(0, 6)
            .rb_regular.Width = .gb_customers.Width * 0.5
            .rb_occas.Location = New Point(.gb_customers.Width * 0.5, .rb_regular.Top)
            .rb_occas.Width = .gb_customers.Width * 0.5

            'adress
            .lbl_addr.Parent = .tbp_01
            ' The delivery-address block lines up with the object row of column 1.
            .lbl_addr.Location = New Point(.lbl_client.Left, .lbl_object.Top)
            .lbl_addr.Width = .lbl_client.Width
            .lbl_addr.Height = .lbl_client.Height
            .pnl_addr.Parent = .tbp_01
            .pnl_addr.Location = New Point(.lbl_addr.Left + 30, .lbl_addr.Top + 25)
            .pnl_addr.Width = .lbl_addr.Width - 30
            ' 90 px holds four rows of boxes spaced 25 px apart (tops at 0, 25, 50 and 75).
            .pnl_addr.Height = 90
            'delivery address
            .txt_addr_1.Location = New Point(0, 0)
            .txt_addr_1.Width = .pnl_addr.Width
            .txt_addr_2.Location = New Point(0, 25)
            .txt_addr_2.Width = .pnl_addr.Width
            .txt_pcode.Location = New Point(0, 50)
            .txt_pcode.Width = 50
            ' City starts at x = 55, which is the 50 px postcode box plus a 5 px gap; country
            ' below reuses the same x.
            .txt_city.Location = New Point(55, .txt_pcode.Top)
            .txt_city.Width = 200
            .txt_country.Location = New Point(55, 75)
            .txt_country.Width = 95
            'bill address
            .lbl_faddr.Parent = .tbp_01
            ' The bill-address block lines up with the total row (0.6 of tbc_1's height).
            .lbl_faddr.Location = New Point(.lbl_client.Left, .lbl_totalht.Top)
            .lbl_faddr.Width = .lbl_client.Width
            .lbl_faddr.Height = .lbl_client.Height
            .chk_faddr.Parent = .tbp_01
            ' The checkbox is a square the size of the label's height, placed immediately to the
            ' left of the label.
            .chk_faddr.Location = New Point(.lbl_faddr.Left - .lbl_faddr.Height, .lbl_faddr.Top + 2)
            .chk_faddr.Width = .lbl_faddr.Height
            .chk_faddr.Height = .lbl_faddr.Height
            .pnl_faddr.Parent = .tbp_01
            .pnl_faddr.Location = New Point(.lbl_faddr.Left + 30, .lbl_faddr.Top + 25)
            ' The bill panel copies pnl_addr's size, so pnl_addr must already be sized.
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

            'address number
            .pct_addr_left.Parent = .tbp_01
            ' The two 10 px pictures with a 5 px gap span 25 px, which fits inside the 30 px
            ' indent to the left of pnl_addr.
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
            .lbl_addr_nb.Parent = .tbp_01
            .lbl_addr_nb.Location = New Point(.pct_addr_left.Left, .pct_addr_left.Top + .pct_addr_left.Height)
            ' The number label spans both pictures (10 + 10 + 5 = 25 px) and sits directly beneath
            ' them.
            .lbl_addr_nb.Width = .pct_addr_left.Width + .pct_addr_right.Width + 5
            .lbl_addr_nb.Height = 25
            .lbl_faddr_nb.Parent = .tbp_01
            .lbl_faddr_nb.Location = New Point(.pct_faddr_left.Left, .pct_faddr_left.Top + .pct_faddr_left.Height)
            .lbl_faddr_nb.Width = .pct_faddr_left.Width + .pct_faddr_right.Width + 5
            .lbl_faddr_nb.Height = .lbl_addr_nb.Height

            'tab N°2
            'order main
            .lbl_order_main.Parent = .tbp_02
            ' Tab 2 reuses txt_1.Left and lbl_client.Top from tab 1, so section headers line up
            ' across tabs.
            .lbl_order_main.Location = New Point(.txt_1.Left, .lbl_client.Top)
            ' Width is tbp_01's width minus the left margin on both sides, giving equal left and
            ' right margins.
            .lbl_order_main.Width = .tbp_01.Width - (2 * .lbl_order_main.Left)
            .lbl_order_main.Height = dsgn.int_lbl_main_h
            .lbl_costs_main.Parent = .tbp_02
            .lbl_costs_main.Location = New Point(.lbl_order_main.Left, .tbc_1.Height * 0.6)
            .lbl_costs_main.Width = .lbl_order_main.Width
            .lbl_costs_main.Height = dsgn.int_lbl_main_h

            'order details
            .dgv_detail.Parent = .tbp_02
            .dgv_detail.Location = New Point(.lbl_order_main.Left, .lbl_order_main.Top + .lbl_order_main.Height)
            .dgv_detail.Width = .lbl_order_main.Width
            ' The order grid fills the space from its header down to 30 px above the costs header.
            .dgv_detail.Height = .lbl_costs_main.Top - .dgv_detail.Top - 30

            'order details total
            .lbl_detail_total.Parent = .tbp_02
            ' Right-aligned to the grid's right edge using the label's current width, and 5 px
            ' below the grid.
            .lbl_detail_total.Location = New Point(.dgv_detail.Left + .dgv_detail.Width - .lbl_detail_total.Width, .dgv_detail.Top + .dgv_detail.Height + 5)

            'costs details
            .dgv_detail_costs.Parent = .tbp_02
            .dgv_detail_costs.Location = New Point(.lbl_costs_main.Left, .lbl_costs_main.Top + .lbl_costs_main.Height)
            .dgv_detail_costs.Width = .lbl_costs_main.Width
            ' The costs grid runs to 30 px above the bottom of tbp_02, leaving room for its total
            ' label.
            .dgv_detail_costs.Height = .tbp_02.Height - .dgv_detail_costs.Top - 30

            'costs details total
            .lbl_detail_costs_total.Parent = .tbp_02
            .lbl_detail_costs_total.Location = New Point(.dgv_detail_costs.Left + .dgv_detail_costs.Width - .lbl_detail_costs_total.Width, .dgv_detail_costs.Top + .dgv_detail_costs.Height + 5)

            'detail column autofit
            Dim int_width As Integer = .dgv_detail.Width
            ' The helper receives the grid, its width, the column objects and gstr_lng, and sets
            ' the column widths itself.
            dsgn.sub_dsgn_dgv_dtl(.dgv_detail, int_width, .col_cat_lst, .col_lng_s_lst, .col_lng_t_lst, .col_rate, .col_qty, .col_total, gstr_lng)

            'costs columns autofit
            Dim int_widthcst As Integer = .dgv_detail.Width
            dsgn.sub_dsgn_dgv_cst(.dgv_detail_costs, int_widthcst, .col_cst_supp_lst, .col_cst_cat_lst, .col_cst_lng_s_lst, .col_cst_lng_t_lst, .col_cst_rate, .col_cst_qty, .col_cst_total, gstr_lng)

            'tab N°3
            'contacts
            .lbl_contacts.Parent = .tbp_03
            ' The contacts header reuses the order header's position, so tab 3 matches tab 2.
            .lbl_contacts.Location = New Point(.lbl_order_main.Left, .lbl_order_main.Top)
            .lbl_contacts.Width = .lbl_order_main.Width
            .lbl_contacts.Height = dsgn.int_lbl_main_h

            .chk_contacts.Parent = .tbp_03
            .chk_contacts.Location = New Point(.lbl_contacts.Left - .lbl_contacts.Height, .lbl_contacts.Top + 2)
            .chk_contacts.Width = .lbl_contacts.Height
            .chk_contacts.Height = .lbl_contacts.Height

            .lst_contacts.Parent = .tbp_03
            .lst_contacts.Location = New Point(.lbl_contacts.Left, .lbl_contacts.Top + .lbl_contacts.Height)
            .lst_contacts.Width = 200
            .lst_contacts.Height = 20

            'note
            .lbl_note.Parent = .tbp_03
            ' The note header lines up with the costs header of tab 2.
            .lbl_note.Location = New Point(.lbl_contacts.Left, .lbl_costs_main.Top)
            .lbl_note.Width = .lbl_contacts.Width
            .lbl_note.Height = dsgn.int_lbl_main_h

            .dgv_contacts.Parent = .tbp_03
            .dgv_contacts.Location = New Point(.lbl_contacts.Left, .lst_contacts.Top + .lst_contacts.Height)
            .dgv_contacts.Width = .lbl_contacts.Width
            ' The contacts grid copies the order grid's height, so dgv_detail must be sized first.
            .dgv_contacts.Height = .dgv_detail.Height
            ' The seven column fractions add up to 0.998; at a 1000 px grid they give 120, 130,
            ' 100, 150, 150, 200 and 148 px, which is 998 px.
            .dgv_contacts_col_1.Width = .dgv_contacts.Width * 0.12
            .dgv_contacts_col_2.Width = .dgv_contacts.Width * 0.13
            .dgv_contacts_col_3.Width = .dgv_contacts.Width * 0.1
            .dgv_contacts_col_4.Width = .dgv_contacts.Width * 0.15
            .dgv_contacts_col_5.Width = .dgv_contacts.Width * 0.15
            .dgv_contacts_col_6.Width = .dgv_contacts.Width * 0.2
            .dgv_contacts_col_7.Width = .dgv_contacts.Width * 0.148

            .txt_note.Parent = .tbp_03
            .txt_note.Location = New Point(.lbl_note.Left, .lbl_note.Top + 20)
            .txt_note.Width = .lbl_note.Width
            ' The note box copies the costs grid's height, mirroring the layout of tab 2.
            .txt_note.Height = .dgv_detail_costs.Height

            'contacts dgv column autofit
            dsgn.sub_dsgn_dgv_lst(.dgv_contacts)
        End With
    End Sub
#End Region

#End Region

End Module
