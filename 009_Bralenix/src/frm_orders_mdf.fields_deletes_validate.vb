Imports System.Windows.Forms
Imports System.Data

Partial Public Class frm_orders_mdf
    Inherits frm_01_mod

    ' M000
    ' *************************************************************
    ' [ vignette adr )
    ' *************************************************************
    Private Sub pct_addr_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_addr_left.Click
        ' MovePrevious does nothing at the first address; the label and hidden id are refreshed
        ' either way.
        m_bnd.bnds_addr.MovePrevious()
        lbl_addr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_addr)
        ' Copies the id of the address now current into the cached label.
        h_lbl_id_addr.Text = h_id_addr.Text

    End Sub
    Private Sub pct_addr_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_addr_right.Click
        ' MoveNext does nothing at the last address.
        m_bnd.bnds_addr.MoveNext()
        lbl_addr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_addr)
        h_lbl_id_addr.Text = h_id_addr.Text

    End Sub

    ' *************************************************************
    ' [ vignette faddr )
    ' *************************************************************
    Private Sub pct_faddr_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_faddr_left.Click
        m_bnd.bnds_faddr.MovePrevious()
        lbl_faddr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_faddr)
        h_lbl_id_faddr.Text = h_id_faddr.Text

    End Sub
    Private Sub pct_faddr_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_faddr_right.Click

        m_bnd.bnds_faddr.MoveNext()
        lbl_faddr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_faddr)
        h_lbl_id_faddr.Text = h_id_faddr.Text

    End Sub

    ' *************************************************************
    ' TAB 1 : 
    ' *************************************************************
    Private Sub rb_regular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_regular.Click

        If rb_regular.Checked = True Then

            ' Only customers with cust_reg 'y' stay in the list.
            m_bnd.bnds_cust_listing.Filter = "[cust_reg] = 'y'"

            ' if there is no regular customer
            If m_bnd.bnds_cust_listing.Count < 1 Then
                m_varsys.msg.sub_msg_300(m_varsys.gstr_appli)
                ' Setting Checked from code does not raise the other button's Click handler, so
                ' its filter is not applied by this line.
                rb_occas.Checked = True
                bt_cancel.PerformClick()
            End If
        End If

    End Sub
    Private Sub rb_occas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_occas.Click

        If rb_occas.Checked = True Then

            m_bnd.bnds_cust_listing.Filter = "[cust_reg] = 'n'"

            ' if there is no occasional customer
            If m_bnd.bnds_cust_listing.Count < 1 Then
                m_varsys.msg.sub_msg_300(m_varsys.gstr_appli)
                rb_regular.Checked = True
                bt_cancel.PerformClick()
            End If
        End If

    End Sub
    Private Sub chk_faddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_faddr.Click

        Select Case chk_faddr.Checked
            ' The cached flag stores the check state as "y" or "n" for sub_chk_faddr.
            Case Is = False : h_lbl_ord_faddr.Text = "n"
            Case Is = True : h_lbl_ord_faddr.Text = "y"
        End Select

        Call sub_chk_faddr()

    End Sub
    Private Sub chk_contacts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_contacts.Click

        ' With no contacts, the box is forced off and the contact id reset to "0", so no contact
        ' is stored.
        If lst_contacts.Items.Count < 1 Then
            m_varsys.msg.sub_msg_300(m_varsys.gstr_appli)
            h_lbl_id_cont.Text = "0"
            chk_contacts.Checked = False
            lst_contacts.Visible = False
            dgv_contacts.Visible = False
        Else
            Select Case chk_contacts.Checked
                Case Is = False
                    lst_contacts.Visible = False
                    dgv_contacts.Visible = False
                    h_lbl_id_cont.Text = "0"
                Case Is = True
                    lst_contacts.Visible = True
                    dgv_contacts.Visible = True
                    ' CInt needs a numeric label; "0" is the value written whenever the contact
                    ' box is turned off.
                    lst_contacts.SelectedValue = CInt(h_lbl_id_cont.Text)
                    lst_contacts.Select()
            End Select
        End If

    End Sub

