''' <summary>
''' Lets the user edit the accounts table in a grid bound through m_bnd.bnds_acc to
''' m_bnd.ds.tbl_acc, overriding a base form's Add, Modify, Delete, Cancel, Validate and Close
''' handlers. sub_bt puts the grid, buttons and context menu into one mode, and str_bt remembers the
''' pending action so Cancel can reload the table and return to that same mode. Deletes and edits
''' stay in the DataTable until Validate writes them through adpt_acc, refills, drops rows left
''' blank in all four columns, then writes and refills again. Deletion is refused while any selected
''' account is used by invoices. Close puts the shared source's sort back to acc_name and reapplies
''' the invoice screen's filter.
''' </summary>
Public Class frm_tbl_acc

    ''' <summary>
    ''' Pending action: "add", "modify", "delete", "cancel", "open", or "" after a successful
    ''' Validate; bt_cancel_Click reads it to choose the mode to re-enter after reloading.
    ''' </summary>
    Private str_bt As String = ""

    ''' <summary>
    ''' The base load runs first, then sub_start binds the grid; if the global error flag reads
    ''' "error" afterwards, it is reset before the form closes itself.
    ''' </summary>
    Friend Overrides Sub frm_01_cfg_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_cfg_Load(sender, e)

        sub_start()

        If m_varsys.gstr_error = "error" Then
            m_varsys.gstr_error = ""
            Me.Close()
        End If

    End Sub

    Friend Overrides Sub frm_01_cfg_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_cfg_Shown(sender, e)

        ' The starting mode depends only on the row count: an empty table gives "norow", anything
        ' else gives "open".
        If m_bnd.ds.tbl_acc.Rows.Count = 0 Then
            sub_bt("norow")
        Else
            sub_bt("open")
        End If

        lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)
        bt_close.Focus()

        ' The title, subtitle and grid are shown and the form made opaque only after the mode,
        ' counter and focus are set.
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        dgv_list.Visible = True
        Me.Opacity = 100
    End Sub

    Private Sub frm_tbl_acc_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Up and Down move the binding source itself, so the invoice screen sharing bnds_acc
        ' follows; nothing moves while the grid is disabled.
        If dgv_list.Enabled Then
            If e.KeyCode = Keys.Up Then m_bnd.bnds_acc.MovePrevious()
            If e.KeyCode = Keys.Down Then m_bnd.bnds_acc.MoveNext()
        End If
    End Sub

    Private Sub frm_tbl_acc_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        If dgv_list.Enabled Then
            ' A positive Delta moves to the previous record; zero or negative moves to the next.
            If e.Delta > 0 Then m_bnd.bnds_acc.MovePrevious() Else m_bnd.bnds_acc.MoveNext()
        End If
    End Sub

    Friend Overrides Sub pct_help_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.pct_help_Click(sender, e)
        ' The value is handed through the global before frm_hlp opens modally.
        m_varsys.gstr_pass_1 = "6"
        m_functions.sub_open_modal(frm_hlp)
    End Sub

    Friend Overrides Sub bt_add_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_add_Click(sender, e)

        ' The editor works in id order, which Close replaces with acc_name for the invoice screen.
        m_bnd.bnds_acc.Sort = "id_acc"
        str_bt = "add"
        sub_bt("add")
        ' With AllowUserToAddRows on, the grid normally shows one row more than the source, e.g. 3
        ' accounts give 4 grid rows; equal counts mean the placeholder row is absent.
        If dgv_list.Rows.Count = m_bnd.bnds_acc.Count Then ' Mono (a host fault): its grid adds no new row while it counts the record saved last as the one being typed; cancelling on the last row ends that
            dgv_list.CurrentCell = dgv_list.Item("dgv_list_col_1", dgv_list.Rows.Count - 1)
            dgv_list.CancelEdit()
        End If

        Try
            ' A single grid row is the new-row placeholder of an empty table, so row 0 is focused;
            ' otherwise focus goes to the last row, the placeholder, which is also selected.
            If dgv_list.Rows.Count = 1 Then
                m_varsys.fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", 0)
            Else
                m_varsys.fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", dgv_list.Rows.Count - 1)
                dgv_list.CurrentRow.Selected = True
            End If

        Catch ex As Exception
            ' Any failure is reported, then Cancel reloads the table and, since str_bt is "add",
            ' runs this handler again.
            m_varsys.msg.sub_msg_000("frm_tbl_acc / bt_add", Err.Description, m_varsys.gstr_appli)
            bt_cancel.PerformClick()
        End Try
    End Sub

    Friend Overrides Sub bt_modify_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_modify_Click(sender, e)

        ' With no rows there is nothing to modify, so the form switches to adding instead.
        If dgv_list.Rows.Count < 1 Then
            sub_bt("add")
            bt_add.PerformClick()
        Else
            str_bt = "modify"
            sub_bt("modify")
            m_varsys.msg.sub_msg_222(m_varsys.gstr_appli)

            ' Editing starts on the first row's first column, whichever row was current.
            m_varsys.fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", 0)
            dgv_list.CurrentRow.Selected = True
        End If
    End Sub

    Friend Overrides Sub bt_delete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_delete_Click(sender, e)

        ' Nothing selected only shows a message; the mode is not changed.
        If dgv_list.SelectedRows.Count = 0 Then
            m_varsys.msg.sub_msg_012(m_varsys.gstr_appli)

        Else
            Dim str_id_acc_line As String
            Dim int_inv_nb As Integer

            Try
                ' Each selected row's id is checked against invoices.
                For Each row As DataGridViewRow In dgv_list.SelectedRows
                ' The id is read as text to build the filter string on the invoices table.
                str_id_acc_line = row.Cells("dgv_list_col_id").Value.ToString
                ' The number of invoices that use this account, counted on their table (filtered
                ' here, the invoices screen's source kept the filter).
                int_inv_nb = m_bnd.ds.tbl_inv.Select("[id_acc] = '" & str_id_acc_line & "'").Length

                ' The first account found in use stops the whole deletion: no selected row is
                ' deleted, the selection is cleared and the invoice count is shown.
                If int_inv_nb > 0 Then
                    m_varsys.msg.sub_msg_320("0", "0", "0", int_inv_nb, m_varsys.gstr_appli)
                    dgv_list.ClearSelection()
                    Exit Sub
                End If
                Next

            Catch ex As Exception
                ' If the checks fail, the form returns to the read-only cancel mode without
                ' deleting anything.
                m_varsys.msg.sub_msg_000("frm_tbl_acc / bt_delete - checks", Err.Description, m_varsys.gstr_appli)
                str_bt = "cancel"
                sub_bt("cancel")
                Exit Sub
            End Try

            ' The mode changes before removing rows so the grid allows deletion.
            str_bt = "delete"
            sub_bt("delete")

            Try
                ' Rows are only marked deleted in the DataTable; they reach the database at
                ' Validate's Update, and Cancel refills the table from the adapter.
                For Each row As DataGridViewRow In dgv_list.SelectedRows
                    row.DataBoundItem.Delete() ' Mono (a host fault): its grid's Rows.Remove leaves the bound row in the table
                Next
                dgv_list.CancelEdit() ' Mono (a host fault): the delete begins an edit of the row moved up with the text of the row below it, which would be written into it

                ' After deleting the last row, str_bt becomes "open" so a later Cancel does not
                ' re-enter delete mode, and the grid shows the empty mode.
                If dgv_list.Rows.Count < 1 Then
                    str_bt = "open"
                    sub_bt("norow")
                Else
                    dgv_list.ClearSelection()
                End If

            Catch ex As Exception
                m_varsys.msg.sub_msg_000("frm_tbl_acc / bt_delete", Err.Description, m_varsys.gstr_appli)
                bt_cancel.PerformClick()
            End Try

        End If
    End Sub

    Friend Overrides Sub bt_cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_cancel_Click(sender, e)

        ' The current row's pending edit is dropped before the refill, so half-typed values are
        ' not committed into the reloaded table.
        m_bnd.bnds_acc.CancelEdit()
        m_bnd.adpt_acc.Fill(m_bnd.ds.tbl_acc)
        m_bnd.bnds_acc.Sort = "id_acc"

        ' After the reload the pending action is resumed: Add runs its whole handler again, Delete
        ' and Modify only restore their mode; any other str_bt leaves the mode set by the base
        ' handler, or "norow" when the grid is empty.
        If dgv_list.Rows.Count = 0 Then sub_bt("norow")
        If str_bt = "add" Then bt_add_Click(sender, e) ' as Add does: Mono (a host fault) would count the last row refilled as the new row
        If str_bt = "delete" Then sub_bt("delete")
        If str_bt = "modify" Then sub_bt("modify")
    End Sub

    Friend Overrides Sub bt_validate_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_validate_Click(sender, e)

        Try
            dgv_list.ReadOnly = True ' Mono (a host fault): the refill below moves the grid's current cell over rows it has emptied and would check them as typed
            ' Order matters: EndEdit commits the row being typed, Update writes adds, changes and
            ' deletes, and Fill reloads what was saved.
            m_bnd.bnds_acc.EndEdit()
            m_bnd.adpt_acc.Update(m_bnd.ds.tbl_acc)
            m_bnd.adpt_acc.Fill(m_bnd.ds.tbl_acc)

            ' A row counts as blank when all four columns convert to an empty string, which covers
            ' both Nothing and DBNull; e.g. a row with only column 3 filled is kept.
            For Each row As DataGridViewRow In dgv_list.Rows.Cast(Of DataGridViewRow).ToList() ' Mono (a host fault): its row list throws once a row is deleted during the loop
                If Convert.ToString(row.Cells("dgv_list_col_1").Value) = String.Empty _
                    And Convert.ToString(row.Cells("dgv_list_col_2").Value) = String.Empty _
                    And Convert.ToString(row.Cells("dgv_list_col_3").Value) = String.Empty _
                    And Convert.ToString(row.Cells("dgv_list_col_4").Value) = String.Empty Then
                    ' The new-row placeholder has no bound record, so it is skipped.
                    If row.IsNewRow = False Then
                        row.DataBoundItem.Delete() ' Mono (a host fault): its grid's Rows.Remove leaves the bound row in the table
                    End If
                End If
            Next
            'Ces deux lignes ne servent a rien mais permettent de supprimer non visuellement les rows et non seulement en memoire
            m_bnd.bnds_acc.EndEdit()
            ' The blank rows deleted above are written and the table reloaded.
            m_bnd.adpt_acc.Update(m_bnd.ds.tbl_acc)
            m_bnd.adpt_acc.Fill(m_bnd.ds.tbl_acc)

            ' The id order is set again after the refills, before the invoice screen is updated.
            m_bnd.bnds_acc.Sort = "id_acc"

            ' When the invoices screen is the active child, its records are updated and its first
            ' tab selected.
            If frm_01_mdi.ActiveMdiChild.Name = "frm_invoices" Then
                m_records.sub_inv_updt()
                frm_invoices.tbc_1.SelectTab(0)
            End If

            ' Clearing the pending action means a later Cancel only reloads.
            str_bt = ""

            ' The mode after saving follows the row count left after the blank rows were removed.
            If dgv_list.Rows.Count < 1 Then
                sub_bt("norow")
            Else
                sub_bt("validate")
            End If

            lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)
            bt_close.Focus()

        Catch ex As Exception
            ' A failure anywhere in the save is reported, then Cancel reloads the table and
            ' re-enters the pending mode.
            m_varsys.msg.sub_msg_000("frm_tbl_acc / bt_validate", Err.Description, m_varsys.gstr_appli)
            bt_cancel.PerformClick()
        End Try
    End Sub

    Friend Overrides Sub bt_close_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The invoices screen's account list shares bnds_acc: the editor's sort (id_acc), Modify and refills moved its current
        ' account, which went into the invoice's (h_lbl_id_acc) and so into Modify. Its sort is put back and the invoice's own read again.
        m_bnd.bnds_acc.Sort = "acc_name"
        If TypeOf frm_01_mdi.ActiveMdiChild Is frm_invoices Then frm_invoices.sub_flt()
        ' The base close runs only after the shared source and the invoice filter are restored.
        MyBase.bt_close_Click(sender, e)

    End Sub

    Friend Overrides Sub dgv_list_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)
        MyBase.dgv_list_DataBindingComplete(sender, e)

    End Sub

    Friend Overrides Sub dgv_list_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        MyBase.dgv_list_CellEnter(sender, e)

        ' Entering the id column sends a Tab so the cursor moves past it; ids come from
        ' DefaultValuesNeeded, not from typing.
        Dim str_col_name As String = dgv_list.Columns(dgv_list.CurrentCell.ColumnIndex).Name

        Select Case str_col_name
            Case "dgv_list_col_id"
                SendKeys.Send("{TAB}")
        End Select

    End Sub

    Friend Overrides Sub dgv_list_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs)
        MyBase.dgv_list_DefaultValuesNeeded(sender, e)

        ' A new row's id is 1 for an empty table, else the largest id plus one; e.g. ids 1, 2 and
        ' 5 give 6.
        If m_bnd.ds.tbl_acc.Select().Length = 0 Then
            e.Row.Cells("dgv_list_col_id").Value = 1
        Else
            Dim result, record_id As Integer
            ' Compute returns an Object, converted to Integer on assignment.
            result = m_bnd.ds.tbl_acc.Compute("Max(id_acc)", Nothing)
            record_id = result + 1
            e.Row.Cells("dgv_list_col_id").Value = record_id
        End If

    End Sub

