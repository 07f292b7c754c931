''' <summary>
''' Lists one year's purchases on the first tab, and on the second and third tabs lets the user
''' stamp delivery and payment dates on pending purchases. Filters on the binding sources in m_bnd
''' drive every grid. The supplier list and the radio-button handlers rewrite the list filter, then
''' recount rows, retotal and reformat. On the editing tabs a tick or a typed date marks a row;
''' validation writes a flag per row, pushes the table through its adapter, refills it and calls
''' sub_prch_updt. The caller's gstr_pass_1 decides in Shown whether only one editing tab remains.
''' str_year holds the year read at load and is written back to gstr_year on close.
''' </summary>
Public Class lst_purchases
    'Private declarations
    '
    Dim flt_supp As String = ""
    ''' <summary>
    ''' Last list radio button used, set to rb_list_1 at load; both validation routines call its
    ''' PerformClick to reapply the list filter the user had chosen.
    ''' </summary>
    Dim rb_checked As RadioButton
    ''' <summary>
    ''' Copy of gstr_year taken at load; sub_flt filters on it, and FormClosed writes it back so
    ''' gstr_year leaves with the value it had when this form loaded.
    ''' </summary>
    Dim str_year As String

    ''' <summary>
    ''' Clearing gstr_pass_1 means the next opening shows all three tabs unless the caller sets
    ''' "dlvr" or "settl" again.
    ''' </summary>
    Private Sub lst_purchases_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        'REINITIALIZATION OF GLOBAL VARIABLES
        '
        ' To memory gstr_pass_1
        gstr_pass_1 = ""
        ' To memory gstr_year
        gstr_year = str_year
    End Sub

    ''' <summary>
    ''' Setup order matters: sub_start binds the data and sets column rules, then the year is
    ''' captured and sub_flt filters the bindings on it. If any setup step left gstr_error at
    ''' "error", the flag is reset and the form is closed.
    ''' </summary>
    Friend Overrides Sub frm_01_mod_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Load(sender, e)

        'DEFAULT ACTIONS
        '
        ' 1) To assign local contextmenu to the form
        ContextMenuStrip = cntm_mod
        ' 2) To make special contextmenu's items unvisible
        cntm_mod_option.Visible = False
        ' The cancel item is made visible again only by tbp_02_Enter and tbp_03_Enter, where there
        ' are edits to undo.
        cntm_mod_cancel.Visible = False
        cntm_mod_validate.Visible = False
        ' 3) Command events
        AddHandler cntm_mod_cancel.Click, AddressOf bt_cancel_Click

        ' SET UP FORM ELEMENTS
        '
        sub_fonts_purchases_lst()
        ' Fonts, colours and design are applied before sub_start, which loads the text and the
        ' bindings.
        sub_clr_purchases_lst()
        sub_dsgn_purchases_lst()
        sub_start()
        ' gstr_error is a shared flag; it is reset here so the next form does not see a stale
        ' "error".
        If gstr_error = "error" Then
            gstr_error = ""
            Me.Close()
        End If

        'FORMS PARAMETERS
        '
        ' To memorize gstr_year value
        str_year = gstr_year
        ' Printing itself happens later, in rpv_RenderingComplete, once a report has been
        ' rendered.
        rpv.RefreshReport()
        '
        ' To set filters on purchases bindings
        sub_flt()
        ' To unselect list_selection
        lst_selection.Text = ""
        lst_selection.SelectedIndex = -1 : lst_selection.SelectedIndex = -1 ' Mono (a host fault) keeps the first supplier selected behind the empty text: cleared twice, as on lst_invoices
        ' To display the rows counter
        lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)
        ' To set the checked radio button
        rb_checked = rb_list_1
    End Sub

    ''' <summary>
    ''' Mode comes from gstr_pass_1: "dlvr" leaves only the delivery tab, "settl" only the payment
    ''' tab, and any other value keeps all three. Totals and date formats are computed after the
    ''' tabs are set, and Opacity is raised last so the window appears fully built.
    ''' </summary>
    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)

        ' SET UP FORM ELEMENT'S VISIBILITY
        '
        lst_selection.Visible = True
        lbl_title.Visible = True
        lbl_subtitle.Visible = True

        ' The wanted tab is selected before the other two are removed, so the user lands straight
        ' on deliveries.
        If gstr_pass_1 = "dlvr" Then
            lst_selection.Visible = False
            tbc_1.SelectedTab = tbp_02
            tbc_1.TabPages.Remove(tbp_01)
            tbc_1.TabPages.Remove(tbp_03)
        End If
        ' Same pattern as "dlvr", leaving only the payment tab.
        If gstr_pass_1 = "settl" Then
            lst_selection.Visible = False
            tbc_1.SelectedTab = tbp_03
            tbc_1.TabPages.Remove(tbp_01)
            tbc_1.TabPages.Remove(tbp_02)
        End If

        ' To calculate
        sub_calcul()
        ' Grid formatting runs after the total, because it rewrites date cells and colours on the
        ' rows the filter currently shows.
        sub_dgv_shown()

        ' Set objects visibility
        bt_cancel.Visible = False

        ' To make window appear
        Me.Opacity = 100
    End Sub

    ''' <summary>
    ''' Each finished rendering opens the print dialog; afterwards the data sources are cleared and
    ''' the viewer reset, so the next print from sub_rpt_prch_lst starts from an empty viewer.
    ''' </summary>
    Private Sub rpv_RenderingComplete(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rpv.RenderingComplete
        rpv.PrintDialog()
        If 1 = 1 Then
            'PRINTING
            rpv.LocalReport.DataSources.Clear()
            rpv.Reset()
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Despite its name, this handler runs on SelectedValueChanged. Empty text filters on the year
    ''' alone. Otherwise the supplier text is trimmed and its single quotes doubled for the filter
    ''' literal, e.g. A'B becomes A''B, and kept in flt_supp for the radio handlers. The closing
    ''' rb_list_1.PerformClick switches back to the "all" view, which recounts and retotals.
    ''' </summary>
    Friend Overrides Sub lst_selection_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_selection.SelectedValueChanged ' Mono raises no TextChanged on the first choice
        MyBase.lst_selection_TextChanged(sender, e)
        If lst_selection.Text = "" Then
            m_bnd.bnds_prch_lst.Filter = "[prch_year] = '" & gstr_year & "'"
        Else
            flt_supp = Trim(lst_selection.Text).Replace("'", "''")
            m_bnd.bnds_prch_lst.Filter = "[prch_year] = '" & gstr_year & "' AND [supplier] = '" & flt_supp & "'"
        End If
        rb_list_1.PerformClick()
    End Sub

    ''' <summary>
    ''' The report is built only when m_rpts.f_check_rdlc does not answer "no" for
    ''' rpt_prch_lst.rdlc; the wait cursor covers the building of the report.
    ''' </summary>
    Friend Overrides Sub bt_print_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_print_Click(sender, e)
        If m_rpts.f_check_rdlc("rpt_prch_lst.rdlc") = "no" Then
            Exit Sub
        Else
            Me.Cursor = Cursors.WaitCursor
            sub_rpt_prch_lst(rpv)
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' "prch_lst" goes into gstr_pass_2 before frm_rpt_lst opens modally, so the setting is in
    ''' place when that form loads.
    ''' </summary>
    Friend Overrides Sub bt_view_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_view_Click(sender, e)
        gstr_pass_2 = "prch_lst"
        Me.Cursor = Cursors.WaitCursor
        sub_open_modal(frm_rpt_lst)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' All five radio handlers follow one pattern: set the year filter (plus flt_supp when a
    ''' supplier is chosen), recount, remember the button in rb_checked, copy its caption to
    ''' gstr_pass_3, then total and reformat. This one shows every purchase of the year.
    ''' </summary>
    Friend Overrides Sub rb_list_1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.rb_list_1_Click(sender, e)
        If lst_selection.Text = "" Then
            m_bnd.bnds_prch_lst.Filter = "[prch_year] = '" & gstr_year & "'"
        Else
            m_bnd.bnds_prch_lst.Filter = "[prch_year] = '" & gstr_year & "' AND [supplier] = '" & flt_supp & "'"
        End If
        lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)
        rb_checked = rb_list_1
        gstr_pass_3 = rb_list_1.Text
        sub_calcul()
        sub_dgv_shown()
    End Sub

    ''' <summary>
    ''' Keeps only purchases whose prch_done_date is filled in.
    ''' </summary>
    Friend Overrides Sub rb_list_2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.rb_list_2_Click(sender, e)
        If lst_selection.Text = "" Then
            m_bnd.bnds_prch_lst.Filter = "[prch_year] = '" & gstr_year & "' AND [prch_done_date] Not = ''"
        Else
            m_bnd.bnds_prch_lst.Filter = "[prch_year] = '" & gstr_year & "' AND [supplier] = '" & flt_supp & "' AND [prch_done_date] Not = ''"
        End If
        lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)
        rb_checked = rb_list_2
        gstr_pass_3 = rb_list_2.Text
        sub_calcul()
        sub_dgv_shown()
    End Sub

    ''' <summary>
    ''' Keeps only purchases whose prch_done_date is empty.
    ''' </summary>
    Friend Overrides Sub rb_list_3_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.rb_list_3_Click(sender, e)
        If lst_selection.Text = "" Then
            m_bnd.bnds_prch_lst.Filter = "[prch_year] = '" & gstr_year & "' AND [prch_done_date] = ''"
        Else
            m_bnd.bnds_prch_lst.Filter = "[prch_year] = '" & gstr_year & "' AND [supplier] = '" & flt_supp & "' AND [prch_done_date] = ''"
        End If
        lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)
        rb_checked = rb_list_3
        gstr_pass_3 = rb_list_3.Text
        sub_calcul()
        sub_dgv_shown()
    End Sub

    ''' <summary>
    ''' Keeps purchases that have a prch_done_date but an empty prch_paid.
    ''' </summary>
    Friend Overrides Sub rb_list_4_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.rb_list_4_Click(sender, e)
        If lst_selection.Text = "" Then
            m_bnd.bnds_prch_lst.Filter = "[prch_year] = '" & gstr_year & "' AND [prch_done_date] Not = '' AND [prch_paid] = ''"
        Else
            m_bnd.bnds_prch_lst.Filter = "[prch_year] = '" & gstr_year & "' AND [supplier] = '" & flt_supp & "' AND [prch_done_date] Not = '' AND [prch_paid] = ''"
        End If
        lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)
        rb_checked = rb_list_4
        gstr_pass_3 = rb_list_4.Text
        sub_calcul()
        sub_dgv_shown()
    End Sub

    ''' <summary>
    ''' Keeps purchases with both prch_done_date and prch_paid filled in.
    ''' </summary>
    Friend Overrides Sub rb_list_5_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.rb_list_5_Click(sender, e)
        If lst_selection.Text = "" Then
            m_bnd.bnds_prch_lst.Filter = "[prch_year] = '" & gstr_year & "' AND [prch_done_date] Not = '' AND [prch_paid] Not = ''"
        Else
            m_bnd.bnds_prch_lst.Filter = "[prch_year] = '" & gstr_year & "' AND [supplier] = '" & flt_supp & "' AND [prch_done_date] Not = '' AND [prch_paid] Not = ''"
        End If
        lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)
        rb_checked = rb_list_5
        gstr_pass_3 = rb_list_5.Text
        sub_calcul()
        sub_dgv_shown()
    End Sub

    Private Sub bt_validate_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_validate_2.Click
        sub_validate_2()
    End Sub

    Private Sub bt_validate_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_validate_3.Click
        sub_validate_3()
    End Sub

    ''' <summary>
    ''' Undoes the marks on the current editing tab. Each row's tick goes to False and its date to
    ''' empty, and its flag returns to the pre-validation value ("n" for deliveries, "d" for
    ''' payments). The table is then written back and refilled, and sub_prch_updt runs. Any
    ''' exception is reported with its location, and Enabled is then left as it was.
    ''' </summary>
    Private Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cancel.Click
        Try
            If tbc_1.SelectedTab Is tbp_02 Then
                For Each row As DataGridViewRow In dgv_list_2.Rows
                    row.Cells("dgv_list_2_col_1").Value = False
                    row.Cells("dgv_list_2_col_2").Value = ""
                    row.Cells("dgv_list_2_col_flt").Value = "n"
                Next
                m_bnd.adpt_prch_delivery.Update(m_bnd.ds_list.tbl_prch_delivery)
                m_bnd.adpt_prch_delivery.Fill(m_bnd.ds_list.tbl_prch_delivery)
            End If

            If tbc_1.SelectedTab Is tbp_03 Then
                For Each row As DataGridViewRow In dgv_list_3.Rows
                    row.Cells("dgv_list_3_col_1").Value = False
                    row.Cells("dgv_list_3_col_2").Value = ""
                    row.Cells("dgv_list_3_col_flt").Value = "d"
                Next
                m_bnd.adpt_prch_paid.Update(m_bnd.ds_list.tbl_prch_paid)
                m_bnd.adpt_prch_paid.Fill(m_bnd.ds_list.tbl_prch_paid)
            End If

            sub_prch_updt()
            bt_cancel.Enabled = False

        Catch ex As Exception
            msg.sub_msg_000("lst_purchases / bt_cancel", Err.Description, gstr_appli)
        End Try
    End Sub

    ''' <summary>
    ''' On the editing tabs, rows that still carry a valid date are validated before the form
    ''' closes, so closing does not drop typed dates. If validation fails, its Catch runs
    ''' bt_cancel.PerformClick to reset those rows, and the form still closes.
    ''' </summary>
    Friend Overrides Sub bt_close_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_close_Click(sender, e)

        If tbc_1.SelectedTab Is tbp_01 Then
            Me.Close()
        End If
        If tbc_1.SelectedTab Is tbp_02 Then
            If f_count_dlvr() > 0 Then
                sub_validate_2()
                Me.Close()
            Else
                Me.Close()
            End If
        End If
        If tbc_1.SelectedTab Is tbp_03 Then
            If f_count_settl() > 0 Then
                sub_validate_3()
                Me.Close()
            Else
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returning to the list tab brings back the supplier filter, print and preview, and hides
    ''' cancel, which only applies to the editing grids.
    ''' </summary>
    Friend Overrides Sub tbp_01_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.tbp_01_Enter(sender, e)
        lst_selection.Visible = True
        bt_print.Visible = True
        bt_view.Visible = True
        bt_cancel.Visible = False
        cntm_mod_print.Visible = True
        cntm_mod_preview.Visible = True
        cntm_mod_cancel.Visible = False
    End Sub

    ''' <summary>
    ''' Delivery tab: list-only commands are hidden and cancel is shown in both the toolbar and the
    ''' context menu.
    ''' </summary>
    Friend Overrides Sub tbp_02_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.tbp_02_Enter(sender, e)
        lst_selection.Visible = False
        bt_print.Visible = False
        bt_view.Visible = False
        bt_cancel.Visible = True
        cntm_mod_print.Visible = False
        cntm_mod_preview.Visible = False
        cntm_mod_cancel.Visible = True
    End Sub

    ''' <summary>
    ''' Payment tab: same command set as the delivery tab.
    ''' </summary>
    Friend Overrides Sub tbp_03_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.tbp_03_Enter(sender, e)
        lst_selection.Visible = False
        bt_print.Visible = False
        bt_view.Visible = False
        bt_cancel.Visible = True
        cntm_mod_print.Visible = False
        cntm_mod_preview.Visible = False
        cntm_mod_cancel.Visible = True
    End Sub

    Private Sub dgv_list_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_list.DataBindingComplete

    End Sub

    ''' <summary>
    ''' Together with the Paint handler, this keeps the list free of a highlighted row; double-click
    ''' still reads CurrentRow.
    ''' </summary>
    Private Sub dgv_list_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_list.CellEnter
        dgv_list.ClearSelection()
    End Sub

    Private Sub dgv_list_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_list.Paint
        dgv_list.ClearSelection()
    End Sub

    ''' <summary>
    ''' The clicked row's id travels to frm_purchases_cst through gstr_pass_1, replacing whatever
    ''' mode value it held; FormClosed clears it later.
    ''' </summary>
    Private Sub dgv_list_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_list.DoubleClick
        If dgv_list.CurrentRow Is Nothing Then Exit Sub
        gstr_pass_1 = dgv_list.CurrentRow.Cells("dgv_list_col_id").Value.ToString
        sub_open_modal(frm_purchases_cst)
        dgv_list.ClearSelection()
    End Sub

    ''' <summary>
    ''' Copies the grid's new sort direction to the table's DefaultView, using the column's bound
    ''' field name, e.g. a descending click on a column bound to prch_nb gives "prch_nb DESC". When
    ''' SortOrder is None, the view's sort is left unchanged.
    ''' </summary>
    Private Sub dgv_list_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles dgv_list.ColumnHeaderMouseClick
        Dim ColumnName As String = dgv_list.Columns(e.ColumnIndex).DataPropertyName

        If dgv_list.SortOrder = Windows.Forms.SortOrder.Descending Then
            m_bnd.ds_list.tbl_prch_lst.DefaultView.Sort = ColumnName & " DESC"
        ElseIf dgv_list.SortOrder = Windows.Forms.SortOrder.Ascending Then
            m_bnd.ds_list.tbl_prch_lst.DefaultView.Sort = ColumnName & " ASC"
        End If
    End Sub

    ''' <summary>
    ''' Only columns 1 (tick) and 2 (date) are meant to hold focus. Entering any read-only or hidden
    ''' column sends TAB to move on, or Left on the last row. For the editable columns the sub exits
    ''' early, so their selection is kept.
    ''' </summary>
    Private Sub dgv_list_2_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_list_2.CellEnter
        Select Case dgv_list_2.Columns(dgv_list_2.CurrentCell.ColumnIndex).Name
            Case "dgv_list_2_col_3", "dgv_list_2_col_4", "dgv_list_2_col_5", "dgv_list_2_col_id", "dgv_list_2_col_flt"
                If dgv_list_2.CurrentRow.Index = dgv_list_2.Rows.Count - 1 Then
                    SendKeys.Send("{left}")
                Else
                    SendKeys.Send("{TAB}")
                End If
            Case Else
                Exit Sub
        End Select
        dgv_list_2.ClearSelection()
    End Sub

    Private Sub dgv_list_2_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgv_list_2.CellEndEdit ' Mono (a host fault): a typed date raises no dirty state, only its end of edit
        If dgv_list_2.Columns(e.ColumnIndex).Name = "dgv_list_2_col_2" Then dgv_list_2_CurrentCellDirtyStateChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Tick column: EndEdit commits the tick, then a ticked row gets today's date as text and an
    ''' unticked row an empty date. Date column: nothing happens while the cell is still dirty. Once
    ''' committed, a parseable date ticks the box and is rewritten as a short date. Non-empty text
    ''' that is not a date raises message 010, and the row is unticked and cleared. Cancel stays
    ''' enabled while at least one row holds a date.
    ''' </summary>
    Private Sub dgv_list_2_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_list_2.CurrentCellDirtyStateChanged, dgv_list_2.CellContentClick ' Mono (a host fault): a tick commits at once, with no dirty state
        Select Case dgv_list_2.Columns(dgv_list_2.CurrentCell.ColumnIndex).Name
            Case "dgv_list_2_col_1"
                dgv_list_2.EndEdit()
                If CBool(dgv_list_2.CurrentCell.Value) Then
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value = CStr(Today)
                Else
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value = ""
                End If
            Case "dgv_list_2_col_2"
                If dgv_list_2.IsCurrentCellDirty Then Exit Sub
                dgv_list_2.EndEdit()
                If IsDate(dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value) = True Then
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_1").Value = True
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value = CDate(dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value).ToShortDateString
                Else
                    ' An empty cell fails IsDate too, but is cleared silently with no message.
                    If Trim(Convert.ToString(dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value)) <> "" Then msg.sub_msg_010(gstr_appli) ' a text that is no date is refused
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_1").Value = False
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value = ""
                End If
            Case Else
        End Select

        If f_count_dlvr() > 0 Then
            bt_cancel.Enabled = True
        Else
            bt_cancel.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same focus-skipping rule as dgv_list_2, on the payment grid.
    ''' </summary>
    Private Sub dgv_list_3_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_list_3.CellEnter
        Select Case dgv_list_3.Columns(dgv_list_3.CurrentCell.ColumnIndex).Name
            Case "dgv_list_3_col_3", "dgv_list_3_col_4", "dgv_list_3_col_5", "dgv_list_3_col_id", "dgv_list_3_col_flt"
                If dgv_list_3.CurrentRow.Index = dgv_list_3.Rows.Count - 1 Then
                    SendKeys.Send("{left}")
                Else
                    SendKeys.Send("{TAB}")
                End If
            Case Else
                Exit Sub
        End Select
        dgv_list_3.ClearSelection()
    End Sub

    Private Sub dgv_list_3_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgv_list_3.CellEndEdit ' Mono (a host fault): a typed date raises no dirty state, only its end of edit
        If dgv_list_3.Columns(e.ColumnIndex).Name = "dgv_list_3_col_2" Then dgv_list_3_CurrentCellDirtyStateChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Same tick and date logic as dgv_list_2_CurrentCellDirtyStateChanged, on the payment grid;
    ''' cancel follows f_count_settl.
    ''' </summary>
    Private Sub dgv_list_3_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_list_3.CurrentCellDirtyStateChanged, dgv_list_3.CellContentClick ' Mono (a host fault): a tick commits at once, with no dirty state
        Select Case dgv_list_3.Columns(dgv_list_3.CurrentCell.ColumnIndex).Name
            Case "dgv_list_3_col_1"
                dgv_list_3.EndEdit()
                If CBool(dgv_list_3.CurrentCell.Value) Then
                    dgv_list_3.CurrentRow.Cells("dgv_list_3_col_2").Value = CStr(Today)
                Else
                    dgv_list_3.CurrentRow.Cells("dgv_list_3_col_2").Value = ""
                End If
            Case "dgv_list_3_col_2"
                If dgv_list_3.IsCurrentCellDirty Then Exit Sub
                dgv_list_3.EndEdit()
                If IsDate(dgv_list_3.CurrentRow.Cells("dgv_list_3_col_2").Value) = True Then
                    dgv_list_3.CurrentRow.Cells("dgv_list_3_col_1").Value = True
                    dgv_list_3.CurrentRow.Cells("dgv_list_3_col_2").Value = CDate(dgv_list_3.CurrentRow.Cells("dgv_list_3_col_2").Value).ToShortDateString
                Else
                    If Trim(Convert.ToString(dgv_list_3.CurrentRow.Cells("dgv_list_3_col_2").Value)) <> "" Then msg.sub_msg_010(gstr_appli) ' a text that is no date is refused
                    dgv_list_3.CurrentRow.Cells("dgv_list_3_col_1").Value = False
                    dgv_list_3.CurrentRow.Cells("dgv_list_3_col_2").Value = ""
                End If
            Case Else
        End Select

        If f_count_settl() > 0 Then
            bt_cancel.Enabled = True
        Else
            bt_cancel.Enabled = False
        End If
    End Sub

    ' FUNCTIONS
    '
    Private Sub sub_start()

        ' SET UP CONTEXT MENU
        '
        fnc.sub_start_contextmenu(Me, cntm_mod)

        ' SET UP FORM
        '
        fnc.sub_start_frm(Me)

        ' SET UP LANGUAGE
        '
        sub_txt_purchases_lst()

        ' SET UP COLUMNS
        '
        dgv_list_2_col_3.ReadOnly = True
        ' Columns 3 to 5 of both editing grids are display-only, so only the tick and the date can
        ' change.
        dgv_list_2_col_4.ReadOnly = True
        dgv_list_2_col_5.ReadOnly = True
        dgv_list_3_col_3.ReadOnly = True
        dgv_list_3_col_4.ReadOnly = True
        dgv_list_3_col_5.ReadOnly = True
        ' The id and flag columns stay in the grids, hidden; validation and cancel write the flag
        ' through them by column name.
        dgv_list_2_col_id.Visible = False
        dgv_list_2_col_flt.Visible = False
        dgv_list_3_col_id.Visible = False
        dgv_list_3_col_flt.Visible = False

        ' SET UP DATA
        '
        sub_bnd_prch_lst()

    End Sub

    ''' <summary>
    ''' The list source shows the year sorted by prch_nb. The delivery source keeps rows with an
    ''' empty prch_done_date or flag "n", and the payment source rows with an empty prch_paid or
    ''' flag "d". sub_validate_2 flags dated rows "d", which matches the payment filter's flag test;
    ''' sub_validate_3 flags paid rows "p", which matches neither flag test.
    ''' </summary>
    Private Sub sub_flt()
        Try
            m_bnd.bnds_prch_lst.Filter = "[prch_year] = '" & str_year & "'"
            m_bnd.bnds_prch_lst.Sort = "prch_nb"

            m_bnd.bnds_prch_delivery.Filter = "[prch_year] = '" & str_year & "' AND ([prch_done_date] = '' OR [prch_flt] = 'n')"
            m_bnd.bnds_prch_paid.Filter = "[prch_year] = '" & str_year & "' AND ([prch_paid] = '' OR [prch_flt] = 'd')"
        Catch ex As Exception
            msg.sub_msg_000("lst_pruchases / sub_flt", Err.Description, gstr_appli)
        End Try
    End Sub

    ''' <summary>
    ''' Sums column 8 over the rows the current filter shows and writes it with two decimals, e.g.
    ''' 1200 + 34.5 gives 1234.5, shown as "1,234.50" under a culture whose group separator is a
    ''' comma.
    ''' </summary>
    Private Sub sub_calcul()
        Dim dbl_total As Double
        '
        For i = 0 To dgv_list.Rows.Count - 1
            dbl_total += dgv_list.Rows(i).Cells("dgv_list_col_8").Value
        Next
        '
        lbl_total_txt.Text = dbl_total.ToString("N2")
    End Sub

    ''' <summary>
    ''' Delivery validation: pending binding edits are ended, then each row gets flag "d" if its
    ''' date parses and "n" if not. Row edits are closed, the table is written and refilled, and
    ''' sub_prch_updt runs. Then the list filter is replayed, frm_purchases's list is reselected
    ''' when that form is the active MDI child, the total is recomputed and cancel is disabled. On
    ''' failure the message is shown and cancel resets the rows.
    ''' </summary>
    Private Sub sub_validate_2()
        'PARAMETERS
        '
        Try
            m_bnd.sub_bnds_end(m_bnd.bnds_prch_delivery) ' Mono (a host fault): the cell Return moved into stays open; refilled so, the grid lost its rows
            For int_i As Integer = dgv_list_2.Rows.Count - 1 To 0 Step -1 ' Mono (a host fault): a row whose new flag leaves the grid's filter drops out of it at once
                Dim row As DataGridViewRow = dgv_list_2.Rows(int_i)
                ' IsDate decides the flag: a cell holding a short date gives "d", an empty or
                ' unreadable cell gives "n".
                If IsDate(row.Cells("dgv_list_2_col_2").Value) Then
                    row.Cells("dgv_list_2_col_flt").Value = "d"
                Else
                    row.Cells("dgv_list_2_col_flt").Value = "n"
                End If
            Next

            For Each dtr As DataRow In m_bnd.ds_list.tbl_prch_delivery.Rows : dtr.EndEdit() : Next ' Mono's grid leaves its row edits open
            ' Update must follow the row EndEdit calls so the new flags and dates are written;
            ' Fill then reloads the table, and the delivery filter drops rows that now have a
            ' prch_done_date.
            m_bnd.adpt_prch_delivery.Update(m_bnd.ds_list.tbl_prch_delivery)
            m_bnd.adpt_prch_delivery.Fill(m_bnd.ds_list.tbl_prch_delivery)
            sub_prch_updt()
            If Not gstr_pass_1 = "dlvr" Or Not gstr_pass_1 = "settl" Then
                ' rb_checked always holds a button, since Load sets it, so this reapplies the last
                ' list filter, recount and date formatting.
                rb_checked.PerformClick()
                If Not frm_01_mdi.ActiveMdiChild.Name = "frm_purchases" Then
                Else
                    ' Selecting index 0 in frm_purchases.lst_listing is done only when that form
                    ' is the active MDI child.
                    frm_purchases.lst_listing.SetSelected(0, True)
                End If
                sub_calcul()
            Else
            End If
            bt_cancel.Enabled = False
        Catch ex As Exception
            msg.sub_msg_000("lst_purchases / sub_validate_2", Err.Description, gstr_appli)
            bt_cancel.PerformClick()
        End Try
    End Sub

    ''' <summary>
    ''' Payment validation, the same sequence as sub_validate_2 on the payment grid and table: dated
    ''' rows get flag "p", the others go back to "d".
    ''' </summary>
    Private Sub sub_validate_3()
        'PARAMETERS
        '
        Try
            m_bnd.sub_bnds_end(m_bnd.bnds_prch_paid) ' Mono (a host fault): the cell Return moved into stays open; refilled so, the grid lost its rows
            For int_i As Integer = dgv_list_3.Rows.Count - 1 To 0 Step -1 ' Mono (a host fault): a row whose new flag leaves the grid's filter drops out of it at once
                Dim row As DataGridViewRow = dgv_list_3.Rows(int_i)
                ' Example: a row with a valid date becomes "p"; a cleared row becomes "d" and
                ' stays within the payment filter's flag test.
                If IsDate(row.Cells("dgv_list_3_col_2").Value) Then
                    row.Cells("dgv_list_3_col_flt").Value = "p"
                Else
                    row.Cells("dgv_list_3_col_flt").Value = "d"
                End If
            Next

            For Each dtr As DataRow In m_bnd.ds_list.tbl_prch_paid.Rows : dtr.EndEdit() : Next ' Mono's grid leaves its row edits open
            ' Write then refill, as for deliveries, so the grid shows the stored state before
            ' sub_prch_updt runs.
            m_bnd.adpt_prch_paid.Update(m_bnd.ds_list.tbl_prch_paid)
            m_bnd.adpt_prch_paid.Fill(m_bnd.ds_list.tbl_prch_paid)
            sub_prch_updt()
            If Not gstr_pass_1 = "dlvr" Or Not gstr_pass_1 = "settl" Then
                rb_checked.PerformClick()
                If Not frm_01_mdi.ActiveMdiChild.Name = "frm_purchases" Then
                Else
                    frm_purchases.lst_listing.SetSelected(0, True)
                End If
                sub_calcul()
            Else
            End If
            bt_cancel.Enabled = False
        Catch ex As Exception
            msg.sub_msg_000("lst_purchases / sub_validate_3", Err.Description, gstr_appli)
            bt_cancel.PerformClick()
        End Try
    End Sub

    ''' <summary>
    ''' Counts delivery rows whose date cell parses as a date. A result above zero enables cancel
    ''' and makes closing validate first; an empty grid gives 0.
    ''' </summary>
    Private Function f_count_dlvr()
        Dim int_count As Integer = 0
        For Each row As DataGridViewRow In dgv_list_2.Rows
            If IsDate(row.Cells("dgv_list_2_col_2").Value) Then
                int_count += 1
            End If
        Next
        Return int_count
    End Function

    ''' <summary>
    ''' Same count for the payment grid, used by its cancel button and by bt_close_Click.
    ''' </summary>
    Private Function f_count_settl()
        Dim int_count As Integer = 0
        For Each row As DataGridViewRow In dgv_list_3.Rows
            If IsDate(row.Cells("dgv_list_3_col_2").Value) Then
                int_count += 1
            End If
        Next
        Return int_count
    End Function

    ''' <summary>
    ''' Runs after each refilter. The four date columns are rewritten as short date strings. Column
    ''' 6 turns green below zero and red above zero. When column 4 or 5 is empty, column 6's text
    ''' takes the row's own background colour, so its value does not show. Even rows use the default
    ''' back colour and odd rows the alternating one, e.g. index 3 gives 1.5 against Int 1, so odd.
    ''' </summary>
    Private Sub sub_dgv_shown()
        'Dates' format after datasource binding
        'To change the cells' foreground color
        For Each row As DataGridViewRow In dgv_list.Rows
            If IsDate(row.Cells("dgv_list_col_3").Value) Then row.Cells("dgv_list_col_3").Value = CDate(row.Cells("dgv_list_col_3").Value).ToShortDateString
            If IsDate(row.Cells("dgv_list_col_4").Value) Then row.Cells("dgv_list_col_4").Value = CDate(row.Cells("dgv_list_col_4").Value).ToShortDateString
            If IsDate(row.Cells("dgv_list_col_5").Value) Then row.Cells("dgv_list_col_5").Value = CDate(row.Cells("dgv_list_col_5").Value).ToShortDateString
            If IsDate(row.Cells("dgv_list_col_7").Value) Then row.Cells("dgv_list_col_7").Value = CDate(row.Cells("dgv_list_col_7").Value).ToShortDateString
            ' Cell values are compared to zero through late binding, so the column's values must
            ' convert to a number.
            If row.Cells("dgv_list_col_6").Value < 0 Then row.Cells("dgv_list_col_6").Style.ForeColor = Color.Green
            If row.Cells("dgv_list_col_6").Value > 0 Then row.Cells("dgv_list_col_6").Style.ForeColor = Color.Red
            If row.Cells("dgv_list_col_4").Value.ToString = "" Or row.Cells("dgv_list_col_5").Value.ToString = "" Then
                ' Halving the index and comparing it with its integer part is an even/odd test
                ' matching the grid's alternating row colours.
                If row.Index / 2 = Int(row.Index / 2) Then
                    row.Cells("dgv_list_col_6").Style.ForeColor = dgv_list.RowsDefaultCellStyle.BackColor
                Else
                    row.Cells("dgv_list_col_6").Style.ForeColor = dgv_list.AlternatingRowsDefaultCellStyle.BackColor
                End If
            End If
        Next
    End Sub

End Class
