' Shows one year of orders at a time. The year list filters two binding sources over the order
' tables. The listing's selection writes the chosen order id into h_lbl_id, and sub_flt then
' rebuilds the screen for that order. Load applies fonts, colours and design, and adds a
' context-menu item that stamps today as the done date. Print, the done-date item and the customer
' and purchase buttons all read the hidden id labels, so the listing must have set them first.
' Arrow keys, the mouse wheel and the arrow pictures all move the listing binding source.
Option Explicit On
Imports Microsoft.Reporting.WinForms

Partial Public Class frm_orders
    Inherits Bralenix.frm_01_frm

    ''' <summary>
    ''' Cost lines of the current order; bt_prch_Click reads its col_cst_id_prch and col_cst_id_supp
    ''' cells to decide whether a purchase can be made.
    ''' </summary>
    Public WithEvents dgv_detail_costs As System.Windows.Forms.DataGridView

#Region " gf : global form events "
    Private Sub frm_orders_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'BD_GLOBAL_VARIABLES - start
        Me.Opacity = 0
        ' The shared year goes back to the current calendar year when the form closes, so the next
        ' use of gstr_year does not start from the year last picked here.
        gstr_year = Year(Now)
        'BD_GLOBAL_VARIABLES - end
    End Sub
    Friend Overrides Sub frm_01_frm_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_frm_Load(sender, e)
        'Do not delete this. It was added when creating the form - start
        'form starter menu item - start
        mnitem.Name = "cntm_frm_delivery"
        mnitem.Text = m_varsys.lng.str_done_date_sm
        cntm_frm.Items.Add(New System.Windows.Forms.ToolStripSeparator())
        cntm_frm.Items.Add(mnitem)
        AddHandler Me.mnitem.Click, AddressOf Me.bt_cntm_Click
        'form starter menu item - end
        'gv-variable:m_fonts
        m_fonts.sub_fonts_orders()
        'gv-variable:m_colors
        m_colors.sub_clr_orders()
        'gc-variable:m_design
        m_design.sub_dsgn_orders()
        sub_start()
        rpv.RefreshReport()
        ' An empty order table switches the screen to its no-records state instead of showing a
        ' blank order.
        If ds.tbl_ord.Rows.Count < 1 Then
            sub_no_records(True)
        Else
            sub_no_records(False)
        End If
        ' Selecting the first year is what applies the year filter, through
        ' lst_year_SelectedValueChanged.
        If lst_year.Items.Count > 0 Then lst_year.SelectedIndex = 0
        'Do not delete this. It was added when creating the form - end
    End Sub
    Friend Overrides Sub frm_01_frm_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_frm_Shown(sender, e)
        ' Do not delete this. It was added when creating the form - start
        ' go to start if error
        If gstr_error = "error" Then
            gstr_error = ""
            sub_open_frm(frm_start)
        End If
        ' go to start if error
        If lst_listing.Items.Count > 0 Then ' no order yet: the screen opens empty, as frm_estimates does
        lst_listing.SelectedIndex = 0
        ' The id is set here directly, so sub_flt below fills the screen for the first listed
        ' order.
        Me.h_lbl_id.Text = lst_listing.SelectedValue.ToString
        End If
        sub_flt()
        Me.WindowState = FormWindowState.Maximized
        ' Do not delete this. It was added when creating the form - end
    End Sub
    Private Sub frm_orders_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Arrow keys, the wheel and the arrow pictures only move bnds_ord_listing; the id and
        ' screen follow through the listing's selection handlers.
        If e.KeyCode = Keys.Up Then bnds_ord_listing.MovePrevious()
        If e.KeyCode = Keys.Down Then bnds_ord_listing.MoveNext()
    End Sub
    Private Sub frm_orders_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        If e.Delta > 0 Then bnds_ord_listing.MovePrevious() Else bnds_ord_listing.MoveNext()
    End Sub
    Private Sub txt_object_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txt_object.MouseWheel
        If e.Delta > 0 Then bnds_ord_listing.MovePrevious() Else bnds_ord_listing.MoveNext()
    End Sub
    Friend Overrides Sub lst_listing_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.lst_listing_MouseWheel(sender, e)
        If e.Delta > 0 Then bnds_ord_listing.MovePrevious() Else bnds_ord_listing.MoveNext()
    End Sub
    Private Sub rpv_RenderingComplete(ByVal sender As Object, ByVal e As RenderingCompleteEventArgs) Handles rpv.RenderingComplete
        ' Runs once the report loaded by sub_rpt_ord has rendered: the print dialog opens, then
        ' the data sources are cleared and the viewer reset so the next print starts from an empty
        ' report.
        rpv.PrintDialog()
        rpv.LocalReport.DataSources.Clear()
        Me.rpv.Reset()
        Cursor.Current = Cursors.Default
    End Sub
    Friend Overrides Sub lst_year_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.lst_year_SelectedValueChanged(sender, e)
        ' Nothing is filtered when the year table has no rows; gstr_year keeps its old value.
        If ds_list.tbl_ord_year.Rows.Count >= 1 Then
            gstr_year = lst_year.Text
            ' Both filters compare ord_year as text against the chosen year, so the listing and
            ' the form's source always show the same year.
            bnds_ord_listing.Filter = "[ord_year] = '" & gstr_year & "'"
            bnds_ord_frm.Filter = "[ord_year] = '" & gstr_year & "'"
            ' The counter is read after filtering, so it shows the number of orders in the chosen
            ' year only.
            lbl_counter.Text = lst_listing.Items.Count.ToString
            ' Selecting the first item raises SelectedIndexChanged, which calls sub_flt for that order; a first item already selected raises none (the page
            ' stayed on the year's first order, Print and Modify mixed it with the listing's, total unformatted): the screen's id is the listing's, as in the estimates.
            If lst_listing.Items.Count > 0 Then lst_listing.SetSelected(0, True) : lst_listing_SelectedValueChanged(Nothing, Nothing) : sub_flt()
            lst_listing.Focus()
        End If
    End Sub
