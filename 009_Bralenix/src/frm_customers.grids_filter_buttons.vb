' Drives the customer form's detail views and the buttons that act on the shown customer. sub_flt
' narrows every binding source to one customer id and refreshes the position and id labels.
' sub_no_records switches the commands on or off and, when there are no records, calls sub_flt("")
' to blank the view. bt_delete_Click first counts estimates, orders and invoices for the id held
' in h_lbl_id. If there are none, it deletes the customer and its dependent rows, then calls
' sub_no_records or sub_flt depending on what is left. The hidden label h_lbl_id carries the
' current id between these methods.
Partial Public Class frm_customers
    Inherits frm_01_frm


    ''' <summary>
    ''' The base handler runs first. The shared gstr_pass_2 is then set to "cust" before frm_rpt is
    ''' opened, and the wait cursor stays until sub_open_modal returns.
    ''' </summary>
    Friend Overrides Sub bt_view_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_view_Click(sender, e)

        Cursor = Cursors.WaitCursor
        gstr_pass_2 = "cust"

        sub_open_modal(frm_rpt)

        Cursor = Cursors.Default

    End Sub


    ''' <summary>
    ''' Each of the phone, mobile, fax, mail and contact grids clears its selection on both
    ''' CellEnter and Paint, so no row stays highlighted after focus moves or the grid repaints.
    ''' </summary>
    Private Sub dgv_phone_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_phone.CellEnter
        dgv_phone.ClearSelection()
    End Sub

    Private Sub dgv_phone_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_phone.Paint
        dgv_phone.ClearSelection()
    End Sub

    Private Sub dgv_mobil_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_mobil.CellEnter
        dgv_mobil.ClearSelection()
    End Sub

    Private Sub dgv_mobil_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_mobil.Paint
        dgv_mobil.ClearSelection()
    End Sub

    Private Sub dgv_fax_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_fax.CellEnter
        dgv_fax.ClearSelection()
    End Sub

    Private Sub dgv_fax_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_fax.Paint
        dgv_fax.ClearSelection()
    End Sub

    Private Sub dgv_mail_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_mail.CellEnter
        dgv_mail.ClearSelection()
    End Sub

    Private Sub dgv_mail_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_mail.Paint
        dgv_mail.ClearSelection()
    End Sub

    Private Sub dgv_mail_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_mail.DoubleClick


        ' An empty grid exits here, before CurrentRow is read.
        If dgv_mail.Rows.Count = 0 Then Exit Sub

        Dim str_mailadr As String = dgv_mail.CurrentRow.Cells("dgv_mail_col_1").Value.ToString
        ' Without a connection, message 001 is shown and no mail is started.
        Dim bln_chk_connexion As Boolean = wb.f_check_connexion

        If bln_chk_connexion = False Then
            msg.sub_msg_001(gstr_appli)
            Exit Sub
        End If

        fnc.sub_send_mail(str_mailadr, "", gstr_lng, gstr_appli)

    End Sub

    Private Sub dgv_contacts_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_contacts.CellEnter
        dgv_contacts.ClearSelection()
    End Sub

    Private Sub dgv_contacts_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_contacts.Paint
        dgv_contacts.ClearSelection()
    End Sub

    Private Sub sub_start()

        ' Runs in this order: context menu, common form setup, texts, then the bindings.
        fnc.sub_start_contextmenu(Me, cntm_frm)
        fnc.sub_start_frm(Me)
        sub_txt_customers()
        sub_bnd_cust()

    End Sub

    '<summary>
    ' Filter the records
    '</summary>
    Friend Overloads Sub sub_flt(ByVal a_id As String)

        ' Non-numeric hidden ids are reset to "0", so the PadLeft below never works on arbitrary
        ' text.
        If IsNumeric(h_lbl_id.Text) = False Then h_lbl_id.Text = "0"
        If IsNumeric(h_lbl_id_addr.Text) = False Then h_lbl_id_addr.Text = "0"
        If IsNumeric(h_lbl_id_leg.Text) = False Then h_lbl_id_leg.Text = "0"
        If IsNumeric(h_lbl_id_bnk.Text) = False Then h_lbl_id_bnk.Text = "0"

        Try

            ' A non-numeric a_id, such as "", leaves the current filters in place, but the
            ' blanking and labels below still run.
            If IsNumeric(a_id) = True Then

                ' The id is converted before it is quoted, so "12" gives [id_cust] = '12'. A value
                ' such as "3.7" passes IsNumeric and CType rounds it to 4. A numeric string too
                ' large for Integer throws, and the Catch reports it.
                bnds_cust.Filter = "[id_cust] = '" & CType(a_id, Integer) & "'"
                ' Address, contact, legal and bank rows must also have id_supp '0', so rows tied
                ' to a supplier are left out. The other sources filter on id_cust alone.
                bnds_addr.Filter = "[id_cust] = '" & CType(a_id, Integer) & "' AND [id_supp] = '0'"
                bnds_faddr.Filter = "[id_cust] = '" & CType(a_id, Integer) & "'"
                bnds_phone.Filter = "[id_cust] = '" & CType(a_id, Integer) & "'"
                bnds_fax.Filter = "[id_cust] = '" & CType(a_id, Integer) & "'"
                bnds_mobil.Filter = "[id_cust] = '" & CType(a_id, Integer) & "'"
                bnds_mail.Filter = "[id_cust] = '" & CType(a_id, Integer) & "'"
                bnds_cont.Filter = "[id_cust] = '" & CType(a_id, Integer) & "' AND [id_supp] = '0'"
                bnds_leg.Filter = "[id_cust] = '" & CType(a_id, Integer) & "' AND [id_supp] = '0'"
                bnds_bnk.Filter = "[id_cust] = '" & CType(a_id, Integer) & "' AND [id_supp] = '0'"
            End If
            ' Mono (a host fault): boxes bound to a source the filter leaves empty keep the previous customer's text (h_lbl_id its id).
            For Each bnds As BindingSource In {bnds_cust, bnds_addr, bnds_faddr, bnds_leg, bnds_bnk}
                ' Only the five sources bound to boxes are listed; the grid sources are not.
                If bnds.Count = 0 Then For Each b As Binding In bnds.CurrencyManager.Bindings : b.Control.Text = "" : Next
            Next
            ' No customer shown: no tick of one (the ticks follow h_lbl_direct and h_lbl_logo only when they hold y or n).
            If bnds_cust.Count = 0 Then cbx_direct.Checked = False : cbx_logo.Checked = False


            ' The counters are read after filtering, so they reflect the new customer's rows.
            lbl_addr_nb.Text = fnc.f_position(bnds_addr)
            lbl_faddr_nb.Text = fnc.f_position(bnds_faddr)
            lbl_legal_nb.Text = fnc.f_position(bnds_leg)
            lbl_bank_nb.Text = fnc.f_position(bnds_bnk)

            ' For example, "7" becomes "0007", and "12345" is left as it is. A blanked h_lbl_id
            ' gives "0000".
            lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0"c)
            lbl_subtitle.Text = txt_1.Text

        Catch ex As Exception
            ' Any failure is reported, and the labels keep whatever the steps before it had set.
            msg.sub_msg_000("frm_customers / bt_sub_flt", Err.Description, gstr_appli)
            Exit Sub

        End Try

    End Sub

    '<summary>
    ' Set the appearence of interface depending on this situation
    '</summary>
    Friend Overloads Sub sub_no_records(ByVal a_arg As Boolean)

        ' False re-enables the menu and buttons and refreshes the id and counter. True filters
        ' every source to id 0, disables the same commands and clears the boxes.
        Select Case a_arg

            Case Is = False

                cntm_frm_list.Enabled = True
                cntm_frm_print.Enabled = True
                cntm_frm_preview.Enabled = True
                cntm_frm_modify.Enabled = True
                cntm_frm_delete.Enabled = True

                bt_liste.Enabled = True
                bt_print.Enabled = True
                bt_view.Enabled = True
                bt_modify.Enabled = True
                bt_delete.Enabled = True

                lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0"c)
                lbl_counter.Text = lst_listing.Items.Count.ToString

            Case Is = True

                bnds_cust.Filter = "[id_cust] = '0'"
                bnds_addr.Filter = "[id_supp] = '0' AND [id_cust] = '0'"
                bnds_phone.Filter = "[id_supp] = '0' AND [id_cust] = '0'"
                bnds_fax.Filter = "[id_supp] = '0' AND [id_cust] = '0'"
                bnds_mobil.Filter = "[id_supp] = '0' AND [id_cust] = '0'"
                bnds_mail.Filter = "[id_supp] = '0' AND [id_cust] = '0'"
                bnds_cont.Filter = "[id_supp] = '0' AND [id_cust] = '0'"
                bnds_leg.Filter = "[id_supp] = '0' AND [id_cust] = '0'"
                bnds_bnk.Filter = "[id_supp] = '0' AND [id_cust] = '0'"

                cntm_frm_list.Enabled = False
                cntm_frm_print.Enabled = False
                cntm_frm_preview.Enabled = False
                cntm_frm_modify.Enabled = False
                cntm_frm_delete.Enabled = False

                bt_liste.Enabled = False
                bt_print.Enabled = False
                bt_view.Enabled = False
                bt_modify.Enabled = False
                bt_delete.Enabled = False

                Dim ctrl As Control
                ' Only TextBoxes directly in tbp_01 are cleared; boxes inside nested containers
                ' are not reached.
                For Each ctrl In tbp_01.Controls
                    If TypeOf ctrl Is TextBox Then
                        ctrl.Text = ""
                    End If
                Next ctrl
                ' Mono (a host fault): boxes bound to a source filtered empty keep their text; sub_flt, given no id, keeps the filters above, empties them and sets the counters.
                sub_flt("")

                ' Set after sub_flt, which may have blanked it, so lbl_id shows "0000".
                h_lbl_id.Text = "0"
                lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0"c)
                lbl_counter.Text = lst_listing.Items.Count.ToString

        End Select

    End Sub

    ''' <summary>
    ''' Nothing is added to the base behaviour.
    ''' </summary>
    Friend Overrides Sub bt_modify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_modify_Click(sender, e)

    End Sub

    Friend Overrides Sub bt_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_delete_Click(sender, e)

        ' The trimmed hidden id is compared as a quoted value against id_cust in each document
        ' table. An empty view (Occasional or Regular) has none (sub_flt blanks it): '' cannot be compared with the Int32
        ' id_cust once a table has a row, so it is given as '-1', no document's, and the delete goes on as with none.
        Dim _id As String = If(Trim(h_lbl_id.Text) = "", "-1", Trim(h_lbl_id.Text))
        bnds_est.Filter = "[id_cust] = '" & _id & "'"
        bnds_ord.Filter = "[id_cust] = '" & _id & "'"
        bnds_inv.Filter = "[id_cust] = '" & _id & "'"

        Dim _cpt_est As Integer = bnds_est.Count
        Dim _cpt_ord As Integer = bnds_ord.Count
        Dim _cpt_inv As Integer = bnds_inv.Count

        ' Any linked document blocks the delete. For example, 2 estimates, no orders and 1 invoice
        ' gives sub_msg_320("2", "0", "0", "1"), and nothing is removed. The three document
        ' filters stay set after this handler.
        If _cpt_est > 0 Or _cpt_ord > 0 Or _cpt_inv > 0 Then
            msg.sub_msg_320(CStr(_cpt_est), CStr(_cpt_ord), "0", CStr(_cpt_inv), gstr_appli)

        Else

            Dim int_answer As Integer = msg.f_msg_210(gstr_appli)
            ' No cancels before any row is touched.
            If int_answer = vbNo Then Exit Sub

            ' The listing is made visible again only in the Catch and in the branch where
            ' customers remain.
            lst_listing.Visible = False

            Try
                Dim _str As String = Me.h_lbl_id.Text

                ' Find looks up the primary key. If no row matches, Find returns Nothing and the
                ' Delete call throws, which the Catch handles.
                ds.tbl_cust.Rows.Find(_str).Delete()

                Dim _pkcol As String = "id_cust"
                Dim _err As String = ""

                ' Each dependent table is cleared by id_cust. A result other than "ok" is shown as
                ' a message, but the next table is still processed, so a failure in one does not
                ' stop the others.
                _err = fnc.f_del_rows(ds.tbl_addr, _pkcol, CType(_str, Integer))

                Select Case _err

                    Case Is = "ok"

                    Case Else
                        msg.sub_msg_000("jrmfnc / f_dlt_rows", _err, gstr_appli)

                End Select


                _err = fnc.f_del_rows(ds.tbl_faddr, _pkcol, CType(_str, Integer))

                Select Case _err

                    Case Is = "ok"

                    Case Else
                        msg.sub_msg_000("jrmfnc / f_dlt_rows", _err, gstr_appli)

                End Select

                _err = fnc.f_del_rows(ds.tbl_phone, _pkcol, CType(_str, Integer))

                Select Case _err

                    Case Is = "ok"

                    Case Else
                        msg.sub_msg_000("jrmfnc / f_dlt_rows", _err, gstr_appli)

                End Select

                _err = fnc.f_del_rows(ds.tbl_fax, _pkcol, CType(_str, Integer))

                Select Case _err

                    Case Is = "ok"

                    Case Else
                        msg.sub_msg_000("jrmfnc / f_dlt_rows", _err, gstr_appli)

                End Select

                _err = fnc.f_del_rows(ds.tbl_mobil, _pkcol, CType(_str, Integer))

                Select Case _err

                    Case Is = "ok"

                    Case Else
                        msg.sub_msg_000("jrmfnc / f_dlt_rows", _err, gstr_appli)

                End Select

                _err = fnc.f_del_rows(ds.tbl_mail, _pkcol, CType(_str, Integer))

                Select Case _err

                    Case Is = "ok"

                    Case Else
                        msg.sub_msg_000("jrmfnc / f_dlt_rows", _err, gstr_appli)

                End Select

                _err = fnc.f_del_rows(ds.tbl_cont, _pkcol, CType(_str, Integer))

                Select Case _err

                    Case Is = "ok"

                    Case Else
                        msg.sub_msg_000("jrmfnc / f_dlt_rows", _err, gstr_appli)

                End Select

                _err = fnc.f_del_rows(ds.tbl_leg, _pkcol, CType(_str, Integer))

                Select Case _err

                    Case Is = "ok"

                    Case Else
                        msg.sub_msg_000("jrmfnc / f_dlt_rows", _err, gstr_appli)

                End Select

                _err = fnc.f_del_rows(ds.tbl_bnk, _pkcol, CType(_str, Integer))

                Select Case _err

                    Case Is = "ok"

                    Case Else
                        msg.sub_msg_000("jrmfnc / f_dlt_rows", _err, gstr_appli)

                End Select


                ' Called inside the Try so that its exceptions reach the same Catch.
                sub_cust_updt()

            Catch ex As Exception
                msg.sub_msg_000("frm_customers / bt_delete", Err.Description, gstr_appli)
                ' The listing hidden above is shown again (an empty view, Occasional or Regular, gives no id to delete).
                lst_listing.Visible = True
                Exit Sub

            End Try

            ' Runs again after the Try, before the remaining customer rows are counted.
            sub_cust_updt()

            ' With no customer rows left, the form switches to its no-records state and message
            ' 300 follows.
            If ds.tbl_cust.Rows.Count < 1 Then
                sub_no_records(True)
                msg.sub_msg_300(gstr_appli)

            Else
                Me.lbl_counter.Text = lst_listing.Items.Count.ToString
                ' The listing shows Regular or Occasional customers only: the one deleted may have been the last listed,
                ' and the view is then emptied as rb_occas_Click empties it.
                If lst_listing.Items.Count > 0 Then
                    ' Selecting the first entry keeps a customer current after the delete.
                    lst_listing.SetSelected(0, True)
                Else
                    sub_flt("0")
                End If
                ' Taken from the listing's selected text, which is empty when nothing is listed.
                lbl_subtitle.Text = lst_listing.Text

                lst_listing.Visible = True

            End If

        End If

    End Sub

End Class
