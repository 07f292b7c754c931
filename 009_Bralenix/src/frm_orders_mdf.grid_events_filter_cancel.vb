Imports System.IO.File
Imports System.Security.Permissions

Partial Public Class frm_orders_mdf
    Inherits Bralenix.frm_01_mod

    Private Sub dgv_detail_costs_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_detail_costs.CellEnter
        Dim str_col_name As String = dgv_detail_costs.Columns(dgv_detail_costs.CurrentCell.ColumnIndex).Name

        Select Case str_col_name
            Case "col_cst_total", _
                "col_cst_id_dtl", _
                "col_cst_id_ord", _
                "col_cst_id_prch", _
                "col_cst_id_supp", _
                "col_cst_id_cat", _
                "col_cst_id_lng_s", _
                "col_cst_id_lng_t"

                ' Computed and id columns are skipped, so keyboard entry does not stop on them: it
                ' moves onto the next line's first cell, past its tick (Mono, a host fault: m_bnd.sub_dgv_skip).
                m_bnd.sub_dgv_skip(dgv_detail_costs, "col_cst_supp_lst", Sub() dgv_MouseDown(Nothing, Nothing))

            Case Else
                ' A cost line with a purchase id above 0 is locked. The lock is set again on every
                ' cell entry, so it follows whichever row is current.
                If dgv_detail_costs.CurrentRow.Cells("col_cst_id_prch").Value > 0 Then
                    dgv_detail_costs.CurrentRow.ReadOnly = True
                Else
                    dgv_detail_costs.CurrentRow.ReadOnly = False
                End If

        End Select

    End Sub

    Private Sub dgv_detail_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_detail.CellEndEdit
        If dgv_detail.CurrentRow.DataBoundItem Is Nothing Then Exit Sub ' Mono (a host fault): the grid ends the edit again once its list is refilled, on a row no longer bound
        ' int_col_rate and int_col_qty hold the indexes of the col_lng_s_lst and col_lng_t_lst
        ' combo columns, not of the rate and quantity columns.
        Dim int_col_rate As Integer = dgv_detail.Columns("col_lng_s_lst").Index
        Dim int_col_qty As Integer = dgv_detail.Columns("col_lng_t_lst").Index

        If dgv_detail.CurrentCell.ColumnIndex = int_col_rate Then
            ' The hidden id column mirrors the combo value. An empty combo writes 0, so the id
            ' cell is not left empty after this edit.
            If IsNothing(dgv_detail.CurrentRow.Cells("col_lng_s_lst").Value) = True Then
                dgv_detail.CurrentRow.Cells("col_id_lng_s").Value = 0
            Else
                dgv_detail.CurrentRow.Cells("col_id_lng_s").Value = m_varsys.fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_lng_s_lst"))
            End If
        End If

        If dgv_detail.CurrentCell.ColumnIndex = int_col_qty Then
            If IsNothing(dgv_detail.CurrentRow.Cells("col_lng_t_lst").Value) = True Then
                dgv_detail.CurrentRow.Cells("col_id_lng_t").Value = 0
            Else
                dgv_detail.CurrentRow.Cells("col_id_lng_t").Value = m_varsys.fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_lng_t_lst"))
            End If
        End If

        If dgv_detail.CurrentCell.ColumnIndex = dgv_detail.Columns("col_cat_lst").Index AndAlso dgv_detail.CurrentRow.Cells("col_cat_lst").Value & "" <> "" Then
            dgv_detail.CurrentRow.Cells("col_id_cat").Value = m_varsys.fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_cat_lst")) ' Mono (a host fault): a pick by keyboard raises no SelectionChangeCommitted
        End If

        Dim int_col_id_rate As Integer = dgv_detail.Columns("col_rate").Index
        Dim int_col_id_qty As Integer = dgv_detail.Columns("col_qty").Index
        Dim int_col_id_total As Integer = dgv_detail.Columns("col_total").Index

        Dim mystr As String = ""

        mystr = m_varsys.fnc.f_dgv_sum_row(dgv_detail, int_col_id_rate, int_col_id_qty, int_col_id_total)

        ' f_dgv_sum_row returns "ok" on success and an error text otherwise. On error the text is
        ' shown and the totals are not recalculated.
        Select Case mystr
            Case "ok"
            Case Else
                m_varsys.msg.sub_msg_000("jrmfnc / f_dgv_sum_row", mystr, m_varsys.gstr_appli)
                Exit Sub
        End Select

        sub_calcul()
        ' Mono (a host fault): a line typed into the new row, left by Tab or Return from its quantity, stayed pending with no new row below (Tab walked into the ids):
        ' it is ended as in the add forms (m_bnd.sub_dgv_add_end), and the names put again.
        m_bnd.sub_dgv_line_end(dgv_detail, int_col_id_qty, Sub() dgv_detail_DataBindingComplete(Nothing, Nothing))

    End Sub

    Private Sub dgv_detail_costs_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_detail_costs.CellEndEdit
        If dgv_detail_costs.CurrentRow.DataBoundItem Is Nothing Then Exit Sub ' Mono (a host fault): the grid ends the edit again once its list is refilled, on a row no longer bound
        ' As in dgv_detail_CellEndEdit, int_col_rate and int_col_qty hold the col_cst_lng_s_lst
        ' and col_cst_lng_t_lst indexes.
        Dim int_col_rate As Integer = dgv_detail_costs.Columns("col_cst_lng_s_lst").Index
        Dim int_col_qty As Integer = dgv_detail_costs.Columns("col_cst_lng_t_lst").Index

        If dgv_detail_costs.CurrentCell.ColumnIndex = int_col_rate Then
            If IsNothing(dgv_detail_costs.CurrentRow.Cells("col_cst_lng_s_lst").Value) = True Then
                dgv_detail_costs.CurrentRow.Cells("col_cst_id_lng_s").Value = 0
            Else
                dgv_detail_costs.CurrentRow.Cells("col_cst_id_lng_s").Value = m_varsys.fnc.f_dgv_cbx(dgv_detail_costs.CurrentRow.Cells("col_cst_lng_s_lst"))
            End If
        End If

        If dgv_detail_costs.CurrentCell.ColumnIndex = int_col_qty Then
            If IsNothing(dgv_detail_costs.CurrentRow.Cells("col_cst_lng_t_lst").Value) = True Then
                dgv_detail_costs.CurrentRow.Cells("col_cst_id_lng_t").Value = 0
            Else
                dgv_detail_costs.CurrentRow.Cells("col_cst_id_lng_t").Value = m_varsys.fnc.f_dgv_cbx(dgv_detail_costs.CurrentRow.Cells("col_cst_lng_t_lst"))
            End If
        End If

        If dgv_detail_costs.CurrentCell.ColumnIndex = dgv_detail_costs.Columns("col_cst_supp_lst").Index AndAlso dgv_detail_costs.CurrentRow.Cells("col_cst_supp_lst").Value & "" <> "" Then
            dgv_detail_costs.CurrentRow.Cells("col_cst_id_supp").Value = m_varsys.fnc.f_dgv_cbx(dgv_detail_costs.CurrentRow.Cells("col_cst_supp_lst")) ' Mono (a host fault): a pick by keyboard raises no SelectionChangeCommitted
        End If
        If dgv_detail_costs.CurrentCell.ColumnIndex = dgv_detail_costs.Columns("col_cst_cat_lst").Index AndAlso dgv_detail_costs.CurrentRow.Cells("col_cst_cat_lst").Value & "" <> "" Then
            dgv_detail_costs.CurrentRow.Cells("col_cst_id_cat").Value = m_varsys.fnc.f_dgv_cbx(dgv_detail_costs.CurrentRow.Cells("col_cst_cat_lst"))
        End If

        Dim int_col_id_rate As Integer = dgv_detail_costs.Columns("col_cst_rate").Index
        Dim int_col_id_qty As Integer = dgv_detail_costs.Columns("col_cst_qty").Index
        Dim int_col_id_total As Integer = dgv_detail_costs.Columns("col_cst_total").Index

        Dim mystr As String = ""

        mystr = m_varsys.fnc.f_dgv_sum_row(dgv_detail_costs, int_col_id_rate, int_col_id_qty, int_col_id_total)

        ' This uses the same "ok" contract, and on failure sub_calcul is skipped.
        Select Case mystr
            Case "ok"
            Case Else
                m_varsys.msg.sub_msg_000("jrmfnc / f_dgv_sum_row", mystr, m_varsys.gstr_appli)
                Exit Sub
        End Select

        sub_calcul()
        ' Mono (a host fault): as the detail grid.
        m_bnd.sub_dgv_line_end(dgv_detail_costs, int_col_id_qty, Sub() dgv_detail_costs_DataBindingComplete(Nothing, Nothing))

    End Sub

    Private Sub dgv_detail_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_detail.EditingControlShowing

        ' cntm_mod is attached to the editing control as well, so the same menu shows while a cell
        ' is being edited.
        e.Control.ContextMenuStrip = cntm_mod
        If TypeOf e.Control Is TextBox Then e.Control.Text = sender.CurrentCell.Value & "" ' Mono (a host fault): it reads a cell left unchanged back from its shown text (1 000.00), as no number

        Select Case dgv_detail.Columns(dgv_detail.CurrentCell.ColumnIndex).Name

            Case "col_cat_lst"
                Dim cbx_detail As ComboBox = CType(e.Control, ComboBox)
                ' The grid reuses one editing control for all cells of a column type. The handler
                ' is removed before it is added, and a new delegate to the same method compares
                ' equal, so there is always exactly one subscription rather than one more per
                ' edit.
                RemoveHandler cbx_detail.SelectionChangeCommitted, New EventHandler(AddressOf cbx_dtl_SelectionChangeCommitted)
                AddHandler cbx_detail.SelectionChangeCommitted, New EventHandler(AddressOf cbx_dtl_SelectionChangeCommitted)
                ' Setting SelectedIndex to 0 on an empty list would throw, hence the count check.
                ' A new row starts on the first item, and an existing empty cell asks for the item
                ' whose value is 0.
                If cbx_detail.Items.Count > 0 Then
                    If dgv_detail.CurrentRow.IsNewRow = True Then
                        cbx_detail.SelectedIndex = 0
                    Else
                        If dgv_detail.CurrentRow.Cells("col_cat_lst").Value Is Nothing Then
                            cbx_detail.SelectedValue = 0
                        Else
                            cbx_detail.SelectedValue = m_varsys.fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_cat_lst"))

                        End If
                    End If
                End If

            Case "col_lng_s_lst"
                Dim cbx_detail As ComboBox = CType(e.Control, ComboBox)
                RemoveHandler cbx_detail.SelectionChangeCommitted, New EventHandler(AddressOf cbx_dtl_SelectionChangeCommitted)
                AddHandler cbx_detail.SelectionChangeCommitted, New EventHandler(AddressOf cbx_dtl_SelectionChangeCommitted)
                If cbx_detail.Items.Count > 0 Then
                    If dgv_detail.CurrentRow.IsNewRow = True Then
                        cbx_detail.SelectedIndex = 0
                    Else
                        If dgv_detail.CurrentRow.Cells("col_lng_s_lst").Value Is Nothing Then
                            cbx_detail.SelectedValue = 0
                        Else
                            cbx_detail.SelectedValue = m_varsys.fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_lng_s_lst"))

                        End If
                    End If
                End If

            Case "col_lng_t_lst"
                Dim cbx_detail As ComboBox = CType(e.Control, ComboBox)
                RemoveHandler cbx_detail.SelectionChangeCommitted, New EventHandler(AddressOf cbx_dtl_SelectionChangeCommitted)
                AddHandler cbx_detail.SelectionChangeCommitted, New EventHandler(AddressOf cbx_dtl_SelectionChangeCommitted)
                If cbx_detail.Items.Count > 0 Then
                    If dgv_detail.CurrentRow.IsNewRow = True Then
                        cbx_detail.SelectedIndex = 0
                    Else
                        If dgv_detail.CurrentRow.Cells("col_lng_t_lst").Value Is Nothing Then
                            cbx_detail.SelectedValue = 0
                        Else
                            cbx_detail.SelectedValue = m_varsys.fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_lng_t_lst"))

                        End If
                    End If
                End If

        End Select

    End Sub

    Private Sub dgv_detail_costs_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_detail_costs.EditingControlShowing

        e.Control.ContextMenuStrip = cntm_mod
        If TypeOf e.Control Is TextBox Then e.Control.Text = sender.CurrentCell.Value & "" ' Mono (a host fault): it reads a cell left unchanged back from its shown text (1 000.00), as no number

        Select Case dgv_detail_costs.Columns(dgv_detail_costs.CurrentCell.ColumnIndex).Name
            Case "col_cst_supp_lst"
                Dim cbx_detail_costs As ComboBox = CType(e.Control, ComboBox)
                ' Remove before add for the same reason as in dgv_detail: the reused editing
                ' control must not collect one extra handler per edit.
                RemoveHandler cbx_detail_costs.SelectionChangeCommitted, New EventHandler(AddressOf cbx_cst_SelectionChangeCommitted)
                AddHandler cbx_detail_costs.SelectionChangeCommitted, New EventHandler(AddressOf cbx_cst_SelectionChangeCommitted)
                If cbx_detail_costs.Items.Count > 0 Then
                    If dgv_detail_costs.CurrentRow.IsNewRow = True Then
                        cbx_detail_costs.SelectedIndex = 0
                    Else
                        If dgv_detail_costs.CurrentRow.Cells("col_cst_supp_lst").Value Is Nothing Then
                            cbx_detail_costs.SelectedValue = 0
                        Else
                            cbx_detail_costs.SelectedValue = m_varsys.fnc.f_dgv_cbx(dgv_detail_costs.CurrentRow.Cells("col_cst_supp_lst"))

                        End If
                    End If
                End If

            Case "col_cst_cat_lst"
                Dim cbx_detail_costs As ComboBox = CType(e.Control, ComboBox)
                RemoveHandler cbx_detail_costs.SelectionChangeCommitted, New EventHandler(AddressOf cbx_cst_SelectionChangeCommitted)
                AddHandler cbx_detail_costs.SelectionChangeCommitted, New EventHandler(AddressOf cbx_cst_SelectionChangeCommitted)
                If cbx_detail_costs.Items.Count > 0 Then
                    If dgv_detail_costs.CurrentRow.IsNewRow = True Then
                        cbx_detail_costs.SelectedIndex = 0
                    Else
                        If dgv_detail_costs.CurrentRow.Cells("col_cst_cat_lst").Value Is Nothing Then
                            cbx_detail_costs.SelectedValue = 0
                        Else
                            cbx_detail_costs.SelectedValue = m_varsys.fnc.f_dgv_cbx(dgv_detail_costs.CurrentRow.Cells("col_cst_cat_lst"))

                        End If
                    End If
                End If

            Case "col_cst_lng_s_lst"
                Dim cbx_detail_costs As ComboBox = CType(e.Control, ComboBox)
                RemoveHandler cbx_detail_costs.SelectionChangeCommitted, New EventHandler(AddressOf cbx_cst_SelectionChangeCommitted)
                AddHandler cbx_detail_costs.SelectionChangeCommitted, New EventHandler(AddressOf cbx_cst_SelectionChangeCommitted)
                If cbx_detail_costs.Items.Count > 0 Then
                    If dgv_detail_costs.CurrentRow.IsNewRow = True Then
                        cbx_detail_costs.SelectedIndex = 0
                    Else
                        If dgv_detail_costs.CurrentRow.Cells("col_cst_lng_s_lst").Value Is Nothing Then
                            cbx_detail_costs.SelectedValue = 0
                        Else
                            cbx_detail_costs.SelectedValue = m_varsys.fnc.f_dgv_cbx(dgv_detail_costs.CurrentRow.Cells("col_cst_lng_s_lst"))

                        End If
                    End If
                End If

            Case "col_cst_lng_t_lst"
                Dim cbx_detail_costs As ComboBox = CType(e.Control, ComboBox)
                RemoveHandler cbx_detail_costs.SelectionChangeCommitted, New EventHandler(AddressOf cbx_cst_SelectionChangeCommitted)
                AddHandler cbx_detail_costs.SelectionChangeCommitted, New EventHandler(AddressOf cbx_cst_SelectionChangeCommitted)
                If cbx_detail_costs.Items.Count > 0 Then
                    If dgv_detail_costs.CurrentRow.IsNewRow = True Then
                        cbx_detail_costs.SelectedIndex = 0
                    Else
                        If dgv_detail_costs.CurrentRow.Cells("col_cst_lng_t_lst").Value Is Nothing Then
                            cbx_detail_costs.SelectedValue = 0
                        Else
                            cbx_detail_costs.SelectedValue = m_varsys.fnc.f_dgv_cbx(dgv_detail_costs.CurrentRow.Cells("col_cst_lng_t_lst"))

                        End If
                    End If
                End If

        End Select

    End Sub

    Private Sub dgv_detail_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_detail.UserAddedRow
        ' str_id_ord must already be set by sub_dft_values. Every new line is tied to the order
        ' being edited.
        dgv_detail.CurrentRow.Cells("col_id_ord").Value = CInt(str_id_ord)
        dgv_detail_DefaultValuesNeeded(sender, New DataGridViewRowEventArgs(dgv_detail.CurrentRow)) ' Mono (a host fault): its grid raises no DefaultValuesNeeded; the line the user adds gets its id here
    End Sub

    Private Sub dgv_detail_costs_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_detail_costs.UserAddedRow
        ' As for item lines, every new cost line gets the order id from str_id_ord.
        dgv_detail_costs.CurrentRow.Cells("col_cst_id_ord").Value = CInt(str_id_ord)
        dgv_detail_costs_DefaultValuesNeeded(sender, New DataGridViewRowEventArgs(dgv_detail_costs.CurrentRow)) ' Mono (a host fault): as the detail grid

    End Sub

    Private Sub dgv_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgv_detail.MouseDown, dgv_detail_costs.MouseDown
        ' Mono (a host fault): a line typed into the new row, or a line changed, is ended before a click moves off it (m_bnd.sub_dgv_end); entering its new row cancelled the line changed.
        ' Its grid rebuilt raises no DataBindingComplete: the names are put again, or a line's empty service cell would take the list's first.
        ' Mono (a host fault): its new row clicked into is a line; left with nothing typed, it is dropped, as Windows adds none (it was stored all 0). The same for the other grid, left by a click into this one.
        ' Clicked again, it is left to Mono, as in the add form (ended there, it was no new line any more: Tab from its quantity found no new row, and the next key ended the program in KeyPress).
        ' The other grid is read only while ended (as frm_orders_add.dgv_detail_MouseDown): rebuilt, it began an edit.
        ' Mono (a host fault): the other grid ended (a line of it current, even unchanged, is in edit) takes the focus back: the grid clicked takes it once they are ended (the keys typed into an empty grid changed the other grid's current line).
        ' Mono (a host fault): an empty grid's new row clicked into is made a line with its current cell on the tick (the keys typed on landed one cell left): it is put on the cell clicked once Mono's move is done, posted after its source's own posted end of the add (bnds_mono.sub_added; before it, the grid took that line for its new row and cancelled it). A click on its blank part gave it no current cell (the next key ended the program in KeyPress): its first cell, as Windows gives.
        For Each dgv As DataGridView In {dgv_detail, dgv_detail_costs}
            Dim drv As DataRowView = dgv.DataSource.Current
            If drv IsNot Nothing AndAlso (drv.IsNew OrElse drv.IsEdit) AndAlso Not (drv.IsNew AndAlso dgv Is sender AndAlso dgv.HitTest(e.X, e.Y).RowIndex = dgv.DataSource.Position) Then
                Dim bln_new As Boolean = drv.IsNew
                dgv.ReadOnly = dgv IsNot sender : m_bnd.sub_dgv_end(dgv)
                If bln_new Then m_bnd.f_dgv_drop_0(dgv, drv)
                dgv.ReadOnly = False
                dgv_detail_DataBindingComplete(Nothing, Nothing) : dgv_detail_costs_DataBindingComplete(Nothing, Nothing)
            End If
        Next
        If sender Is Nothing Then Exit Sub
        sender.Focus()
        Dim hti As DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)
        If sender.NewRowIndex = 0 AndAlso hti.RowIndex <= 0 Then sender.BeginInvoke(New MethodInvoker(Sub() sender.BeginInvoke(New MethodInvoker(Sub() sender.CurrentCell = sender.Rows(0).Cells(Math.Max(hti.ColumnIndex, 0))))))
    End Sub

    Private Sub dgv_detail_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_detail.DefaultValuesNeeded
        If m_bnd.ds.tbl_dtl.Rows.Count = 0 Then
            e.Row.Cells("col_id_dtl").Value = 1
        Else

            Dim myid As Integer
            ' A new line id is the highest id in the whole table plus one, not the highest among
            ' this order's lines only. Ids 3, 7 and 12 give 13, and an empty table gives 1.
            myid = m_bnd.ds.tbl_dtl.Compute("Max(id_dtl)", vbNullString)
            myid += 1
            e.Row.Cells("col_id_dtl").Value = myid

        End If
    End Sub

    Private Sub dgv_detail_costs_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_detail_costs.DefaultValuesNeeded
        If m_bnd.ds.tbl_dtl_cst.Rows.Count = 0 Then
            e.Row.Cells("col_cst_id_dtl").Value = 1
        Else

            Dim myid As Integer
            ' This follows the same rule for cost lines, read from id_dtl_cst. Ids 4 and 9 give
            ' 10.
            myid = m_bnd.ds.tbl_dtl_cst.Compute("Max(id_dtl_cst)", vbNullString)
            myid += 1
            e.Row.Cells("col_cst_id_dtl").Value = myid

        End If
    End Sub

    Private Sub dgv_detail_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv_detail.DataError
        ' When the cancel button has focus, the bad edit is dropped without a message, so an
        ' invalid cell cannot stop the user from cancelling. Anywhere else the message is shown,
        ' and e.Cancel keeps the cell in edit until it is corrected.
        If Me.bt_cancel.Focused = True Then
            m_bnd.bnds_dtl.CancelEdit()
        Else
            m_varsys.msg.sub_msg_015(m_varsys.gstr_appli)
            e.Cancel = True
            m_bnd.sub_dgv_refused(sender, e, Sub() dgv_MouseDown(Nothing, Nothing)) ' Mono (a host fault): a refused text stays in edit and is checked again at each end of the line and rebuild a click brings (the message again and again): it is dropped, the line ended as on a click (an untyped one dropped, the names put again), and the grid goes back onto the refused cell, as frm_orders_add (the number typed after went nowhere)
            sub_drop_0(sender) ' Mono (a host fault): the new row clicked into, then refused by Tab, is a line already ended all 0
        End If
    End Sub

    Private Sub dgv_detail_costs_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv_detail_costs.DataError
        ' This follows the same rule as dgv_detail_DataError, for the cost lines.
        If Me.bt_cancel.Focused = True Then
            m_bnd.bnds_dtl_cst.CancelEdit()
        Else
            m_varsys.msg.sub_msg_015(m_varsys.gstr_appli)
            e.Cancel = True
            m_bnd.sub_dgv_refused(sender, e, Sub() dgv_MouseDown(Nothing, Nothing)) ' Mono (a host fault): as the detail grid
            sub_drop_0(sender)
        End If
    End Sub

    ' A line added here and left all 0 (nothing typed) is dropped, as dgv_MouseDown drops an untyped new row.
    Private Sub sub_drop_0(ByVal dgv As DataGridView)
        Dim drv As DataRowView = dgv.DataSource.Current
        If drv Is Nothing OrElse drv.Row.RowState <> DataRowState.Added OrElse Not m_bnd.f_dgv_drop_0(dgv, drv) Then Exit Sub
        dgv_detail_DataBindingComplete(Nothing, Nothing) : dgv_detail_costs_DataBindingComplete(Nothing, Nothing)
    End Sub

    Private Sub sub_start()

        m_varsys.fnc.sub_start_contextmenu(Me, cntm_mod)
        m_varsys.fnc.sub_start_frm(Me)

        ' set start values 
        '----------------
        m_lng.sub_txt_orders_mdf()
        m_maxlgt.sub_maxlgt_ord_mdf()

        bt_option.Visible = True

        Dim ddouble As Double = 0

        ' N2 follows the current culture, so zero shows as 0.00 or 0,00 depending on the machine.
        lbl_detail_total.Text = ddouble.ToString("N2")
        lbl_detail_costs_total.Text = ddouble.ToString("N2")
        txt_totalht.Text = ddouble.ToString("N2")
        txt_costs.Text = ddouble.ToString("N2")
        txt_margin.Text = ddouble.ToString("N2")

        With Me
            ' The totals are computed from rate and quantity, so they are not editable.
            .col_total.ReadOnly = True
            .col_cst_total.ReadOnly = True
        End With

        m_bnd.sub_bnd_ord_mdf()
        dgv_detail_DataBindingComplete(Nothing, Nothing) : dgv_detail_costs_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): its grid raises DataBindingComplete before the rows of a filtered list are made

    End Sub

    Private Sub sub_dft_values()
        Try

            ' str_id_ord is set before anything here can throw. It therefore holds the order id
            ' even when the customer id below is not numeric and the rest of this method is
            ' skipped.
            str_id_ord = frm_orders.h_lbl_id.Text

            Dim id_cust As Integer = CInt(frm_orders.h_lbl_id_cust.Text)

            ' Only this order's row stays visible through bnds_ord.
            m_bnd.bnds_ord.Filter = "[id_ord] = '" & str_id_ord & "'"

            lst_customers.SelectedValue = id_cust
            h_lbl_id_cont.Text = frm_orders.h_lbl_id_cont.Text

        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_orders_mdf / sub_dft_values", Err.Description, m_varsys.gstr_appli)
        End Try

    End Sub

    Private Sub sub_flt()
        Try

            ' Non-numeric hidden ids are reset to "0", so the CInt calls below cannot throw. An id
            ' of 0 matches no row.
            If Not IsNumeric(Me.h_lbl_id_cust.Text) Then
                Me.h_lbl_id_cust.Text = "0"
            End If

            If Not IsNumeric(Me.h_lbl_id_addr.Text) Then
                Me.h_lbl_id_addr.Text = "0"
            End If

            If Not IsNumeric(Me.h_lbl_id_faddr.Text) Then
                Me.h_lbl_id_faddr.Text = "0"
            End If

            If Not IsNumeric(Me.h_lbl_id_cont.Text) Then
                Me.h_lbl_id_cont.Text = "0"
            End If

            m_bnd.bnds_addr.Filter = "[id_cust] = '" & CInt(h_lbl_id_cust.Text) & "'"
            m_bnd.bnds_faddr.Filter = "[id_cust] = '" & CInt(h_lbl_id_cust.Text) & "'"
            m_bnd.bnds_cont_listing.Filter = "[id_cust] = '" & CInt(h_lbl_id_cust.Text) & "'"
            m_bnd.bnds_cont.Filter = "[id_cont] = '" & CInt(h_lbl_id_cont.Text) & "'"

            ' Sorting by highest id first puts the newest address first.
            m_bnd.bnds_addr.Sort = "id_addr DESC"
            m_bnd.bnds_faddr.Sort = "id_faddr DESC"

            ' h_id_addr and h_id_faddr keep their value once it is numeric. They are only seeded
            ' from the label ids while empty or not numeric.
            If Not IsNumeric(Me.h_id_addr.Text) Then
                Me.h_id_addr.Text = h_lbl_id_addr.Text
            End If
            If Not IsNumeric(Me.h_id_faddr.Text) Then
                Me.h_id_faddr.Text = h_lbl_id_faddr.Text
            End If

            ' Find returns -1 when the id is not in the filtered list.
            m_bnd.bnds_addr.Position = m_bnd.bnds_addr.Find("id_addr", CInt(h_lbl_id_addr.Text))
            m_bnd.bnds_faddr.Position = m_bnd.bnds_faddr.Find("id_faddr", CInt(h_lbl_id_faddr.Text))

            lbl_addr_nb.Text = CStr(m_varsys.fnc.f_position(m_bnd.bnds_addr))
            lbl_faddr_nb.Text = CStr(m_varsys.fnc.f_position(m_bnd.bnds_faddr))

            sub_calcul()

            lbl_subtitle.Text = txt_1.Text

        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_orders_mdf / sub_flt", Err.Description, m_varsys.gstr_appli)
            ' A failure here closes the form, whereas sub_dft_values only shows the message.
            Close()
        End Try

    End Sub

    Private Sub sub_cancel()
        Try
            ' Each binding source drops its pending edit before its table is refilled. Fill empties
            ' the table first (ClearBeforeFill), so lines added and not saved go with it.
            m_bnd.bnds_ord.CancelEdit()
            m_bnd.adpt_ord.Fill(m_bnd.ds.tbl_ord)
            m_bnd.bnds_dtl.CancelEdit()
            m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl)
            m_bnd.bnds_dtl_cst.CancelEdit()
            m_bnd.adpt_dtl_cst.Fill(m_bnd.ds.tbl_dtl_cst)

            ' set start values 
            '----------------
            sub_dft_values()
            ' sub_chk_faddr reads bnds_faddr.Count, so it must run after sub_flt has limited
            ' invoice addresses to this customer.
            sub_flt()
            sub_chk_faddr()

            Dim i As Integer = 0

            ' One match means the customer is flagged regular (cust_reg 'y'), and none means
            ' occasional. Any other count leaves both radio buttons as they are. This filter stays
            ' on bnds_cust afterwards.
            m_bnd.bnds_cust.Filter = "[id_cust] = '" & frm_orders.h_lbl_id_cust.Text & "' AND [cust_reg] = 'y'"
            i = m_bnd.bnds_cust.Count

            Select Case i
                Case 1
                    rb_regular.Checked = True
                    ' PerformClick also runs the button's Click handlers, which setting Checked
                    ' alone does not.
                    rb_regular.PerformClick()
                Case 0
                    rb_occas.Checked = True
                    rb_occas.PerformClick()
            End Select

            lst_customers.SelectedValue = CInt(frm_orders.h_lbl_id_cust.Text)

            txt_date.Focus()

        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_orders_mdf / sub_cancel", Err.Description, m_varsys.gstr_appli)
        End Try
    End Sub

    Private Sub sub_chk_faddr()

        ' This is the customer's invoice address count after the filter set in sub_flt.
        Dim int_fadr As Integer = m_bnd.bnds_faddr.Count

        ' With no invoice address for this customer, the option is disabled and both ids are reset
        ' to 0.
        If int_fadr < 1 Then

            chk_faddr.Checked = False
            chk_faddr.Enabled = False

            pnl_faddr.Visible = False

            h_lbl_id_faddr.Text = "0"
            h_id_faddr.Text = "0"

        ElseIf int_fadr >= 1 Then
            chk_faddr.Enabled = True

            ' "n" means the order uses no invoice address, and any other value shows it.
            ' h_id_faddr is kept in both branches, so it holds the id to restore. h_lbl_id_faddr
            ' is the id the order uses, or 0 when there is none.
            If h_lbl_ord_faddr.Text = "n" Then

                chk_faddr.Checked = False
                pnl_faddr.Visible = False

                pct_faddr_left.Visible = False
                pct_faddr_right.Visible = False
                lbl_faddr_nb.Visible = False

                h_lbl_id_faddr.Text = "0"

            Else
                chk_faddr.Checked = True
                pnl_faddr.Visible = True

                pct_faddr_left.Visible = True
                pct_faddr_right.Visible = True
                lbl_faddr_nb.Visible = True

                h_lbl_id_faddr.Text = h_id_faddr.Text

            End If
        End If


    End Sub

    Private Sub sub_chk_contact()
        Dim mystr_0 As String = ""
        Dim mystr_1 As String = m_varsys.lng.str_contact

        ' This is the number of contacts left after the bnds_cont_listing filter.
        mystr_0 = m_bnd.bnds_cont_listing.Count.ToString
        lbl_contacts.Text = mystr_1 & "    " & mystr_0

        ' Only the exact text "0" means no contact. Any other text must be numeric for CInt, which
        ' holds once sub_flt has run.
        Select Case h_lbl_id_cont.Text
            Case "0"
                chk_contacts.Checked = False
                chk_contacts.Enabled = True
                lst_contacts.Visible = False
                dgv_contacts.Visible = False
            Case Else
                chk_contacts.Checked = True
                lst_contacts.Visible = True
                dgv_contacts.Visible = True
                lst_contacts.SelectedValue = CInt(h_lbl_id_cont.Text)

        End Select

    End Sub


End Class
