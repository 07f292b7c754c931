Partial Public Class frm_orders_add
    Inherits frm_01_mod

    '==================================================================================================================
    '--- all subs and functions --- all subs and functions --- all subs and functions --- all subs and functions -----
    '==================================================================================================================


    '------------------------------------------------------------------------------------------------------------------
    ' THIS CODE IS ADDED TO THE CORRESPONDING CODE IN FRM_01_MOD 
    '------------------------------------------------------------------------------------------------------------------

#Region "other subs"

    Friend Overrides Sub txt_1_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.txt_1_Validated(sender, e)
        ' Every rejection restores the number that was in the box before (str_ord_nb) and keeps
        ' focus on the box, so an invalid number is never left in the field.
        Try
            ' sender is missing 
            If Trim(Me.txt_1.Text) = String.Empty Or IsNothing(Me.txt_1.Text) Then
                m_varsys.msg.sub_msg_011(m_varsys.gstr_appli)
                Me.txt_1.Focus()
                Me.txt_1.Text = str_ord_nb
                Exit Sub
            End If

            ' sender is too short 
            If Me.txt_1.Text.Length < 3 Then
                ' Three characters is the minimum because the suffix check below reads the last
                ' three characters, and Substring would throw on shorter text.
                m_varsys.msg.sub_msg_013("3", m_varsys.gstr_appli)
                Me.txt_1.Focus()
                Me.txt_1.Text = str_ord_nb
                Exit Sub
            End If

            ' sender does not have a numeric sequence appended	
            Dim str_seq As String
            ' The order number must end in three digits. Any sign or operator among the last three
            ' characters is replaced with "AAA" so that TryParse fails, because TryParse accepts a
            ' leading sign: "ORD-12" would otherwise pass as -12. "ORD012" passes as 12.
            str_seq = Me.txt_1.Text.Substring(Me.txt_1.Text.Length - 3)
            If str_seq.Contains("-") Or str_seq.Contains("+") Or str_seq.Contains("/") Or _
               str_seq.Contains("*") Then
                str_seq = "AAA"
            End If
            Dim int_seq As Integer
            If Int32.TryParse(str_seq, System.Globalization.NumberStyles.None, _
                              System.Globalization.CultureInfo.InvariantCulture, int_seq) = False Then
                m_varsys.msg.sub_msg_014(m_varsys.gstr_appli)
                Me.txt_1.Focus()
                Me.txt_1.Text = str_ord_nb
                Exit Sub
            End If

            ' sender exists 
            m_bnd.bnds_ord_lst.Filter = ""
            Dim lng_indx As Integer
            Dim str_sender As String
            str_sender = Trim(Me.txt_1.Text)
            ' The filter is cleared first so that Find searches every order, not only the rows of
            ' the current view. Find returns -1 when the number is not used yet.
            lng_indx = m_bnd.bnds_ord_lst.Find("ord_nb", str_sender)
            If Not lng_indx = -1 Then
                ' A duplicate number is only a warning. A reply of No puts the previous number
                ' back, and any other reply keeps the duplicate. Both paths move on to the date.
                Dim int_msg As Integer = m_varsys.msg.f_msg_016(m_varsys.gstr_appli)
                If int_msg = vbNo Then
                    Me.txt_1.Text = str_ord_nb
                    Me.txt_date.Focus()
                Else
                    Me.txt_date.Focus()
                End If
            End If
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_orders_add / txt_1_validated", Err.Description, m_varsys.gstr_appli)
            ' Any exception also restores the previous number.
            Me.txt_1.Text = str_ord_nb
        End Try
    End Sub

    Private Sub txt_date_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txt_date.Leave
        Dim str_return As String
        str_return = m_varsys.fnc.f_date_check(Me.txt_date)
        Select Case str_return
            Case "ok"
                ' The order year comes from the order date and is pushed to frm_orders.lst_year
                ' after a save. If the date check returns "exit", the year falls back to the
                ' current year.
                If IsDate(Me.txt_date.Text) Then Me.h_lbl_ord_year.Text = Year(Me.txt_date.Text) ' an empty date passes the check too
            Case "exit"
                m_varsys.msg.sub_msg_010(m_varsys.gstr_appli)
                Me.h_lbl_ord_year.Text = Year(Now)
            Case Else
                m_varsys.msg.sub_msg_000("jrmfnc / sub_date_check", str_return, m_varsys.gstr_appli)
        End Select
    End Sub

    Private Sub txt_due_date_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txt_due_date.Leave
        ' nothing is ok
        If Trim(Me.txt_due_date.Text) = String.Empty Then Exit Sub
        Dim str_return As String
        str_return = m_varsys.fnc.f_date_check(Me.txt_due_date)
        Select Case str_return
            Case "ok"
            Case "exit"
                m_varsys.msg.sub_msg_010(m_varsys.gstr_appli)
                Exit Sub
            Case Else
                m_varsys.msg.sub_msg_000("jrmfnc / sub_date_check", str_return, m_varsys.gstr_appli)
        End Select
    End Sub

    Private Sub txt_done_date_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txt_done_date.Leave
        ' nothing is ok
        If Trim(Me.txt_done_date.Text) = String.Empty Then Exit Sub
        Dim str_return As String
        str_return = m_varsys.fnc.f_date_check(Me.txt_done_date)
        Select Case str_return
            Case "ok"
            Case "exit"
                m_varsys.msg.sub_msg_010(m_varsys.gstr_appli)
                Exit Sub
            Case Else
                m_varsys.msg.sub_msg_000("jrmfnc / sub_date_check", str_return, m_varsys.gstr_appli)
        End Select
    End Sub

    Private Sub txt_margin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txt_margin.TextChanged
        ' Non-numeric text such as "" or a lone "-" leaves the colours as they are until the text
        ' parses.
        If Not IsNumeric(Me.txt_margin.Text) Then Exit Sub
        ' negative margin
        If CDbl(Me.txt_margin.Text) < 0 Then
            Me.txt_margin.ForeColor = Color.Red
            Me.txt_margin.BackColor = m_varsys.dsgn.clr_txt_bg
        Else
            Me.txt_margin.ForeColor = m_varsys.dsgn.clr_txt_margin
        End If
    End Sub

    Friend Overrides Sub tbp_02_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.tbp_02_Enter(sender, e)
        ' Tab 2 needs a customer. Without one the user is sent back to tab 1. Otherwise a TAB
        ' keystroke moves focus to the first control of the page.
        If Me.lst_customers.Text = "" Then
            Me.BeginInvoke(New MethodInvoker(Sub() tbc_1.SelectedTab = Me.tbp_01)) ' Mono (a host fault): sent back inside its own page change, the tab control held the Order tab under the page shown, and a click on the Order tab no longer switched pages (the keys went on to the customer list, which picked a customer unseen)
            ' hack because focus change simultaneously with tab change  
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.lst_customers.Select))
        Else
            Call System.Windows.Forms.SendKeys.Send("{TAB}")
        End If
    End Sub

    Friend Overrides Sub tbp_03_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.tbp_03_Enter(sender, e)
        ' Tab 3 needs a customer as well, but unlike tab 2 it does not send a TAB when a customer
        ' is set.
        If Me.lst_customers.Text = "" Then
            Me.BeginInvoke(New MethodInvoker(Sub() tbc_1.SelectedTab = Me.tbp_01)) ' Mono (a host fault): as tab 2
            ' hack because focus change simultaneously with tab change  
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.lst_customers.Select))
        End If
    End Sub

    Private Sub bt_customer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles bt_customer.Click
        m_functions.sub_open_modal(frm_customers_add)
    End Sub

    Friend Overrides Sub bt_option_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_option_Click(sender, e)
        m_functions.sub_open_modal(frm_suppliers_sel)
    End Sub

