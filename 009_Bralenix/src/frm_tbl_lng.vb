''' <summary>
''' Configuration window for the language table; str_bt remembers the edit mode (add, modify,
''' delete) so cancel can restore the matching buttons.
''' </summary>
Public Class frm_tbl_lng
    '-------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private str_bt As String = ""                                                               ' used to know which button is active

    '=============================================================================================================================================================
    Friend Overrides Sub frm_01_cfg_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The base form loads first, then the settings specific to this table.
        MyBase.frm_01_cfg_Load(sender, e)                                                       ' specifics to this form
        Call sub_start()                                                                        ' specifics start

        ' The error flag is reset before closing so it is acted on only once.
        If gstr_error = "error" Then                                                            ' if boundsource error in frm_01_mdi
            gstr_error = ""
            Me.Close()
            Exit Sub
        End If

    End Sub


    '=============================================================================================================================================================
    ' specifics to this form
    '=============================================================================================================================================================
    Friend Overrides Sub frm_01_cfg_Shown(sender As System.Object, e As System.EventArgs)
        ' The base Shown runs first, then the buttons are set for an empty or filled table.
        MyBase.frm_01_cfg_Shown(sender, e)
        ' An empty table opens in the no-row state so only adding makes sense.
        If ds.tbl_lng.Rows.Count = 0 Then Call sub_bt("norow") Else Call sub_bt("open")         ' sub buttons condition to open

        Me.lbl_counter.Text = fnc.f_dgv_rows_nb(Me.dgv_list)
        Me.bt_close.Focus()                                                                     ' put focus on button

        Me.lbl_title.Visible = True
        Me.lbl_subtitle.Visible = True
        Me.dgv_list.Visible = True
        ' The designer starts the form at Opacity 0 so it stays hidden while it is filled; Opacity
        ' is a 0 to 1 fraction and 100 shows it fully opaque.
        Me.Opacity = 100

    End Sub


    '=============================================================================================================================================================
    Private Sub frm_tbl_lng_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Arrow keys and the wheel move the binding position only while the grid is enabled.
        If Me.dgv_list.Enabled = True Then
            If e.KeyCode = Keys.Up Then bnds_lng.MovePrevious()
            If e.KeyCode = Keys.Down Then bnds_lng.MoveNext()
        End If
    End Sub

    Private Sub frm_tbl_lng_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        If Me.dgv_list.Enabled = True Then
            ' A wheel turn away from the user (positive delta) moves up; any other delta, zero
            ' included, moves down.
            If e.Delta > 0 Then bnds_lng.MovePrevious() Else bnds_lng.MoveNext()
        End If
    End Sub


    '=============================================================================================================================================================
    ' BT add
    '=============================================================================================================================================================
    Friend Overrides Sub bt_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_add_Click(sender, e)                                                          ' specifics to this form
        ' Sorting by id during add keeps the list in creation order while the new row is entered.
        bnds_lng.Sort = "id_lng"
        str_bt = "add"
        ' Must run before the focus calls: it turns on AllowUserToAddRows, which creates the new
        ' row focused at Rows.Count - 1.
        Call sub_bt("add")                                                                          ' sub buttons condition to new
        If Me.dgv_list.Rows.Count = bnds_lng.Count Then ' Mono (a host fault): its grid adds no new row while it counts the record saved last as the one being typed; cancelling on the last row ends that, on the column edited next (below): Mono's move from one cell of its new row, in edit, to the other checked the cell left or crashed (French)
            Me.dgv_list.CurrentCell = Me.dgv_list.Item(If(gstr_lng = "EN", "dgv_list_col_2", "dgv_list_col_1"), Me.dgv_list.Rows.Count - 1)
            Me.dgv_list.CancelEdit()
        End If
        Try
            ' With a single row, index 0 and Rows.Count - 1 are the same row, so both branches
            ' focus the same place.
            If Me.dgv_list.Rows.Count = 1 Then
                ' In English only dgv_list_col_2 accepts input (CellEnter tabs out of the others),
                ' so focus goes there; other languages start on dgv_list_col_1.
                If gstr_lng = "EN" Then
                    Call fnc.sub_dgv_focus(Me.dgv_list, "dgv_list_col_2", 0)                    ' sub to focus on row in dgv
                Else
                    Call fnc.sub_dgv_focus(Me.dgv_list, "dgv_list_col_1", 0)
                End If
            Else
                Select Case gstr_lng
                    Case "EN"
                        Call fnc.sub_dgv_focus(Me.dgv_list, "dgv_list_col_2", Me.dgv_list.Rows.Count - 1)                    ' sub to focus on row in dgv
                    Case Else
                        Call fnc.sub_dgv_focus(Me.dgv_list, "dgv_list_col_1", Me.dgv_list.Rows.Count - 1)
                End Select
            End If
        Catch ex As Exception
            Call msg.sub_msg_000("frm_tbl_lng / bt_add", Err.Description, gstr_appli)
            Me.bt_cancel.PerformClick()
            Exit Sub
        End Try

    End Sub

    '=============================================================================================================================================================
    ' BT modify
    '=============================================================================================================================================================
    Friend Overrides Sub bt_modify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_modify_Click(sender, e)                                                       ' specifics to this form

        ' With no rows there is nothing to modify, so the click is turned into add.
        If Me.dgv_list.Rows.Count < 1 Then
            Call sub_bt("add")                                                                  ' sub buttons condition to add
            Me.bt_add.PerformClick()
            Exit Sub
        End If

        bnds_lng.Sort = "id_lng" ' as in add: a row renamed keeps its place while the grid writes into it
        str_bt = "modify"
        Call sub_bt("modify")                                                                   ' sub buttons condition to modify

        Call msg.sub_msg_222(gstr_appli)
        If gstr_lng = "EN" Then
            ' Editing starts on the first row.
            Call fnc.sub_dgv_focus(Me.dgv_list, "dgv_list_col_2", 0)                            ' sub to focus on row in dgv
            Me.dgv_list.CurrentRow.Selected = True
        Else
            Call fnc.sub_dgv_focus(Me.dgv_list, "dgv_list_col_1", 0)
            Me.dgv_list.CurrentRow.Selected = True
        End If

    End Sub

    '=============================================================================================================================================================
    ' BT delete
    '=============================================================================================================================================================
    Friend Overrides Sub bt_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_delete_Click(sender, e)                                                       ' specifics to this form

        ' Deleting needs at least one selected row.
        If Me.dgv_list.SelectedRows.Count = 0 Then                                              ' check that a row is selected
            Call msg.sub_msg_012(gstr_appli)
            Exit Sub
        Else

            ' check that language isn't used in any records
            '---------------------------------------------------------------------------------------------------------------------------------------------------------
            Dim str_id As String
            Dim int_est_nb, int_inv_nb, int_ord_cst_nb, int_ord_nb, int_prch_nb As Integer

            Try
                ' The usage check reads the id of each selected row.
                For Each sel_row As DataGridViewRow In Me.dgv_list.SelectedRows
                str_id = sel_row.Cells("dgv_list_col_id").Value.ToString

                ' A language can appear as source (id_lng_s) or target (id_lng_t) on a detail
                ' line, and a nonzero id_est marks the line as part of an estimate. For id 3 the
                ' filter reads ([id_lng_s] = '3' OR [id_lng_t] = '3') AND [id_est] > 0.
                int_est_nb = ds.tbl_dtl.Select("([id_lng_s] = '" & str_id & "' OR [id_lng_t] = '" & str_id & "') AND [id_est] > 0").Length ' each count on its table: filtered here, the sources the screens share kept the filter (the estimates screen showed no line, and its Add lost the line typed)

                ' Orders are counted on both detail tables, purchases only on tbl_dtl_cst and
                ' invoices only on tbl_dtl.
                int_ord_nb = ds.tbl_dtl.Select("([id_lng_s] = '" & str_id & "' OR [id_lng_t] = '" & str_id & "') AND [id_ord] > 0").Length
                int_ord_cst_nb = ds.tbl_dtl_cst.Select("([id_lng_s] = '" & str_id & "' OR [id_lng_t] = '" & str_id & "') AND [id_ord] > 0").Length

                int_prch_nb = ds.tbl_dtl_cst.Select("([id_lng_s] = '" & str_id & "' OR [id_lng_t] = '" & str_id & "') AND [id_prch] > 0").Length

                int_inv_nb = ds.tbl_dtl.Select("([id_lng_s] = '" & str_id & "' OR [id_lng_t] = '" & str_id & "') AND [id_inv] > 0").Length

                ' Any nonzero count refuses the delete; int_ord_cst_nb blocks it too, although it
                ' is not passed to the message.
                If int_ord_nb > 0 Or int_ord_cst_nb > 0 Or int_est_nb > 0 Or int_inv_nb > 0 Or int_prch_nb > 0 Then
                    Call msg.sub_msg_320(int_est_nb, int_ord_nb, int_prch_nb, int_inv_nb, gstr_appli)
                    ' Clearing the selection means another click on delete stops at the
                    ' no-selection check until a row is picked again.
                    Me.dgv_list.ClearSelection()
                    Exit Sub
                End If
                Next

            Catch ex As Exception
                Call msg.sub_msg_000("frm_tbl_lng / bt_delete - checks", Err.Description, gstr_appli)
                str_bt = "cancel"
                Call sub_bt("cancel")
                Exit Sub
            End Try

            ' The mode only switches to delete once every usage check has passed.
            str_bt = "delete"
            Call sub_bt("delete")

            Try
                Dim row As DataGridViewRow
                ' Rows leave the grid and the bound table only; they reach the database on
                ' validate through adpt_lng.Update, and cancel brings them back by refilling.
                For Each row In Me.dgv_list.SelectedRows
                    row.DataBoundItem.Delete() ' Mono (a host fault): its grid's Rows.Remove leaves the bound row in the table
                Next
                Me.dgv_list.CancelEdit() ' Mono (a host fault): the delete begins an edit of the row moved up with the text of the row below it, which would be written into it

                ' When the last row is removed the form switches to the no-row state.
                If Me.dgv_list.Rows.Count < 1 Then
                    str_bt = "open"
                    Call sub_bt("norow")                                                        ' sub buttons condition no row to open
                    Exit Sub
                Else
                    Me.dgv_list.ClearSelection()
                End If

            Catch ex As Exception
                Call msg.sub_msg_000("frm_tbl_lng / bt_delete", Err.Description, gstr_appli)
                Me.bt_cancel.PerformClick()
                Exit Sub
            End Try
        End If

    End Sub

    '=============================================================================================================================================================
    ' BT cancel
    '=============================================================================================================================================================
    Friend Overrides Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_cancel_Click(sender, e)                                                       ' specifics to this form
        ' Cancel discards all pending changes by reloading the table from the database.
        bnds_lng.CancelEdit()                                                                    ' cancel and restore all values from database
        adpt_lng.Fill(ds.tbl_lng)
        ' Restores the sort by the name column of the interface language, e.g. "EN" gives
        ' "lng_en", replacing the id sort set by add and modify, unless a mode is kept.
        bnds_lng.Sort = If(str_bt = "add" Or str_bt = "delete" Or str_bt = "modify", "id_lng", "lng_" & gstr_lng.ToLower) ' a mode kept below stays sorted by id, as add and modify sort it: a renamed row keeps its place

        ' Order matters: norow is applied first, then the saved mode from str_bt overrides it, so
        ' an empty table during add still leaves the add buttons on.
        If Me.dgv_list.Rows.Count = 0 Then Call sub_bt("norow")                                 ' sub buttons condition to no row
        If str_bt = "add" Then Call bt_add_Click(sender, e) ' as Add does: Mono (a host fault) would count the last row refilled as the new row
        If str_bt = "delete" Then Call sub_bt("delete")                                         ' sub buttons condition to previous state from "delete"
        If str_bt = "modify" Then Call sub_bt("modify")                                         ' sub buttons condition to previous state from "modify"

    End Sub

    '=============================================================================================================================================================
    ' BT validate
    '=============================================================================================================================================================
    Friend Overrides Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_validate_Click(sender, e)                                                     ' specifics to this form

        '-------------------------------------------------------------------------------------------------------------------------------------------------------------
        Try
            ' EndEdit commits the pending grid edit to ds.tbl_lng, Update writes it, and Fill
            ' reloads so the table matches the database.
            dgv_list.ReadOnly = True ' Mono (a host fault): the refill below moves the grid's current cell over rows it has emptied and would check them as typed
            bnds_lng.EndEdit()                                                                  ' update values in database and in memory
            adpt_lng.Update(ds.tbl_lng)
            adpt_lng.Fill(ds.tbl_lng)

            ' Rows with both names empty are dropped; the new-row placeholder is skipped because
            ' the grid cannot remove it.
            For Each row As DataGridViewRow In Me.dgv_list.Rows.Cast(Of DataGridViewRow).ToList() ' Mono (a host fault): its row list throws once a row is deleted during the loop
                If Convert.ToString(row.Cells("dgv_list_col_1").Value) = String.Empty And Convert.ToString(row.Cells("dgv_list_col_2").Value) = String.Empty Then
                    If row.IsNewRow = False Then
                        row.DataBoundItem.Delete() ' Mono (a host fault): its grid's Rows.Remove leaves the bound row in the table
                    End If
                End If
            Next

            ' This second pass writes the removals from the loop above; the first Update runs
            ' before they happen.
            bnds_lng.EndEdit()                                                                  ' else some rows stay in database
            adpt_lng.Update(ds.tbl_lng)
            adpt_lng.Fill(ds.tbl_lng)

            bnds_lng.Sort = "lng_" & gstr_lng.ToLower

            ' Refreshes whichever record window is active so its language data follows the saved
            ' table, then shows its first tab.
            Select Case frm_01_mdi.ActiveMdiChild.Name
                Case "frm_orders"
                    Call sub_ord_updt()
                    frm_orders.tbc_1.SelectTab(0)

                Case "frm_invoices"
                    Call sub_inv_updt()
                    frm_invoices.tbc_1.SelectTab(0)

                Case "frm_estimates"
                    Call sub_est_updt()
                    frm_estimates.tbc_1.SelectTab(0)

                Case "frm_purchases"
                    Call sub_prch_updt()
                    frm_purchases.tbc_1.SelectTab(0)
            End Select

            ' Clearing the mode means a later cancel no longer restores an edit state.
            str_bt = ""
            If Me.dgv_list.Rows.Count < 1 Then Call sub_bt("norow") Else Call sub_bt("validate") ' sub buttons condition to no row
            Me.lbl_counter.Text = fnc.f_dgv_rows_nb(Me.dgv_list)
            Me.bt_close.Focus()

        Catch ex As Exception
            Call msg.sub_msg_000("frm_tbl_lng / bt_validate", Err.Description, gstr_appli)
            Me.bt_cancel.PerformClick()
            Exit Sub
        End Try

    End Sub

    '=============================================================================================================================================================
    Friend Overrides Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_close_Click(sender, e)                                                        ' specifics to this form
    End Sub

    '=============================================================================================================================================================
    Friend Overrides Sub dgv_list_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)
        MyBase.dgv_list_DataBindingComplete(sender, e)                                          ' specifics to this form
    End Sub

    '=============================================================================================================================================================
    Friend Overrides Sub dgv_list_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs)
        MyBase.dgv_list_EditingControlShowing(sender, e)                                        ' specifics to this form
        If TypeOf e.Control Is TextBox Then
            ' Language names are typed in upper case.
            DirectCast(e.Control, TextBox).CharacterCasing = CharacterCasing.Upper
        End If
    End Sub

    '=============================================================================================================================================================
    Friend Overrides Sub dgv_list_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        MyBase.dgv_list_CellEnter(sender, e)                                                    ' specifics to this form
        ' Cells that may not be edited in the current interface language are skipped by sending a
        ' TAB keystroke, which moves to the next cell.
        Dim str_col_name As String = Me.dgv_list.Columns(Me.dgv_list.CurrentCell.ColumnIndex).Name

        Select Case gstr_lng
            Case "EN"
                Select Case str_col_name
                    Case "dgv_list_col_2"
                        Exit Sub
                    Case Else
                        SendKeys.Send("{TAB}")
                End Select
            Case Else
                Select Case str_col_name
                    Case "dgv_list_col_1", "dgv_list_col_2"
                        Exit Sub
                    Case Else
                        SendKeys.Send("{TAB}")
                End Select
        End Select
    End Sub

    '=============================================================================================================================================================
    Friend Overrides Sub dgv_list_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs)
        MyBase.dgv_list_CellValidating(sender, e)                                               ' specifics to this form
        ' Pushes the typed text into the cell value before the checks below, because Value still
        ' holds the old content until the edit is committed.
        If bol_commit OrElse dgv_list.ReadOnly Then Exit Sub ' Mono raises CellValidating on each EndEdit, a read-only grid's too, and again inside CommitEdit (host differences)
        bol_commit = True : Me.dgv_list.CommitEdit(DataGridViewDataErrorContexts.Commit) : bol_commit = False

        '-------------------------------------------------------------------------------------------------------------------------------------------------------------
        Dim int_rpl As Integer

        If gstr_lng = "EN" Then
            If Trim(Me.dgv_list.CurrentRow.Cells("dgv_list_col_2").Value) = "" Then
                ' Skipped while the cancel button has focus, so an empty cell never blocks
                ' cancelling the edit.
                If Me.bt_cancel.Focused = False And Not ActiveControl Is bt_cancel Then ' Mono (a host fault): the check runs before the focus moves; the button clicked is already the active control
                    Call msg.sub_msg_011(gstr_appli)
                    e.Cancel = f_refuse() ' if true, value not valid
                    Exit Sub
                End If
            End If
        End If

        If gstr_lng <> "EN" Then
            ' A row with both names empty is let through when validate has focus; bt_validate then
            ' removes such rows instead of refusing the save.
            If Trim(Me.dgv_list.CurrentRow.Cells("dgv_list_col_1").Value) = "" And Trim(Me.dgv_list.CurrentRow.Cells("dgv_list_col_2").Value) = "" And (bt_validate.Focused Or ActiveControl Is bt_validate) Then Exit Sub

            ' Column indexes 0 and 1 are taken to be dgv_list_col_1 and dgv_list_col_2; reordering
            ' the columns changes which rule applies.
            Select Case Me.dgv_list.CurrentCell.ColumnIndex
                Case 0
                    If Trim(Me.dgv_list.CurrentRow.Cells("dgv_list_col_1").Value) = "" Then
                        If Me.bt_cancel.Focused = False And Not ActiveControl Is bt_cancel Then
                            Call msg.sub_msg_011(gstr_appli)
                            e.Cancel = f_refuse() ' if true, value not valid
                            Exit Sub
                        End If
                    End If

                Case 1
                    If Trim(Me.dgv_list.CurrentRow.Cells("dgv_list_col_2").Value) = "" Then
                        If Me.bt_cancel.Focused = False And Not ActiveControl Is bt_cancel Then
                            ' An empty second name is only a warning: answering No keeps the cell
                            ' in edit, any other answer accepts it empty.
                            int_rpl = msg.f_msg_220(gstr_appli)
                            If int_rpl = vbNo Then e.Cancel = f_refuse() ' if true, value not valid
                        End If
                    End If
            End Select
        End If

    End Sub

    '=============================================================================================================================================================
    Friend Overrides Sub dgv_list_CellValidated(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        MyBase.dgv_list_CellValidated(sender, e)                                                ' specifics to this form
        ' Stores the trimmed text, so leading and trailing spaces never reach the database.
        Me.dgv_list.CurrentCell.Value = Trim(Me.dgv_list.CurrentCell.FormattedValue)
    End Sub

    '=============================================================================================================================================================
    Friend Overrides Sub dgv_list_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs)
        MyBase.dgv_list_DefaultValuesNeeded(sender, e)                                          ' specifics to this form

        '-------------------------------------------------------------------------------------------------------------------------------------------------------------
        Dim int_next As Integer

        If ds.tbl_lng.Select().Length = 0 Then
            ' An empty table starts ids at 1.
            e.Row.Cells("dgv_list_col_id").Value = 1
        Else
            ' The next id is the highest id plus one, so ids 1, 2 and 5 give 6; gaps left by
            ' deletions are not reused.
            int_next = ds.tbl_lng.Compute("Max(id_lng)", Nothing)
            int_next = int_next + 1
            e.Row.Cells("dgv_list_col_id").Value = int_next
        End If

    End Sub

    '=============================================================================================================================================================
    Friend Overrides Sub dgv_list_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        MyBase.dgv_list_DataError(sender, e)                                                    ' specifics to this form
    End Sub


    '=============================================================================================================================================================
    ' sub general
    '=============================================================================================================================================================
    Private Sub sub_start()
        fnc.sub_start_contextmenu(Me, cntm_cfg)                                                 ' sub start contextmenus
        fnc.sub_start_frm(Me)                                                                   ' sub start form

        Call sub_txt_tbl_lng()
        Call sub_maxlgt_lng()

        Me.pct_help.Visible = False
        ' The designer height of pnl_b is 0; its real height is taken from dsgn.
        Me.pnl_b.Height = dsgn.int_pnl_b_h + 12

        Me.dgv_list.BackgroundColor = dsgn.clr_tbp                                           ' background color to avoid empty space
        ' The grid starts read-only; only the add, modify and delete modes make it editable.
        Me.dgv_list.ReadOnly = True
        Me.dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
        Me.dgv_list_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
        Me.dgv_list_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_bold

        Call sub_bnd_lng()
        ' The list is sorted by the name column matching the interface language.
        bnds_lng.Sort = "lng_" & gstr_lng.ToLower
    End Sub

    '=============================================================================================================================================================
    Private Sub sub_bt(ByVal a_arg As String)                                                   ' sub conditions of the buttons and panel
        Select Case a_arg

            '-------------------------------------------------------------------------------------------------------------------------------------------------------------
            Case "open"
                Me.dgv_list.ReadOnly = True
                Me.dgv_list.RowsDefaultCellStyle.SelectionBackColor = Me.dgv_list.RowsDefaultCellStyle.BackColor
                Me.dgv_list.AllowUserToAddRows = False
                Me.dgv_list.AllowUserToDeleteRows = False
                Call fnc.sub_bt_tbl("open", Me.bt_add, Me.bt_modify, Me.bt_delete, Me.bt_close, Me.bt_cancel, Me.bt_validate)
                Call fnc.sub_cntm_cfg("open", Me.cntm_cfg_add, Me.cntm_cfg_modify, Me.cntm_cfg_delete, Me.cntm_cfg_cancel, Me.cntm_cfg_validate, Me.cntm_cfg_close)

                '-------------------------------------------------------------------------------------------------------------------------------------------------------------
            Case "add"
                Me.dgv_list.ReadOnly = False
                Me.dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                Me.dgv_list.AllowUserToAddRows = True
                Me.dgv_list.AllowUserToDeleteRows = False
                Call fnc.sub_bt_tbl("add", Me.bt_add, Me.bt_modify, Me.bt_delete, Me.bt_close, Me.bt_cancel, Me.bt_validate)
                Call fnc.sub_cntm_cfg("add", Me.cntm_cfg_add, Me.cntm_cfg_modify, Me.cntm_cfg_delete, Me.cntm_cfg_cancel, Me.cntm_cfg_validate, Me.cntm_cfg_close)

                '-------------------------------------------------------------------------------------------------------------------------------------------------------------
            Case "delete"
                Me.dgv_list.ReadOnly = False
                Me.dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                Me.dgv_list.AllowUserToAddRows = False
                Me.dgv_list.AllowUserToDeleteRows = True
                Call fnc.sub_bt_tbl("delete", Me.bt_add, Me.bt_modify, Me.bt_delete, Me.bt_close, Me.bt_cancel, Me.bt_validate)
                Call fnc.sub_cntm_cfg("delete", Me.cntm_cfg_add, Me.cntm_cfg_modify, Me.cntm_cfg_delete, Me.cntm_cfg_cancel, Me.cntm_cfg_validate, Me.cntm_cfg_close)

                '-------------------------------------------------------------------------------------------------------------------------------------------------------------
            Case "modify"
                Me.dgv_list.ReadOnly = False
                Me.dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                Me.dgv_list.AllowUserToAddRows = False
                Me.dgv_list.AllowUserToDeleteRows = False
                Call fnc.sub_bt_tbl("modify", Me.bt_add, Me.bt_modify, Me.bt_delete, Me.bt_close, Me.bt_cancel, Me.bt_validate)
                Call fnc.sub_cntm_cfg("modify", Me.cntm_cfg_add, Me.cntm_cfg_modify, Me.cntm_cfg_delete, Me.cntm_cfg_cancel, Me.cntm_cfg_validate, Me.cntm_cfg_close)

                '-------------------------------------------------------------------------------------------------------------------------------------------------------------
            Case "cancel"
                Me.dgv_list.ReadOnly = True
                Me.dgv_list.RowsDefaultCellStyle.SelectionBackColor = Me.dgv_list.RowsDefaultCellStyle.BackColor
                Me.dgv_list.AllowUserToAddRows = False
                Me.dgv_list.AllowUserToDeleteRows = False
                Call fnc.sub_bt_tbl("cancel", Me.bt_add, Me.bt_modify, Me.bt_delete, Me.bt_close, Me.bt_cancel, Me.bt_validate)
                Call fnc.sub_cntm_cfg("cancel", Me.cntm_cfg_add, Me.cntm_cfg_modify, Me.cntm_cfg_delete, Me.cntm_cfg_cancel, Me.cntm_cfg_validate, Me.cntm_cfg_close)

                '-------------------------------------------------------------------------------------------------------------------------------------------------------------
            Case "validate"
                Me.dgv_list.ReadOnly = True
                Me.dgv_list.RowsDefaultCellStyle.SelectionBackColor = Me.dgv_list.RowsDefaultCellStyle.BackColor
                Me.dgv_list.AllowUserToAddRows = False
                Me.dgv_list.AllowUserToDeleteRows = False
                Call fnc.sub_bt_tbl("validate", Me.bt_add, Me.bt_modify, Me.bt_delete, Me.bt_close, Me.bt_cancel, Me.bt_validate)
                Call fnc.sub_cntm_cfg("validate", Me.cntm_cfg_add, Me.cntm_cfg_modify, Me.cntm_cfg_delete, Me.cntm_cfg_cancel, Me.cntm_cfg_validate, Me.cntm_cfg_close)

            Case "norow"
                Me.dgv_list.ReadOnly = True
                Me.dgv_list.RowsDefaultCellStyle.SelectionBackColor = Me.dgv_list.RowsDefaultCellStyle.BackColor
                Me.dgv_list.AllowUserToAddRows = False
                Me.dgv_list.AllowUserToDeleteRows = False
                Call fnc.sub_bt_tbl("norow", Me.bt_add, Me.bt_modify, Me.bt_delete, Me.bt_close, Me.bt_cancel, Me.bt_validate)
                Call fnc.sub_cntm_cfg("norow", Me.cntm_cfg_add, Me.cntm_cfg_modify, Me.cntm_cfg_delete, Me.cntm_cfg_cancel, Me.cntm_cfg_validate, Me.cntm_cfg_close)

                '-------------------------------------------------------------------------------------------------------------------------------------------------------------
            Case Else
                Me.dgv_list.ReadOnly = True
                Me.dgv_list.RowsDefaultCellStyle.SelectionBackColor = Me.dgv_list.RowsDefaultCellStyle.BackColor
                Me.dgv_list.AllowUserToAddRows = False
                Me.dgv_list.AllowUserToDeleteRows = False
                Call fnc.sub_bt_tbl("open", Me.bt_add, Me.bt_modify, Me.bt_delete, Me.bt_close, Me.bt_cancel, Me.bt_validate)
                Call fnc.sub_cntm_cfg("open", Me.cntm_cfg_add, Me.cntm_cfg_modify, Me.cntm_cfg_delete, Me.cntm_cfg_cancel, Me.cntm_cfg_validate, Me.cntm_cfg_close)

        End Select

    End Sub

    '=============================================================================================================================================================

End Class
'=================================================================================================================================================================
