' Backs the order-entry form's two line grids, order lines and their costs, plus the totals,
' customer filters and defaults around them. sub_dft_values takes the next order id into
' str_id_ord and filters the order, line and cost bindings on it. Each row a user adds is stamped
' with str_id_ord and a next line id, so sub_dft_values must run before rows are added. List cells
' in the costs grid write the picked entry's value into a companion id cell, and grid data errors
' become a message or a silent cancel. sub_calcul sums both grids into labels, then into the
' total, costs and margin boxes. sub_cancel reloads every table, puts frm_orders back on its order
' and closes the form.
Partial Public Class frm_orders_add
    Inherits frm_01_mod

    Private Sub dgv_detail_costs_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_detail_costs.EditingControlShowing
        ' Every editing control, text or list, gets the same context menu cntm_mod.
        e.Control.ContextMenuStrip = cntm_mod
        If TypeOf e.Control Is TextBox Then e.Control.Text = sender.CurrentCell.Value & "" ' Mono (a host fault): it reads a cell left unchanged back from its shown text (1 000.00), as no number
        ' The column's Name, not its header text, picks the case; columns other than the four
        ' lists get only the context menu and the text refill above.
        Dim header_text As String = dgv_detail_costs.Columns(dgv_detail_costs.CurrentCell.ColumnIndex).Name
        Select Case header_text
            Case "col_cst_supp_lst"
                Dim cb1 As ComboBox = CType(e.Control, ComboBox)
                ' The grid reuses its list editing control from one edit to the next, so removing
                ' before adding keeps a single subscription; without RemoveHandler each edit would
                ' add one more call of cbx_cst_SelectionChangeCommitted per pick.
                RemoveHandler cb1.SelectionChangeCommitted, AddressOf Me.cbx_cst_SelectionChangeCommitted
                AddHandler cb1.SelectionChangeCommitted, AddressOf Me.cbx_cst_SelectionChangeCommitted
                ' An empty list is left alone, since setting SelectedIndex 0 on a list with no
                ' items would throw.
                If cb1.Items.Count > 0 Then
                    If dgv_detail_costs.CurrentRow.IsNewRow Then
                        ' A new row starts on the first entry; an existing row starts on the entry
                        ' matching its stored cell, or on value 0 when the cell holds nothing.
                        cb1.SelectedIndex = 0
                    Else
                        If dgv_detail_costs.CurrentRow.Cells("col_cst_supp_lst").Value Is Nothing Then
                            cb1.SelectedValue = 0
                        Else
                            cb1.SelectedValue = m_varsys.fnc.f_dgv_cbx(dgv_detail_costs.CurrentRow.Cells("col_cst_supp_lst"))
                        End If
                    End If
                End If
            ' Same steps as the supplier list, for the category list of the costs grid.
            Case "col_cst_cat_lst"
                Dim cb2 As ComboBox = CType(e.Control, ComboBox)
                RemoveHandler cb2.SelectionChangeCommitted, AddressOf Me.cbx_cst_SelectionChangeCommitted
                AddHandler cb2.SelectionChangeCommitted, AddressOf Me.cbx_cst_SelectionChangeCommitted
                If cb2.Items.Count > 0 Then
                    If dgv_detail_costs.CurrentRow.IsNewRow Then
                        cb2.SelectedIndex = 0
                    Else
                        If dgv_detail_costs.CurrentRow.Cells("col_cst_cat_lst").Value Is Nothing Then
                            cb2.SelectedValue = 0
                        Else
                            cb2.SelectedValue = m_varsys.fnc.f_dgv_cbx(dgv_detail_costs.CurrentRow.Cells("col_cst_cat_lst"))
                        End If
                    End If
                End If
            ' Same steps as the supplier list, for the col_cst_lng_s_lst list.
            Case "col_cst_lng_s_lst"
                Dim cb3 As ComboBox = CType(e.Control, ComboBox)
                RemoveHandler cb3.SelectionChangeCommitted, AddressOf Me.cbx_cst_SelectionChangeCommitted
                AddHandler cb3.SelectionChangeCommitted, AddressOf Me.cbx_cst_SelectionChangeCommitted
                If cb3.Items.Count > 0 Then
                    If dgv_detail_costs.CurrentRow.IsNewRow Then
                        cb3.SelectedIndex = 0
                    Else
                        If dgv_detail_costs.CurrentRow.Cells("col_cst_lng_s_lst").Value Is Nothing Then
                            cb3.SelectedValue = 0
                        Else
                            cb3.SelectedValue = m_varsys.fnc.f_dgv_cbx(dgv_detail_costs.CurrentRow.Cells("col_cst_lng_s_lst"))
                        End If
                    End If
                End If
            ' Same steps as the supplier list, for the col_cst_lng_t_lst list.
            Case "col_cst_lng_t_lst"
                Dim cb4 As ComboBox = CType(e.Control, ComboBox)
                RemoveHandler cb4.SelectionChangeCommitted, AddressOf Me.cbx_cst_SelectionChangeCommitted
                AddHandler cb4.SelectionChangeCommitted, AddressOf Me.cbx_cst_SelectionChangeCommitted
                If cb4.Items.Count > 0 Then
                    If dgv_detail_costs.CurrentRow.IsNewRow Then
                        cb4.SelectedIndex = 0
                    Else
                        If dgv_detail_costs.CurrentRow.Cells("col_cst_lng_t_lst").Value Is Nothing Then
                            cb4.SelectedValue = 0
                        Else
                            cb4.SelectedValue = m_varsys.fnc.f_dgv_cbx(dgv_detail_costs.CurrentRow.Cells("col_cst_lng_t_lst"))
                        End If
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Stamps the new line with the order id that sub_dft_values put in str_id_ord, e.g. "12"
    ''' becomes 12; CInt throws if str_id_ord is not a number.
    ''' </summary>
    Private Sub dgv_detail_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_detail.UserAddedRow
        dgv_detail.CurrentRow.Cells("col_id_ord").Value = CInt(str_id_ord)
        dgv_detail_DefaultValuesNeeded(sender, New DataGridViewRowEventArgs(dgv_detail.CurrentRow)) ' Mono (a host fault): its grid raises no DefaultValuesNeeded; the line the user adds gets its id here
    End Sub

    ''' <summary>
    ''' Costs-grid twin of the handler above: the new cost line gets the order id in col_cst_id_ord,
    ''' then its own line id.
    ''' </summary>
    Private Sub dgv_detail_costs_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_detail_costs.UserAddedRow
        dgv_detail_costs.CurrentRow.Cells("col_cst_id_ord").Value = CInt(str_id_ord)
        dgv_detail_costs_DefaultValuesNeeded(sender, New DataGridViewRowEventArgs(dgv_detail_costs.CurrentRow)) ' Mono (a host fault): as the detail grid
    End Sub

    ''' <summary>
    ''' The next line id is the highest id_dtl in the whole tbl_dtl table plus one, not only this
    ''' order's lines: ids 3, 7 and 9 give 10; an empty table gives 1.
    ''' </summary>
    Private Sub dgv_detail_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_detail.DefaultValuesNeeded
        If m_bnd.ds.tbl_dtl.Rows.Count = 0 Then
            e.Row.Cells("col_id_dtl").Value = 1
        Else
            Dim maxid As Integer = m_bnd.ds.tbl_dtl.Compute("Max(id_dtl)", Nothing)
            maxid += 1
            e.Row.Cells("col_id_dtl").Value = maxid
        End If
    End Sub

    ''' <summary>
    ''' Same rule for cost lines on id_dtl_cst, written into col_cst_id_dtl: an empty tbl_dtl_cst
    ''' gives 1, a highest id of 5 gives 6.
    ''' </summary>
    Private Sub dgv_detail_costs_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_detail_costs.DefaultValuesNeeded
        If m_bnd.ds.tbl_dtl_cst.Rows.Count = 0 Then
            e.Row.Cells("col_cst_id_dtl").Value = 1
        Else
            Dim maxid As Integer = m_bnd.ds.tbl_dtl_cst.Compute("Max(id_dtl_cst)", Nothing)
            maxid += 1
            e.Row.Cells("col_cst_id_dtl").Value = maxid
        End If
    End Sub

    ''' <summary>
    ''' A value the grid can't store is dropped quietly when the cancel button has focus, so leaving
    ''' the form is not blocked; otherwise message 015 is shown and the cell edit is kept open.
    ''' </summary>
    Private Sub dgv_detail_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv_detail.DataError
        If Not TypeOf sender.EditingControl Is TextBox Then sender.CancelEdit() : Exit Sub ' Mono (a host fault): it commits a cell left unchanged, from its shown text (a category's name); its IsCurrentCellDirty is never set: only a text box holds what the user typed
        ' Checking focus tells a click on bt_cancel, which moves focus there before the cell is
        ' committed, apart from any other way of leaving the cell.
        If bt_cancel.Focused = True Then
            m_bnd.bnds_dtl.CancelEdit()
        Else
            m_varsys.msg.sub_msg_015(m_varsys.gstr_appli)
            ' Setting Cancel keeps the grid on the refused value instead of letting the error
            ' pass, so the user must correct it.
            e.Cancel = True
            m_bnd.sub_dgv_refused(sender, e, Sub() dgv_detail_MouseDown(Nothing, Nothing)) ' Mono (a host fault): the line typed was ended all the same, a blank row left, and a list picked then ended the program
        End If
    End Sub

    ''' <summary>
    ''' Costs-grid twin of the error handler above, cancelling through bnds_dtl_cst; the callback
    ''' passed to sub_dgv_refused is the same dgv_detail_MouseDown call.
    ''' </summary>
    Private Sub dgv_detail_costs_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv_detail_costs.DataError
        If Not TypeOf sender.EditingControl Is TextBox Then sender.CancelEdit() : Exit Sub ' Mono (a host fault): as the detail grid
        If bt_cancel.Focused = True Then
            m_bnd.bnds_dtl_cst.CancelEdit()
        Else
            m_varsys.msg.sub_msg_015(m_varsys.gstr_appli)
            e.Cancel = True
            m_bnd.sub_dgv_refused(sender, e, Sub() dgv_detail_MouseDown(Nothing, Nothing)) ' Mono (a host fault): as the detail grid
        End If
    End Sub

    ''' <summary>
    ''' Prepares the form in a set order: context menu and form setup, language texts, field
    ''' lengths, zeroed totals, editable grids, and last the bindings from sub_bnd_ord_add.
    ''' </summary>
    Private Sub sub_start()
        m_varsys.fnc.sub_start_contextmenu(Me, Me.cntm_mod)
        m_varsys.fnc.sub_start_frm(Me)
        m_lng.sub_txt_orders_add()
        m_maxlgt.sub_maxlgt_ord_add()
        bt_option.Visible = True
        txt_done_date.Enabled = False
        ' det_total is 0, so every total label and box starts on zero with two decimals in the
        ' current culture's format, e.g. 0.00.
        Dim det_total As Double = 0
        lbl_detail_total.Text = det_total.ToString("N2")
        lbl_detail_costs_total.Text = det_total.ToString("N2")
        txt_totalht.Text = det_total.ToString("N2")
        txt_costs.Text = det_total.ToString("N2")
        txt_margin.Text = det_total.ToString("N2")
        m_varsys.fnc.sub_dgv_allow(Me.dgv_detail, True)
        m_varsys.fnc.sub_dgv_allow(Me.dgv_detail_costs, True)
        txt_totalht.CausesValidation = False : txt_costs.CausesValidation = False ' Mono (a host fault): its Close validates every box, and its decimal parser refuses an amount of 1,000.00 or more, so the form stays open
        With Me
            ' The two total columns are read-only, so users can't type a line total over the
            ' computed one.
            .col_total.ReadOnly = True
            .col_cst_total.ReadOnly = True
        End With
        m_bnd.sub_bnd_ord_add()
    End Sub


    ''' <summary>
    ''' Drops every pending edit and reloads the lines, costs, estimates and orders tables from
    ''' their adapters, in that order, before the orders screen is refreshed and this form closes.
    ''' </summary>
    Private Sub sub_cancel()
        dgv_detail.AllowUserToAddRows = False : dgv_detail_costs.AllowUserToAddRows = False ' Mono (a host fault): a grid rebuilt by the reload below moves its current cell onto its new row, which adds an empty line (the screen and Modify then showed it), as estimates add
        ' Each binding source ends its current edit before its table is refilled, so no
        ' half-edited row is left pending during the reload.
        m_bnd.bnds_dtl.CancelEdit()
        m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl)
        m_bnd.bnds_dtl_cst.CancelEdit()
        m_bnd.adpt_dtl_cst.Fill(m_bnd.ds.tbl_dtl_cst)
        m_bnd.bnds_est.CancelEdit()
        m_bnd.adpt_est.Fill(m_bnd.ds.tbl_est)
        m_bnd.bnds_ord.CancelEdit()
        m_bnd.adpt_ord.Fill(m_bnd.ds.tbl_ord)
        ' The orders screen reselects its listed order after the reload.
        frm_orders.lst_listing_SelectedIndexChanged(Nothing, Nothing) ' the screen is put back on the order it lists, as Validate does (its lines were left filtered on the new order's id)
        Me.Close()
    End Sub

    ''' <summary>
    ''' With a numeric str_id_ord, filters the customer's addresses, billing addresses and contacts,
    ''' sets the billing-address check and refreshes the total, costs and margin boxes; otherwise
    ''' only h_lbl_id is set to "0".
    ''' </summary>
    Friend Sub sub_flt()
        If Not IsNumeric(str_id_ord) Or str_id_ord = "" Then
            h_lbl_id.Text = "0"
        Else
            Try
                h_lbl_id.Text = str_id_ord
                '----------------------------cstm-----------------------------
                Dim id_cstm As Integer = lst_customers.SelectedValue
                m_bnd.bnds_addr.Filter = "[id_cust] = '" & id_cstm & "'"
                m_bnd.bnds_faddr.Filter = "[id_cust] = '" & id_cstm & "'"
                m_bnd.bnds_cont.Filter = "[id_cust] = '" & id_cstm & "'"
                m_bnd.bnds_cont_listing.Filter = "[id_cust] = '" & id_cstm & "'"
                ' Sorting by descending id puts the highest id_addr and id_faddr first in each
                ' list.
                m_bnd.bnds_addr.Sort = "id_addr DESC"
                m_bnd.bnds_faddr.Sort = "id_faddr DESC"
                '----------------------------addr-----------------------------
                lbl_addr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_addr)
                lbl_faddr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_faddr)
                ' With no address the hidden id falls back to "0"; when addresses exist, h_id_addr
                ' keeps what it already holds.
                If m_bnd.bnds_addr.Count < 1 Then
                    h_id_addr.Text = "0"
                End If
                ' The billing-address check can be ticked only when the customer has at least one
                ' billing address, and h_lbl_ord_faddr mirrors it as "y" or "n".
                If m_bnd.bnds_faddr.Count < 1 Then
                    h_id_faddr.Text = "0"
                    chk_faddr.Checked = False
                    chk_faddr.Enabled = False
                    h_lbl_ord_faddr.Text = "n"
                Else
                    chk_faddr.Enabled = True
                    chk_faddr.Checked = True
                    h_lbl_ord_faddr.Text = "y"
                End If
                h_lbl_id_addr.Text = h_id_addr.Text
                h_lbl_id_faddr.Text = h_id_faddr.Text
                Dim det_total As Double = 0
                ' A label that isn't a number is reset to zero first, so the CDbl calls below
                ' don't throw.
                If Not IsNumeric(lbl_detail_total.Text) Then
                    lbl_detail_total.Text = FormatNumber("0", 2)
                End If
                txt_totalht.Text = CDbl(lbl_detail_total.Text).ToString("N2")
                If Not IsNumeric(lbl_detail_costs_total.Text) Then
                    lbl_detail_costs_total.Text = FormatNumber("0", 2)
                End If
                txt_costs.Text = CDbl(lbl_detail_costs_total.Text).ToString("N2")
                ' Margin is line total minus costs, e.g. 1,250.00 less 400.00 gives 850.00.
                det_total = CDbl(lbl_detail_total.Text) - CDbl(lbl_detail_costs_total.Text)
                txt_margin.Text = det_total.ToString("N2")
            Catch ex As Exception
                m_varsys.msg.sub_msg_000("frm_orders_add / sub_flt", Err.Description, m_varsys.gstr_appli)
                Me.bt_cancel.PerformClick()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Sets up a blank order: clears tbp_01's text boxes, takes the next order id, proposes the
    ''' next order number and resets the hidden labels and filters.
    ''' </summary>
    Private Sub sub_dft_values()
        Try
            For Each ctrl As Control In tbp_01.Controls
                If TypeOf ctrl Is TextBox Then
                    ctrl.Text = ""
                End If
            Next
            ' The new order id is the highest id_ord plus one, or 1 on an empty table; 40 gives
            ' 41.
            If m_bnd.ds.tbl_ord.Rows.Count < 1 Then
                str_id_ord = "1"
            Else
                Dim id_ord As Integer = m_bnd.ds.tbl_ord.Compute("Max(id_ord)", Nothing)
                id_ord += 1
                ' The Integer is stored in the string as its digits, e.g. 41 becomes "41".
                str_id_ord = id_ord
            End If
            h_lbl_id.Text = str_id_ord
            ' The order binding is filtered on the new id; the line and cost bindings get the same
            ' filter further down.
            m_bnd.bnds_ord.Filter = "[id_ord] = '" & str_id_ord & "'"
            ' The number generator gets Nothing when there are no orders at all or none for the
            ' current year. Otherwise it gets the current year's highest number.
            If (m_bnd.ds.tbl_ord.Rows.Count < 1) Then
                txt_1.Text = m_varsys.nb_add.f_nb_orders(Nothing)
            Else
                Dim str_year As String = Year(Now).ToString()
                Dim str_max_nb As Object = m_bnd.ds.tbl_ord.Compute("Max(ord_nb)", "[ord_year] = '" & str_year & "'") ' Mono (a host fault): read from the table, as frm_estimates numbers an order; the orders screen's year list and listing, moved to read it, refiltered the lines and costs this form's grids were bound to: a grid ended an edit on that order's lines (its totals shown) and its Validate crashed
                ' Compute returns DBNull when no order carries the current year, and the generator
                ' then gets Nothing, as for an empty table.
                If IsDBNull(str_max_nb) Then
                    txt_1.Text = m_varsys.nb_add.f_nb_orders(Nothing)
                Else
                    txt_1.Text = m_varsys.nb_add.f_nb_orders(str_max_nb)
                End If
            End If
            ' str_ord_nb keeps the proposed number as shown in txt_1.
            str_ord_nb = txt_1.Text
            rb_regular.Checked = True
            ' The customer list is limited to rows with cust_reg 'y', matching rb_regular being
            ' checked.
            m_bnd.bnds_cust_listing.Filter = "[cust_reg] = 'y'"
            chk_contacts.Checked = False
            lst_contacts.Visible = False
            dgv_contacts.Visible = False
            h_lbl_id_inv.Text = "0"
            h_lbl_ord_year.Text = CStr(Year(Now))
            h_lbl_ord_faddr.Text = "n"
            ' The currency comes from the st_currency setting.
            h_lbl_ord_curr.Text = My.Settings.st_currency
            h_lbl_id_cust.Text = "0"
            h_lbl_id_cont.Text = "0"
            h_lbl_id_addr.Text = "0"
            h_lbl_id_faddr.Text = "0"
            ' Lines and costs are filtered on the new order id, so the grids show only rows
            ' stamped with it by the UserAddedRow handlers.
            m_bnd.bnds_dtl.Filter = "[id_ord] = '" & str_id_ord & "'"
            m_bnd.bnds_dtl_cst.Filter = "[id_ord] = '" & str_id_ord & "'"
            txt_date.Text = Today
            ' No customer is left picked.
            Me.lst_customers.SelectedIndex = -1
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_orders_add / sub_dft_values", Err.Description, m_varsys.gstr_appli)
            Me.bt_cancel.PerformClick()
        End Try
    End Sub

    ''' <summary>
    ''' Sums the total columns of both grids into their labels, copies them into txt_totalht and
    ''' txt_costs and sets the margin as their difference; 100.00 + 250.50 of lines against 120.00
    ''' of costs gives 350.50, 120.00 and 230.50.
    ''' </summary>
    Private Sub sub_calcul()
        Try
            ' A grid with no rows gives zero without calling the summing function.
            If dgv_detail.Rows.Count > 0 Then
                Dim DG_total As Integer = dgv_detail.Columns("col_total").Index
                Dim Res_total As String = CType(m_varsys.fnc.f_dgv_sum_column(dgv_detail, DG_total), String)
                ' A result that isn't a number is shown as the error text, the label is set to
                ' zero and the method stops, so the boxes below keep their previous values.
                If IsNumeric(Res_total) Then
                    lbl_detail_total.Text = FormatNumber(Res_total, 2)
                Else
                    m_varsys.msg.sub_msg_000("jrmfnc / f_dgv_sum_column", Res_total, m_varsys.gstr_appli)
                    lbl_detail_total.Text = FormatNumber("0", 2)
                    Exit Sub
                End If
            Else
                lbl_detail_total.Text = FormatNumber("0", 2)
            End If
            ' Same steps for the costs grid, summed on col_cst_total.
            If dgv_detail_costs.Rows.Count > 0 Then
                Dim DG_total As Integer = dgv_detail_costs.Columns("col_cst_total").Index
                Dim Res_total As String = CType(m_varsys.fnc.f_dgv_sum_column(dgv_detail_costs, DG_total), String)
                If IsNumeric(Res_total) Then
                    lbl_detail_costs_total.Text = FormatNumber(Res_total, 2)
                Else
                    m_varsys.msg.sub_msg_000("jrmfnc / f_dgv_sum_column", Res_total, m_varsys.gstr_appli)
                    lbl_detail_costs_total.Text = FormatNumber("0", 2)
                    Exit Sub
                End If
            Else
                lbl_detail_costs_total.Text = FormatNumber("0", 2)
            End If
            If IsNumeric(lbl_detail_total.Text) Then
                txt_totalht.Text = FormatNumber(lbl_detail_total.Text, 2)
            Else
                txt_totalht.Text = FormatNumber("0", 2)
            End If
            If IsNumeric(lbl_detail_costs_total.Text) Then
                txt_costs.Text = FormatNumber(lbl_detail_costs_total.Text, 2)
            Else
                txt_costs.Text = FormatNumber("0", 2)
            End If
            ' Stops before CDbl when either box holds text that isn't a number.
            If Not IsNumeric(txt_totalht.Text) Or Not IsNumeric(txt_costs.Text) Then
                Exit Sub
            End If
            Dim margin As Double = 0
            margin = CDbl(txt_totalht.Text) - CDbl(txt_costs.Text)
            txt_margin.Text = margin.ToString("N2")
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_orders_add / sub_calcul", Err.Description, m_varsys.gstr_appli)
            Me.bt_cancel.PerformClick()
        End Try
    End Sub

    ''' <summary>
    ''' Shows or hides the order fields on whether a customer name is in lst_customers: with none,
    ''' the text boxes, address panels, arrows, counters and billing check are hidden, Option and
    ''' Validate are disabled and focus returns to the list.
    ''' </summary>
    Friend Sub sub_customers_ok()
        If lst_customers.Text = "" Or lst_customers.Text = String.Empty Then
            For Each ctrl As Control In tbp_01.Controls
                If TypeOf ctrl Is TextBox Then
                    ctrl.Visible = False
                End If
            Next
            pnl_addr.Visible = False
            pnl_faddr.Visible = False
            pct_addr_left.Visible = False
            pct_addr_right.Visible = False
            lbl_addr_nb.Visible = False
            pct_faddr_left.Visible = False
            pct_faddr_right.Visible = False
            lbl_faddr_nb.Visible = False
            chk_faddr.Visible = False
            bt_option.Enabled = False
            bt_validate.Enabled = False
            lst_customers.Select()
        Else
            For Each ctrl As Control In tbp_01.Controls
                If TypeOf ctrl Is TextBox Then
                    ctrl.Visible = True
                End If
            Next
            ' These three stay hidden even when a customer is picked, after the loop above showed
            ' every text box.
            txt_2.Visible = False
            txt_client.Visible = False
            txt_invoice_nb.Visible = False
            pnl_addr.Visible = True
            pnl_faddr.Visible = True
            pct_addr_left.Visible = True
            pct_addr_right.Visible = True
            lbl_addr_nb.Visible = True
            pct_faddr_left.Visible = True
            pct_faddr_right.Visible = True
            lbl_faddr_nb.Visible = True
            chk_faddr.Visible = True
            ' With a customer picked, Option and Validate are enabled again.
            bt_option.Enabled = True
            bt_validate.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Writes the value picked in a detail-grid list into its companion id cell of the current row:
    ''' category to col_id_cat, source language to col_id_lng_s, target language to col_id_lng_t.
    ''' </summary>
    Private Sub cbx_dtl_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim col_cat_lst As Integer = dgv_detail.CurrentRow.Cells("col_cat_lst").ColumnIndex
        Dim col_lng_s_lst As Integer = dgv_detail.CurrentRow.Cells("col_lng_s_lst").ColumnIndex
        Dim col_lng_t_lst As Integer = dgv_detail.CurrentRow.Cells("col_lng_t_lst").ColumnIndex
        Dim cb As ComboBox = CType(sender, ComboBox)
        ' The current cell's column says which list raised the pick; any other column matches no
        ' case and changes nothing.
        Select Case dgv_detail.CurrentCell.ColumnIndex
            Case col_cat_lst
                ' With nothing picked the id cell keeps its value; picking a category whose value
                ' is 4 puts 4 in col_id_cat.
                If cb.SelectedItem IsNot Nothing Then
                    dgv_detail.Item(dgv_detail.CurrentRow.Cells("col_id_cat").ColumnIndex, dgv_detail.CurrentCell.RowIndex).Value = cb.SelectedValue
                    dgv_detail.CurrentRow.Cells("col_id_cat").Value = cb.SelectedValue
                End If
            Case col_lng_s_lst
                If cb.SelectedItem IsNot Nothing Then
                    dgv_detail.Item(dgv_detail.CurrentRow.Cells("col_id_lng_s").ColumnIndex, dgv_detail.CurrentCell.RowIndex).Value = cb.SelectedValue
                    dgv_detail.CurrentRow.Cells("col_id_lng_s").Value = cb.SelectedValue
                End If
            Case col_lng_t_lst
                If cb.SelectedItem IsNot Nothing Then
                    dgv_detail.Item(dgv_detail.CurrentRow.Cells("col_id_lng_t").ColumnIndex, dgv_detail.CurrentCell.RowIndex).Value = cb.SelectedValue
                    dgv_detail.CurrentRow.Cells("col_id_lng_t").Value = cb.SelectedValue
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Costs-grid twin of the handler above, for four lists: supplier, category and both language
    ''' lists, each written to its col_cst_id_ cell.
    ''' </summary>
    Private Sub cbx_cst_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim col_cst_supp_lst As Integer = dgv_detail_costs.CurrentRow.Cells("col_cst_supp_lst").ColumnIndex
        Dim col_cst_cat_lst As Integer = dgv_detail_costs.CurrentRow.Cells("col_cst_cat_lst").ColumnIndex
        Dim col_cst_lng_s_lst As Integer = dgv_detail_costs.CurrentRow.Cells("col_cst_lng_s_lst").ColumnIndex
        Dim col_cst_lng_t_lst As Integer = dgv_detail_costs.CurrentRow.Cells("col_cst_lng_t_lst").ColumnIndex
        Dim cb As ComboBox = CType(sender, ComboBox)
        ' The list column under the current cell picks the id column to write; a pick of supplier
        ' 7 puts 7 in col_cst_id_supp.
        Select Case dgv_detail_costs.CurrentCell.ColumnIndex
            Case col_cst_supp_lst
                If cb.SelectedItem IsNot Nothing Then
                    dgv_detail_costs.Item(dgv_detail_costs.CurrentRow.Cells("col_cst_id_supp").ColumnIndex, dgv_detail_costs.CurrentCell.RowIndex).Value = cb.SelectedValue
                    dgv_detail_costs.CurrentRow.Cells("col_cst_id_supp").Value = cb.SelectedValue
                End If
            Case col_cst_cat_lst
                If cb.SelectedItem IsNot Nothing Then
                    dgv_detail_costs.Item(dgv_detail_costs.CurrentRow.Cells("col_cst_id_cat").ColumnIndex, dgv_detail_costs.CurrentCell.RowIndex).Value = cb.SelectedValue
                    dgv_detail_costs.CurrentRow.Cells("col_cst_id_cat").Value = cb.SelectedValue
                End If
            Case col_cst_lng_s_lst
                If cb.SelectedItem IsNot Nothing Then
                    dgv_detail_costs.Item(dgv_detail_costs.CurrentRow.Cells("col_cst_id_lng_s").ColumnIndex, dgv_detail_costs.CurrentCell.RowIndex).Value = cb.SelectedValue
                    dgv_detail_costs.CurrentRow.Cells("col_cst_id_lng_s").Value = cb.SelectedValue
                End If
            Case col_cst_lng_t_lst
                If cb.SelectedItem IsNot Nothing Then
                    dgv_detail_costs.Item(dgv_detail_costs.CurrentRow.Cells("col_cst_id_lng_t").ColumnIndex, dgv_detail_costs.CurrentCell.RowIndex).Value = cb.SelectedValue
                    dgv_detail_costs.CurrentRow.Cells("col_cst_id_lng_t").Value = cb.SelectedValue
                End If
        End Select
    End Sub

End Class