#Region " TXT 1 "
    ' *************************************************************
    ' * TXT_1 number
    Friend Overrides Sub txt_1_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.txt_1_Leave(sender, e)

        ' causes validation for cancel button
        txt_1.CausesValidation = True

    End Sub
    Friend Overrides Sub txt_1_Validated(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.txt_1_Validated(sender, e)

        Dim vint_lstrw As Integer
        Dim vstr_year As String
        Dim vint_id As Integer, vstr_ord_nb As String
        Dim vint_nb As Integer

        Try
            ' if the field is empty
            If Trim(txt_1.Text) = String.Empty Then
                m_varsys.msg.sub_msg_011(m_varsys.gstr_appli)
                txt_1.Focus()
                txt_1.Text = str_ord_nb
                Exit Sub
            End If

            ' if the field is to short 
            If txt_1.Text.Length < 3 Then
                m_varsys.msg.sub_msg_013("3", m_varsys.gstr_appli)
                txt_1.Focus()
                txt_1.Text = str_ord_nb
                Exit Sub
            End If

            ' if the last characters are not a number or if they are not - +
            vstr_year = txt_1.Text.Substring(txt_1.Text.Length - 3)

            If (vstr_year.Contains("-") = True) OrElse _
            (vstr_year.Contains("+") = True) OrElse _
            (vstr_year.Contains("/") = True) OrElse _
            (vstr_year.Contains("*") = True) Then
                vstr_year = "AAA"
            End If

            If Integer.TryParse(vstr_year, Globalization.NumberStyles.None, Globalization.CultureInfo.InvariantCulture, vint_nb) = False Then
                m_varsys.msg.sub_msg_014(m_varsys.gstr_appli)
                txt_1.Focus()
                txt_1.Text = str_ord_nb
                Exit Sub
            End If

            ' if the number didn't change
            If Trim(txt_1.Text) = str_ord_nb Then
                txt_date.Focus()
                Exit Sub
            End If

            ' search if it exists 
            m_bnd.bnds_ord_lst.Filter = ""
            vstr_ord_nb = Trim(txt_1.Text)
            vint_id = m_bnd.bnds_ord_lst.Find("ord_nb", vstr_ord_nb)

            If vint_id <> -1 Then
                vint_lstrw = m_varsys.msg.f_msg_016(m_varsys.gstr_appli)
                ' On No the old number is put back,
                ' on any other answer the duplicate number is kept.
                If vint_lstrw = vbNo Then
                    ' number allready exists : putting the old one in the txt_box
                    txt_1.Text = str_ord_nb
                    txt_date.Focus()
                    Exit Sub
                Else
                    txt_date.Focus()
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_orders_mdf / txt_1_validated", _
            Err.Description, m_varsys.gstr_appli)
            txt_1.Text = str_ord_nb
        End Try

    End Sub
#End Region

#Region " DATES "
    ' *************************************************************
    ' Date_1 : date
    Private Sub txt_date_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_date.Leave

        Dim vstr_datechk As String

        vstr_datechk = m_varsys.fnc.f_date_check(txt_date)
        ' f_date_check returns "ok", "exit", or an error text that is shown unchanged in the error
        ' message.
        Select Case vstr_datechk
            Case Is = "ok"

                ' changes the year label 
                If IsDate(txt_date.Text) Then h_lbl_ord_year.Text = Year(txt_date.Text) ' an empty date passes the check too

            Case Is = "exit"

                ' the user quitted the date on purpose
                ' We put it to the actual date
                m_varsys.msg.sub_msg_010(m_varsys.gstr_appli)

                ' changes the year label 
                h_lbl_ord_year.Text = Year(Now)

            Case Else
                m_varsys.msg.sub_msg_000("jrmfnc / sub_date_check", vstr_datechk, m_varsys.gstr_appli)

        End Select

    End Sub
    ' *************************************************************
    ' Date_2 : due date -> nothing happens on leave
    Private Sub txt_due_date_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_due_date.Leave

        Dim vstr_datechk As String

        ' An empty due date is allowed and skips the check.
        If Trim(txt_due_date.Text) = String.Empty Then Exit Sub

        vstr_datechk = m_varsys.fnc.f_date_check(txt_due_date)
        Select Case vstr_datechk
            Case Is = "ok"
            Case Is = "exit"

                ' the user quitted the date on purpose
                m_varsys.msg.sub_msg_010(m_varsys.gstr_appli)

            Case Else
                m_varsys.msg.sub_msg_000("jrmfnc / sub_date_check", vstr_datechk, m_varsys.gstr_appli)
        End Select

    End Sub
    ' *************************************************************
    ' Date_3 : done_date
    Private Sub txt_done_date_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_done_date.Leave

        Dim vstr_datechk As String

        ' The filter flag is set before the empty-date exit, so clearing the done date resets it
        ' to "n"; any text sets it to "d", even before that text is checked as a date.
        If Trim(txt_done_date.Text) = String.Empty Then
            h_lbl_flt.Text = "n"
        Else
            h_lbl_flt.Text = "d"
        End If

        If Trim(txt_done_date.Text) = String.Empty Then Exit Sub

        vstr_datechk = m_varsys.fnc.f_date_check(txt_done_date)
        Select Case vstr_datechk
            Case Is = "ok"
            Case Is = "exit"

                ' the user quitted the date on purpose
                m_varsys.msg.sub_msg_010(m_varsys.gstr_appli)

            Case Else
                m_varsys.msg.sub_msg_000("jrmfnc / sub_date_check", vstr_datechk, m_varsys.gstr_appli)
        End Select

    End Sub
