''' <summary>
''' Lists one year's invoices from m_bnd.bnds_inv_lst with a customer filter and six status radios,
''' totals the shown amounts, and on a second tab lets the user give invoices a settlement date,
''' then saves them. Each radio handler rebuilds the filter from m_varsys.gstr_year and flt_cust,
''' refreshes the counter, then calls sub_calcul and sub_dgv_shown, which read the grid as already
''' filtered, so the filter must be set first. rb_checked remembers the last radio so sub_validate
''' can reapply it after saving. When m_varsys.gstr_pass_1 is "settl", the form opens on the
''' settlement tab alone. str_year, captured at load, is written back to m_varsys.gstr_year on
''' closing.
''' </summary>
Public Class lst_invoices

    ''' <summary>
    ''' Customer name already trimmed and quote-doubled for filter expressions; it changes only when
    ''' a customer is chosen, and the radio handlers reuse it.
    ''' </summary>
    Private flt_cust As String = ""
    ''' <summary>
    ''' Defaults to rb_list_1 at load, so sub_validate always has a radio to click even if the user
    ''' never picked one.
    ''' </summary>
    Private rb_checked As RadioButton
    Private str_year As String

    Private Sub lst_invoices_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' gstr_pass_1 carries both the "settl" mode flag and the invoice id passed on
        ' double-click, so it is cleared here to keep neither from leaking into the next form.
        m_varsys.gstr_pass_1 = ""
        m_varsys.gstr_year = str_year
    End Sub

    Friend Overrides Sub frm_01_mod_Load(sender As System.Object, e As EventArgs)
        MyBase.frm_01_mod_Load(sender, e)

        ' gestion du menu contextuel
        Me.ContextMenuStrip = cntm_mod

        ' Option and validate have no use on this form, and cancel is shown only while the
        ' settlement tab is active (see tbp_02_Enter).
        cntm_mod_option.Visible = False
        cntm_mod_cancel.Visible = False
        cntm_mod_validate.Visible = False
        AddHandler cntm_mod_cancel.Click, AddressOf bt_cancel_Click

        ' design
        m_fonts.sub_fonts_invoices_lst()
        m_colors.sub_clr_invoices_lst()
        m_design.sub_dsgn_invoices_lst()

        ' sub_start binds the grids, and sub_flt, further down, filters that binding, so this call
        ' must come first.
        sub_start()

        ' gestion erreurs sur modal=false qui ne capture pas gstr_error = "error"
        If m_varsys.gstr_error = "error" Then
            m_varsys.gstr_error = ""
            Me.Close()
        End If

        ' Captured after sub_start and before sub_flt, which filters on this copy rather than on
        ' the global.
        str_year = m_varsys.gstr_year
        rpv.RefreshReport()

        sub_flt()
        lst_selection.Text = ""
        ' Mono (a host fault) keeps the first customer selected behind the empty text: choosing it would change nothing.
        ' The first -1 moves the shared customer list, left on the customer last shown or added, to its first row, which
        ' the box then takes: the second clears it.
        lst_selection.SelectedIndex = -1 : lst_selection.SelectedIndex = -1
        lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)

        ' The first radio, listing all invoices, is the starting state, matching the year-only
        ' filter that sub_flt set.
        rb_checked = rb_list_1

    End Sub

    Friend Overrides Sub frm_01_mod_Shown(sender As System.Object, e As EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)

        lst_selection.Visible = True
        lbl_title.Visible = True
        lbl_subtitle.Visible = True

        ' settlement du journal vu de frm_invoices
        If m_varsys.gstr_pass_1 = "settl" Then
            lst_selection.Visible = False
            tbc_1.SelectedTab = tbp_02
            tbc_1.TabPages.Remove(tbp_01)
        End If

        ' The totals and date formatting run here, on the rows bound at load.
        sub_calcul()
        sub_dgv_shown()
        bt_cancel.Visible = False

        Me.Opacity = 100
    End Sub

    Private Sub rpv_RenderingComplete(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rpv.RenderingComplete

        ' Runs each time the viewer finishes rendering, so every report prepared in bt_print ends
        ' in a print dialog. The viewer is then emptied and reset and the cursor restored.
        rpv.PrintDialog()

        If True Then
            ' We want to cancel our report
            rpv.LocalReport.DataSources.Clear()
            rpv.Reset()
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End If

    End Sub

    ' event handlers components

    Friend Overrides Sub lst_selection_TextChanged(sender As System.Object, e As EventArgs) Handles lst_selection.SelectedValueChanged ' Mono raises no TextChanged on the first choice
        MyBase.lst_selection_TextChanged(sender, e)

        ' An empty box means all customers, so only the year is filtered.
        If lst_selection.Text = "" Then
            m_bnd.bnds_inv_lst.Filter = "[inv_year] = '" & m_varsys.gstr_year & "'"
        Else
            ' Single quotes are doubled for the DataView filter syntax, e.g. O'Neil becomes
            ' O''Neil inside '[cust_name] = ...'.
            flt_cust = Replace(Trim(lst_selection.Text), "'", "''")
            m_bnd.bnds_inv_lst.Filter = "[inv_year] = '" & m_varsys.gstr_year & "' AND " & _
                                                    "[cust_name] = '" & flt_cust & "'"
        End If
        ' Any customer change falls back to the "all" radio, which rebuilds this same filter and
        ' refreshes the counter, totals and dates.
        rb_list_1.PerformClick()
    End Sub

    Friend Overrides Sub bt_print_Click(sender As System.Object, e As EventArgs)
        MyBase.bt_print_Click(sender, e)

        ' A return of "no" from f_check_rdlc stops the print before any report work starts.
        If m_rpts.f_check_rdlc("rpt_inv_lst.rdlc") = "no" Then
            Exit Sub
        Else
            Me.Cursor = Cursors.WaitCursor
            m_rpts.sub_rpt_inv_lst(rpv)
            Me.Cursor = Cursors.Default
        End If

    End Sub

    Friend Overrides Sub bt_view_Click(sender As System.Object, e As EventArgs)
        MyBase.bt_view_Click(sender, e)

        ' Set before the modal opens, so the value is in place for frm_rpt_lst.
        m_varsys.gstr_pass_2 = "inv_lst"

        Me.Cursor = Cursors.WaitCursor
        m_functions.sub_open_modal(frm_rpt_lst)
        Me.Cursor = Cursors.Default


    End Sub

    Friend Overrides Sub rb_list_1_Click(sender As System.Object, e As EventArgs)
        MyBase.rb_list_1_Click(sender, e)

        ' The same year and customer rule as lst_selection_TextChanged, with no status condition.
        ' It uses the stored flt_cust rather than re-reading the box.
        If lst_selection.Text = "" Then
            m_bnd.bnds_inv_lst.Filter = "[inv_year] = '" & m_varsys.gstr_year & "'"
        Else
            m_bnd.bnds_inv_lst.Filter = "[inv_year] = '" & m_varsys.gstr_year & "' AND " & _
                                                    "[cust_name] = '" & flt_cust & "'"
        End If

        lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)

        rb_checked = rb_list_1
        ' The radio caption is published in gstr_pass_3, as in every other radio handler.
        m_varsys.gstr_pass_3 = rb_list_1.Text

        sub_calcul()
        sub_dgv_shown()
    End Sub

    Friend Overrides Sub rb_list_2_Click(sender As System.Object, e As EventArgs)
        MyBase.rb_list_2_Click(sender, e)

        If lst_selection.Text = "" Then
            ' Only rows whose inv_paid is not empty.
            m_bnd.bnds_inv_lst.Filter = "[inv_year] = '" & m_varsys.gstr_year & "' AND [inv_paid] Not = ''"
        Else
            m_bnd.bnds_inv_lst.Filter = "[inv_year] = '" & m_varsys.gstr_year & "' AND " & _
                                                    "[cust_name] = '" & flt_cust & "' AND " & _
                                                    "[inv_paid] Not = ''"
        End If

        lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)

        rb_checked = rb_list_2
        m_varsys.gstr_pass_3 = rb_list_2.Text

        sub_calcul()
        sub_dgv_shown()
    End Sub

    Friend Overrides Sub rb_list_3_Click(sender As System.Object, e As EventArgs)
        MyBase.rb_list_3_Click(sender, e)

        If lst_selection.Text = "" Then
            ' Only rows whose inv_paid is empty, the reverse of rb_list_2.
            m_bnd.bnds_inv_lst.Filter = "[inv_year] = '" & m_varsys.gstr_year & "' AND [inv_paid] = ''"
        Else
            m_bnd.bnds_inv_lst.Filter = "[inv_year] = '" & m_varsys.gstr_year & "' AND " & _
                                                    "[cust_name] = '" & flt_cust & "' AND " & _
                                                    "[inv_paid] = ''"
        End If

        lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)

        rb_checked = rb_list_3
        m_varsys.gstr_pass_3 = rb_list_3.Text

        sub_calcul()
        sub_dgv_shown()
    End Sub

    Friend Overrides Sub rb_list_4_Click(sender As System.Object, e As EventArgs)
        MyBase.rb_list_4_Click(sender, e)

        If lst_selection.Text = "" Then
            ' The comparison is strict: a difference of 30 is left out and 31 is kept. rb_list_5
            ' and rb_list_6 use 60 and 90 the same way.
            m_bnd.bnds_inv_lst.Filter = "[inv_year] = '" & m_varsys.gstr_year & "' AND " & _
                                                    "[difference] > 30"
        Else
            m_bnd.bnds_inv_lst.Filter = "[inv_year] = '" & m_varsys.gstr_year & "' AND " & _
                                                    "[cust_name] = '" & flt_cust & "' AND " & _
                                                    "[difference] > 30"
        End If

        lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)

        rb_checked = rb_list_4
        m_varsys.gstr_pass_3 = rb_list_4.Text

        sub_calcul()
        sub_dgv_shown()
    End Sub


    Friend Overrides Sub rb_list_5_Click(sender As System.Object, e As EventArgs)
        MyBase.rb_list_5_Click(sender, e)

        If lst_selection.Text = "" Then
            m_bnd.bnds_inv_lst.Filter = "[inv_year] = '" & m_varsys.gstr_year & "' AND " & _
                                                    "[difference] > 60"
        Else
            m_bnd.bnds_inv_lst.Filter = "[inv_year] = '" & m_varsys.gstr_year & "' AND " & _
                                                    "[cust_name] = '" & flt_cust & "' AND " & _
                                                    "[difference] > 60"
        End If

        lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)

        rb_checked = rb_list_5
        m_varsys.gstr_pass_3 = rb_list_5.Text

        sub_calcul()
        sub_dgv_shown()
    End Sub

    Friend Overrides Sub rb_list_6_Click(sender As System.Object, e As EventArgs)
        MyBase.rb_list_6_Click(sender, e)

        If lst_selection.Text = "" Then
            m_bnd.bnds_inv_lst.Filter = "[inv_year] = '" & m_varsys.gstr_year & "' AND " & _
                                                    "[difference] > 90"
        Else
            m_bnd.bnds_inv_lst.Filter = "[inv_year] = '" & m_varsys.gstr_year & "' AND " & _
                                                    "[cust_name] = '" & flt_cust & "' AND " & _
                                                    "[difference] > 90"
        End If

        lbl_counter.Text = m_varsys.fnc.f_dgv_rows_nb(dgv_list)

        rb_checked = rb_list_6
        m_varsys.gstr_pass_3 = rb_list_6.Text

        sub_calcul()
        sub_dgv_shown()
    End Sub

    Private Sub bt_validate_Click(sender As Object, e As EventArgs) Handles bt_validate.Click

        sub_validate()

    End Sub

    Private Sub bt_cancel_Click(sender As Object, e As EventArgs) Handles bt_cancel.Click

        Try
            ' Every settlement row is reset, with the box unticked, the date emptied and the flag
            ' set to "n", not only the rows with a date.
            For Each r As DataGridViewRow In dgv_list_2.Rows
                r.Cells("dgv_list_2_col_1").Value = False
                r.Cells("dgv_list_2_col_2").Value = ""
                r.Cells("dgv_list_2_col_flt").Value = "n"
            Next
            ' enregistre la base de données, appel à la procédure records
            m_records.sub_inv_updt()
            bt_cancel.Enabled = False

        Catch ex As Exception
            m_varsys.msg.sub_msg_000("lst_invoices / bt_cancel", Err.Description, _
                                    gstr_appli)
        End Try

    End Sub

    Friend Overrides Sub bt_close_Click(sender As Object, e As EventArgs)
        MyBase.bt_close_Click(sender, e)

        ' Any settlement row with a valid date is saved through sub_validate before closing, so
        ' dates entered are not lost when the user forgets to validate.
        If f_count_settl() > 0 Then
            sub_validate()
            Me.Close()
        Else
            Me.Close()
        End If

    End Sub

    Friend Overrides Sub tbp_01_Enter(sender As Object, e As EventArgs)
        MyBase.tbp_01_Enter(sender, e)

        ' Tab 1 shows the print and preview actions, both as buttons and in the context menu, and
        ' hides cancel. tbp_02_Enter does the reverse.
        lst_selection.Visible = True
        bt_print.Visible = True
        bt_view.Visible = True
        bt_cancel.Visible = False

        cntm_mod_print.Visible = True
        cntm_mod_preview.Visible = True
        cntm_mod_cancel.Visible = False

    End Sub

    Friend Overrides Sub tbp_02_Enter(sender As System.Object, e As EventArgs)
        MyBase.tbp_02_Enter(sender, e)
        lst_selection.Visible = False
        bt_print.Visible = False
        bt_view.Visible = False
        bt_cancel.Visible = True

        cntm_mod_print.Visible = False
        cntm_mod_preview.Visible = False
        cntm_mod_cancel.Visible = True

    End Sub

    Private Sub dgv_list_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles dgv_list.DataBindingComplete

    End Sub

    Private Sub dgv_list_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_list.CellEnter
        ' Together with the Paint handler, this keeps the list from ever showing a highlighted
        ' row.
        dgv_list.ClearSelection()
    End Sub

    Private Sub dgv_list_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles dgv_list.Paint
        dgv_list.ClearSelection()
    End Sub

    Private Sub dgv_list_DoubleClick(sender As Object, e As EventArgs) Handles dgv_list.DoubleClick

        If dgv_list.CurrentRow Is Nothing Then Exit Sub
        ' Overwrites gstr_pass_1, which this form also reads as the "settl" flag in Shown and in
        ' sub_validate.
        m_varsys.gstr_pass_1 = dgv_list.CurrentRow.Cells("dgv_list_col_id").Value.ToString
        m_functions.sub_open_modal(frm_invoices_cst)

        dgv_list.ClearSelection()
    End Sub

    Private Sub dgv_list_ColumnHeaderMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_list.ColumnHeaderMouseClick
        Dim field As String = dgv_list.Columns(e.ColumnIndex).DataPropertyName
        ' The grid has already flipped its glyph on this click, so its SortOrder is copied onto
        ' the table's DefaultView. With SortOrder None, the view's sort is left as it was.
        If dgv_list.SortOrder = SortOrder.Descending Then
            'sort the underlying data set in desc order
            m_bnd.ds_list.tbl_inv_lst.DefaultView.Sort = field & " DESC"
        ElseIf dgv_list.SortOrder = SortOrder.Ascending Then
            'sort underlying data set in asc order
            m_bnd.ds_list.tbl_inv_lst.DefaultView.Sort = field & " ASC"
        End If
    End Sub

    ' event handlers components 2
    Private Sub dgv_list_2_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_list_2.CellEnter

        ' The id, flag and read-only columns 3 to 5 are skipped: focus jumps on with a Tab, or
        ' with a Left on the last row.
        Dim str_col As String = dgv_list_2.Columns(dgv_list_2.CurrentCell.ColumnIndex).Name

        Select Case str_col
            Case "dgv_list_2_col_3", "dgv_list_2_col_4", "dgv_list_2_col_5", "dgv_list_2_col_id", "dgv_list_2_col_flt"
                If dgv_list_2.CurrentRow.Index = dgv_list_2.Rows.Count - 1 Then
                    SendKeys.Send("{left}")
                Else
                    SendKeys.Send("{TAB}")
                End If
                dgv_list_2.ClearSelection()
        End Select
    End Sub

    Private Sub dgv_list_2_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_list_2.CellEndEdit ' Mono (a host fault): a typed date raises no dirty state, only its end of edit
        ' Routes a finished date edit into the same check that the checkbox and dirty-state events
        ' use.
        If dgv_list_2.Columns(e.ColumnIndex).Name = "dgv_list_2_col_2" Then dgv_list_2_CurrentCellDirtyStateChanged(sender, e)
    End Sub

    Private Sub dgv_list_2_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles dgv_list_2.CurrentCellDirtyStateChanged, dgv_list_2.CellContentClick ' Mono (a host fault): a tick commits at once, with no dirty state

        Dim str_col As String = dgv_list_2.Columns(dgv_list_2.CurrentCell.ColumnIndex).Name
        Dim bln_flag As Boolean

        Select Case str_col

            Case "dgv_list_2_col_1"
                ' The edit is committed first, so the cell value read next is the new tick and not
                ' the previous one.
                dgv_list_2.EndEdit()
                bln_flag = dgv_list_2.CurrentCell.Value

                If bln_flag = True Then
                    ' Ticking stamps today's date as text, and unticking clears it, so the date
                    ' column alone decides settlement in f_count_settl and sub_validate.
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value = CStr(Today)
                Else
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value = ""
                End If

            Case "dgv_list_2_col_2"
                ' Nothing happens while the typed date is still uncommitted. The check runs once
                ' the edit ends.
                If dgv_list_2.IsCurrentCellDirty Then Exit Sub
                dgv_list_2.EndEdit()
                ' A valid date is rewritten in short date form and ticks the box; anything else
                ' clears both the date and the tick, a text that is no date with a message.
                If IsDate(dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value) = True Then
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_1").Value = True
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value = _
                        CDate(dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value).ToShortDateString
                Else
                    If Trim(Convert.ToString(dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value)) <> "" Then m_varsys.msg.sub_msg_010(m_varsys.gstr_appli)
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_1").Value = False
                    dgv_list_2.CurrentRow.Cells("dgv_list_2_col_2").Value = ""
                End If

        End Select

        ' Cancel is enabled only while at least one row holds a valid date.
        If f_count_settl() > 0 Then
            bt_cancel.Enabled = True
        Else
            bt_cancel.Enabled = False
        End If
    End Sub

    'methods
    Private Sub sub_start()
        ' The steps run in this order: context menu, form setup, texts, hidden columns, then
        ' binding.
        m_varsys.fnc.sub_start_contextmenu(Me, cntm_mod)
        m_varsys.fnc.sub_start_frm(Me)

        m_lng.sub_txt_invoices_lst()

        ' The id and flag columns stay in the grid for code to read and write, but are never
        ' shown.
        dgv_list_2_col_id.Visible = False
        dgv_list_2_col_flt.Visible = False

        ' binding aux datagrid
        m_bnd.sub_bnd_inv_lst()
    End Sub

    Private Sub sub_flt()

        Try
            m_bnd.bnds_inv_lst.Filter = "[inv_year] = '" & str_year & _
                                        "'"
            m_bnd.bnds_inv_lst.Sort = "inv_nb"
            ' The settlement source keeps the year's rows whose inv_paid is empty or whose inv_flt
            ' is "n".
            m_bnd.bnds_inv_paid.Filter = "[inv_year] = '" & str_year & _
                                         "' AND " & _
                                         "([inv_paid] = '' OR [inv_flt] = 'n')"
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("lst_invoices / sub_flt", Err.Description, _
                                    gstr_appli)
        End Try


    End Sub

    Private Sub sub_calcul()

        Dim dbl_amount_ht As Double
        Dim dbl_amount_ttc As Double
        Dim dbl_amount_vat As Double

        ' Only the rows the current filter leaves in dgv_list are summed, so the totals follow the
        ' selected radio and customer.
        For i As Integer = 0 To dgv_list.Rows.Count - 1
            dbl_amount_ht += dgv_list.Rows(i).Cells("dgv_list_col_6").Value
            dbl_amount_vat += dgv_list.Rows(i).Cells("dgv_list_col_7").Value
            dbl_amount_ttc += dgv_list.Rows(i).Cells("dgv_list_col_8").Value
        Next i

        ' N2 gives two decimals with group separators, e.g. 1234.5 becomes "1,234.50" where the
        ' culture groups with commas.
        lbl_totalht_txt.Text = dbl_amount_ht.ToString("N2")
        lbl_vat_txt.Text = dbl_amount_vat.ToString("N2")
        lbl_totalttc_txt.Text = dbl_amount_ttc.ToString("N2")

    End Sub

    Private Sub sub_validate()

        Try
            ' Closes the pending edit on the settlement source before the row flags are written.
            m_bnd.sub_bnds_end(m_bnd.bnds_inv_paid) ' Mono (a host fault): the cell Return moved into stays open; refilled so, the grid lost its rows
            ' affecte flt à 'y' dans la table des factures impayées
            For int_i As Integer = dgv_list_2.Rows.Count - 1 To 0 Step -1 ' Mono (a host fault): a row whose new flag leaves the grid's filter drops out of it at once (its row list rebuilt: a row kept from before is empty)
                Dim r As DataGridViewRow = dgv_list_2.Rows(int_i)
                ' A row is flagged "y" exactly when its date column parses as a date. Empty or
                ' invalid text gives "n".
                If IsDate(r.Cells("dgv_list_2_col_2").Value) = True Then
                    r.Cells("dgv_list_2_col_flt").Value = "y"
                Else
                    r.Cells("dgv_list_2_col_flt").Value = "n"
                End If
            Next
            ' enregistre la base de données pour mise à jour flt 
            ' et date payement dans tbl_inv_paid
            For Each dtr As DataRow In m_bnd.ds_list.tbl_inv_paid.Rows : dtr.EndEdit() : Next ' Mono's grid leaves its row edits open
            ' Pending changes to tbl_inv_paid are written, then the table is refilled from the
            ' database, before the invoice table update below.
            m_bnd.adpt_inv_paid.Update(m_bnd.ds_list.tbl_inv_paid)
            m_bnd.adpt_inv_paid.Fill(m_bnd.ds_list.tbl_inv_paid)
            ' enregistre la base de données pour mise à jour flt dans tbl_inv
            m_records.sub_inv_updt()

            If m_varsys.gstr_pass_1 <> "settl" Then
                ' perform le radiobutton autre que liste 1
                ' et annule firstvisibledisplayedRow en focus liste 1
                rb_checked.PerformClick()

                ' When the invoices form is the active MDI child, its listing is reset to its
                ' first entry.
                If frm_01_mdi.ActiveMdiChild.Name = "frm_invoices" Then
                    frm_invoices.lst_listing.SetSelected(0, True)
                End If
                sub_calcul()
            End If

            bt_cancel.Enabled = False

        Catch ex As Exception
            m_varsys.msg.sub_msg_000("lst_invoices / sub_validate", Err.Description, _
                                    gstr_appli)
        End Try

    End Sub

    ''' <summary>
    ''' Counts the rows whose date column parses as a date. An empty or unparsable cell does not
    ''' count, so an empty grid gives 0.
    ''' </summary>
    Private Function f_count_settl()

        Dim int_counter As Integer = 0

        For Each r As DataGridViewRow In dgv_list_2.Rows
            If IsDate(r.Cells("dgv_list_2_col_2").Value) = True Then
                int_counter += 1
            End If
        Next

        Return int_counter

    End Function

    Private Sub sub_dgv_shown()

        For Each r As DataGridViewRow In dgv_list.Rows
            ' Date columns 3 and 4 are rewritten as short date text whenever they parse as dates.
            If IsDate(r.Cells("dgv_list_col_3").Value) = True Then
                r.Cells("dgv_list_col_3").Value = _
                    CDate(r.Cells("dgv_list_col_3").Value).ToShortDateString
            End If
            If IsDate(r.Cells("dgv_list_col_4").Value) = True Then
                r.Cells("dgv_list_col_4").Value = _
                    CDate(r.Cells("dgv_list_col_4").Value).ToShortDateString

            End If
            ' A negative value in column 5 gets the row's own back colour as its text colour,
            ' which hides it.
            If r.Cells("dgv_list_col_5").Value < 0 Then
                ' Picks the parity of the row index: for index 4, 4/2 = 2 = Int(2), so it takes
                ' the default back colour; for index 3, 1.5 differs from 1, so it takes the
                ' alternating one.
                If r.Index / 2 = Int(r.Index / 2) Then
                    r.Cells("dgv_list_col_5").Style.ForeColor = dgv_list.RowsDefaultCellStyle.BackColor
                Else
                    r.Cells("dgv_list_col_5").Style.ForeColor = dgv_list.AlternatingRowsDefaultCellStyle.BackColor
                End If
            End If
        Next

    End Sub
End Class
