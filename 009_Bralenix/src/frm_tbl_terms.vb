Imports System.ComponentModel
''' <summary>
''' Settings form for the payment terms table. Rows are edited in the grid and written to the
''' database only by bt_validate_Click; bt_cancel_Click reloads from the database.
''' </summary>
Public Class frm_tbl_terms

    ''' <summary>
    ''' Last action mode ("add", "modify", "delete", "cancel", "open" or ""). bt_cancel_Click reads
    ''' it to put the form back into that mode after reloading.
    ''' </summary>
    Dim str_bt As String = ""

#Region " Main (2)"

    Friend Overrides Sub frm_01_cfg_Load(sender As Object, e As System.EventArgs)

        ' --- Form base
        MyBase.frm_01_cfg_Load(sender, e)

        ' --- Form start
        sub_start()
        ' A global value of "error" closes the form at once. It is cleared first so the next form
        ' that checks it does not close too.
        If gstr_error = "error" Then
            gstr_error = "" : Me.Close() : Exit Sub
        End If

    End Sub

    Friend Overrides Sub frm_01_cfg_Shown(sender As Object, e As System.EventArgs)

        MyBase.frm_01_cfg_Shown(sender, e)

        ' --- If no record
        If ds.tbl_terms.Rows.Count = 0 Then
            ' An empty table opens in the "norow" state rather than "open".
            sub_bt("norow")
        Else
            sub_bt("open")
        End If

        ' --- Counter
        lbl_counter.Text = CStr(fnc.f_dgv_rows_nb(dgv_list))

        ' --- Focus
        bt_close.Focus()

        ' --- Display
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        dgv_list.Visible = True
        ' The designer sets Opacity to 0, so the form stays invisible until the buttons, counter
        ' and focus are set.
        Me.Opacity = 100

    End Sub

#End Region

#Region " Main - Key & Mouse"

    Private Sub frm_tbl_terms_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Arrow keys and the wheel move the binding source only while the grid is enabled, so the
        ' current row cannot change while the grid is disabled.
        If dgv_list.Enabled = True Then
            ' --- Arrow Up
            If e.KeyCode = System.Windows.Forms.Keys.Up Then bnds_terms.MovePrevious()
            ' --- Arrow Down
            If e.KeyCode = System.Windows.Forms.Keys.Down Then bnds_terms.MoveNext()
        End If

    End Sub

    Private Sub frm_tbl_terms_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel

        If dgv_list.Enabled = True Then
            ' A positive Delta means the wheel turned away from the user, which moves to the
            ' previous row.
            If e.Delta > 0 Then bnds_terms.MovePrevious() Else bnds_terms.MoveNext()
        End If

    End Sub

#End Region

#Region " Button - Add"

    Friend Overrides Sub bt_add_Click(sender As Object, e As System.EventArgs)

        ' --- Form base
        MyBase.bt_add_Click(sender, e)

        ' Sorting by id keeps the new row last, which is the row the focus code below targets.
        bnds_terms.Sort = "id_terms"

        ' --- Add
        str_bt = "add"
        sub_bt("add")
        If dgv_list.Rows.Count = bnds_terms.Count Then ' Mono (a host fault): its grid adds no new row while it counts the record saved last as the one being typed; cancelling on the last row ends that, on the column edited next (below): Mono's move from one cell of its new row, in edit, to the other checked the cell left or crashed (French)
            dgv_list.CurrentCell = dgv_list.Item(If(gstr_lng = "EN", "dgv_list_col_2", "dgv_list_col_1"), dgv_list.Rows.Count - 1)
            dgv_list.CancelEdit()
        End If

        ' --- Focus
        Try
            ' A single row here is the new row itself, so no row index is passed.
            If dgv_list.Rows.Count = 1 Then
                ' In English only the second name column is edited; other languages start on the
                ' first.
                If gstr_lng = "EN" Then
                    fnc.sub_dgv_focus(dgv_list, "dgv_list_col_2")
                Else
                    fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1")
                End If
            Else
                Select Case gstr_lng
                    Case "EN" : fnc.sub_dgv_focus(dgv_list, "dgv_list_col_2", dgv_list.Rows.Count - 1)
                    Case Else : fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", dgv_list.Rows.Count - 1)
                End Select
            End If
        Catch ex As Exception
            msg.sub_msg_000("frm_tbl_terms / bt_add", Err.Description, gstr_appli)
            ' Any failure falls back to Cancel, which reloads the table from the database.
            bt_cancel.PerformClick() : Exit Sub
        End Try

    End Sub

