' Manages the detail grids of the supplier modify form. New bank and service rows get the supplier
' id from h_lbl_id. Each grid's new row is offered a key one above the largest key already in its
' table. sub_start prepares the form and binds it, and sub_flt narrows every binding source to one
' supplier. sub_cancel discards edits by locking the grids, cancelling pending edits, refilling
' every table and then filtering again. The services grid also handles data errors and combo
' choices, copying the chosen value into an id column.
Partial Public Class frm_suppliers_mdf
    Inherits Bralenix.frm_01_mod

    ''' <summary>
    ''' Writes the supplier id into the row the user has just begun; CurrentRow is that new row
    ''' here, and CInt raises an error if h_lbl_id does not hold a number.
    ''' </summary>
    Private Sub dgv_bnk_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_bnk.UserAddedRow
        dgv_bnk.CurrentRow.Cells("bnk_id_supp").Value = CInt(h_lbl_id.Text)
    End Sub

    ''' <summary>
    ''' Same stamping as for the bank grid, done on the services grid's supplier id column.
    ''' </summary>
    Private Sub dgv_services_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_services.UserAddedRow
        dgv_services.CurrentRow.Cells("dgv_services_col_id_supp").Value = CInt(h_lbl_id.Text)
    End Sub

    ''' <summary>
    ''' Compute runs over every row of the table, not only the rows left by the binding filter, so
    ''' keys stay distinct across suppliers; with ids 3 and 7 present the new row gets 8, and an
    ''' empty table gives DBNull, so 1.
    ''' </summary>
    Private Sub dgv_addr_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_addr.DefaultValuesNeeded
        If IsDBNull(m_bnd.ds.tbl_addr.Compute("Max(id_addr)", Nothing)) Then
            e.Row.Cells("addr_id").Value = 1
        Else
            ' The same Compute is run again to read the value; nothing changes between the test
            ' and this call.
            Dim max_id_addr As Integer = CInt(m_bnd.ds.tbl_addr.Compute("Max(id_addr)", Nothing))
            max_id_addr += 1
            e.Row.Cells("addr_id").Value = max_id_addr
        End If
    End Sub

    ''' <summary>
    ''' Same max-plus-one rule for fax keys: an empty table starts at 1.
    ''' </summary>
    Private Sub dgv_fax_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_fax.DefaultValuesNeeded
        If IsDBNull(m_bnd.ds.tbl_fax.Compute("Max(id_fax)", Nothing)) Then
            e.Row.Cells("dgv_fax_col_id").Value = 1
        Else
            Dim max_id_fax As Integer = CInt(m_bnd.ds.tbl_fax.Compute("Max(id_fax)", Nothing))
            max_id_fax += 1
            e.Row.Cells("dgv_fax_col_id").Value = max_id_fax
        End If
    End Sub

    ''' <summary>
    ''' Same max-plus-one rule for mail keys.
    ''' </summary>
    Private Sub dgv_mail_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_mail.DefaultValuesNeeded
        If IsDBNull(m_bnd.ds.tbl_mail.Compute("Max(id_mail)", Nothing)) Then
            e.Row.Cells("dgv_mail_col_id").Value = 1
        Else
            Dim max_id_mail As Integer = CInt(m_bnd.ds.tbl_mail.Compute("Max(id_mail)", Nothing))
            max_id_mail += 1
            e.Row.Cells("dgv_mail_col_id").Value = max_id_mail
        End If
    End Sub

    ''' <summary>
    ''' Same max-plus-one rule for mobile keys.
    ''' </summary>
    Private Sub dgv_mobil_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_mobil.DefaultValuesNeeded
        If IsDBNull(m_bnd.ds.tbl_mobil.Compute("Max(id_mobil)", Nothing)) Then
            e.Row.Cells("dgv_mobil_col_id").Value = 1
        Else
            Dim max_id_mobil As Integer = CInt(m_bnd.ds.tbl_mobil.Compute("Max(id_mobil)", Nothing))
            max_id_mobil += 1
            e.Row.Cells("dgv_mobil_col_id").Value = max_id_mobil
        End If
    End Sub

    ''' <summary>
    ''' Same max-plus-one rule for phone keys.
    ''' </summary>
    Private Sub dgv_phone_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_phone.DefaultValuesNeeded
        If IsDBNull(m_bnd.ds.tbl_phone.Compute("Max(id_phone)", Nothing)) Then
            e.Row.Cells("dgv_phone_col_id").Value = 1
        Else
            Dim max_id_phone As Integer = CInt(m_bnd.ds.tbl_phone.Compute("Max(id_phone)", Nothing))
            max_id_phone += 1
            e.Row.Cells("dgv_phone_col_id").Value = max_id_phone
        End If
    End Sub

    ''' <summary>
    ''' Same max-plus-one rule for contact keys.
    ''' </summary>
    Private Sub dgv_contacts_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_contacts.DefaultValuesNeeded
        If IsDBNull(m_bnd.ds.tbl_cont.Compute("Max(id_cont)", Nothing)) Then
            e.Row.Cells("dgv_contacts_col_id").Value = 1
        Else
            Dim max_id_cont As Integer = CInt(m_bnd.ds.tbl_cont.Compute("Max(id_cont)", Nothing))
            max_id_cont += 1
            e.Row.Cells("dgv_contacts_col_id").Value = max_id_cont
        End If
    End Sub

    ''' <summary>
    ''' Same max-plus-one rule for the keys of this table, written to leg_id_leg.
    ''' </summary>
    Private Sub dgv_leg_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_leg.DefaultValuesNeeded
        If IsDBNull(m_bnd.ds.tbl_leg.Compute("Max(id_leg)", Nothing)) Then
            e.Row.Cells("leg_id_leg").Value = 1
        Else
            Dim max_id_leg As Integer = CInt(m_bnd.ds.tbl_leg.Compute("Max(id_leg)", Nothing))
            max_id_leg += 1
            e.Row.Cells("leg_id_leg").Value = max_id_leg
        End If
    End Sub

    ''' <summary>
    ''' Same max-plus-one rule for bank keys; the supplier id is set later, in UserAddedRow.
    ''' </summary>
    Private Sub dgv_bnk_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_bnk.DefaultValuesNeeded
        If IsDBNull(m_bnd.ds.tbl_bnk.Compute("Max(id_bnk)", Nothing)) Then
            e.Row.Cells("bnk_id").Value = 1
        Else
            Dim max_id_bnk As Integer = CInt(m_bnd.ds.tbl_bnk.Compute("Max(id_bnk)", Nothing))
            max_id_bnk += 1
            e.Row.Cells("bnk_id").Value = max_id_bnk
        End If
    End Sub

    ''' <summary>
    ''' Same max-plus-one rule for service keys.
    ''' </summary>
    Private Sub dgv_services_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_services.DefaultValuesNeeded
        If IsDBNull(m_bnd.ds.tbl_srv.Compute("Max(id_srv)", Nothing)) Then
            e.Row.Cells("dgv_services_col_id").Value = 1
        Else
            Dim max_id_srv As Integer = CInt(m_bnd.ds.tbl_srv.Compute("Max(id_srv)", Nothing))
            max_id_srv += 1
            e.Row.Cells("dgv_services_col_id").Value = max_id_srv
        End If
    End Sub

    ''' <summary>
    ''' While the cancel button has focus, a bad value only cancels the services edit, so leaving is
    ''' not blocked by a message; otherwise the user is told and e.Cancel is set so the grid does
    ''' not go on with the failing operation.
    ''' </summary>
    Private Sub dgv_services_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv_services.DataError
        If bt_cancel.Focused Then
            m_bnd.bnds_srv.CancelEdit()
        Else
            m_varsys.msg.sub_msg_015(m_varsys.gstr_appli)
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' The binding call comes last, after the menu, form, texts and field lengths are set up.
    ''' </summary>
    Private Sub sub_start()
        m_varsys.fnc.sub_start_contextmenu(Me, cntm_mod)
        m_varsys.fnc.sub_start_frm(Me)
        m_lng.sub_txt_suppliers_mdf()
        m_maxlgt.sub_maxlgt_supp_mdf()
        m_varsys.fnc.sub_dgv_allow(dgv_services, True)
        m_bnd.sub_bnd_supp_mdf()
    End Sub

    ''' <summary>
    ''' A non-numeric id changes no filter; a numeric one like "12.6" passes IsNumeric and CInt
    ''' rounds it to 13, giving "[id_supp] = '13'" on every source. Any error is caught and shown
    ''' with the method's name.
    ''' </summary>
    Private Sub sub_flt(ByVal a_id As String)
        Try
            If IsNumeric(a_id) = True Then
                m_bnd.bnds_supp.Filter = "[id_supp] = '" & CInt(a_id) & "'"
                m_bnd.bnds_addr.Filter = "[id_supp] = '" & CInt(a_id) & "'"

                m_bnd.bnds_phone.Filter = "[id_supp] = '" & CInt(a_id) & "'"
                m_bnd.bnds_fax.Filter = "[id_supp] = '" & CInt(a_id) & "'"
                m_bnd.bnds_mobil.Filter = "[id_supp] = '" & CInt(a_id) & "'"
                m_bnd.bnds_mail.Filter = "[id_supp] = '" & CInt(a_id) & "'"

                m_bnd.bnds_cont.Filter = "[id_supp] = '" & CInt(a_id) & "'"
                m_bnd.bnds_leg.Filter = "[id_supp] = '" & CInt(a_id) & "'"
                m_bnd.bnds_bnk.Filter = "[id_supp] = '" & CInt(a_id) & "'"

                m_bnd.bnds_srv.Filter = "[id_supp] = '" & CInt(a_id) & "'"
                dgv_services_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): its grid raises no DataBindingComplete for a list refiltered
            End If
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_suppliers_mdf / sub_flt", Err.Description, m_varsys.gstr_appli)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes all unsaved changes of the form by reloading each table from its adapter.
    ''' </summary>
    Private Sub sub_cancel()
        Try
            ' Mono (a host fault): a grid rebuilt by the reload below moves its current cell onto its new row, which adds empty lines (as on validate);
            ' each grid is first made read only and its row half typed cancelled, as in the customers' modify form (after a row ended by Return or
            ' a row half typed, the grid showed no row but a box in edit, and the next click ended the program).
            For Each dgv As DataGridView In {dgv_addr, dgv_phone, dgv_fax, dgv_mobil, dgv_mail, dgv_contacts, dgv_leg, dgv_bnk, dgv_services} : dgv.ReadOnly = True : m_bnd.sub_dgv_cancel(dgv) : dgv.AllowUserToAddRows = False : Next
            ' CancelEdit on each source comes before its Fill, so a pending row edit is dropped
            ' rather than kept over the reloaded rows.
            m_bnd.bnds_supp.CancelEdit()
            m_bnd.adpt_supp.Fill(m_bnd.ds.tbl_supp)

            ' The detail tables follow the same cancel-then-fill pair, one source and one adapter
            ' per table.
            m_bnd.bnds_addr.CancelEdit()
            m_bnd.adpt_addr.Fill(m_bnd.ds.tbl_addr)
            m_bnd.bnds_phone.CancelEdit()
            m_bnd.adpt_phone.Fill(m_bnd.ds.tbl_phone)
            m_bnd.bnds_mobil.CancelEdit()
            m_bnd.adpt_mobil.Fill(m_bnd.ds.tbl_mobil)
            m_bnd.bnds_fax.CancelEdit()
            m_bnd.adpt_fax.Fill(m_bnd.ds.tbl_fax)
            m_bnd.bnds_mail.CancelEdit()
            m_bnd.adpt_mail.Fill(m_bnd.ds.tbl_mail)

            ' Contacts, the leg table and banks are reloaded the same way.
            m_bnd.bnds_cont.CancelEdit()
            m_bnd.adpt_cont.Fill(m_bnd.ds.tbl_cont)
            m_bnd.bnds_leg.CancelEdit()
            m_bnd.adpt_leg.Fill(m_bnd.ds.tbl_leg)
            m_bnd.bnds_bnk.CancelEdit()
            m_bnd.adpt_bnk.Fill(m_bnd.ds.tbl_bnk)

            ' Services are reloaded last, before filtering again.
            m_bnd.bnds_srv.CancelEdit()
            m_bnd.adpt_srv.Fill(m_bnd.ds.tbl_srv)

            ' Filters again for str_id_supp; this also calls the services grid's binding-complete
            ' handler directly.
            sub_flt(str_id_supp)
            ' Grids are made editable and given their add row again only here; if an error is
            ' caught earlier, they stay read only without an add row.
            For Each dgv As DataGridView In {dgv_addr, dgv_phone, dgv_fax, dgv_mobil, dgv_mail, dgv_contacts, dgv_leg, dgv_bnk, dgv_services} : dgv.ReadOnly = False : dgv.AllowUserToAddRows = True : Next
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_suppliers_mdf / sub_cancel", Err.Description, m_varsys.gstr_appli)
        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only for combo boxes wired to it with AddHandler; it maps
    ''' the combo in column 1 or 2 to the matching id column of the current row.
    ''' </summary>
    Private Sub cbx_srv_SelectionChangeCommitted(sender As Object, e As EventArgs)
        Dim idxcol_1 As Integer = CInt(dgv_services.CurrentRow.Cells("dgv_services_col_1").ColumnIndex)
        Dim idxcol_2 As Integer = CInt(dgv_services.CurrentRow.Cells("dgv_services_col_2").ColumnIndex)

        Dim cbxcol = CType(sender, ComboBox)

        ' The column of the current cell decides which id column receives the value; a combo in
        ' any other column changes nothing.
        Dim cbxi1 = dgv_services.CurrentCell.ColumnIndex

        If cbxi1 = idxcol_1 Then
            ' With no item selected, the id column keeps its old value.
            If Not cbxcol.SelectedItem Is Nothing Then
                dgv_services.Item(dgv_services.CurrentRow.Cells("dgv_services_col_id_slng").ColumnIndex, dgv_services.CurrentCell.RowIndex).Value = cbxcol.SelectedValue
                dgv_services.CurrentRow.Cells("dgv_services_col_id_slng").Value = cbxcol.SelectedValue
            End If
        ElseIf cbxi1 = idxcol_2 Then
            ' Editing in column 2 writes the selected value into dgv_services_col_id_tlng, as
            ' column 1 does for dgv_services_col_id_slng.
            If Not cbxcol.SelectedItem Is Nothing Then
                dgv_services.Item(dgv_services.CurrentRow.Cells("dgv_services_col_id_tlng").ColumnIndex, dgv_services.CurrentCell.RowIndex).Value = cbxcol.SelectedValue
                dgv_services.CurrentRow.Cells("dgv_services_col_id_tlng").Value = cbxcol.SelectedValue
            End If
        End If

    End Sub

End Class