#End Region

#Region "button actions"

    Private Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles bt_cancel.Click
        Me.sub_cancel()
    End Sub

    Private Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles bt_validate.Click
        Dim str_nb As String
        Dim str_yr As String
        ' The number and year are read before saving so they are still available for the orders
        ' list and the closing message after Close.
        str_nb = Me.txt_1.Text
        str_yr = Me.h_lbl_ord_year.Text

        ' If no id was shown on the form, the id held in str_id_ord is used instead.
        If Me.h_lbl_id.Text = "" Then Me.h_lbl_id.Text = Me.str_id_ord

        ' freeze progress
        frm_orders.lst_listing.Visible = False
        frm_orders.lst_year.Visible = False

        ' The orders list and year list are hidden while saving. They are shown again when
        ' f_ord_add returns "error", when saving fails, and after the orders form has been refreshed.
        Try
            ' save records
            ' -----------------------------------
            Dim str_return As String
            ' The order is added before any detail or cost rows are written. An "error" result
            ' cancels the form before either table is touched.
            str_return = m_records.f_ord_add()
            If str_return = "error" Then
                frm_orders.lst_year.Visible = True
                frm_orders.lst_listing.Visible = True
                Me.bt_cancel.PerformClick()
                Exit Sub
            End If

            ' Mono (a host fault): a grid's new row entered and left untyped by this click is a line; it is dropped as a click in a grid does (it was stored all 0).
            dgv_detail_MouseDown(Nothing, Nothing)
            ' updt tbl_dtl
            ' Mono (a host fault): a grid rebuilt by the save moves its current cell onto its new row, which adds an empty line.
            dgv_detail.AllowUserToAddRows = False : dgv_detail_costs.AllowUserToAddRows = False
            ' commit the changes in dtl table + refresh
            m_bnd.bnds_dtl.EndEdit()
            ' EndEdit pushes the pending grid edit into the table first, or the last edited cell
            ' would not be saved. Fill afterwards reloads the table with what the database now
            ' holds.
            m_bnd.adpt_dtl.Update(m_bnd.ds.tbl_dtl)
            m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl)

            ' updt tbl_dtl_cst
            ' commit the changes in dtl_cst table + refresh
            m_bnd.bnds_dtl_cst.EndEdit()
            m_bnd.adpt_dtl_cst.Update(m_bnd.ds.tbl_dtl_cst)
            m_bnd.adpt_dtl_cst.Fill(m_bnd.ds.tbl_dtl_cst)

            ' updt tbl_ord
            ' commit the changes in ord table + refresh
            m_bnd.bnds_ord.EndEdit()
            ' The order table is written after its detail and cost tables, and the status update
            ' comes last.
            m_records.sub_ord_updt()

            ' updt tbl_ord__sts
            m_records.sub_sts_updt()

            ' clean-up
            ' -----------------------------------
            ' section = dtl : suppress empty rows
            Dim dat_tbl_new As ds_frm.tbl_dtlDataTable

            ' Clean-up works on a fresh copy read from the database, not on the bound table.
            dat_tbl_new = m_bnd.adpt_dtl.GetData()
            ' Delete on rows just loaded only marks them as deleted and does not remove them from
            ' Rows, so the loop can call it while enumerating.
            For Each ligne As ds_frm.tbl_dtlRow In dat_tbl_new.Rows
                ' A row counts as empty only when all of these keys are 0. A row with any key set
                ' is kept even if its rate and quantity are empty.
                If ligne.id_ord = 0 And ligne.id_est = 0 And ligne.id_cat = 0 And ligne.id_lng_s = 0 And _
                   ligne.id_lng_t = 0 Then
                    ligne.Delete()
                End If
            Next
            m_bnd.bnds_dtl.EndEdit()
            ' Update sends the deletes to the database, and Fill then reloads the bound table
            ' without the empty rows.
            m_bnd.adpt_dtl.Update(dat_tbl_new)
            m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl)

            ' section = costs
            Dim dat_tbl_cst_new As ds_frm.tbl_dtl_cstDataTable
            dat_tbl_cst_new = m_bnd.adpt_dtl_cst.GetData()
            For Each ligne As ds_frm.tbl_dtl_cstRow In dat_tbl_cst_new.Rows
                ' A cost row counts as empty only when all six keys are 0.
                If ligne.id_ord = 0 And ligne.id_prch = 0 And ligne.id_supp = 0 And ligne.id_cat = 0 And _
                   ligne.id_lng_s = 0 And ligne.id_lng_t = 0 Then
                    ligne.Delete()
                End If
            Next
            m_bnd.bnds_dtl_cst.EndEdit()
            m_bnd.adpt_dtl_cst.Update(dat_tbl_cst_new)
            m_bnd.adpt_dtl_cst.Fill(m_bnd.ds.tbl_dtl_cst)

        Catch ex As Exception
            ' Any failure during saving or clean-up shows the error and cancels the form, so the
            ' success steps below do not run.
            m_varsys.msg.sub_msg_000("frm_orders_add / bt_validate", Err.Description, _
                                     m_varsys.gstr_appli)
            frm_orders.lst_year.Visible = True
            frm_orders.lst_listing.Visible = True
            Me.bt_cancel.PerformClick()
            Exit Sub
        End Try

        ' eventually, refresh tbl_year
        frm_orders.lst_year.Text = str_yr

        ' record is valid : records a displayed in main form 
        frm_orders.lst_listing.SetSelected(0, True)
        frm_orders.sub_flt() ' Mono (a host fault): its grids raise no DataBindingComplete once their lists are refilled, so the names are put again
        ' Selecting the first entry, recalculating and returning to the first tab show the new
        ' state of the orders list.
        frm_orders.sub_no_records(False)
        frm_orders.sub_calcul()
        frm_orders.tbc_1.SelectTab(0)

        ' eventually, update tbl_year
        frm_orders.lst_year.Visible = True
        frm_orders.lst_listing.Visible = True

        ' close
        Me.txt_1.CausesValidation = False ' Mono (a host fault): its Close validates every box, and the number's check would find the order just saved
        Me.Close()
        ' The confirmation uses the number captured before saving.
        m_varsys.msg.sub_msg_311(str_nb, m_varsys.gstr_appli)
    End Sub

