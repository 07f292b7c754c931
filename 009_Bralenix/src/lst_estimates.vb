''' <summary>
''' Lists the estimates of the year held in gstr_year in dgv_list, which is bound through
''' bnds_est_lst, and narrows them by the customer chosen in lst_selection and by three radio
''' buttons: all estimates, those whose id_ord is not '0', and those whose id_ord is '0'. Load
''' styles the form and runs sub_start, which binds the data, then applies the year filter. Shown
''' fills the total and the date text. Every filter change follows the same path: it rebuilds the
''' filter string, refreshes lbl_counter, stores the radio text in gstr_pass_3, then re-runs
''' sub_calcul and sub_dgv_shown. Double-click passes the row id in gstr_pass_1 to a modal detail
''' form.
''' </summary>
Public Class lst_estimates

#Region "form_variables"

    ''' <summary>
    ''' Trimmed customer name from the last selection, with each ' doubled. The radio handlers reuse
    ''' it, so it must be set before any customer filter is built.
    ''' </summary>
    Private flt_cust As String = ""

#End Region

#Region "form_load"

    Private Sub lst_estimates_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    Friend Overrides Sub frm_01_mod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Load(sender, e)

        '### context menu
        Me.ContextMenuStrip = cntm_mod
        ' Only the module menu itself is kept; these three items are hidden for this list.
        cntm_mod_option.Visible = False
        cntm_mod_cancel.Visible = False
        cntm_mod_validate.Visible = False
        '### fonts
        m_fonts.sub_fonts_estimates_lst()
        '### colors
        m_colors.sub_clr_estimates_lst()
        '### design
        m_design.sub_dsgn_estimates_lst()
        '### start
        sub_start()

        ' If the start-up steps left gstr_error as "error", it is reset before closing so that the
        ' shared flag does not carry over to the next form.
        If gstr_error = "error" Then
            gstr_error = ""
            Me.Close()
            Exit Sub
        End If

        rpv.RefreshReport()
        sub_flt()
        lst_selection.Text = ""
        ' Mono (a host fault) keeps the first customer selected behind the empty text: choosing it would change nothing.
        ' The first -1 moves the shared customer list, left on the customer last shown or added, to its first row, which
        ' the box then takes: the second clears it.
        lst_selection.SelectedIndex = -1 : lst_selection.SelectedIndex = -1
        rb_list_1.Checked = True

    End Sub

    ''' <summary>
    ''' The grid is already filtered by load, so the total and the dates are computed here on the
    ''' rows the user first sees.
    ''' </summary>
    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)

        '# display total
        sub_calcul()
        sub_dgv_shown()

        lst_selection.Visible = True
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        Me.Opacity = 100

    End Sub

#End Region

#Region "report_viewer"

    ''' <summary>
    ''' Runs after sub_rpt_est_lst has rendered the report into rpv. It opens the print dialog, then
    ''' clears the data sources and resets the viewer so the next print starts from an empty report.
    ''' </summary>
    Private Sub rpv_RenderingComplete(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rpv.RenderingComplete
        rpv.PrintDialog()
        If DialogResult.OK Then
            rpv.LocalReport.DataSources.Clear()
            rpv.Reset()
            Cursor.Current = Cursors.Default
            Exit Sub
        Else
            Exit Sub
        End If
    End Sub

#End Region

#Region "filter"

    ''' <summary>
    ''' Despite its name, this runs on SelectedValueChanged. An empty selection means all customers
    ''' of the year.
    ''' </summary>
    Friend Overrides Sub lst_selection_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_selection.SelectedValueChanged ' Mono raises no TextChanged on the first choice
        MyBase.lst_selection_TextChanged(sender, e)

        If lst_selection.Text = "" Then
            bnds_est_lst.Filter = "[est_year] = '" & gstr_year & "'"
        Else
            ' Doubling quotes keeps a name like O'Neil inside the filter literal as 'O''Neil', so
            ' it cannot end the string early.
            flt_cust = Trim(lst_selection.Text).Replace("'", "''")
            bnds_est_lst.Filter = "[est_year] = '" & gstr_year & "' AND [est_cust] = '" & flt_cust & "'"
        End If
        ' This forces the "all" mode after every customer change. rb_list_1 rebuilds the same
        ' filter and recounts, so switching from customer A to customer B while rb_list_3 was
        ' active shows all of B's estimates.
        rb_list_1.PerformClick()

    End Sub

#End Region

#Region "buttons_ribbon"

    Friend Overrides Sub bt_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_print_Click(sender, e)

        ' Any answer from f_check_rdlc other than "no" goes on to render the report.
        Select Case f_check_rdlc("rpt_est_lst.rdlc")
            Case Is = "no"
                Exit Sub
            Case Else
                Cursor = Cursors.WaitCursor
                sub_rpt_est_lst(rpv)
                Cursor = Cursors.Default
        End Select

    End Sub

    Friend Overrides Sub bt_view_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_view_Click(sender, e)

        '#### verif
        gstr_pass_2 = "est_lst"

        Cursor = Cursors.WaitCursor
        sub_open_modal(frm_rpt_lst)
        Cursor = Cursors.Default

    End Sub

    Friend Overrides Sub rb_list_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.rb_list_1_Click(sender, e)

        If lst_selection.Text = "" Then
            bnds_est_lst.Filter = "[est_year] = '" & gstr_year & "'"
        Else
            bnds_est_lst.Filter = "[est_year] = '" & gstr_year & "' AND [est_cust] = '" & flt_cust & "'"
        End If

        ' Counted after the filter is set, so the figure matches the visible rows.
        lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)
        gstr_pass_3 = rb_list_1.Text

        sub_calcul()
        sub_dgv_shown()

    End Sub

    Friend Overrides Sub rb_list_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.rb_list_2_Click(sender, e)

        If lst_selection.Text = "" Then
            ' Keeps rows whose id_ord text differs from '0'. rb_list_3 keeps exactly the
            ' complement among rows that have a value.
            bnds_est_lst.Filter = "[est_year] = '" & gstr_year & "' AND [id_ord] Not = '0'"
        Else
            bnds_est_lst.Filter = "[est_year] = '" & gstr_year & "' AND [est_cust] = '" & flt_cust & "' AND [id_ord] Not = '0'"
        End If
        lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)
        gstr_pass_3 = rb_list_2.Text

        sub_calcul()
        sub_dgv_shown()

    End Sub

    Friend Overrides Sub rb_list_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.rb_list_3_Click(sender, e)

        If lst_selection.Text = "" Then
            bnds_est_lst.Filter = "[est_year] = '" & gstr_year & "' AND [id_ord] = '0'"
        Else
            bnds_est_lst.Filter = "[est_year] = '" & gstr_year & "' AND [est_cust] = '" & flt_cust & "' AND [id_ord] = '0'"
        End If
        lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)
        gstr_pass_3 = rb_list_3.Text

        sub_calcul()
        sub_dgv_shown()

    End Sub

    Friend Overrides Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_close_Click(sender, e)
        Me.Close()
    End Sub

