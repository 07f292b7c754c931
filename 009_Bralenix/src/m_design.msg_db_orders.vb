' Lays out the controls of two forms in code. sub_dsgn_msg_db stacks label pairs under lbl_1,
' placing each label from the measured bottom of the one before it. sub_dsgn_orders runs
' dsgn.sub_dsgn_init, cuts frm_orders down to three tabs, places tab 01's fields at fractions of
' tbc_1's size, then builds tabs 02 and 03 from positions already set on tab 01. Later controls
' read the Top, Width and Height of earlier ones, so the statements must stay in this order.
Partial Module m_design

    ''' <summary>
    ''' Each row is an "a" label, placed 10 or 5 pixels below the previous control, with a "b" label
    ''' 2 pixels under it. Tops come from each label's Height at this moment, so labels whose text
    ''' changes later are not restacked. Example: lbl_1 at Top 10 and Height 20 puts lbl_2a at 40. A
    ''' 20-high lbl_2a then puts lbl_2b at 62, and a 40-high lbl_2b puts lbl_3a at 107.
    ''' </summary>
    Friend Sub sub_dsgn_msg_db()

        With frm_msg_db

            .lbl_2a.Location = New Point(.lbl_1.Left, .lbl_1.Top + .lbl_1.Height + 10)
            ' "a" labels are capped at 20 pixels high and at lbl_main's width, so long text cannot
            ' widen the column.
            .lbl_2a.MaximumSize = New Size(.lbl_main.Width, 20)

            .lbl_2b.Location = New Point(.lbl_1.Left, .lbl_2a.Top + .lbl_2a.Height + 2)
            ' "b" labels get twice the height cap, 40 pixels, to leave room for longer text.
            .lbl_2b.MaximumSize = New Size(.lbl_main.Width, 40)

            .lbl_3a.Location = New Point(.lbl_1.Left, .lbl_2b.Top + .lbl_2b.Height + 5)
            .lbl_3a.MaximumSize = New Size(.lbl_main.Width, 20)

            .lbl_3b.Location = New Point(.lbl_1.Left, .lbl_3a.Top + .lbl_3a.Height + 2)
            .lbl_3b.MaximumSize = New Size(.lbl_main.Width, 40)

            .lbl_4a.Location = New Point(.lbl_1.Left, .lbl_3b.Top + .lbl_3b.Height + 5)
            .lbl_4a.MaximumSize = New Size(.lbl_main.Width, 20)

            .lbl_4b.Location = New Point(.lbl_1.Left, .lbl_4a.Top + .lbl_4a.Height + 2)
            .lbl_4b.MaximumSize = New Size(.lbl_main.Width, 40)

            .lbl_5a.Location = New Point(.lbl_1.Left, .lbl_4b.Top + .lbl_4b.Height + 5)
            .lbl_5a.MaximumSize = New Size(.lbl_main.Width, 20)

            .lbl_5b.Location = New Point(.lbl_1.Left, .lbl_5a.Top + .lbl_5a.Height + 2)
            .lbl_5b.MaximumSize = New Size(.lbl_main.Width, 40)

            .lbl_6a.Location = New Point(.lbl_1.Left, .lbl_5b.Top + .lbl_5b.Height + 5)
            .lbl_6a.MaximumSize = New Size(.lbl_main.Width, 20)

            .lbl_6b.Location = New Point(.lbl_1.Left, .lbl_6a.Top + .lbl_6a.Height + 2)
            .lbl_6b.MaximumSize = New Size(.lbl_main.Width, 40)

            .lbl_7a.Location = New Point(.lbl_1.Left, .lbl_6b.Top + .lbl_6b.Height + 5)
            .lbl_7a.MaximumSize = New Size(.lbl_main.Width, 20)

            .lbl_7b.Location = New Point(.lbl_1.Left, .lbl_7a.Top + .lbl_7a.Height + 2)
            .lbl_7b.MaximumSize = New Size(.lbl_main.Width, 40)

        End With

    End Sub

    Friend Sub sub_dsgn_orders()

        Dim int_w_cst As Integer
        Dim int_w As Integer

        With frm_orders

            dsgn.sub_dsgn_init()

            .h_pnl.Visible = False
            .rpv.Visible = False
            .bt_option.Visible = False
            ' Removing tbp_04 to tbp_10 only takes them out of tbc_1's TabPages collection. The
            ' page objects stay on the form, and tabs 01 to 03 remain visible.
            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)
            .tbc_1.TabPages.Remove(.tbp_06)
            .tbc_1.TabPages.Remove(.tbp_07)
            .tbc_1.TabPages.Remove(.tbp_08)
            .tbc_1.TabPages.Remove(.tbp_09)
            .tbc_1.TabPages.Remove(.tbp_10)

            .bt_cmd_2.Enabled = False
            .txt_1.ReadOnly = True
            .txt_client.ReadOnly = True

            '---------------------------------
            'tab 01

            dsgn.sub_dsgn_bt_info(.bt_info)

            .bt_info.Parent = .tbp_01
            ' Pins bt_info to the lower-right of tab 01, 15 pixels from the right and 10 from the
            ' bottom, using the page's size at this moment.
            .bt_info.Location = New Point(.tbp_01.Width - .bt_info.Width - 15, .tbp_01.Height - .bt_info.Height - 10)

            .lbl_id.Parent = .tbp_01
            ' Starting 165 from tbc_1's right edge with a width of 150 leaves the label's right
            ' edge about 15 pixels inside the control.
            .lbl_id.Location = New Point(.tbc_1.Width - 165, 5)
            .lbl_id.Width = 150

            .lbl_date.Parent = .tbp_01
            ' Rows sit at fixed fractions of tbc_1.Height, rounded to whole pixels. For a 600-high
            ' control, the date, project, reference and object rows fall at 120, 150, 180 and 210.
            .lbl_date.Location = New Point(.txt_1.Left, .tbc_1.Height * 0.2)
            ' Labels take 30% of txt_1's width and the boxes take 70%, so each label and its box
            ' together span txt_1's width.
            .lbl_date.Width = .txt_1.Width * 0.3
            ' Labels copy txt_date's current height so each label lines up with its box. txt_date
            ' itself is never resized here.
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
            ' The jump from 0.35 to 0.45 leaves room for the taller txt_object. The jumps 0.5 to
            ' 0.6 and 0.7 to 0.85 open gaps before the amounts and before the invoice number.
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

            '------------------------------------------------------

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
            ' At 9% of the tab height, a 600-high control gives txt_object a span from 210 to 264,
            ' just above the due date row at 270.
            .txt_object.Height = .tbc_1.Height * 0.09

            .txt_due_date.Parent = .tbp_01
            .txt_due_date.Location = New Point(.txt_date.Left, .lbl_due_date.Top)
            .txt_due_date.Width = .txt_date.Width

            .txt_done_date.Parent = .tbp_01
            .txt_done_date.Location = New Point(.txt_date.Left, .lbl_done_date.Top)
            .txt_done_date.Width = .txt_date.Width

            .txt_totalht.Parent = .tbp_01
            .txt_totalht.Location = New Point(.txt_date.Left, .lbl_totalht.Top)
            ' txt_costs and txt_margin copy this fixed width and right alignment, so a change made
            ' here reaches them only because these lines run first.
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

            '------------------------------------------------------

            .lbl_client.Parent = .tbp_01
            ' The client block starts at tbc_1's horizontal middle, on the date row, and forms a
            ' second column.
            .lbl_client.Location = New Point(.tbc_1.Width * 0.5, .lbl_date.Top)
            .lbl_client.Width = 300
            .lbl_client.Height = dsgn.int_lbl_main_h

            .txt_client.Parent = .tbp_01
            .txt_client.Location = New Point(.lbl_client.Left + 30, .lbl_client.Top + 25)
            ' The box is indented 30 pixels and made 30 narrower, so its right edge lines up with
            ' the label's.
            .txt_client.Width = .lbl_client.Width - 30

            .lbl_addr.Parent = .tbp_01
            .lbl_addr.Location = New Point(.lbl_client.Left, .lbl_object.Top)
            .lbl_addr.Width = .lbl_client.Width
            .lbl_addr.Height = .lbl_client.Height

            .pnl_addr.Parent = .tbp_01
            .pnl_addr.Location = New Point(.lbl_addr.Left + 30, .lbl_addr.Top + 25)
            .pnl_addr.Width = .lbl_addr.Width - 30
            ' The 90-pixel panel holds four rows at Tops 0, 25, 50 and 75. City starts at 55, 5
            ' pixels after the 50-wide postal code, and country sits under city.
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

            .lbl_faddr.Parent = .tbp_01
            ' The second address block sits on the totals row. Its panel copies pnl_addr's size,
            ' so pnl_addr must be sized first.
            .lbl_faddr.Location = New Point(.lbl_client.Left, .lbl_totalht.Top)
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
            .txt_fcity.Location = New Point(55, .txt_fpcode.Top)
            .txt_fcity.Width = 200
            .txt_fcountry.Location = New Point(55, 75)
            .txt_fcountry.Width = 95

            '---------------------------------
            'tab 02

            .lbl_order_main.Parent = .tbp_02
            ' Tab 02 reuses txt_1's left edge and lbl_client's Top, so tab 01 must already be laid
            ' out.
            .lbl_order_main.Location = New Point(.txt_1.Left, .lbl_client.Top)
            ' Subtracting the left margin twice centres the header with equal margins. tbp_01's
            ' width serves as this tab's page width.
            .lbl_order_main.Width = .tbp_01.Width - 2 * (.lbl_order_main.Left)
            .lbl_order_main.Height = dsgn.int_lbl_main_h

            .lbl_costs_main.Parent = .tbp_02
            .lbl_costs_main.Location = New Point(.lbl_order_main.Left, .tbc_1.Height * 0.6)
            .lbl_costs_main.Width = .lbl_order_main.Width
            .lbl_costs_main.Height = dsgn.int_lbl_main_h

            .dgv_detail.Parent = .tbp_02
            .dgv_detail.Location = New Point(.lbl_order_main.Left, .lbl_order_main.Top + .lbl_order_main.Height)
            .dgv_detail.Width = .lbl_order_main.Width
            ' The grid runs from under its header to 30 pixels above the costs header, leaving
            ' room for lbl_detail_total 5 pixels below it.
            .dgv_detail.Height = .lbl_costs_main.Top - .dgv_detail.Top - 30

            .lbl_detail_total.Parent = .tbp_02
            ' Uses the total label's existing width so its right edge meets the grid's right edge.
            .lbl_detail_total.Location = New Point(.dgv_detail.Left + .dgv_detail.Width - .lbl_detail_total.Width, .dgv_detail.Top + .dgv_detail.Height + 5)

            .dgv_detail_costs.Parent = .tbp_02
            .dgv_detail_costs.Location = New Point(.lbl_costs_main.Left, .lbl_costs_main.Top + .lbl_costs_main.Height)
            .dgv_detail_costs.Width = .lbl_costs_main.Width
            .dgv_detail_costs.Height = .tbp_01.Height - .dgv_detail_costs.Top - 25

            .lbl_detail_costs_total.Parent = .tbp_02
            .lbl_detail_costs_total.Location = New Point(.dgv_detail_costs.Left + .dgv_detail_costs.Width - .lbl_detail_costs_total.Width, .dgv_detail_costs.Top + .dgv_detail_costs.Height + 5)

            dsgn.sub_dsgn_bt_info(.bt_prch)

            .bt_prch.Parent = .tbp_02
            ' Header Top plus header Height plus grid Height is the costs grid's bottom edge.
            ' bt_prch therefore sits under the grid at its left, while the costs total sits at its
            ' right.
            .bt_prch.Location = New Point(.lbl_costs_main.Left, .lbl_costs_main.Top + .lbl_costs_main.Height + .dgv_detail_costs.Height)

            int_w = .dgv_detail.Width

            dsgn.sub_dsgn_dgv_dtl(.dgv_detail, _
                                            int_w, _
                                            .col_cat_lst, _
                                            .col_lng_s_lst, _
                                            .col_lng_t_lst, _
                                            .col_rate, _
                                            .col_qty, _
                                            .col_total, _
                                            gstr_lng)

            ' dgv_detail's width equals the costs grid's width, since both copy the header width.
            int_w_cst = .dgv_detail.Width

            dsgn.sub_dsgn_dgv_cst(.dgv_detail_costs, _
                                            int_w_cst, _
                                            .col_cst_supp_lst, _
                                            .col_cst_cat_lst, _
                                            .col_cst_lng_s_lst, _
                                            .col_cst_lng_t_lst, _
                                            .col_cst_rate, _
                                            .col_cst_qty, _
                                            .col_cst_total, _
                                            gstr_lng)
            '---------------------------------
            'tab 03

            .lbl_contacts.Parent = .tbp_03
            ' Tab 03 reuses tab 02's header positions, so the contacts grid and note box line up
            ' with the grids on tab 02.
            .lbl_contacts.Location = New Point(.lbl_order_main.Left, .lbl_order_main.Top)
            .lbl_contacts.Width = .lbl_order_main.Width
            .lbl_contacts.Height = dsgn.int_lbl_main_h

            .lbl_note.Parent = .tbp_03
            .lbl_note.Location = New Point(.lbl_contacts.Left, .lbl_costs_main.Top)
            .lbl_note.Width = .lbl_contacts.Width
            .lbl_note.Height = dsgn.int_lbl_main_h

            .dgv_contacts.Parent = .tbp_03
            .dgv_contacts.Location = New Point(.lbl_contacts.Left, .lbl_contacts.Top + .lbl_contacts.Height)
            .dgv_contacts.Width = .lbl_contacts.Width
            .dgv_contacts.Height = .dgv_detail.Height

            ' The seven fractions add up to 1.00, so the columns share the whole grid width. An
            ' 800-wide grid gives columns of 96, 104, 80, 120, 120, 160 and 120.
            .dgv_contacts_col_1.Width = .dgv_contacts.Width * 0.12
            .dgv_contacts_col_2.Width = .dgv_contacts.Width * 0.13
            .dgv_contacts_col_3.Width = .dgv_contacts.Width * 0.1
            .dgv_contacts_col_4.Width = .dgv_contacts.Width * 0.15
            .dgv_contacts_col_5.Width = .dgv_contacts.Width * 0.15
            .dgv_contacts_col_6.Width = .dgv_contacts.Width * 0.2
            .dgv_contacts_col_7.Width = .dgv_contacts.Width * 0.15

            .txt_note.Parent = .tbp_03
            ' The note box starts 20 pixels below its header's Top rather than below its Height.
            ' It takes the costs grid's height to mirror tab 02's lower block.
            .txt_note.Location = New Point(.lbl_note.Left, .lbl_note.Top + 20)
            .txt_note.Width = .lbl_note.Width
            .txt_note.Height = .dgv_detail_costs.Height

            dsgn.sub_dsgn_dgv_lst(.dgv_contacts)

        End With

    End Sub

End Module
