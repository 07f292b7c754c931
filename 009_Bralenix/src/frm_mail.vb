
' A mail-sending form: the user builds a recipient list by typing or by double-clicking rows of a
' grid that shows either customers or suppliers from one shared binding source. Load styles the
' form, then runs sub_start, then selects the customer view. Shown then reveals the title labels
' and grid that Load hid. Sending goes through a connection check, and after a send call returns
' the address and subject fields are cleared.
Imports Bralenix.m_varsys

Partial Public Class frm_mail

    Private Sub frm_mail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Hide
        Me.lbl_title.Visible = False
        Me.lbl_subtitle.Visible = False
        Me.dgv_list.Visible = False

        ' Main properties
        Call m_fonts.sub_fonts_mail()
        Call m_colors.sub_clr_mail()
        Call m_design.sub_dsgn_mail()

        ' Start
        Call Me.sub_start()

        ' Checked is set first so that the Click handler's Checked test passes when PerformClick
        ' raises it; this binds the customer column and applies its filter.
        Me.rb_cust.Checked = True
        Me.rb_cust.PerformClick()
        Me.txt_addr.Focus()

    End Sub

    Private Sub frm_mail_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Show
        Me.lbl_title.Visible = True
        Me.lbl_subtitle.Visible = True
        Me.dgv_list.Visible = True

        ' Smooth
        Me.Opacity = 100

    End Sub

    Private Sub txt_mail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_addr.TextChanged

        ' The OK button is enabled only while the address holds something other than spaces, so a
        ' blank address can never be sent.
        If Trim(Me.txt_addr.Text) = "" Then
            Me.bt_ok.Enabled = False
        Else
            Me.bt_ok.Enabled = True
        End If

    End Sub

    Private Sub rb_cust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_cust.Click

        If Me.rb_cust.Checked = True Then

            Me.dgv_list_col_1.HeaderText = lng.str_custs
            Me.dgv_list_col_1.DataPropertyName = "cust_name"
            Me.dgv_list.DataSource = Nothing : Me.dgv_list.DataSource = bnds_mail_cust_supp ' Mono (a host fault): its grid reads a column's new DataPropertyName only once bound again
            ' Customers and suppliers share one binding source, and this filter picks which rows
            ' are shown; the supplier button swaps it for an id_supp filter.
            bnds_mail_cust_supp.Filter = "[id_cust] > 0"

            ' Row colours are reapplied after the rebind and filter, which may change the visible
            ' rows.
            Call fnc.sub_cell_clr(Me.dgv_list, "dgv_list_col_1", dsgn.clr_dgv_row_1, dsgn.clr_dgv_row_2)

        End If

    End Sub

    Private Sub rb_supp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_supp.Click

        If Me.rb_supp.Checked = True Then

            Me.dgv_list_col_1.HeaderText = lng.str_supps
            Me.dgv_list_col_1.DataPropertyName = "supp_name"
            ' Same rebinding as in the customer handler, so the grid picks up supp_name.
            Me.dgv_list.DataSource = Nothing : Me.dgv_list.DataSource = bnds_mail_cust_supp
            bnds_mail_cust_supp.Filter = "[id_supp] > 0"

            Call fnc.sub_cell_clr(Me.dgv_list, "dgv_list_col_1", dsgn.clr_dgv_row_1, dsgn.clr_dgv_row_2)

        End If

    End Sub

    Private Sub pct_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_help.Click

        ' Help

        gstr_pass_1 = "7"
        Call sub_open_modal(frm_hlp)

    End Sub

    Private Sub pct_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_delete.Click

        Me.txt_addr.Text = ""

    End Sub

    Private Sub pct_delete_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_delete.MouseHover
        ' The border appears only when there is text to delete; MouseLeave always removes it.
        If Trim(Me.txt_addr.Text) = "" Then

        Else
            Me.pct_delete.BorderStyle = BorderStyle.FixedSingle
        End If
    End Sub

    Private Sub pct_delete_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_delete.MouseLeave
        Me.pct_delete.BorderStyle = BorderStyle.None
    End Sub

    Private Sub bt_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_ok.Click

        Dim bol_test As Boolean
        Dim str_dest As String
        Dim str_subject As String

        str_dest = Trim(Me.txt_addr.Text)
        str_subject = Me.txt_subject.Text
        ' Each ordinary space in the subject becomes a non-breaking space (character 160). The
        ' address is trimmed but the subject is not.
        str_subject = str_subject.Replace(" ", Chr(160))

        ' Connexion
        bol_test = wb.f_check_connexion

        ' When the check fails, only a message is shown and both fields keep their text.
        If bol_test = False Then

            Call msg.sub_msg_001(gstr_appli)

        Else

            Call fnc.sub_send_mail(str_dest, str_subject, gstr_lng, gstr_appli)

            ' This runs after sub_send_mail returns, whatever its outcome.
            Me.txt_addr.Text = ""
            Me.txt_subject.Text = ""
            Me.txt_addr.Focus()

        End If

    End Sub

    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click

        Me.Close()

    End Sub

    Private Sub dgv_list_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgv_list.Enter

        Me.dgv_list.ClearSelection()

    End Sub

    Private Sub dgv_list_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_list.Paint

        ' Clearing on every repaint keeps the grid showing no selected row, even after a click.
        Me.dgv_list.ClearSelection()

    End Sub

    Private Sub dgv_list_Sorted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgv_list.Sorted

        ' Sorting reorders the rows, so the colours must be applied again.
        Call fnc.sub_cell_clr(Me.dgv_list, "dgv_list_col_1", dsgn.clr_dgv_row_1, dsgn.clr_dgv_row_2)

    End Sub

    Private Sub dgv_list_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgv_list.DoubleClick

        Dim str_rendu As String
        Dim str_line As String

        ' Check
        If dgv_list.Rows.Count < 1 Then
            Exit Sub
        End If

        ' Treat
        str_line = dgv_list.CurrentRow.Cells("dgv_list_col_2").Value.ToString

        If Trim(txt_addr.Text) = "" Then
            str_rendu = str_line
        Else
            ' For example, address "A" and a double-clicked row with "B" give "A; B". A blank
            ' address just takes "B".
            str_rendu = txt_addr.Text + "; " + str_line
        End If

        ' Result
        txt_addr.Text = str_rendu

    End Sub

    ''' <summary>
    ''' Load calls this before selecting the customer button, whose handler assigns and filters
    ''' bnds_mail_cust_supp.
    ''' </summary>
    Private Sub sub_start()

        ' MDI mode
        Call fnc.sub_start_frm(Me)

        ' Language
        Call m_lng.sub_txt_mail()

        ' Bounds
        Call m_bnd.sub_bnd_mail()

    End Sub

End Class