#End Region

#Region " Button - Modify"

    Friend Overrides Sub bt_modify_Click(sender As Object, e As System.EventArgs)

        ' --- Form base
        MyBase.bt_modify_Click(sender, e)

        ' --- If there are no rows : add
        If dgv_list.Rows.Count < 1 Then sub_bt("add") : bt_add.PerformClick() : Exit Sub

        ' --- Modify
        str_bt = "modify"
        sub_bt("modify")

        ' --- Message
        msg.sub_msg_222(gstr_appli)

        ' --- Focus
        If gstr_lng = "EN" Then
            fnc.sub_dgv_focus(dgv_list, "dgv_list_col_2")
            ' Selecting the row makes the current row visible, because edit modes use the
            ' selection colour.
            dgv_list.CurrentRow.Selected = True
        Else
            fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1")
            dgv_list.CurrentRow.Selected = True
        End If

    End Sub

#End Region

#Region " Button - Delete"

    Friend Overrides Sub bt_delete_Click(sender As Object, e As System.EventArgs)

        ' --- Form base
        MyBase.bt_delete_Click(sender, e)

        ' --- Variables
        Dim int_find As Integer
        Dim row As DataGridViewRow
        Dim str_tms As String

        ' --- If no row selected
        If dgv_list.SelectedRows.Count = 0 Then msg.sub_msg_012(gstr_appli) : Exit Sub

        ' --- Checks ------------------------------

        Try

            ' --- Each selected row
            For Each row In dgv_list.SelectedRows
            str_tms = row.Cells("dgv_list_col_id").Value.ToString

            ' --- Find the number of records which have the same value in other tables
            ' Only invoices whose id_terms equals the selected id are counted, on their table (filtered here, the
            ' invoices screen's source kept the filter). Any match blocks deletion, and the count is shown to the user.
            int_find = ds.tbl_inv.Select("[id_terms] = '" & str_tms & "'").Length
            If int_find > 0 Then
                msg.sub_msg_320("", "", "", CStr(int_find), gstr_appli)
                dgv_list.ClearSelection()
                Exit Sub
            End If
            Next

        Catch ex As Exception
            msg.sub_msg_000("frm_tbl_terms / bt_delete - checks", Err.Description, gstr_appli)
            ' The mode is set to "cancel" before the call, so a later Cancel restores "cancel" and
            ' not a stale mode.
            str_bt = "cancel" : sub_bt("cancel") : Exit Sub
        End Try

        ' --- Delete ------------------------------

        ' --- Delete
        str_bt = "delete"
        sub_bt("delete")

        Try

            ' --- Delete selected rows from dgv
            For Each row In dgv_list.SelectedRows
                ' Removal affects only the bound data. Nothing reaches the database until
                ' Validate.
                row.DataBoundItem.Delete() ' Mono (a host fault): its grid's Rows.Remove leaves the bound row in the table
            Next
            dgv_list.CancelEdit() ' Mono (a host fault): the delete begins an edit of the row moved up with the text of the row below it, which would be written into it

            ' --- If no rows in dgv, then nothing to save : reopen the form
            If dgv_list.Rows.Count < 1 Then
                ' The "norow" state leaves only the actions that state allows.
                str_bt = "open" : sub_bt("norow") : Exit Sub
            End If

            ' --- Clear selection
            dgv_list.ClearSelection()

        Catch ex As Exception
            msg.sub_msg_000("frm_tbl_terms / bt_delete", Err.Description, gstr_appli)
            bt_cancel.PerformClick() : Exit Sub
        End Try

    End Sub

#End Region

#Region " Button - Cancel"

    Friend Overrides Sub bt_cancel_Click(sender As Object, e As System.EventArgs)

        ' --- Form base
        MyBase.bt_cancel_Click(sender, e)

        ' --- End edit
        bnds_terms.CancelEdit()

        ' --- Fill dataset
        adpt_terms.Fill(ds.tbl_terms)

        ' --- Row sort
        bnds_terms.Sort = "id_terms"

        ' --- Buttons
        If dgv_list.Rows.Count = 0 Then sub_bt("norow")
        ' After the reload, the form returns to the mode the user was in, so Cancel drops unsaved
        ' edits without leaving that mode.
        If str_bt = "add" Then bt_add_Click(sender, e) ' as Add does: Mono (a host fault) would count the last row refilled as the new row
        If str_bt = "delete" Then sub_bt("delete")
        If str_bt = "modify" Then sub_bt("modify")

    End Sub

