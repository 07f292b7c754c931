' Lists one year's orders in a grid bound to m_bnd.bnds_ord_lst, narrowed by customer and by six
' radio-button filters, and offers a second tab where orders are marked delivered with a tick or a
' typed date. Load binds the data and sets the year filter; Shown then formats dates, sums the
' totals and, when gstr_pass_1 is "dlvr", keeps only the delivery tab. Each filter change rebuilds
' the whole filter string, refreshes the row counter and totals, and records the chosen button in
' rb_checked so sub_validate can reapply it. Delivery marks are written through
' m_records.sub_ord_updt on validate, or on close when any row holds a date, and the year read at
' load is put back into m_varsys.gstr_year on close.
Imports System.Data.SqlServerCe

Public Class lst_orders

#Region "Declarations"

    ''' <summary>
    ''' Customer name with single quotes doubled so it can sit inside a quoted filter literal, e.g.
    ''' O'Neil becomes O''Neil; it is only set when a customer is chosen, and the filters only read
    ''' it while the list text is not empty.
    ''' </summary>
    Dim flt_cust As String = ""
    ''' <summary>
    ''' Radio button whose filter is in effect, clicked again by sub_validate to refresh the list
    ''' after delivery updates.
    ''' </summary>
    Dim rb_checked As RadioButton
    ''' <summary>
    ''' Year read on load; sub_flt filters with it, and it is written back to m_varsys.gstr_year
    ''' when the form closes.
    ''' </summary>
    Dim str_year As String

#End Region


#Region "Form"

    ''' <summary>
    ''' Clearing gstr_pass_1 keeps the next opening from starting in delivery-only mode.
    ''' </summary>
    Private Sub lst_orders_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        m_varsys.gstr_pass_1 = ""
        m_varsys.gstr_year = str_year
    End Sub

    Friend Overrides Sub frm_01_mod_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Load(sender, e)

        Me.ContextMenuStrip = cntm_mod

        cntm_mod_option.Visible = False
        cntm_mod_cancel.Visible = False
        cntm_mod_validate.Visible = False
        AddHandler cntm_mod_cancel.Click, AddressOf bt_cancel_Click

        m_fonts.sub_fonts_orders_lst()
        m_colors.sub_clr_orders_lst()
        m_design.sub_dsgn_orders_lst()

        ' sub_start can report failure through gstr_error; the flag is reset before closing so the
        ' next form does not inherit it.
        Call sub_start()
        If m_varsys.gstr_error = "error" Then
            m_varsys.gstr_error = ""
            Me.Close()
        End If

        ' Must be read before sub_flt, which builds both grid filters from this value.
        str_year = m_varsys.gstr_year

        rpv.RefreshReport()

        Call sub_flt()

        lst_selection.Text = ""
        lst_selection.SelectedIndex = -1 : lst_selection.SelectedIndex = -1 ' Mono (a host fault) keeps the first customer selected behind the empty text: cleared twice, as on lst_invoices
        lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)
        ' sub_flt leaves the year-only filter, which is the one rb_list_1 applies, so that button
        ' is recorded as active.
        rb_checked = rb_list_1
    End Sub

    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)

        lst_selection.Visible = True
        lbl_title.Visible = True
        lbl_subtitle.Visible = True

        ' "dlvr" opens the form for delivery only: the customer list is hidden and the list tab
        ' removed, leaving the delivery tab.
        If m_varsys.gstr_pass_1 = "dlvr" Then
            lst_selection.Visible = False
            tbc_1.SelectedTab = tbp_02
            tbc_1.TabPages.Remove(tbp_01)
        End If

        ' Totals and date formatting read the rows of the filtered list grid.
        Call sub_calcul()
        Call sub_dgv_shown()

        bt_cancel.Visible = False

        Me.Opacity = 100
    End Sub

#End Region