#Region "Routines"

    Private Sub sub_start()
        ' Menus and form styling come first, then texts and maximum lengths, then grid styling,
        ' and binding last.
        m_varsys.fnc.sub_start_contextmenu(Me, cntm_cfg)
        m_varsys.fnc.sub_start_frm(Me)
        'this
        m_lng.sub_txt_tbl_acc()
        m_maxlgt.sub_maxlgt_acc()
        ' The bottom panel is the shared design height plus 12.
        pnl_b.Height = m_varsys.dsgn.int_pnl_b_h + 12

        'dgv
        dgv_list.BackgroundColor = m_varsys.dsgn.clr_tbp
        ' The grid starts read-only; only the add, modify and delete modes make it writable.
        dgv_list.ReadOnly = True
        dgv_list.RowsDefaultCellStyle.SelectionBackColor = m_varsys.dsgn.clr_select_tbl
        dgv_list_col_1.DefaultCellStyle.Font = m_varsys.dsgn.fnt_dgv_bold
        'bnd
        m_bnd.sub_bnd_acc()
        ' The sort is applied after binding, since sub_bnd_acc sets up the source being sorted.
        m_bnd.bnds_acc.Sort = "id_acc"
    End Sub

    ''' <summary>
    ''' Each mode sets the same four grid properties and passes its name to the button and
    ''' context-menu helpers. The editing modes make the grid writable and show the selection
    ''' colour; the others make it read-only and paint the selection in the background colour, so it
    ''' does not show.
    ''' </summary>
    Private Sub sub_bt(ByVal a_arg As String)

        Select Case a_arg
            Case "open"
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                m_varsys.fnc.sub_bt_tbl("open", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                m_varsys.fnc.sub_cntm_cfg("open", _
                                            cntm_cfg_add, _
                                            cntm_cfg_modify, _
                                            cntm_cfg_delete, _
                                            cntm_cfg_cancel, _
                                            cntm_cfg_validate, _
                                            cntm_cfg_close)

            Case "add"
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = m_varsys.dsgn.clr_select_tbl
                ' Only the add mode allows new rows.
                dgv_list.AllowUserToAddRows = True
                dgv_list.AllowUserToDeleteRows = False
                m_varsys.fnc.sub_bt_tbl("add", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                m_varsys.fnc.sub_cntm_cfg("add", _
                                            cntm_cfg_add, _
                                            cntm_cfg_modify, _
                                            cntm_cfg_delete, _
                                            cntm_cfg_cancel, _
                                            cntm_cfg_validate, _
                                            cntm_cfg_close)

            Case "delete"
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = m_varsys.dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = False
                ' Only the delete mode allows the grid to delete rows.
                dgv_list.AllowUserToDeleteRows = True
                m_varsys.fnc.sub_bt_tbl("delete", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                m_varsys.fnc.sub_cntm_cfg("delete", _
                                            cntm_cfg_add, _
                                            cntm_cfg_modify, _
                                            cntm_cfg_delete, _
                                            cntm_cfg_cancel, _
                                            cntm_cfg_validate, _
                                            cntm_cfg_close)

            Case "modify"
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = m_varsys.dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                m_varsys.fnc.sub_bt_tbl("modify", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                m_varsys.fnc.sub_cntm_cfg("modify", _
                                            cntm_cfg_add, _
                                            cntm_cfg_modify, _
                                            cntm_cfg_delete, _
                                            cntm_cfg_cancel, _
                                            cntm_cfg_validate, _
                                            cntm_cfg_close)


            Case "cancel"
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                m_varsys.fnc.sub_bt_tbl("cancel", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                m_varsys.fnc.sub_cntm_cfg("cancel", _
                                            cntm_cfg_add, _
                                            cntm_cfg_modify, _
                                            cntm_cfg_delete, _
                                            cntm_cfg_cancel, _
                                            cntm_cfg_validate, _
                                            cntm_cfg_close)

            Case "validate"
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                m_varsys.fnc.sub_bt_tbl("validate", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                m_varsys.fnc.sub_cntm_cfg("validate", _
                                            cntm_cfg_add, _
                                            cntm_cfg_modify, _
                                            cntm_cfg_delete, _
                                            cntm_cfg_cancel, _
                                            cntm_cfg_validate, _
                                            cntm_cfg_close)

            Case "norow"
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                m_varsys.fnc.sub_bt_tbl("norow", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                m_varsys.fnc.sub_cntm_cfg("norow", _
                                            cntm_cfg_add, _
                                            cntm_cfg_modify, _
                                            cntm_cfg_delete, _
                                            cntm_cfg_cancel, _
                                            cntm_cfg_validate, _
                                            cntm_cfg_close)

            ' Any unknown mode is treated as "open", including in the names passed to the helpers.
            Case Else
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                m_varsys.fnc.sub_bt_tbl("open", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                m_varsys.fnc.sub_cntm_cfg("open", _
                                            cntm_cfg_add, _
                                            cntm_cfg_modify, _
                                            cntm_cfg_delete, _
                                            cntm_cfg_cancel, _
                                            cntm_cfg_validate, _
                                            cntm_cfg_close)


        End Select

    End Sub

#End Region

End Class