#End Region

#Region " Button - Validate"

    Friend Overrides Sub bt_validate_Click(sender As Object, e As System.EventArgs)

        ' --- Form base
        MyBase.bt_validate_Click(sender, e)

        ' --- Save
        Try

            ' --- Update dataset
            dgv_list.ReadOnly = True ' Mono (a host fault): the refill below moves the grid's current cell over rows it has emptied and would check them as typed
            bnds_terms.EndEdit()
            ' EndEdit must come first, or the row being edited would not be in the table that
            ' Update writes. The first Update and Fill save the edits and reload them before empty
            ' rows are checked.
            adpt_terms.Update(ds.tbl_terms)
            adpt_terms.Fill(ds.tbl_terms)

            ' --- For each row
            Dim row As DataGridViewRow
            ' A row whose two names are both empty is removed, and then the second Update deletes
            ' it from the database. The placeholder new row cannot be removed, so it is skipped.
            For Each row In dgv_list.Rows.Cast(Of DataGridViewRow).ToList() ' Mono (a host fault): its row list throws once a row is deleted during the loop

                ' --- If datagridview row is empty
                If Convert.ToString(row.Cells("dgv_list_col_1").Value) = String.Empty And
                   Convert.ToString(row.Cells("dgv_list_col_2").Value) = String.Empty Then

                    ' --- If real row : remove it
                    If Not row.IsNewRow Then row.DataBoundItem.Delete() ' Mono (a host fault): its grid's Rows.Remove leaves the bound row in the table
                End If
            Next

            ' --- End edit
            bnds_terms.EndEdit()

            ' --- Update tables
            adpt_terms.Update(ds.tbl_terms)

            ' --- Fill datasets
            adpt_terms.Fill(ds.tbl_terms)

            ' --- Row sort
            bnds_terms.Sort = "id_terms"

            ' --- Records update
            If frm_01_mdi.ActiveMdiChild.Name = "frm_invoices" Then
                ' Open invoices are refreshed only when the invoices form is the active child
                ' window, so they show the saved terms.
                m_records.sub_inv_updt()
                frm_invoices.tbc_1.SelectTab(0)
            End If

            ' --- String
            str_bt = ""

            ' --- Buttons
            If dgv_list.Rows.Count < 1 Then sub_bt("norow") Else sub_bt("validate")

            ' --- Counter
            lbl_counter.Text = CStr(fnc.f_dgv_rows_nb(dgv_list))

            ' --- Focus
            bt_close.Focus()

        Catch ex As Exception
            msg.sub_msg_000("frm_tbl_terms / bt_validate", Err.Description, gstr_appli)
            bt_cancel.PerformClick() : Exit Sub
        End Try

    End Sub

#End Region

#Region " Button - Close"

    Friend Overrides Sub bt_close_Click(sender As Object, e As System.EventArgs)

        MyBase.bt_close_Click(sender, e)

    End Sub

#End Region

#Region " Datagridview - Functions"

    Friend Overrides Sub dgv_list_DataBindingComplete(sender As Object, e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)

        MyBase.dgv_list_DataBindingComplete(sender, e)

    End Sub

#End Region

#Region " Datagridview - Enter cell"

    Friend Overrides Sub dgv_list_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

        MyBase.dgv_list_CellEnter(sender, e)

        ' --- Current column
        Dim str_col As String = dgv_list.Columns(dgv_list.CurrentCell.ColumnIndex).Name

        ' --- Go to next column
        Select Case gstr_lng
            ' Entering any cell other than an editable name cell sends TAB, which moves on. In
            ' English only dgv_list_col_2 stops the cursor; in other languages both name columns
            ' do, so the id column is skipped.
            Case "EN" : Select Case str_col : Case "dgv_list_col_2" : Exit Sub : End Select
                ' --- Key TAB
                SendKeys.Send("{TAB}")
            Case Else : Select Case str_col : Case "dgv_list_col_1", "dgv_list_col_2" : Exit Sub : End Select
                ' --- Key TAB
                SendKeys.Send("{TAB}")
        End Select

    End Sub

