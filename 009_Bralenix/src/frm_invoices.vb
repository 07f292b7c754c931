' Windows Forms screen that lists invoices by year and shows one at a time, with its detail lines,
' linked orders and totals in the base and converted currency; it also marks an invoice paid,
' deletes it, prints it or opens a preview. Choosing a year filters the listing, choosing an
' invoice copies its id into h_lbl_id, and sub_flt then filters every binding source to that id
' and calls sub_calcul for the totals. The hidden h_lbl_* labels hold the current invoice's ids
' and are read by filtering, printing and the context menu. sub_no_records switches between the
' empty and normal states, and shared gstr_* strings carry values to other forms.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel

Public Class frm_invoices

    Private mnitem_1 As New System.Windows.Forms.ToolStripMenuItem

    Private Sub frm_invoices_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The year chosen here is stored in the shared gstr_year (see
        ' lst_year_SelectedValueChanged), so closing the form puts it back to the current year for
        ' the rest of the program.
        gstr_year = Year(Now())
    End Sub

    ''' <summary>
    ''' The base Load runs first, then styling and sub_start, then the empty or normal state is
    ''' chosen from the number of rows in ds.tbl_inv. Selecting the first year last fires
    ''' lst_year_SelectedValueChanged, which filters the listing.
    ''' </summary>
    Friend Overrides Sub frm_01_frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MyBase.frm_01_frm_Load(sender, e)

        'Add line in ContextMenuStrip
        If ds_list.tbl_inv_frm.Rows.Count > 0 Then
            ' The Paid item is added only when at least one invoice exists, and its click runs the
            ' same handler as bt_cntm.
            mnitem_1.Name = "cntm_frm_paid"
            mnitem_1.Text = lng.str_paid_sm
            cntm_frm.Items.Add(New System.Windows.Forms.ToolStripSeparator())
            cntm_frm.Items.Add(mnitem_1)
            AddHandler mnitem_1.Click, AddressOf bt_cntm_Click
        End If

        m_fonts.sub_fonts_invoices()         'Sets fonts
        m_colors.sub_clr_invoices()          'Sets color 
        m_design.sub_dsgn_invoices()         'Sets design

        sub_start()
        rpv.RefreshReport()
        If ds.tbl_inv.Rows.Count < 1 Then
            sub_no_records(True)
        Else
            sub_no_records(False)
        End If

        If lst_year.Items.Count > 0 Then lst_year.SelectedIndex = 0

    End Sub

    Friend Overrides Sub frm_01_frm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MyBase.frm_01_frm_Shown(sender, e)

        ' gstr_error is a shared flag: when it holds "error", it is cleared and the start form is
        ' opened.
        If gstr_error = "error" Then
            gstr_error = ""
            sub_open_frm(frm_start)
        End If

        bnds_inv_frm.ResetBindings(False) ' the profile and account lists, bound after the invoice, put their first entry into h_lbl_id_prs and h_lbl_id_acc: the invoice's own are read again
        If IsNumeric(h_lbl_id_prs.Text) Then lst_profil.SelectedValue = CInt(h_lbl_id_prs.Text)

        If lst_listing.Items.Count > 0 Then ' no invoice yet: the screen opens empty, as frm_orders does
        lst_listing.SelectedIndex = 0
        h_lbl_id.Text = lst_listing.SelectedValue.ToString
        End If

        sub_flt()

        WindowState = FormWindowState.Maximized

    End Sub

    Private Sub frm_invoices_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Up and Down step the invoice listing's binding source, the same move as the left and
        ' right pictures.
        If e.KeyCode = Keys.Up Then bnds_inv_listing.MovePrevious()
        If e.KeyCode = Keys.Down Then bnds_inv_listing.MoveNext()
    End Sub

    Private Sub frm_invoices_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        ' A positive wheel delta (wheel up) goes to the previous invoice; any other delta goes to
        ' the next.
        If e.Delta > 0 Then bnds_inv_listing.MovePrevious() : Exit Sub
        bnds_inv_listing.MoveNext()
    End Sub

    ''' <summary>
    ''' The object text box gets the same wheel navigation as the form, so scrolling over it still
    ''' moves between invoices.
    ''' </summary>
    Private Sub txt_object_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txt_object.MouseWheel
        If e.Delta > 0 Then bnds_inv_listing.MovePrevious() : Exit Sub
        bnds_inv_listing.MoveNext()
    End Sub

    Friend Overrides Sub lst_listing_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.lst_listing_MouseWheel(sender, e)
        If e.Delta > 0 Then bnds_inv_listing.MovePrevious() : Exit Sub
        bnds_inv_listing.MoveNext()
    End Sub

    '--------------- REPORT -----------------------

    Private Sub rpv_RenderingComplete(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rpv.RenderingComplete

        ' Runs each time rpv finishes rendering, so every report rendered into rpv opens the print
        ' dialog at once.
        rpv.PrintDialog()

        If True Then
            'Clear the ReportSources to force a reload of the next search 
            rpv.LocalReport.DataSources.Clear()
            rpv.Reset()
            ' Puts back the default cursor after the wait cursor shown during printing.
            Cursor.Current = Cursors.Default
        End If

    End Sub

    '---------------- TAB PAGES ------------------

    Friend Overrides Sub tbp_02_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.tbp_02_Enter(sender, e)
    End Sub

    '------------------ CONTROLS -----------------

    Friend Overrides Sub lst_year_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MyBase.lst_year_SelectedValueChanged(sender, e)

        ' With no years there is nothing to filter, and gstr_year keeps its value.
        If ds_list.tbl_inv_year.Rows.Count < 1 Then Exit Sub

        ' Both sources compare inv_year as quoted text: a chosen year text of X gives the filter
        ' [inv_year] = 'X'.
        gstr_year = lst_year.Text
        bnds_inv_listing.Filter = "[inv_year] = '" & gstr_year & "'"
        bnds_inv.Filter = "[inv_year] = '" & gstr_year & "'"
        ' Counted after filtering, so the counter shows only the invoices of the chosen year.
        lbl_counter.Text = lst_listing.Items.Count.ToString
        ' Selecting the first entry raises lst_listing's selection events, which set h_lbl_id and
        ' run sub_flt.
        If lst_listing.Items.Count > 0 Then lst_listing.SetSelected(0, True)
        lst_listing.Focus()

    End Sub

    Friend Overrides Sub lst_listing_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.lst_listing_SelectedValueChanged(sender, e)
        ' h_lbl_id is the current invoice id that sub_flt, printing, deletion and the Paid action
        ' all read.
        If Not IsNothing(lst_listing.SelectedValue) Or Not lst_listing.SelectedValue <= 0 Then h_lbl_id.Text = lst_listing.SelectedValue.ToString
    End Sub

    Friend Overrides Sub lst_listing_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.lst_listing_SelectedIndexChanged(sender, e)
        If lst_listing.SelectedIndex >= 0 Or Not IsNothing(lst_listing.SelectedIndex) Then sub_flt()
    End Sub

    Private Sub lst_lng_print_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_lng_print.SelectedValueChanged
        ' The print language goes to the shared gstr_pass_3, and focus moves to the preview
        ' button.
        gstr_pass_3 = lst_lng_print.SelectedValue
        bt_view.Focus()
    End Sub

    Private Sub lst_profil_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_profil.SelectedValueChanged
        ' h_lbl_id_prs is passed to the report in bt_print_Click and used by sub_flt to reselect
        ' the profile.
        If IsNumeric(lst_profil.SelectedValue) Then h_lbl_id_prs.Text = lst_profil.SelectedValue.ToString
        bt_view.Focus()
    End Sub

    Private Sub lst_acount_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_acount.SelectedValueChanged
        ' The chosen account id is kept in h_lbl_id_acc for printing, in the same way as the
        ' profile.
        If IsNumeric(lst_acount.SelectedValue) Then h_lbl_id_acc.Text = lst_acount.SelectedValue.ToString
        bt_view.Focus()
    End Sub

    Private Sub txt_date_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_date.TextChanged
        ' A text that parses as a date is rewritten in the culture's short date pattern, and text
        ' that does not parse is left as typed.
        If IsDate(txt_date.Text) Then txt_date.Text = CDate(txt_date.Text).ToShortDateString : Exit Sub
    End Sub

    Private Sub txt_paid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_paid.TextChanged
        If IsDate(txt_paid.Text) Then txt_paid.Text = CDate(txt_paid.Text).ToShortDateString : Exit Sub
    End Sub

    '------------------  PICTURES  -----------------

    Friend Overrides Sub pct_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.pct_left_Click(sender, e)
        bnds_inv_listing.MovePrevious()
    End Sub

    Friend Overrides Sub pct_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.pct_right_Click(sender, e)
        bnds_inv_listing.MoveNext()
    End Sub

    '--------------- CONTEXTMENUSTRIP --------------

    Private Sub bt_cntm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_cntm.Click

        ' Marking paid needs at least one invoice.
        If ds_list.tbl_inv_frm.Rows.Count < 1 Then Exit Sub

        Dim str_dte As String = Date.Now.ToShortDateString
        ' An invoice that already shows a paid date is left as it is.
        If IsDate(txt_paid.Text) Then Exit Sub

        ' Today's date is staged in h_lbl_cntm. The Catch clears it and txt_paid again if saving
        ' fails.
        h_lbl_cntm.Text = str_dte

        Try
            If IsDate(h_lbl_cntm.Text) Then
                Dim tbl_inv As ds_frm.tbl_invDataTable
                ' A fresh copy of the invoice table is read from the adapter and edited there, not
                ' in ds.tbl_inv. The row is looked up by the current id, and an id with no row
                ' fails on the assignment and ends in the Catch.
                tbl_inv = adpt_inv.GetData()

                Dim tbl_inv_row As ds_frm.tbl_invRow
                tbl_inv_row = tbl_inv.FindByid_inv(CInt(h_lbl_id.Text))

                tbl_inv_row.inv_paid = h_lbl_cntm.Text
                ' Besides the paid date, inv_flt is set to "y" on the paid invoice.
                tbl_inv_row.inv_flt = "y"

                bnds_inv.EndEdit()
                adpt_inv.Update(tbl_inv)
                ' After saving, the form's invoice table and the list tables are refilled, so the
                ' screen and the lists show the new paid state.
                adpt_inv.Fill(ds.tbl_inv)
                adpt_inv_frm.Fill(ds_list.tbl_inv_frm)
                adpt_inv_lst.Fill(ds_list.tbl_inv_lst)
                adpt_ord_inv.Fill(ds_list.tbl_ord_inv)
                adpt_inv_paid.Fill(ds_list.tbl_inv_paid) ' the payment list no longer offers it, as after m_records.sub_inv_updt
            End If

        Catch ex As Exception
            msg.sub_msg_000("frm_invoices / bt_cntm", Err.Description, gstr_appli)
            txt_paid.Text = ""
            h_lbl_cntm.Text = ""
        End Try

    End Sub

    Private Sub bt_info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_info.Click
        ' The customer id reaches frm_customers_cst through the shared gstr_pass_1, and that form
        ' opens modally.
        gstr_pass_1 = h_lbl_id_cust.Text
        sub_open_modal(frm_customers_cst)
    End Sub

    Private Sub rb_language_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_language_1.Click

    End Sub
    Private Sub rb_language_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_language_2.Click

    End Sub

    '-------------- TOOL STRIP BUTTONS -------------

    Friend Overrides Sub bt_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_print_Click(sender, e)

        'Exit if no file of that name in ...bin/reports
        If m_rpts.f_check_rdlc("rpt_inv.rdlc") = "no" Then Exit Sub

        ' The wait cursor covers the report build. Printing itself happens in
        ' rpv_RenderingComplete once rendering ends.
        Cursor = Cursors.WaitCursor

        'Rpt is passed ByRef
        m_rpts.sub_rpt_inv(rpv, h_lbl_id.Text, h_lbl_id_cust.Text, h_lbl_id_addr.Text, _
                         h_lbl_id_faddr.Text, h_lbl_id_prs.Text, h_lbl_id_acc.Text, h_lbl_id_terms.Text, txt_1.Text)

        Cursor = Cursors.Default

    End Sub

    Friend Overrides Sub bt_view_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_view_Click(sender, e)
        Cursor = Cursors.WaitCursor
        ' gstr_pass_2 = "inv" is handed to frm_rpt, which opens modally.
        gstr_pass_2 = "inv"
        sub_open_modal(frm_rpt)
        Cursor = Cursors.Default
    End Sub

    '---------------- DATAGRIDVIEWS ----------------

    Friend Overrides Sub bt_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MyBase.bt_delete_Click(sender, e)

        If Not txt_paid.Text = String.Empty Then
            'Can't delete an invoice marked as paid
            msg.sub_msg_325(gstr_appli)
            Exit Sub
        End If

        ' The confirmation returns a dialog result, and vbNo cancels before anything is changed.
        Dim int_a As Integer = msg.f_msg_210(gstr_appli)
        If int_a = vbNo Then Exit Sub

        lst_listing.Visible = False 'Avoids combobox refresh control null on ds after record delete
        Try

            ' The id is kept as text for Rows.Find and converted with CInt for the comparisons
            ' below.
            Dim str_inv_nb As String = h_lbl_id.Text

            ' The row is deleted only in ds here. Its orders and detail lines are detached next,
            ' before sub_inv_updt runs.
            ds.tbl_inv.Rows.Find(str_inv_nb).Delete()

            'Update tbl_ord (to avoid foreign key orphan)
            For Each row As DataRow In ds.tbl_ord.Rows
                ' An id_inv of 0 means no invoice, the same value sub_no_records filters on to
                ' show nothing.
                If row("id_inv") = CInt(str_inv_nb) Then
                    row("id_inv") = 0
                    ' The order's invoice number text is cleared together with its link.
                    row("ord_inv_bn") = ""
                End If
            Next
            bnds_ord.EndEdit()
            sub_ord_updt() ' its orders show no invoice on the order screens and can be invoiced again

            'tbl_dtl (to avoid foreign key orphan)
            For Each row As DataRow In ds.tbl_dtl.Rows
                If row("id_inv") = CInt(str_inv_nb) Then
                    row("id_inv") = 0
                End If
            Next
            bnds_dtl.EndEdit()
            ' The detail lines are saved and reloaded before the invoice itself is updated.
            adpt_dtl.Update(ds.tbl_dtl)
            adpt_dtl.Fill(ds.tbl_dtl)

            sub_inv_updt()

        Catch ex As Exception
            ' On failure the message is shown and the method returns with lst_listing still
            ' hidden.
            msg.sub_msg_000("frm_invoices / bt_delete", Err.Description, gstr_appli)
            Exit Sub
        End Try

        ' When the last invoice is gone, the form switches to the empty state and shows a message,
        ' and the listing stays hidden.
        If ds_list.tbl_inv_frm.Rows.Count < 1 Then
            sub_no_records(True)
            msg.sub_msg_300(gstr_appli)
            Exit Sub
        End If
        lst_listing.Visible = True
        sub_no_records(False)
        lbl_counter.Text = lst_listing.Items.Count.ToString
        ' Selecting the first remaining invoice runs sub_flt through the selection events.
        ' lbl_subtitle then takes the listing's text.
        lst_listing.SetSelected(0, True)
        lbl_subtitle.Text = lst_listing.Text

    End Sub

    ''' <summary>
    ''' sub_flt also calls this directly with Nothing for both arguments, so the body must not read
    ''' sender or e.
    ''' </summary>
    Private Sub dgv_detail_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_detail.DataBindingComplete
        For Each row As DataGridViewRow In dgv_detail.Rows
            ' The combo columns show the names of the ids in the id columns. A negative id leaves
            ' the combo cell empty.
            If row.Cells("col_id_cat").Value >= 0 Then row.Cells("col_cat_lst").Value = fnc.f_dgv_cbx(row.Cells("col_cat_lst"), row.Cells("col_id_cat").Value)
            If row.Cells("col_id_lng_s").Value >= 0 Then row.Cells("col_lng_s_lst").Value = fnc.f_dgv_cbx(row.Cells("col_lng_s_lst"), row.Cells("col_id_lng_s").Value)
            If row.Cells("col_id_lng_t").Value >= 0 Then row.Cells("col_lng_t_lst").Value = fnc.f_dgv_cbx(row.Cells("col_lng_t_lst"), row.Cells("col_id_lng_t").Value)
        Next
    End Sub

    Private Sub dgv_detail_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_detail.CellEnter
        ' Together with the Paint handler, this clears any selection so the detail grid never
        ' shows a highlighted row.
        dgv_detail.ClearSelection()
    End Sub

    Private Sub dgv_detail_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_detail.Paint
        dgv_detail.ClearSelection()
    End Sub

    '------------------ FUNCTIONS ------------------

    Friend Sub sub_start()

        ' Context menu, form setup and texts come first. The print language list is then filled
        ' and set to the entry starting with gstr_lng; FindString returns -1 when none matches,
        ' which leaves no selection.
        fnc.sub_start_contextmenu(Me, cntm_frm)
        fnc.sub_start_frm(Me)
        m_lng.sub_txt_invoices()

        lng.sub_lstlng_fill(lst_lng_print)
        lst_lng_print.SelectedIndex = lst_lng_print.FindString(gstr_lng)

        ' Binds the form's sources and lists.
        m_bnd.sub_bnd_inv()

    End Sub

    Friend Sub sub_flt()

        ' Without invoices, the filters stay as sub_no_records set them.
        If ds_list.tbl_inv_frm.Rows.Count < 1 Then Exit Sub

        ' Empty or non-numeric hidden ids become "0", so the CInt calls here and the ids passed to
        ' the report always read as numbers.
        If Not IsNumeric(h_lbl_id.Text) Then h_lbl_id.Text = "0"
        If Not IsNumeric(h_lbl_id_cust.Text) Then h_lbl_id_cust.Text = "0"
        If Not IsNumeric(h_lbl_id_addr.Text) Then h_lbl_id_addr.Text = "0"
        If Not IsNumeric(h_lbl_id_faddr.Text) Then h_lbl_id_faddr.Text = "0"
        If Not IsNumeric(h_lbl_id_prs.Text) Then h_lbl_id_prs.Text = "0"
        If Not IsNumeric(h_lbl_id_acc.Text) Then h_lbl_id_acc.Text = "0"
        If Not IsNumeric(h_lbl_id_terms.Text) Then h_lbl_id_terms.Text = "0"

        Try
            Dim str_id As String = h_lbl_id.Text
            If IsNumeric(str_id) Then
                ' The invoice card, its detail lines and its orders are all filtered to the same
                ' id, for example id 7 gives [id_inv] = '7'.
                bnds_inv_frm.Filter = "[id_inv] = '" & CInt(str_id) & "'"
                bnds_dtl.Filter = "[id_inv] = '" & CInt(str_id) & "'"
                dgv_detail_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): its grid raises no DataBindingComplete for a list refiltered
                bnds_ord_listing.Filter = "[id_inv] = '" & CInt(str_id) & "'"
                ' The account and profile sources are unfiltered so that any id chosen below can
                ' be found in its list.
                bnds_acc.Filter = ""
                bnds_prs.Filter = ""
                bnds_inv_frm.ResetBindings(False) ' a card's filter undone, the account and profile lists put their first entry into h_lbl_id_acc and h_lbl_id_prs: the invoice's own are read again
            End If

            sub_calcul()
            lbl_subtitle.Text = txt_1.Text
            ' The id is shown padded to four digits, for example "7" becomes "0007"; longer ids
            ' are left whole.
            lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0")
            lbl_counter.Text = lst_listing.Items.Count.ToString

            Dim dec_vat As Decimal = 0.0
            If IsNumeric(h_lbl_vat.Text) Then dec_vat = CDec(h_lbl_vat.Text)
            ' The VAT rate is shown with two decimals, for example 19.6 becomes "19.60 %", and a
            ' missing rate shows "0.00 %".
            lbl_vat_rate.Text = dec_vat.ToString("N2") & " %"

            If IsNumeric(h_lbl_id_prs.Text) Then
                ' The profile and account lists are set to the invoice's own ids, and their
                ' captions copy the entry text shown.
                lst_profil.SelectedValue = CInt(h_lbl_id_prs.Text)
                lbl_profil_txt.Text = lst_profil.Text
            End If

            If IsNumeric(h_lbl_id_acc.Text) Then
                lst_acount.SelectedValue = CInt(h_lbl_id_acc.Text)
                lbl_account_txt.Text = lst_acount.Text
            End If


        Catch ex As Exception
            msg.sub_msg_000("frm_invoices / sub_flt", Err.Description, gstr_appli)
            ' Any failure switches to the empty state and sets the counter to 0.
            sub_no_records(True)
            lbl_counter.Text = "0"
        End Try

    End Sub

    Friend Sub sub_calcul()

        Try

            ' Defaults: VAT 0, exchange rate 1 and zero amounts, so with no rate the converted
            ' totals equal the base ones.
            If Not IsNumeric(h_lbl_vat.Text) Then
                h_lbl_vat.Text = "0"
                lbl_vat_rate.Text = "0"
            End If

            If Not IsNumeric(h_lbl_rate.Text) Then h_lbl_rate.Text = "1"
            If Not IsNumeric(txt_totalht.Text) Then txt_totalht.Text = "0"
            If Not IsNumeric(txt_deposit.Text) Then txt_deposit.Text = "0"

            ' The VAT rate is a percentage read from the hidden label.
            Dim dec_vat_rte As Decimal = CDbl(h_lbl_vat.Text)

            Dim dec_vat As Decimal = 0.0
            Dim dec_ttc As Decimal = 0.0
            Dim dec_vat_cur As Decimal = 0.0
            Dim dec_ttc_cur As Decimal = 0.0
            Dim dec_ht_cur As Decimal = 0.0
            Dim dec_dep_cur As Decimal = 0.0
            dec_vat = ((CDec(txt_totalht.Text) * dec_vat_rte) / 100)
            ' The total including VAT is net of the deposit. Example: 1000 excluding VAT at 20
            ' gives VAT 200, and with a deposit of 100 the total is 1100.
            dec_ttc = ((CDec(txt_totalht.Text) + dec_vat) - CDec(txt_deposit.Text))

            txt_vat.Text = dec_vat.ToString("N2")
            txt_totalttc.Text = dec_ttc.ToString("N2")

            ' Each amount is multiplied by h_lbl_rate. With rate 1.5 the example gives 1500, 300,
            ' 150 and 1650.
            dec_ht_cur = (CDec(txt_totalht.Text) * CDec(h_lbl_rate.Text))
            dec_vat_cur = (dec_vat * CDec(h_lbl_rate.Text))
            dec_dep_cur = (CDec(txt_deposit.Text) * CDec(h_lbl_rate.Text))
            dec_ttc_cur = (dec_ttc * CDec(h_lbl_rate.Text))

            txt_totalht_cur.Text = dec_ht_cur.ToString("N2")
            txt_vat_cur.Text = dec_vat_cur.ToString("N2")
            txt_deposit_cur.Text = dec_dep_cur.ToString("N2")
            txt_totalttc_cur.Text = dec_ttc_cur.ToString("N2")

            ' Reformatted with two decimals and grouping. The entered amounts are rewritten too,
            ' so these boxes always show two decimals after a calculation.
            txt_totalht.Text = FormatNumber(txt_totalht.Text, 2)
            txt_deposit.Text = FormatNumber(txt_deposit.Text, 2)
            txt_totalttc.Text = FormatNumber(txt_totalttc.Text, 2)

            txt_totalht_cur.Text = FormatNumber(txt_totalht_cur.Text, 2)
            txt_deposit_cur.Text = FormatNumber(txt_deposit_cur.Text, 2)
            txt_totalttc_cur.Text = FormatNumber(txt_totalttc_cur.Text, 2)


        Catch ex As Exception
            msg.sub_msg_000("frm_invoices / sub_calcul", Err.Description, gstr_appli)
        End Try

    End Sub

    ''' <summary>
    ''' True sets the empty state: every source is filtered to id 0, actions are disabled and the
    ''' fields cleared. False enables the actions and shows the listing again.
    ''' </summary>
    Friend Sub sub_no_records(ByVal a_arg As Boolean)

        '-----------------------
        'Controls enabled=false
        '-----------------------
        Dim bln_enb As Boolean = True

        Select Case a_arg

            Case False

                cntm_frm_list.Enabled = True
                cntm_frm_print.Enabled = True
                cntm_frm_preview.Enabled = True
                cntm_frm_modify.Enabled = True
                cntm_frm_delete.Enabled = True

                If ds_list.tbl_inv_frm.Rows.Count > 0 Then
                    If IsNothing(mnitem_1) Then
                        'Add line in ContextMenuStrip
                        mnitem_1.Name = "cntm_frm_paid"
                        mnitem_1.Text = lng.str_paid_sm
                        cntm_frm.Items.Add(New System.Windows.Forms.ToolStripSeparator())
                        cntm_frm.Items.Add(mnitem_1)
                        AddHandler mnitem_1.Click, AddressOf bt_cntm_Click
                    End If
                End If

                bt_info.Enabled = True
                bt_liste.Enabled = True
                bt_print.Enabled = True
                bt_view.Enabled = True
                bt_modify.Enabled = True
                bt_delete.Enabled = True
                lst_acount.Enabled = True
                lst_profil.Enabled = True

                lst_listing.Visible = True
                ' The padded id is shown again from h_lbl_id, the same way as in sub_flt.
                lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0")
                lbl_counter.Text = lst_listing.Items.Count.ToString

            Case True

                ' Filtering on id 0, the "no invoice" value, empties the card, customer, address,
                ' detail and order views without clearing the data.
                bnds_inv.Filter = "[id_inv] = 0"
                bnds_cust.Filter = "[id_cust] = 0"
                bnds_addr.Filter = "[id_addr] = 0"
                bnds_faddr.Filter = "[id_faddr] = 0"
                bnds_dtl.Filter = "[id_inv] = 0"
                bnds_ord_listing.Filter = "[id_inv] = 0"

                cntm_frm_list.Enabled = False
                cntm_frm_print.Enabled = False
                cntm_frm_preview.Enabled = False
                cntm_frm_modify.Enabled = False
                cntm_frm_delete.Enabled = False

                bt_info.Enabled = False
                bt_liste.Enabled = False
                bt_print.Enabled = False
                bt_view.Enabled = False
                bt_modify.Enabled = False
                bt_delete.Enabled = False
                lst_acount.Enabled = False
                lst_profil.Enabled = False

                lst_listing.Visible = False
                lbl_vat_rate.Text = ""


                ' Only text boxes placed directly on tbp_01 are cleared; controls nested in
                ' containers keep their text.
                For Each ctl As Control In tbp_01.Controls
                    If TypeOf (ctl) Is TextBox Then ctl.Text = ""
                Next

                ' h_lbl_id is reset to "0", so lbl_id shows "0000".
                h_lbl_id.Text = "0"
                lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0")
                lbl_counter.Text = lst_listing.Items.Count.ToString

        End Select

    End Sub

End Class