#Region "Report"

    ''' <summary>
    ''' After rendering, the print dialog opens; the data sources are then cleared and the viewer
    ''' reset so the next print starts from an empty report, and the wait cursor is dropped.
    ''' </summary>
    Private Sub rpv_RenderingComplete(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rpv.RenderingComplete
        rpv.PrintDialog()

        rpv.LocalReport.DataSources.Clear()
        rpv.Reset()
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

#End Region


#Region "Controls"

    ''' <summary>
    ''' Runs on SelectedValueChanged despite its name. An empty text filters on the year alone,
    ''' otherwise on year and customer; rb_list_1 is then clicked so every customer change falls
    ''' back to the all-orders filter and recomputes counter and totals.
    ''' </summary>
    Friend Overrides Sub lst_selection_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_selection.SelectedValueChanged ' Mono raises no TextChanged on the first choice
        MyBase.lst_selection_TextChanged(sender, e)

        If lst_selection.Text = "" Then
            m_bnd.bnds_ord_lst.Filter = "[ord_year] = '" & m_varsys.gstr_year & "'"
        Else
            flt_cust = Trim(lst_selection.Text).Replace("'", "''")

            m_bnd.bnds_ord_lst.Filter = "[ord_year] = '" & m_varsys.gstr_year & "' AND [cust_name] = '" & flt_cust & "'"
        End If

        rb_list_1.PerformClick()
    End Sub

    Friend Overrides Sub bt_print_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_print_Click(sender, e)

        ' A "no" from f_check_rdlc ends printing before the wait cursor is set.
        If m_rpts.f_check_rdlc("rpt_ord_lst.rdlc") = "no" Then
            Exit Sub
        Else
            Me.Cursor = Cursors.WaitCursor

            m_rpts.sub_rpt_ord_lst(rpv)

            Me.Cursor = Cursors.Default
        End If
    End Sub

    Friend Overrides Sub bt_view_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_view_Click(sender, e)

        ' "ord_lst" goes to frm_rpt_lst through gstr_pass_2 before it is opened modally.
        m_varsys.gstr_pass_2 = "ord_lst"

        Me.Cursor = Cursors.WaitCursor
        m_functions.sub_open_modal(frm_rpt_lst)
        Me.Cursor = Cursors.Default
    End Sub

#End Region


#Region "Radio Buttons"

    ''' <summary>
    ''' The six radio handlers share one pattern: rebuild the filter from the year, the customer
    ''' when one is chosen, and a condition of their own, then update the counter, rb_checked,
    ''' gstr_pass_3 and the totals. This one adds no condition, so it shows every order of the year.
    ''' </summary>
    Friend Overrides Sub rb_list_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.rb_list_1_Click(sender, e)

        If lst_selection.Text = "" Then
            m_bnd.bnds_ord_lst.Filter = "[ord_year] = '" & m_varsys.gstr_year & "'"
        Else
            m_bnd.bnds_ord_lst.Filter = "[ord_year] = '" & m_varsys.gstr_year & "' AND [cust_name] = '" & flt_cust & "'"
        End If

        lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)
        rb_checked = rb_list_1
        m_varsys.gstr_pass_3 = rb_list_1.Text

        Call sub_calcul()
    End Sub

    Friend Overrides Sub rb_list_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.rb_list_2_Click(sender, e)

        If lst_selection.Text = "" Then
            ' Keeps orders whose done date is filled in.
            m_bnd.bnds_ord_lst.Filter = "[ord_year] = '" & m_varsys.gstr_year & "' AND [ord_done_date] Not = ''"
        Else
            m_bnd.bnds_ord_lst.Filter = "[ord_year] = '" & m_varsys.gstr_year & "' AND [cust_name] = '" & flt_cust & "' AND [ord_done_date] Not = ''"
        End If

        lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)
        rb_checked = rb_list_2
        m_varsys.gstr_pass_3 = rb_list_2.Text

        Call sub_calcul()
    End Sub

    Friend Overrides Sub rb_list_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.rb_list_3_Click(sender, e)

        If lst_selection.Text = "" Then
            ' Keeps orders with an empty done date, the complement of rb_list_2.
            m_bnd.bnds_ord_lst.Filter = "[ord_year] = '" & m_varsys.gstr_year & "' AND [ord_done_date] = ''"
        Else
            m_bnd.bnds_ord_lst.Filter = "[ord_year] = '" & m_varsys.gstr_year & "' AND [cust_name] = '" & flt_cust & "' AND [ord_done_date] = ''"
        End If

        lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)
        rb_checked = rb_list_3
        m_varsys.gstr_pass_3 = rb_list_3.Text

        Call sub_calcul()
    End Sub

    Friend Overrides Sub rb_list_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.rb_list_4_Click(sender, e)

        If lst_selection.Text = "" Then
            ' Keeps orders with an invoice id above zero; rb_list_5 keeps those equal to zero.
            m_bnd.bnds_ord_lst.Filter = "[ord_year] = '" & m_varsys.gstr_year & "' AND [id_inv] > 0"
        Else
            m_bnd.bnds_ord_lst.Filter = "[ord_year] = '" & m_varsys.gstr_year & "' AND [cust_name] = '" & flt_cust & "' AND [id_inv] > 0"
        End If
        lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)
        rb_checked = rb_list_4
        m_varsys.gstr_pass_3 = rb_list_4.Text

        Call sub_calcul()
    End Sub

    Friend Overrides Sub rb_list_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.rb_list_5_Click(sender, e)

        If lst_selection.Text = "" Then
            m_bnd.bnds_ord_lst.Filter = "[ord_year] = '" & m_varsys.gstr_year & "' AND [id_inv] = 0"
        Else
            m_bnd.bnds_ord_lst.Filter = "[ord_year] = '" & m_varsys.gstr_year & "' AND [cust_name] = '" & flt_cust & "' AND [id_inv] = 0"
        End If

        lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)
        rb_checked = rb_list_5
        m_varsys.gstr_pass_3 = rb_list_5.Text

        Call sub_calcul()
    End Sub

    Friend Overrides Sub rb_list_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.rb_list_6_Click(sender, e)

        If lst_selection.Text = "" Then
            ' Keeps orders whose ord_diff is above zero.
            m_bnd.bnds_ord_lst.Filter = "[ord_year] = '" & m_varsys.gstr_year & "' AND [ord_diff] > 0"
        Else
            m_bnd.bnds_ord_lst.Filter = "[ord_year] = '" & m_varsys.gstr_year & "' AND [cust_name] = '" & flt_cust & "' AND [ord_diff] > 0"
        End If

        lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)
        rb_checked = rb_list_6
        m_varsys.gstr_pass_3 = rb_list_6.Text

        Call sub_calcul()
    End Sub

