Public Class frm_ut_perso_bank
    Inherits Global.Bralenix.frm_01_cfg

    ' form variables ////////////////////////////////////////////////////////////////////////////////

    Private str_bt As String = ("")

    ' basic events - loading ////////////////////////////////////////////////////////////////////////

    Friend Overrides Sub frm_01_cfg_Load( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs)

        MyBase.frm_01_cfg_Load(sender, e)

        lbl_type.Font = dsgn.fnt_lbl_type

        ' design job
        m_design.sub_dsgn_ut_perso_bank()

        ' subs to be ran
        sub_start()

        ' if error, exit
        If gstr_error = "error" Then
            gstr_error = ("")
            ' sub_start reports failure through the global gstr_error. It is reset before closing,
            ' otherwise the flag would still read "error" afterwards.
            Me.Close()
        End If

    End Sub

    Friend Overrides Sub frm_01_cfg_Shown( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs)

        ' The designer sets Opacity to 0, so the form stays invisible until buttons, counter and
        ' visibility are set at the end of this handler.
        MyBase.frm_01_cfg_Shown(sender, e)

        ' if the is no row or more than one, configure the buttons
        If m_bnd.ds.tbl_acc.Rows.Count = 0 Then
            sub_bt("norow")
        Else
            sub_bt("open")
        End If

        ' row counter
        lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)

        ' focus
        bt_close.Focus()

        ' visibility
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        ' Opacity takes values from 0 to 1, so 100 shows the form fully opaque.
        dgv_list.Visible = True

        ' show the form
        Me.Opacity = (100)

    End Sub

    ' basic events - dgv cells, cells values and rows changes ///////////////////////////////////////

    Private Sub frm_ut_perso_bank_KeyUp( _
            ByVal sender As Object, _
            ByVal e As System.Windows.Forms.KeyEventArgs) _
            Handles Me.KeyUp

        ' Up, Down and the wheel move the bnds_acc position while the grid is enabled, and the
        ' grid follows the binding source's current row.
        If Me.dgv_list.Enabled = True Then

            If e.KeyCode = Keys.Up Then

                m_bnd.bnds_acc.MovePrevious()

            End If

            If e.KeyCode = Keys.Down Then

                m_bnd.bnds_acc.MoveNext()

            End If

        End If

    End Sub

    Private Sub frm_ut_perso_bank_MouseWheel( _
            ByVal sender As Object, _
            ByVal e As System.Windows.Forms.MouseEventArgs) _
            Handles Me.MouseWheel

        If Me.dgv_list.Enabled = True Then

            ' A positive Delta moves up one row. Each wheel event moves exactly one row, so a
            ' Delta of 240 still moves one.
            If e.Delta > 0 Then
                m_bnd.bnds_acc.MovePrevious()
            Else
                m_bnd.bnds_acc.MoveNext()
            End If

        End If

    End Sub

    ' basic events - buttons ////////////////////////////////////////////////////////////////////////

    Friend Overrides Sub pct_help_Click( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs)

        MyBase.pct_help_Click(sender, e)

        ' gstr_pass_1 must be set before frm_hlp opens, because the value is handed over through
        ' this global.
        gstr_pass_1 = "6"
        m_functions.sub_open_modal(My.Forms.frm_hlp)

    End Sub

    Friend Overrides Sub bt_add_Click( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs)

        MyBase.bt_add_Click(sender, e)

        ' no string is needed
        str_bt = ("")

        ' button set up
        sub_bt("add")

        ' error tag
        Try

            ' set the focus at the last row
            If dgv_list.Rows.Count = 1 Then

                ' In add mode the grid holds a new-row placeholder, so one row means no account
                ' yet: focus row 0 and drop the selection. With 3 accounts, Rows.Count is 4 and
                ' index 3 is the placeholder.
                fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", 0)
                dgv_list.ClearSelection()

            Else

                fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", dgv_list.Rows.Count - 1)

            End If

        Catch ex As Exception

            msg.sub_msg_000("frm_ut_perso_bank / bt_add", Err.Description, gstr_appli)
            ' Any failure falls back to cancel, which leaves add mode and reloads tbl_acc.
            bt_cancel.PerformClick()

        End Try

    End Sub

    ''' <summary>
    ''' In modify mode no placeholder exists, so Rows.Count - 1 is the last existing account.
    ''' </summary>
    Friend Overrides Sub bt_modify_Click( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs)

        MyBase.bt_modify_Click(sender, e)

        ' can't modify if there is no lines yet
        If dgv_list.Rows.Count < 1 Then
            ' With no rows there is nothing to edit, so modify turns into add.
            bt_add.PerformClick()
            Exit Sub
        End If

        ' no string is needed
        str_bt = ("")

        ' button set up
        sub_bt("modify")

        ' the focus is still set on the last modified row
        fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", dgv_list.Rows.Count - 1)

    End Sub

    ''' <summary>
    ''' Removing rows from the grid only changes the in-memory tbl_acc. The database is changed when
    ''' bt_validate calls Update.
    ''' </summary>
    Friend Overrides Sub bt_delete_Click( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs)

        MyBase.bt_delete_Click(sender, e)

        ' string is needed
        str_bt = ("delete")

        ' test if the selected row is present in the tbl_inv table
        If dgv_list.SelectedRows.Count = 0 Then

            ' if no rows selected
            msg.sub_msg_012(gstr_appli)

        Else

            ' error tag
            Dim x As Integer
            Dim str_sql As String

            ' The invoice check uses the current row's id. Any match in bnds_inv blocks the
            ' delete, and the match count is passed to sub_msg_320.
            Try

                ' check if the bank account is related to an invoice
                str_sql = dgv_list.CurrentRow.Cells("dgv_list_col_id").Value.ToString

                ' we select the row with an existing id in tbl_inv.id_acc
                ' this row can't be deleted
                m_bnd.bnds_inv.Filter = "[id_acc] = '" & str_sql & "'"

                ' get the row number of the filtered bind source
                x = m_bnd.bnds_inv.Count

                ' test if rows are present or not
                If x > 0 Then

                    ' if ok, do not delete
                    msg.sub_msg_320(0, 0, 0, x, gstr_appli)

                    ' reset the buttons
                    sub_bt("open")
                    ' Nothing has been removed at this point, and the buttons go back to the
                    ' "open" layout.
                    Exit Sub

                End If

            Catch ex As Exception

                msg.sub_msg_000("frm_ut_perso_bank / bt_delete - checks", Err.Description, gstr_appli)
                ' The delete was abandoned, so no pending action is kept.
                str_bt = ("")
                sub_bt("cancel")
                Exit Sub

            End Try

            ' error tag
            Try

                For Each dgv_row As DataGridViewRow In dgv_list.SelectedRows
                    dgv_list.Rows.Remove(dgv_row)
                Next

                ' if the is no row or more than one, configure the buttons
                If dgv_list.Rows.Count = 0 Then
                    ' Only an empty grid needs a new mode, otherwise the current mode stays.
                    sub_bt("norow")
                End If

            Catch ex As Exception

                msg.sub_msg_000("frm_ut_perso_bank / bt_delete", Err.Description, gstr_appli)
                bt_cancel.PerformClick()

            End Try

        End If

    End Sub

    ''' <summary>
    ''' CancelEdit drops only the edit on the current item. Fill then reloads rows from the database
    ''' into tbl_acc.
    ''' </summary>
    Friend Overrides Sub bt_cancel_Click( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs)


        MyBase.bt_cancel_Click(sender, e)

        ' no string is needed
        str_bt = ("")

        ' cancel all
        m_bnd.bnds_acc.CancelEdit()

        ' reset datatable with adapter
        m_bnd.adpt_acc.Fill(m_bnd.ds.tbl_acc)

        ' if there is no line, false
        If dgv_list.Rows.Count = 0 Then
            sub_bt("norow")
        Else
            sub_bt("cancel")
        End If

    End Sub

    ''' <summary>
    ''' Saving runs twice. The first Update writes all pending edits. After the reload, data rows
    ''' whose four text columns are all empty are removed, and the second Update removes them from
    ''' the database. The final Fill reloads what was saved.
    ''' </summary>
    Friend Overrides Sub bt_validate_Click( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs)

        MyBase.bt_validate_Click(sender, e)

        ' error tag
        Try

            ' update all
            m_bnd.bnds_acc.EndEdit()
            m_bnd.adpt_acc.Update(m_bnd.ds.tbl_acc)

            ' reset datable with adpater
            m_bnd.adpt_acc.Fill(m_bnd.ds.tbl_acc)

            ' clear the datagridview from empty rows better than donig it by hand
            For i As Integer = dgv_list.Rows.Count - 1 To 0 Step -1
                Dim dgv_row As DataGridViewRow = dgv_list.Rows(i)
                If dgv_row.Cells("dgv_list_col_1").Value = String.Empty _
                    And dgv_row.Cells("dgv_list_col_2").Value = String.Empty _
                    And dgv_row.Cells("dgv_list_col_3").Value = String.Empty _
                    And dgv_row.Cells("dgv_list_col_4").Value = String.Empty Then

                    ' remove the blank row
                    If dgv_row.IsNewRow = False Then
                        ' The new-row placeholder is not a data row and a grid cannot remove it,
                        ' so it is skipped.
                        dgv_list.Rows.Remove(dgv_row)
                    End If

                End If
            Next

            ' update all
            m_bnd.bnds_acc.EndEdit()
            m_bnd.adpt_acc.Update(m_bnd.ds.tbl_acc)

            ' reset datable with adpater
            m_bnd.adpt_acc.Fill(m_bnd.ds.tbl_acc)

            ' reset string
            str_bt = ("")

            ' if there is no line, false
            If dgv_list.Rows.Count = 0 Then
                sub_bt("norow")
            Else
                sub_bt("validate")
            End If

            ' row counter
            lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)

            ' focus
            bt_close.Focus()

        Catch ex As Exception

            msg.sub_msg_000("frm_ut_perso_bank / bt_validate", Err.Description, gstr_appli)
            ' On failure the form falls back to cancel, which reloads tbl_acc from the database.
            bt_cancel.PerformClick()

        End Try

    End Sub

    Friend Overrides Sub bt_close_Click( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs)

        MyBase.bt_close_Click(sender, e)

    End Sub

    ' basic events - cnts_according to dgv contents /////////////////////////////////////////////////

    Friend Overrides Sub dgv_list_DataBindingComplete( _
            ByVal sender As Object, _
            ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)

        ' Rows with a match in the filtered bnds_inv are set read-only, and dgv_list_CellClick
        ' shows sub_msg_335 when one is clicked. The loop stops at the first row whose id is 0, so
        ' rows after it are not checked.
        MyBase.dgv_list_DataBindingComplete(sender, e)

        ' if a line is related to an invoice it is set to read only
        ' so the user won't be able to modify it
        ' if the user really need to modify the bank account it will have to delete it
        ' and add a fresh one in it's place
        Dim str_id As String
        Dim x As Integer

        ' error tag
        For Each dgv_row As DataGridViewRow In dgv_list.Rows
            Try

                str_id = dgv_row.Cells("dgv_list_col_id").Value

                ' exit procedure if no id
                If str_id = 0 Then
                    Exit Sub
                End If

                ' select the rows in inv table with the current bank account id
                m_bnd.bnds_inv.Filter = "[id_acc] = '" & str_id & "'"

                ' number of row selected
                x = m_bnd.bnds_inv.Count

                ' if rows are selected set to readonly
                If x > 0 Then
                    dgv_row.ReadOnly = True
                End If

            Catch ex As Exception

                ' A failure on one row is reported and the loop goes on with the next row, so
                ' several failures show several messages.
                msg.sub_msg_000("frm_ut_perso_bank / dgv_list - databindingcomplete", Err.Description, gstr_appli)
                dgv_list.ClearSelection()

            End Try

        Next

    End Sub

    Friend Overrides Sub dgv_list_CellClick( _
            ByVal sender As Object, _
            ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        MyBase.dgv_list_CellClick(sender, e)

        ' when selecting a cell, if the selected cell is readonly (check with row), do not select it
        ' with this test, no exception is triggered later si so I don't need to add readonly exception
        ' in following function each time I need a readonlycell in a datagridview

        ' dgv readonly release selecting
        If dgv_list.ReadOnly = True Then
            ' The grid is read-only in every mode but add and modify, and then the per-row check
            ' and its message are skipped.
            Exit Sub
        End If

        If dgv_list.CurrentRow.ReadOnly = True Then

            msg.sub_msg_335(gstr_appli)
            dgv_list.ClearSelection()

        End If

    End Sub

    Friend Overrides Sub dgv_list_CellEnter( _
            ByVal sender As Object, _
            ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        MyBase.dgv_list_CellEnter(sender, e)

        Dim str_col As String = dgv_list.Columns(dgv_list.CurrentCell.ColumnIndex).Name

        Select Case str_col

            ' if it is the id column tab to the next cell
            Case "dgv_list_col_id"

                ' The id column is filled by dgv_list_DefaultValuesNeeded. Entering it sends a Tab
                ' so the cursor moves on to the next cell.
                SendKeys.Send("{TAB}")

            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' A new row gets id 1 when tbl_acc is empty, else the largest id_acc plus one. For example,
    ''' ids 1, 2 and 5 give 6. The maximum is taken from the in-memory tbl_acc, so rows added but
    ''' not yet validated count too.
    ''' </summary>
    Friend Overrides Sub dgv_list_DefaultValuesNeeded( _
            ByVal sender As Object, _
            ByVal e As System.Windows.Forms.DataGridViewRowEventArgs)

        MyBase.dgv_list_DefaultValuesNeeded(sender, e)

        ' if the datagridview is empty, add default value 1, else use max + 1
        If m_bnd.ds.tbl_acc.Rows.Count = 0 Then
            e.Row.Cells("dgv_list_col_id").Value = (1)
        Else
            Dim x As Integer = m_bnd.ds.tbl_acc.Compute("Max(id_acc)", vbNullString)
            e.Row.Cells("dgv_list_col_id").Value = CInt(x + 1)
        End If

    End Sub

    ' non basic subs ////////////////////////////////////////////////////////////////////////////////

    Private Sub sub_start()

        ' start contextmenu and form
        fnc.sub_start_contextmenu(Me, cntm_cfg)
        ' The binding comes after texts, lengths and grid design. The filter is cleared after it
        ' so every account is listed.
        fnc.sub_start_frm(Me)

        ' label texts
        m_lng.sub_txt_ut_perso_bank()

        ' max length
        m_maxlgt.sub_maxlgt_acc()

        ' datagridview design
        dsgn.sub_dsgn_dgv_lst(dgv_list)
        dgv_list.Enabled = True

        ' set specific fonts
        dgv_list_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
        dgv_list_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
        dgv_list_col_3.DefaultCellStyle.Font = dsgn.fnt_dgv_regular
        dgv_list_col_4.DefaultCellStyle.Font = dsgn.fnt_dgv_regular

        ' bind datagridview to datatable
        m_bnd.sub_bnd_acc()

        ' clear filters
        m_bnd.bnds_acc.Filter = ("")

    End Sub

    ''' <summary>
    ''' Only "add" allows new rows and only "modify" allows deleting rows. Both of these leave the
    ''' grid editable. Every other mode makes it read-only. The same string goes to sub_bt_tbl and
    ''' sub_cntm_cfg so buttons and context menu stay in step.
    ''' </summary>
    Private Sub sub_bt(ByVal a_arg As String)

        Dim str_arg As String = a_arg

        Select Case str_arg
            Case Is = "open"

                ' Set up the datagridview
                dgv_list.ReadOnly = True
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False

                ' Use the scripted button set up
                fnc.sub_bt_tbl("open", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                ' contextmenu
                fnc.sub_cntm_cfg("open", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case Is = "add"

                ' Set up the datagridview
                dgv_list.ReadOnly = False
                dgv_list.AllowUserToAddRows = True
                dgv_list.AllowUserToDeleteRows = False

                ' Use the scripted button set up
                fnc.sub_bt_tbl("add", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                ' contextmenu
                fnc.sub_cntm_cfg("add", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case Is = "modify"

                ' Set up the datagridview
                dgv_list.ReadOnly = False
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = True

                ' Use the scripted button set up
                fnc.sub_bt_tbl("modify", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                ' contextmenu
                fnc.sub_cntm_cfg("modify", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case Is = "cancel"

                ' Set up the datagridview
                dgv_list.ReadOnly = True
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False

                ' Use the scripted button set up
                fnc.sub_bt_tbl("cancel", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                ' contextmenu
                fnc.sub_cntm_cfg("cancel", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case Is = "validate"

                ' Set up the datagridview
                dgv_list.ReadOnly = True
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False

                ' Use the scripted button set up
                fnc.sub_bt_tbl("validate", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                ' contextmenu
                fnc.sub_cntm_cfg("validate", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case Is = "norow"

                ' Set up the datagridview
                dgv_list.ReadOnly = True
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False

                ' Use the scripted button set up
                fnc.sub_bt_tbl("norow", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                ' contextmenu
                fnc.sub_cntm_cfg("norow", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            ' An unknown mode gets the read-only grid and the "open" layout.
            Case Else

                ' Set up the datagridview
                dgv_list.ReadOnly = True
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False

                ' Use the scripted button set up
                fnc.sub_bt_tbl("open", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)

                ' contextmenu
                fnc.sub_cntm_cfg("open", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

        End Select

    End Sub

End Class
