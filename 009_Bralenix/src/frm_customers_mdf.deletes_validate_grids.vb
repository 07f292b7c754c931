' Handles the customer modify form's grids and its two closing buttons. The contacts, legal and
' bank grids delete only ticked rows, after a confirmation. Validate ends all edits, passes the
' nine grids to m_bnd.sub_dgv_save_end, writes the record with sub_cust_updt, then re-sorts the
' bindings, reselects the customer on frm_customers and closes the form, whether the save succeeds
' or fails. The grid events keep id columns out of typing, upper-case city and contact fields,
' stamp each new row with the customer id held in h_lbl_id, and give new address, fax and mail
' rows the table's highest id plus one. The addresses grid locks a row's tick while orders
' filtered from bnds_ord use that address.
Imports System.Data.SqlServerCe

Partial Public Class frm_customers_mdf
    Inherits frm_01_mod

    ''' <summary>
    ''' Deletes the ticked contact rows in four stages: a guard on the row count, a count of ticks,
    ''' a confirmation, then m_bnd.sub_dgv_dlt_sel. Each stage that fails returns without touching
    ''' the data.
    ''' </summary>
    Private Sub bt_dlt_cont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_dlt_cont.Click

        Dim int_reponse, int_ctr As Integer
        Dim dgvr_row As DataGridViewRow

        ' A grid holding a single row, such as the blank new row alone, has nothing to delete.
        If dgv_contacts.Rows.Count = 1 Then

            Exit Sub

        End If

        ' The counter only has to reach one. It decides between the "nothing ticked" message and
        ' the confirmation.
        int_ctr = 0

        For Each dgvr_row In dgv_contacts.Rows

            ' A row counts as ticked only when its cell converts to True (TrueValue "1"; Mono, a host
            ' fault: its ticked cell holds True itself). Nothing or 0 is not counted.
            If dgvr_row.Cells("col_contacts_sel").Value = True Then

                int_ctr = int_ctr + 1

            End If

        Next

        ' With no tick, sub_msg_012 warns the user and nothing is asked or deleted. Example: three
        ' rows, none ticked, gives int_ctr 0.
        If int_ctr < 1 Then

            msg.sub_msg_012(gstr_appli)

            Exit Sub

        End If

        ' Only the answer vbNo is treated as a refusal. Any other value returned by f_msg_210 goes
        ' on to the deletion.
        int_reponse = msg.f_msg_210(gstr_appli)

        ' On No the ticks are cleared so no row stays marked for a deletion the user
        ' refused.
        If int_reponse = vbNo Then

            For Each dgvr_row In dgv_contacts.Rows

                ' The tick is set to 0 rather than False, the same "not ticked" value the count
                ' above rejects.
                dgvr_row.Cells("col_contacts_sel").Value = 0

            Next

            Exit Sub

        End If

        ' Only the deletion call is guarded. The ticks were already counted, and the answer
        ' already given, before it runs.
        Try

            'GRID - EMPTY
            m_bnd.sub_dgv_dlt_sel(dgv_contacts, "col_contacts_sel")


        Catch ex As Exception
            ' Inside this Catch the Visual Basic Err object carries the caught exception, so its
            ' Description is the error's message. The label names the form, button and grid for
            ' the message box.
            msg.sub_msg_000("frm_customers_mdf / bt_delete - contacts", ERR.Description, gstr_appli)
        End Try

    End Sub

    ''' <summary>
    ''' Same four stages as the contacts deletion, applied to the legal grid and its col_leg_sel
    ''' tick column.
    ''' </summary>
    Private Sub bt_dlt_leg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_dlt_leg.Click

        Dim int_reponse, int_ctr As Integer
        Dim dgvr_row As DataGridViewRow

        If dgv_leg.Rows.Count = 1 Then

            Exit Sub

        End If

        int_ctr = 0

        For Each dgvr_row In dgv_leg.Rows

            ' As in the contacts grid, a row counts only when its tick cell converts to True.
            If dgvr_row.Cells("col_leg_sel").Value = True Then

                int_ctr = int_ctr + 1

            End If

        Next

        If int_ctr < 1 Then

            msg.sub_msg_012(gstr_appli)

            Exit Sub

        End If

        ' Again only vbNo stops the deletion; on it every legal tick is cleared below.
        int_reponse = msg.f_msg_210(gstr_appli)

        If int_reponse = vbNo Then

            For Each dgvr_row In dgv_leg.Rows

                dgvr_row.Cells("col_leg_sel").Value = 0

            Next

            Exit Sub

        End If

        Try

            'GRID - EMPTY
            m_bnd.sub_dgv_dlt_sel(dgv_leg, "col_leg_sel")


        Catch ex As Exception
            ' The label differs only in naming the legal grid, so the message shows which deletion
            ' failed.
            msg.sub_msg_000("frm_customers_mdf / bt_delete - legal", ERR.Description, gstr_appli)
        End Try

    End Sub

    ''' <summary>
    ''' Same four stages once more for the bank grid, with col_bnk_sel as its tick column.
    ''' </summary>
    Private Sub bt_dlt_bnk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_dlt_bnk.Click

        Dim int_reponse, int_ctr As Integer
        Dim dgvr_row As DataGridViewRow

        If dgv_bnk.Rows.Count = 1 Then

            Exit Sub

        End If

        int_ctr = 0

        For Each dgvr_row In dgv_bnk.Rows

            If dgvr_row.Cells("col_bnk_sel").Value = True Then

                int_ctr = int_ctr + 1

            End If

        Next

        If int_ctr < 1 Then

            msg.sub_msg_012(gstr_appli)

            Exit Sub

        End If

        int_reponse = msg.f_msg_210(gstr_appli)

        ' On refusal every bank tick is reset to 0 and the rows stay as they were.
        If int_reponse = vbNo Then

            For Each dgvr_row In dgv_bnk.Rows

                dgvr_row.Cells("col_bnk_sel").Value = 0

            Next

            Exit Sub

        End If

        Try

            'GRID - EMPTY
            m_bnd.sub_dgv_dlt_sel(dgv_bnk, "col_bnk_sel")


        Catch ex As Exception
            ' The bank deletion's failure is reported and the form stays open.
            msg.sub_msg_000("frm_customers_mdf / bt_delete - bank", ERR.Description, gstr_appli)
        End Try

    End Sub

    ''' <summary>
    ''' Undoes the pending changes through sub_cancel, then sets the customer-type radio buttons
    ''' from the hidden label h_lbl_reg. The order matters: the radio button is set after
    ''' sub_cancel.
    ''' </summary>
    Private Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cancel.Click

        sub_cancel()

        ' "y" selects the regular button and "n" the occasional one. Any other text leaves both as
        ' sub_cancel left them.
        If h_lbl_reg.Text = "y" Then
            rb_regular.Checked = True
        End If

        If h_lbl_reg.Text = "n" Then
            rb_occas.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Saves the whole customer. The name is checked first, the id is made sure of, then every edit
    ''' is committed before anything is written.
    ''' </summary>
    Private Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_validate.Click

        'CONTROL
        If Trim(txt_1.Text) = String.Empty Or IsNothing(txt_1.Text) = True Then

            ' The user is sent to the first tab and into txt_1 so the missing name can be typed.
            ' Nothing is saved.
            msg.sub_msg_011(gstr_appli)
            tbc_1.SelectTab(0)
            txt_1.Focus()

            Exit Sub

        End If

        ' An empty id label is filled from str_id_cust, the id the save and the reselection below
        ' both use.
        If h_lbl_id.Text = "" Then

            h_lbl_id.Text = str_id_cust

        End If

        ' The listing is hidden while the update runs and shown again when it ends, also after a failure.
        frm_customers.lst_listing.Visible = False

        Try

            ' EndEdit commits the customer fields still being edited before the grids are finished
            ' and the record is written. Without it the last typed value could be left out.
            bnds_cust.EndEdit()

            ' All nine grids are finished together before sub_cust_updt, so rows still in edit are
            ' included in the update.
            m_bnd.sub_dgv_save_end(dgv_addr, dgv_faddr, dgv_phone, dgv_fax, dgv_mobil, dgv_mail, dgv_contacts, dgv_leg, dgv_bnk)
            'RECORD
            sub_cust_updt()

            'DATABINDING
            bnds_addr.Sort = "id_addr DESC"
            ' These sorts put the binding order back after the save: newest id first in the
            ' address, invoice-address, legal and bank grids, and contacts by last name then first
            ' name.
            bnds_faddr.Sort = "id_faddr DESC"
            bnds_cont.Sort = "cont_lname ASC, cont_fname ASC"
            bnds_leg.Sort = "id_leg DESC"
            bnds_bnk.Sort = "id_bnk DESC"
            ' The save refilled the customer list, which put the screen on its first customer (under Mono with no row selected): the
            ' customer modified is selected again, as the other modify forms do.
            frm_customers.lst_listing.SelectedValue = CInt(str_id_cust)
            ' Each label gets the position text fnc.f_position builds from its binding source, now
            ' that the sorts above are in place.
            frm_customers.lbl_addr_nb.Text = fnc.f_position(bnds_addr)
            frm_customers.lbl_faddr_nb.Text = fnc.f_position(bnds_faddr)
            frm_customers.lbl_legal_nb.Text = fnc.f_position(bnds_leg)
            frm_customers.lbl_bank_nb.Text = fnc.f_position(bnds_bnk)

            frm_customers.lst_listing.Visible = True

            'CLOSING
            Me.Close()

        Catch ex As Exception
            ' On any failure the message is shown, the changes are undone with sub_cancel, the
            ' listing is shown again and the form still closes.
            msg.sub_msg_000("frm_customers_mdf / bt_validate", ERR.Description, gstr_appli)

            'BINDINGS
            sub_cancel()
            frm_customers.lst_listing.Visible = True
            Me.Close()

        End Try

    End Sub

    ''' <summary>
    ''' When the tick of an address row is clicked, this checks whether orders use that address and,
    ''' if so, keeps the tick from being changed.
    ''' </summary>
    Private Sub dgv_addr_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_addr.CellClick

        Dim int_checkbox As Integer = e.ColumnIndex ' Mono (a host fault): it raises CellClick as the mouse goes down, before the current cell moves to the cell clicked
        Dim int_ord As Integer
        Dim int_inv As Integer
        Dim str_sel As String

        ' Column 0 is the tick column.
        If int_checkbox = 0 AndAlso e.RowIndex >= 0 AndAlso e.RowIndex <> dgv_addr.NewRowIndex Then ' Mono (a host fault): CellClick comes before the new row's record is added; its tick (no id yet) ended the program

            ' The address id is read as text and quoted in the filter. For example id 7 gives
            ' "[id_addr] = '7'".
            str_sel = dgv_addr.Rows(e.RowIndex).Cells("addr_id").Value.ToString()

            '1. FILTER
            bnds_ord.Filter = "[id_addr] = '" + str_sel + "'"
            bnds_inv.Filter = "[id_addr] = '" + str_sel + "'"

            ' The filters stay set on bnds_ord and bnds_inv after this handler returns. The counts
            ' are the rows they leave.
            int_ord = bnds_ord.Count
            int_inv = bnds_inv.Count

            ' Only orders decide the lock; the invoice count is just shown in the message.
            ' Example: 2 orders and 0 invoices make the tick read-only, while 0 orders and 3
            ' invoices leave it editable.
            If int_ord > 0 Then
                msg.sub_msg_320("", int_ord, "", int_inv, gstr_appli)
                dgv_addr.Rows(e.RowIndex).Cells("col_addr_sel").ReadOnly = True
            Else
                ' ReadOnly stays on the cell, so an address that no longer has orders is unlocked
                ' on its next click.
                dgv_addr.Rows(e.RowIndex).Cells("col_addr_sel").ReadOnly = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same order check for invoice addresses, filtering on id_faddr with the faddr_id cell.
    ''' </summary>
    Private Sub dgv_faddr_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_faddr.CellClick

        Dim int_checkbox As Integer = e.ColumnIndex ' Mono (a host fault): it raises CellClick as the mouse goes down, before the current cell moves to the cell clicked
        Dim int_ord As Integer
        Dim int_inv As Integer
        Dim str_sel As String

        If int_checkbox = 0 AndAlso e.RowIndex >= 0 AndAlso e.RowIndex <> dgv_faddr.NewRowIndex Then ' Mono (a host fault): CellClick comes before the new row's record is added; its tick (no id yet) ended the program

            str_sel = dgv_faddr.Rows(e.RowIndex).Cells("faddr_id").Value.ToString()

            '1. FILTER
            bnds_ord.Filter = "[id_faddr] = '" + str_sel + "'"
            bnds_inv.Filter = "[id_faddr] = '" + str_sel + "'"

            int_ord = bnds_ord.Count
            int_inv = bnds_inv.Count

            ' A read-only tick stops this invoice address from being ticked, and so deleted, while
            ' orders still point at it.
            If int_ord > 0 Then
                msg.sub_msg_320("", int_ord, "", int_inv, gstr_appli)
                dgv_faddr.Rows(e.RowIndex).Cells("col_faddr_sel").ReadOnly = True
            Else
                dgv_faddr.Rows(e.RowIndex).Cells("col_faddr_sel").ReadOnly = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' Entering one of the id columns sends a Tab, so the focus moves on to the next cell and ids
    ''' are never typed by hand.
    ''' </summary>
    Private Sub dgv_addr_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_addr.CellEnter

        Select Case dgv_addr.Columns(dgv_addr.CurrentCell.ColumnIndex).Name

            Case "addr_id", "addr_id_cust", "addr_id_supp"
                ' SendKeys sends the key to the active window, so this works only while the grid's
                ' form has the focus.
                SendKeys.Send("{TAB}")
            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' Skips the invoice-address id columns in the same way.
    ''' </summary>
    Private Sub dgv_faddr_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_faddr.CellEnter

        Select Case dgv_faddr.Columns(dgv_faddr.CurrentCell.ColumnIndex).Name

            Case "faddr_id", "faddr_id_cust", "faddr_id_supp"
                SendKeys.Send("{TAB}")
            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' The phone, fax, mobile and mail grids skip their own id, customer-id and supplier-id columns
    ''' the same way.
    ''' </summary>
    Private Sub dgv_phone_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_phone.CellEnter

        Select Case dgv_phone.Columns(dgv_phone.CurrentCell.ColumnIndex).Name

            Case "phone_col_id_cust", "phone_col_id_supp", "phone_col_id"
                SendKeys.Send("{TAB}")
            Case Else

        End Select

    End Sub

    Private Sub dgv_fax_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_fax.CellEnter

        Select Case dgv_fax.Columns(dgv_fax.CurrentCell.ColumnIndex).Name

            Case "fax_col_id_cust", "fax_col_id_supp", "fax_col_id"
                SendKeys.Send("{TAB}")
            Case Else

        End Select

    End Sub

    Private Sub dgv_mobil_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_mobil.CellEnter

        Select Case dgv_mobil.Columns(dgv_mobil.CurrentCell.ColumnIndex).Name

            Case "mobil_col_id_cust", "mobil_col_id_supp", "mobil_col_id"
                SendKeys.Send("{TAB}")
            Case Else

        End Select

    End Sub

    Private Sub dgv_mail_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_mail.CellEnter

        Select Case dgv_mail.Columns(dgv_mail.CurrentCell.ColumnIndex).Name

            Case "mail_col_id_cust", "mail_col_id_supp", "mail_col_id"
                SendKeys.Send("{TAB}")
            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' The contacts grid skips its id columns by their dgv_contacts_ names.
    ''' </summary>
    Private Sub dgv_contacts_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_contacts.CellEnter

        Select Case dgv_contacts.Columns(dgv_contacts.CurrentCell.ColumnIndex).Name

            Case "dgv_contacts_col_id", "dgv_contacts_col_id_cust", "dgv_contacts_col_id_supp"
                SendKeys.Send("{TAB}")
            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' The legal and bank grids skip their own id columns the same way.
    ''' </summary>
    Private Sub dgv_leg_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_leg.CellEnter

        Select Case dgv_leg.Columns(dgv_leg.CurrentCell.ColumnIndex).Name

            Case "leg_id_leg", "leg_id_cust", "leg_id_supp"
                SendKeys.Send("{TAB}")
            Case Else

        End Select

    End Sub

    Private Sub dgv_bnk_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_bnk.CellEnter

        Select Case dgv_bnk.Columns(dgv_bnk.CurrentCell.ColumnIndex).Name

            Case "bnk_id", "bnk_id_cust", "bnk_id_supp"
                SendKeys.Send("{TAB}")
            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' Upper-cases the city cell. Any other column falls to Case Else and is left as typed.
    ''' </summary>
    Private Sub dgv_addr_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_addr.CellValidated, dgv_addr.CellEndEdit
        ' Mono (a host fault): CellValidated comes before the cell's edit ends, and the text typed replaced the value upper-cased: upper-cased again once the edit ends

        Select Case dgv_addr.Columns(e.ColumnIndex).Name

            Case "addr_city"

                ' Only a Nothing value is skipped. A DBNull passes this test, and its ToString
                ' writes back an empty string.
                If Not dgv_addr(e.ColumnIndex, e.RowIndex).Value Is Nothing Then

                    dgv_addr(e.ColumnIndex, e.RowIndex).Value = dgv_addr(e.ColumnIndex, e.RowIndex).Value.ToString().ToUpper()

                End If

            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' Upper-cases the invoice-address city the same way, on both events.
    ''' </summary>
    Private Sub dgv_faddr_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_faddr.CellValidated, dgv_faddr.CellEndEdit
        ' Mono (a host fault): CellValidated comes before the cell's edit ends, and the text typed replaced the value upper-cased: upper-cased again once the edit ends

        Select Case dgv_faddr.Columns(e.ColumnIndex).Name

            Case "faddr_city"

                If Not dgv_faddr(e.ColumnIndex, e.RowIndex).Value Is Nothing Then

                    dgv_faddr(e.ColumnIndex, e.RowIndex).Value = dgv_faddr(e.ColumnIndex, e.RowIndex).Value.ToString().ToUpper()

                End If

            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' In the contacts grid only dgv_contacts_col_1 is upper-cased.
    ''' </summary>
    Private Sub dgv_contacts_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_contacts.CellValidated, dgv_contacts.CellEndEdit
        ' Mono (a host fault): CellValidated comes before the cell's edit ends, and the text typed replaced the value upper-cased: upper-cased again once the edit ends

        Select Case dgv_contacts.Columns(e.ColumnIndex).Name

            Case "dgv_contacts_col_1"

                If Not dgv_contacts(e.ColumnIndex, e.RowIndex).Value Is Nothing Then

                    dgv_contacts(e.ColumnIndex, e.RowIndex).Value = dgv_contacts(e.ColumnIndex, e.RowIndex).Value.ToString().ToUpper()

                End If

            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' The control that edits an address cell shows the form's cntm_mod menu on right-click. The
    ''' other eight grids below do the same.
    ''' </summary>
    Private Sub dgv_addr_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_addr.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub

    Private Sub dgv_bnk_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_bnk.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub

    Private Sub dgv_contacts_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_contacts.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub

    Private Sub dgv_faddr_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_faddr.EditingControlShowing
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

    ''' <summary>
    ''' A new address row is tied to the customer by the id in h_lbl_id. CInt raises an error if
    ''' that label is empty or not a number.
    ''' </summary>
    Private Sub dgv_addr_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_addr.UserAddedRow
        dgv_addr.CurrentRow.Cells("addr_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub

    ''' <summary>
    ''' The invoice-address, fax, mail, mobile, phone, contacts, legal and bank grids stamp the same
    ''' customer id into their own customer-id columns.
    ''' </summary>
    Private Sub dgv_faddr_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_faddr.UserAddedRow
        dgv_faddr.CurrentRow.Cells("faddr_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub

    Private Sub dgv_fax_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_fax.UserAddedRow
        dgv_fax.CurrentRow.Cells("dgv_fax_col_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub

    Private Sub dgv_mail_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_mail.UserAddedRow
        dgv_mail.CurrentRow.Cells("dgv_mail_col_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub

    Private Sub dgv_mobil_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_mobil.UserAddedRow
        dgv_mobil.CurrentRow.Cells("dgv_mobil_col_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub

    Private Sub dgv_phone_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_phone.UserAddedRow
        dgv_phone.CurrentRow.Cells("dgv_phone_col_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub

    ''' <summary>
    ''' The row stamped is the current row, the one the user has just started, not e.Row.
    ''' </summary>
    Private Sub dgv_contacts_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_contacts.UserAddedRow
        dgv_contacts.CurrentRow.Cells("dgv_contacts_col_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub

    Private Sub dgv_leg_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_leg.UserAddedRow
        dgv_leg.CurrentRow.Cells("leg_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub

    Private Sub dgv_bnk_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_bnk.UserAddedRow
        dgv_bnk.CurrentRow.Cells("bnk_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub

    ''' <summary>
    ''' The sender and its DataSource are used late-bound. Each grid's DataSource must expose
    ''' Current, and that current item must expose IsNew, or the call fails at run time.
    ''' </summary>
    Private Sub dgv_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgv_addr.MouseDown, dgv_faddr.MouseDown, dgv_phone.MouseDown, dgv_fax.MouseDown, dgv_mobil.MouseDown, dgv_mail.MouseDown, dgv_contacts.MouseDown, dgv_leg.MouseDown, dgv_bnk.MouseDown
        ' Mono (a host fault): a row typed into the new row is ended before a click moves off it, one left blank dropped (m_bnd.sub_dgv_click_end).
        If sender.DataSource.Current IsNot Nothing AndAlso sender.DataSource.Current.IsNew Then m_bnd.sub_dgv_click_end(sender, e)
        m_bnd.sub_dgv_click_cell(sender, e) ' a click on the new row edits the cell clicked
    End Sub

    ''' <summary>
    ''' The address, invoice-address and contacts grids also run their own CellEndEdit handlers
    ''' above for upper-casing, next to this shared one.
    ''' </summary>
    Private Sub dgv_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_addr.CellEndEdit, dgv_faddr.CellEndEdit, dgv_phone.CellEndEdit, dgv_fax.CellEndEdit, dgv_mobil.CellEndEdit, dgv_mail.CellEndEdit, dgv_contacts.CellEndEdit, dgv_leg.CellEndEdit, dgv_bnk.CellEndEdit
        m_bnd.sub_dgv_mdf_cell_end(sender, e) ' Mono (a host fault): a row left from its last cell, or by Return from another, is ended
    End Sub

    ''' <summary>
    ''' BeginInvoke runs the change after the grid has finished adding the row. If the current cell
    ''' is still the tick column 0, it moves to column 1 of the same row.
    ''' </summary>
    Private Sub dgv_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_addr.UserAddedRow, dgv_faddr.UserAddedRow, dgv_phone.UserAddedRow, dgv_fax.UserAddedRow, dgv_mobil.UserAddedRow, dgv_mail.UserAddedRow, dgv_contacts.UserAddedRow, dgv_leg.UserAddedRow, dgv_bnk.UserAddedRow
        ' Mono (a host fault): in a grid with no row yet, the record added gets its tick as current cell (by a key; a click's cell is put back by m_bnd.sub_dgv_click_cell, before this).
        Me.BeginInvoke(New MethodInvoker(Sub() If sender.CurrentCell IsNot Nothing AndAlso sender.CurrentCell.ColumnIndex = 0 Then sender.CurrentCell = sender.CurrentRow.Cells(1)))
    End Sub

    ''' <summary>
    ''' Gives a new address row the next id after the largest id_addr in ds.tbl_addr. Compute
    ''' returns DBNull when the table has no rows, so the first row gets 1.
    ''' </summary>
    Private Sub dgv_addr_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_addr.DefaultValuesNeeded

        Dim int_newid As Integer

        If IsDBNull(ds.tbl_addr.Compute("Max(id_addr)", Nothing)) Then
            e.Row.Cells("addr_id").Value = 1
        Else
            ' Compute returns an Object that is converted to Integer here, and it runs a second
            ' time after the check. Example: ids 3, 5 and 9 give 9, so the new row gets 10.
            int_newid = ds.tbl_addr.Compute("Max(id_addr)", Nothing)
            int_newid = int_newid + 1
            e.Row.Cells("addr_id").Value = int_newid
        End If

    End Sub

    ''' <summary>
    ''' Same numbering for invoice addresses, from the largest id_faddr.
    ''' </summary>
    Private Sub dgv_faddr_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_faddr.DefaultValuesNeeded

        Dim int_newid As Integer

        If IsDBNull(ds.tbl_faddr.Compute("Max(id_faddr)", Nothing)) Then
            e.Row.Cells("faddr_id").Value = 1
        Else
            int_newid = ds.tbl_faddr.Compute("Max(id_faddr)", Nothing)
            int_newid = int_newid + 1
            e.Row.Cells("faddr_id").Value = int_newid
        End If

    End Sub

    ''' <summary>
    ''' Same numbering for fax rows, from the largest id_fax, written into dgv_fax_col_id.
    ''' </summary>
    Private Sub dgv_fax_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_fax.DefaultValuesNeeded

        Dim int_newid As Integer

        If IsDBNull(ds.tbl_fax.Compute("Max(id_fax)", Nothing)) Then
            e.Row.Cells("dgv_fax_col_id").Value = 1
        Else
            int_newid = ds.tbl_fax.Compute("Max(id_fax)", Nothing)
            int_newid = int_newid + 1
            e.Row.Cells("dgv_fax_col_id").Value = int_newid
        End If

    End Sub

    ''' <summary>
    ''' Same numbering for mail rows, from the largest id_mail. An empty table again starts at 1.
    ''' </summary>
    Private Sub dgv_mail_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_mail.DefaultValuesNeeded

        Dim int_newid As Integer

        If IsDBNull(ds.tbl_mail.Compute("Max(id_mail)", Nothing)) Then
            e.Row.Cells("dgv_mail_col_id").Value = 1
        Else
            int_newid = ds.tbl_mail.Compute("Max(id_mail)", Nothing)
            int_newid = int_newid + 1
            e.Row.Cells("dgv_mail_col_id").Value = int_newid
        End If

    End Sub

End Class