#End Region


#Region "Buttons"

    Private Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_validate.Click
        Call sub_validate()
    End Sub

    ''' <summary>
    ''' Every row of the delivery grid is unticked, emptied of its date and flagged "n", then
    ''' written at once through sub_ord_updt, so all shown orders end up undelivered, not only the
    ''' ones just changed.
    ''' </summary>
    Private Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cancel.Click
        Try
            For Each dgv_row As DataGridViewRow In dgv_list_2.Rows
                dgv_row.Cells("dgv_list_2_col_1").Value = False
                dgv_row.Cells("dgv_list_2_col_2").Value = ""
                dgv_row.Cells("dgv_list_2_col_flt").Value = "n"
            Next

            m_records.sub_ord_updt()
            bt_cancel.Enabled = False

        Catch ex As Exception
            m_varsys.msg.sub_msg_000("lst_orders / bt_cancel", Err.Description, m_varsys.gstr_appli)
        End Try
    End Sub

    Friend Overrides Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_close_Click(sender, e)
        ' Dates entered but not validated are saved through sub_validate before closing, so
        ' closing does not lose them.
        If f_count_dlvr() > 0 Then
            Call sub_validate()
            Me.Close()
        Else
            Me.Close()
        End If
    End Sub

#End Region


#Region "Tabpage"

    ''' <summary>
    ''' The list tab shows printing, preview and customer choice; the delivery tab in tbp_02_Enter
    ''' shows only cancel, in both buttons and context menu.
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

#End Region