#End Region

#Region "datagrid"

    Private Sub dgv_list_DataBindingComplete(sender As Object, e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_list.DataBindingComplete
    End Sub

    Private Sub dgv_list_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_list.CellEnter
        dgv_list.ClearSelection()
    End Sub

    Private Sub dgv_list_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles dgv_list.Paint
        dgv_list.ClearSelection()
    End Sub

    Private Sub dgv_list_DoubleClick(sender As Object, e As System.EventArgs) Handles dgv_list.DoubleClick
        If dgv_list.CurrentRow Is Nothing Then Exit Sub
        ' The id column is hidden in sub_start but still holds the value read here.
        gstr_pass_1 = dgv_list.CurrentRow.Cells("dgv_list_col_id").Value.ToString
        sub_open_modal(frm_estimates_cst)
        dgv_list.ClearSelection()
    End Sub

    Private Sub dgv_list_ColumnHeaderMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_list.ColumnHeaderMouseClick
        '### Define Data Property Name
        Dim str_dpn As String = dgv_list.Columns(e.ColumnIndex).DataPropertyName
        ' This copies the grid's sort onto the table's DefaultView. When the grid is unsorted
        ' (SortOrder None), the view's sort is left unchanged.
        If dgv_list.SortOrder = Windows.Forms.SortOrder.Descending Then
            ds_list.tbl_est_lst.DefaultView.Sort = str_dpn + " DESC"
        ElseIf dgv_list.SortOrder = Windows.Forms.SortOrder.Ascending Then
            ds_list.tbl_est_lst.DefaultView.Sort = str_dpn + " ASC"
        End If
    End Sub

#End Region

#Region "subs"

    Private Sub sub_start()

        '### start other
        fnc.sub_start_contextmenu(Me, cntm_mod)
        '### start
        fnc.sub_start_frm(Me)
        '### language
        m_lng.sub_txt_estimates_lst()
        dgv_list_col_id.Visible = False
        '### bnds
        sub_bnd_est_lst()

    End Sub

    Private Sub sub_flt()

        Try
            bnds_est_lst.Filter = "[est_year] = '" & gstr_year & "'"
            lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)
        Catch ex As Exception
            msg.sub_msg_000("lst_estimates / sub_flt", Err.Description, gstr_appli)
        End Try

    End Sub

    ''' <summary>
    ''' Sums column 6 over the rows currently in the grid, so it follows the active filter. For
    ''' example, 1200.5 and 300 give 1500.5, shown with N2 as 1,500.50 in cultures that group with
    ''' commas. An empty grid shows 0.00.
    ''' </summary>
    Private Sub sub_calcul()

        Dim dbl_ttl As Double
        For ii As Integer = 0 To dgv_list.Rows.Count - 1
            dbl_ttl += dgv_list.Rows(ii).Cells("dgv_list_col_6").Value
        Next
        lbl_total_txt.Text = dbl_ttl.ToString("N2")

    End Sub

    ''' <summary>
    ''' Rewrites each date cell as short-date text. Cells that do not parse as a date are left
    ''' untouched. Because the result still parses as a date, running this again after each filter
    ''' change just reformats it.
    ''' </summary>
    Private Sub sub_dgv_shown()

        Dim dgv_row As DataGridViewRow
        Dim str_date As DateTime
        For Each dgv_row In dgv_list.Rows
            If IsDate(dgv_row.Cells("dgv_list_col_2").Value) Then
                str_date = dgv_row.Cells("dgv_list_col_2").Value
                dgv_row.Cells("dgv_list_col_2").Value = str_date.ToShortDateString
            End If
        Next

    End Sub

#End Region

End Class
