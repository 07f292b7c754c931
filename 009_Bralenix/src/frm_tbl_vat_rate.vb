Public Class frm_tbl_vat_rate

    ''' <summary>
    ''' Holds the last edit mode ("add", "modify", "delete", "cancel", "open" or ""). Cancel reads
    ''' it to return to that mode.
    ''' </summary>
    Private str_bt As String = "" 'variable to test when closing the child window

#Region "FORM ------------------------------------------------------------------------------------------------"
    '================================================================================================
    'FORM 
    '================================================================================================
    Friend Overrides Sub frm_01_cfg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_cfg_Load(sender, e)
        Call sub_start() 'FORM initialization
        ' sub_start reports failure through gstr_error. The flag is reset before closing so it
        ' does not carry over to the next form.
        If m_varsys.gstr_error = "error" Then
            m_varsys.gstr_error = ""
            Me.Close()
            Exit Sub
        End If
    End Sub
    '================================================================================================
    'FORM 
    '================================================================================================
    Private Sub frm_tbl_vat_rate_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' An empty table opens in the "norow" state, the others in "open".
        If m_bnd.ds.tbl_vat.Rows.Count = 0 Then
            Call sub_bt("norow")
        Else
            Call sub_bt("open")
        End If
        lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)
        bt_close.Focus()
        'DISPLAY CONTROLS
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        dgv_list.Visible = True
        ' The form is created with opacity 0 and made visible only once its controls are set. Any
        ' value of 1 or more gives full opacity.
        Me.Opacity = 100
    End Sub
#End Region

#Region "EVENTS --------------------------------------------------------------------------------------------"
    '============================================================================================================
    'LOCKS KEYS(KEY_PRESS)
    '============================================================================================================
    Private Sub frm_tbl_vat_rate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Exit Sub
    End Sub
    '============================================================================================================
    'ENABLES KEYS - NAVIGATION DGV_LIST & DGV_CONTACT
    '============================================================================================================
    Private Sub frm_tbl_vat_rate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Arrow navigation applies only while the grid is enabled.
        If dgv_list.Enabled = True Then
            If e.KeyCode = Keys.Up Then m_bnd.bnds_vat.MovePrevious()
            If e.KeyCode = Keys.Down Then m_bnd.bnds_vat.MoveNext()
        End If
    End Sub
    '============================================================================================================
    'ENABLES SCROLL 
    '============================================================================================================
    Private Sub frm_tbl_vat_rate_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        If dgv_list.Enabled = True Then
            ' Wheel up moves to the previous row, wheel down to the next.
            If e.Delta > 0 Then
                m_bnd.bnds_vat.MovePrevious()
            Else
                m_bnd.bnds_vat.MoveNext()
            End If
        End If
    End Sub
#End Region

