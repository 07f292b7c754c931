Public Class frm_tbl_cur

    ''' <summary>
    ''' This holds the current edit mode ("add", "modify", "delete", "cancel", "open" or empty) so
    ''' Cancel can restore it.
    ''' </summary>
    Private str_bt As String = ""

#Region "form"
    Friend Overrides Sub frm_01_cfg_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_cfg_Load(sender, e)
        sub_start()
        ' Load stops here and the form closes when the error flag is set; the flag is reset so the
        ' next form is not closed too.
        If gstr_error = "error" Then ' prevents continuing on error
            gstr_error = ""
            Me.Close()
        End If
    End Sub

    Friend Overrides Sub frm_01_cfg_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_cfg_Shown(sender, e)
        ' The starting mode depends on whether the table has any rows.
        If ds.tbl_cur.Rows.Count = 0 Then
            sub_bt("norow")
        Else
            sub_bt("open")
        End If
        lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)
        bt_close.Focus()
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        dgv_list.Visible = True
        ' The designer starts the form at Opacity 0; it becomes visible only here, after the
        ' controls are set up.
        Me.Opacity = 100
    End Sub
#End Region

#Region "frm"
    ' move curs up/down with arrow keys
    Private Sub frm_tbl_cur_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Keyboard and wheel navigation apply only while the grid is enabled.
        If dgv_list.Enabled Then
            If e.KeyCode = Keys.Up Then
                bnds_cur.MovePrevious()
            End If
            If e.KeyCode = Keys.Down Then
                bnds_cur.MoveNext()
            End If
        End If
    End Sub

    ' move curs up/down with mouse wheel
    Private Sub frm_tbl_cur_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        If dgv_list.Enabled Then
            If e.Delta > 0 Then 'MouseWheel is forward
                bnds_cur.MovePrevious()
            Else
                bnds_cur.MoveNext()
            End If
        End If
    End Sub
#End Region

