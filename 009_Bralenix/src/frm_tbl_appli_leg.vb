''' <summary>
''' Shows the rows of tbl_appli_leg in dgv_list through the binding source bnds_appli_leg and lets
''' the user add, edit or delete them, with sub_bt switching the grid and buttons between the modes
''' open, add, modify, cancel, validate and norow. Loading runs sub_start to lay out and bind the
''' grid, and showing picks open or norow from the table's row count. Edits are written only in
''' validate, through adpt_appli_leg.Update followed by Fill, while cancel drops the pending edit
''' and refills. A row whose id is counted in the bnds_inv, bnds_est or bnds_prch binding sources
''' cannot be deleted, and its non-empty name cells are locked after binding. The field str_bt
''' records whether delete was the last button pressed, and the cell-click handler reads it to
''' decide whether a locked cell may be unlocked.
''' </summary>
Public Class frm_tbl_appli_leg

    '******************************************************************************************* declarations generales

    Private str_bt As String = ""

    '*************************************************************************************************************** load
    Friend Overrides Sub frm_01_cfg_Load(ByVal sender As Object, ByVal e As System.EventArgs)

        ' The base setup runs before sub_start applies this table's texts, layout and binding; if
        ' the shared flag gstr_error reads "error" afterwards, it is reset and the form closes at
        ' once.
        MyBase.frm_01_cfg_Load(sender, e)
        sub_start()

        If m_varsys.gstr_error = "error" Then
            m_varsys.gstr_error = ""
            Me.Close()
        End If
    End Sub

    Friend Overrides Sub frm_01_cfg_Shown(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.frm_01_cfg_Shown(sender, e)

        ' With an empty table the form starts in norow mode, otherwise in open mode.
        If m_bnd.ds.tbl_appli_leg.Rows.Count = 0 Then
            sub_bt("norow")
        Else
            sub_bt("open")
        End If

        lbl_counter.Text = CStr(m_varsys.fnc.f_dgv_rows_nb(dgv_list))

        bt_close.Focus()

        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        dgv_list.Visible = True

        Me.Opacity = 100
    End Sub

    '********************************************************************************************************** formulaire
    Private Sub frm_tbl_appli_leg_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Arrow keys move the record position only while the grid is enabled, which sub_start
        ' always sets.
        If dgv_list.Enabled = True Then
            If e.KeyCode = Keys.Up Then
                m_bnd.bnds_appli_leg.MovePrevious()
            End If
            If e.KeyCode = Keys.Down Then
                m_bnd.bnds_appli_leg.MoveNext()
            End If
        End If
    End Sub

    Private Sub frm_tbl_appli_leg_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel

        If dgv_list.Enabled = True Then
            ' A positive Delta (wheel turned up) moves to the previous record; zero or negative
            ' moves to the next.
            If e.Delta > 0 Then
                m_bnd.bnds_appli_leg.MovePrevious()
            Else
                m_bnd.bnds_appli_leg.MoveNext()
            End If
        End If
    End Sub

    '************************************************************************************************************** boutons
    Friend Overrides Sub bt_add_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_add_Click(sender, e)
        ' Clearing str_bt means that later clicks on locked cells offer to unlock them rather than
        ' show the delete message.
        str_bt = ""

        sub_bt("add")

        Try
            ' In add mode the new-row placeholder is counted, so a count of 1 means the table
            ' holds no data rows and row 0 is focused; with 3 data rows the count is 4 and index
            ' 3, the placeholder, is focused.
            If dgv_list.Rows.Count = 1 Then
                m_varsys.fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", 0)
                dgv_list.ClearSelection()

            Else
                m_varsys.fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", dgv_list.Rows.Count - 1)

            End If

        Catch ex As Exception
            ' On failure the message is shown and the cancel button rolls the form back.
            m_varsys.msg.sub_msg_000("frm_tbl_appli_leg / bt_add", Err.Description, m_varsys.gstr_appli)
            bt_cancel.PerformClick()
        End Try
    End Sub

    Friend Overrides Sub bt_modify_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_modify_Click(sender, e)

        ' With no rows there is nothing to modify, so modify falls back to add.
        If dgv_list.Rows.Count < 1 Then

            bt_add.PerformClick()
            Exit Sub

        End If
        str_bt = ""
        sub_bt("modify")
        ' Modify mode does not allow added rows, so the last index is the last data row.
        m_varsys.fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", dgv_list.Rows.Count - 1)
    End Sub

    Friend Overrides Sub bt_delete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_delete_Click(sender, e)
        ' str_bt stays "delete" until another button clears it, so clicks on locked cells keep
        ' showing the no-edit message.
        str_bt = "delete"

        Dim int_inv, int_est, int_prch As Integer
        Dim str_id As String
        Dim dgv_row As System.Windows.Forms.DataGridViewRow

        If dgv_list.SelectedRows.Count = 0 Then
            m_varsys.msg.sub_msg_012(m_varsys.gstr_appli)
        Else
            Try
                ' Every selected row is checked before any row is removed, so a single referenced
                ' row aborts the whole deletion; for example, id 7 with 2 inv rows gives int_inv =
                ' 2 and the form returns to open mode with nothing removed.
                For Each dgv_row In dgv_list.SelectedRows
                str_id = dgv_row.Cells("dgv_list_col_id").Value.ToString()


                ' The id is compared as a quoted string, and the filters on the three dependent
                ' binding sources stay set after this method ends.
                m_bnd.bnds_inv.Filter = "[id_appli_leg] = '" & str_id & "'"
                int_inv = m_bnd.bnds_inv.Count

                m_bnd.bnds_est.Filter = "[id_appli_leg] = '" & str_id & "'"
                int_est = m_bnd.bnds_est.Count

                m_bnd.bnds_prch.Filter = "[id_appli_leg] = '" & str_id & "'"
                int_prch = m_bnd.bnds_prch.Count

                If int_inv > 0 Or int_est > 0 Or int_prch > 0 Then
                    ' The counts are passed in the order est, a fixed "0", prch, inv.
                    m_varsys.msg.sub_msg_320(CStr(int_est), "0", CStr(int_prch), CStr(int_inv), m_varsys.gstr_appli)
                    sub_bt("open")
                    Exit Sub
                End If
                Next

            Catch ex As Exception
                m_varsys.msg.sub_msg_000("frm_tbl_appli_leg / bt_delete - checks", Err.Description, m_varsys.gstr_appli)
                str_bt = ""
                sub_bt("cancel")
                Exit Sub
            End Try

            Try
                ' Rows are removed only from the grid and its bound table; the database is written
                ' only by adpt_appli_leg.Update in bt_validate_Click.
                For Each dgv_row In dgv_list.SelectedRows
                    dgv_list.Rows.Remove(dgv_row)
                Next

                If dgv_list.Rows.Count = 0 Then
                    sub_bt("norow")
                End If

            Catch ex As Exception
                m_varsys.msg.sub_msg_000("frm_tbl_appli_leg / bt_delete", Err.Description, m_varsys.gstr_appli)
                bt_cancel.PerformClick()
            End Try

        End If
    End Sub

    Friend Overrides Sub bt_cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_cancel_Click(sender, e)
        str_bt = ""

        ' CancelEdit drops the uncommitted edit on the current item before Fill reloads the table
        ' from the adapter.
        m_bnd.bnds_appli_leg.CancelEdit()

        m_bnd.adpt_appli_leg.Fill(m_bnd.ds.tbl_appli_leg)

        If dgv_list.Rows.Count = 0 Then
            sub_bt("norow")
        Else
            sub_bt("cancel")
        End If
    End Sub

    Friend Overrides Sub bt_validate_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_validate_Click(sender, e)
        Try
            Dim dgv_row As System.Windows.Forms.DataGridViewRow

            ' The first EndEdit, Update and Fill pass writes the edits; the loop below then
            ' removes rows whose two text cells are both empty.
            m_bnd.bnds_appli_leg.EndEdit()
            m_bnd.adpt_appli_leg.Update(m_bnd.ds.tbl_appli_leg)
            m_bnd.adpt_appli_leg.Fill(m_bnd.ds.tbl_appli_leg)

            ' Walking backwards keeps removal from shifting rows not yet visited: removing index 3
            ' of 0 to 4 leaves index 4, already checked, as the only row that moves.
            For int_i As Integer = dgv_list.Rows.Count - 1 To 0 Step -1
                dgv_row = dgv_list.Rows(int_i)
                If Convert.ToString(dgv_row.Cells("dgv_list_col_1").Value) = String.Empty And Convert.ToString(dgv_row.Cells("dgv_list_col_2").Value) = String.Empty Then
                    ' The new-row placeholder cannot be removed from a DataGridView, so it is
                    ' skipped.
                    If dgv_row.IsNewRow = False Then
                        dgv_list.Rows.Remove(dgv_row)
                    End If
                End If
            Next

            ' The second pass writes the deletion of the empty rows removed above.
            m_bnd.bnds_appli_leg.EndEdit()
            m_bnd.adpt_appli_leg.Update(m_bnd.ds.tbl_appli_leg)
            m_bnd.adpt_appli_leg.Fill(m_bnd.ds.tbl_appli_leg)

            str_bt = ""
            If dgv_list.Rows.Count = 0 Then
                sub_bt("norow")
            Else
                sub_bt("validate")
            End If

            ' The counter is refreshed from the grid after the reload.
            lbl_counter.Text = CStr(m_varsys.fnc.f_dgv_rows_nb(dgv_list))
            bt_close.Focus()
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_tbl_appli_leg / bt_validate", Err.Description, m_varsys.gstr_appli)
            bt_cancel.PerformClick()
        End Try
    End Sub

    Friend Overrides Sub bt_close_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_close_Click(sender, e)
    End Sub

    '*********************************************************************************************** datagridview - liste

    Friend Overrides Sub dgv_list_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)
        MyBase.dgv_list_DataBindingComplete(sender, e)

        Dim dgv_row As System.Windows.Forms.DataGridViewRow, str_id As String
        Dim int_inv, int_est, int_prch As Integer

        ' Each row referenced by an inv, est or prch record has its non-empty name cells locked;
        ' these locks are what dgv_list_CellClick reacts to.
        For Each dgv_row In dgv_list.Rows

            Try
                str_id = dgv_row.Cells("dgv_list_col_id").Value

                ' An id of 0 ends the scan, so rows after it are not checked; an id that cannot be
                ' converted throws, is reported in the catch, and the loop goes on with the next
                ' row.
                If CDbl(str_id) = 0 Then
                    Exit Sub
                End If

                m_bnd.bnds_inv.Filter = "[id_appli_leg] = '" & str_id & "'"
                int_inv = m_bnd.bnds_inv.Count

                m_bnd.bnds_est.Filter = "[id_appli_leg] = '" & str_id & "'"
                int_est = m_bnd.bnds_est.Count

                m_bnd.bnds_prch.Filter = "[id_appli_leg] = '" & str_id & "'"
                int_prch = m_bnd.bnds_prch.Count

                If int_inv > 0 Or int_est > 0 Or int_prch > 0 Then
                    ' Only non-empty cells are locked, so a referenced row with a blank cell can
                    ' still have that cell filled in.
                    If Not Convert.ToString(dgv_row.Cells("dgv_list_col_1").Value) = "" Then
                        dgv_row.Cells("dgv_list_col_1").ReadOnly = True
                    End If
                    If Not Convert.ToString(dgv_row.Cells("dgv_list_col_2").Value) = "" Then
                        dgv_row.Cells("dgv_list_col_2").ReadOnly = True
                    End If
                End If

            Catch ex As Exception
                m_varsys.msg.sub_msg_000("frm_tbl_appli_leg / dgv_list - databindingcomplete", Err.Description, m_varsys.gstr_appli)
                dgv_list.ClearSelection()

            End Try

        Next
    End Sub

    Friend Overrides Sub dgv_list_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        MyBase.dgv_list_CellClick(sender, e)

        ' The grid is read-only in every mode but add and modify, so clicks are ignored there.
        If dgv_list.ReadOnly = True Then
            Exit Sub
        End If

        Dim str_colname As String

        str_colname = dgv_list.Columns(dgv_list.CurrentCell.ColumnIndex).Name
        If str_colname = "dgv_list_col_1" Or str_colname = "dgv_list_col_2" Then

            ' If either name cell of the row is locked, after delete the user only gets message
            ' 327; otherwise message 222 is shown and the clicked cell alone is unlocked and
            ' selected.
            If dgv_list.CurrentRow.Cells("dgv_list_col_1").ReadOnly = True Or dgv_list.CurrentRow.Cells("dgv_list_col_2").ReadOnly = True Then

                If str_bt = "delete" Then
                    m_varsys.msg.sub_msg_327(m_varsys.gstr_appli)

                Else
                    m_varsys.msg.sub_msg_222(m_varsys.gstr_appli)

                    dgv_list.CurrentCell.ReadOnly = False
                    dgv_list.CurrentCell.Selected = True
                End If
            End If
        End If
    End Sub

    Friend Overrides Sub dgv_list_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        MyBase.dgv_list_CellEnter(sender, e)

        Dim str_colname As String
        str_colname = dgv_list.Columns(dgv_list.CurrentCell.ColumnIndex).Name

        ' Only the two name columns keep focus; entering any other column sends a TAB so the
        ' cursor moves on.
        Select Case str_colname
            Case "dgv_list_col_1", "dgv_list_col_2"
                Exit Sub
            Case Else
        End Select

        SendKeys.Send("{TAB}")

    End Sub

    Friend Overrides Sub dgv_list_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs)
        MyBase.dgv_list_DefaultValuesNeeded(sender, e)

        ' The new id is one past the table's maximum, or 1 when the table is empty; ids 1, 2 and 5
        ' give 6.
        If m_bnd.ds.tbl_appli_leg.Rows.Count = 0 Then
            e.Row.Cells("dgv_list_col_id").Value = 1
        Else
            Dim int_id As Integer = CInt(m_bnd.ds.tbl_appli_leg.Compute("Max(id_appli_leg)", Nothing))
            e.Row.Cells("dgv_list_col_id").Value = int_id + 1
        End If
    End Sub

    '*********************************************************************************************** procedures et fonctions
    Private Sub sub_start()
        ' The context menu, form setup, texts and maximum lengths are set before the grid design,
        ' and the binding is made last.
        m_varsys.fnc.sub_start_contextmenu(Me, cntm_cfg)
        m_varsys.fnc.sub_start_frm(Me)
        m_lng.sub_txt_tbl_appli_leg()
        m_maxlgt.sub_maxlgt_appli_leg()
        pct_help.Visible = False

        pnl_b.Height = m_varsys.dsgn.int_pnl_b_h + 12

        m_varsys.dsgn.sub_dsgn_dgv_lst(dgv_list)
        dgv_list.Enabled = True

        ' Each visible column takes half the grid width; the Double result is converted to Integer
        ' with banker's rounding, so a width of 601 gives 300 each.
        dgv_list_col_1.Width = dgv_list.Width * 0.5
        dgv_list_col_2.Width = dgv_list.Width * 0.5

        dgv_list_col_3.Visible = False
        dgv_list_col_4.Visible = False
        dgv_list_col_id.Visible = False

        dgv_list_col_1.DefaultCellStyle.Font = m_varsys.dsgn.fnt_dgv_regular
        dgv_list_col_2.DefaultCellStyle.Font = m_varsys.dsgn.fnt_dgv_regular

        m_bnd.sub_bnd_appli_leg()
        ' An empty filter shows all rows.
        m_bnd.bnds_appli_leg.Filter = ""
    End Sub

    ''' <summary>
    ''' Only add and modify make the grid editable, only add allows new rows and only modify allows
    ''' rows to be deleted; the mode name is also passed on to set the buttons and context-menu
    ''' items.
    ''' </summary>
    Private Sub sub_bt(ByVal a_arg As String)

        Select Case a_arg
            Case "open"
                dgv_list.ReadOnly = True

                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                m_varsys.fnc.sub_bt_tbl("open", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                m_varsys.fnc.sub_cntm_cfg("open", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "add"
                dgv_list.ReadOnly = False

                dgv_list.AllowUserToAddRows = True
                dgv_list.AllowUserToDeleteRows = False
                m_varsys.fnc.sub_bt_tbl("add", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                m_varsys.fnc.sub_cntm_cfg("add", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "modify"
                dgv_list.ReadOnly = False

                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = True
                m_varsys.fnc.sub_bt_tbl("modify", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                m_varsys.fnc.sub_cntm_cfg("modify", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "cancel"
                dgv_list.ReadOnly = True

                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                m_varsys.fnc.sub_bt_tbl("cancel", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                m_varsys.fnc.sub_cntm_cfg("cancel", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "validate"
                dgv_list.ReadOnly = True

                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                m_varsys.fnc.sub_bt_tbl("validate", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                m_varsys.fnc.sub_cntm_cfg("validate", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "norow"
                dgv_list.ReadOnly = True

                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                m_varsys.fnc.sub_bt_tbl("norow", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                m_varsys.fnc.sub_cntm_cfg("norow", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            ' An unknown mode behaves exactly like open.
            Case Else
                dgv_list.ReadOnly = True

                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                m_varsys.fnc.sub_bt_tbl("open", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                m_varsys.fnc.sub_cntm_cfg("open", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

        End Select
    End Sub
End Class
