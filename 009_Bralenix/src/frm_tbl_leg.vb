''' <summary>
''' Edits one table, ds.tbl_appli_leg, in a grid bound through bnds_appli_leg and read and written
''' by adpt_appli_leg. The form works in modes ("open", "add", "modify", "delete", "cancel",
''' "validate", "norow"), and sub_bt turns each mode into grid editing flags and into button and
''' context-menu states. The field str_bt records the pending action so that Cancel can refill the
''' table and go back to that action. Delete refuses any row whose id is still used in tbl_est,
''' tbl_prch or tbl_inv. Validate saves, removes rows whose two text columns are both blank, saves
''' again, refills, and refreshes an open invoices, estimates or purchases window.
''' </summary>
Public Class frm_tbl_leg

    '─ Declarations ─────────────────────────────────────────────────────────────────
    Private str_bt As String = ""

    '─ Process ──────────────────────────────────────────────────────────────────────
    Friend Overrides Sub frm_01_cfg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '
        MyBase.frm_01_cfg_Load(sender, e)
        ' Sets up the form, the texts and the binding after the base load has run; everything
        ' after this relies on bnds_appli_leg being bound and sorted.
        sub_start()

        ' If the global flag reads "error" after startup, it is cleared before the form closes, so
        ' the next form that checks it does not close too.
        If gstr_error = "error" Then
            gstr_error = ""
            Me.Close()
        End If

    End Sub

    Friend Overrides Sub frm_01_cfg_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '
        MyBase.frm_01_cfg_Shown(sender, e)

        '▪▪
        If ds.tbl_appli_leg.Rows.Count = 0 Then
            ' An empty table starts in "norow" mode, which gives the same read-only grid as "open"
            ' but passes "norow" to the button and menu helpers.
            sub_bt("norow")
        Else
            sub_bt("open")
        End If

        ' The counter is filled here, after binding, and filled again only after Validate.
        lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)

        bt_close.Focus()
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        dgv_list.Visible = True
        ' Opacity is raised only after the labels and the grid have been made visible.
        Me.Opacity = 100

    End Sub

    Private Sub frm_tbl_leg_KeyUp(ByVal sender As System.Object, _
                                  ByVal e As System.Windows.Forms.KeyEventArgs) _
                                  Handles Me.KeyUp
        '
        If dgv_list.Enabled Then
            ' The arrow keys move the binding source's position, and the grid's current row
            ' follows it; this works only while the grid is enabled.
            If e.KeyCode = Keys.Up Then
                bnds_appli_leg.MovePrevious()
            End If
            If e.KeyCode = Keys.Down Then
                bnds_appli_leg.MoveNext()
            End If
        End If

    End Sub
    Private Sub frm_tbl_leg_MouseWheel(ByVal sender As Object, _
                                       ByVal e As System.Windows.Forms.MouseEventArgs) _
                                       Handles Me.MouseWheel
        '
        If dgv_list.Enabled Then
            ' A positive Delta (wheel turned away from the user, e.g. 120) moves to the previous
            ' record; a Delta of -120 or 0 moves to the next one.
            If e.Delta > 0 Then
                bnds_appli_leg.MovePrevious()
            Else
                bnds_appli_leg.MoveNext()
            End If
        End If

    End Sub

    '─ Buttons ──────────────────────────────────────────────────────────────────────
    Friend Overrides Sub bt_add_Click(ByVal sender As Object, _
                                      ByVal e As System.EventArgs)
        '
        MyBase.bt_add_Click(sender, e)

        '▪ trier à id avant d'ajouter
        bnds_appli_leg.Sort = "id_appli_leg"

        '▪ définir type /bt_cancel
        str_bt = "add"

        '▪ boutons
        sub_bt("add")
        If dgv_list.Rows.Count = bnds_appli_leg.Count Then ' Mono (a host fault): its grid adds no new row while it counts the record saved last as the one being typed; cancelling on the last row ends that, on the column edited next (below): Mono's move from one cell of its new row, in edit, to the other checked the cell left or crashed (French)
            dgv_list.CurrentCell = dgv_list.Item(If(gstr_lng = "EN", "dgv_list_col_2", "dgv_list_col_1"), dgv_list.Rows.Count - 1)
            dgv_list.CancelEdit()
        End If

        '▪ focus dgv_cell
        Try
            ' With a single row, focus goes to row 0. Otherwise it goes to the last row, which in
            ' add mode is the grid's new-row slot. English ("EN") starts typing in col_2 and every
            ' other language in col_1.
            If dgv_list.Rows.Count = 1 Then
                If gstr_lng = "EN" Then
                    fnc.sub_dgv_focus(dgv_list, "dgv_list_col_2", 0)
                Else
                    fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", 0)
                End If
            Else
                Select Case gstr_lng
                    Case "EN"
                        fnc.sub_dgv_focus(dgv_list, _
                                         "dgv_list_col_2", _
                                         dgv_list.Rows.Count - 1)
                    Case Else
                        fnc.sub_dgv_focus(dgv_list, _
                                         "dgv_list_col_1", _
                                         dgv_list.Rows.Count - 1)
                End Select
            End If
        Catch ex As Exception
            ' If focusing fails, the error is shown and Cancel is clicked. Because str_bt is
            ' already "add", Cancel refills the table and runs Add again.
            msg.sub_msg_000("frm_tbl_leg / bt_add", _
                            Err.Description, _
                            gstr_appli)
            bt_cancel.PerformClick()
        End Try

    End Sub
    ''' <summary>
    ''' Puts the grid into edit mode for existing rows, or switches to Add when there is nothing to
    ''' edit.
    ''' </summary>
    Friend Overrides Sub bt_modify_Click(ByVal sender As Object, _
                                         ByVal e As System.EventArgs)
        '
        MyBase.bt_modify_Click(sender, e)

        '▪ rien à modif ? on passe à l'ajout :
        If dgv_list.Rows.Count < 1 Then
            ' With no rows, add mode is set before Add is clicked, so Add starts from the same
            ' grid state it would set itself.
            sub_bt("add")
            bt_add.PerformClick()
        Else

            '▪ définir type /bt_cancel
            str_bt = "modify"

            '▪ boutons
            sub_bt("modify")

            '▪ msg
            msg.sub_msg_222(gstr_appli)

            '▪ focus dgv_cell
            fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", 0)
            ' Focus always goes to col_1 of row 0 whatever the language, and that row is selected
            ' so it shows the edit color set by sub_bt.
            dgv_list.CurrentRow.Selected = True

        End If

    End Sub
    ''' <summary>
    ''' Deletes the selected rows only if none of them is referenced. The rows leave the table here
    ''' and reach the database only when Validate calls Update.
    ''' </summary>
    Friend Overrides Sub bt_delete_Click(ByVal sender As Object, _
                                         ByVal e As System.EventArgs)
        '
        MyBase.bt_delete_Click(sender, e)

        '▪
        If dgv_list.SelectedRows.Count = 0 Then
            ' With nothing selected, a message is shown and the mode and str_bt stay as they were.
            msg.sub_msg_012(gstr_appli)
        Else

            '▪ checks
            '▪▪▪ vérifier si valeur pour affaire utilisée
            Dim int_est As Integer
            Dim int_prch As Integer
            Dim int_inv As Integer
            Dim str_id As String
            '▪▪▪
            Try
                ' The first referenced row stops the whole operation. Its counts are shown, the
                ' selection is cleared and no row is deleted, not even the unreferenced ones.
                ' Example: ids 3 and 5 are selected and id 5 appears in two quote rows, so
                ' sub_msg_320 gets (2, 0, 0, 0) and both rows stay.
                For Each row As DataGridViewRow In dgv_list.SelectedRows
                With dgv_list
                    ' Each selected row's id is checked against quotes, purchases and invoices.
                    str_id = row.Cells("dgv_list_col_id").Value.ToString
                    '
                    int_est = ds.tbl_est.Select("[id_appli_leg] = '" & str_id & "'").Length ' each count on its table: filtered here, the sources the screens share kept the filter (a screen showed another record)
                    int_prch = ds.tbl_prch.Select("[id_appli_leg] = '" & str_id & "'").Length
                    int_inv = ds.tbl_inv.Select("[id_appli_leg] = '" & str_id & "'").Length
                End With
                '▪▪▪
                If int_est > 0 Or int_prch > 0 Or int_inv > 0 Then
                    ' The second argument is always 0 here; only the quote, purchase and invoice
                    ' counts come from the data.
                    msg.sub_msg_320(int_est, 0, int_prch, int_inv, gstr_appli)
                    dgv_list.ClearSelection()
                    Exit Sub
                End If
                Next
            Catch ex As Exception
                ' If a check fails, the grid goes back to the read-only "cancel" state and nothing
                ' is deleted.
                msg.sub_msg_000("frm_tbl_leg / bt_delete - checks", _
                                Err.Description, _
                                gstr_appli)
                str_bt = "cancel"
                sub_bt("cancel")
                Exit Sub
            End Try

            '▪ définir type /bt_cancel
            str_bt = "delete"

            '▪ boutons
            sub_bt("delete")

            '▪ supprimer
            Try
                ' The bound row is deleted rather than the grid row, so the change is recorded in
                ' the table and written when Validate calls Update.
                For Each row As DataGridViewRow In dgv_list.SelectedRows
                    row.DataBoundItem.Delete() ' Mono (a host fault): its grid's Rows.Remove leaves the bound row in the table
                Next
                dgv_list.CancelEdit() ' Mono (a host fault): the delete begins an edit of the row moved up with the text of the row below it, which would be written into it
                '▪
                If dgv_list.Rows.Count < 1 Then
                    ' When the last row is gone, str_bt becomes "open", so a later Cancel refills
                    ' the table without reopening delete mode.
                    str_bt = "open"
                    sub_bt("norow")
                    Exit Sub
                Else
                    dgv_list.ClearSelection()
                End If
            Catch ex As Exception
                msg.sub_msg_000("frm_tbl_leg / bt_delete", Err.Description, gstr_appli)
                ' An error during the delete is shown, and Cancel then refills the table from the
                ' adapter.
                bt_cancel.PerformClick()
            End Try

        End If

    End Sub
    ''' <summary>
    ''' Drops pending edits, refills the table from the adapter and then goes back to the action
    ''' recorded in str_bt.
    ''' </summary>
    Friend Overrides Sub bt_cancel_Click(ByVal sender As Object, _
                                         ByVal e As System.EventArgs)
        '
        MyBase.bt_cancel_Click(sender, e)
        ' The binding source's current edit is cancelled before the refill so the uncommitted row
        ' is not written into the table during Fill.
        bnds_appli_leg.CancelEdit()

        '▪ actualiser
        adpt_appli_leg.Fill(ds.tbl_appli_leg)
        ' The sort is set again after every refill so the rows keep their id order.
        bnds_appli_leg.Sort = "id_appli_leg"

        ' "norow" is set first, then the action is restored: "add" runs Add again and "delete" or
        ' "modify" reopens that mode. When str_bt is "", "open" or "cancel", none of the three
        ' later lines runs.
        If dgv_list.Rows.Count = 0 Then sub_bt("norow")
        If str_bt = "add" Then bt_add_Click(sender, e) ' as Add does: Mono (a host fault) would count the last row refilled as the new row
        If str_bt = "delete" Then sub_bt("delete")
        If str_bt = "modify" Then sub_bt("modify")

    End Sub
    ''' <summary>
    ''' Saves the table in two passes, refreshes the form the user is working on, and returns to a
    ''' read-only mode.
    ''' </summary>
    Friend Overrides Sub bt_validate_Click(ByVal sender As Object, _
                                           ByVal e As System.EventArgs)
        '
        MyBase.bt_validate_Click(sender, e)
        Try

            dgv_list.ReadOnly = True ' Mono (a host fault): the refill below moves the grid's current cell over rows it has emptied and would check them as typed
            ' EndEdit commits the row being typed into the table so that Update sends it too; the
            ' refill then loads the saved state back.
            bnds_appli_leg.EndEdit()
            adpt_appli_leg.Update(ds.tbl_appli_leg)
            adpt_appli_leg.Fill(ds.tbl_appli_leg)

            '▪ checks avant update dgv
            For Each row As DataGridViewRow In dgv_list.Rows.Cast(Of DataGridViewRow).ToList() ' Mono (a host fault): its row list throws once a row is deleted during the loop
                ' A row whose two text columns are both blank is deleted; the new-row placeholder
                ' is skipped. Example: a row with col_1 "" and col_2 "" goes, but a row with only
                ' col_2 filled stays.
                If Convert.ToString(row.Cells("dgv_list_col_1").Value) = String.Empty And _
                   Convert.ToString(row.Cells("dgv_list_col_2").Value) = String.Empty Then
                    If Not row.IsNewRow Then
                        row.DataBoundItem.Delete() ' Mono (a host fault): its grid's Rows.Remove leaves the bound row in the table
                    End If
                End If
            Next

            '▪ update dgv
            bnds_appli_leg.EndEdit()
            ' The second Update writes the deletions made by the loop above.
            adpt_appli_leg.Update(ds.tbl_appli_leg)

            '▪ actualiser / refill
            adpt_appli_leg.Fill(ds.tbl_appli_leg)
            bnds_appli_leg.Sort = "id_appli_leg"

            '▪▪ actualiser
            Select Case frm_01_mdi.ActiveMdiChild.Name
                Case "frm_invoices"
                    '▪ invoices
                    sub_inv_updt()
                    frm_invoices.tbc_1.SelectTab(0)
                Case "frm_estimates"
                    '▪ estimates
                    sub_est_updt()
                    frm_estimates.tbc_1.SelectTab(0)
                Case "frm_purchases"
                    '▪ purchases
                    sub_prch_updt()
                    frm_purchases.tbc_1.SelectTab(0)
            End Select

            '▪
            str_bt = ""
            If dgv_list.Rows.Count < 1 Then
                sub_bt("norow")
            Else
                sub_bt("validate")
            End If

            '▪
            lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)
            bt_close.Focus()

        Catch ex As Exception
            ' Any error is shown and Cancel is clicked, which refills the table from the adapter
            ' and restores the mode recorded in str_bt.
            msg.sub_msg_000("frm_tbl_leg / bt_validate", _
                            Err.Description, _
                            gstr_appli)
            bt_cancel.PerformClick()
        End Try

    End Sub
    Friend Overrides Sub bt_close_Click(ByVal sender As Object, _
                                        ByVal e As System.EventArgs)
        '
        MyBase.bt_close_Click(sender, e)

    End Sub

    '─ datagridview ─────────────────────────────────────────────────────────────────
    Friend Overrides Sub dgv_list_DataBindingComplete(ByVal sender As Object, _
                                                      ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)
        '
        MyBase.dgv_list_DataBindingComplete(sender, e)

    End Sub
    Friend Overrides Sub dgv_list_CellEnter(ByVal sender As Object, _
                                            ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        '
        MyBase.dgv_list_CellEnter(sender, e)

        ' Entering any column other than col_1 or col_2 sends a Tab, and each Tab fires this
        ' handler again. Focus therefore keeps moving until it lands in one of the two text
        ' columns.
        With dgv_list
            '▪▪▪
            Dim str_name As String = .Columns(.CurrentCell.ColumnIndex).Name
            '▪▪▪
            Select Case str_name
                Case "dgv_list_col_1", _
                     "dgv_list_col_2"
                Case Else 'tab pour passer de colonne
                    SendKeys.Send("{TAB}")
            End Select
        End With

    End Sub
    ''' <summary>
    ''' Only leading spaces are removed from the formatted value. Example: "  abc " becomes "abc ".
    ''' </summary>
    Friend Overrides Sub dgv_list_CellValidated(ByVal sender As Object, _
                                                ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        '
        MyBase.dgv_list_CellValidated(sender, e)

        '▪ enlever espaces début
        dgv_list.CurrentCell.Value = LTrim(dgv_list.CurrentCell.FormattedValue)

    End Sub
    ''' <summary>
    ''' Gives a new grid row the next id before the user types into it.
    ''' </summary>
    Friend Overrides Sub dgv_list_DefaultValuesNeeded(ByVal sender As Object, _
                                                      ByVal e As System.Windows.Forms.DataGridViewRowEventArgs)
        '
        MyBase.dgv_list_DefaultValuesNeeded(sender, e)

        '▪ incrémenter id
        If ds.tbl_appli_leg.Select().Length = 0 Then
            e.Row.Cells("dgv_list_col_id").Value = 1
        Else
            Dim int_id As Integer

            ' Compute takes the largest id among the current rows. Example: ids 1, 2 and 7 give 7
            ' + 1 = 8, so the gap ids 3 to 6 are not reused.
            int_id = ds.tbl_appli_leg.Compute("Max(id_appli_leg)", Nothing)
            int_id = int_id + 1

            e.Row.Cells("dgv_list_col_id").Value = int_id
        End If

    End Sub

    '─ Subs.
    Private Sub sub_start()

        '▪ form
        fnc.sub_start_contextmenu(Me, cntm_cfg)
        ' Form setup runs first; the texts and maximum lengths are then applied by m_lng and
        ' m_maxlgt before the binding is made.
        fnc.sub_start_frm(Me)

        '▪ label + max lgt
        m_lng.sub_txt_tbl_leg()
        m_maxlgt.sub_maxlgt_leg()

        '▪ pct_help
        pct_help.Visible = False

        '▪▪
        pnl_b.Height = m_varsys.dsgn.int_pnl_b_h + 12

        '▪ dgv
        dgv_list.BackgroundColor = dsgn.clr_tbp
        ' The grid starts read-only; only the add, modify and delete modes of sub_bt make it
        ' editable.
        dgv_list.ReadOnly = True
        dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl

        '▪ bnds
        m_bnd.sub_bnd_appli_leg()
        ' The binding is created here and sorted by id, the same sort that Add, Cancel and
        ' Validate apply again.
        bnds_appli_leg.Sort = "id_appli_leg"

    End Sub
    ''' <summary>
    ''' Maps a mode string to the grid's ReadOnly, AddRows and DeleteRows flags and passes the same
    ''' string to the button and context-menu helpers. An unknown string is handled as "open".
    ''' </summary>
    Private Sub sub_bt(ByVal a_arg As String)

        '▪
        Select Case a_arg

            '▪▪
            Case "open"
                ' In the read-only modes the selection color equals the row background, so a
                ' selected row does not stand out.
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                '▪▪▪
                fnc.sub_bt_tbl("open", _
                           bt_add, _
                           bt_modify, _
                           bt_delete, _
                           bt_close, _
                           bt_cancel, _
                           bt_validate)
                '▪▪▪
                fnc.sub_cntm_cfg("open", _
                                     cntm_cfg_add, _
                                     cntm_cfg_modify, _
                                     cntm_cfg_delete, _
                                     cntm_cfg_cancel, _
                                     cntm_cfg_validate, _
                                     cntm_cfg_close)

            '▪▪
            Case "add"
                ' Add is the only mode that shows the new-row slot; existing rows also stay
                ' editable because ReadOnly is off.
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = True
                dgv_list.AllowUserToDeleteRows = False
                '▪▪▪
                fnc.sub_bt_tbl("add", _
                           bt_add, _
                           bt_modify, _
                           bt_delete, _
                           bt_close, _
                           bt_cancel, _
                           bt_validate)
                '▪▪▪
                fnc.sub_cntm_cfg("add", _
                                 cntm_cfg_add, _
                                 cntm_cfg_modify, _
                                 cntm_cfg_delete, _
                                 cntm_cfg_cancel, _
                                 cntm_cfg_validate, _
                                 cntm_cfg_close)

            '▪▪
            Case "delete"
                ' Delete is the only mode that lets the user remove rows from the grid itself.
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = True
                '▪▪▪
                fnc.sub_bt_tbl("delete", _
                           bt_add, _
                           bt_modify, _
                           bt_delete, _
                           bt_close, _
                           bt_cancel, _
                           bt_validate)
                '▪▪▪
                fnc.sub_cntm_cfg("delete", _
                                 cntm_cfg_add, _
                                 cntm_cfg_modify, _
                                 cntm_cfg_delete, _
                                 cntm_cfg_cancel, _
                                 cntm_cfg_validate, _
                                 cntm_cfg_close)

            '▪▪
            Case "modify"
                ' Modify allows edits to existing rows but neither adding nor removing rows.
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                '▪▪▪
                fnc.sub_bt_tbl("modify", _
                           bt_add, _
                           bt_modify, _
                           bt_delete, _
                           bt_close, _
                           bt_cancel, _
                           bt_validate)
                '▪▪▪
                fnc.sub_cntm_cfg("modify", _
                                 cntm_cfg_add, _
                                 cntm_cfg_modify, _
                                 cntm_cfg_delete, _
                                 cntm_cfg_cancel, _
                                 cntm_cfg_validate, _
                                 cntm_cfg_close)

            '▪▪
            Case "cancel"
                ' "cancel" gives the same grid flags as "open" and differs only in the string
                ' passed to the helpers.
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                '▪▪▪
                fnc.sub_bt_tbl("cancel", _
                           bt_add, _
                           bt_modify, _
                           bt_delete, _
                           bt_close, _
                           bt_cancel, _
                           bt_validate)
                '▪▪▪
                fnc.sub_cntm_cfg("cancel", _
                                 cntm_cfg_add, _
                                 cntm_cfg_modify, _
                                 cntm_cfg_delete, _
                                 cntm_cfg_cancel, _
                                 cntm_cfg_validate, _
                                 cntm_cfg_close)

            '▪▪
            Case "validate"
                ' After a save the grid is read-only, like "open", but the helpers get "validate".
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                '▪▪▪
                fnc.sub_bt_tbl("validate", _
                           bt_add, _
                           bt_modify, _
                           bt_delete, _
                           bt_close, _
                           bt_cancel, _
                           bt_validate)
                '▪▪▪
                fnc.sub_cntm_cfg("validate", _
                                 cntm_cfg_add, _
                                 cntm_cfg_modify, _
                                 cntm_cfg_delete, _
                                 cntm_cfg_cancel, _
                                 cntm_cfg_validate, _
                                 cntm_cfg_close)

            '▪▪
            Case "norow"
                ' "norow" keeps the grid read-only; the helpers decide which buttons are usable on
                ' an empty table.
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                '▪▪▪
                fnc.sub_bt_tbl("norow", _
                           bt_add, _
                           bt_modify, _
                           bt_delete, _
                           bt_close, _
                           bt_cancel, _
                           bt_validate)
                '▪▪▪
                fnc.sub_cntm_cfg("norow", _
                                 cntm_cfg_add, _
                                 cntm_cfg_modify, _
                                 cntm_cfg_delete, _
                                 cntm_cfg_cancel, _
                                 cntm_cfg_validate, _
                                 cntm_cfg_close)

            '▪▪
            Case Else
                ' Any other string, including "", gets the "open" grid flags and passes "open" to
                ' the helpers.
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                '▪▪▪
                fnc.sub_bt_tbl("open", _
                           bt_add, _
                           bt_modify, _
                           bt_delete, _
                           bt_close, _
                           bt_cancel, _
                           bt_validate)
                '▪▪▪
                fnc.sub_cntm_cfg("open", _
                                     cntm_cfg_add, _
                                     cntm_cfg_modify, _
                                     cntm_cfg_delete, _
                                     cntm_cfg_cancel, _
                                     cntm_cfg_validate, _
                                     cntm_cfg_close)

        End Select

    End Sub

End Class
