' Drives the estimates screen: the user picks a year, steps through its estimates and sees each
' one's detail lines, total and print profile. It can also turn the shown estimate into an order,
' delete it, or print or preview it. Most handlers share the hidden labels h_lbl_id,
' h_lbl_id_cust, h_lbl_id_ord and h_lbl_id_prs, and sub_flt filters the bound sources in m_bnd
' from them. So a new selection must first copy the listing's value into h_lbl_id
' (lst_listing_SelectedValueChanged) and only then call sub_flt. Whenever a change leaves no
' estimates, sub_no_records(True) empties and locks the screen.
Imports Microsoft.Reporting.WinForms
Public Class frm_estimates
    Inherits frm_01_frm

    Private Sub frm_estimates_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The year chosen in lst_year is kept in the shared gstr_year while the form is open, so
        ' closing the form resets it to the current year for the other screens.
        m_varsys.gstr_year = Year(Now())
    End Sub

    Friend Overrides Sub frm_01_frm_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_frm_Load(sender, e)
        ' The option menu entry carries the order caption, because bt_option turns the shown
        ' estimate into an order.
        cntm_frm_option.Text = "=> " & m_varsys.lng.str_order
        cntm_frm_option.Visible = True
        ' customization form
        m_fonts.sub_fonts_estimates()
        m_colors.sub_clr_estimates()
        m_design.sub_dsgn_estimates()
        ' call the start routine
        sub_start()
        rpv.RefreshReport()
        ' An empty estimates table locks the screen; otherwise the first listed estimate is
        ' selected and its id is copied into h_lbl_id, which sub_flt reads in the Shown handler.
        If m_bnd.ds.tbl_est.Rows.Count = 0 Then
            sub_no_records(True)
        Else
            sub_no_records(False)
            lst_listing.SelectedIndex = 0
            h_lbl_id.Text = lst_listing.SelectedValue.ToString
        End If
        ' Selecting the first year runs lst_year_SelectedValueChanged, which applies that year's
        ' filter to both estimate sources.
        If lst_year.Items.Count > 0 Then lst_year.SelectedIndex = 0
    End Sub

    Friend Overrides Sub frm_01_frm_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_frm_Shown(sender, e)
        ' gstr_error is set to "error" during start-up when it fails; it is cleared here so the
        ' next form opened does not see it, and the start form is opened instead.
        If m_varsys.gstr_error = "error" Then
            ' if an error occurred during the start, then close this form
            m_varsys.gstr_error = ""
            m_functions.sub_open_frm(My.Forms.frm_start)
        End If
        ' sub_flt filters detail, orders and estimate by h_lbl_id, which Load has already set; it
        ' must run before the profile is restored below.
        Call sub_flt()
        h_lbl_id_prs.DataBindings("Text").ReadValue() ' (after sub_flt) its profile list, its filter cleared, put back its entry, the estimate's shown before the screen closed, into h_lbl_id_prs: the listed estimate's own is read again
        'display the corresponding profil
        If IsNumeric(h_lbl_id_prs.Text) Then lst_profil.SelectedValue = CInt(h_lbl_id_prs.Text)
        WindowState = FormWindowState.Maximized
    End Sub
    ''' <summary>
    ''' The arrow keys move the position of bnds_est_listing rather than the list box itself, so
    ''' both go through the same position change as the arrow pictures.
    ''' </summary>
    Private Sub frm_estimates_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Up Then m_bnd.bnds_est_listing.MovePrevious()
        If e.KeyCode = Keys.Down Then m_bnd.bnds_est_listing.MoveNext()
    End Sub

    Private Sub frm_estimates_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        ' A positive Delta (wheel turned up) steps back one estimate; zero or a negative Delta
        ' steps forward.
        If e.Delta > 0 Then
            m_bnd.bnds_est_listing.MovePrevious()
        Else
            m_bnd.bnds_est_listing.MoveNext()
        End If
    End Sub

    Friend Overrides Sub lst_listing_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.lst_listing_MouseWheel(sender, e)
        If e.Delta > 0 Then
            m_bnd.bnds_est_listing.MovePrevious()
        Else
            m_bnd.bnds_est_listing.MoveNext()
        End If
    End Sub

    ''' <summary>
    ''' Runs once the report viewer has rendered the report that bt_print loaded. It opens the print
    ''' dialog, then empties the viewer's data sources and resets it, so the next print starts from
    ''' a clean viewer, and restores the cursor bt_print set.
    ''' </summary>
    Private Sub rpv_RenderingComplete(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rpv.RenderingComplete
        rpv.PrintDialog()
        If True Then
            rpv.LocalReport.DataSources.Clear()
            rpv.Reset()
            Cursor.Current = Cursors.Default
        End If
    End Sub

    Friend Overrides Sub lst_year_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.lst_year_SelectedValueChanged(sender, e)
        ' With no year rows there is nothing to filter by, so the estimate filters are left as
        ' they are.
        If m_bnd.ds_list.tbl_est_year.Rows.Count >= 1 Then
            m_varsys.gstr_year = lst_year.Text
            ' filter estimates
            m_bnd.bnds_est_listing.Filter = "[est_year] = '" & m_varsys.gstr_year & "'"
            m_bnd.bnds_est.Filter = "[est_year] = '" & m_varsys.gstr_year & "'"
            'counter
            lbl_counter.Text = lst_listing.Items.Count.ToString
            ' Selecting item 0 raises the selection events, which run sub_flt for that estimate; an item 0 already selected raises none (the page
            ' stayed on the year's first estimate, Print and Modify on another, total unformatted): the screen's id is the listing's, as after Modify.
            If lst_listing.Items.Count > 0 Then lst_listing.SetSelected(0, True) : lst_listing_SelectedValueChanged(Nothing, Nothing) : sub_flt()
            lst_listing.Focus()
        End If
    End Sub
    
    ''' <summary>
    ''' h_lbl_id is the single place the rest of the form reads the current estimate id from:
    ''' sub_flt, bt_option, bt_delete and bt_print all take it from there.
    ''' </summary>
    Friend Overrides Sub lst_listing_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.lst_listing_SelectedValueChanged(sender, e)
        ' assign always the id to the "helper" label 
        If Not IsNothing(lst_listing.SelectedValue) _
        Or Not lst_listing.SelectedValue <= 0 Then
            h_lbl_id.Text = lst_listing.SelectedValue.ToString
        End If
    End Sub
    
    Friend Overrides Sub lst_listing_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.lst_listing_SelectedIndexChanged(sender, e)
        If lst_listing.SelectedIndex >= 0 _
        Or Not IsNothing(lst_listing.SelectedIndex) Then
            ' Called before sub_flt so that the filters use the id of the item just selected, not
            ' the previous one.
            lst_listing_SelectedValueChanged(sender, e) ' Mono raises SelectedValueChanged only after this: the id first
            Call sub_flt()
            ' sub_flt has just replaced any non-numeric h_lbl_id_prs text with "0", so CInt here
            ' gets a number and the combo shows the estimate's profile.
            If Not h_lbl_id_prs.Text = "" Then
                lst_profil.SelectedValue = CInt(h_lbl_id_prs.Text)
            End If
        End If
    End Sub

    Private Sub lst_lng_print_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_lng_print.SelectedValueChanged
        ' The chosen print language is handed over in gstr_pass_3 to the forms opened afterwards.
        m_varsys.gstr_pass_3 = lst_lng_print.SelectedValue
        bt_view.Focus()
    End Sub

    Private Sub lst_profil_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_profil.SelectedValueChanged
        ' h_lbl_id_prs is the profile id that bt_print passes to m_rpts.sub_rpt_est; a non-numeric
        ' value leaves the previous id in place.
        If IsNumeric(lst_profil.SelectedValue) Then h_lbl_id_prs.Text = lst_profil.SelectedValue.ToString
        bt_view.Focus()
        m_bnd.bnds_prs.Filter = ""
    End Sub

    Private Sub txt_date_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_date.TextChanged
        ' Any text that parses as a date is rewritten as a short date; the rewrite raises
        ' TextChanged again, but the second pass produces the same string, so it stops there. Text
        ' that is not a date, including the empty text sub_no_records writes, is left alone.
        If IsDate(txt_date.Text) Then txt_date.Text = CDate(txt_date.Text).ToShortDateString
    End Sub

    Friend Overrides Sub pct_left_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.pct_left_Click(sender, e)
        m_bnd.bnds_est_listing.MovePrevious()
    End Sub
   
    Friend Overrides Sub pct_right_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.pct_right_Click(sender, e)
        m_bnd.bnds_est_listing.MoveNext()
    End Sub

    Private Sub bt_info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_info.Click
        ' The customer id is handed over in gstr_pass_1 before the customer form opens as a modal
        ' dialog.
        m_varsys.gstr_pass_1 = h_lbl_id_cust.Text
        m_functions.sub_open_modal(My.Forms.frm_customers_cst)
    End Sub

    Private Sub rb_language_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_language_1.Click

    End Sub

    Private Sub rb_language_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_language_2.Click

    End Sub

    Friend Overrides Sub bt_option_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Turns the shown estimate into an order in four stages, each saved before the next: an
        ' optional new customer, the order row, linking the estimate's free detail lines to that
        ' order, and marking the estimate. Any failure shows message 000 with the stage name,
        ' calls sub_cancel to reload all four tables, and stops.
        MyBase.bt_option_Click(sender, e)
        ' declare the variables
        Dim _id_est, _id_cust, _id_contact, _id_ord As Integer
        Dim _cust_type, _nb, str_max_nb, _lng As String
        ' make sure no fault
        If Not IsNumeric(h_lbl_id.Text) Then h_lbl_id.Text = "0"
        If Not IsNumeric(h_lbl_id_cust.Text) Then h_lbl_id_cust.Text = "0"
        If Not IsNumeric(h_lbl_id_ord.Text) Then h_lbl_id_ord.Text = "0"
        If IsNothing(txt_order_nb.Text) Then txt_order_nb.Text = ""
        ' assign values
        _id_est = h_lbl_id.Text
        _id_cust = h_lbl_id_cust.Text
        _id_ord = h_lbl_id_ord.Text
        ' temporary string variable
        _nb = txt_order_nb.Text
        _nb = Trim(txt_order_nb.Text)
        ' A non-blank order number means the estimate already has an order, so message 331 is
        ' shown with that number and nothing is created.
        If Not _nb = "" Or Not _nb = String.Empty Then
            m_varsys.msg.sub_msg_331(_nb, m_varsys.gstr_appli)
        Else
            ' define customer type
            If h_est_cust_type.Text = "n" Then
                If m_bnd.ds.tbl_cust.Rows.Count < 1 Then
                    _id_cust = "1"
                Else
                    Dim _max_cust As Integer
                    _max_cust = m_bnd.ds.tbl_cust.Compute("Max(id_cust)", Nothing)
                    _id_cust = _max_cust + 1
                End If
                ' add a new customer
                Try
                    Dim tbl_cust As New DataTable
                    tbl_cust = m_bnd.ds.tbl_cust
                    Dim row_cust As DataRow = tbl_cust.NewRow()
                    row_cust("id_cust") = _id_cust ' the id its order names
                    row_cust("cust_rdate") = Today.ToShortDateString()
                    row_cust("cust_name") = h_est_cust.Text
                    row_cust("cust_reg") = "y"
                    row_cust("cust_direct") = "n"
                    tbl_cust.Rows.Add(row_cust)
                    m_records.sub_cust_updt()
                Catch ex As Exception
                    m_varsys.msg.sub_msg_000("frm_estimates / bt_option - add customer", Err.Description, m_varsys.gstr_appli)
                    Call sub_cancel()
                    Exit Sub
                End Try
            End If
            ' create new number
            Try
                ' f_nb_orders builds the next order number from the highest ord_nb, or from
                ' Nothing when there are no orders yet.
                If m_bnd.ds.tbl_ord.Rows.Count < 1 Then
                    _nb = m_varsys.nb_add.f_nb_orders(Nothing)
                Else
                    str_max_nb = m_bnd.ds.tbl_ord.Compute("Max(ord_nb)", Nothing)
                    _nb = m_varsys.nb_add.f_nb_orders(str_max_nb)
                End If
                ' add a new order
                Dim tbl_ord As New DataTable
                tbl_ord = m_bnd.ds.tbl_ord
                Dim row_ord As DataRow = tbl_ord.NewRow()
                ' The order id is found the same way: 1 for an empty table, otherwise the highest
                ' id plus one (ids 3 and 8 give 9).
                row_ord("id_ord") = If(tbl_ord.Rows.Count < 1, 1, tbl_ord.Compute("Max(id_ord)", Nothing) + 1) ' the highest, as read below
                row_ord("id_cust") = _id_cust
                row_ord("id_est") = _id_est
                row_ord("ord_nb") = _nb
                row_ord("ord_date") = Today.ToShortDateString()
                row_ord("ord_year") = CStr(Year(Now()))
                row_ord("ord_object") = txt_object.Text
                row_ord("ord_costs") = 0
                row_ord("ord_total") = CDbl(txt_totalht.Text)
                row_ord("ord_curr") = My.Settings.st_currency
                row_ord("ord_note") = txt_note.Text
                tbl_ord.Rows.Add(row_ord)
                m_records.sub_ord_updt()
                ' Restricts the detail source, and so dgv_detail, to this estimate's lines, so the
                ' loop below walks only them.
                m_bnd.bnds_dtl.Filter = "id_est = " & _id_est
            Catch ex As Exception
                m_varsys.msg.sub_msg_000("frm_estimates / bt_option - add order", ex.ToString, m_varsys.gstr_appli)
                Call sub_cancel()
                Exit Sub
            End Try
            ' add id_ord to newly created order
            Try
                ' update the informations
                ' select max id_ord
                Dim _id_new_ord As Integer
                ' The highest id_ord is the order just added, because its id was made one past the
                ' previous highest.
                _id_new_ord = m_bnd.ds.tbl_ord.Compute("Max(id_ord)", Nothing)
                For Each row As DataGridViewRow In dgv_detail.Rows
                    ' Only lines of this estimate that are not yet in an order (id 0) get the new
                    ' order id; lines already tied to another order keep theirs.
                    If row.Cells("col_id_ord").FormattedValue = 0 _
                        And row.Cells("col_id_est").Value = _id_est Then
                        row.Cells("col_id_ord").Value = _id_new_ord
                    End If
                Next
                m_bnd.bnds_dtl.EndEdit()
                m_bnd.adpt_dtl.Update(m_bnd.ds.tbl_dtl)
                ' The detail table is saved and then reloaded so that the grid shows the stored
                ' values.
                m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl)
            Catch ex As Exception
                m_varsys.msg.sub_msg_000("frm_estimates / bt_option - add detail", Err.Description, m_varsys.gstr_appli)
                Call sub_cancel()
                Exit Sub
            End Try
            ' select newly created order
            str_max_nb = m_bnd.ds.tbl_ord.Compute("Max(id_ord)", Nothing)
            Try
                ' The estimate row is edited in a table freshly read from the database and found
                ' by its key; an id that is not found gives Nothing, so the next line throws into
                ' the Catch. Setting est_cust_type to "y" means a second run will not create the
                ' customer again.
                Dim tbl_adpt_est = m_bnd.adpt_est.GetData()
                Dim tbl_row_est = tbl_adpt_est.FindByid_est(_id_est)
                tbl_row_est.id_ord = CInt(str_max_nb)
                tbl_row_est.id_cust = _id_cust
                tbl_row_est.est_cust_type = "y"
                m_bnd.bnds_est.EndEdit()
                m_bnd.adpt_est.Update(tbl_adpt_est)
                'to be sure
                m_bnd.adpt_est.Fill(m_bnd.ds.tbl_est)
            Catch ex As Exception
                m_varsys.msg.sub_msg_000("frm_estimates / bt_option - update est", Err.Description, m_varsys.gstr_appli)
                Call sub_cancel()
                Exit Sub
            End Try
            ' The new number is shown at once, and from then on the non-blank check above blocks a
            ' second order for this estimate.
            txt_order_nb.Text = _nb
            m_records.sub_est_updt()
            m_records.sub_ord_updt()
            m_records.sub_sts_updt()
            dgv_detail_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): its grid raises no DataBindingComplete once its lines are refilled, so the names are put again
            m_varsys.msg.sub_msg_311(_nb, m_varsys.gstr_appli)
        End If
    End Sub

    Friend Overrides Sub bt_print_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_print_Click(sender, e)
        ' controle for no file (no .rdlc)
        If m_rpts.f_check_rdlc("rpt_est.rdlc") = "no" Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        ' Loads the current estimate with its profile and title text (txt_1) into rpv; printing
        ' itself happens in rpv_RenderingComplete.
        m_rpts.sub_rpt_est(rpv, h_lbl_id.Text, h_lbl_id_prs.Text, txt_1.Text)
        Me.Cursor = Cursors.Default
    End Sub

    Friend Overrides Sub bt_view_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_view_Click(sender, e)
        Me.Cursor = Cursors.WaitCursor
        ' gstr_pass_2 tells frm_rpt which report to show; it must be set before the modal form
        ' opens.
        m_varsys.gstr_pass_2 = "est"
        m_functions.sub_open_modal(My.Forms.frm_rpt)
        Me.Cursor = Cursors.Default
    End Sub

    Friend Overrides Sub bt_delete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Deletes the current estimate. Detail lines already tied to an order are kept but
        ' detached from the estimate; its unordered lines are removed; a linked order loses its
        ' estimate id; then the estimate row is deleted and the tables are saved.
        MyBase.bt_delete_Click(sender, e)
        ' declare the variables
        Dim _id_est, _id_ord, _id_cust, _msg_rslt, _nb_detail As Integer
        If Not IsNumeric(h_lbl_id.Text) Then h_lbl_id.Text = "0"
        If Not IsNumeric(h_lbl_id_ord.Text) Then h_lbl_id_ord.Text = "0"
        If Not IsNumeric(h_lbl_id_cust.Text) Then h_lbl_id_cust.Text = "0"
        _id_est = h_lbl_id.Text
        _id_ord = h_lbl_id_ord.Text
        ' extract from database, because orders may be not assigned to the current year
        m_bnd.bnds_ord.Filter = "[id_est] = '" & _id_est & "'"
        _nb_detail = m_bnd.bnds_ord.Count
        If _nb_detail > 0 Then
            m_varsys.msg.sub_msg_321("0", _nb_detail, "0", "0", m_varsys.gstr_appli)
        End If
        ' message for deleting the order
        _msg_rslt = m_varsys.msg.f_msg_210(m_varsys.gstr_appli)
        ' Answering No to message 210 leaves everything unchanged.
        If _msg_rslt = vbNo Then
            Exit Sub
        End If
        ' temporary disable the listing
        lst_listing.Visible = False
        ' The detaching pass must come before the selection pass: once a line's id_est is 0 it no
        ' longer matches this estimate, so only the unordered lines are selected and removed.
        Try
            ' the rows from the detail commande, stay in 
            ' the database and will be ready to be used by 
            For _i = dgv_detail.Rows.Count - 1 To 0 Step -1 ' from the end: a line set free leaves the filtered grid
                Dim _row As DataGridViewRow = dgv_detail.Rows(_i)
                If _row.Cells("col_id_ord").Value > 0 Then
                    CType(_row.DataBoundItem, DataRowView).Row("id_est") = 0 ' in the table at once (Mono's grid left all but one in edit)
                End If
            Next
            ' select the rows from the detail command
            For Each _row As DataGridViewRow In dgv_detail.Rows
                If _row.Cells("col_id_ord").Value = 0 _
                    And _row.Cells("col_id_est").Value = _id_est Then
                    _row.Selected = True
                End If
            Next
            ' delete the detail rows
            Dim _row_del As DataGridViewRow
            ' Rows selected by the loop above are removed through the binding source; CellEnter
            ' and Paint clear the grid's selection, so these flags last only during this method.
            For Each _row_del In dgv_detail.SelectedRows
                m_bnd.bnds_dtl.Remove(_row_del.DataBoundItem) ' the bound row itself (Mono's Rows.Remove leaves it in the table)
            Next
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_estimates / bt_delete - detail", Err.Description, m_varsys.gstr_appli)
            Call sub_cancel()
            Exit Sub
        End Try
        Try
            ' update the table then re-bind
            If _id_ord > 0 Then
                Dim tbl_adpt_ord = m_bnd.adpt_ord.GetData()
                Dim tbl_row_ord = tbl_adpt_ord.FindByid_ord(_id_ord)
                tbl_row_ord.id_est = 0
                m_bnd.bnds_ord.EndEdit()
                m_bnd.adpt_ord.Update(tbl_adpt_ord)
                'to be sure
                m_bnd.adpt_ord.Fill(m_bnd.ds.tbl_ord)
                Call m_records.sub_ord_updt()
            End If
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_estimates / bt_delete - order", Err.Description, m_varsys.gstr_appli)
            Call sub_cancel()
            Exit Sub
        End Try
        ' delete the row from the database
        Try
            ' Rows.Find uses the table's primary key; an id that is not found gives Nothing, and
            ' Delete then throws into the Catch.
            m_bnd.ds.tbl_est.Rows.Find(_id_est).Delete()
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_estimates / bt_delete - estimate", Err.Description, m_varsys.gstr_appli)
            Call sub_cancel()
            Exit Sub
        End Try
        '  update
        m_bnd.bnds_dtl.EndEdit()
        m_bnd.adpt_dtl.Update(m_bnd.ds.tbl_dtl)
        m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl)
        Call m_records.sub_est_updt()
        Call m_records.sub_ord_updt()
        ' remove the text boxes and check no record
        If m_bnd.ds.tbl_est.Rows.Count < 1 Then
            sub_no_records(True)
            m_varsys.msg.sub_msg_300(m_varsys.gstr_appli)
        Else
            sub_no_records(False)
            ' With estimates remaining, the first item is selected and the screen follows it, as after Modify
            ' (Mono, a host fault: the listing that lost its selected row has no value; an item 0 already selected raises no change).
            lst_listing.SetSelected(0, True)
            lst_listing_SelectedValueChanged(Nothing, Nothing) : sub_flt()
            lbl_counter.Text = lst_listing.Items.Count.ToString
            lbl_subtitle.Text = lst_listing.Text
            ' enable the listing
            lst_listing.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Runs on the grid's own event and is also called directly after refilling and refiltering, so
    ''' the combo cells always match the hidden id columns.
    ''' </summary>
    Private Sub dgv_detail_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_detail.DataBindingComplete
        For Each _row As DataGridViewRow In dgv_detail.Rows
            ' The combo columns show the names of the ids in the hidden id columns, for ids of 0
            ' or more.
            If _row.Cells("col_id_cat").Value >= 0 Then
                _row.Cells("col_cat_lst").Value = fnc.f_dgv_cbx(_row.Cells("col_cat_lst"), _row.Cells("col_id_cat").Value)
            End If
            If _row.Cells("col_id_lng_s").Value >= 0 Then
                _row.Cells("col_lng_s_lst").Value = fnc.f_dgv_cbx(_row.Cells("col_lng_s_lst"), _row.Cells("col_id_lng_s").Value)
            End If
            If _row.Cells("col_id_lng_t").Value >= 0 Then
                _row.Cells("col_lng_t_lst").Value = fnc.f_dgv_cbx(_row.Cells("col_lng_t_lst"), _row.Cells("col_id_lng_t").Value)
            End If
        Next
    End Sub

    Private Sub dgv_detail_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_detail.CellEnter
        ' Selection is cleared on every cell entry and repaint, so no detail line ever stays
        ' highlighted.
        dgv_detail.ClearSelection()
    End Sub

    Private Sub dgv_detail_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_detail.Paint
        dgv_detail.ClearSelection()
    End Sub

    Private Sub sub_start()
        ' The context menu and form-wide setup come first, then the captions, the print-language
        ' list and, last, the bindings.
        m_varsys.fnc.sub_start_contextmenu(me, cntm_frm)
        m_varsys.fnc.sub_start_frm(me)
        ' call the labels/buttons routine
        m_lng.sub_txt_estimates()
        ' call the language routine + pass the language to the queries 
        m_varsys.lng.sub_lstlng_fill(lst_lng_print)
        ' FindString matches the start of an item's text against the application language; no
        ' match gives -1, which leaves no language selected.
        lst_lng_print.SelectedIndex = lst_lng_print.FindString(m_varsys.gstr_lng)
        ' start binding
        m_bnd.sub_bnd_est()
    End Sub

    ''' <summary>
    ''' Drops any pending edit in each binding source and reloads the customer, order, detail and
    ''' estimate tables from the database, then re-enables the screen.
    ''' </summary>
    Private Sub sub_cancel()
        ' cancel the current modification
        m_bnd.bnds_cust.CancelEdit()
        m_bnd.adpt_cust.Fill(m_bnd.ds.tbl_cust)
        m_bnd.bnds_ord.CancelEdit()
        m_bnd.adpt_ord.Fill(m_bnd.ds.tbl_ord)
        m_bnd.bnds_dtl.CancelEdit()
        m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl)
        m_bnd.bnds_est.CancelEdit()
        m_bnd.adpt_est.Fill(m_bnd.ds.tbl_est)
        sub_no_records(False)
        txt_date.Focus()
    End Sub

    Friend Sub sub_flt()
        ' With no estimates there is nothing to filter; the screen is already locked by
        ' sub_no_records(True).
        If m_bnd.ds.tbl_est.Rows.Count < 1 Then Exit Sub
        ' make sure no fault
        If Not IsNumeric(h_lbl_id.Text) Then h_lbl_id.Text = "0"
        If Not IsNumeric(h_lbl_id_cust.Text) Then h_lbl_id_cust.Text = "0"
        If Not IsNumeric(h_lbl_id_cont.Text) Then h_lbl_id_cont.Text = "0"
        If Not IsNumeric(h_lbl_id_ord.Text) Then h_lbl_id_ord.Text = "0"
        If Not IsNumeric(h_lbl_id_prs.Text) Then h_lbl_id_prs.Text = "0"
        Try
            Dim _str_id_est As String
            _str_id_est = h_lbl_id.Text
            If IsNumeric(_str_id_est) Then
                ' The estimate, its detail lines and its orders are all filtered by the same id,
                ' so the text boxes, the grid and the order number show one estimate.
                m_bnd.bnds_est.Filter = "[id_est] = '" & CInt(_str_id_est) & "'"
                m_bnd.bnds_dtl.Filter = "[id_est] = '" & CInt(_str_id_est) & "'"
                dgv_detail_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): its grid raises no DataBindingComplete for a list refiltered
                m_bnd.bnds_ord.Filter = "[id_est] = '" & CInt(_str_id_est) & "'"
                If m_bnd.bnds_ord.Count < 1 Then txt_order_nb.Text = "" ' Mono (a host fault): a box bound to a list filtered empty keeps its last text
                ' The profile source is unfiltered so that every profile stays selectable in
                ' lst_profil.
                m_bnd.bnds_prs.Filter = ""
            End If
            ' update detail total
            sub_calcul()
            ' update title date number
            lbl_subtitle.Text = txt_1.Text
            ' The id shown is padded to four digits: id 7 becomes "0007"; longer ids are
            ' unchanged.
            lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0")
            ' update counter list item number
            lbl_counter.Text = lst_listing.Items.Count.ToString
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_estimates / sub_flt", Err.Description, m_varsys.gstr_appli)
            ' Any failure while filtering locks the screen as though there were no records.
            Call sub_no_records(True)
            lbl_counter.Text = "0"
            Exit Sub
        End Try
    End Sub

    Friend Sub sub_calcul()
        ' f_dgv_sum_column returns the sum as text, or a message when it fails; a non-numeric
        ' result is shown through message 000 and the total is set to 0.00.
        Dim _row_index As Integer
        Dim _dgv_sum As String
        Try
            ' detail total
            If dgv_detail.Rows.Count > 0 Then
                'get the index for col_total
                _row_index = dgv_detail.Columns.Item("col_total").Index
                'call the sum function
                _dgv_sum = m_varsys.fnc.f_dgv_sum_column(dgv_detail, _row_index)
                If IsNumeric(_dgv_sum) Then
                    ' FormatNumber gives two decimals, grouped per the current culture: a sum of
                    ' 1234.5 shows as 1,234.50 with a comma separator.
                    lbl_detail_total.Text = FormatNumber(_dgv_sum, 2)
                Else
                    m_varsys.msg.sub_msg_000("jrmfnc / f_dgv_sum_column", _dgv_sum, m_varsys.gstr_appli)
                    lbl_detail_total.Text = FormatNumber("0", 2)
                    Exit Sub
                End If
            Else
                lbl_detail_total.Text = FormatNumber("0", 2)
            End If
            ' in totalht
            If IsNumeric(lbl_detail_total.Text) Then
                ' txt_totalht copies the detail total; bt_option reads it back with CDbl as the
                ' new order's ord_total.
                txt_totalht.Text = FormatNumber(lbl_detail_total.Text, 2)
            Else
                txt_totalht.Text = FormatNumber("0", 2)
            End If
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_estimates / sub_calcul", Err.Description, m_varsys.gstr_appli)
            txt_totalht.Text = FormatNumber("0", 2)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' False re-enables the menus, buttons, profile combo and listing for a table with records.
    ''' True (matched by the Case on bln_true) points the sources at filter values 0 and 1, resets
    ''' the hidden labels, disables the same controls, hides the listing and blanks every text box
    ''' on tbp_01.
    ''' </summary>
    Friend Sub sub_no_records(ByVal a_arg As Boolean)
        Dim bln_true As Boolean = True
        Select Case a_arg
            Case False ' for table record(s)
                cntm_frm_list.Enabled = True
                cntm_frm_option.Enabled = True
                cntm_frm_print.Enabled = True
                cntm_frm_preview.Enabled = True
                cntm_frm_modify.Enabled = True
                cntm_frm_delete.Enabled = True
                ' enable some buttons
                bt_info.Enabled = True
                bt_liste.Enabled = True
                bt_option.Enabled = True
                bt_print.Enabled = True
                bt_view.Enabled = True
                bt_modify.Enabled = True
                bt_delete.Enabled = True
                ' enable combo cx
                lst_profil.Enabled = True
                ' enable the listing
                lst_listing.Visible = True
                lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0")
                lbl_counter.Text = lst_listing.Items.Count.ToString
            ' The hidden labels return to their defaults, with customer type "y", so bt_option
            ' would not create a customer from stale data.
            Case bln_true ' when no record(s)
                ' re-set the various variables
                m_bnd.bnds_est.Filter = "[id_est] = 0"
                m_bnd.bnds_dtl.Filter = "[id_est] = 1"
                m_bnd.bnds_ord.Filter = "[id_ord] = 0"
                h_lbl_id.Text = "0"
                h_lbl_id_cust.Text = "0"
                h_lbl_id_cont.Text = "0"
                h_lbl_id_ord.Text = "0"
                h_lbl_id_prs.Text = "0"
                h_est_year.Text = ""
                h_est_flt.Text = "n"
                h_est_cust_type.Text = "y"
                h_est_cust.Text = ""
                h_est_cont.Text = ""
                ' disable some pieces
                cntm_frm_list.Enabled = False
                cntm_frm_option.Enabled = False
                cntm_frm_print.Enabled = False
                cntm_frm_preview.Enabled = False
                cntm_frm_modify.Enabled = False
                cntm_frm_delete.Enabled = False
                ' disable some buttons
                bt_info.Enabled = False
                bt_liste.Enabled = False
                bt_option.Enabled = False
                bt_print.Enabled = False
                bt_view.Enabled = False
                bt_modify.Enabled = False
                bt_delete.Enabled = False
                ' disable combo cx
                lst_profil.Enabled = False
                ' disable the listing
                lst_listing.Visible = False
                ' clear the text boxes
                For Each _txt As Control In tbp_01.Controls
                    If TypeOf _txt Is TextBox Then _txt.Text = ""
                Next
                h_lbl_id.Text = "0"
                lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0")
                lbl_counter.Text = lst_listing.Items.Count.ToString
        End Select
    End Sub
End Class