#End Region

#Region " gf : calendar - start "
    ''' <summary>
    ''' h_lbl_id is the id that sub_flt, Print and the done-date item read.
    ''' </summary>
    Friend Overrides Sub lst_listing_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.lst_listing_SelectedValueChanged(sender, e)
        If Not IsNothing(lst_listing.SelectedValue) Or Not lst_listing.SelectedValue <= 0 Then
            Me.h_lbl_id.Text = lst_listing.SelectedValue.ToString
        End If
    End Sub
    Friend Overrides Sub lst_listing_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.lst_listing_SelectedIndexChanged(sender, e)
        If Not lst_listing.SelectedIndex < 0 Or Not IsNothing(lst_listing.SelectedIndex) Then
            lst_listing_SelectedValueChanged(sender, e) ' Mono raises SelectedValueChanged only after this: the id first
            sub_flt()
        End If
    End Sub
    Private Sub txt_date_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_date.TextChanged
        ' Writing the short form back raises TextChanged again; that second pass writes the same
        ' text, so the reformatting settles. The same holds for the two date boxes below.
        If IsDate(txt_date.Text) Then txt_date.Text = CDate(txt_date.Text).ToShortDateString
    End Sub
    Private Sub txt_due_date_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_due_date.TextChanged
        If IsDate(txt_due_date.Text) Then txt_due_date.Text = CDate(txt_due_date.Text).ToShortDateString
    End Sub
    Private Sub txt_done_date_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_done_date.TextChanged
        If IsDate(txt_done_date.Text) Then txt_done_date.Text = CDate(txt_done_date.Text).ToShortDateString
    End Sub
    Private Sub txt_margin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_margin.TextChanged
        ' Text that is not a number leaves the colours as they were.
        If Not IsNumeric(txt_margin.Text) Then Exit Sub
        ' A negative margin turns red on the normal text background. Zero or more uses the margin
        ' colour, and the background set here is left unchanged.
        If CDbl(txt_margin.Text) < 0 Then
            txt_margin.ForeColor = Color.Red
            txt_margin.BackColor = dsgn.clr_txt_bg
        Else
            txt_margin.ForeColor = dsgn.clr_txt_margin
        End If
    End Sub
    Friend Overrides Sub pct_left_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.pct_left_Click(sender, e)
        bnds_ord_listing.MovePrevious()
    End Sub
    Friend Overrides Sub pct_right_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.pct_right_Click(sender, e)
        bnds_ord_listing.MoveNext()
    End Sub
#End Region

#Region " gf : frm_orders_tabs : start "
    Private Sub bt_info_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_info.Click
        ' The customer id goes to frm_customers_cst through the shared gstr_pass_1 before it
        ' opens.
        gstr_pass_1 = Me.h_lbl_id_cust.Text
        sub_open_modal(frm_customers_cst)
    End Sub
    Private Sub bt_prch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_prch.Click
        Dim int_rows As Integer = 0
        For Each dr As System.Windows.Forms.DataGridViewRow In dgv_detail_costs.Rows
            ' Counts cost lines that have a supplier but no purchase yet. A line with purchase 0
            ' and supplier 4 counts; purchase 7 with supplier 4, or 0 with 0, does not.
            If dr.Cells("col_cst_id_prch").Value = 0 And dr.Cells("col_cst_id_supp").Value > 0 Then
                int_rows += 1
            End If
        Next
        If int_rows = 0 Then
            ' With no such line there is nothing to purchase, so a message is shown and no form
            ' opens.
            msg.sub_msg_312(gstr_appli)
        Else
            gstr_pass_1 = "id_ord"
            sub_open_modal(frm_purchases_add)
            dgv_detail_costs_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): its grid raises no DataBindingComplete once the purchase refilled its list, so the names are put again
            ' This runs after the modal purchase form closes, and uses lbl_id rather than
            ' h_lbl_id.
            frm_purchases_add.lst_orders.SelectedValue = CInt(lbl_id.Text)
        End If
    End Sub
    Private Sub bt_cntm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles h_bt_cntm.Click
        ' Nothing is stamped when the form's order table is empty.
        If ds_list.tbl_ord_frm.Rows.Count < 1 Then Exit Sub
        Dim str_msg As String = Date.Now.ToShortDateString
        ' The date is stamped only when the done date is empty or not a date, so an order already
        ' marked done keeps its date.
        If Not IsDate(txt_done_date.Text) = True Then
            Me.h_lbl_cntm.Text = str_msg
            Try
                If IsDate(h_lbl_cntm.Text) Then
                    ' A fresh copy of the orders is fetched, and the current row gets today's date
                    ' and the "d" flag. It is saved, then all four order tables are refilled so
                    ' the listing and the form show the change. A missing id leaves dr as Nothing,
                    ' and the error lands in the Catch.
                    Dim dt As ds_frm.tbl_ordDataTable = adpt_ord.GetData
                    Dim dr As ds_frm.tbl_ordRow = dt.FindByid_ord(CInt(h_lbl_id.Text))
                    dr.ord_done_date = h_lbl_cntm.Text
                    dr.ord_flt = "d"
                    bnds_ord.EndEdit()
                    adpt_ord.Update(dt)
                    adpt_ord.Fill(ds.tbl_ord)
                    adpt_ord_frm.Fill(ds_list.tbl_ord_frm)
                    adpt_ord_lst.Fill(ds_list.tbl_ord_lst)
                    adpt_ord_inv.Fill(ds_list.tbl_ord_inv)
                End If
            Catch ex As Exception
                msg.sub_msg_000("frm_orders / h_bt_cntm", Err.Description, gstr_appli)
                ' On failure, the done date and the stamped label are both cleared.
                Me.txt_done_date.Text = ""
                Me.h_lbl_cntm.Text = ""
            End Try
        End If
    End Sub
#End Region

#Region " bt : actions - start "
    Friend Overrides Sub bt_print_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_print_Click(sender, e)
        Cursor.Current = Cursors.WaitCursor
        ' Stops when the report file check fails.
        If f_check_rdlc("rpt_ord.rdlc") = "no" Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ' The report is built from the hidden id labels and txt_1; printing finishes in
        ' rpv_RenderingComplete, which also restores the cursor.
        sub_rpt_ord(rpv, Me.h_lbl_id.Text, Me.h_lbl_id_cust.Text, Me.h_lbl_id_addr.Text, Me.h_lbl_id_cont.Text, Me.txt_1.Text)
        Me.Cursor = Cursors.Default
    End Sub
    Friend Overrides Sub bt_view_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_view_Click(sender, e)
        Me.Cursor = Cursors.WaitCursor
        ' The report kind goes to frm_rpt through the shared gstr_pass_2.
        gstr_pass_2 = "ord"
        sub_open_modal(frm_rpt)
        Me.Cursor = Cursors.Default
    End Sub
#End Region

End Class
