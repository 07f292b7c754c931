' Partial form class for suppliers that handles the report buttons, deletes a supplier and its
' linked rows, formats the supplier grids, and narrows every binding source to one supplier id.
' The hidden labels h_lbl_id, h_lbl_id_addr, h_lbl_id_bnk and h_lbl_id_leg hold the current ids
' and feed the print report and the delete. sub_flt sets the binding-source filters for one id and
' refreshes the labels. sub_no_records switches the form between its enabled state and an empty
' state, which filters every source to '0' and clears the text boxes. After a delete, either the
' first remaining listing item is selected or the form enters the empty state through
' sub_no_records(True).
Partial Public Class frm_suppliers
    Inherits Bralenix.frm_01_frm

    'reports procedures ------------------------------------------------------

    Friend Overrides Sub bt_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The base handler runs before the report check, so its work is done even when no report
        ' is printed.
        MyBase.bt_print_Click(sender, e)

        ' The wait cursor is shown from here on, but the form's own Cursor property is only
        ' changed once the report check has passed.
        Cursor.Current = Cursors.WaitCursor

        ' check report
        If m_rpts.f_check_rdlc("rpt_supp.rdlc") = "no" Then
            ' When f_check_rdlc answers "no" for rpt_supp.rdlc, nothing is printed and Me.Cursor
            ' is never set or reset.
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        ' The report gets the supplier, address, bank and legal ids from the hidden labels, plus
        ' the text of txt_1; sub_flt has already replaced any non-numeric id in those labels with
        ' "0".
        m_rpts.sub_rpt_supp(rpv, h_lbl_id.Text, h_lbl_id_addr.Text,
                            h_lbl_id_bnk.Text, h_lbl_id_leg.Text,
                            txt_1.Text)

        Me.Cursor = Cursors.Default

    End Sub

    Friend Overrides Sub bt_view_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MyBase.bt_view_Click(sender, e)

        ' open preview form "FRM_RPT"
        Me.Cursor = Cursors.WaitCursor

        ' The shared global gets "supp" before the modal form opens, so it already holds that
        ' value while frm_rpt is open.
        gstr_pass_2 = "supp"
        sub_open_modal(frm_rpt)

        Me.Cursor = Cursors.Default

    End Sub

    'work procedures ----------------------------------------------------------

    Friend Overrides Sub bt_modify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Only the base behaviour runs; this form adds nothing to modify.
        MyBase.bt_modify_Click(sender, e)

    End Sub

    Friend Overrides Sub bt_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The base handler runs first, then the purchase reference check decides whether the
        ' delete may continue.
        MyBase.bt_delete_Click(sender, e)

        ' check references
        bnds_prch.Filter = "[id_supp] = '" + Trim(h_lbl_id.Text) + "'"

        ' The filter compares id_supp as text against the trimmed id, e.g. id "12" gives
        ' "[id_supp] = '12'". Count is then the number of purchases that still reference the
        ' supplier. The filter is left in place on bnds_prch after this handler.
        Dim n_ref As Integer
        n_ref = bnds_prch.Count

        If n_ref > 0 Then
            ' With at least one purchase referencing the supplier, the count is shown in the
            ' message and nothing is deleted.
            msg.sub_msg_320("0", "0", n_ref, "0", gstr_appli)
            Exit Sub
        End If

        Dim n_conf As Integer
        n_conf = msg.f_msg_210(gstr_appli)
        ' No cancels the delete. Any other answer goes on to remove the supplier
        ' and all its linked rows.
        If n_conf = vbNo Then
            Exit Sub
        End If

        ' The listing stays hidden while rows are removed. It is made visible again after a
        ' remaining record has been selected, or when the delete sequence fails.
        lst_listing.Visible = False

        ' delete rows reflexion ----

        Try

            ' The id is read once so every table below is cleared with the same key. Rows.Find
            ' searches by the table's primary key and returns Nothing when no row matches, so the
            ' Delete call then raises an exception and control goes to the Catch block.
            Dim str_id As String = h_lbl_id.Text

            ' delete record in tbl_supp
            ds.tbl_supp.Rows.Find(str_id).Delete()

            ' delete record in tbl_addr
            Dim str_where As String = "id_supp"
            ' f_del_rows is called with the column name "id_supp" and the id, and its result is a
            ' text code. Only "ok" counts as success.
            Dim str_return As String = ""
            str_return = fnc.f_del_rows(ds.tbl_addr, str_where, str_id)

            ' Any result other than "ok" is shown as a message, and the sequence still goes on to
            ' the next table, so one failed table does not stop the others.
            Select Case str_return
                Case "ok"
                Case Else
                    msg.sub_msg_000("jrmfnc / f_dlt_rows",
                                    str_return,
                                    gstr_appli)
            End Select

            ' delete record in tbl_phone
            str_return = fnc.f_del_rows(ds.tbl_phone, str_where, str_id)

            Select Case str_return
                Case "ok"
                Case Else
                    msg.sub_msg_000("jrmfnc / f_dlt_rows",
                                    str_return,
                                    gstr_appli)
            End Select

            ' delete record in tbl_fax
            str_return = fnc.f_del_rows(ds.tbl_fax, str_where, str_id)

            Select Case str_return
                Case "ok"
                Case Else
                    msg.sub_msg_000("jrmfnc / f_dlt_rows",
                                    str_return,
                                    gstr_appli)
            End Select

            ' delete record in tbl_mobil
            str_return = fnc.f_del_rows(ds.tbl_mobil, str_where, str_id)

            ' Each remaining child table follows the same call-and-check pattern with the same
            ' column name and id.
            Select Case str_return
                Case "ok"
                Case Else
                    msg.sub_msg_000("jrmfnc / f_dlt_rows",
                                    str_return,
                                    gstr_appli)
            End Select

            ' delete record in tbl_mail
            str_return = fnc.f_del_rows(ds.tbl_mail, str_where, str_id)

            Select Case str_return
                Case "ok"
                Case Else
                    msg.sub_msg_000("jrmfnc / f_dlt_rows",
                                    str_return,
                                    gstr_appli)
            End Select

            ' delete record in tbl_cont
            str_return = fnc.f_del_rows(ds.tbl_cont, str_where, str_id)

            Select Case str_return
                Case "ok"
                Case Else
                    msg.sub_msg_000("jrmfnc / f_dlt_rows",
                                    str_return,
                                    gstr_appli)
            End Select

            ' delete record in tbl_leg
            str_return = fnc.f_del_rows(ds.tbl_leg, str_where, str_id)

            Select Case str_return
                Case "ok"
                Case Else
                    msg.sub_msg_000("jrmfnc / f_dlt_rows",
                                    str_return,
                                    gstr_appli)
            End Select

            ' delete record in tbl_bnk
            str_return = fnc.f_del_rows(ds.tbl_bnk, str_where, str_id)

            Select Case str_return
                Case "ok"
                Case Else
                    msg.sub_msg_000("jrmfnc / f_dlt_rows",
                                    str_return,
                                    gstr_appli)
            End Select

            ' delete record in tbl_srv
            str_return = fnc.f_del_rows(ds.tbl_srv, str_where, str_id)

            Select Case str_return
                Case "ok"
                Case Else
                    msg.sub_msg_000("jrmfnc / f_dlt_rows",
                                    str_return,
                                    gstr_appli)
            End Select

            ' update languages relationships
            sub_supp_updt()

        Catch ex As Exception
            ' After an exception, any child deletes not yet reached are skipped. The handler then
            ' makes lst_listing visible again and leaves without refreshing the listing.
            msg.sub_msg_000("frm_suppliers / bt_delete",
                            Err.Description,
                            gstr_appli)
            lst_listing.Visible = True
            Exit Sub
        End Try

        ' update languages relationships
        sub_supp_updt()

        ' check for empty listing
        If ds.tbl_supp.Count < 1 Then

            ' This runs when tbl_supp has no rows left after the deletes. sub_no_records(True)
            ' puts the form into its empty state, and on this path the listing is not made visible
            ' again.
            msg.sub_msg_300(gstr_appli)

            ' open no records state
            sub_no_records(True)

            Exit Sub
        End If

        ' select an existing record
        lbl_counter.Text = lst_listing.Items.Count.ToString
        ' The counter is read from the listing before the selection. Index 0 is the first
        ' remaining entry, and lst_listing.Text then returns that entry's text for the subtitle.
        lst_listing.SetSelected(0, True)

        ' set a label subtitle
        lbl_subtitle.Text = lst_listing.Text

        ' enable field
        lst_listing.Visible = True

    End Sub

    'lng --------------------------------------------------------------------

    Private Sub dgv_services_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_services.DataBindingComplete

        ' After each binding pass, every service row is rewritten for display. The source and
        ' target language ids select combo values through f_dgv_cbx, and the "y"/"n" flags become
        ' checkbox values in columns 9, 10 and 11.
        Dim row As DataGridViewRow

        For Each row In dgv_services.Rows

            ' combo languages list

            If row.Cells("dgv_services_col_id_slng").Value >= 0 Then
                ' A negative language id leaves the combo cell as it was.
                row.Cells("dgv_services_col_1").Value = fnc.f_dgv_cbx(row.Cells("dgv_services_col_1"), row.Cells("dgv_services_col_id_slng").Value)
            End If

            If row.Cells("dgv_services_col_id_tlng").Value >= 0 Then
                row.Cells("dgv_services_col_2").Value = fnc.f_dgv_cbx(row.Cells("dgv_services_col_2"), row.Cells("dgv_services_col_id_tlng").Value)
            End If

            ' records import checkbox

            If row.Cells("dgv_services_col_cons").Value = "n" Then
                ' Only "n" and "y" change the checkbox. With any other flag value the cell keeps
                ' its previous value, e.g. cons "y" sets col_9 to True, while an empty flag leaves
                ' it untouched.
                row.Cells("dgv_services_col_9").Value = False
            End If
            If row.Cells("dgv_services_col_cons").Value = "y" Then
                row.Cells("dgv_services_col_9").Value = True
            End If

            If row.Cells("dgv_services_col_sim").Value = "n" Then
                row.Cells("dgv_services_col_10").Value = False
            End If
            If row.Cells("dgv_services_col_sim").Value = "y" Then
                row.Cells("dgv_services_col_10").Value = True
            End If

            If row.Cells("dgv_services_col_judge").Value = "n" Then
                row.Cells("dgv_services_col_11").Value = False
            End If
            If row.Cells("dgv_services_col_judge").Value = "y" Then
                row.Cells("dgv_services_col_11").Value = True
            End If

        Next

    End Sub

    ' cell enter ----------------------------------------------------------------

    Private Sub dgv_phone_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_phone.CellEnter
        ' Clearing the selection on cell entry, and again on every repaint, keeps these grids from
        ' showing a highlighted row or cell.
        dgv_phone.ClearSelection()

    End Sub

    Private Sub dgv_phone_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_phone.Paint
        dgv_phone.ClearSelection()

    End Sub

    ' dgv

    Private Sub dgv_mobil_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_mobil.CellEnter
        dgv_mobil.ClearSelection()

    End Sub

    Private Sub dgv_mobil_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_mobil.Paint
        dgv_mobil.ClearSelection()

    End Sub

    ' dgv

    Private Sub dgv_fax_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_fax.CellEnter
        dgv_fax.ClearSelection()

    End Sub

    Private Sub dgv_fax_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_fax.Paint
        dgv_fax.ClearSelection()

    End Sub

    ' dgv

    Private Sub dgv_mail_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_mail.CellEnter
        dgv_mail.ClearSelection()

    End Sub

    ' dgv

    Private Sub dgv_mail_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_mail.Paint
        dgv_mail.ClearSelection()

    End Sub

    ' dgv (send mail)

    Private Sub dgv_mail_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgv_mail.DoubleClick

        ' With no rows there is no current row, so reading CurrentRow below would fail.
        If dgv_mail.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim mail As String
        ' The address is read from the current row's dgv_mail_col_1 cell, i.e. the row the
        ' double-click left current.
        mail = dgv_mail.CurrentRow.Cells("dgv_mail_col_1").Value.ToString

        ' Despite its prefix this is a Boolean. When it is False a message is shown and no mail is
        ' sent. Otherwise the mail goes out with an empty second argument and the current
        ' language.
        Dim str_conn As Boolean = wb.f_check_connexion()

        If str_conn = False Then
            msg.sub_msg_001(gstr_appli)
        Else
            fnc.sub_send_mail(mail, "", gstr_lng, gstr_appli)
        End If

    End Sub

    ' dgv

    Private Sub dgv_contacts_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_contacts.CellEnter
        dgv_contacts.ClearSelection()

    End Sub

    Private Sub dgv_contacts_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_contacts.Paint
        dgv_contacts.ClearSelection()

    End Sub

    ' dgv_services

    Private Sub dgv_services_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_services.CellEnter
        dgv_services.ClearSelection()

    End Sub

    Private Sub dgv_services_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_services.Paint
        dgv_services.ClearSelection()


    End Sub

    'db procedures --------------------------------------------------------------

    ' start ---------------------------------------------------------------------

    Private Sub sub_start()

        ' open form
        fnc.sub_start_contextmenu(Me, cntm_frm)
        ' The context menu is wired before the common form setup, and the texts load before the
        ' data is bound. Sorting is switched off for dgv_services only, before m_bnd.sub_bnd_supp
        ' binds the table.
        fnc.sub_start_frm(Me)

        ' load tooltip
        m_lng.sub_txt_suppliers()

        ' block sort datagridview in services tab
        fnc.sub_dgv_allow(dgv_services, False)

        ' open table
        m_bnd.sub_bnd_supp()

    End Sub

    ' filter and format display -------------------------------------------------

    Friend Sub sub_flt(ByVal a_id As Object)

        ' check hidden fields

        If Not IsNumeric(h_lbl_id.Text) Then
            ' Any non-numeric hidden id, e.g. an empty label, becomes "0". This gives lbl_id
            ' "0000" and passes numeric ids to the report.
            h_lbl_id.Text = "0"
        End If

        If Not IsNumeric(h_lbl_id_addr.Text) Then
            h_lbl_id_addr.Text = "0"
        End If

        If Not IsNumeric(h_lbl_id_leg.Text) Then
            h_lbl_id_leg.Text = "0"
        End If

        If Not IsNumeric(h_lbl_id_bnk.Text) Then
            h_lbl_id_bnk.Text = "0"
        End If

        Try

            ' A non-numeric a_id, such as "", leaves every filter as it was. CInt rounds a
            ' fractional id before it is quoted, e.g. "7.6" becomes '8'. Address, contact, legal
            ' and bank rows must also have id_cust '0', which excludes rows tied to a customer,
            ' while phone, fax, mobile, mail and services filter on the supplier alone.
            If IsNumeric(a_id) Then
                bnds_supp.Filter = "[id_supp] = '" + CStr(CInt(a_id)) + "'"
                bnds_addr.Filter = "[id_supp] = '" + CStr(CInt(a_id)) + "' AND [id_cust] = '0'"
                bnds_phone.Filter = "[id_supp] = '" + CStr(CInt(a_id)) + "'"
                bnds_fax.Filter = "[id_supp] = '" + CStr(CInt(a_id)) + "'"
                bnds_mobil.Filter = "[id_supp] = '" + CStr(CInt(a_id)) + "'"
                bnds_mail.Filter = "[id_supp] = '" + CStr(CInt(a_id)) + "'"
                bnds_cont.Filter = "[id_supp] = '" + CStr(CInt(a_id)) + "' AND [id_cust] = '0'"
                bnds_leg.Filter = "[id_supp] = '" + CStr(CInt(a_id)) + "' AND [id_cust] = '0'"
                bnds_bnk.Filter = "[id_supp] = '" + CStr(CInt(a_id)) + "' AND [id_cust] = '0'"
                bnds_srv.Filter = "[id_supp] = '" + CStr(CInt(a_id)) + "'"
                dgv_services_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): its grid raises no DataBindingComplete for a list refiltered
            End If
            ' Mono (a host fault): boxes bound to a source the filter leaves empty keep the previous supplier's text.
            For Each bnds As BindingSource In {bnds_supp, bnds_addr, bnds_leg, bnds_bnk}
                If bnds.Count = 0 Then For Each b As Binding In bnds.CurrencyManager.Bindings : b.Control.Text = "" : Next
            Next
            ' No supplier shown: no tick of one.
            If bnds_supp.Count = 0 Then cbx_direct.Checked = False

            ' legal entity labels
            lbl_addr_nb.Text = fnc.f_position(bnds_addr)
            ' The position labels are computed after the filters, so they describe the filtered
            ' address, legal and bank sources.
            lbl_legal_nb.Text = fnc.f_position(bnds_leg)
            lbl_bank_nb.Text = fnc.f_position(bnds_bnk)

            ' Ids shorter than four digits are zero-padded, e.g. "7" becomes "0007"; longer ids
            ' such as "12345" stay unchanged.
            lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0"c)

            ' The subtitle joins txt_1 and txt_2 with a single space.
            lbl_subtitle.Text = txt_1.Text + " " + txt_2.Text

        Catch ex As Exception
            ' On an exception the message is shown and the remaining label updates after the
            ' failing step are skipped.
            msg.sub_msg_000("frm_suppliers / sub_flt",
                            Err.Description,
                            gstr_appli)
            Exit Sub
        End Try

    End Sub

    ' no records state ----------------------------------------------------------

    Friend Sub sub_no_records(ByVal a_arg As Boolean)

        ' The argument reads as "no records": the case Not SB_RECORDS (False) enables everything,
        ' and True, as passed by bt_delete, switches to the empty state.
        Const SB_RECORDS As Boolean = True

        Select Case a_arg

            Case Not SB_RECORDS

                ' toolstrip
                cntm_frm_list.Enabled = True
                cntm_frm_option.Enabled = True
                cntm_frm_print.Enabled = True
                cntm_frm_preview.Enabled = True
                cntm_frm_modify.Enabled = True
                cntm_frm_delete.Enabled = True

                ' buttons
                bt_liste.Enabled = True
                bt_option.Enabled = True
                bt_print.Enabled = True
                bt_view.Enabled = True
                bt_modify.Enabled = True
                bt_delete.Enabled = True

                'buttons enabled when records

                ' for tab 1
                lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0"c)
                ' The counter shows how many items the listing holds when the form is re-enabled.
                lbl_counter.Text = lst_listing.Items.Count.ToString

            Case SB_RECORDS

                ' Every source is filtered to id_supp '0', so only rows whose id_supp is 0 can
                ' still show.
                bnds_supp.Filter = "[id_supp] = '0'"
                bnds_addr.Filter = "[id_supp] = '0' AND [id_cust] = '0'"
                bnds_phone.Filter = "[id_supp] = '0' AND [id_cust] = '0'"
                bnds_fax.Filter = "[id_supp] = '0' AND [id_cust] = '0'"
                bnds_mobil.Filter = "[id_supp] = '0' AND [id_cust] = '0'"
                bnds_mail.Filter = "[id_supp] = '0' AND [id_cust] = '0'"
                bnds_cont.Filter = "[id_supp] = '0' AND [id_cust] = '0'"
                bnds_leg.Filter = "[id_supp] = '0' AND [id_cust] = '0'"
                bnds_bnk.Filter = "[id_supp] = '0' AND [id_cust] = '0'"
                bnds_srv.Filter = "[id_supp] = '0'"

                ' toolstrip
                cntm_frm_list.Enabled = False
                cntm_frm_option.Enabled = False
                cntm_frm_print.Enabled = False
                cntm_frm_preview.Enabled = False
                cntm_frm_modify.Enabled = False
                cntm_frm_delete.Enabled = False

                ' buttons
                bt_liste.Enabled = False
                bt_option.Enabled = False
                bt_print.Enabled = False
                bt_view.Enabled = False
                bt_modify.Enabled = False
                bt_delete.Enabled = False

                ' clear fields

                ' for tab 1

                For Each ctrl As Control In tbp_01.Controls
                    ' Only TextBox controls placed directly on tbp_01 are cleared; boxes nested
                    ' inside other containers keep their text.
                    If TypeOf ctrl Is TextBox Then ctrl.Text = ""
                Next
                ' Mono (a host fault): boxes bound to a source filtered empty keep their text; sub_flt, given no id, keeps the filters above, empties them and sets the counters.
                sub_flt("")

                ' The id resets to "0", so lbl_id shows "0000" and the counter reflects the
                ' listing as it now stands.
                h_lbl_id.Text = "0"
                lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0"c)
                lbl_counter.Text = lst_listing.Items.Count.ToString

        End Select

    End Sub

End Class