#Region "BUTTONS -------------------------------------------------------------------------------------------"
    '============================================================================================================
    'ADD DATA
    '============================================================================================================
    Friend Overrides Sub bt_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_add_Click(sender, e)
        ' Sorting by id puts the highest id, the newest row, at the bottom next to the new-row
        ' placeholder that the next line enables.
        m_bnd.bnds_vat.Sort = "id_vat"
        str_bt = "add"
        Call sub_bt("add")
        If dgv_list.Rows.Count = m_bnd.bnds_vat.Count Then ' Mono (a host fault): its grid adds no new row while it counts the record saved last as the one being typed; cancelling on the last row ends that
            dgv_list.CurrentCell = dgv_list.Item("dgv_list_col_1", dgv_list.Rows.Count - 1)
            dgv_list.CancelEdit()
        End If
        Try
            ' A single row here is only the new-row placeholder of an empty table. It gets focus
            ' but is not selected.
            If dgv_list.Rows.Count = 1 Then
                m_varsys.fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", 0)
                Exit Sub
            Else
                ' The last grid row is the new-row placeholder, which exists only after
                ' sub_bt("add") has run.
                m_varsys.fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", dgv_list.Rows.Count - 1)
            End If
            dgv_list.CurrentRow.Selected = True
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_tbl_vat_rate / bt_add", Err.Description, m_varsys.gstr_appli)
            ' Any failure while preparing the add falls back to cancel.
            bt_cancel.PerformClick()
        End Try
    End Sub
    '============================================================================================================
    'MODIFY DATA
    '============================================================================================================
    Friend Overrides Sub bt_modify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_modify_Click(sender, e)
        ' With no rows there is nothing to modify, so the click switches to add.
        If dgv_list.Rows.Count < 1 Then
            Call sub_bt("add")
            bt_add.PerformClick()
        Else
            'displays message & focus on value
            m_bnd.bnds_vat.Sort = "id_vat" ' as in add: a row renamed keeps its place while the grid writes into it
            str_bt = "modify"
            Call sub_bt("modify")
            m_varsys.msg.sub_msg_222(m_varsys.gstr_appli)
            ' Focus goes to the rate column of the first row.
            m_varsys.fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", 0)
            dgv_list.CurrentRow.Selected = True

        End If
    End Sub
    '============================================================================================================
    'DELETE DATA
    '============================================================================================================
    Friend Overrides Sub bt_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_delete_Click(sender, e)
        If dgv_list.SelectedRows.Count = 0 Then
            m_varsys.msg.sub_msg_012(m_varsys.gstr_appli)
        Else
            'check if rate is used in invoices/customer and suppliers
            Dim var_value As String 'value from dgv
            Dim int_filter As Integer 'number of records in inv
            Try
                For Each r As DataGridViewRow In dgv_list.SelectedRows
                var_value = r.Cells("dgv_list_col_1").FormattedValue.ToString
                ' The filter compares the displayed text of the rate, read back as a number in the
                ' data set's Locale, the culture of the display (sub_lng_change keeps them together).
                ' Doubling single quotes keeps the filter expression valid if the text holds a
                ' quote.
                ' The number of invoices using this rate, counted on their table (filtered here,
                ' the invoices screen's source kept the filter).
                int_filter = m_bnd.ds.tbl_inv.Select("[inv_vat] = '" & var_value.Replace("'", "''") & "'").Length
                'If there is at least one record, the selected rate can not be removed
                If int_filter > 0 Then
                    m_varsys.msg.sub_msg_320(0, 0, 0, int_filter, m_varsys.gstr_appli)
                    ' Clearing the selection means a second delete click gets the "no selection"
                    ' message until a row is picked again.
                    dgv_list.ClearSelection()
                    Exit Sub
                End If
                Next
            Catch ex As Exception
                m_varsys.msg.sub_msg_000("frm_tbl_vat_rate / bt_delete - checks", Err.Description, m_varsys.gstr_appli)
                str_bt = "cancel"
                Call sub_bt("cancel")
                Exit Sub
            End Try

            str_bt = "delete"
            Call sub_bt("delete")
            'deletes the selected row
            Try
                Dim r As DataGridViewRow
                ' Removing a grid row removes the bound data row. The change reaches the database
                ' only when validate runs Update.
                For Each r In dgv_list.SelectedRows
                    r.DataBoundItem.Delete() ' Mono (a host fault): its grid's Rows.Remove leaves the bound row in the table
                Next
                dgv_list.CancelEdit() ' Mono (a host fault): the delete begins an edit of the row moved up with the text of the row below it, which would be written into it
                ' After the last row is deleted, the form goes to the empty state.
                If dgv_list.Rows.Count < 1 Then
                    str_bt = "open"
                    sub_bt("norow")
                    Exit Sub
                End If
                dgv_list.ClearSelection()
            Catch ex As Exception
                m_varsys.msg.sub_msg_000("frm_tbl_vat_rate / bt_delete", Err.Description, m_varsys.gstr_appli)
                ' Any failure while removing rows falls back to cancel.
                bt_cancel.PerformClick()
            End Try
        End If
    End Sub
    '============================================================================================================
    'CANCEL
    '============================================================================================================
    Friend Overrides Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_cancel_Click(sender, e)
        ' CancelEdit drops the edit on the current row before the table is refilled from the
        ' database.
        dgv_list.CancelEdit() ' Mono (a host fault): a text its check let go as Cancel was clicked stays in edit, and the refill below would check it again (a message)
        m_bnd.bnds_vat.CancelEdit()
        m_bnd.adpt_vat.Fill(m_bnd.ds.tbl_vat)
        m_bnd.bnds_vat.Sort = If(str_bt = "add" Or str_bt = "delete" Or str_bt = "modify", "id_vat", "vat") ' a mode kept below stays sorted by id, as add and modify sort it: a renamed row keeps its place
        If dgv_list.Rows.Count = 0 Then
            Call sub_bt("norow")
        End If
        ' Cancel keeps the current mode (add, delete or modify) so the user can carry on. Only
        ' validate clears str_bt. The add, delete or modify call here overrides the "norow" state
        ' set above.
        If str_bt = "add" Then Call bt_add_Click(sender, e) ' as Add does: Mono (a host fault) would count the last row refilled as the new row
        If str_bt = "delete" Then Call sub_bt("delete")
        If str_bt = "modify" Then Call sub_bt("modify")
    End Sub
    '============================================================================================================
    'VALIDATE DATA
    '============================================================================================================
    Friend Overrides Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_validate_Click(sender, e)
        Try
            ' EndEdit pushes the pending cell edit into the data row. Without it, Update would not
            ' see the last edit.
            dgv_list.ReadOnly = True ' Mono (a host fault): the refill below moves the grid's current cell over rows it has emptied and would check them as typed
            m_bnd.bnds_vat.EndEdit()
            m_bnd.adpt_vat.Update(m_bnd.ds.tbl_vat)
            m_bnd.adpt_vat.Fill(m_bnd.ds.tbl_vat)
            'removes the new value if value is not numeric
            For Each r As DataGridViewRow In dgv_list.Rows.Cast(Of DataGridViewRow).ToList() ' Mono (a host fault): its row list throws once a row is deleted during the loop
                ' Rows whose value is not numeric are dropped after the first save. The first
                ' Update and Fill put the typed values into the database and reload them, and the
                ' second Update below saves the removals.
                If Not IsNumeric(r.Cells("dgv_list_col_1").Value) Then
                    ' The empty new-row placeholder is skipped because the grid cannot remove an
                    ' uncommitted new row.
                    If Not r.IsNewRow Then
                        r.DataBoundItem.Delete() ' Mono (a host fault): its grid's Rows.Remove leaves the bound row in the table
                    End If
                End If
            Next
            m_bnd.bnds_vat.EndEdit()
            m_bnd.adpt_vat.Update(m_bnd.ds.tbl_vat)
            m_bnd.adpt_vat.Fill(m_bnd.ds.tbl_vat)
            ' Add switches the sort to id_vat. Saving puts the list back in rate order.
            m_bnd.bnds_vat.Sort = "vat"

            ' When this form was opened over the invoices form, the invoice records are refreshed
            ' and the first tab shown so they use the changed rates.
            If frm_01_mdi.ActiveMdiChild.Name = "frm_invoices" Then
                m_records.sub_inv_updt()
                frm_invoices.tbc_1.SelectTab(0)
            End If
            str_bt = ""

            If dgv_list.Rows.Count < 1 Then
                Call sub_bt("norow")
            Else
                Call sub_bt("validate")
            End If
            lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)
            bt_close.Focus()
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_tbl_vat_rate / bt_validate", Err.Description, m_varsys.gstr_appli)
            ' Any failure during saving falls back to cancel, which reloads the table.
            bt_cancel.PerformClick()
        End Try
    End Sub
    '============================================================================================================
    'CLOSE FORM
    '============================================================================================================
    Friend Overrides Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_close_Click(sender, e)
    End Sub