#End Region

    ' *************************************************************
    ' margin value : if it's negative display in red
    Private Sub txt_margin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_margin.TextChanged

        ' Partial input such as "-" is not numeric; the early exit keeps CDbl from throwing while
        ' typing.
        If IsNumeric(txt_margin.Text) = False Then Exit Sub

        If CDbl(txt_margin.Text) < 0 Then
            txt_margin.ForeColor = Color.Red
            txt_margin.BackColor = m_varsys.dsgn.clr_txt_bg
        Else
            txt_margin.ForeColor = m_varsys.dsgn.clr_txt_margin
        End If

    End Sub

    ' * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * *
    ' Go to tab_2 : estimates
    Friend Overrides Sub tbp_02_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.tbp_02_Enter(sender, e)

        ' a customer MUST be selected
        If lst_customers.Text = "" Then
            tbc_1.SelectedTab = tbp_01
            lst_customers.Select()
        End If

        ' removing selected lines
        dgv_detail.ClearSelection()
        dgv_detail_costs.ClearSelection()

    End Sub

    ' go to tab 3 -> a customer MUST be selected
    Friend Overrides Sub tbp_03_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.tbp_03_Enter(sender, e)

        ' The same customer rule applies on tab 3.
        If lst_customers.Text = "" Then
            tbc_1.SelectedTab = tbp_01
            lst_customers.Select()
            Exit Sub
        End If

    End Sub


    ' * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * *
    ' to create a new customer
    Private Sub bt_customer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_customer.Click

        Call m_functions.sub_open_modal(frm_customers_add)

    End Sub

    ' * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * *
    ' DELETE ESTIMATES
    ' - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -
    Private Sub bt_dlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_dlt.Click

        Dim vrows_dtl As DataGridViewRow
        Dim vint_rw As Integer
        Dim vstr_id_est As String
        Dim vint_count As Integer
        Dim vint_nb As Integer

        ' checks if dgv_detail is empty
        If dgv_detail.Rows.Count = 0 Then Exit Sub

        vint_count = 0
        For Each vrows_dtl In dgv_detail.Rows
            ' A ticked check box (TrueValue 1; Mono, a host fault: it holds True) marks a line chosen for deletion.
            If vrows_dtl.Cells("col_sel").Value = True Then
                vint_count = vint_count + 1
            End If
        Next

        ' checks if there is any checked box
        If vint_count < 1 Then
            m_varsys.msg.sub_msg_012(m_varsys.gstr_appli)
            Exit Sub
        End If

        ' checks for dependencies, on each ticked line
        ' there are dependencies
        For Each vrows_dtl In dgv_detail.Rows
            If vrows_dtl.Cells("col_sel").Value = True Then
                vstr_id_est = vrows_dtl.Cells("col_id_est").Value.ToString
                m_bnd.bnds_est.Filter = "[id_est] = '" & vstr_id_est & "'"
                vint_nb = m_bnd.bnds_est.Count

                If vint_nb > 0 Then
                    m_varsys.msg.sub_msg_320(CStr(vint_nb), "0", "0", "0", m_varsys.gstr_appli)
                    Exit Sub
                End If
            End If
        Next

        ' asks for confirmation to delete all lines
        vint_rw = m_varsys.msg.f_msg_210(m_varsys.gstr_appli)
        ' On No, every check mark is cleared and nothing is deleted; any other answer removes the
        ' checked lines and recalculates.
        If vint_rw = vbNo Then
            For Each vrows_dtl In dgv_detail.Rows
                vrows_dtl.Cells("col_sel").Value = 0
            Next

        Else
            ' asks for confirmation to delete selected lines

            ' select lines to be deleted
            Try
                ' deleting
                m_bnd.sub_dgv_dlt_sel(dgv_detail, "col_sel")
                dgv_detail_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): the grid rebuilt raises no DataBindingComplete, so the names are put again

            Catch ex As Exception
                m_varsys.msg.sub_msg_000("frm_orders_mdf / bt_dlt", Err.Description, m_varsys.gstr_appli)
                Exit Sub
            End Try

            ' recalcul
            Call sub_calcul()
        End If

    End Sub

    ' * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * *
    ' DELETE COSTS
    ' - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -
    Private Sub bt_dlt_cst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_dlt_cst.Click

        Dim vrows_dtl_cst As DataGridViewRow
        Dim vint_rw As Integer
        Dim vint_count As Integer

        ' checks if dgv_detail_costs is empty
        If dgv_detail_costs.Rows.Count = 0 Then Exit Sub

        vint_count = 0
        For Each vrows_dtl_cst In dgv_detail_costs.Rows
            If vrows_dtl_cst.Cells("col_cst_sel").Value = True Then
                vint_count = vint_count + 1
            End If
        Next

        ' checks if there is any checked box
        If vint_count < 1 Then
            ' With no cost line checked, a message is shown and nothing is deleted.
            m_varsys.msg.sub_msg_012(m_varsys.gstr_appli)
            Exit Sub
        End If

        ' checks for dependencies, on each ticked line
        For Each vrows_dtl_cst In dgv_detail_costs.Rows
            If vrows_dtl_cst.Cells("col_cst_sel").Value = True AndAlso vrows_dtl_cst.Cells("col_cst_id_prch").Value > 0 Then
                m_varsys.msg.sub_msg_324(m_varsys.gstr_appli)
                Exit Sub
            End If
        Next

        ' asks for confirmation to delete all lines
        vint_rw = m_varsys.msg.f_msg_210(m_varsys.gstr_appli)
        ' On No, check marks are cleared and no cost line is removed.
        If vint_rw = vbNo Then
            For Each vrows_dtl_cst In dgv_detail_costs.Rows
                vrows_dtl_cst.Cells("col_cst_sel").Value = 0
            Next

        Else
            ' asks for confirmation to delete selected lines

            ' select lines to be deleted
            Try
                ' deleting
                m_bnd.sub_dgv_dlt_sel(dgv_detail_costs, "col_cst_sel")
                dgv_detail_costs_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): as the detail grid

            Catch ex As Exception
                m_varsys.msg.sub_msg_000("frm_orders_mdf / bt_dlt_cst", Err.Description, m_varsys.gstr_appli)
                Exit Sub
            End Try

            ' recalcul
            Call sub_calcul()
        End If

    End Sub

    ' * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * *
    ' OPTION BUTTON -> select better suppliers
    Friend Overrides Sub bt_option_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        MyBase.bt_option_Click(sender, e)
        Call m_functions.sub_open_modal(frm_suppliers_sel)

    End Sub

    ' * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * *
    ' CANCEL BUTTON
    Private Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cancel.Click

        ' Mono (a host fault): a grid rebuilt by the refill moves its current cell onto its new row, which adds an empty line all its rows then show (totals 0.00, and Validate stored them).
        ' A row half typed is cancelled (m_bnd.sub_dgv_cancel) before its grid's new row is taken away: after, the grid dropped a stored line (Validate stored the costs without it).
        For Each dgv As DataGridView In {dgv_detail, dgv_detail_costs} : m_bnd.sub_dgv_cancel(dgv) : dgv.AllowUserToAddRows = False : Next
        Call sub_cancel()
        dgv_detail.AllowUserToAddRows = True : dgv_detail_costs.AllowUserToAddRows = True
        dgv_detail_DataBindingComplete(Nothing, Nothing) : dgv_detail_costs_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): no DataBindingComplete once its lists are refilled, so the names are put again

    End Sub

    ' * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * *
    ' VALIDATE BUTTON
    Private Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_validate.Click

        Dim vstr_year As String

        Dim n_tbl_dtl As ds_frm.tbl_dtlDataTable
        Dim n_dtl As ds_frm.tbl_dtlRow

        Dim n_tbl_dtl_cst As ds_frm.tbl_dtl_cstDataTable
        Dim n_dtl_cst As ds_frm.tbl_dtl_cstRow

        Dim vstr_chk As String

        ' saving the year in cached field 
        vstr_year = h_lbl_ord_year.Text

        ' setting default value (=the one in the cache) 
        ' for a new record
        If h_lbl_id.Text = "" Then
            h_lbl_id.Text = str_id_ord
        End If

        ' Cleaning the screen
        frm_orders.lst_listing.Visible = False
        frm_orders.lst_year.Visible = False

        ' saving changes : TABLE ORDER
        ' checks record again before saving
        Try
            vstr_chk = m_records.f_ord_mdf

            ' When the order record fails its check, the listing is restored and the edit is
            ' cancelled before anything is saved.
            If vstr_chk = "error" Then
                frm_orders.lst_listing.Visible = True
                frm_orders.lst_year.Visible = True
                bt_cancel.PerformClick()
                Exit Sub
            End If

            ' Mono (a host fault): a grid's new row entered and left untyped by this click is a line; it is dropped as a click in a grid does (it was stored all 0).
            dgv_MouseDown(Nothing, Nothing)
            ' Mono (a host fault): EndEdit takes no value that code set into a bound box; taken before the grids rebuilt below recount them.
            txt_totalht.DataBindings("Text").WriteValue() : txt_costs.DataBindings("Text").WriteValue()
            ' Mono (a host fault): a grid rebuilt by the save moves its current cell onto its new row, which adds an empty line.
            dgv_detail.AllowUserToAddRows = False : dgv_detail_costs.AllowUserToAddRows = False
            ' deleting uneeded lines - for details
            m_bnd.bnds_dtl.EndEdit()
            m_bnd.adpt_dtl.Update(m_bnd.ds.tbl_dtl)
            m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl)

            ' deleting uneeded lines - for costs
            m_bnd.bnds_dtl_cst.EndEdit()
            m_bnd.adpt_dtl_cst.Update(m_bnd.ds.tbl_dtl_cst)
            m_bnd.adpt_dtl_cst.Fill(m_bnd.ds.tbl_dtl_cst)

            ' Order
            m_bnd.bnds_ord.EndEdit()
            ' The order row is saved only after its detail and cost lines have been written.
            m_records.sub_ord_updt()


            ' saving CORRECT NUMBER of records only for order & details
            m_records.sub_sts_updt()

            ' 28/04
            '  DELETING manually instead of using the delete procedure 
            ' STEP 1 : deletes the empty ones from the tbl_dtl
            n_tbl_dtl = m_bnd.adpt_dtl.GetData
            ' GetData returns a fresh copy of the table, so its rows are Unchanged and Delete only
            ' marks them; the rows stay in the collection and this loop can keep enumerating.
            For Each n_dtl In n_tbl_dtl.Rows
                ' A line counts as empty only when all five ids are 0; a line with any one id set
                ' is kept.
                If n_dtl.id_ord = 0 And _
                n_dtl.id_est = 0 And _
                n_dtl.id_cat = 0 And _
                n_dtl.id_lng_s = 0 And _
                n_dtl.id_lng_t = 0 _
                Then
                    n_dtl.Delete()
                End If
            Next
            ' saving tbl_dtl modification
            m_bnd.bnds_dtl.EndEdit()
            m_bnd.adpt_dtl.Update(n_tbl_dtl)
            m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl)

            ' STEP 2 : deletes the empty ones from the tbl_dtl_cst
            n_tbl_dtl_cst = m_bnd.adpt_dtl_cst.GetData
            For Each n_dtl_cst In n_tbl_dtl_cst.Rows
                If n_dtl_cst.id_ord = 0 And _
                n_dtl_cst.id_prch = 0 And _
                n_dtl_cst.id_supp = 0 And _
                n_dtl_cst.id_cat = 0 And _
                n_dtl_cst.id_lng_s = 0 And _
                n_dtl_cst.id_lng_t = 0 _
                Then
                    n_dtl_cst.Delete()
                End If
            Next
            ' saving tbl_dtl_cst modification
            m_bnd.bnds_dtl_cst.EndEdit()
            m_bnd.adpt_dtl_cst.Update(n_tbl_dtl_cst)
            m_bnd.adpt_dtl_cst.Fill(m_bnd.ds.tbl_dtl_cst)
            ' 28/04

        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_orders_mdf / bt_validate", _
            Err.Description, m_varsys.gstr_appli)
            ' On any error during the save, the edit is cancelled and the form stays open.
            frm_orders.lst_listing.Visible = True
            frm_orders.lst_year.Visible = True
            bt_cancel.PerformClick()
            Exit Sub
        End Try

        ' RETURN to the previewing page
        frm_orders.lst_year.Text = vstr_year
        ' Selecting index 0 requires lst_listing to hold at least one entry after the save.
        frm_orders.lst_listing.SetSelected(0, True)
        frm_orders.sub_flt() ' Mono (a host fault): its grids raise no DataBindingComplete once their lists are refilled, so the names are put again
        frm_orders.sub_no_records(False)

        frm_orders.sub_calcul()
        frm_orders.tbc_1.SelectTab(0)

        frm_orders.lst_year.Visible = True
        frm_orders.lst_listing.Visible = True

        Call Me.Close()
        m_bnd.bnds_ord.CancelEdit() ' Mono (a host fault): its Close validates every box, which leaves the order saved in edit with the totals its refilled grids recounted without rows

    End Sub

    ' * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * *
    ' DATA GRID VIEW : BINDING COMPLETE : sets the category and language boxes
    Private Sub dgv_detail_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_detail.DataBindingComplete

        Dim vrows As DataGridViewRow

        For Each vrows In dgv_detail.Rows
            If vrows.IsNewRow Then Continue For ' Mono (a host fault): a value put into the grid's new row, entered by Tab from the line above, added a line (as in the add forms)
            ' categorie
            If vrows.Cells("col_id_cat").Value >= 0 Then
                vrows.Cells("col_cat_lst").Value = fnc.f_dgv_cbx(vrows.Cells("col_cat_lst"), vrows.Cells("col_id_cat").Value)
            End If

            ' language source
            If vrows.Cells("col_id_lng_s").Value >= 0 Then
                vrows.Cells("col_lng_s_lst").Value = fnc.f_dgv_cbx(vrows.Cells("col_lng_s_lst"), vrows.Cells("col_id_lng_s").Value)
            End If

            ' language target
            If vrows.Cells("col_id_lng_t").Value >= 0 Then
                vrows.Cells("col_lng_t_lst").Value = fnc.f_dgv_cbx(vrows.Cells("col_lng_t_lst"), vrows.Cells("col_id_lng_t").Value)
            End If

        Next


    End Sub

    ' DATA GRID VIEW : BINDING COMPLETE : sets the supplier, category and language boxes
    Private Sub dgv_detail_costs_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_detail_costs.DataBindingComplete

        Dim vrowc As DataGridViewRow

        For Each vrowc In dgv_detail_costs.Rows
            If vrowc.IsNewRow Then Continue For ' Mono (a host fault): as the detail grid

            ' supplier
            If vrowc.Cells("col_cst_id_supp").Value >= 0 Then
                vrowc.Cells("col_cst_supp_lst").Value = fnc.f_dgv_cbx(vrowc.Cells("col_cst_supp_lst"), vrowc.Cells("col_cst_id_supp").Value)
            End If

            ' category
            If vrowc.Cells("col_cst_id_cat").Value >= 0 Then
                vrowc.Cells("col_cst_cat_lst").Value = fnc.f_dgv_cbx(vrowc.Cells("col_cst_cat_lst"), vrowc.Cells("col_cst_id_cat").Value)
            End If

            ' language source
            If vrowc.Cells("col_cst_id_lng_s").Value >= 0 Then
                vrowc.Cells("col_cst_lng_s_lst").Value = fnc.f_dgv_cbx(vrowc.Cells("col_cst_lng_s_lst"), vrowc.Cells("col_cst_id_lng_s").Value)
            End If

            ' language target
            If vrowc.Cells("col_cst_id_lng_t").Value >= 0 Then
                vrowc.Cells("col_cst_lng_t_lst").Value = fnc.f_dgv_cbx(vrowc.Cells("col_cst_lng_t_lst"), vrowc.Cells("col_cst_id_lng_t").Value)
            End If

        Next

    End Sub

    ' 15/03/2012
    ' data grid view : tab to next cell
    Private Sub dgv_detail_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_detail.CellEnter

        Dim vstr_col As String

        ' The cell name is taken from the current cell, not from the event arguments.
        vstr_col = dgv_detail.Columns(dgv_detail.CurrentCell.ColumnIndex).Name


        Select Case vstr_col
            Case Is = "col_total", "col_id_dtl", "col_id_ord", "col_id_inv" _
            , "col_id_est", "col_id_cat", "col_id_lng_s", "col_id_lng_t"
                ' Totals and id columns are skipped, so keyboard entry moves only through editable
                ' columns: onto the next line's first cell, past its tick (Mono, a host fault: m_bnd.sub_dgv_skip).
                m_bnd.sub_dgv_skip(dgv_detail, "col_cat_lst", Sub() dgv_MouseDown(Nothing, Nothing))
        End Select

    End Sub

End Class