#Region "button"
    Friend Overrides Sub bt_add_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_add_Click(sender, e)

        ' This sorts by id while adding, so the new row, whose id is above the current maximum,
        ' ends up last, where focus is sent.
        bnds_cur.Sort = "id_cur"
        str_bt = "add"
        sub_bt("add")
        If dgv_list.Rows.Count = bnds_cur.Count Then ' Mono (a host fault): its grid adds no new row while it counts the record saved last as the one being typed; cancelling on the last row ends that
            dgv_list.CurrentCell = dgv_list.Item("dgv_list_col_1", dgv_list.Rows.Count - 1)
            dgv_list.CancelEdit()
        End If
        Try
            ' With only the new-row placeholder in the grid, focus goes to row 0 and no row is
            ' marked selected.
            If dgv_list.Rows.Count = 1 Then
                fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", 0)
                Exit Sub
            End If
            ' AllowUserToAddRows is on in add mode, so the last index is the placeholder row for
            ' the new entry.
            fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", dgv_list.Rows.Count - 1)
            dgv_list.CurrentRow.Selected = True
        Catch ex As Exception
            msg.sub_msg_000("frm_tbl_cur / bt_add", Err.Description, gstr_appli)
            bt_cancel.PerformClick()
        End Try
    End Sub

    Friend Overrides Sub bt_modify_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_modify_Click(sender, e)
        ' An empty table has nothing to modify, so the click is turned into an add.
        If dgv_list.Rows.Count < 1 Then ' if table is empty
            sub_bt("add")
            bt_add.PerformClick()
            Exit Sub
        End If
        bnds_cur.Sort = "id_cur" ' as in add: a row renamed keeps its place while the grid writes into it
        str_bt = "modify"
        sub_bt("modify")
        msg.sub_msg_222(gstr_appli)
        fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", 0)
        dgv_list.CurrentRow.Selected = True
    End Sub

    Friend Overrides Sub bt_delete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_delete_Click(sender, e)
        If dgv_list.SelectedRows.Count = 0 Then
            msg.sub_msg_012(gstr_appli)
            Exit Sub
        End If

        ' checks
        Dim int_nb_est As Integer
        Dim int_nb_prch As Integer
        Dim int_nb_inv As Integer
        Dim str_cur As String

        Try
            ' Single quotes are doubled so the code can sit inside the quoted RowFilter literal;
            ' for example, A'B becomes A''B and matches the stored value A'B.
            For Each x As DataGridViewRow In dgv_list.SelectedRows
            str_cur = x.Cells("dgv_list_col_1").FormattedValue.ToString.Replace("'", "''")
            int_nb_est = ds.tbl_est.Select("[est_cur] = " & "'" & str_cur & "'").Length ' each count on its table: filtered here, the sources the screens share kept the filter (a screen showed another record)
            int_nb_prch = ds.tbl_prch.Select("[prch_cur] = " & "'" & str_cur & "'").Length
            int_nb_inv = ds.tbl_inv.Select("[inv_cur_issued] = " & "'" & str_cur & "'").Length
            ' A currency still used by any estimate, purchase or invoice is not deleted; the
            ' rows of each table that match are the number of documents using it.
            If int_nb_est > 0 Or int_nb_prch > 0 Or int_nb_inv > 0 Then
                msg.sub_msg_320(int_nb_est, "0", int_nb_prch, int_nb_inv, gstr_appli)
                ' The selection is cleared so the row that was refused stays unmarked.
                dgv_list.ClearSelection()
                Exit Sub
            End If
            Next
        Catch ex As Exception
            msg.sub_msg_000("frm_tbl_cur / bt_delete - checks", Err.Description, gstr_appli)
            ' A failed check leaves the form in cancel mode, with the grid read-only.
            str_bt = "cancel"
            sub_bt("cancel")
            Exit Sub
        End Try

        ' delete
        str_bt = "delete"
        sub_bt("delete")
        Try
            ' Rows removed here leave the database unchanged until Validate saves them; Cancel
            ' reloads them.
            For Each x As DataGridViewRow In dgv_list.SelectedRows
                x.DataBoundItem.Delete() ' Mono (a host fault): its grid's Rows.Remove leaves the bound row in the table
            Next
            dgv_list.CancelEdit() ' Mono (a host fault): the delete begins an edit of the row moved up with the text of the row below it, which would be written into it
            ' Once the last row is gone, the form switches to the no-row layout.
            If dgv_list.Rows.Count < 1 Then
                str_bt = "open"
                sub_bt("norow")
                Exit Sub
            End If
            dgv_list.ClearSelection()
        Catch ex As Exception
            msg.sub_msg_000("frm_tbl_cur / bt_delete", Err.Description, gstr_appli)
            bt_cancel.PerformClick()
        End Try
    End Sub

    Friend Overrides Sub bt_cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_cancel_Click(sender, e)
        ' Cancel drops unsaved grid edits and reloads the table from the database, then restores
        ' the sort by currency unless a mode is kept.
        bnds_cur.CancelEdit()
        adpt_cur.Fill(ds.tbl_cur)
        bnds_cur.Sort = If(str_bt = "add" Or str_bt = "delete" Or str_bt = "modify", "id_cur", "cur") ' a mode kept below stays sorted by id, as add and modify sort it: a renamed row keeps its place
        If dgv_list.Rows.Count = 0 Then
            sub_bt("norow")
        End If
        ' The mode that was active before Cancel is applied again, so the user stays in add,
        ' delete or modify.
        If str_bt = "add" Then
            bt_add_Click(sender, e) ' as Add does: Mono (a host fault) would count the last row refilled as the new row
        End If
        If str_bt = "delete" Then
            sub_bt("delete")
        End If
        If str_bt = "modify" Then
            sub_bt("modify")
        End If
    End Sub

    Friend Overrides Sub bt_validate_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_validate_Click(sender, e)
        Try
            ' The first save writes the user's edits and reloads, so the blank-row pass below sees
            ' the stored state.
            dgv_list.ReadOnly = True ' Mono (a host fault): the refill below moves the grid's current cell over rows it has emptied and would check them as typed
            bnds_cur.EndEdit()
            adpt_cur.Update(ds.tbl_cur)
            adpt_cur.Fill(ds.tbl_cur) ' reload date sources

            ' clear empty rows erased by user
            For Each r As DataGridViewRow In dgv_list.Rows.Cast(Of DataGridViewRow).ToList() ' Mono (a host fault): its row list throws once a row is deleted during the loop
                If r.Cells("dgv_list_col_1").Value = String.Empty Then
                    If Not r.IsNewRow Then
                        r.DataBoundItem.Delete() ' Mono (a host fault): its grid's Rows.Remove leaves the bound row in the table
                    End If
                End If
            Next

            ' save changes
            bnds_cur.EndEdit()
            adpt_cur.Update(ds.tbl_cur)
            adpt_cur.Fill(ds.tbl_cur) ' reload date sources
            bnds_cur.Sort = "cur"

            ' update records - fill update table
            Select Case frm_01_mdi.ActiveMdiChild.Name  'based on active MDI child.
                Case "frm_invoices"
                    sub_inv_updt()
                    frm_invoices.tbc_1.SelectTab(0) ' switch to first TabPage
                Case "frm_estimates"
                    sub_est_updt()
                    frm_estimates.tbc_1.SelectTab(0) ' switch to first TabPage
                Case "frm_purchases"
                    sub_prch_updt()
                    frm_purchases.tbc_1.SelectTab(0) ' switch to first TabPage
            End Select

            ' The mode is cleared so a later Cancel does not bring back the mode that was just
            ' saved.
            str_bt = ""
            If dgv_list.Rows.Count < 1 Then
                sub_bt("norow")
            Else
                sub_bt("validate")
            End If
            lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)
            bt_close.Focus()
        Catch ex As Exception
            msg.sub_msg_000("frm_tbl_cur / bt_validate", Err.Description, gstr_appli)
            bt_cancel.PerformClick()
        End Try
    End Sub

    Friend Overrides Sub bt_close_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_close_Click(sender, e)
    End Sub