#End Region

#Region "DIGIT VIEW LIST-----------------------------------------------------------------------------------"
    '====================================================================================================
    'DGV_LIST
    '===================================================================================================
    Friend Overrides Sub dgv_list_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)
        MyBase.dgv_list_DataBindingComplete(sender, e)
    End Sub
    '============================================================================================================
    'DGV_LIST
    '============================================================================================================
    Friend Overrides Sub dgv_list_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        MyBase.dgv_list_CellEnter(sender, e)
        ' Only dgv_list_col_1 can be edited. Entering any other cell sends TAB to move on.
        Dim str_nom As String = dgv_list.Columns(dgv_list.CurrentCell.ColumnIndex).Name
        Select Case str_nom
            Case "dgv_list_col_1"
            Case Else
                SendKeys.Send("{TAB}")
        End Select
    End Sub
    '============================================================================================================
    'DGV_LIST
    '============================================================================================================
    Friend Overrides Sub dgv_list_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        MyBase.dgv_list_CellValidated(sender, e)
        ' The cell gets the trimmed display text, so surrounding spaces are never stored.
        dgv_list.CurrentCell.Value = Trim(dgv_list.CurrentCell.FormattedValue)
    End Sub
    '============================================================================================================
    'DGV_LIST
    '============================================================================================================
    Friend Overrides Sub dgv_list_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs)
        MyBase.dgv_list_DefaultValuesNeeded(sender, e)
        If (m_bnd.ds.tbl_vat.Select().Length = 0) Then
            ' An empty table starts numbering at 1.
            e.Row.Cells("dgv_list_col_id").Value = 1
        Else
            Dim m As Integer
            ' New ids are one above the current highest id_vat in the table, for example ids 1, 2
            ' and 5 give 6. Gaps left by deleted rows are never reused.
            m = m_bnd.ds.tbl_vat.Compute("Max(id_vat)", Nothing)
            m = m + 1
            e.Row.Cells("dgv_list_col_id").Value = m
        End If
    End Sub
    '============================================================================================================
    'DGV_LIST
    '============================================================================================================
    Friend Overrides Sub dgv_list_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        MyBase.dgv_list_DataError(sender, e)
        ' A data error raised while Cancel has focus is dropped silently so the cancel can go on
        ' without a message.
        If bt_cancel.Focused Or ActiveControl Is bt_cancel Then ' Mono (a host fault): the check runs before the focus moves; the button clicked is already the active control
            dgv_list.CancelEdit() : dgv_list.AllowUserToAddRows = False : m_bnd.bnds_vat.CancelEdit() ' as below: the text dropped, and the grid out of add mode first (it counted the record cancelled as its new row and Cancel's Add crashed)
            Exit Sub
        End If
        m_varsys.msg.sub_msg_015(m_varsys.gstr_appli)
        ' Cancelling the error keeps the user in the cell until the value can be stored.
        e.Cancel = f_refuse(False) ' its record of the new row is dropped below
        ' Mono (a host fault): a text refused (as the grid is left, or by Return) stays in edit and is checked again on each row its
        ' rebuild moves over, and the record typed into the new row is ended all the same (rate 0): the text is dropped, and the
        ' record with it, the grid out of add mode first, as on Cancel (it counted the record as its new row and crashed); once the
        ' grid is left alone, Add gives the row to be typed again.
        dgv_list.CancelEdit()
        If m_bnd.bnds_vat.Current IsNot Nothing AndAlso m_bnd.bnds_vat.Current.IsNew Then dgv_list.AllowUserToAddRows = False : m_bnd.bnds_vat.CancelEdit() : BeginInvoke(New MethodInvoker(Sub() bt_add_Click(bt_add, EventArgs.Empty)))
    End Sub