#Region "Datagrid View"

    Private Sub dgv_list_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_list.DataBindingComplete
    End Sub

    ''' <summary>
    ''' Selection is cleared on cell entry and on every paint, so no row stays highlighted.
    ''' </summary>
    Private Sub dgv_list_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_list.CellEnter
        dgv_list.ClearSelection()
    End Sub

    Private Sub dgv_list_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_list.Paint
        dgv_list.ClearSelection()
    End Sub

    Private Sub dgv_list_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_list.DoubleClick
        If dgv_list.CurrentRow Is Nothing Then Exit Sub
        ' gstr_pass_1 carries the order id to frm_orders_cst.
        m_varsys.gstr_pass_1 = dgv_list.CurrentRow.Cells("dgv_list_col_id").Value.ToString

        m_functions.sub_open_modal(frm_orders_cst)

        dgv_list.ClearSelection()
    End Sub

    ''' <summary>
    ''' The bound table's default view is sorted by the clicked column's property name in the
    ''' direction the grid shows; with no sort order the view is left as it is.
    ''' </summary>
    Private Sub dgv_list_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_list.ColumnHeaderMouseClick
        Dim col As String = dgv_list.Columns(e.ColumnIndex).DataPropertyName

        If dgv_list.SortOrder = SortOrder.Descending Then
            m_bnd.ds_list.tbl_ord_lst.DefaultView.Sort = col & " DESC"
        ElseIf dgv_list.SortOrder = SortOrder.Ascending Then
            m_bnd.ds_list.tbl_ord_lst.DefaultView.Sort = col & " ASC"
        End If
    End Sub

    Private Sub dgv_list_2_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_list_2.CellEnter
        ' Read-only and hidden columns are skipped by sending a key: Tab moves on, but on the last
        ' row Left is sent instead, moving back.
        Select Case dgv_list_2.Columns(dgv_list_2.CurrentCell.ColumnIndex).Name
            Case "dgv_list_2_col_3", "dgv_list_2_col_4", "dgv_list_2_col_5", "dgv_list_2_col_id", "dgv_list_2_col_flt"
                If dgv_list_2.CurrentRow.Index = dgv_list_2.Rows.Count - 1 Then
                    SendKeys.Send("{left}")
                Else
                    SendKeys.Send("{TAB}")
                End If
            Case Else : Exit Sub
        End Select
        dgv_list_2.ClearSelection()
    End Sub

    Private Sub dgv_list_2_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgv_list_2.CellEndEdit ' Mono (a host fault): a typed date raises no dirty state, only its end of edit
        ' Routes the end of edit of the date column to the dirty-state handler so a typed date
        ' gets the same checks.
        If dgv_list_2.Columns(e.ColumnIndex).Name = "dgv_list_2_col_2" Then dgv_list_2_CurrentCellDirtyStateChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Keeps tick and date consistent: ticking writes today's date, unticking clears it, and a
    ''' valid typed date ticks the box.
    ''' </summary>
    Private Sub dgv_list_2_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_list_2.CurrentCellDirtyStateChanged, dgv_list_2.CellContentClick ' Mono (a host fault): a tick commits at once, with no dirty state
        Dim bool As Boolean

        Select Case dgv_list_2.Columns(dgv_list_2.CurrentCell.ColumnIndex).Name
            Case "dgv_list_2_col_1"
                ' EndEdit commits the checkbox so Value reads the new state, not the previous one.
                dgv_list_2.EndEdit()

                bool = dgv_list_2.CurrentCell.Value

                If bool = True Then
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value = CStr(Today)
                Else
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value = ""
                End If

            Case "dgv_list_2_col_2"
                ' While the date is still being typed the cell stays in edit mode; the value is
                ' checked once the edit ends and the cell is no longer dirty.
                If dgv_list_2.IsCurrentCellDirty Then Exit Sub
                dgv_list_2.EndEdit()

                ' Any parseable date ticks the box and is rewritten as a short date. Anything else
                ' clears both the box and the date; a text that is no date is refused with a message.
                If IsDate(dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value) = True Then
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_1").Value = True
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value = CDate(dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value).ToShortDateString

                Else
                    If Trim(Convert.ToString(dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value)) <> "" Then m_varsys.msg.sub_msg_010(m_varsys.gstr_appli)
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_1").Value = False
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value = ""
                End If
        End Select
        ' Cancel is only enabled while at least one row holds a date.
        If f_count_dlvr() > 0 Then
            bt_cancel.Enabled = True
        Else
            bt_cancel.Enabled = False
        End If
    End Sub


#End Region


#Region "Subs & Fnc"

    Private Sub sub_start()
        ' Context menu and form setup and the texts run before the columns are adjusted and the
        ' data bound.
        m_varsys.fnc.sub_start_contextmenu(Me, cntm_mod)
        m_varsys.fnc.sub_start_frm(Me)
        m_lng.sub_txt_orders_lst()

        ' Only the tick and date columns remain editable; id and flag are kept but hidden.
        dgv_list_2_col_3.ReadOnly = True
        dgv_list_2_col_4.ReadOnly = True
        dgv_list_2_col_5.ReadOnly = True
        dgv_list_2_col_id.Visible = False
        dgv_list_2_col_flt.Visible = False

        m_bnd.sub_bnd_ord_lst()
    End Sub

    Private Sub sub_flt()
        Try
            m_bnd.bnds_ord_lst.Filter = "[ord_year] = '" & str_year & "'"
            ' Orders are listed by ord_nb.
            m_bnd.bnds_ord_lst.Sort = "ord_nb"
            ' The delivery grid shows the year's orders with no done date or flagged "n".
            m_bnd.bnds_ord_delivery.Filter = "[ord_year] = '" & str_year & "' AND ([ord_done_date] = '' OR [ord_flt] = 'n')"

        Catch ex As Exception
            m_varsys.msg.sub_msg_000("lst_orders / sub_flt", Err.Description, m_varsys.gstr_appli)
        End Try
    End Sub

    ''' <summary>
    ''' Sums the rows currently shown, so totals follow the active filter: column 8 gives the total,
    ''' 9 the costs, 10 the margin, each shown with two decimals in the current culture's format.
    ''' </summary>
    Private Sub sub_calcul()
        Dim dbl_stk As Double
        Dim dbl_work As Double
        Dim dbl_total As Double

        For i = 0 To dgv_list.Rows.Count - 1
            dbl_total += dgv_list.Rows(i).Cells("dgv_list_col_8").Value
            dbl_stk += dgv_list.Rows(i).Cells("dgv_list_col_9").Value
            dbl_work += dgv_list.Rows(i).Cells("dgv_list_col_10").Value
        Next

        lbl_total_txt.Text = dbl_total.ToString("N2")
        lbl_costs_txt.Text = dbl_stk.ToString("N2")
        lbl_margin_txt.Text = dbl_work.ToString("N2")
    End Sub

    Private Sub sub_validate()
        Try
            m_bnd.sub_bnds_end(m_bnd.bnds_ord_delivery) ' Mono (a host fault): the cell Return moved into stays open; refilled so, the grid lost its rows
            For _i = dgv_list_2.Rows.Count - 1 To 0 Step -1 ' from the end: a delivered order leaves the filtered grid
                Dim dgv_row As DataGridViewRow = dgv_list_2.Rows(_i)
                ' A row holding a date is flagged "d", any other "n", before sub_ord_updt writes
                ' the grid.
                If IsDate(dgv_row.Cells("dgv_list_2_col_2").Value) = True Then
                    dgv_row.Cells("dgv_list_2_col_flt").Value = "d"
                Else
                    dgv_row.Cells("dgv_list_2_col_flt").Value = "n"
                End If
            Next
            m_records.sub_ord_updt()

            ' In delivery-only mode there is no list to refresh; otherwise the active filter is
            ' reapplied and totals recomputed, and when frm_orders is the active MDI child its
            ' first listing entry is selected.
            If m_varsys.gstr_pass_1 <> "dlvr" Then
                rb_checked.PerformClick()
                If frm_01_mdi.ActiveMdiChild.Name = "frm_orders" Then
                    frm_orders.lst_listing.SetSelected(0, True)
                End If
                Call sub_calcul()
            End If

            ' Nothing is left pending after the write, so cancel is disabled.
            bt_cancel.Enabled = False

        Catch ex As Exception
            m_varsys.msg.sub_msg_000("lst_orders / sub_validate", Err.Description, m_varsys.gstr_appli)
        End Try
    End Sub

    ''' <summary>
    ''' Counts rows whose date cell parses as a date; with no return type the Integer comes back as
    ''' Object and callers compare it with zero.
    ''' </summary>
    Private Function f_count_dlvr()
        Dim i As Integer = 0
        For Each dgv_row As DataGridViewRow In dgv_list_2.Rows
            If IsDate(dgv_row.Cells("dgv_list_2_col_2").Value) = True Then
                i += 1
            End If
        Next
        Return i
    End Function

    ''' <summary>
    ''' Rewrites columns 2, 5 and 6 as short dates when they parse, and colors a negative margin in
    ''' column 10 red.
    ''' </summary>
    Private Sub sub_dgv_shown()
        For Each dgv_row As DataGridViewRow In dgv_list.Rows
            If IsDate(dgv_row.Cells("dgv_list_col_2").Value) = True Then
                dgv_row.Cells("dgv_list_col_2").Value = CDate(dgv_row.Cells("dgv_list_col_2").Value).ToShortDateString
            End If

            If IsDate(dgv_row.Cells("dgv_list_col_5").Value) = True Then
                dgv_row.Cells("dgv_list_col_5").Value = CDate(dgv_row.Cells("dgv_list_col_5").Value).ToShortDateString
            End If

            If IsDate(dgv_row.Cells("dgv_list_col_6").Value) = True Then
                dgv_row.Cells("dgv_list_col_6").Value = CDate(dgv_row.Cells("dgv_list_col_6").Value).ToShortDateString
            End If

            If dgv_row.Cells("dgv_list_col_10").Value < 0 Then
                dgv_row.Cells("dgv_list_col_10").Style.ForeColor = Color.Red
            End If
        Next
    End Sub

#End Region

End Class