#End Region

#Region "dgv"
    Friend Overrides Sub dgv_list_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)
        MyBase.dgv_list_DataBindingComplete(sender, e)
    End Sub

    ' change all letters to capital letters
    Friend Overrides Sub dgv_list_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs)
        MyBase.dgv_list_EditingControlShowing(sender, e)
        Dim box As TextBox = TryCast(e.Control, TextBox)
        If box IsNot Nothing Then
            ' Currency entries are always typed in capitals.
            box.CharacterCasing = CharacterCasing.Upper
        End If
    End Sub

    Friend Overrides Sub dgv_list_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        MyBase.dgv_list_CellEnter(sender, e)
        ' Only the currency column takes input; entering any other cell tabs on to the next one.
        Select Case dgv_list.Columns(dgv_list.CurrentCell.ColumnIndex).Name ' select case column by column order index
            Case "dgv_list_col_1"

            Case Else
                SendKeys.Send("{TAB}")
        End Select
    End Sub

    Friend Overrides Sub dgv_list_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs)
        MyBase.dgv_list_CellValidating(sender, e)
        ' The edit is committed first so Value holds the typed text before the compulsory check.
        If bol_commit OrElse dgv_list.ReadOnly Then Exit Sub ' Mono raises CellValidating on each EndEdit, a read-only grid's too, and again inside CommitEdit (host differences)
        bol_commit = True : dgv_list.CommitEdit(DataGridViewDataErrorContexts.Commit) : bol_commit = False
        If Trim(dgv_list.CurrentRow.Cells("dgv_list_col_1").Value) = "" Then ' compulsory entry
            ' The empty-entry check is skipped while Cancel has focus, so the user can leave an
            ' empty cell by cancelling.
            If Not (bt_cancel.Focused Or ActiveControl Is bt_cancel) Then ' Mono (a host fault): the check runs before the focus moves; the button clicked is already the active control
                msg.sub_msg_011(gstr_appli)
                e.Cancel = f_refuse() ' lose focus
                dgv_list.CurrentCell.Selected = True
            End If
            Exit Sub
        End If
    End Sub

    Friend Overrides Sub dgv_list_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        MyBase.dgv_list_CellValidated(sender, e)
        ' The stored value is trimmed, so leading and trailing spaces never reach the database.
        dgv_list.CurrentCell.Value = Trim(dgv_list.CurrentCell.FormattedValue)
    End Sub

    Friend Overrides Sub dgv_list_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs)
        MyBase.dgv_list_DefaultValuesNeeded(sender, e)
        ' id
        If ds.tbl_cur.Select().Length = 0 Then
            e.Row.Cells("dgv_list_col_id").Value = 1
        Else
            Dim max_id As Integer
            ' The new id is one above the current maximum; for example, ids 1, 2 and 5 give 6. The
            ' empty-table branch gives 1 because Max has no value to return there.
            max_id = ds.tbl_cur.Compute("Max(id_cur)", Nothing)
            max_id += 1
            e.Row.Cells("dgv_list_col_id").Value = max_id
        End If
    End Sub

    Friend Overrides Sub dgv_list_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        MyBase.dgv_list_DataError(sender, e)
    End Sub
#End Region

#Region "subs"
    Private Sub sub_start()
        fnc.sub_start_contextmenu(Me, cntm_cfg)
        fnc.sub_start_frm(Me)
        m_lng.sub_txt_tbl_cur()
        m_maxlgt.sub_maxlgt_cur()

        pct_help.Visible = False
        pnl_b.Height = dsgn.int_pnl_b_h + 12
        dgv_list.BackgroundColor = dsgn.clr_tbp
        ' The grid starts read-only until a mode button is used.
        dgv_list.ReadOnly = True
        dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl

        m_bnd.sub_bnd_cur()
        bnds_cur.Sort = "cur"
    End Sub

    ''' <summary>
    ''' This sets the grid's editability, its selection colour and the button and context-menu
    ''' states for one mode; an unknown mode falls back to "open".
    ''' </summary>
    Private Sub sub_bt(ByVal a_arg As String)
        Select Case a_arg
            Case "open" ' table with rows
                dgv_list.ReadOnly = True
                ' In read-only modes the selection colour matches the background, so selection is
                ' not shown.
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("open", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("open", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
            Case "add"
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = True
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("add", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("add", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
            Case "delete"
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = True
                fnc.sub_bt_tbl("delete", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("delete", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
            Case "modify"
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("modify", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("modify", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
            Case "cancel"
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("cancel", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("cancel", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
            Case "validate"
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("validate", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("validate", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
            Case "norow" ' table has no rows
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("norow", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("norow", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
            Case Else ' initial situation
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("open", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("open", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
        End Select
    End Sub
#End Region

End Class
