Public Class frm_estimates_add
    Dim str_est_nb As String = "", str_id_est As String = "", str_est_flt As String = ""
    ''' <summary>
    ''' Closing always refreshes the estimates listing, whether the quote was saved or cancelled.
    ''' </summary>
    Private Sub frm_estimates_add_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Me.Modal Then Me.Dispose() ' sub_open_modal disposes it: Mono's modal loop breaks on a form disposed while closing
        m_bnd.bnds_est.CancelEdit() ' Mono (a host fault): its Close validates every box, which writes this form's boxes into the current estimate
        If frm_estimates.lst_listing.Items.Count > 0 Then frm_estimates.lst_listing.SetSelected(0, True) : frm_estimates.lst_listing_SelectedValueChanged(Nothing, Nothing) ' none before the first estimate. Mono (a host fault): the year list refilled by the save put the screen on the year's first estimate, and the listing, left on its first line, raised no change: the screen's id is the listing's
        frm_estimates.sub_flt()
    End Sub
    ''' <summary>
    ''' sub_start must run before the defaults. An "error" flag from it closes the form and is
    ''' reset. The current estimate filter is saved before sub_dft_values replaces it.
    ''' </summary>
    Friend Overrides Sub frm_01_mod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Load(sender, e)
        Me.ContextMenuStrip = Me.cntm_mod
        Me.cntm_mod_option.Visible = False
        Me.cntm_mod_print.Visible = False
        Me.cntm_mod_preview.Visible = False
        Me.cntm_mod_close.Visible = False
        AddHandler Me.cntm_mod_cancel.Click, AddressOf Me.bt_cancel_Click
        AddHandler Me.cntm_mod_validate.Click, AddressOf Me.bt_validate_Click
        'font, color
        m_fonts.sub_fonts_estimates_add()
        m_colors.sub_clr_estimates_add()
        m_design.sub_dsgn_estimates_add()

        m_bnd.bnds_dtl.Filter = "[id_est] = '-1'" ' Mono (a host fault): the grid binds to no lines, as frm_orders_add's; bound to the lines shown (none: an older year's estimate with no line), then refiltered onto this year's first estimate's and the new one's, it kept a current row no longer its own: a line's Service picked ended the program, or the line typed was stored with no estimate
        sub_start()
        If gstr_error = "error" Then gstr_error = "" : Me.Close() : Exit Sub
        str_est_flt = m_bnd.bnds_est.Filter.ToString

        sub_dft_values()
        ' Entry fields stay hidden and Validate disabled until a customer type is chosen.
        sub_c_visible(False)
    End Sub
    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As Object, ByVal e As EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        Me.Opacity = 100
        ' Without a numeric profile id of at least 1, the form closes and the profile form opens
        ' modally.
        If Not IsNumeric(My.Settings.st_prs) Or My.Settings.st_prs < 1 Then
            Me.Close()
            m_varsys.msg.sub_msg_230(gstr_appli)
            gstr_pass_1 = "no_profil"
            sub_open_modal(frm_utils_ca)
            Exit Sub
        End If
    End Sub
    Private Sub frm_estimates_add_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        m_bnd.sub_dgv_list_key(dgv_detail, e, Sub() dgv_detail_MouseDown(dgv_detail, Nothing)) ' Mono (a host fault): as frm_orders_add
    End Sub
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Dim e As New KeyEventArgs(keyData) : frm_estimates_add_KeyDown(Me, e) ' Mono (a host fault): its grid takes Shift+Tab, and Up in edit, before KeyDown (m_bnd.sub_dgv_list_key)
        Return e.Handled OrElse MyBase.ProcessCmdKey(msg, keyData)
    End Function
    Private Sub frm_estimates_add_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If dgv_detail.ContainsFocus AndAlso dgv_detail.CurrentCell IsNot Nothing Then ' Mono (a host fault): as frm_orders_add_KeyPress
            ' Columns 3 and 4 are col_rate and col_qty in the designer column order. Moving the
            ' columns breaks this. The decimal key is swapped to "." for EN and to "," otherwise.
            If dgv_detail.CurrentCell.ColumnIndex = 3 Or dgv_detail.CurrentCell.ColumnIndex = 4 Then
                Select Case gstr_lng
                    Case Is = "EN" : If e.KeyChar = "," Then e.KeyChar = "."
                    Case Else : If e.KeyChar = "." Then e.KeyChar = ","
                End Select
            End If
        End If
    End Sub

    Private Sub lst_customers_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_customers.SelectedValueChanged
        If IsNothing(Me.lst_customers.SelectedValue) Then Exit Sub
        h_lbl_id_cust.Text = Me.lst_customers.SelectedValue.ToString
    End Sub
    Private Sub lst_customers_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_customers.SelectionChangeCommitted
        If Not IsNumeric(str_id_est) Or str_id_est = "" Then h_lbl_id.Text = "0" : Exit Sub
    End Sub
    Private Sub lst_customers_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_customers.TextChanged, lst_customers.SelectedValueChanged ' Mono's drop-down list raises no TextChanged on a choice
        ' Blank text in registered mode hides the fields again and resets the customer and contact
        ' ids. Any other text enables Validate.
        If IsNothing(Me.lst_customers.SelectedValue) Then Exit Sub
        If rb_registred.Checked And Me.lst_customers.Text = "" Then
            sub_c_visible(False)
            h_lbl_id_cust.Text = "0" : h_lbl_id_cont.Text = "0"
            h_est_cust.Text = "" : h_est_cont.Text = ""
            Me.lst_customers.Visible = True : Me.lst_customers.Select() : Exit Sub

        Else
            sub_c_visible(True)
            h_est_cust.Text = Me.lst_customers.Text
            bt_validate.Enabled = True
            Exit Sub
        End If
    End Sub

    Private Sub txt_customer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_customer.KeyPress
        ' a = 97 z = 122 A = 65 Z = 90
        If Char.IsLower(e.KeyChar) Then
            txt_customer.SelectedText = Char.ToUpper(e.KeyChar)
            e.Handled = True
        End If
    End Sub
    Private Sub txt_customer_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_customer.Leave
        txt_customer.CausesValidation = True
    End Sub
    Private Sub txt_customer_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_customer.Validated
        ' A blank customer clears the name and resets its id to 0.
        If Trim(txt_customer.Text) = "" Then h_est_cust.Text = "" : h_lbl_id_cust.Text = "0" : Exit Sub
        h_est_cust.Text = txt_customer.Text
    End Sub
    Private Sub txt_customer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_customer.TextChanged
        ' In unregistered mode a blank name hides the fields again.
        If rb_notregistered.Checked And Trim(txt_customer.Text) = "" Then
            sub_c_visible(False)
            h_est_cont.Text = ""
            txt_customer.Visible = True : txt_customer.Select() : Exit Sub
        Else
            sub_c_visible(True)
            bt_validate.Enabled = True
            Exit Sub
        End If
    End Sub

    Private Sub txt_contact_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_contact.Leave
        txt_contact.CausesValidation = True
    End Sub
    Private Sub txt_contact_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_contact.Validated
        ' A blank contact clears the name and resets its id to 0.
        If Trim(txt_contact.Text) = "" Then h_est_cont.Text = "" : h_lbl_id_cont.Text = "0" : Exit Sub
        h_est_cont.Text = Trim(txt_contact.Text)
    End Sub

    Friend Overrides Sub txt_1_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.txt_1_Leave(sender, e)
        txt_1.CausesValidation = True
    End Sub
    Friend Overrides Sub txt_1_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.txt_1_Validated(sender, e)
        Try
            If Trim(txt_1.Text) = String.Empty Or IsNothing(txt_1.Text) Then
                msg.sub_msg_011(gstr_appli)
                txt_1.Focus() : txt_1.Text = str_est_nb : Exit Sub
            End If

            If txt_1.Text.Length < 3 Then
                msg.sub_msg_013("3", gstr_appli)
                txt_1.Focus() : txt_1.Text = str_est_nb : Exit Sub
            End If

            ' Only the last three characters must be numeric. A sign or operator there is swapped
            ' for "AAA" so TryParse fails. Without that, "AB-12" would end in "-12" and pass as
            ' -12.
            Dim str_key_last_3 As String = txt_1.Text.Substring(txt_1.Text.Length - 3)
            If str_key_last_3.Contains("-") OrElse str_key_last_3.Contains("+") OrElse _
                str_key_last_3.Contains("/") OrElse str_key_last_3.Contains("*") Then _
                str_key_last_3 = "AAA"
            Dim int_code As Integer
            If Not Int32.TryParse(str_key_last_3, Globalization.NumberStyles.None, Globalization.CultureInfo.InvariantCulture, int_code) Then
                msg.sub_msg_014(gstr_appli)
                txt_1.Focus() : txt_1.Text = str_est_nb : Exit Sub
            End If

            ' The list filter is cleared so Find searches every estimate, not only the visible
            ' ones. The filter is not restored here.
            m_bnd.bnds_est_lst.Filter = ""
            Dim str_tmp As String = Trim(txt_1.Text)
            Dim int_tmp_find As Integer = m_bnd.bnds_est_lst.Find("est_nb", str_tmp)
            ' A number that already exists is allowed if the user accepts. No restores the proposed
            ' number instead.
            If Not int_tmp_find = -1 Then
                Dim msg_fq As Integer = msg.f_msg_016(gstr_appli)
                If msg_fq = vbNo Then txt_1.Text = str_est_nb : txt_date.Focus() : Exit Sub
                txt_date.Focus() : Exit Sub
            End If
        Catch ex As Exception
            msg.sub_msg_000("frm_estimates_add / txt_1_validated", Err.Description, gstr_appli) : txt_1.Text = str_est_nb : Exit Sub
        End Try
    End Sub

    Private Sub txt_date_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_date.Leave
        If Trim(txt_date.Text) = String.Empty Then Exit Sub
        ' f_date_check returns "ok", "exit", or error text. On "exit" the year falls back to the
        ' current year.
        Dim str_code_date_chk As String = fnc.f_date_check(txt_date)
        Select Case str_code_date_chk
            Case Is = "ok" : h_est_year.Text = Year(txt_date.Text)
            Case Is = "exit"
                msg.sub_msg_010(gstr_appli) : h_est_year.Text = Year(Now) : Exit Sub
            Case Else : msg.sub_msg_000("jrmfnc / sub_date_check", str_code_date_chk, gstr_appli)
        End Select
    End Sub
    Private Sub txt_due_date_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_due_date.Leave
        If Trim(txt_due_date.Text) = String.Empty Then Exit Sub
        ' A parsable due date is rewritten as a short date. Any other text is kept trimmed without
        ' a message.
        If IsDate(Trim(txt_due_date.Text)) Then
            Dim dt_tst As Date = Trim(txt_due_date.Text)
            txt_due_date.Text = dt_tst.ToShortDateString
            Exit Sub
        Else
            txt_due_date.Text = Trim(txt_due_date.Text)
        End If
    End Sub

    Friend Overrides Sub tbp_02_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.tbp_02_Enter(sender, e)
        ' Tabs 2 and 3 cannot be entered until a customer type is chosen and a customer is given.
        ' Otherwise focus goes back to tab 0 and the empty field.
        If Not rb_registred.Checked And Not rb_notregistered.Checked Then Me.BeginInvoke(New MethodInvoker(Sub() tbc_1.SelectTab(0))) : Exit Sub ' Mono (a host fault): sent back inside its own page change, the tab control held the Estimate tab under the page shown, and no click went back to it (as frm_orders_add.fields_validate_grids.vb tbp_02_Enter)
        If rb_registred.Checked And Me.lst_customers.Text = "" Then Me.BeginInvoke(New MethodInvoker(Sub() tbc_1.SelectTab(0))) : Me.BeginInvoke(New MethodInvoker(AddressOf Me.lst_customers.Select)) : Exit Sub
        If rb_notregistered.Checked And txt_customer.Text = "" Then Me.BeginInvoke(New MethodInvoker(Sub() tbc_1.SelectTab(0))) : Me.BeginInvoke(New MethodInvoker(AddressOf txt_customer.Select)) : Exit Sub
        ' TAB is sent only when the tab change was not undone, to move focus into the page.
        SendKeys.Send("{TAB}")
    End Sub
    Friend Overrides Sub tbp_03_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.tbp_03_Enter(sender, e)
        If Not rb_registred.Checked And Not rb_notregistered.Checked Then Me.BeginInvoke(New MethodInvoker(Sub() tbc_1.SelectTab(0))) ' Mono (a host fault): as tab 2
        If rb_registred.Checked And Me.lst_customers.Text = "" Then Me.BeginInvoke(New MethodInvoker(Sub() tbc_1.SelectTab(0))) : Me.BeginInvoke(New MethodInvoker(AddressOf Me.lst_customers.Select))
        If rb_notregistered.Checked And txt_customer.Text = "" Then Me.BeginInvoke(New MethodInvoker(Sub() tbc_1.SelectTab(0))) : Me.BeginInvoke(New MethodInvoker(AddressOf txt_customer.Select))
    End Sub

    Private Sub rb_registred_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_registred.Click
        If rb_registred.Checked = True Then
            sub_c_visible(False)
            ' Switching customer type resets the customer and contact ids. Type "y" means
            ' registered and "n" means not registered.
            h_est_cust_type.Text = "y" : h_lbl_id_cust.Text = "0" : h_lbl_id_cont.Text = "0"
            Me.lst_customers.Visible = True : Me.lst_customers.SelectedIndex = -1 : Me.lst_customers.Select()
        End If
    End Sub
    Private Sub rb_notregistered_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_notregistered.Click
        If rb_notregistered.Checked = True Then
            sub_c_visible(False)
            h_est_cust_type.Text = "n" : h_lbl_id_cust.Text = "0" : h_lbl_id_cont.Text = "0"
            txt_customer.Visible = True : txt_customer.Select()
        End If
    End Sub

    Private Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cancel.Click
        sub_cancel() : Exit Sub
    End Sub
    ''' <summary>
    ''' The number and year are copied into locals first because Me.Close raises FormClosed, which
    ''' disposes the form, and the number is still needed for the message shown after closing.
    ''' </summary>
    Private Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_validate.Click
        Dim str_est_reel As String = Me.txt_1.Text
        Dim _str_est_year As String = Me.h_est_year.Text
        If h_lbl_id.Text = "" Then h_lbl_id.Text = str_id_est
        frm_estimates.lst_listing.Visible = False
        frm_estimates.lst_year.Visible = False
        Try
            ' The order matters: f_est_add creates the estimate first and returns "Error" on
            ' failure, then the detail lines are pushed and reloaded, and only then is the
            ' estimate row written, then sub_est_updt reloads the lists.
            Dim str_maj_est As String = m_records.f_est_add()
            ' Every exit path shows lst_year and lst_listing again, since they are hidden for the
            ' whole save.
            If str_maj_est = "Error" Then _
                frm_estimates.lst_year.Visible = True : frm_estimates.lst_listing.Visible = True : Me.bt_cancel.PerformClick() : Exit Sub
            Dim drv As DataRowView = m_bnd.bnds_dtl.Current ' Mono (a host fault): the grid's new row entered (Tab or Return from a line's last cell) is a line; left untyped, every value after its ids 0, it is dropped (it was stored all 0)
            If drv IsNot Nothing AndAlso drv.IsNew AndAlso m_bnd.f_drv_0(drv, 4) Then drv.CancelEdit()
            dgv_detail.AllowUserToAddRows = False ' Mono (a host fault): a grid rebuilt by the save moves its current cell onto its new row, which adds an empty line
            m_bnd.bnds_dtl.EndEdit()
            m_bnd.adpt_dtl.Update(m_bnd.ds.tbl_dtl)
            m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl)
            m_bnd.bnds_est.EndEdit()
            m_bnd.adpt_est.Update(m_bnd.ds.tbl_est) ' an estimate not stored ends in the Catch below, as a failed f_est_add does, not in the success message
            m_records.sub_est_updt()

            'delete detail rows with all id 0
            Dim dt_del As ds_frm.tbl_dtlDataTable = m_bnd.adpt_dtl.GetData
            Dim dr_del As ds_frm.tbl_dtlRow
            ' A row whose five ids are all 0 was never filled in for any order or estimate, so it
            ' is removed. Rows with a nonzero id_ord belong to an order and are kept.
            For Each dr_del In dt_del.Rows
                If dr_del.id_ord = 0 And dr_del.id_est = 0 And dr_del.id_cat = 0 _
                And dr_del.id_lng_s = 0 And dr_del.id_lng_t = 0 Then _
                dr_del.Delete()
            Next
            m_bnd.bnds_dtl.EndEdit()
            m_bnd.adpt_dtl.Update(dt_del)
            m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl)
            frm_estimates.lst_year.Text = _str_est_year
            frm_estimates.lst_listing.SetSelected(0, True)
            frm_estimates.sub_no_records(False)
            frm_estimates.sub_calcul()
            frm_estimates.tbc_1.SelectTab(0)
            frm_estimates.lst_year.Visible = True : frm_estimates.lst_listing.Visible = True
            txt_1.CausesValidation = False ' Mono (a host fault): its Close validates every box, and the number just saved now exists
            Me.Close() : m_varsys.msg.sub_msg_311(str_est_reel, gstr_appli) : Exit Sub
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_estimates_add / bt_validate", Err.Description, gstr_appli) : frm_estimates.lst_year.Visible = True : frm_estimates.lst_listing.Visible = True : Me.bt_cancel.PerformClick() : Exit Sub
        End Try
    End Sub

    Private Sub dgv_detail_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_detail.DataBindingComplete
        For Each dgvr As DataGridViewRow In dgv_detail.Rows
            If dgvr.IsNewRow Then Continue For ' Mono (a host fault): a value put into the grid's new row, entered by Tab from the line above, added a line (the next Tab rebuilt the grid with dead rows)
            ' The names of the hidden ids go into the combo columns so the combos show the stored
            ' category and languages.
            If dgvr.Cells("col_id_cat").Value >= 0 Then dgvr.Cells("col_cat_lst").Value = fnc.f_dgv_cbx(dgvr.Cells("col_cat_lst"), dgvr.Cells("col_id_cat").Value)
            If dgvr.Cells("col_id_lng_s").Value >= 0 Then dgvr.Cells("col_lng_s_lst").Value = fnc.f_dgv_cbx(dgvr.Cells("col_lng_s_lst"), dgvr.Cells("col_id_lng_s").Value)
            If dgvr.Cells("col_id_lng_t").Value >= 0 Then dgvr.Cells("col_lng_t_lst").Value = fnc.f_dgv_cbx(dgvr.Cells("col_lng_t_lst"), dgvr.Cells("col_id_lng_t").Value)
        Next
    End Sub
    Private Sub dgv_detail_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_detail.CellEnter
        Select Case dgv_detail.Columns(dgv_detail.CurrentCell.ColumnIndex).Name
            ' Total and id columns are never typed into. Keyboard entry moves past them, onto the next line's first cell (Mono, a host fault: m_bnd.sub_dgv_skip).
            Case Is = "col_total", "col_id_dtl", "col_id_ord", "col_id_inv", "col_id_est", "col_id_cat", "col_id_lng_s", "col_id_lng_t"
                m_bnd.sub_dgv_skip(dgv_detail, "col_cat_lst", Sub() dgv_detail_MouseDown(dgv_detail, Nothing))
                Exit Sub
            Case Else : Exit Sub
        End Select
    End Sub
    ''' <summary>
    ''' A cleared language combo stores 0 in its id column. The total is then recalculated for the
    ''' row, and any result other than "ok" is error text, which stops before sub_calcul.
    ''' </summary>
    Private Sub dgv_detail_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_detail.CellEndEdit
        If dgv_detail.CurrentRow.DataBoundItem Is Nothing Then Exit Sub ' Mono (a host fault): the grid ends the edit again once its list is refilled, on a row no longer bound
        Dim myIndex_s As Integer = dgv_detail.Columns("col_lng_s_lst").Index
        Dim myIndex_t As Integer = dgv_detail.Columns("col_lng_t_lst").Index
        If dgv_detail.CurrentCell.ColumnIndex = myIndex_s Then
            If IsNothing(dgv_detail.CurrentRow.Cells("col_lng_s_lst").Value) Then dgv_detail.CurrentRow.Cells("col_id_lng_s").Value = 0 Else _
                dgv_detail.CurrentRow.Cells("col_id_lng_s").Value = fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_lng_s_lst"))
        End If
        If dgv_detail.CurrentCell.ColumnIndex = myIndex_t Then
            If IsNothing(dgv_detail.CurrentRow.Cells("col_lng_t_lst").Value) Then dgv_detail.CurrentRow.Cells("col_id_lng_t").Value = 0 Else _
                dgv_detail.CurrentRow.Cells("col_id_lng_t").Value = fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_lng_t_lst"))
        End If
        If dgv_detail.CurrentCell.ColumnIndex = dgv_detail.Columns("col_cat_lst").Index AndAlso dgv_detail.CurrentRow.Cells("col_cat_lst").Value & "" <> "" Then _
            dgv_detail.CurrentRow.Cells("col_id_cat").Value = fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_cat_lst")) ' Mono (a host fault): a pick by keyboard raises no SelectionChangeCommitted

        Dim int_qty As Integer = dgv_detail.Columns("col_qty").Index
        Dim int_rte As Integer = dgv_detail.Columns("col_rate").Index
        Dim int_ttl As Integer = dgv_detail.Columns("col_total").Index
        Dim str_rte As String = ""
        str_rte = fnc.f_dgv_sum_row(dgv_detail, int_rte, int_qty, int_ttl)
        Select Case str_rte
            Case Is = "ok" : Exit Select
            Case Else : m_varsys.msg.sub_msg_000("jrmfnc / f_dgv_sum_row", str_rte, gstr_appli) : Exit Sub
        End Select
        sub_calcul()
        ' Mono (a host fault): the line typed into the new row stays the grid's last row until it is ended (bnds_mono), and here no other row can end it: m_bnd.sub_dgv_add_end,
        ' as the orders' add form (ended by sub_bnds_end, the grid was rebuilt onto the line just ended, and the next line typed took its place). The names are put again.
        m_bnd.sub_dgv_line_end(dgv_detail, int_qty, Sub() dgv_detail_DataBindingComplete(Nothing, Nothing))
    End Sub
    Private Sub dgv_detail_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgv_detail.MouseDown
        ' Mono (a host fault): as in the orders' add form, a line typed into the new row is ended before a click on another row moves off it (m_bnd.sub_dgv_end);
        ' left to Mono's move, its grid was rebuilt inside that move, which ended the program (OnCellEnter). Read only meanwhile, the grid rebuilt begins no edit
        ' (the line's service then showed blank); the names are put again.
        ' Mono (a host fault): its new row entered (Tab or Return from a line's last cell) is a line; left untyped, every value after its ids 0, it is dropped
        ' (it was stored all 0), by m_bnd.f_dgv_drop_0.
        Dim drv As DataRowView = m_bnd.bnds_dtl.Current
        If drv IsNot Nothing AndAlso drv.IsNew AndAlso (e Is Nothing OrElse dgv_detail.HitTest(e.X, e.Y).RowIndex <> m_bnd.bnds_dtl.Position) Then ' (no click: a key Up, m_bnd.sub_dgv_list_key)
            dgv_detail.ReadOnly = True : m_bnd.sub_dgv_end(dgv_detail)
            m_bnd.f_dgv_drop_0(dgv_detail, drv, 4)
            dgv_detail.ReadOnly = False : dgv_detail_DataBindingComplete(Nothing, Nothing)
        End If
        If e IsNot Nothing Then m_bnd.sub_dgv_first_cell(dgv_detail, e) : m_bnd.sub_dgv_click_cell(dgv_detail, e) ' a click on the new row edits the cell clicked
    End Sub
    Private Sub dgv_detail_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_detail.EditingControlShowing
        e.Control.ContextMenuStrip = Me.cntm_mod
        If TypeOf e.Control Is TextBox Then e.Control.Text = sender.CurrentCell.Value & "" ' Mono (a host fault): it reads a cell left unchanged back from its shown text (1 000.00), as no number
        Select Case dgv_detail.Columns(dgv_detail.CurrentCell.ColumnIndex).Name
            Case Is = "col_cat_lst"
                Dim cbx_dtl As ComboBox = DirectCast(e.Control, ComboBox)
                ' The editing combo box is reused between cells. Removing the handler before
                ' adding it keeps cbx_dtl_SelectionChangeCommitted from running more than once per
                ' commit.
                RemoveHandler cbx_dtl.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                AddHandler cbx_dtl.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                'reloads selected value
                If cbx_dtl.Items.Count > 0 Then
                    ' A new row starts on the first item. An existing row with no value selects
                    ' value 0.
                    If dgv_detail.CurrentRow.IsNewRow Then cbx_dtl.SelectedIndex = 0 : Exit Sub
                    If dgv_detail.CurrentRow.Cells("col_cat_lst").Value Is Nothing Then cbx_dtl.SelectedValue = 0 Else _
                    cbx_dtl.SelectedValue = fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_cat_lst"))
                End If
            Case Is = "col_lng_s_lst"
                Dim cbx_dtl As ComboBox = DirectCast(e.Control, ComboBox)
                RemoveHandler cbx_dtl.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                AddHandler cbx_dtl.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                'reloads selected value
                If cbx_dtl.Items.Count > 0 Then
                    If dgv_detail.CurrentRow.IsNewRow Then cbx_dtl.SelectedIndex = 0 : Exit Sub
                    If dgv_detail.CurrentRow.Cells("col_lng_s_lst").Value Is Nothing Then cbx_dtl.SelectedValue = 0 Else _
                        cbx_dtl.SelectedValue = fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_lng_s_lst"))
                End If
            Case Is = "col_lng_t_lst"
                Dim cbx_dtl As ComboBox = DirectCast(e.Control, ComboBox)
                RemoveHandler cbx_dtl.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                AddHandler cbx_dtl.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                'reloads selected value
                If cbx_dtl.Items.Count > 0 Then
                    If dgv_detail.CurrentRow.IsNewRow Then cbx_dtl.SelectedIndex = 0 : Exit Sub
                    If dgv_detail.CurrentRow.Cells("col_lng_t_lst").Value Is Nothing Then cbx_dtl.SelectedValue = 0 Else _
                        cbx_dtl.SelectedValue = fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_lng_t_lst"))
                End If
        End Select
    End Sub
    Private Sub dgv_detail_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_detail.UserAddedRow
        ' The new line is tied to the estimate being created. CInt throws if str_id_est is not
        ' numeric.
        dgv_detail.CurrentRow.Cells("col_id_est").Value = CInt(str_id_est)
        dgv_detail_DefaultValuesNeeded(sender, New DataGridViewRowEventArgs(dgv_detail.CurrentRow)) ' Mono (a host fault): its grid raises no DefaultValuesNeeded; the line the user adds gets its id here
    End Sub
    Private Sub dgv_detail_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_detail.DefaultValuesNeeded
        If m_bnd.ds.tbl_dtl.Rows.Count = 0 Then e.Row.Cells("col_id_dtl").Value = 1 : Exit Sub
        ' The next id_dtl is taken over the whole tbl_dtl table, not the filtered binding, so it
        ' is unique across all estimates. For example, if the highest id_dtl is 41, the new row
        ' gets 42. An empty table starts at 1.
        Dim max_rd As Integer = m_bnd.ds.tbl_dtl.Compute("Max(id_dtl)", Nothing)
        max_rd += 1
        e.Row.Cells("col_id_dtl").Value = max_rd
    End Sub
    ''' <summary>
    ''' While Cancel has focus, bad cell input is dropped silently so the form can still be left.
    ''' Otherwise the message is shown and the cell stays in edit.
    ''' </summary>
    Private Sub dgv_detail_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv_detail.DataError
        If Not TypeOf dgv_detail.EditingControl Is TextBox Then dgv_detail.CancelEdit() : Exit Sub ' Mono (a host fault): as frm_orders_add
        If bt_cancel.Focused Then m_bnd.bnds_dtl.CancelEdit() : Exit Sub
        msg.sub_msg_015(gstr_appli)
        e.Cancel = True
        m_bnd.sub_dgv_refused(dgv_detail, e, Sub() dgv_detail_MouseDown(dgv_detail, Nothing)) ' Mono (a host fault): as frm_orders_add
    End Sub

#Region "subs"
    Private Sub sub_start()
        fnc.sub_start_contextmenu(Me, Me.cntm_mod)
        fnc.sub_start_frm(Me)
        m_lng.sub_txt_estimates_add()
        m_maxlgt.sub_maxlgt_est_add()
        Dim d As Decimal = 0
        lbl_detail_total.Text = d.ToString("N2")
        txt_totalht.Text = d.ToString("N2")

        fnc.sub_dgv_allow(Me.dgv_detail, True)
        For Each col As DataGridViewColumn In dgv_detail.Columns : col.ReadOnly = False : Next ' Mono (a host fault): keeps the designer's column ReadOnly, which .NET ignores on a read-only grid
        ' col_total is set read-only again after sub_dgv_allow so it stays calculated. The totals
        ' start at 0 formatted with two decimals.
        col_total.ReadOnly = True
        txt_totalht.CausesValidation = False ' Mono (a host fault): its Close validates every box, and its decimal parser refuses a total of 1,000.00 or more, so the form stays open
        m_bnd.sub_bnd_est_add()
    End Sub
    ''' <summary>
    ''' Every table is reloaded from the database, so edits made in this form are discarded before
    ''' closing.
    ''' </summary>
    Private Sub sub_cancel()
        dgv_detail.AllowUserToAddRows = False ' Mono (a host fault): a grid rebuilt by the reload below moves its current cell onto its new row, which adds an empty line the next add form trips on
        m_bnd.bnds_cust.CancelEdit()
        m_bnd.adpt_cust.Fill(m_bnd.ds.tbl_cust)
        m_bnd.bnds_ord.CancelEdit()
        m_bnd.adpt_ord.Fill(m_bnd.ds.tbl_ord)
        m_bnd.bnds_dtl.CancelEdit()
        m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl)
        m_bnd.bnds_est.CancelEdit()
        m_bnd.adpt_est.Fill(m_bnd.ds.tbl_est)
        Me.Close()
    End Sub
    Private Sub sub_dft_values()
        Try
            'get the id_est value and the estimate number
            If m_bnd.ds.tbl_est.Rows.Count < 1 Then
                str_id_est = "1"
            Else
                ' The new estimate id is the highest id_est plus one. For example, a maximum of 57
                ' gives "58", and an empty table gives "1".
                Dim i_max As Integer = m_bnd.ds.tbl_est.Compute("Max(id_est)", Nothing) : i_max += 1 : str_id_est = i_max
            End If
            If m_bnd.ds.tbl_est.Rows.Count < 1 Then
                txt_1.Text = m_varsys.nb_add.f_nb_estimates(gstr_lng, Nothing)
            Else
                Dim int_year_selected As Integer = Year(Now) : Dim str_year_selected As String = int_year_selected.ToString
                ' The est_year column is compared as a string to the current year. With no
                ' estimate this year, f_nb_estimates gets Nothing instead of the year's highest
                ' number.
                Dim str_max_nb As Object = m_bnd.ds.tbl_est.Compute("Max(est_nb)", "[est_year] = '" & str_year_selected & "'") ' Mono (a host fault): read from the table, as frm_orders_add numbers an order; the estimates screen's year list and listing (highest number first), moved to read it, refiltered the lines this form's grid was bound to
                If IsDBNull(str_max_nb) Then
                    txt_1.Text = m_varsys.nb_add.f_nb_estimates(gstr_lng, Nothing)
                Else
                    txt_1.Text = m_varsys.nb_add.f_nb_estimates(gstr_lng, str_max_nb)
                End If
            End If
            str_est_nb = txt_1.Text


            ' Both the estimate and the detail bindings are narrowed to the new id, so the form
            ' shows only this estimate and its lines.
            m_bnd.bnds_est.Filter = "[id_est] = '" & str_id_est & "'"
            h_lbl_id.Text = str_id_est ' Mono (a host fault): a label bound to a list filtered empty keeps its last id, that of the estimate the year or listing above moved onto
            txt_object.Text = "" : txt_due_date.Text = "" : txt_comment.Text = "" : txt_note.Text = "" ' Mono (a host fault): boxes bound to a list filtered empty keep the text of the estimate shown before

            h_lbl_id_cust.Text = "0" : h_lbl_id_cont.Text = "0"
            h_lbl_id_ord.Text = "0" : h_est_year.Text = Year(Now)
            ' The new quote defaults to the profile currency for both currencies, rate 1, flag "n"
            ' and a registered customer.
            h_lbl_cur.Text = My.Settings.st_currency : h_lbl_cur_issued.Text = My.Settings.st_currency
            h_lbl_rate.Text = "1" : h_est_flt.Text = "n" : h_est_cust_type.Text = "y"
            h_est_cust.Text = "" : h_est_cont.Text = ""
            h_lbl_id_prs.Text = My.Settings.st_prs : h_lbl_id_appli_leg.Text = My.Settings.st_appli_leg
            m_bnd.bnds_dtl.Filter = "[id_est] = '" & str_id_est & "'"
            txt_1.Text = str_est_nb : txt_date.Text = Today : Me.lst_customers.SelectedIndex = -1
            sub_calcul()
        Catch ex As Exception
            msg.sub_msg_000("frm_estimates_add / sub_dft_values", Err.Description, gstr_appli) : Me.bt_cancel.PerformClick() : Exit Sub
        End Try
    End Sub
    Private Sub sub_calcul()
        Try
            If dgv_detail.Rows.Count > 0 Then
                Dim int_ttc As Integer = dgv_detail.Columns("col_total").Index
                ' Line totals are summed into both total fields. For example, 180 and 45.5 give
                ' 225.50 in the current number format. Any exception cancels the whole form.
                Dim str_ttc As String = fnc.f_dgv_sum_column(dgv_detail, int_ttc)
                If IsNumeric(str_ttc) Then
                    lbl_detail_total.Text = FormatNumber(str_ttc, 2)
                Else
                    m_varsys.msg.sub_msg_000("jrmfnc / f_dgv_sum_column", str_ttc, gstr_appli)
                    lbl_detail_total.Text = FormatNumber("0", 2) : Exit Sub
                End If
            Else
                lbl_detail_total.Text = FormatNumber("0", 2)
            End If
            If IsNumeric(lbl_detail_total.Text) Then
                txt_totalht.Text = FormatNumber(lbl_detail_total.Text, 2)
            Else
                txt_totalht.Text = FormatNumber("0", 2)
            End If
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_estimates_add / sub_calcul", Err.Description, gstr_appli) : Me.bt_cancel.PerformClick() : Exit Sub
        End Try
    End Sub
    Private Sub sub_c_visible(ByVal a_arg As Boolean)
        Select Case a_arg
            Case Is = False
                For Each t_control As Control In Me.tbp_01.Controls
                    ' False hides every text box on the first tab and the customer list, and
                    ' disables Validate. True shows either the list or the name box, according to
                    ' the customer type.
                    If TypeOf t_control Is TextBox Then t_control.Visible = False
                Next
                Me.lst_customers.Visible = False : bt_validate.Enabled = False : Exit Sub
            Case Is = True
                For Each t_control As Control In Me.tbp_01.Controls
                    If TypeOf t_control Is TextBox Then t_control.Visible = True
                Next
                If rb_registred.Checked Then Me.lst_customers.Visible = True : txt_customer.Visible = False
                If rb_notregistered.Checked Then Me.lst_customers.Visible = False : txt_customer.Visible = True
        End Select
    End Sub

    Private Sub cbx_dtl_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs)
        Dim index_cat As Integer = dgv_detail.CurrentRow.Cells("col_cat_lst").ColumnIndex
        Dim index_s As Integer = dgv_detail.CurrentRow.Cells("col_lng_s_lst").ColumnIndex
        Dim index_t As Integer = dgv_detail.CurrentRow.Cells("col_lng_t_lst").ColumnIndex
        Dim combo As ComboBox = sender
        Select Case dgv_detail.CurrentCell.ColumnIndex
            Case Is = index_cat
                If combo.SelectedItem IsNot Nothing Then
                    ' The chosen value is written to the hidden id column as soon as it is
                    ' committed, without waiting for CellEndEdit.
                    dgv_detail(dgv_detail.CurrentRow.Cells("col_id_cat").ColumnIndex, dgv_detail.CurrentCell.RowIndex).Value = combo.SelectedValue
                    dgv_detail.CurrentRow.Cells("col_id_cat").Value = combo.SelectedValue
                End If
            Case Is = index_s
                If combo.SelectedItem IsNot Nothing Then
                    dgv_detail(dgv_detail.CurrentRow.Cells("col_id_lng_s").ColumnIndex, dgv_detail.CurrentCell.RowIndex).Value = combo.SelectedValue
                    dgv_detail.CurrentRow.Cells("col_id_lng_s").Value = combo.SelectedValue
                End If
            Case Is = index_t
                If combo.SelectedItem IsNot Nothing Then
                    dgv_detail(dgv_detail.CurrentRow.Cells("col_id_lng_t").ColumnIndex, dgv_detail.CurrentCell.RowIndex).Value = combo.SelectedValue
                    dgv_detail.CurrentRow.Cells("col_id_lng_t").Value = combo.SelectedValue
                End If
        End Select
    End Sub
#End Region
End Class
