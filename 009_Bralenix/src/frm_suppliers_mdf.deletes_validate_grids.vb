Partial Public Class frm_suppliers_mdf
    Inherits frm_01_mod

    Private Sub bt_dlt_leg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_dlt_leg.Click

        ' A grid holding exactly one row is left untouched, so that row is never deleted here. An
        ' empty grid still goes through the count check below.
        If dgv_leg.Rows.Count = 1 Then
        Else
            Dim int_count As Integer = 0

            For Each dgr As DataGridViewRow In dgv_leg.Rows
                If dgr.Cells("col_leg_sel").Value = True Then
                    int_count = int_count + 1
                End If
            Next
            ' With nothing checked, only a message is shown and no row is touched.
            If int_count < 1 Then
                msg.sub_msg_012(gstr_appli)
            Else
                Dim int_valid As Integer = msg.f_msg_210(gstr_appli)

                ' Only No cancels. Every other answer goes on to delete.
                If int_valid = vbNo Then
                    ' On cancel, every check mark is cleared so no row stays marked for a later
                    ' click.
                    For Each dgr As DataGridViewRow In dgv_leg.Rows
                        dgr.Cells("col_leg_sel").Value = 0
                    Next
                Else


                    Try
                        m_bnd.sub_dgv_dlt_sel(dgv_leg, "col_leg_sel")

                    Catch ex As Exception
                        msg.sub_msg_000("frm_suppliers_mdf / bt_delete - legal", Err.Description, gstr_appli)
                    End Try


                End If
            End If
        End If

    End Sub

    Private Sub bt_dlt_bnk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_dlt_bnk.Click
        If dgv_bnk.Rows.Count = 1 Then
        Else
            Dim int_count As Integer = 0
            For Each dgr As DataGridViewRow In dgv_bnk.Rows
                If dgr.Cells("col_bnk_sel").Value = True Then
                    int_count = int_count + 1
                End If
            Next
            If int_count < 1 Then
                msg.sub_msg_012(gstr_appli)
            Else
                Dim int_valid As Integer = msg.f_msg_210(gstr_appli)

                If int_valid = vbNo Then
                    For Each dgr As DataGridViewRow In dgv_bnk.Rows
                        dgr.Cells("col_bnk_sel").Value = 0
                    Next
                Else
                    Try
                        m_bnd.sub_dgv_dlt_sel(dgv_bnk, "col_bnk_sel")

                    Catch ex As Exception
                        msg.sub_msg_000("frm_suppliers_mdf / bt_delete - bank", Err.Description, gstr_appli)
                    End Try
                End If



            End If

        End If
    End Sub


    Private Sub bt_dlt_srv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_dlt_srv.Click
        If dgv_services.Rows.Count = 1 Then
        Else
            Dim int_count As Integer = 0

            For Each dgr As DataGridViewRow In dgv_services.Rows
                If dgr.Cells("col_services_sel").Value = True Then
                    int_count = int_count + 1
                End If
            Next

            If int_count < 1 Then
                msg.sub_msg_012(gstr_appli)
            Else
                Dim int_valid As Integer = msg.f_msg_210(gstr_appli)

                If int_valid = vbNo Then
                    For Each dgr As DataGridViewRow In dgv_services.Rows
                        dgr.Cells("col_services_sel").Value = 0
                    Next
                Else
                    Try
                        m_bnd.sub_dgv_dlt_sel(dgv_services, "col_services_sel")
                        dgv_services_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): the grid rebuilt raises no DataBindingComplete, so the names are put again

                    Catch ex As Exception
                        msg.sub_msg_000("frm_suppliers_mdf / bt_delete - services", Err.Description, gstr_appli)
                    End Try

                End If
            End If
        End If
    End Sub