#End Region

#Region "datagrid actions"

    Private Sub dgv_detail_DataBindingComplete(ByVal sender As Object, _
                                               ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) _
    Handles dgv_detail.DataBindingComplete
        ' Each combo column is set from its id column so the grid shows the selected item for
        ' saved rows. An id below 0 leaves the combo empty.
        For Each ligne As DataGridViewRow In Me.dgv_detail.Rows
            If ligne.IsNewRow Then Continue For ' Mono (a host fault): a value put into the grid's new row, entered by Tab from the line above, added a line (the next Tab rebuilt the grid with dead rows)
            If ligne.Cells("col_id_cat").Value >= 0 Then
                ligne.Cells("col_cat_lst").Value = fnc.f_dgv_cbx(ligne.Cells("col_cat_lst"), ligne.Cells("col_id_cat").Value)
            End If
            If ligne.Cells("col_id_lng_s").Value >= 0 Then
                ligne.Cells("col_lng_s_lst").Value = fnc.f_dgv_cbx(ligne.Cells("col_lng_s_lst"), ligne.Cells("col_id_lng_s").Value)
            End If
            If ligne.Cells("col_id_lng_t").Value >= 0 Then
                ligne.Cells("col_lng_t_lst").Value = fnc.f_dgv_cbx(ligne.Cells("col_lng_t_lst"), ligne.Cells("col_id_lng_t").Value)
            End If
        Next
    End Sub

    Private Sub dgv_detail_costs_DataBindingComplete(ByVal sender As Object, _
                                                     ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) _
    Handles dgv_detail_costs.DataBindingComplete
        For Each ligne As DataGridViewRow In Me.dgv_detail_costs.Rows
            If ligne.IsNewRow Then Continue For ' Mono (a host fault): as the detail grid
            ' Same mirroring for cost rows, including the supplier.
            If ligne.Cells("col_cst_id_supp").Value >= 0 Then
                ligne.Cells("col_cst_supp_lst").Value = fnc.f_dgv_cbx(ligne.Cells("col_cst_supp_lst"), ligne.Cells("col_cst_id_supp").Value)
            End If
            If ligne.Cells("col_cst_id_cat").Value >= 0 Then
                ligne.Cells("col_cst_cat_lst").Value = fnc.f_dgv_cbx(ligne.Cells("col_cst_cat_lst"), ligne.Cells("col_cst_id_cat").Value)
            End If
            If ligne.Cells("col_cst_id_lng_s").Value >= 0 Then
                ligne.Cells("col_cst_lng_s_lst").Value = fnc.f_dgv_cbx(ligne.Cells("col_cst_lng_s_lst"), ligne.Cells("col_cst_id_lng_s").Value)
            End If
            If ligne.Cells("col_cst_id_lng_t").Value >= 0 Then
                ligne.Cells("col_cst_lng_t_lst").Value = fnc.f_dgv_cbx(ligne.Cells("col_cst_lng_t_lst"), ligne.Cells("col_cst_id_lng_t").Value)
            End If
        Next
    End Sub

    Private Sub dgv_detail_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
  Handles dgv_detail.CellEnter
        ' Total and id columns are filled by code. Entering one sends TAB so the cursor skips to
        ' the next cell.
        Dim str_col_name As String = Me.dgv_detail.Columns(Me.dgv_detail.CurrentCell.ColumnIndex).Name
        Select Case str_col_name
            Case "col_total", "col_id_dtl", "col_id_ord", "col_id_inv", "col_id_est", "col_id_cat", _
                 "col_id_lng_s", "col_id_lng_t"
                ' Keyboard entry moves past them, onto the next line's first cell (Mono, a host fault: m_bnd.sub_dgv_skip).
                m_bnd.sub_dgv_skip(dgv_detail, "col_cat_lst", Sub() dgv_detail_MouseDown(Nothing, Nothing))
            Case Else
                Exit Sub
        End Select
    End Sub

    Private Sub dgv_detail_costs_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
  Handles dgv_detail_costs.CellEnter
        ' Same skipping rule for the cost grid.
        Dim str_col_name As String = _
               Me.dgv_detail_costs.Columns(Me.dgv_detail_costs.CurrentCell.ColumnIndex).Name
        Select Case str_col_name
            Case "col_cst_total", "col_cst_id_dtl", "col_cst_id_ord", "col_cst_id_prch", _
                 "col_cst_id_supp", "col_cst_id_cat", "col_cst_id_lng_s", "col_cst_id_lng_t"
                m_bnd.sub_dgv_skip(dgv_detail_costs, "col_cst_supp_lst", Sub() dgv_detail_MouseDown(Nothing, Nothing))
            Case Else
                Exit Sub
        End Select
    End Sub

    Private Sub dgv_detail_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
    Handles dgv_detail.CellEndEdit
        If Me.dgv_detail.CurrentRow.DataBoundItem Is Nothing Then Exit Sub ' Mono (a host fault): the grid ends the edit again once its list is refilled, on a row no longer bound

        ' col_key update
        Dim int_col_key As Integer

        ' lang_s
        int_col_key = Me.dgv_detail.Columns("col_lng_s_lst").Index
        If Me.dgv_detail.CurrentCell.ColumnIndex = int_col_key Then
            ' A cleared language combo stores 0 in the id column. If every key is 0, the clean-up
            ' step later treats the row as empty and deletes it.
            If IsNothing(Me.dgv_detail.CurrentRow.Cells("col_lng_s_lst").Value) Then
                Me.dgv_detail.CurrentRow.Cells("col_id_lng_s").Value = 0
            Else
                Me.dgv_detail.CurrentRow.Cells("col_id_lng_s").Value = _
                  fnc.f_dgv_cbx(Me.dgv_detail.CurrentRow.Cells("col_lng_s_lst"))
            End If
        End If

        ' lang_t
        int_col_key = Me.dgv_detail.Columns("col_lng_t_lst").Index
        If Me.dgv_detail.CurrentCell.ColumnIndex = int_col_key Then
            If IsNothing(Me.dgv_detail.CurrentRow.Cells("col_lng_t_lst").Value) Then
                Me.dgv_detail.CurrentRow.Cells("col_id_lng_t").Value = 0
            Else
                Me.dgv_detail.CurrentRow.Cells("col_id_lng_t").Value = _
                  fnc.f_dgv_cbx(Me.dgv_detail.CurrentRow.Cells("col_lng_t_lst"))
            End If
        End If

        ' cat
        If Me.dgv_detail.CurrentCell.ColumnIndex = Me.dgv_detail.Columns("col_cat_lst").Index AndAlso Me.dgv_detail.CurrentRow.Cells("col_cat_lst").Value & "" <> "" Then
            Me.dgv_detail.CurrentRow.Cells("col_id_cat").Value = fnc.f_dgv_cbx(Me.dgv_detail.CurrentRow.Cells("col_cat_lst")) ' Mono (a host fault): a pick by keyboard raises no SelectionChangeCommitted
        End If

        ' total
        Dim int_col_rate As Integer = Me.dgv_detail.Columns("col_rate").Index
        Dim int_col_qty As Integer = Me.dgv_detail.Columns("col_qty").Index
        Dim int_col_total As Integer = Me.dgv_detail.Columns("col_total").Index
        Dim str_return As String = ""
        ' The row total is recomputed from rate and quantity after every edit. If that fails,
        ' sub_calcul is skipped and the form totals keep their old values.
        str_return = m_varsys.fnc.f_dgv_sum_row(Me.dgv_detail, int_col_rate, int_col_qty, int_col_total)
        Select Case str_return
            Case "ok"
            Case Else
                m_varsys.msg.sub_msg_000("jrmfnc / f_dgv_sum_row", str_return, _
                                         m_varsys.gstr_appli)
                Exit Sub
        End Select

        sub_calcul()
        ' Mono (a host fault): the line typed stays the grid's last row until it is ended (bnds_mono), and here no other row can end it: m_bnd.sub_dgv_add_end,
        ' as the other add forms (ended by sub_bnds_end, the line was rebuilt under the cell a click on its own row had put in edit: the next click or key crashed in OnCellLeave).
        ' Its grid rebuilt raises no DataBindingComplete: the names are put again, or a language cell left blank would store 0.
        ' Ended meanwhile by a click on another row (dgv_detail_MouseDown), the grid is on Mono's new row, which is left as it is (ended, it showed 0 and the next click crashed in OnCellLeave).
        ' The line is the grid's row whose cell ended, not the source's current record: a new row's quantity clicked, Mono ends that cell on the line above once it has added the new line (which was ended untyped, the same crash).
        ' A quantity left untyped (the new row's clicked, then another of its cells) ends no line: it was stored all 0; the line is ended by a click elsewhere or Validate, or dropped untyped.
        ' A line stored before, its quantity changed, is left as it is (ended so, Tab went onto the new row, which added an empty line).
        m_bnd.sub_dgv_line_end(Me.dgv_detail, int_col_qty, Sub() dgv_detail_DataBindingComplete(Nothing, Nothing))

    End Sub

    Private Sub dgv_detail_costs_CellEndEdit(ByVal sender As Object, _
                                             ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
    Handles dgv_detail_costs.CellEndEdit
        If Me.dgv_detail_costs.CurrentRow.DataBoundItem Is Nothing Then Exit Sub ' Mono (a host fault): the grid ends the edit again once its list is refilled, on a row no longer bound

        ' col_key update
        Dim int_col_key As Integer

        ' lang_s
        int_col_key = Me.dgv_detail_costs.Columns("col_cst_lng_s_lst").Index
        If Me.dgv_detail_costs.CurrentCell.ColumnIndex = int_col_key Then
            ' A cleared combo stores 0, as in the detail grid.
            If IsNothing(Me.dgv_detail_costs.CurrentRow.Cells("col_cst_lng_s_lst").Value) Then
                Me.dgv_detail_costs.CurrentRow.Cells("col_cst_id_lng_s").Value = 0
            Else
                Me.dgv_detail_costs.CurrentRow.Cells("col_cst_id_lng_s").Value = _
                  fnc.f_dgv_cbx(Me.dgv_detail_costs.CurrentRow.Cells("col_cst_lng_s_lst"))
            End If
        End If

        ' lang_t
        int_col_key = Me.dgv_detail_costs.Columns("col_cst_lng_t_lst").Index
        If Me.dgv_detail_costs.CurrentCell.ColumnIndex = int_col_key Then
            If IsNothing(Me.dgv_detail_costs.CurrentRow.Cells("col_cst_lng_t_lst").Value) Then
                Me.dgv_detail_costs.CurrentRow.Cells("col_cst_id_lng_t").Value = 0
            Else
                Me.dgv_detail_costs.CurrentRow.Cells("col_cst_id_lng_t").Value = _
                  fnc.f_dgv_cbx(Me.dgv_detail_costs.CurrentRow.Cells("col_cst_lng_t_lst"))
            End If
        End If

        ' supp, cat
        If Me.dgv_detail_costs.CurrentCell.ColumnIndex = Me.dgv_detail_costs.Columns("col_cst_supp_lst").Index AndAlso Me.dgv_detail_costs.CurrentRow.Cells("col_cst_supp_lst").Value & "" <> "" Then
            Me.dgv_detail_costs.CurrentRow.Cells("col_cst_id_supp").Value = fnc.f_dgv_cbx(Me.dgv_detail_costs.CurrentRow.Cells("col_cst_supp_lst")) ' Mono (a host fault): a pick by keyboard raises no SelectionChangeCommitted
        End If
        If Me.dgv_detail_costs.CurrentCell.ColumnIndex = Me.dgv_detail_costs.Columns("col_cst_cat_lst").Index AndAlso Me.dgv_detail_costs.CurrentRow.Cells("col_cst_cat_lst").Value & "" <> "" Then
            Me.dgv_detail_costs.CurrentRow.Cells("col_cst_id_cat").Value = fnc.f_dgv_cbx(Me.dgv_detail_costs.CurrentRow.Cells("col_cst_cat_lst"))
        End If

        ' cst_total
        Dim int_col_rate As Integer = Me.dgv_detail_costs.Columns("col_cst_rate").Index
        Dim int_col_qty As Integer = Me.dgv_detail_costs.Columns("col_cst_qty").Index
        Dim int_col_total As Integer = Me.dgv_detail_costs.Columns("col_cst_total").Index
        Dim str_return As String = ""
        ' The cost total is recomputed the same way, and sub_calcul runs only on success.
        str_return = m_varsys.fnc.f_dgv_sum_row(Me.dgv_detail_costs, int_col_rate, int_col_qty, _
                                                int_col_total)
        Select Case str_return
            Case "ok"
            Case Else
                m_varsys.msg.sub_msg_000("jrmfnc / f_dgv_sum_row", str_return, _
                                         m_varsys.gstr_appli)
                Exit Sub
        End Select

        sub_calcul()
        m_bnd.sub_dgv_line_end(Me.dgv_detail_costs, int_col_qty, Sub() dgv_detail_costs_DataBindingComplete(Nothing, Nothing)) ' Mono (a host fault): as the detail grid

    End Sub

    Private Sub dgv_detail_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgv_detail.MouseDown, dgv_detail_costs.MouseDown
        ' Mono (a host fault): a line typed into the new row is ended before a click moves off it (m_bnd.sub_dgv_end); ended by Mono's own move, its grid was rebuilt inside that move, which crashed in OnCellLeave.
        ' Its grid rebuilt raises no DataBindingComplete: the names are put again.
        ' Mono (a host fault): its new row clicked into is a line; left with nothing typed (a click elsewhere, in either grid, or Validate), it is dropped, as Windows adds none (it was stored all 0).
        ' A click on the line's own row moves no row: it is left to Mono (ended there, the grid was rebuilt inside Mono's move, the same crash).
        ' The grid clicked takes the focus first: the other grid, left after its rebuild, crashed in OnLostFocus.
        If sender IsNot Nothing Then sender.Focus()
        For Each dgv As DataGridView In {dgv_detail, dgv_detail_costs}
            Dim drv As DataRowView = dgv.DataSource.Current
            If drv IsNot Nothing AndAlso drv.IsNew AndAlso Not (dgv Is sender AndAlso dgv.HitTest(e.X, e.Y).RowIndex = dgv.DataSource.Position) Then
                dgv.ReadOnly = True : m_bnd.sub_dgv_end(dgv) : m_bnd.f_dgv_drop_0(dgv, drv) : dgv.ReadOnly = False ' the other grid, rebuilt, began an edit and took the focus back (its half line's item blanked, the keys went to it): read only meanwhile, as m_bnd.sub_dgv_add_end
                dgv_detail_DataBindingComplete(Nothing, Nothing) : dgv_detail_costs_DataBindingComplete(Nothing, Nothing)
            End If
        Next
        If sender IsNot Nothing Then m_bnd.sub_dgv_first_cell(sender, e) : m_bnd.sub_dgv_click_cell(sender, e) ' a click on the new row edits the cell clicked
    End Sub

    Private Sub dgv_detail_EditingControlShowing(ByVal sender As Object, _
                                                 ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) _
    Handles dgv_detail.EditingControlShowing
        Dim cbx_cat As ComboBox
        Dim cbx_s As ComboBox
        Dim cbx_t As ComboBox

        ' The form's context menu is attached to every editing control, including text cells.
        e.Control.ContextMenuStrip = Me.cntm_mod
        If TypeOf e.Control Is TextBox Then e.Control.Text = sender.CurrentCell.Value & "" ' Mono (a host fault): it reads a cell left unchanged back from its shown text (1 000.00), as no number

        Select Case Me.dgv_detail.Columns(Me.dgv_detail.CurrentCell.ColumnIndex).Name
            Case "col_cat_lst"
                cbx_cat = CType(e.Control, ComboBox)
                ' The grid reuses the same editing ComboBox across cells, so the handler is
                ' removed before it is added again. Without that, each edit would attach it once
                ' more and the handler would fire repeatedly.
                RemoveHandler cbx_cat.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                AddHandler cbx_cat.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                ' Setting SelectedIndex on an empty list would throw, so an empty list is left
                ' alone.
                If cbx_cat.Items.Count > 0 Then
                    ' A new row starts on the first item. An existing row with no value is set to
                    ' 0, otherwise to its current value.
                    If Me.dgv_detail.CurrentRow.IsNewRow Then
                        cbx_cat.SelectedIndex = 0
                    Else
                        If Me.dgv_detail.CurrentRow.Cells("col_cat_lst").Value Is Nothing Then
                            cbx_cat.SelectedValue = 0
                        Else
                            cbx_cat.SelectedValue = fnc.f_dgv_cbx(Me.dgv_detail.CurrentRow.Cells("col_cat_lst"))
                        End If
                    End If
                End If
            Case "col_lng_s_lst"
                cbx_s = CType(e.Control, ComboBox)
                RemoveHandler cbx_s.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                AddHandler cbx_s.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                If cbx_s.Items.Count > 0 Then
                    If Me.dgv_detail.CurrentRow.IsNewRow Then
                        cbx_s.SelectedIndex = 0
                    Else
                        If Me.dgv_detail.CurrentRow.Cells("col_lng_s_lst").Value Is Nothing Then
                            cbx_s.SelectedValue = 0
                        Else
                            cbx_s.SelectedValue = fnc.f_dgv_cbx(Me.dgv_detail.CurrentRow.Cells("col_lng_s_lst"))
                        End If
                    End If
                End If
            Case "col_lng_t_lst"
                cbx_t = CType(e.Control, ComboBox)
                RemoveHandler cbx_t.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                AddHandler cbx_t.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                If cbx_t.Items.Count > 0 Then
                    If Me.dgv_detail.CurrentRow.IsNewRow Then
                        cbx_t.SelectedIndex = 0
                    Else
                        If Me.dgv_detail.CurrentRow.Cells("col_lng_t_lst").Value Is Nothing Then
                            cbx_t.SelectedValue = 0
                        Else
                            cbx_t.SelectedValue = fnc.f_dgv_cbx(Me.dgv_detail.CurrentRow.Cells("col_lng_t_lst"))
                        End If
                    End If
                End If
        End Select
    End Sub

#End Region

End Class