#End Region

#Region "SUBS -----------------------------------------------------------------------------------------------"
    '================================================================================================
    'STARTING 
    '================================================================================================
    Private Sub sub_start()
        m_varsys.fnc.sub_start_contextmenu(Me, cntm_cfg)
        m_varsys.fnc.sub_start_frm(Me)
        ' TRANSLATE TEXT
        m_lng.sub_txt_tbl_vat_rate()
        ' MAX LENGTH
        m_maxlgt.sub_maxlgt_vat()
        'INIT CONTROLS
        pct_help.Visible = False
        ' The bottom panel is 12 pixels taller than the shared design height.
        pnl_b.Height = m_varsys.dsgn.int_pnl_b_h + 12

        'COLOR AND DESIGN
        dgv_list.BackgroundColor = m_varsys.dsgn.clr_tbp
        ' The grid starts read-only until a button switches the mode.
        dgv_list.ReadOnly = True
        dgv_list.RowsDefaultCellStyle.SelectionBackColor = m_varsys.dsgn.clr_select_tbl
        dgv_list_col_1.DefaultCellStyle.Font = m_varsys.dsgn.fnt_dgv_bold
        ' Shows two decimals, for example 5.5 as "5.50" and 20 as "20.00".
        dgv_list_col_1.DefaultCellStyle.Format = "#0.#0"

        'BIND DATA
        m_bnd.sub_bnd_vat()
        m_bnd.bnds_vat.Sort = "vat"
    End Sub
    '======================================================================================================
    'ENABLED - DISABLED BUTTONS
    '======================================================================================================
    Private Sub sub_bt(ByVal a_arg As String)
        ' Sets grid editability and button and menu states for one mode. Unknown modes fall back
        ' to "open".
        Select Case a_arg
            Case "open"
                'DGV
                dgv_list.ReadOnly = True
                ' In read-only modes the selection colour equals the background, so no selection
                ' shows.
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                'BUTTONS
                m_varsys.fnc.sub_bt_tbl("open", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                'CONTEXT MENU
                m_varsys.fnc.sub_cntm_cfg("open", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "add"
                'DGV
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = m_varsys.dsgn.clr_select_tbl
                ' Only add mode shows the new-row placeholder.
                dgv_list.AllowUserToAddRows = True
                dgv_list.AllowUserToDeleteRows = False

                'BUTTONS
                m_varsys.fnc.sub_bt_tbl("add", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                'CONTEXT MENU
                m_varsys.fnc.sub_cntm_cfg("add", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "delete"
                'DGV
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = m_varsys.dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = False
                ' Only delete mode lets the Delete key remove rows.
                dgv_list.AllowUserToDeleteRows = True

                'BUTTONS
                m_varsys.fnc.sub_bt_tbl("delete", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                'CONTEXT MENU
                m_varsys.fnc.sub_cntm_cfg("delete", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "modify"
                'DGV
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = m_varsys.dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False

                'BUTTONS
                m_varsys.fnc.sub_bt_tbl("modify", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                'CONTEXT MENU
                m_varsys.fnc.sub_cntm_cfg("modify", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "cancel"
                'DGV
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False

                'BUTTONS
                m_varsys.fnc.sub_bt_tbl("cancel", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                'CONTEXT MENU
                m_varsys.fnc.sub_cntm_cfg("cancel", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "validate"
                'DGV
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False

                'BUTTONS
                m_varsys.fnc.sub_bt_tbl("validate", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                'CONTEXT MENU
                m_varsys.fnc.sub_cntm_cfg("validate", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "norow"
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False

                'BUTTONS
                m_varsys.fnc.sub_bt_tbl("norow", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                'CONTEXT MENU
                m_varsys.fnc.sub_cntm_cfg("norow", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case Else
                'DGV
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                'BUTTONS
                m_varsys.fnc.sub_bt_tbl("open", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                'CONTEXT MENU
                m_varsys.fnc.sub_cntm_cfg("open", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
        End Select
    End Sub

#End Region

End Class
