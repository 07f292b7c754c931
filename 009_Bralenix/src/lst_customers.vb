''' <summary>
''' Shows the customer list in a grid, built on an inherited base form whose load, shown,
''' radio-button and button handlers each run the base version first. Load applies fonts, colors and
''' layout, then sub_start binds the customer table; the form closes at once if the shared error
''' flag gstr_error was set during that work. Three radio options filter bnds_cust_lst by cust_reg,
''' refresh the distinct-customer counter and row colors, and store the chosen option's text in
''' gstr_pass_3 for the report. Other forms get their input through shared globals set just before
''' they open: gstr_pass_2 for the report-list form and gstr_pass_1, holding the clicked row's id,
''' for the customer form.
''' </summary>
Public Class lst_customers
    '=====================================================================
    Friend Overrides Sub frm_01_mod_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The base load runs first so the inherited controls, context menu and helpers exist
        ' before this form hides, styles or binds them.
        MyBase.frm_01_mod_Load(sender, e)

        '==============================================
        '= clr: error contextmenu options             =
        '==============================================
        '===== contextmenu
        Me.ContextMenuStrip = cntm_mod

        '===== menu_items Visible
        cntm_mod_option.Visible = False
        ' Hides the cancel and validate menu items, along with the option item above, so cntm_mod
        ' shows none of the three on this list.
        cntm_mod_cancel.Visible = False
        cntm_mod_validate.Visible = False

        '=====================================================================
        '= DESIGN ( FONT - COLORS - HEIGHT & WIDTHS)
        '=====================================================================
        '===== font load
        sub_fonts_customers_lst()

        '===== clr
        sub_clr_customers_lst()

        '===== dsgn
        sub_dsgn_customers_lst()

        '=====================================================================
        '= VARIOUS
        '=====================================================================
        sub_start()

        '=====================================================================
        '= ERRORS FOR LOADING & SHOWING FORM
        '= clr: reinitialize error variable after any use
        '=====================================================================
        '===== if errors, close
        If gstr_error = "error" Then gstr_error = "" : Me.Close() : Exit Sub

        '===== report viewer
        rpv.RefreshReport()      'nothing in the first place

        '===== first list
        Me.rb_list_1.Checked = True
        ' Setting Checked in code does not raise the radio button's Click event, so the counter
        ' and row colors are computed here directly. The counter is given the table and the
        ' id_cust column rather than the grid, so a customer spread over three rows counts once.
        ' Row colors alternate between the two design colors, keyed on column dgv_list_col_1.
        Me.lbl_counter.Text = fnc.f_dgv_distinct_rows_nb(ds_list.tbl_cust_lst, "id_cust").ToString
        fnc.sub_cell_clr(Me.dgv_list, "dgv_list_col_1", dsgn.clr_dgv_row_1, dsgn.clr_dgv_row_2)  'rows clr

    End Sub
    '=====================================================================
    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Unlike the Checked assignment in load, PerformClick raises Click, so rb_list_1_Click
        ' runs in full here and sets gstr_pass_3 before the user can print.
        MyBase.frm_01_mod_Shown(sender, e)

        '=====================================================================
        '= SELECT TEST INITIATE FORM
        '=====================================================================
        Me.rb_list_1.PerformClick()

        '=====================================================================
        '= TITLES
        '=====================================================================
        '===== Make Subtitles Appear (Main forms only)
        lbl_title.Visible = True
        ' The titles appear only after the first list is selected. The later Opacity of 100 is
        ' clamped to 1 by the form, making it fully opaque.
        lbl_subtitle.Visible = True

        '=====================================================================
        '= FORM TRANSPARENCY
        '=====================================================================
        'RESTORE TRANSPARENCY
        Me.Opacity = 100

    End Sub
    '=====================================================================
    Private Sub rpv_RenderingComplete(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rpv.RenderingComplete

        '===== PRINT
        rpv.PrintDialog()

        ' Runs after the viewer finishes rendering, so the print dialog opens once the report
        ' built by sub_rpt_cust_lst is ready. Afterwards the data sources are cleared and the
        ' viewer is reset, so the next print starts from an empty viewer. The cursor is restored
        ' here because the print button has already set it back before rendering ends.
        If True Then

            '===== clear report datasource
            rpv.LocalReport.DataSources.Clear()
            rpv.Reset()

            '===== rest cursor
            Cursor.Current = Cursors.Default

        End If

    End Sub

    ' --------------------------------------------------------
    ' rb
    ' --------------------------------------------------------
    Friend Overrides Sub rb_list_1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The three radio handlers differ only in the filter they set and in which button's text
        ' goes to gstr_pass_3. An empty filter shows every row of the table.
        MyBase.rb_list_1_Click(sender, e)

        ' - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - 
        ' - bnds
        ' - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - 
        '===== f_dgv_distinct_rows_nb counts distinct id rows
        bnds_cust_lst.Filter = ""
        ' The counter and colors are recomputed after each filter change because the visible rows
        ' change.
        Me.lbl_counter.Text = fnc.f_dgv_distinct_rows_nb(ds_list.tbl_cust_lst, "id_cust").ToString
        fnc.sub_cell_clr(Me.dgv_list, "dgv_list_col_1", dsgn.clr_dgv_row_1, dsgn.clr_dgv_row_2)  'rows clr

        '===== variable for report
        gstr_pass_3 = rb_list_1.Text

    End Sub
    '=====================================================================
    Friend Overrides Sub rb_list_2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.rb_list_2_Click(sender, e)

        ' - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - 
        ' - bnds
        ' - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - 
        bnds_cust_lst.Filter = "[cust_reg] = 'y'"
        ' Only rows whose cust_reg is exactly 'y' pass. Rows with any other value, or with no
        ' value, appear in neither this list nor list 3, only in list 1.
        Me.lbl_counter.Text = fnc.f_dgv_distinct_rows_nb(ds_list.tbl_cust_lst, "id_cust").ToString
        fnc.sub_cell_clr(Me.dgv_list, "dgv_list_col_1", dsgn.clr_dgv_row_1, dsgn.clr_dgv_row_2)  'rows clr

        '===== variable for report
        gstr_pass_3 = rb_list_2.Text

    End Sub
    '=====================================================================
    Friend Overrides Sub rb_list_3_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.rb_list_3_Click(sender, e)

        ' - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - 
        ' - bnds
        ' - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - 
        bnds_cust_lst.Filter = "[cust_reg] = 'n'"
        ' The 'n' filter mirrors list 2, so lists 2 and 3 together cover only rows marked 'y' or
        ' 'n'.
        Me.lbl_counter.Text = fnc.f_dgv_distinct_rows_nb(ds_list.tbl_cust_lst, "id_cust").ToString
        fnc.sub_cell_clr(Me.dgv_list, "dgv_list_col_1", dsgn.clr_dgv_row_1, dsgn.clr_dgv_row_2)  'rows clr

        '===== variable for report
        gstr_pass_3 = rb_list_3.Text

    End Sub
    '=====================================================================
    ' bt
    '=====================================================================
    '===== bt_print_Click
    '=====================================================================
    Friend Overrides Sub bt_print_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The report file check returns "no" to abort, so a failed check leaves the cursor and the
        ' viewer untouched.
        MyBase.bt_print_Click(sender, e)

        '===== check report
        If f_check_rdlc("rpt_cust_lst.rdlc") = "no" Then : Exit Sub : End If

        '===== set and launch print
        Me.Cursor = Cursors.WaitCursor
        ' sub_rpt_cust_lst loads the report into rpv. The print dialog itself opens later, from
        ' rpv_RenderingComplete.
        sub_rpt_cust_lst(rpv)
        Me.Cursor = Cursors.Default

    End Sub
    '=====================================================================
    '===== bt_view_Click
    '=====================================================================
    Friend Overrides Sub bt_view_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_view_Click(sender, e)

        '===== usgn_rpt_lst from other src
        gstr_pass_2 = "cust_lst"
        ' gstr_pass_2 must be set before sub_open_modal, because it tells frm_rpt_lst which list
        ' it was opened from.
        Me.Cursor = Cursors.WaitCursor
        sub_open_modal(frm_rpt_lst)
        Me.Cursor = Cursors.Default

    End Sub
    '=====================================================================
    '===== bt_close_Click
    '=====================================================================
    Friend Overrides Sub bt_close_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The base handler runs before the form closes.
        MyBase.bt_close_Click(sender, e)

        '===== close
        Me.Close()

    End Sub
    '=====================================================================
    ' dgv
    '=====================================================================
    '===== grid remove selection at start
    Private Sub dgv_list_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_list.CellEnter
        ' CellEnter and Paint both clear the selection, so the grid never keeps a highlighted row;
        ' Paint fires on every repaint, dropping any selection a click makes. CurrentRow is not
        ' changed by ClearSelection, so the double-click handler can still read the clicked row.
        dgv_list.ClearSelection()
    End Sub
    Private Sub dgv_list_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_list.Paint
        dgv_list.ClearSelection()
    End Sub
    '=====================================================================
    '===== grid cell rows colors on sort
    Private Sub dgv_list_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_list.Sorted
        ' Sorting moves rows, so colors tied to row position must be reapplied after each sort.
        fnc.sub_cell_clr(dgv_list, "dgv_list_col_1", dsgn.clr_dgv_row_1, dsgn.clr_dgv_row_2)
    End Sub
    '=====================================================================
    '===== dgv und
    '=====================================================================
    Private Sub dgv_list_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_list.DoubleClick

        '===== variable for source form identification
        If dgv_list.CurrentRow Is Nothing Then Exit Sub
        ' An empty grid has no CurrentRow, so the handler exits. Otherwise the id cell is passed
        ' as text through gstr_pass_1, which must be set before frm_customers_cst opens.
        gstr_pass_1 = dgv_list.CurrentRow.Cells("dgv_list_col_id").Value.ToString

        '===== usgn_und
        sub_open_modal(frm_customers_cst)

        ' - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - 
        ' - dgv
        ' - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - 
        '===== deselect all default selected rows
        dgv_list.ClearSelection()

    End Sub
    '=====================================================================
    '= dgv SORT COLUMNS THROUGH CLICK COLUMN HEADER
    '=====================================================================
    Private Sub dgv_list_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_list.ColumnHeaderMouseClick

        '===== get property name from databound data
        Dim str_propertyname As String = dgv_list.Columns(e.ColumnIndex).DataPropertyName

        ' The grid's current sort direction is copied onto the table's default view, so a
        ' DataPropertyName of id_cust sorted descending gives "id_cust DESC". When the grid
        ' reports no sort order, neither branch runs and the view's sort is left as it was.
        If dgv_list.SortOrder = Windows.Forms.SortOrder.Descending Then

            '===== sort dgv (dataview)
            ds_list.tbl_cust_lst.DefaultView.Sort = str_propertyname & " DESC"

            '===== switch colors rows
            fnc.sub_cell_clr(dgv_list, "dgv_list_col_1", dsgn.clr_dgv_row_1, dsgn.clr_dgv_row_2)  'rows clr

        ElseIf dgv_list.SortOrder = Windows.Forms.SortOrder.Ascending Then

            '===== sort dgv (dataview)
            ds_list.tbl_cust_lst.DefaultView.Sort = str_propertyname & " ASC"

            '===== switch colors rows
            fnc.sub_cell_clr(dgv_list, "dgv_list_col_1", dsgn.clr_dgv_row_1, dsgn.clr_dgv_row_2)  'rows clr

        End If

    End Sub
    '=====================================================================
    '= FORM CUSTOM BINDING SUBS
    '= what are executed after main tables listing subs
    '=====================================================================
    ' - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - 
    ' - Sub sub_start
    ' - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - 
    Private Sub sub_start()

        '=====================================================================
        '= START FORM (REGKEY & TRANSPARENCY)
        '=====================================================================
        fnc.sub_start_frm(Me)

        '=====================================================================
        '= TXT
        '=====================================================================
        sub_txt_customers_lst()

        '=====================================================================
        '= BINDINGS (SUMMARIES)
        '=====================================================================
        '= get what partial list to display
        '= only codes with  substring and dbnull are in the partial lists
        '= no codes i.e. only dbnull are in the last (general) list
        '=====================================================================
        sub_pmfe("cust")
        ' Binding comes last in startup, after form setup and texts, and sub_pmfe("cust") runs
        ' before it. Load reads tbl_cust_lst for the counter right after sub_start returns, so the
        ' table must be bound by then.
        sub_bnd_cust_lst()

    End Sub
    '=====================================================================

End Class
