' Lays out the order editing form frm_orders_mdf at run time. It hides the list and navigation
' controls, drops two tab pages and moves the validate and cancel buttons into pnl_c. It then
' places header fields on tbp_01, the order line and cost grids on tbp_02, and contacts and notes
' on tbp_03. Most positions are taken from controls placed earlier, so the order of the statements
' matters. Rows are placed at fractions of tbc_1.Height, and the Double products are narrowed to
' Integer when they are passed to Point.
Option Explicit On

Imports System.Data.OleDb
Imports Microsoft.Win32.Registry
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.ComponentModel

Partial Module m_design

#Region "$"


    ''' <summary>
    ''' Works on the default form instance through With, so every dotted name refers to a control of
    ''' frm_orders_mdf; nothing is returned, and the only effect is on control visibility, parents,
    ''' positions and sizes.
    ''' </summary>
    Friend Sub sub_dsgn_orders_mdf()
        With frm_orders_mdf

            .h_pnl.Visible = False

            ' Only tbp_01, tbp_02 and tbp_03 are laid out below; the two removed pages stay out of
            ' the tab strip for this form.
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

            ' The invoice number pair is hidden here yet still positioned at the 0.85 row below,
            ' ready if it is made visible elsewhere.
            .lbl_invoice_nb.Visible = False
            .txt_invoice_nb.Visible = False

            ' txt_1 supplies the left edge and the width used by the tbp_01 field columns and by
            ' the tbp_02 and tbp_03 headings.
            .txt_1.ReadOnly = False

            ' Each button is passed to dsgn.sub_dsgn_bt_c first, then reparented to pnl_c and
            ' given bt_close's coordinates, which are relative to its own parent.
            dsgn.sub_dsgn_bt_c(.bt_validate)
            .bt_validate.Parent = .pnl_c
            .bt_validate.Location = New Point(.bt_close.Left, .bt_close.Top)

            dsgn.sub_dsgn_bt_c(.bt_cancel)
            .bt_cancel.Parent = .pnl_c
            ' The cancel button sits two bt_close heights plus 10 px above the bottom of pnl_c;
            ' with a 600 px panel and 40 px buttons it lands at y = 600 - 80 - 10 = 510.
            .bt_cancel.Location = New Point(.bt_close.Left, .pnl_c.Height - (.bt_close.Height * 2) - 10)

            .lbl_id.Parent = .tbp_01
            ' lbl_id is pinned 165 px from the right edge of tbc_1 with a width of 150, leaving a
            ' 15 px right margin.
            .lbl_id.Location = New Point(.tbc_1.Width - 165, 5)
            .lbl_id.Width = 150
            ' Left column rows sit at 0.20, 0.25, 0.30, 0.35, 0.45, 0.50, 0.60, 0.65, 0.70 and
            ' 0.85 of tbc_1.Height; with a height of 500 the date row is at y = 100, the object
            ' row at 175 and the due date at 225. Each label takes 30% of txt_1.Width and its text
            ' box 70%, so together they span txt_1.
            .lbl_date.Parent = .tbp_01
            .lbl_date.Location = New Point(.txt_1.Left, .tbc_1.Height * 0.2)
            .lbl_date.Width = .txt_1.Width * 0.3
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


            ' Each text box starts at the right edge of lbl_date and copies the Top of its own
            ' label, so labels must be placed before their boxes.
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
            ' The object box is 9% of tbc_1.Height tall, against a 5% row step; with a height of
            ' 500 it runs from 175 to 220, filling the free 0.40 slot before the due date at 225.
            .txt_object.Height = .tbc_1.Height * 0.09
            .txt_due_date.Parent = .tbp_01
            .txt_due_date.Location = New Point(.txt_date.Left, .lbl_due_date.Top)
            .txt_due_date.Width = .txt_date.Width
            .txt_done_date.Parent = .tbp_01
            .txt_done_date.Location = New Point(.txt_date.Left, .lbl_done_date.Top)
            .txt_done_date.Width = .txt_date.Width
            .txt_totalht.Parent = .tbp_01
            .txt_totalht.Location = New Point(.txt_date.Left, .lbl_totalht.Top)
            ' The three amount boxes share a fixed 100 px width and right alignment; costs and
            ' margin copy both from txt_totalht.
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


            ' The right column starts at the horizontal middle of tbc_1, level with the date row.
            ' bt_customer sits 5 px to the right of the label, 2 px higher and 4 px taller, so it
            ' overhangs the label by 2 px above and below.
            .lbl_client.Parent = .tbp_01
            .lbl_client.Location = New Point(.tbc_1.Width * 0.5, .lbl_date.Top)
            .lbl_client.Width = 300
            .lbl_client.Height = dsgn.int_lbl_main_h
            .bt_customer.Parent = .tbp_01
            .bt_customer.Location = New Point(.lbl_client.Left + .lbl_client.Width + 5, .lbl_client.Top - 2)
            .bt_customer.Width = 60
            .bt_customer.Height = .lbl_client.Height + 4
            ' txt_client and lst_customers share one position, 30 px in from the label and 25 px
            ' below it. txt_client was hidden above, so the list shows in that spot.
            .txt_client.Parent = .tbp_01
            .txt_client.Location = New Point(.lbl_client.Left + 30, .lbl_client.Top + 25)
            .txt_client.Width = .lbl_client.Width - 30
            .lst_customers.Parent = .tbp_01
            .lst_customers.Location = New Point(.txt_client.Left, .txt_client.Top)
            .lst_customers.Width = .txt_client.Width
            ' The group box sits 20 px below the customer list, and its two radio buttons each
            ' take half of its width.
            .gb_customers.Parent = .tbp_01
            .gb_customers.Location = New Point(.lst_customers.Left, .lst_customers.Top + 20)
            .gb_customers.Width = .lst_customers.Width
            .gb_customers.Height = 24
            .rb_regular.Location = New Point(0, 6)
            .rb_regular.Width = .gb_customers.Width * 0.5
            .rb_occas.Location = New Point(.gb_customers.Width * 0.5, .rb_regular.Top)
            .rb_occas.Width = .gb_customers.Width * 0.5


            ' The delivery address block lines up with the object row. Its panel children sit on
            ' 25 px rows at y = 0, 25, 50 and 75; the postcode box is 50 px wide, and the city and
            ' country boxes start at x = 55, leaving a 5 px gap.
            .lbl_addr.Parent = .tbp_01
            .lbl_addr.Location = New Point(.lbl_client.Left, .lbl_object.Top)
            .lbl_addr.Width = .lbl_client.Width
            .lbl_addr.Height = .lbl_client.Height
            .pnl_addr.Parent = .tbp_01
            .pnl_addr.Location = New Point(.lbl_addr.Left + 30, .lbl_addr.Top + 25)
            .pnl_addr.Width = .lbl_addr.Width - 30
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
            ' The second address block lines up with the total row. Its check box is a square the
            ' height of the label, placed immediately to its left.
            .lbl_faddr.Parent = .tbp_01
            .lbl_faddr.Location = New Point(.lbl_client.Left, .lbl_totalht.Top)
            .lbl_faddr.Width = .lbl_client.Width
            .lbl_faddr.Height = .lbl_client.Height
            .chk_faddr.Parent = .tbp_01
            .chk_faddr.Location = New Point(.lbl_faddr.Left - .lbl_faddr.Height, .lbl_faddr.Top + 2)
            .chk_faddr.Width = .lbl_faddr.Height
            .chk_faddr.Height = .lbl_faddr.Height
            ' pnl_faddr copies the size of pnl_addr, so pnl_addr must be sized first. The inner
            ' boxes repeat the same 25 px grid.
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


            ' The two 10 px pictures occupy the 30 px indent left of each address panel: 10 + 5 +
            ' 10 = 25 px, so they stay clear of the panel.
            .pct_addr_left.Parent = .tbp_01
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


            ' Each counter label sits directly under its pair of pictures and spans both, 10 + 10
            ' + 5 = 25 px wide.
            .lbl_addr_nb.Parent = .tbp_01
            .lbl_addr_nb.Location = New Point(.pct_addr_left.Left, .pct_addr_left.Top + .pct_addr_left.Height)
            .lbl_addr_nb.Width = .pct_addr_left.Width + .pct_addr_right.Width + 5
            .lbl_addr_nb.Height = 25
            .lbl_faddr_nb.Parent = .tbp_01
            .lbl_faddr_nb.Location = New Point(.pct_faddr_left.Left, .pct_faddr_left.Top + .pct_faddr_left.Height)
            .lbl_faddr_nb.Width = .pct_faddr_left.Width + .pct_faddr_right.Width + 5
            .lbl_faddr_nb.Height = .lbl_addr_nb.Height


            ' The tbp_02 headings reuse txt_1.Left and the client row's Top. Subtracting twice the
            ' left offset from the tab page width gives equal side margins; tab pages of one
            ' TabControl share a size, so tbp_01.Width serves for tbp_02 too.
            .lbl_order_main.Parent = .tbp_02
            .lbl_order_main.Location = New Point(.txt_1.Left, .lbl_client.Top)
            .lbl_order_main.Width = .tbp_01.Width - 2 * .lbl_order_main.Left
            .lbl_order_main.Height = dsgn.int_lbl_main_h
            .lbl_costs_main.Parent = .tbp_02
            .lbl_costs_main.Location = New Point(.lbl_order_main.Left, .tbc_1.Height * 0.6)
            .lbl_costs_main.Width = .lbl_order_main.Width
            .lbl_costs_main.Height = dsgn.int_lbl_main_h

            .dgv_detail.Parent = .tbp_02
            .dgv_detail.Location = New Point(.lbl_order_main.Left, .lbl_order_main.Top + .lbl_order_main.Height)
            .dgv_detail.Width = .lbl_order_main.Width
            ' The detail grid fills the space down to 30 px above the costs heading. Each total
            ' label is right-aligned to its grid's right edge, 5 px below it, using the label's
            ' existing width.
            .dgv_detail.Height = .lbl_costs_main.Top - .dgv_detail.Top - 30
            .lbl_detail_total.Parent = .tbp_02
            .lbl_detail_total.Location = New Point(.dgv_detail.Left + .dgv_detail.Width - .lbl_detail_total.Width, .dgv_detail.Top + .dgv_detail.Height + 5)
            .dgv_detail_costs.Parent = .tbp_02
            .dgv_detail_costs.Location = New Point(.lbl_costs_main.Left, .lbl_costs_main.Top + .lbl_costs_main.Height)
            .dgv_detail_costs.Width = .lbl_costs_main.Width
            ' The costs grid stretches to 30 px above the bottom of tbp_02, leaving room for its
            ' total label.
            .dgv_detail_costs.Height = .tbp_02.Height - .dgv_detail_costs.Top - 30
            .lbl_detail_costs_total.Parent = .tbp_02
            .lbl_detail_costs_total.Location = New Point(.dgv_detail_costs.Left + .dgv_detail_costs.Width - .lbl_detail_costs_total.Width, .dgv_detail_costs.Top + .dgv_detail_costs.Height + 5)

            ' Both grid helpers receive dgv_detail.Width, which equals the costs grid's width
            ' because both headings share one width.
            dsgn.sub_dsgn_dgv_dtl_sel(.dgv_detail, .dgv_detail.Width, .col_sel, .col_cat_lst, .col_lng_s_lst, .col_lng_t_lst, .col_rate, .col_qty, .col_total, gstr_lng)
            dsgn.sub_dsgn_dgv_cst_sel(.dgv_detail_costs, .dgv_detail.Width, .col_cst_sel, .col_cst_supp_lst, .col_cst_cat_lst, .col_cst_lng_s_lst, .col_cst_lng_t_lst, .col_cst_rate, .col_cst_qty, .col_cst_total, gstr_lng)
            ' Both delete buttons use the same tooltip object and sit 15 px to the left of the
            ' top-left corner of their grid.
            dsgn.sub_dsgn_bt_dlt(.bt_dlt, .bt_dlt_tooltip, gstr_lng)
            .bt_dlt.Parent = .tbp_02
            .bt_dlt.Location = New Point(.dgv_detail.Left - .bt_dlt.Width - 15, .dgv_detail.Top)
            dsgn.sub_dsgn_bt_dlt(.bt_dlt_cst, .bt_dlt_tooltip, gstr_lng)
            .bt_dlt_cst.Parent = .tbp_02
            .bt_dlt_cst.Location = New Point(.dgv_detail_costs.Left - .bt_dlt_cst.Width - 15, .dgv_detail_costs.Top)


            ' tbp_03 repeats the tbp_02 heading positions, so contacts and notes line up with
            ' order lines and costs when switching tabs. chk_contacts is again a label-high square
            ' to the left of its label.
            .lbl_contacts.Parent = .tbp_03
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
            .lbl_note.Parent = .tbp_03
            .lbl_note.Location = New Point(.lbl_contacts.Left, .lbl_costs_main.Top)
            .lbl_note.Width = .lbl_contacts.Width
            .lbl_note.Height = dsgn.int_lbl_main_h

            .dgv_contacts.Parent = .tbp_03
            .dgv_contacts.Location = New Point(.lbl_contacts.Left, .lst_contacts.Top + .lst_contacts.Height)
            .dgv_contacts.Width = .lbl_contacts.Width
            .dgv_contacts.Height = .dgv_detail.Height
            ' The seven column fractions add up to 1.00; with an 800 px grid they give 96, 104,
            ' 80, 120, 120, 160 and 120 px, which sum to 800.
            .dgv_contacts_col_1.Width = .dgv_contacts.Width * 0.12
            .dgv_contacts_col_2.Width = .dgv_contacts.Width * 0.13
            .dgv_contacts_col_3.Width = .dgv_contacts.Width * 0.1
            .dgv_contacts_col_4.Width = .dgv_contacts.Width * 0.15
            .dgv_contacts_col_5.Width = .dgv_contacts.Width * 0.15
            .dgv_contacts_col_6.Width = .dgv_contacts.Width * 0.2
            .dgv_contacts_col_7.Width = .dgv_contacts.Width * 0.15
            ' The note box starts 20 px below its label and copies the height of dgv_detail_costs,
            ' so that grid must already be sized.
            .txt_note.Parent = .tbp_03
            .txt_note.Location = New Point(.lbl_note.Left, .lbl_note.Top + 20)
            .txt_note.Width = .lbl_note.Width
            .txt_note.Height = .dgv_detail_costs.Height
            ' The contacts grid is passed to dsgn.sub_dsgn_dgv_lst only after its size and column
            ' widths are set.
            dsgn.sub_dsgn_dgv_lst(.dgv_contacts)


        End With
    End Sub
#End Region

End Module