#End Region

#Region " Datagridview - Cell validation methods"

    ''' <summary>
    ''' CommitEdit copies the text in the editing control into the cell, so the checks below read
    ''' what was typed and not the old value.
    ''' </summary>
    Friend Overrides Sub dgv_list_CellValidating(sender As Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs)

        ' --- Form base
        MyBase.dgv_list_CellValidating(sender, e)

        ' --- Stop datagridview validation
        If bol_commit OrElse dgv_list.ReadOnly Then Exit Sub ' Mono raises CellValidating on each EndEdit, a read-only grid's too, and again inside CommitEdit (host differences)
        bol_commit = True : dgv_list.CommitEdit(DataGridViewDataErrorContexts.Commit) : bol_commit = False

        ' ----- Checks -----

        Select Case gstr_lng

            ' In English the second name is required. While Cancel has focus, the check is skipped
            ' so that leaving through Cancel is never blocked.
            Case "EN"

                ' --- Name (column 2)
                If Trim(dgv_list.CurrentRow.Cells("dgv_list_col_2").Value) = "" Then

                    ' --- If there is no validation and cancel
                    If Not (bt_cancel.Focused Or ActiveControl Is bt_cancel) Then ' Mono (a host fault): the check runs before the focus moves; the button clicked is already the active control
                        msg.sub_msg_011(gstr_appli)
                        e.Cancel = f_refuse()
                    End If
                End If

            ' Column 0 must not be empty. An empty column 1 only asks the user: No keeps the cell
            ' in edit, and any other answer accepts it empty.
            Case Else

                ' --- If all columns are empty
                Dim bol_cl As Boolean = Trim(dgv_list.CurrentRow.Cells("dgv_list_col_1").Value) = "" And
                                        Trim(dgv_list.CurrentRow.Cells("dgv_list_col_2").Value) = "" And
                                        (bt_validate.Focused Or ActiveControl Is bt_validate)

                ' A row with both names empty passes when Validate has focus, because Validate
                ' removes such rows.
                If bol_cl = True Then Exit Sub

                ' --- Cell
                Select Case dgv_list.CurrentCell.ColumnIndex

                    ' --- Name_2 (column 0)
                    Case 0

                        ' --- If empty
                        If Trim(dgv_list.CurrentRow.Cells("dgv_list_col_1").Value) = "" Then

                            ' --- If there is no validation and cancel
                            If Not (bt_cancel.Focused Or ActiveControl Is bt_cancel) Then
                                msg.sub_msg_011(gstr_appli)
                                e.Cancel = f_refuse()
                            End If
                        End If

                    ' --- Name_1 (column 1)
                    Case 1

                        ' --- If empty
                        If Trim(dgv_list.CurrentRow.Cells("dgv_list_col_2").Value) = "" Then

                            ' --- If there is no validation and cancel
                            If Not (bt_cancel.Focused Or ActiveControl Is bt_cancel) Then

                                ' --- Message
                                Dim int_msg As Integer = msg.f_msg_220(gstr_appli)

                                ' --- No
                                If int_msg = MsgBoxResult.No Then e.Cancel = f_refuse()

                            End If
                        End If

                End Select

        End Select

    End Sub

    ''' <summary>
    ''' Only leading spaces are removed from the stored value; trailing spaces are kept.
    ''' </summary>
    Friend Overrides Sub dgv_list_CellValidated(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

        MyBase.dgv_list_CellValidated(sender, e)

        ' --- Cell value = formatted value
        dgv_list.CurrentCell.Value = LTrim(dgv_list.CurrentCell.FormattedValue)

    End Sub

#End Region

#Region " Datagridview - Default values"

    ''' <summary>
    ''' A new id is the largest id in the dataset plus one. For example, ids 1, 2 and 5 give 6, and
    ''' an empty table gives 1.
    ''' </summary>
    Friend Overrides Sub dgv_list_DefaultValuesNeeded(sender As Object, e As System.Windows.Forms.DataGridViewRowEventArgs)

        MyBase.dgv_list_DefaultValuesNeeded(sender, e)

        ' --- Id_terms = Id_terms_max + 1
        If ds.tbl_terms.Select().Length = 0 Then

            ' --- First id
            e.Row.Cells("dgv_list_col_id").Value = 1

        Else

            ' --- Max for dataset
            Dim int_id As Integer = ds.tbl_terms.Compute("Max(id_terms)", Nothing)
            ' Ids come from the dataset and not the database, so an added row that has not been
            ' saved yet is also counted.
            int_id = int_id + 1
            e.Row.Cells("dgv_list_col_id").Value = int_id

        End If

    End Sub

#End Region

#Region " Datagridview - Errors"

    Friend Overrides Sub dgv_list_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs)

        MyBase.dgv_list_DataError(sender, e)

    End Sub

#End Region

#Region " Functions - Form - Start"

    ''' <summary>
    ''' The grid starts read-only, and the binding is set after the language text and maximum
    ''' lengths.
    ''' </summary>
    Private Sub sub_start()

        ' --- Context menu items
        fnc.sub_start_contextmenu(Me, cntm_cfg)

        ' --- Form
        fnc.sub_start_frm(Me)

        ' --- Language
        m_lng.sub_txt_tbl_terms()

        ' --- Max length
        m_maxlgt.sub_maxlgt_terms()

        ' --- Picturebox
        pct_help.Visible = False

        ' --- Panel
        pnl_b.Height = dsgn.int_pnl_b_h + 12

        ' --- Datagridview
        dgv_list.BackgroundColor = dsgn.clr_tbp
        dgv_list.ReadOnly = True
        dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl

        ' --- Binding
        m_bnd.sub_bnd_terms()
        ' Rows are kept in id order here and after every reload.
        bnds_terms.Sort = "id_terms"

    End Sub

#End Region

#Region " Functions - Form - Button state"

    ''' <summary>
    ''' Sets the grid, buttons and context menu for one state. Only "add" lets the user add rows,
    ''' only "delete" lets the user delete rows, and only "add", "delete" and "modify" make the grid
    ''' editable. An unknown state is treated as "open".
    ''' </summary>
    Private Sub sub_bt(ByVal a_arg As String)

        ' --- Variables
        Dim str_menu As String

        Select Case a_arg

            Case "open"

                ' --- Datagridview
                dgv_list.ReadOnly = True
                ' In read-only states the selection colour equals the row background, so the
                ' selection is hidden.
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False

                ' --- Buttons states
                str_menu = "open"
                fnc.sub_bt_tbl(str_menu, bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                ' --- Context menu
                fnc.sub_cntm_cfg("open",
                                 cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete,
                                 cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "add"

                ' --- Datagridview
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = True
                dgv_list.AllowUserToDeleteRows = False

                ' --- Buttons states
                str_menu = "add"
                fnc.sub_bt_tbl(str_menu, bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                ' --- Context menu
                fnc.sub_cntm_cfg("add",
                                 cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete,
                                 cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "delete"

                ' --- Datagridview
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = True

                ' --- Buttons states
                str_menu = "delete"
                fnc.sub_bt_tbl(str_menu, bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                ' --- Context menu
                fnc.sub_cntm_cfg("delete",
                                 cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete,
                                 cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "modify"

                ' --- Datagridview
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False

                ' --- Buttons states
                str_menu = "modify"
                fnc.sub_bt_tbl(str_menu, bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                ' --- Context menu
                fnc.sub_cntm_cfg("modify",
                                 cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete,
                                 cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "cancel"

                ' --- Datagridview
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False

                ' --- Buttons states
                str_menu = "cancel"
                fnc.sub_bt_tbl(str_menu, bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                ' --- Context menu
                fnc.sub_cntm_cfg("cancel",
                                 cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete,
                                 cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "validate"

                ' --- Datagridview
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False

                ' --- Buttons states
                str_menu = "validate"
                fnc.sub_bt_tbl(str_menu, bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                ' --- Context menu
                fnc.sub_cntm_cfg("validate",
                                 cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete,
                                 cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "norow"

                ' --- Datagridview
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False

                ' --- Buttons states
                str_menu = "norow"
                fnc.sub_bt_tbl(str_menu, bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                ' --- Context menu
                fnc.sub_cntm_cfg("norow",
                                 cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete,
                                 cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case Else

                ' --- Datagridview
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False

                ' --- Buttons states
                str_menu = "open"
                fnc.sub_bt_tbl(str_menu, bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                ' --- Context menu
                fnc.sub_cntm_cfg("open",
                                 cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete,
                                 cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

        End Select

    End Sub

#End Region

End Class
