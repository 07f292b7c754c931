Partial Public Class frm_suppliers_mdf
    Inherits Bralenix.frm_01_mod

    Private Sub frm_suppliers_mdf_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing on close releases the form and its controls once the user is done with it.
        If Not Me.Modal Then Me.Dispose() ' sub_open_modal disposes it: Mono's modal loop breaks on a form disposed while closing
    End Sub

    Friend Overrides Sub frm_01_mod_Load(sender As Object, e As EventArgs)
        MyBase.frm_01_mod_Load(sender, e)
        ' contextmenu
        ContextMenuStrip = cntm_mod
        cntm_mod_option.Visible = False
        cntm_mod_print.Visible = False
        cntm_mod_preview.Visible = False
        cntm_mod_close.Visible = False
        ' The context menu's cancel and validate items run the same handlers as the form's
        ' buttons.
        AddHandler cntm_mod_cancel.Click, AddressOf bt_cancel_Click
        AddHandler cntm_mod_validate.Click, AddressOf bt_validate_Click
        ' personnalize
        m_fonts.sub_fonts_suppliers_mdf()
        m_colors.sub_clr_suppliers_mdf()
        m_design.sub_dsgn_suppliers_mdf()

        sub_start()
        bnds_cont.Sort = "id_cont" ' Mono (a host fault): as in the add form, a contact ended by Return, sorted in by name before the others, moved the rows under the grid's current cell and the click put back (a click edited another contact); sorted by name again once saved
        ' sub_start flags failure through gstr_error; it is cleared before closing so the next
        ' form does not see it.
        If gstr_error = "error" Then
            gstr_error = ""
            Me.Close()
            Exit Sub
        End If
        sub_flt(gstr_pass_1)
        ' Only "y" or "n" set the direct-supplier box; any other value leaves it as designed.
        ' cbx_direct_Click writes the same two values back.
        If h_lbl_cat.Text = "n" Then cbx_direct.Checked = False
        If h_lbl_cat.Text = "y" Then cbx_direct.Checked = True
        lbl_subtitle.Text = txt_1.Text + " " + txt_2.Text
        ' The id is shown with at least four digits, for example "7" as "0007"; longer ids are
        ' shown unchanged.
        lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0"c)
        ' Kept after sub_flt so that it holds the id of the record just loaded.
        str_id_supp = h_lbl_id.Text
        ' A readable date is rewritten in the short date format of the current culture; text that
        ' is not a date is left as entered.
        If IsDate(txt_rdate.Text) Then
            txt_rdate.Text = CDate(txt_rdate.Text).ToShortDateString
        End If
    End Sub

    Friend Overrides Sub frm_01_mod_Shown(sender As Object, e As EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)
        txt_1.Select()
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        ' Opacity is a fraction, so any value of 1 or more shows the form fully opaque.
        Opacity = 100
    End Sub

    Private Sub frm_suppliers_mdf_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If dgv_services.ContainsFocus = True Then
            With dgv_services
                ' Columns 2 to 7 of the services grid hold decimal amounts, so only keys typed
                ' there get their separator swapped; other columns keep the key as typed.
                If .CurrentCell.ColumnIndex = 2 _
                    Or .CurrentCell.ColumnIndex = 3 _
                    Or .CurrentCell.ColumnIndex = 4 _
                    Or .CurrentCell.ColumnIndex = 5 _
                    Or .CurrentCell.ColumnIndex = 6 _
                    Or .CurrentCell.ColumnIndex = 7 Then
                    ' For "EN" a typed comma becomes a point, and for any other language a typed
                    ' point becomes a comma, so "12,5" entered in English reads "12.5" and "12.5"
                    ' entered in any other language reads "12,5".
                    Select Case gstr_lng
                        Case Is = "EN"
                            If e.KeyChar = "," Then e.KeyChar = "."c
                        Case Else
                            If e.KeyChar = "." Then e.KeyChar = ","c
                    End Select
                End If
            End With
        End If
    End Sub

    Private Sub txt_rdate_Leave(sender As Object, e As EventArgs) Handles txt_rdate.Leave
        ' An empty or blank date is accepted without any check.
        If Trim(txt_rdate.Text) = String.Empty Then
        Else
            Dim return_ As String = fnc.f_date_check(txt_rdate)
            ' "ok" needs no action, "exit" shows the invalid-date message, and any other result is
            ' the error text from the check and is reported as such.
            Select Case return_
                Case Is = "ok"

                Case Is = "exit"
                    msg.sub_msg_010(gstr_appli)
                Case Else
                    msg.sub_msg_000("jrmfnc / sub_date_check", return_, gstr_appli)
            End Select
        End If
    End Sub

    Private Sub cbx_direct_Click(sender As Object, e As EventArgs) Handles cbx_direct.Click
        If cbx_direct.Checked = True Then
            h_lbl_cat.Text = "y"
        Else
            h_lbl_cat.Text = "n"
        End If
        h_lbl_cat.DataBindings("Text").WriteValue() ' Mono (a host fault): EndEdit takes no value that code set into a bound label
    End Sub

    Private Sub bt_dlt_addr_Click(sender As Object, e As EventArgs) Handles bt_dlt_addr.Click
        ' With a single row in the grid nothing is deleted, whether or not its box is checked.
        If dgv_addr.Rows.Count = 1 Then Exit Sub
        Dim int_countsel As Integer = 0
        Dim row_sel As DataGridViewRow
        For Each row_sel In dgv_addr.Rows
            ' A row counts as checked when its selection cell is ticked: TrueValue "1" converts to
            ' True (Mono, a host fault: its ticked cell holds True itself, in every grid of this
            ' form); with none checked the user gets a message and nothing happens.
            If row_sel.Cells("col_addr_sel").Value = True Then int_countsel += 1
        Next
        If int_countsel < 1 Then
            msg.sub_msg_012(gstr_appli)
            Exit Sub
        End If
        Dim int_msgbox As Integer = msg.f_msg_210(gstr_appli)
        ' On No nothing is deleted and every box in the grid is
        ' cleared, not only the checked ones.
        If int_msgbox = vbNo Then
            'reverse the valeur from the checkbox 
            Dim row_col_sel As DataGridViewRow
            For Each row_col_sel In dgv_addr.Rows
                row_col_sel.Cells("col_addr_sel").Value = 0
            Next
            Exit Sub
        Else
            Try
                'delete the rows ticked
                m_bnd.sub_dgv_dlt_sel(dgv_addr, "col_addr_sel")
            Catch ex As Exception
                msg.sub_msg_000("frm_suppliers_mdf / bt_delete - addresse", Err.Description, gstr_appli)
            End Try
        End If
    End Sub

    Private Sub bt_dlt_fax_Click(sender As Object, e As EventArgs) Handles bt_dlt_fax.Click
        ' Same steps as for addresses: one row means nothing to delete, a No answer clears every
        ' box, otherwise checked rows are removed.
        If dgv_fax.Rows.Count = 1 Then Exit Sub
        Dim int_countsel As Integer = 0
        Dim row_sel As DataGridViewRow
        For Each row_sel In dgv_fax.Rows
            If row_sel.Cells("col_fax_sel").Value = True Then int_countsel += 1
        Next
        If int_countsel < 1 Then
            msg.sub_msg_012(gstr_appli)
            Exit Sub
        End If
        Dim int_msgbox As Integer = msg.f_msg_210(gstr_appli)
        If int_msgbox = vbNo Then
            'reverse the valeur from the checkbox 
            Dim row_col_sel As DataGridViewRow
            For Each row_col_sel In dgv_fax.Rows
                row_col_sel.Cells("col_fax_sel").Value = 0
            Next
            Exit Sub
        Else
            Try
                'delete the rows ticked
                m_bnd.sub_dgv_dlt_sel(dgv_fax, "col_fax_sel")
            Catch ex As Exception
                msg.sub_msg_000("frm_suppliers_mdf / bt_delete - fax", Err.Description, gstr_appli)
            End Try
        End If
    End Sub

    Private Sub bt_dlt_mail_Click(sender As Object, e As EventArgs) Handles bt_dlt_mail.Click
        ' Same steps as for addresses, applied to the e-mail grid.
        If dgv_mail.Rows.Count = 1 Then Exit Sub
        Dim int_countsel As Integer = 0
        Dim row_sel As DataGridViewRow
        For Each row_sel In dgv_mail.Rows
            If row_sel.Cells("col_mail_sel").Value = True Then int_countsel += 1
        Next
        If int_countsel < 1 Then
            msg.sub_msg_012(gstr_appli)
            Exit Sub
        End If
        Dim int_msgbox As Integer = msg.f_msg_210(gstr_appli)
        If int_msgbox = vbNo Then
            'reverse the valeur from the checkbox 
            Dim row_col_sel As DataGridViewRow
            For Each row_col_sel In dgv_mail.Rows
                row_col_sel.Cells("col_mail_sel").Value = 0
            Next
            Exit Sub
        Else
            Try
                'delete the rows ticked
                m_bnd.sub_dgv_dlt_sel(dgv_mail, "col_mail_sel")
            Catch ex As Exception
                msg.sub_msg_000("frm_suppliers_mdf / bt_delete - mail", Err.Description, gstr_appli)
            End Try
        End If
    End Sub

    Private Sub bt_dlt_mobil_Click(sender As Object, e As EventArgs) Handles bt_dlt_mobil.Click
        ' Same steps as for addresses, applied to the mobile grid.
        If dgv_mobil.Rows.Count = 1 Then Exit Sub
        Dim int_countsel As Integer = 0
        Dim row_sel As DataGridViewRow
        For Each row_sel In dgv_mobil.Rows
            If row_sel.Cells("col_mobil_sel").Value = True Then int_countsel += 1
        Next
        If int_countsel < 1 Then
            msg.sub_msg_012(gstr_appli)
            Exit Sub
        End If
        Dim int_msgbox As Integer = msg.f_msg_210(gstr_appli)
        If int_msgbox = vbNo Then
            'reverse the valeur from the checkbox 
            Dim row_col_sel As DataGridViewRow
            For Each row_col_sel In dgv_mobil.Rows
                row_col_sel.Cells("col_mobil_sel").Value = 0
            Next
            Exit Sub
        Else
            Try
                'delete the rows ticked
                m_bnd.sub_dgv_dlt_sel(dgv_mobil, "col_mobil_sel")
            Catch ex As Exception
                msg.sub_msg_000("frm_suppliers_mdf / bt_delete - mobil", Err.Description, gstr_appli)
            End Try
        End If
    End Sub

    Private Sub bt_dlt_phone_Click(sender As Object, e As EventArgs) Handles bt_dlt_phone.Click
        ' Same steps as for addresses, applied to the phone grid.
        If dgv_phone.Rows.Count = 1 Then Exit Sub
        Dim int_countsel As Integer = 0
        Dim row_sel As DataGridViewRow
        For Each row_sel In dgv_phone.Rows
            If row_sel.Cells("col_phone_sel").Value = True Then int_countsel += 1
        Next
        If int_countsel < 1 Then
            msg.sub_msg_012(gstr_appli)
            Exit Sub
        End If
        Dim int_msgbox As Integer = msg.f_msg_210(gstr_appli)
        If int_msgbox = vbNo Then
            'reverse the valeur from the checkbox 
            Dim row_col_sel As DataGridViewRow
            For Each row_col_sel In dgv_phone.Rows
                row_col_sel.Cells("col_phone_sel").Value = 0
            Next
            Exit Sub
        Else
            Try
                'delete the rows ticked
                m_bnd.sub_dgv_dlt_sel(dgv_phone, "col_phone_sel")
            Catch ex As Exception
                msg.sub_msg_000("frm_suppliers_mdf / bt_delete - phone", Err.Description, gstr_appli)
            End Try
        End If
    End Sub

    Private Sub bt_dlt_cont_Click(sender As Object, e As EventArgs) Handles bt_dlt_cont.Click
        ' Same steps as for addresses, applied to the contacts grid.
        If dgv_contacts.Rows.Count = 1 Then Exit Sub
        Dim int_countsel As Integer = 0
        Dim row_sel As DataGridViewRow
        For Each row_sel In dgv_contacts.Rows
            If row_sel.Cells("col_contacts_sel").Value = True Then int_countsel += 1
        Next
        If int_countsel < 1 Then
            msg.sub_msg_012(gstr_appli)
            Exit Sub
        End If
        Dim int_msgbox As Integer = msg.f_msg_210(gstr_appli)
        If int_msgbox = vbNo Then
            'reverse the valeur from the checkbox 
            Dim row_col_sel As DataGridViewRow
            For Each row_col_sel In dgv_contacts.Rows
                row_col_sel.Cells("col_contacts_sel").Value = 0
            Next
            Exit Sub
        Else
            Try
                'delete the rows ticked
                m_bnd.sub_dgv_dlt_sel(dgv_contacts, "col_contacts_sel")
            Catch ex As Exception
                msg.sub_msg_000("frm_suppliers_mdf / bt_delete - contacts", Err.Description, gstr_appli)
            End Try
        End If
    End Sub

End Class
