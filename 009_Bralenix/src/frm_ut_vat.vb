''' <summary>
''' Shows the VAT declarations for one chosen year in a grid, switching between a monthly and a
''' quarterly binding source, and offers printing and preview. Load adds print and preview items to
''' the context menu, applies fonts, colours and design, then sets the texts and bindings. Shown
''' selects the quarterly view, filters both sources by the listed year, computes the tax column and
''' only then reveals the grid and titles. A year change reapplies the filter and recomputes the tax
''' column the same way.
''' </summary>
Public Class frm_ut_vat

    Friend Overrides Sub frm_01_cfg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_cfg_Load(sender, e)
        Dim cntm_cfg_print As New ToolStripMenuItem
        Dim cntm_cfg_preview As New ToolStripMenuItem
        cntm_cfg_print.Name = "cntm_cfg_print"
        cntm_cfg_print.Text = lng.str_bt_print
        cntm_cfg_preview.Name = "cntm_cfg_preview"
        cntm_cfg_preview.Text = lng.str_bt_preview
        cntm_cfg.Items.Add(New System.Windows.Forms.ToolStripSeparator)
        cntm_cfg.Items.Add(cntm_cfg_print)
        cntm_cfg.Items.Add(cntm_cfg_preview)
        ' The new menu items reuse the button handlers, so the menu and the buttons print and
        ' preview identically.
        AddHandler cntm_cfg_print.Click, AddressOf bt_print_Click
        AddHandler cntm_cfg_preview.Click, AddressOf bt_preview_Click
        m_fonts.sub_fonts_ut_vat()
        m_colors.sub_clr_ut_vat()
        m_design.sub_dsgn_ut_vat()
        ' Texts and bindings are set here, before the form is shown, so they are in place when
        ' Shown filters the sources and chooses the grid's data source.
        sub_start()
        rpv.RefreshReport()
    End Sub

    Friend Overrides Sub frm_01_cfg_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_cfg_Shown(sender, e)
        fnc.sub_cntm_cfg("close", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
        rb_quartly.Checked = True
        ' Setting Checked alone does not raise Click, so PerformClick is needed to run
        ' rb_quartly_Click and bind the grid to the quarterly source.
        rb_quartly.PerformClick()
        ' Both sources get the same filter so that switching between month and quarter keeps the
        ' chosen year; with year 2023 the filter is vat_year LIKE '2023', an exact match because
        ' it has no wildcard.
        m_bnd.bnds_vat_dclr_q.Filter = "vat_year LIKE '" & lst_year.Text & "'"
        m_bnd.bnds_vat_dclr_m.Filter = "vat_year LIKE '" & lst_year.Text & "'"
        ' Mono (a host fault): a filter change rebuilds the grid rows without DataBindingComplete,
        ' so the tax column is computed here.
        dgv_list_DataBindingComplete(dgv_list, Nothing)
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        dgv_list.Visible = True
        Me.Opacity = 100
    End Sub

    Private Sub rpv_RenderingComplete(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rpv.RenderingComplete
        ' Runs after the viewer finishes rendering the report built in bt_print_Click, opening the
        ' print dialog before the viewer is cleared and reset for the next report.
        rpv.PrintDialog()
        If (True) Then
            rpv.LocalReport.DataSources.Clear()
            rpv.Reset()
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End If
    End Sub

    Private Sub lst_year_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_year.SelectionChangeCommitted
        m_bnd.bnds_vat_dclr_q.Filter = "vat_year LIKE '" & lst_year.Text & "'"
        m_bnd.bnds_vat_dclr_m.Filter = "vat_year LIKE '" & lst_year.Text & "'"
        ' Recomputes the tax column for the newly filtered rows, as Shown does on first display.
        dgv_list_DataBindingComplete(dgv_list, Nothing)
    End Sub

    Private Sub rb_month_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_month.Click
        If (rb_month.Checked = True) Then
            dgv_list.DataSource = m_bnd.bnds_vat_dclr_m
        End If
    End Sub

    Private Sub rb_quartly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_quartly.Click
        If (rb_quartly.Checked = True) Then
            dgv_list.DataSource = m_bnd.bnds_vat_dclr_q
        End If
    End Sub

    Private Sub bt_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_print.Click
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' Stops before any report work when the report check returns "no".
        If (m_rpts.f_check_rdlc("rpt_vat.rdlc") = "no") Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim str_vat As String = ""
        If (rb_month.Checked = True) Then
            str_vat = "m"
        Else
            str_vat = "q"
        End If
        m_rpts.sub_rpt_vat(rpv, str_vat, lst_year.Text)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub bt_preview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_preview.Click
        Me.Cursor = Cursors.WaitCursor
        If (rb_month.Checked = True) Then
            ' The period and the report kind reach the preview form through shared variables, so
            ' they must be set before it opens.
            gstr_pass_3 = "m"
        Else
            gstr_pass_3 = "q"
        End If
        gstr_pass_2 = "vat"
        m_functions.sub_open_modal(My.Forms.frm_rpt)
        Me.Cursor = Cursors.Default
    End Sub

    Friend Overrides Sub dgv_list_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)
        MyBase.dgv_list_DataBindingComplete(sender, e)
        For Each dgv_row As DataGridViewRow In dgv_list.Rows
            ' Tax is column 3 times column 2 divided by 100; for example, 20 and 150 give 30.
            dgv_row.Cells("dgv_list_col_4").Value = (dgv_row.Cells("dgv_list_col_3").Value * dgv_row.Cells("dgv_list_col_2").Value) / 100
        Next
        fnc.sub_cell_clr(dgv_list, "dgv_list_col_1", dsgn.clr_dgv_row_1, dsgn.clr_dgv_row_2)
    End Sub

    Friend Overrides Sub dgv_list_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        MyBase.dgv_list_CellEnter(sender, e)
        ' Clearing the selection on every cell entry and every paint keeps the grid from showing a
        ' highlighted selection.
        dgv_list.ClearSelection()
    End Sub

    Friend Overrides Sub dgv_list_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.dgv_list_Paint(sender, e)
        dgv_list.ClearSelection()
    End Sub

    Private Sub sub_start()
        fnc.sub_start_contextmenu(Me, cntm_cfg)
        fnc.sub_start_frm(Me)
        m_lng.sub_txt_ut_vat()
        m_bnd.sub_bnd_ut_vat()
    End Sub
End Class
