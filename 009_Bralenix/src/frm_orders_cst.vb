''' <summary>
''' Shows the costing of one order read-only: a grid of the order's detail lines and a grid of its
''' cost lines, both filtered to the order id held in the shared gstr_pass_1, with their totals and
''' the resulting margin. Loading runs sub_start (menus, texts, hidden id columns, bindings), then
''' sub_flt to filter, then sub_calcul to total. Printing renders the report into rpv, and the
''' RenderingComplete handler shows the print dialog and re-filters. On close, frm_orders.sub_calcul
''' runs so the order list reflects any change. Data errors in the cost grid are swallowed by an
''' empty handler, so no default error dialog appears.
''' </summary>
Public Class frm_orders_cst
    'private---------------------------------------------------------------------------------
    Private Sub frm_orders_cst_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '
        frm_orders.sub_calcul()
        '
    End Sub
    '
    '------------------------------------------------------------------------------------
    'overload
    '------------------------------------------------------------------------------------
    '
    Friend Overrides Sub frm_01_mod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '
        MyBase.frm_01_mod_Load(sender, e)
        ' These three context-menu entries are hidden because nothing on this form can be edited,
        ' cancelled or validated.
        cntm_mod_cancel.Visible = False
        cntm_mod_option.Visible = False
        cntm_mod_validate.Visible = False
        '
        m_fonts.sub_fonts_orders_cst()
        ' Fonts, colors and design are applied before sub_start, which sets the texts and
        ' bindings.
        m_colors.sub_clr_orders_cst()
        m_design.sub_dsgn_orders_cst()
        '
        sub_start()
        '
        If gstr_error = "error" Then
            ' gstr_error is shared, so it is cleared before closing; otherwise the next form that
            ' checks it would also see "error".
            gstr_error = ""
            Me.Close()
            Exit Sub
        End If
        '
        rpv.RefreshReport()
        '
        sub_flt()
        '
        sub_calcul()
        '
    End Sub
    '
    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Labels and opacity are set only after the base Shown handler has run.
        MyBase.frm_01_mod_Shown(sender, e)
        '
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        '
        Me.Opacity = 100
    End Sub
    '
    '------------------------------------------------------------------------------------
    'events
    '------------------------------------------------------------------------------------
    'ui
    Private Sub rpv_RenderingComplete(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rpv.RenderingComplete
        ' Runs once the report started by bt_print_Click has rendered. After the print dialog, the
        ' viewer's data sources are cleared and it is reset, then sub_flt reapplies the order
        ' filters and combo names. The cursor goes back to the default set before printing.
        rpv.PrintDialog()
        rpv.LocalReport.DataSources.Clear()
        rpv.Reset()
        sub_flt()
        Windows.Forms.Cursor.Current = Cursors.Default
    End Sub
    '
    Private Sub txt_date_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_date.TextChanged
        ' Any text that parses as a date is rewritten in short date form, so a pasted "2/3/2024
        ' 14:00" keeps only its date part.
        If IsDate(txt_date.Text) Then txt_date.Text = CDate(txt_date.Text).ToShortDateString
    End Sub
    '
    Private Sub txt_due_date_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_due_date.TextChanged
        If IsDate(txt_due_date.Text) Then txt_due_date.Text = CDate(txt_due_date.Text).ToShortDateString
    End Sub
    '
    Private Sub txt_done_date_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_done_date.TextChanged
        If IsDate(txt_done_date.Text) Then txt_done_date.Text = CDate(txt_done_date.Text).ToShortDateString
    End Sub
    '
    Private Sub txt_margin_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_margin.TextChanged
        ' Non-numeric text leaves the colors as they are. Below zero the text turns red (e.g.
        ' -150.00), while zero or above uses the design's margin color.
        If Not IsNumeric(txt_margin.Text) Then
        ElseIf CDbl(txt_margin.Text) < 0 Then
            txt_margin.ForeColor = Color.Red
            txt_margin.BackColor = dsgn.clr_txt_bg
        Else
            txt_margin.ForeColor = dsgn.clr_txt_margin
        End If
    End Sub
    '
    Friend Overrides Sub bt_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_print_Click(sender, e)
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        '
        If f_check_rdlc("rpt_ord.rdlc") = "no" Then
        Else
            Me.Cursor = Cursors.WaitCursor
            ' The report is built from the hidden ids of the order, customer, address and contact,
            ' plus the text of txt_1.
            sub_rpt_ord(Me.rpv, h_lbl_id.Text, h_lbl_id_cust.Text, h_lbl_id_addr.Text, h_lbl_id_cont.Text, txt_1.Text)
            Me.Cursor = Cursors.Default
        End If
    End Sub
    '
    Friend Overrides Sub bt_view_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_view_Click(sender, e)
        '
        Me.Cursor = Cursors.WaitCursor
        ' This shared value is set before frm_rpt opens modally.
        gstr_pass_2 = "ord"
        sub_open_modal(frm_rpt)
        Me.Cursor = Cursors.Default
    End Sub
    '
    Friend Overrides Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_close_Click(sender, e)
        '
        Me.Close()
    End Sub
    '
    'dgv
    Private Sub dgv_detail_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_detail.DataBindingComplete
        '
        For Each r As DataGridViewRow In dgv_detail.Rows
            '
            If r.Cells("col_id_cat").Value >= 0 Then r.Cells("col_cat_lst").Value = fnc.f_dgv_cbx(r.Cells("col_cat_lst"), r.Cells("col_id_cat").Value)
            '
            If r.Cells("col_id_lng_s").Value >= 0 Then r.Cells("col_lng_s_lst").Value = fnc.f_dgv_cbx(r.Cells("col_lng_s_lst"), r.Cells("col_id_lng_s").Value)
            ' Puts the name of each hidden id into its combo column so the cell shows the matching
            ' list entry. A negative id leaves the combo cell empty.
            If r.Cells("col_id_lng_t").Value >= 0 Then r.Cells("col_lng_t_lst").Value = fnc.f_dgv_cbx(r.Cells("col_lng_t_lst"), r.Cells("col_id_lng_t").Value)
            '
        Next
        '
    End Sub
    '
    Private Sub dgv_detail_costs_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_detail_costs.DataBindingComplete
        '
        For Each r As DataGridViewRow In dgv_detail_costs.Rows
            '
            If r.Cells("col_cst_id_supp").Value >= 0 Then r.Cells("col_cst_supp_lst").Value = fnc.f_dgv_cbx(r.Cells("col_cst_supp_lst"), r.Cells("col_cst_id_supp").Value)
            ' Same id-to-name mapping as the detail grid, applied to the supplier, category and
            ' both language columns of the cost lines.
            If r.Cells("col_cst_id_cat").Value >= 0 Then r.Cells("col_cst_cat_lst").Value = fnc.f_dgv_cbx(r.Cells("col_cst_cat_lst"), r.Cells("col_cst_id_cat").Value)
            '
            If r.Cells("col_cst_id_lng_s").Value >= 0 Then r.Cells("col_cst_lng_s_lst").Value = fnc.f_dgv_cbx(r.Cells("col_cst_lng_s_lst"), r.Cells("col_cst_id_lng_s").Value)
            If r.Cells("col_cst_id_lng_t").Value >= 0 Then r.Cells("col_cst_lng_t_lst").Value = fnc.f_dgv_cbx(r.Cells("col_cst_lng_t_lst"), r.Cells("col_cst_id_lng_t").Value)
            '
        Next
        '
    End Sub
    '
    Private Sub dgv_detail_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_detail.CellEnter
        ' Clearing the selection on every cell enter and repaint keeps both grids free of
        ' highlighted rows, so they read as display-only.
        dgv_detail.ClearSelection()
    End Sub
    '
    Private Sub dgv_detail_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_detail.Paint
        dgv_detail.ClearSelection()
    End Sub
    '
    Private Sub dgv_detail_costs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgv_detail_costs.Click
        dgv_detail_costs.ClearSelection()
    End Sub
    '
    Private Sub dgv_detail_costs_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_detail_costs.Paint
        dgv_detail_costs.ClearSelection()
    End Sub
    '
    'sub, fnc-----------------------------------------------------------------------------
    'init, start, load, form
    Private Sub sub_start()
        '
        fnc.sub_start_contextmenu(Me, cntm_mod)
        ' Shared form and menu setup runs before the language texts and before the id columns are
        ' hidden.
        fnc.sub_start_frm(Me)
        m_lng.sub_txt_orders_cst()
        '
        With Me
            ' These id columns are still read by the DataBindingComplete handlers and the report,
            ' so they are only hidden, never removed.
            .col_id_dtl.Visible = False
            .col_id_ord.Visible = False
            .col_id_inv.Visible = False
            .col_id_est.Visible = False
            .col_id_cat.Visible = False
            .col_id_lng_s.Visible = False
            .col_id_lng_t.Visible = False
            .col_cst_id_dtl.Visible = False
            .col_cst_id_ord.Visible = False
            .col_cst_id_prch.Visible = False
            .col_cst_id_supp.Visible = False
            .col_cst_id_cat.Visible = False
            .col_cst_id_lng_s.Visible = False
            .col_cst_id_lng_t.Visible = False
        End With
        '
        m_bnd.sub_bnd_ord_cst()
        '
    End Sub

    ''' <summary>
    ''' Any failure, such as gstr_pass_1 not converting to an integer in CInt, shows a message and
    ''' closes the form.
    ''' </summary>
    Private Sub sub_flt()
        Try
            '
            bnds_ord_frm.Filter = "[id_ord] = '" & CInt(gstr_pass_1) & "'"
            ' The integer is wrapped in quotes, so with gstr_pass_1 = "42" each filter reads
            ' [id_ord] = '42'.
            bnds_dtl.Filter = "[id_ord] = '" & CInt(gstr_pass_1) & "'"
            bnds_dtl_cst.Filter = "[id_ord] = '" & CInt(gstr_pass_1) & "'"
            dgv_detail_DataBindingComplete(Nothing, Nothing) : dgv_detail_costs_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): its grids raise no DataBindingComplete for a list refiltered
            lbl_subtitle.Text = txt_1.Text
            ' Pads the id to four digits, so "42" shows as "0042"; longer ids are left unchanged.
            lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0"c)
            '
        Catch ex As Exception
            msg.sub_msg_000("frm_orders_cst / sub_flt", Err.Description, gstr_appli)
            Me.Close()
        End Try
    End Sub
    '
    Private Sub sub_calcul()
        'calcul total cost
        Dim dbl_calcul As Double
        Dim idx As Integer
        Dim str_number As String
        '
        Try
            'frais
            If dgv_detail.Rows.Count > 0 Then
                ' The column is found by name so that its position in the grid does not matter.
                idx = dgv_detail.Columns("col_total").Index
                str_number = fnc.f_dgv_sum_column(dgv_detail, idx)
                If IsNumeric(str_number) Then
                    lbl_detail_total.Text = FormatNumber(str_number, 2)
                Else
                    ' A non-numeric return is shown as the message text. Exit Sub then leaves the
                    ' cost total, txt_totalht, txt_costs and the margin as they were.
                    msg.sub_msg_000("jrmfnc / f_dgv_sum_column", str_number, gstr_appli)
                    lbl_detail_total.Text = FormatNumber("0", 2)
                    Exit Sub
                End If
            Else
                ' An empty grid counts as 0.00 rather than being summed.
                lbl_detail_total.Text = FormatNumber("0", 2)
            End If
            'couts
            If dgv_detail_costs.Rows.Count > 0 Then
                idx = dgv_detail_costs.Columns("col_cst_total").Index
                str_number = fnc.f_dgv_sum_column(dgv_detail_costs, idx)
                If IsNumeric(str_number) Then
                    lbl_detail_costs_total.Text = FormatNumber(str_number, 2)
                Else
                    msg.sub_msg_000("jrmfnc / f_dgv_sum_column", str_number, gstr_appli)
                    lbl_detail_costs_total.Text = FormatNumber("0", 2)
                    Exit Sub
                End If
            Else
                lbl_detail_costs_total.Text = FormatNumber("0", 2)
            End If
            'verifie sum
            If IsNumeric(lbl_detail_total.Text) Then
                ' Totals are copied from the labels only if they still read as numbers, otherwise
                ' 0.00 is used, so the margin step below always has numbers to work with.
                txt_totalht.Text = FormatNumber(lbl_detail_total.Text, 2)
            Else
                txt_totalht.Text = FormatNumber("0", 2)
            End If
            If IsNumeric(lbl_detail_costs_total.Text) Then
                txt_costs.Text = FormatNumber(lbl_detail_costs_total.Text, 2)
            Else
                txt_costs.Text = FormatNumber("0", 2)
            End If
            'calcul margin
            If Not IsNumeric(txt_totalht.Text) Or Not IsNumeric(txt_costs.Text) Then
                Exit Sub
            Else
                dbl_calcul = 0
                ' With 1,250.00 in txt_totalht and 400.50 in txt_costs, the margin is 849.50. With
                ' 300.00 and 450.00 it is -150.00.
                dbl_calcul = CDbl(txt_totalht.Text) - CDbl(txt_costs.Text)
                ' Writing the N2 text raises txt_margin_TextChanged, which colors a negative
                ' result red.
                txt_margin.Text = dbl_calcul.ToString("N2")
            End If
        Catch ex As Exception
            ' Any exception during totalling shows its description and closes the form.
            msg.sub_msg_000("frm_orders_cst / sub_calcul", Err.Description, gstr_appli)
            Me.Close()
        End Try
        '
    End Sub
    '-----------
    Private Sub dgv_detail_costs_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv_detail_costs.DataError
    End Sub
End Class