#Region " Validate / Cancel "
    ' =====================================================================
    Private Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cancel.Click
        sub_cancel()

    End Sub
    ' =====================================================================
    Private Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_validate.Click
        ' A blank name stops the save. The first tab is brought forward so the focused box is
        ' visible.
        If Trim(txt_1.Text) = String.Empty Or IsNothing(txt_1.Text) Then
            msg.sub_msg_011(gstr_appli)
            tbc_1.SelectTab(0)
            txt_1.Focus()
            Exit Sub
        End If
        ' A record without an id takes str_id_supp. The UserAddedRow handlers run CInt on this
        ' label, so it must hold an integer before rows are added.
        If h_lbl_id.Text = "" Then
            h_lbl_id.Text = str_id_supp
        End If

        ' ================================================================
        ' Close for update
        frm_suppliers.lst_listing.Visible = False
        ' ================================================================
        Try

            ' Pending edits in controls bound to bnds_supp are pushed into the data source so
            ' sub_supp_updt saves them.
            bnds_supp.EndEdit()

            ' Mono (host faults): a grid rebuilt by the save moves its current cell onto its new row, which adds an empty line; a new row
            ' entered (Tab from the row above) is a record left pending, stored blank: m_bnd.sub_dgv_save_end, as the customers' modify form.
            m_bnd.sub_dgv_save_end(dgv_addr, dgv_phone, dgv_fax, dgv_mobil, dgv_mail, dgv_contacts, dgv_leg, dgv_bnk, dgv_services)
            ' Mono (a host fault): the services' new row entered (Tab from a service's notes, a click) is a service, stored all 0 with nothing typed: dropped, as Windows adds none.
            bnds_srv.EndEdit()
            For Each drv As DataRowView In bnds_srv.List.Cast(Of DataRowView).ToArray()
                If drv.Row.RowState = DataRowState.Added Then m_bnd.f_dgv_drop_0(dgv_services, drv)
            Next
            sub_supp_updt()

            ' ============================================================
            '  refresh position =

            bnds_addr.Sort = "id_addr DESC"
            bnds_cont.Sort = "cont_lname ASC, cont_fname ASC"
            bnds_leg.Sort = "id_leg DESC"
            bnds_bnk.Sort = "id_bnk DESC"
            ' The save refilled the supplier list, which put the screen on its first supplier (under Mono with no row selected): the
            ' supplier modified is selected again, as the other modify forms do.
            frm_suppliers.lst_listing.SelectedValue = CInt(str_id_supp)

            ' The position labels are read only after the sorts above, so they match the new
            ' order. The descending id sorts put the highest ids first.
            frm_suppliers.lbl_addr_nb.Text = fnc.f_position(bnds_addr)
            frm_suppliers.lbl_legal_nb.Text = fnc.f_position(bnds_leg)
            frm_suppliers.lbl_bank_nb.Text = fnc.f_position(bnds_bnk)
            ' ============================================================

            ' ================================================================
            ' Open 
            frm_suppliers.lst_listing.Visible = True
            ' ================================================================

            Me.Close()

        Catch ex As Exception
            msg.sub_msg_000("frm_suppliers_mdf / bt_validate", Err.Description, gstr_appli)
            frm_suppliers.lst_listing.Visible = True
            ' Any failure while saving, sorting or setting labels is reported with
            ' Err.Description, and sub_cancel runs instead of Me.Close.
            sub_cancel()

        End Try

        ' ========================================================================
    End Sub
#End Region
#Region " DataGridView Events "
    ' ========================================================================
    Private Sub dgv_services_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_services.DataBindingComplete
        ' After every bind, the names of the stored language ids go into the two pick columns so
        ' the pickers show the saved choice. CellEndEdit stores their ids back the other way.
        For Each dgvr As DataGridViewRow In dgv_services.Rows
            ' Only ids of a language (above 0) are copied. Mono (a host fault): the new row entered is a record (ids 0); its pick
            ' cell, given no name, held 0, and entering it ended the program (EditingControlShowing found no language for it).
            If dgvr.Cells("dgv_services_col_id_slng").Value > 0 Then
                dgvr.Cells("dgv_services_col_1").Value = fnc.f_dgv_cbx(dgvr.Cells("dgv_services_col_1"), dgvr.Cells("dgv_services_col_id_slng").Value)
            End If
            If dgvr.Cells("dgv_services_col_id_tlng").Value > 0 Then
                dgvr.Cells("dgv_services_col_2").Value = fnc.f_dgv_cbx(dgvr.Cells("dgv_services_col_2"), dgvr.Cells("dgv_services_col_id_tlng").Value)
            End If
        Next
    End Sub
    ' ========================================================================
    Private Sub dgv_addr_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_addr.CellClick
        ' Only clicks in column 0 are checked. Other columns are ignored.
        Select Case If(e.RowIndex >= 0 AndAlso e.RowIndex <> dgv_addr.NewRowIndex, e.ColumnIndex, -1) ' Mono (a host fault): it raises CellClick as the mouse goes down, before the current cell moves to the cell clicked; the new row's tick (no record yet, no id) ended the program
            Case 0
                ' This local str_id_supp hides the form-level field of the same name within this
                ' block.
                Dim str_id_supp As String = dgv_addr.Rows(e.RowIndex).Cells("addr_id_supp").Value.ToString

                ' ----------------------------------------------------------------
                ' check if prchse/co existing

                bnds_prch.Filter = "[id_supp] = '" & str_id_supp & "'"

                ' The filter stays on bnds_prch after this handler ends. When matching records
                ' exist, the selection cell of this row is made read-only and the count is passed
                ' to the message.
                Dim int = bnds_prch.Count
                If int > 0 Then
                    msg.sub_msg_320("", "", int, "", gstr_appli)
                    dgv_addr.Rows(e.RowIndex).Cells("col_addr_sel").ReadOnly = True
                Else
                    dgv_addr.Rows(e.RowIndex).Cells("col_addr_sel").ReadOnly = False
                End If

        End Select

    End Sub
    ' ========================================================================
    Private Sub dgv_addr_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_addr.CellEnter
        Dim cur As String = dgv_addr.Columns(dgv_addr.CurrentCell.ColumnIndex).Name

        Select Case cur
            Case "addr_id", "addr_id_cust", "addr_id_supp"
                ' Id columns are skipped on entry by sending TAB, because their values come from
                ' code or the store, never from typing. A renamed column must be renamed here too,
                ' or entry will stop on it.
                SendKeys.Send("{TAB}")
        End Select

    End Sub

    ' ========================================================================
    Private Sub dgv_fax_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_fax.CellEnter

        Dim cur As String = dgv_fax.Columns(dgv_fax.CurrentCell.ColumnIndex).Name

        Select Case cur
            Case "dgv_fax_col_id_cust", "dgv_fax_col_id_supp", "dgv_fax_col_id"
                SendKeys.Send("{TAB}")
        End Select


    End Sub
    ' ========================================================================
    Private Sub dgv_mail_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_mail.CellEnter
        Dim cur As String = dgv_mail.Columns(dgv_mail.CurrentCell.ColumnIndex).Name

        Select Case cur
            Case "dgv_mail_col_id_cust", "dgv_mail_col_id_supp", "dgv_mail_col_id"
                SendKeys.Send("{TAB}")
        End Select

    End Sub
    ' ========================================================================
    Private Sub dgv_mobil_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_mobil.CellEnter
        Dim cur As String = dgv_mobil.Columns(dgv_mobil.CurrentCell.ColumnIndex).Name

        Select Case cur
            Case "dgv_mobil_col_id_cust", "dgv_mobil_col_id_supp", "dgv_mobil_col_id"
                SendKeys.Send("{TAB}")
        End Select

    End Sub
    ' ========================================================================
    Private Sub dgv_phone_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_phone.CellEnter
        Dim cur As String = dgv_phone.Columns(dgv_phone.CurrentCell.ColumnIndex).Name

        Select Case cur
            Case "dgv_phone_col_id_cust", "dgv_phone_col_id_supp", "dgv_phone_col_id"
                SendKeys.Send("{TAB}")
        End Select

    End Sub

    ' ========================================================================
    Private Sub dgv_contacts_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_contacts.CellEnter
        Dim cur As String = dgv_contacts.Columns(dgv_contacts.CurrentCell.ColumnIndex).Name

        Select Case cur
            Case "dgv_contacts_col_id", "dgv_contacts_col_id_cust", "dgv_contacts_col_id_supp"
                SendKeys.Send("{TAB}")
        End Select

    End Sub

    ' ========================================================================
    ' ========================================================================
    Private Sub dgv_leg_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_leg.CellEnter
        Dim cur As String = dgv_leg.Columns(dgv_leg.CurrentCell.ColumnIndex).Name

        Select Case cur
            Case "leg_id_leg", "leg_id_cust", "leg_id_supp"
                SendKeys.Send("{TAB}")
        End Select

    End Sub

    ' ========================================================================
    Private Sub dgv_bnk_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_bnk.CellEnter
        Dim cur As String = dgv_bnk.Columns(dgv_bnk.CurrentCell.ColumnIndex).Name

        Select Case cur
            Case "bnk_id", "bnk_id_cust", "bnk_id_supp"
                SendKeys.Send("{TAB}")
        End Select

    End Sub

    ' ========================================================================
    Private Sub dgv_services_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_services.CellEnter
        Dim cur As String = dgv_services.Columns(dgv_services.CurrentCell.ColumnIndex).Name

        Select Case cur
            ' The language id columns are skipped as well, because CellEndEdit fills them from the
            ' two pick columns.
            Case "dgv_services_col_id", "dgv_services_col_id_supp", "dgv_services_col_id_slng", "dgv_services_col_id_tlng"
                SendKeys.Send("{TAB}")
        End Select

    End Sub

    ' ========================================================================
    Private Sub dgv_services_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_services.CellEndEdit
        Dim idx_str_ref As Integer = dgv_services.Columns("dgv_services_col_1").Index
        Dim idx_str_trans As Integer = dgv_services.Columns("dgv_services_col_2").Index
        ' -------------------------------------------------------------------------
        If dgv_services.CurrentCell.ColumnIndex = idx_str_ref Then

            ' Mono (a host fault): the grid rebuilt as a new service ends (m_bnd.sub_dgv_add_end) ends its edit again on its source pick,
            ' left without its name until the names are put back: an empty pick leaves the stored id as it is (it stored 0, the language lost).
            If dgv_services.CurrentRow.Cells("dgv_services_col_1").Value & "" <> "" Then
                dgv_services.CurrentRow.Cells("dgv_services_col_id_slng").Value = fnc.f_dgv_cbx(dgv_services.CurrentRow.Cells("dgv_services_col_1"))
            End If
        End If
        ' -------------------------------------------------------------------------
        If dgv_services.CurrentCell.ColumnIndex = idx_str_trans Then

            ' An empty target language pick stores 0 as the id, the same as the source language.
            If IsNothing(dgv_services.CurrentRow.Cells("dgv_services_col_2").Value) Then
                dgv_services.CurrentRow.Cells("dgv_services_col_id_tlng").Value = 0
            Else
                dgv_services.CurrentRow.Cells("dgv_services_col_id_tlng").Value = fnc.f_dgv_cbx(dgv_services.CurrentRow.Cells("dgv_services_col_2"))

            End If
        End If
        ' Mono (a host fault): Tab from a service's notes (the id columns follow) left no current cell, and the next key ended the program
        ' (the form's KeyPress): as the other grids, the service is ended and the new row taken (m_bnd.sub_dgv_add_end), its names put back; a stored service so only
        ' when left with no current cell: left by Return or a click onto the new row, the end took the service begun there, and the text typed went nowhere.
        ' A new service left by Shift+Tab for the cell before is not ended (the grid rebuilt went onto its tick, and the text typed was lost).
        Dim drv As DataRowView = dgv_services.Rows(e.RowIndex).DataBoundItem, bln_new As Boolean = drv IsNot Nothing AndAlso drv.IsNew
        If e.ColumnIndex = dgv_services.Columns("dgv_services_col_13").Index Then Me.BeginInvoke(New MethodInvoker(Sub() If dgv_services.CurrentCell Is Nothing OrElse bln_new AndAlso Not m_bnd.f_dgv_back(dgv_services, e) Then m_bnd.sub_dgv_add_end(dgv_services))) : Me.BeginInvoke(New MethodInvoker(Sub() dgv_services_DataBindingComplete(Nothing, Nothing)))

    End Sub

    ' ========================================================================
    Private Sub dgv_addr_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_addr.CellValidated, dgv_addr.CellEndEdit
        ' Mono (a host fault): CellValidated comes before the cell's edit ends, and the text typed replaced the value upper-cased: upper-cased again once the edit ends
        Dim cur As String = dgv_addr.Columns(e.ColumnIndex).Name

        Select Case cur
            Case "addr_city"
                If dgv_addr(e.ColumnIndex, e.RowIndex).Value IsNot Nothing Then
                    ' The city is upper-cased after validation, so the stored value is in
                    ' capitals. An empty cell is left as is.
                    dgv_addr(e.ColumnIndex, e.RowIndex).Value = dgv_addr(e.ColumnIndex, e.RowIndex).Value.ToString().ToUpper()
                Else
                    Exit Sub
                End If

        End Select
    End Sub
    ' ========================================================================
    Private Sub dgv_contacts_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_contacts.CellValidated, dgv_contacts.CellEndEdit
        ' Mono (a host fault): CellValidated comes before the cell's edit ends, and the text typed replaced the value upper-cased: upper-cased again once the edit ends
        Dim cur As String = dgv_contacts.Columns(e.ColumnIndex).Name

        Select Case cur
            Case "dgv_contacts_col_1"
                If dgv_contacts(e.ColumnIndex, e.RowIndex).Value IsNot Nothing Then
                    ' The contact name in dgv_contacts_col_1 is upper-cased the same way. An empty
                    ' cell is left as is.
                    dgv_contacts(e.ColumnIndex, e.RowIndex).Value = dgv_contacts(e.ColumnIndex, e.RowIndex).Value.ToString().ToUpper()
                Else
                    Exit Sub
                End If
        End Select
    End Sub

    ' ========================================================================

    Private Sub dgv_addr_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_addr.EditingControlShowing
        ' The editing control gets the form's cntm_mod menu in place of its default context menu.
        e.Control.ContextMenuStrip = cntm_mod
    End Sub

    Private Sub dgv_bnk_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_bnk.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub

    Private Sub dgv_contacts_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_contacts.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub

    Private Sub dgv_fax_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_fax.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub

    Private Sub dgv_leg_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_leg.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub

    Private Sub dgv_mail_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_mail.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub

    Private Sub dgv_mobil_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_mobil.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub

    Private Sub dgv_phone_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_phone.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub

    ' ========================================================================

    Private Sub dgv_services_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_services.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod

        Dim cur As String = dgv_services.Columns(dgv_services.CurrentCell.ColumnIndex).Name

        Select Case cur
            Case "dgv_services_col_1"

                ' The cast assumes the column hosts a ComboBox editor; any other editing control
                ' makes CType throw here.
                Dim dgvc_cbx_product As ComboBox = CType(e.Control, ComboBox)

                ' The editing control is reused from cell to cell, so the handler is detached
                ' before it is attached again. Without the RemoveHandler, every edit would add one
                ' more subscription and a single commit would fire
                ' cbx_srv_SelectionChangeCommitted several times.
                RemoveHandler dgvc_cbx_product.SelectionChangeCommitted, AddressOf cbx_srv_SelectionChangeCommitted

                AddHandler dgvc_cbx_product.SelectionChangeCommitted, AddressOf cbx_srv_SelectionChangeCommitted

                If dgvc_cbx_product.Items.Count > 0 Then

                    If dgv_services.CurrentRow.IsNewRow Then
                        ' A new row always opens on the first list item, so a language is picked
                        ' even if the user never opens the list.
                        dgvc_cbx_product.SelectedIndex = 0
                    Else
                        If dgv_services.CurrentRow.Cells("dgv_services_col_1").Value Is Nothing Then
                            ' An existing row with no stored pick is shown with value 0 rather
                            ' than keeping whatever the reused control last held.
                            dgvc_cbx_product.SelectedValue = 0
                        Else
                            dgvc_cbx_product.SelectedValue = fnc.f_dgv_cbx(dgv_services.CurrentRow.Cells("dgv_services_col_1"))
                        End If
                    End If
                End If


            Case "dgv_services_col_2"

                Dim dgvc_cbx_product As ComboBox = CType(e.Control, ComboBox)

                ' Same detach-then-attach as for the source language pick, for the same reason.
                RemoveHandler dgvc_cbx_product.SelectionChangeCommitted, AddressOf cbx_srv_SelectionChangeCommitted

                AddHandler dgvc_cbx_product.SelectionChangeCommitted, AddressOf cbx_srv_SelectionChangeCommitted

                If dgvc_cbx_product.Items.Count > 0 Then

                    If dgv_services.CurrentRow.IsNewRow Then
                        dgvc_cbx_product.SelectedIndex = 0
                    Else
                        If dgv_services.CurrentRow.Cells("dgv_services_col_2").Value Is Nothing Then
                            dgvc_cbx_product.SelectedValue = 0
                        Else
                            dgvc_cbx_product.SelectedValue = fnc.f_dgv_cbx(dgv_services.CurrentRow.Cells("dgv_services_col_2"))
                        End If
                    End If
                End If


        End Select


    End Sub
    ' ========================================================================
    Private Sub dgv_addr_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_addr.UserAddedRow
        ' A new row gets the supplier id from h_lbl_id. CInt throws if that label is empty or not
        ' numeric.
        dgv_addr.CurrentRow.Cells("addr_id_supp").Value = CInt(h_lbl_id.Text)
    End Sub
    ' ========================================================================
    Private Sub dgv_fax_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_fax.UserAddedRow
        dgv_fax.CurrentRow.Cells("dgv_fax_col_id_supp").Value = CInt(h_lbl_id.Text)
    End Sub
    ' ========================================================================
    Private Sub dgv_mail_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_mail.UserAddedRow
        dgv_mail.CurrentRow.Cells("dgv_mail_col_id_supp").Value = CInt(h_lbl_id.Text)
    End Sub
    ' ========================================================================
    Private Sub dgv_mobil_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_mobil.UserAddedRow
        dgv_mobil.CurrentRow.Cells("dgv_mobil_col_id_supp").Value = CInt(h_lbl_id.Text)
    End Sub
    ' ========================================================================
    Private Sub dgv_phone_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_phone.UserAddedRow
        dgv_phone.CurrentRow.Cells("dgv_phone_col_id_supp").Value = CInt(h_lbl_id.Text)
    End Sub
    ' ========================================================================
    Private Sub dgv_contacts_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_contacts.UserAddedRow
        dgv_contacts.CurrentRow.Cells("dgv_contacts_col_id_supp").Value = CInt(h_lbl_id.Text)
    End Sub
    ' ========================================================================
    Private Sub dgv_leg_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_leg.UserAddedRow

        dgv_leg.CurrentRow.Cells("leg_id_supp").Value = CInt(h_lbl_id.Text)

    End Sub
    ' ========================================================================
    Private Sub dgv_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgv_addr.MouseDown, dgv_phone.MouseDown, dgv_fax.MouseDown, dgv_mobil.MouseDown, dgv_mail.MouseDown, dgv_contacts.MouseDown, dgv_leg.MouseDown, dgv_bnk.MouseDown, dgv_services.MouseDown
        ' Mono (a host fault): a row typed into the new row is ended before a click moves off it, one left blank dropped (m_bnd.sub_dgv_click_end);
        ' the services grid so rebuilt raises no DataBindingComplete, which puts its language names back.
        If sender.DataSource.Current IsNot Nothing AndAlso sender.DataSource.Current.IsNew Then m_bnd.sub_dgv_click_end(sender, e) : If sender Is dgv_services Then dgv_services_DataBindingComplete(Nothing, Nothing)
        m_bnd.sub_dgv_click_cell(sender, e) ' a click on the new row edits the cell clicked
    End Sub
    ' ========================================================================
    Private Sub dgv_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_addr.CellEndEdit, dgv_phone.CellEndEdit, dgv_fax.CellEndEdit, dgv_mobil.CellEndEdit, dgv_mail.CellEndEdit, dgv_contacts.CellEndEdit, dgv_leg.CellEndEdit, dgv_bnk.CellEndEdit
        m_bnd.sub_dgv_mdf_cell_end(sender, e) ' Mono (a host fault): a row left from its last cell, or by Return from another, is ended
    End Sub
    ' ========================================================================
    Private Sub dgv_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_addr.UserAddedRow, dgv_phone.UserAddedRow, dgv_fax.UserAddedRow, dgv_mobil.UserAddedRow, dgv_mail.UserAddedRow, dgv_contacts.UserAddedRow, dgv_leg.UserAddedRow, dgv_bnk.UserAddedRow
        ' Mono (a host fault): in a grid with no row yet, the record added gets its tick as current cell (by a key; a click's cell is put back by m_bnd.sub_dgv_click_cell, before this).
        Me.BeginInvoke(New MethodInvoker(Sub() If sender.CurrentCell IsNot Nothing AndAlso sender.CurrentCell.ColumnIndex = 0 Then sender.CurrentCell = sender.CurrentRow.Cells(1)))
    End Sub
    ' ========================================================================
#End Region

End Class
