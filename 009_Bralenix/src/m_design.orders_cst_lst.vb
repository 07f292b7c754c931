' Lays out two order forms at run time: frm_orders_cst, an order detail form with three tabs, and
' lst_orders, an order list with two tabs. Each routine hides unused controls, removes spare tab
' pages, moves controls onto tab pages and sizes them. Sizes come from fractions of tbc_1's height
' or width, or are chained to controls already placed. A control can only be placed after the
' controls it copies Left, Top, Width or Height from. Grids are handed to dsgn helpers once their
' own width is final, and column alignments and formats are set after that.
Partial Module m_design

    ''' <summary>
    ''' Tab 1 gets the order header as two columns of label and box pairs, with client and address
    ''' blocks on the right. Tab 2 holds the detail and cost grids, and tab 3 holds contacts and a
    ''' note.
    ''' </summary>
    Friend Sub sub_dsgn_orders_cst()
        ' Both widths end up equal, because the detail grid and the cost grid both take
        ' lbl_order_main's width.
        Dim int_w_cst, int_w As Integer ' Largeur opérationnelle (DGV)
        With frm_orders_cst
            '---------------------------------------------------------------------------
            .h_pnl.Visible = False
            .rpv.Visible = False
            ' Tabs 4 and 5 are removed, which leaves tbp_01 to tbp_03 for the rest of this
            ' routine.
            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)
            .txt_2.Visible = False
            .lst_selection.Visible = False
            .bt_option.Visible = False
            .gbx_list.Visible = False
            .lbl_main.Visible = False
            ' txt_1 stays on the form as a reference: its Left and Width set the left margin and
            ' row width of the label column below.
            .txt_1.ReadOnly = True
            '---------------------------------------------------------------------------
            .lbl_id.Parent = .tbp_01
            ' Keeps lbl_id 15 px in from the right edge of the tab control. For a width of 1000, x
            ' is 835 and the 150 px label ends at 985.
            .lbl_id.Location = New Point(.tbc_1.Width - 165, 5) 'Le 165 ne semble choque pas !
            .lbl_id.Width = 150
            .lbl_date.Parent = .tbp_01
            ' Rows sit at fractions of tbc_1's height, and the Double result is converted to an
            ' Integer for Point. For a height of 600, the date, project, refcust and object rows
            ' fall at 120, 150, 180 and 210.
            .lbl_date.Location = New Point(.txt_1.Left, .tbc_1.Height * 0.2)
            ' The label takes 30% of txt_1's width and its text box takes 70%, so together a row
            ' spans txt_1. For a width of 500, that is 150 + 350.
            .lbl_date.Width = .txt_1.Width * 0.3
            ' txt_date's height is read here, before txt_date itself is moved, so labels match the
            ' box row height.
            .lbl_date.Height = .txt_date.Height
            .lbl_project.Parent = .tbp_01
            ' All later labels copy lbl_date's Left, Width and Height, so lbl_date must be placed
            ' first.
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
            ' The due date row skips 0.4. That gap leaves room for the taller txt_object box that
            ' starts at 0.35.
            .lbl_due_date.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.45)
            .lbl_due_date.Width = .lbl_date.Width
            .lbl_due_date.Height = .lbl_date.Height
            .lbl_done_date.Parent = .tbp_01
            .lbl_done_date.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.5)
            .lbl_done_date.Width = .lbl_date.Width
            .lbl_done_date.Height = .lbl_date.Height
            .lbl_totalht.Parent = .tbp_01
            ' Amount rows sit at 0.6, 0.65 and 0.7 of the height, and the invoice number row at
            ' 0.85.
            .lbl_totalht.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.6)
            .lbl_totalht.Width = .lbl_date.Width
            .lbl_totalht.Height = .lbl_date.Height
            '.lbl_costs
            .lbl_costs.Parent = .tbp_01
            .lbl_costs.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.65)
            .lbl_costs.Width = .lbl_date.Width
            .lbl_costs.Height = .lbl_date.Height
            '.lbl_margin
            .lbl_margin.Parent = .tbp_01
            .lbl_margin.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.7)
            .lbl_margin.Width = .lbl_date.Width
            .lbl_margin.Height = .lbl_date.Height
            .lbl_invoice_nb.Parent = .tbp_01
            .lbl_invoice_nb.Location = New Point(.lbl_date.Left, .tbc_1.Height * 0.85)
            .lbl_invoice_nb.Width = .lbl_date.Width
            .lbl_invoice_nb.Height = .lbl_date.Height
            '.txt_date
            .txt_date.Parent = .tbp_01
            ' txt_date sits directly to the right of lbl_date on the same row. Every later box
            ' takes txt_date's Left and its paired label's Top.
            .txt_date.Location = New Point(.lbl_date.Left + .lbl_date.Width, .lbl_date.Top)
            .txt_date.Width = .txt_1.Width * 0.7
            '.txt_project
            .txt_project.Parent = .tbp_01
            .txt_project.Location = New Point(.txt_date.Left, .lbl_project.Top)
            .txt_project.Width = .txt_date.Width
            '.txt_refcust
            .txt_refcust.Parent = .tbp_01
            .txt_refcust.Location = New Point(.txt_date.Left, .lbl_refcust.Top)
            .txt_refcust.Width = .txt_date.Width
            '.txt_object
            .txt_object.Parent = .tbp_01
            .txt_object.Location = New Point(.txt_date.Left, .lbl_object.Top)
            .txt_object.Width = .txt_date.Width
            ' The object box is 0.09 of the height, and the next row starts 0.1 lower. For a
            ' height of 600 it spans 210 to 264, with the due date row at 270.
            .txt_object.Height = .tbc_1.Height * 0.09
            '.txt_due_date
            .txt_due_date.Parent = .tbp_01
            .txt_due_date.Location = New Point(.txt_date.Left, .lbl_due_date.Top)
            .txt_due_date.Width = .txt_date.Width
            '.txt_done_date
            .txt_done_date.Parent = .tbp_01
            .txt_done_date.Location = New Point(.txt_date.Left, .lbl_done_date.Top)
            .txt_done_date.Width = .txt_date.Width
            '.txt_totalht
            .txt_totalht.Parent = .tbp_01
            .txt_totalht.Location = New Point(.txt_date.Left, .lbl_totalht.Top)
            ' The three amount boxes use a fixed 100 px width and right alignment. Costs and
            ' margin copy both values from txt_totalht, so changing it changes all three.
            .txt_totalht.Width = 100
            .txt_totalht.TextAlign = HorizontalAlignment.Right
            '.txt_costs
            .txt_costs.Parent = .tbp_01
            .txt_costs.Location = New Point(.txt_date.Left, .lbl_costs.Top)
            .txt_costs.Width = .txt_totalht.Width
            .txt_costs.TextAlign = .txt_totalht.TextAlign
            '.txt_margin
            .txt_margin.Parent = .tbp_01
            .txt_margin.Location = New Point(.txt_date.Left, .lbl_margin.Top)
            .txt_margin.Width = .txt_totalht.Width
            .txt_margin.TextAlign = .txt_totalht.TextAlign
            '.txt_invoice_nb
            .txt_invoice_nb.Parent = .tbp_01
            .txt_invoice_nb.Location = New Point(.txt_date.Left, .lbl_invoice_nb.Top)
            .txt_invoice_nb.Width = .txt_date.Width
            .lbl_client.Parent = .tbp_01
            ' The right-hand column starts at the horizontal middle of tbc_1, on the same row as
            ' lbl_date.
            .lbl_client.Location = New Point(.tbc_1.Width * 0.5, .lbl_date.Top)
            .lbl_client.Width = 300
            .lbl_client.Height = dsgn.int_lbl_main_h
            '.txt_client
            .txt_client.Parent = .tbp_01
            ' The box is indented 30 px and placed 25 px below its label, and its width shrinks by
            ' 30 so the right edges line up. A label at x 500 with width 300 gives a box at 530
            ' with width 270.
            .txt_client.Location = New Point(.lbl_client.Left + 30, .lbl_client.Top + 25)
            .txt_client.Width = .lbl_client.Width - 30
            .lbl_addr.Parent = .tbp_01
            ' The delivery address block starts on the object row of the left column.
            .lbl_addr.Location = New Point(.lbl_client.Left, .lbl_object.Top)
            .lbl_addr.Width = .lbl_client.Width
            .lbl_addr.Height = .lbl_client.Height
            '.pnl_addr
            .pnl_addr.Parent = .tbp_01
            ' The panel uses the same 30 px indent. Its height of 90 holds four 25 px rows at
            ' offsets 0, 25, 50 and 75.
            .pnl_addr.Location = New Point(.lbl_addr.Left + 30, .lbl_addr.Top + 25)
            .pnl_addr.Width = .lbl_addr.Width - 30
            '.txt_addr_1
            .pnl_addr.Height = 90
            ' These coordinates are relative to each box's current parent; this routine does not
            ' set that parent.
            .txt_addr_1.Location = New Point(0, 0)
            .txt_addr_1.Width = .pnl_addr.Width
            '.txt_addr_2
            .txt_addr_2.Location = New Point(0, 25)
            .txt_addr_2.Width = .pnl_addr.Width
            '.txt_pcode
            .txt_pcode.Location = New Point(0, 50)
            .txt_pcode.Width = 50
            '.txt_city
            .txt_city.Location = New Point(0 + 55, .txt_pcode.Top)
            .txt_city.Width = 200
            '.txt_country
            .txt_country.Location = New Point(0 + 55, 75)
            .txt_country.Width = 95
            '---Facturation
            .lbl_faddr.Parent = .tbp_01
            ' The billing block starts on the total row. Its panel copies pnl_addr's size, so
            ' pnl_addr must be sized first.
            .lbl_faddr.Location = New Point(.lbl_client.Left, .lbl_totalht.Top)
            .lbl_faddr.Width = .lbl_client.Width
            .lbl_faddr.Height = .lbl_client.Height
            '.pnl_faddr
            .pnl_faddr.Parent = .tbp_01
            .pnl_faddr.Location = New Point(.lbl_faddr.Left + 30, .lbl_faddr.Top + 25)
            .pnl_faddr.Width = .pnl_addr.Width
            .pnl_faddr.Height = .pnl_addr.Height
            '.txt_faddr_1
            .txt_faddr_1.Location = New Point(0, 0)
            .txt_faddr_1.Width = .pnl_faddr.Width
            '.txt_faddr_2
            .txt_faddr_2.Location = New Point(0, 25)
            .txt_faddr_2.Width = .pnl_faddr.Width
            '.txt_fpcode
            .txt_fpcode.Location = New Point(0, 50)
            .txt_fpcode.Width = 50
            '.txt_fcity
            .txt_fcity.Location = New Point(0 + 55, .txt_fpcode.Top)
            .txt_fcity.Width = 200
            '.txt_fcountry
            .txt_fcountry.Location = New Point(0 + 55, 75)
            .txt_fcountry.Width = 95
            '--------------------------------------------------------------------------------------------------------
            'Onglet 2
            '.lbl_order_main
            .lbl_order_main.Parent = .tbp_02
            ' Tab 2 reuses tab 1's left margin and client row, so headers line up across tabs. The
            ' width leaves equal margins on both sides: a 1000 px page with Left 20 gives 960.
            .lbl_order_main.Location = New Point(.txt_1.Left, .lbl_client.Top)
            .lbl_order_main.Width = .tbp_01.Width - 2 * .lbl_order_main.Left
            .lbl_order_main.Height = dsgn.int_lbl_main_h
            '.lbl_costs_main
            .lbl_costs_main.Parent = .tbp_02
            ' The costs header sits at 0.6 of the tab control height, which splits the tab between
            ' the two grids.
            .lbl_costs_main.Location = New Point(.lbl_order_main.Left, .tbc_1.Height * 0.6)
            .lbl_costs_main.Width = .lbl_order_main.Width
            .lbl_costs_main.Height = dsgn.int_lbl_main_h
            '---------------------------------------------------------------------------
            'dgv_detail
            '---------------------------------------------------------------------------
            .dgv_detail.Parent = .tbp_02
            ' The detail grid starts right under its header and stops 30 px above the costs
            ' header. For a height of 600, with the header at 120 and 25 high, the grid starts at
            ' 145 and is 360 - 145 - 30 = 185 tall.
            .dgv_detail.Location = New Point(.lbl_order_main.Left, .lbl_order_main.Top + .lbl_order_main.Height)
            .dgv_detail.Width = .lbl_order_main.Width
            .dgv_detail.Height = .lbl_costs_main.Top - .dgv_detail.Top - 30
            '.lbl_detail_total
            .lbl_detail_total.Parent = .tbp_02
            ' Right-aligns the total label to the grid's right edge, 5 px below the grid, using
            ' the label's current width.
            .lbl_detail_total.Location = New Point(.dgv_detail.Left + .dgv_detail.Width - .lbl_detail_total.Width, .dgv_detail.Top + .dgv_detail.Height + 5)
            '---------------------------------------------------------------------------
            'dgv_detail_costs
            '---------------------------------------------------------------------------
            .dgv_detail_costs.Parent = .tbp_02
            .dgv_detail_costs.Location = New Point(.lbl_costs_main.Left, .lbl_costs_main.Top + .lbl_costs_main.Height)
            .dgv_detail_costs.Width = .lbl_costs_main.Width
            ' The cost grid runs down to 25 px above the bottom of tbp_01. That height is used
            ' because the pages of one TabControl share the same size.
            .dgv_detail_costs.Height = .tbp_01.Height - .dgv_detail_costs.Top - 25
            '.lbl_detail_costs_total
            .lbl_detail_costs_total.Parent = .tbp_02
            .lbl_detail_costs_total.Location = New Point(.dgv_detail_costs.Left + .dgv_detail_costs.Width - .lbl_detail_costs_total.Width, .dgv_detail_costs.Top + .dgv_detail_costs.Height + 5)
            ' Each width is read after its grid has been sized. The helper receives the grid, its
            ' width, its column objects and gstr_lng.
            int_w = .dgv_detail.Width
            dsgn.sub_dsgn_dgv_dtl(.dgv_detail, int_w, .col_cat_lst, .col_lng_s_lst, .col_lng_t_lst, .col_rate, .col_qty, .col_total, gstr_lng)
            int_w_cst = .dgv_detail.Width
            dsgn.sub_dsgn_dgv_cst(.dgv_detail_costs, int_w_cst, .col_cst_supp_lst, .col_cst_cat_lst, .col_cst_lng_s_lst, .col_cst_lng_t_lst, .col_cst_rate, .col_cst_qty, .col_cst_total, gstr_lng)
            'onglet 03
            '.lbl_contacts
            .lbl_contacts.Parent = .tbp_03
            ' Tab 3 mirrors tab 2. The contacts grid takes the detail grid's position and height,
            ' and the note box takes the cost grid's height.
            .lbl_contacts.Location = New Point(.lbl_order_main.Left, .lbl_order_main.Top)
            .lbl_contacts.Width = .lbl_order_main.Width
            .lbl_contacts.Height = dsgn.int_lbl_main_h
            '.lbl_note
            .lbl_note.Parent = .tbp_03
            .lbl_note.Location = New Point(.lbl_contacts.Left, .lbl_costs_main.Top)
            .lbl_note.Width = .lbl_contacts.Width
            .lbl_note.Height = dsgn.int_lbl_main_h
            '.dgv_contacts
            .dgv_contacts.Parent = .tbp_03
            .dgv_contacts.Location = New Point(.lbl_contacts.Left, .lbl_contacts.Top + .lbl_contacts.Height)
            .dgv_contacts.Width = .lbl_contacts.Width
            .dgv_contacts.Height = .dgv_detail.Height
            ' The seven fractions sum to 1.00. At 960 px they give 115, 125, 96, 144, 144, 192 and
            ' 144, which add back to 960.
            .dgv_contacts_col_1.Width = .dgv_contacts.Width * 0.12
            .dgv_contacts_col_2.Width = .dgv_contacts.Width * 0.13
            .dgv_contacts_col_3.Width = .dgv_contacts.Width * 0.1
            .dgv_contacts_col_4.Width = .dgv_contacts.Width * 0.15
            .dgv_contacts_col_5.Width = .dgv_contacts.Width * 0.15
            .dgv_contacts_col_6.Width = .dgv_contacts.Width * 0.2
            .dgv_contacts_col_7.Width = .dgv_contacts.Width * 0.15
            '.txt_note
            .txt_note.Parent = .tbp_03
            ' The note box is offset 20 px from the label's Top rather than placed below the
            ' label's height.
            .txt_note.Location = New Point(.lbl_note.Left, .lbl_note.Top + 20)
            .txt_note.Width = .lbl_note.Width
            .txt_note.Height = .dgv_detail_costs.Height
            'c'est un compromis en attendant de trouver quelque chose d'elegant 
            dsgn.sub_dsgn_dgv_lst(.dgv_contacts)
        End With
    End Sub

    ''' <summary>
    ''' Lays out the order list form: the order grid with a totals block on tab 1, and a second grid
    ''' with a validate button on tab 2.
    ''' </summary>
    Friend Sub sub_dsgn_orders_lst()
        With lst_orders
            .rpv.Visible = False
            ' Tabs 3 to 5 are removed, which leaves two tabs.
            .tbc_1.TabPages.Remove(.tbp_03)
            .tbc_1.TabPages.Remove(.tbp_04)
            .tbc_1.TabPages.Remove(.tbp_05)
            .bt_option.Visible = False
            .txt_1.Visible = False
            .txt_2.Visible = False
            .gbx_list.Width = 600
            dsgn.sub_dsgn_bt_c(.bt_cancel)
            .bt_cancel.Parent = .pnl_c
            ' The cancel button lines up with bt_close and sits two button heights plus 10 px
            ' above the bottom of pnl_c. For a panel height of 500 and a button height of 30, y is
            ' 430. bt_close must already be positioned.
            .bt_cancel.Location = New Point(.bt_close.Left, .pnl_c.Height - .bt_close.Height * 2 - 10)
            .dgv_list.Parent = .tbp_01
            .dgv_list.Location = New Point(.lbl_main.Left, .lbl_main.Top + .lbl_main.Height)
            .dgv_list.Width = .lbl_main.Width
            ' The list grid sits right under lbl_main, shares its width and takes 70% of the tab
            ' control height.
            .dgv_list.Height = .tbc_1.Height * 0.7
            '------------------------------------------------------------------------------
            'Largeur colonnes
            '------------------------------------------------------------------------------
            .dgv_list_col_1.Width = .dgv_list.Width * 0.09
            '------------------------------------------------------------------------------
            .dgv_list_col_2.Width = .dgv_list.Width * 0.09
            '------------------------------------------------------------------------------
            .dgv_list_col_3.Width = .dgv_list.Width * 0.18
            '------------------------------------------------------------------------------
            .dgv_list_col_4.Width = .dgv_list.Width * 0.14
            '------------------------------------------------------------------------------
            .dgv_list_col_5.Width = .dgv_list.Width * 0.09
            '------------------------------------------------------------------------------
            .dgv_list_col_6.Width = .dgv_list.Width * 0.09
            '------------------------------------------------------------------------------
            .dgv_list_col_7.Width = .dgv_list.Width * 0.09
            '------------------------------------------------------------------------------
            .dgv_list_col_8.Width = .dgv_list.Width * 0.07
            '------------------------------------------------------------------------------
            .dgv_list_col_9.Width = .dgv_list.Width * 0.06
            '------------------------------------------------------------------------------
            .dgv_list_col_10.Width = .dgv_list.Width * 0.1
            '------------------------------------------------------------------------------
            'Types colonnes + Data ... ?
            '------------------------------------------------------------------------------
            dsgn.sub_dsgn_dgv_lst(.dgv_list)
            ' These alignments are set after the shared helper runs, so they are the last values
            ' applied here for columns 8 to 10.
            .dgv_list_col_8.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_9.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_10.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_8.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_9.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_10.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ' A 20 px right padding keeps the last column's figures off the grid edge.
            .dgv_list_col_10.DefaultCellStyle.Padding = New Padding(0, 0, 20, 0)
            ' In this custom .NET pattern the space is copied as a literal at a fixed position,
            ' and the trailing 0 forces two decimals. So 1234.5 shows as 1 234.50 with the
            ' culture's decimal separator.
            .dgv_list_col_8.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_list_col_9.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_list_col_10.DefaultCellStyle.Format = "# ##0.#0"
            .lbl_total_txt.Parent = .tbp_01
            ' The caption labels stack under the grid, right-aligned and 5 px below it. lbl_total
            ' ends where the captions begin: with a grid right edge of 980, caption width 100 and
            ' value width 80, captions sit at 880 and values at 800.
            .lbl_total_txt.Location = New Point(.dgv_list.Left + .dgv_list.Width - .lbl_total_txt.Width, .dgv_list.Top + .dgv_list.Height + 5)
            ' Parents are copied from lbl_total_txt and lbl_total, so all six labels land on
            ' tbp_01.
            .lbl_costs_txt.Parent = .lbl_total_txt.Parent
            .lbl_costs_txt.Location = New Point(.lbl_total_txt.Left, .lbl_total_txt.Top + .lbl_total_txt.Height)
            .lbl_margin_txt.Parent = .lbl_total_txt.Parent
            .lbl_margin_txt.Location = New Point(.lbl_total_txt.Left, .lbl_costs_txt.Top + .lbl_costs_txt.Height)
            .lbl_total.Parent = .lbl_total_txt.Parent
            .lbl_total.Location = New Point(.dgv_list.Left + .dgv_list.Width - .lbl_total_txt.Width - .lbl_total.Width, .lbl_total_txt.Top)
            .lbl_costs.Parent = .lbl_total.Parent
            .lbl_costs.Location = New Point(.lbl_total.Left, .lbl_costs_txt.Top)
            .lbl_margin.Parent = .lbl_total.Parent
            .lbl_margin.Location = New Point(.lbl_total.Left, .lbl_margin_txt.Top)
            '---------------------------------------------------------------------------
            '                   Contacts
            '---------------------------------------------------------------------------
            .lbl_main_2.Parent = .tbp_02
            ' On tab 2 the header takes half of lbl_main's width. The validate button sits 20 px
            ' to its right and 1 px higher.
            .lbl_main_2.Location = New Point(.lbl_main.Left, .lbl_main.Top)
            .lbl_main_2.Width = .lbl_main.Width * 0.5
            .lbl_main_2.Height = .lbl_main.Height
            dsgn.sub_dsgn_bt_vld(.bt_validate)
            .bt_validate.Parent = .tbp_02
            .bt_validate.Location = New Point(.lbl_main_2.Left + .lbl_main_2.Width + 20, .lbl_main_2.Top - 1)
            .dgv_list_2.Parent = .tbp_02
            ' The second grid sits under its header, shares its half width and uses the same
            ' height as dgv_list.
            .dgv_list_2.Location = New Point(.lbl_main_2.Left, .lbl_main_2.Top + .lbl_main_2.Height)
            .dgv_list_2.Width = .lbl_main_2.Width
            .dgv_list_2.Height = .dgv_list.Height
            '------------------------------------------------------------------------------
            'Largeur colonnes
            '------------------------------------------------------------------------------
            .dgv_list_2_col_1.Width = .dgv_list_2.Width * 0.08
            '------------------------------------------------------------------------------
            .dgv_list_2_col_2.Width = .dgv_list_2.Width * 0.23
            '------------------------------------------------------------------------------
            .dgv_list_2_col_3.Width = .dgv_list_2.Width * 0.24
            '------------------------------------------------------------------------------
            .dgv_list_2_col_4.Width = .dgv_list_2.Width * 0.23
            '------------------------------------------------------------------------------
            .dgv_list_2_col_5.Width = .dgv_list_2.Width * 0.22
            '------------------------------------------------------------------------------
            'Types colonnes + Data ... ?
            '------------------------------------------------------------------------------
            dsgn.sub_dsgn_dgv_lst(.dgv_list_2)
            .dgv_list_2_col_5.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ' Columns(4) is the fifth column by zero-based index.
            .dgv_list_2.Columns(4).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_2_col_5.DefaultCellStyle.Padding = New Padding(0, 0, 20, 0)
            .dgv_list_2_col_5.DefaultCellStyle.Format = "# ##0.#0"
            ' Null cells in the fifth column show 0 instead of staying blank.
            .dgv_list_2_col_5.DefaultCellStyle.NullValue = "0"
        End With
    End Sub

End Module
