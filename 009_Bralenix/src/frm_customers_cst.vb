''' <summary>
''' Shows one customer's details, picked by the id in the shared m_varsys.gstr_pass_1, through the
''' m_bnd binding sources that sub_flt filters to that customer. Load applies fonts, colors and
''' design, then sub_start sets up menus, translation and bindings. Only then does it filter, so the
''' filter lands on sources that are already bound. If gstr_error reads "error" after setup, the
''' form closes. Arrow pictures step through the addr, faddr, legal and bank records and refresh
''' their position labels, while print and view hand the report work to m_rpts and frm_rpt. The
''' phone, mobil, fax, mail and contacts grids keep their selection cleared, and double-clicking a
''' mail row starts a mail once the connection check passes.
''' </summary>
Public Class frm_customers_cst

    '**********************************************************************************************************************************
    'SUB GENERAL

    Friend Overrides Sub frm_01_mod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'form load event

        Call MyBase.frm_01_mod_Load(sender, e)

        'reset
        cntm_mod_cancel.Visible = False
        ' These three context menu items are hidden before any setup runs, so this form never
        ' offers them, whatever the base load did.
        cntm_mod_option.Visible = False
        cntm_mod_validate.Visible = False

        'fonts
        Call m_fonts.sub_fonts_customers_cst()

        'colors
        Call m_colors.sub_clr_customers_cst()

        'designs
        Call m_design.sub_dsgn_customers_cst()

        'start
        Call sub_start()

        'check error
        If m_varsys.gstr_error = "error" Then

            ' The flag is cleared before closing so the next form that checks it does not close
            ' too, and the early exit skips report refresh and filtering on a form that is going
            ' away.
            m_varsys.gstr_error = ""
            Me.Close()
            Exit Sub

        End If

        'refresh the report
        Me.rpv.RefreshReport()

        'filter
        Call sub_flt(m_varsys.gstr_pass_1)

        'checkbox check
        If h_lbl_direct.Text = "y" Then

            'check it
            cbx_direct.Checked = True

        End If

        ' The checkboxes mirror hidden labels and are set only for the exact text "y", so any
        ' other value leaves them unchecked. They are read after sub_flt has filtered the sources.
        If h_lbl_logo.Text = "y" Then

            'check it
            cbx_logo.Checked = True

        End If

        'label nb
        lbl_addr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_addr)
        ' Position labels are computed after filtering, so they count only the current customer's
        ' rows; the arrow handlers below recompute them after each move.
        lbl_faddr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_faddr)
        lbl_legal_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_leg)
        lbl_bank_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_bnk)

        'subtitle
        lbl_subtitle.Text = txt_1.Text

        'label id
        lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0"c)

    End Sub

    ''' <summary>
    ''' The title labels become visible here, after Load has finished setup and filtering, rather
    ''' than during Load.
    ''' </summary>
    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'form shown

        Call MyBase.frm_01_mod_Shown(sender, e)

        'show the label title
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        Me.Opacity = 100
    End Sub

    ''' <summary>
    ''' Each finished rendering of rpv opens the print dialog. The viewer's data sources are then
    ''' cleared and reset, and sub_flt runs again with the same passed id, so the bound sources
    ''' point back at this customer.
    ''' </summary>
    Private Sub rpv_RenderingComplete(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rpv.RenderingComplete

        rpv.PrintDialog()

        If DialogResult.Cancel Then

            rpv.LocalReport.DataSources.Clear()
            rpv.Reset()
            Call sub_flt(m_varsys.gstr_pass_1)
            Cursor.Current = Cursors.Default

        Else

            Call sub_flt(m_varsys.gstr_pass_1)

        End If

    End Sub

    '**********************************************************************************************************************************
    'SUB DEFAULT

    Private Sub lbl_rdate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_rdate.TextChanged
        'changes a date format US to FR
        If IsDate(lbl_rdate.Text) Then

            'date is different
            lbl_rdate.Text = CDate(lbl_rdate.Text).ToShortDateString

        End If

    End Sub

    ''' <summary>
    ''' The connection check comes first: when it fails, message 001 is shown and nothing is opened.
    ''' Otherwise the label's own text is used as the link.
    ''' </summary>
    Private Sub lbl_link_web_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_link_web.Click
        'open browser

        'chek connexion
        Dim blnt_web As Boolean = m_varsys.wb.f_check_connexion

        If blnt_web = False Then

            Call m_varsys.msg.sub_msg_001(m_varsys.gstr_appli)
            Exit Sub

        End If

        'values
        Dim strt_link As String = Me.lbl_link_web.Text

        m_varsys.fnc.sub_shell_open(strt_link) ' Mono (a host fault): see sub_shell_open

    End Sub

    ''' <summary>
    ''' Each arrow pair moves its binding source by one and then rewrites the matching position
    ''' label. At the first or last record the BindingSource stays where it is, and the label is
    ''' simply recomputed.
    ''' </summary>
    Private Sub pct_addr_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_addr_left.Click
        'addr navigation

        m_bnd.bnds_addr.MovePrevious()

        lbl_addr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_addr)

    End Sub

    Private Sub pct_addr_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_addr_right.Click
        'addr navigation

        m_bnd.bnds_addr.MoveNext()

        lbl_addr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_addr)

    End Sub

    Private Sub pct_faddr_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_faddr_left.Click
        'addr navigation

        m_bnd.bnds_faddr.MovePrevious()

        lbl_faddr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_faddr)

    End Sub

    Private Sub pct_faddr_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_faddr_right.Click
        'addr navigation

        m_bnd.bnds_faddr.MoveNext()

        lbl_faddr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_faddr)

    End Sub

    Private Sub pct_legal_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_legal_left.Click
        'legal navigation

        m_bnd.bnds_leg.MovePrevious()

        lbl_legal_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_leg)

    End Sub

    Private Sub pct_legal_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_legal_right.Click
        'legal navigation

        m_bnd.bnds_leg.MoveNext()

        lbl_legal_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_leg)

    End Sub

    Private Sub pct_bank_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_bank_left.Click
        'bank navigation

        m_bnd.bnds_bnk.MovePrevious()

        lbl_bank_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_bnk)

    End Sub

    Private Sub pct_bank_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_bank_right.Click
        'bank navigation

        m_bnd.bnds_bnk.MoveNext()

        lbl_bank_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_bnk)

    End Sub

    ''' <summary>
    ''' The report check runs first, and a "no" result stops printing before the viewer is touched.
    ''' The hidden address, bank and legal ids, plus txt_1, tell sub_rpt_cust which rows to put in
    ''' the report.
    ''' </summary>
    Friend Overrides Sub bt_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'print report

        Call MyBase.bt_print_Click(sender, e)

        Cursor.Current = Cursors.WaitCursor

        'words check
        If m_rpts.f_check_rdlc("rpt_cust.rdlc") = "no" Then

            ' This exit comes after the cursor was set to WaitCursor and before it is restored
            ' below.
            Exit Sub

        End If

        'change cursor
        Me.Cursor = Cursors.WaitCursor

        'modify the report
        Call m_rpts.sub_rpt_cust(rpv, h_lbl_id_addr.Text, h_lbl_id_bnk.Text, h_lbl_id_leg.Text, txt_1.Text)

        'change cursor
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The value "cust" is stored in the shared gstr_pass_2 before frm_rpt opens modally, so it is
    ''' already in place when that form loads.
    ''' </summary>
    Friend Overrides Sub bt_view_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'view report

        Call MyBase.bt_view_Click(sender, e)

        'change cursor
        Me.Cursor = Cursors.WaitCursor

        'save value
        m_varsys.gstr_pass_2 = "cust"

        'open form
        Call m_functions.sub_open_modal(frm_rpt)

        'change cursor
        Me.Cursor = Cursors.Default
    End Sub

    Friend Overrides Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'close form

        Call MyBase.bt_close_Click(sender, e)

        Me.Close()
    End Sub

    ''' <summary>
    ''' Selection is cleared on every cell entry and every paint, so these grids never keep a
    ''' highlighted row. The same pair of handlers is repeated for the mobil, fax, mail and contacts
    ''' grids.
    ''' </summary>
    Private Sub dgv_phone_CellEnter(ByVal sender As Object, _
                                ByVal e As DataGridViewCellEventArgs) Handles dgv_phone.CellEnter
        'clear selection

        Me.dgv_phone.ClearSelection()

    End Sub

    Private Sub dgv_phone_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles dgv_phone.Paint
        'clear selection

        Me.dgv_phone.ClearSelection()

    End Sub

    Private Sub dgv_mobil_CellEnter(ByVal sender As Object, _
                               ByVal e As DataGridViewCellEventArgs) Handles dgv_mobil.CellEnter
        'clear selection

        Me.dgv_mobil.ClearSelection()

    End Sub

    Private Sub dgv_mobil_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles dgv_mobil.Paint
        'clear selection

        Me.dgv_mobil.ClearSelection()

    End Sub

    Private Sub dgv_fax_CellEnter(ByVal sender As Object, _
                               ByVal e As DataGridViewCellEventArgs) Handles dgv_fax.CellEnter
        'clear selection

        Me.dgv_fax.ClearSelection()

    End Sub

    Private Sub dgv_fax_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles dgv_fax.Paint
        'clear selection

        Me.dgv_fax.ClearSelection()

    End Sub

    Private Sub dgv_mail_CellEnter(ByVal sender As Object, _
                               ByVal e As DataGridViewCellEventArgs) Handles dgv_mail.CellEnter
        'clear selection

        Me.dgv_mail.ClearSelection()

    End Sub

    Private Sub dgv_mail_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles dgv_mail.Paint
        'clear selection

        Me.dgv_mail.ClearSelection()

    End Sub

    ''' <summary>
    ''' Double-clicking sends a mail to the address in column dgv_mail_col_1 of the current row,
    ''' with an empty second argument plus the shared language and application values.
    ''' </summary>
    Private Sub dgv_mail_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_mail.DoubleClick
        'send mail

        'words check
        If Me.dgv_mail.Rows.Count = 0 Then
            ' An empty grid has no row to read, so the handler leaves before touching CurrentRow.
            Exit Sub
        End If

        'puth things in a variable
        Dim strt_mail As String = Me.dgv_mail.CurrentRow.Cells("dgv_mail_col_1").Value.ToString

        'chek connexion
        Dim blnt_web As Boolean = m_varsys.wb.f_check_connexion

        ' The address is read before the connection check, but nothing is sent when the check
        ' fails; message 001 is shown instead.
        If blnt_web = False Then

            Call m_varsys.msg.sub_msg_001(m_varsys.gstr_appli)
            Exit Sub

        End If

        'create a new mail
        Call m_varsys.fnc.sub_send_mail(strt_mail, "", m_varsys.gstr_lng, m_varsys.gstr_appli)

    End Sub

    Private Sub dgv_contacts_CellEnter(ByVal sender As Object, _
                                   ByVal e As DataGridViewCellEventArgs) Handles dgv_contacts.CellEnter
        'clear selection

        Me.dgv_contacts.ClearSelection()

    End Sub

    Private Sub dgv_contacts_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles dgv_contacts.Paint
        'clear selection

        Me.dgv_contacts.ClearSelection()

    End Sub

    '**********************************************************************************************************************************
    'SUB PERSO

    Private Sub sub_flt(ByVal a_val_1 As String)
        'filter

        Try

            'check ings
            If IsNumeric(a_val_1) = False Then
                ' A non-numeric id leaves every source with its previous filter. For a numeric id,
                ' CInt rounds it, so "12" gives "[id_cust] = '12'". A numeric string too large for
                ' Integer, such as "1e10", throws here and lands in the Catch.
                Exit Sub
            End If

            'write things
            m_bnd.bnds_cust.Filter = "[id_cust] = '" & CInt(a_val_1) & "'"
            ' Every source apart from the customer source also requires id_supp to be '0'. For id
            ' 12 the result is "[id_cust] = '12' AND [id_supp] = '0'".
            m_bnd.bnds_addr.Filter = "[id_cust] = '" & CInt(a_val_1) & "' AND [id_supp] = '0'"
            m_bnd.bnds_faddr.Filter = "[id_cust] = '" & CInt(a_val_1) & "' AND [id_supp] = '0'"
            m_bnd.bnds_phone.Filter = "[id_cust] = '" & CInt(a_val_1) & "' AND [id_supp] = '0'"
            m_bnd.bnds_fax.Filter = "[id_cust] = '" & CInt(a_val_1) & "' AND [id_supp] = '0'"
            m_bnd.bnds_mobil.Filter = "[id_cust] = '" & CInt(a_val_1) & "' AND [id_supp] = '0'"
            m_bnd.bnds_mail.Filter = "[id_cust] = '" & CInt(a_val_1) & "' AND [id_supp] = '0'"
            m_bnd.bnds_cont.Filter = "[id_cust] = '" & CInt(a_val_1) & "' AND [id_supp] = '0'"
            m_bnd.bnds_leg.Filter = "[id_cust] = '" & CInt(a_val_1) & "' AND [id_supp] = '0'"
            m_bnd.bnds_bnk.Filter = "[id_cust] = '" & CInt(a_val_1) & "' AND [id_supp] = '0'"
            ' Mono (a host fault): boxes bound to a source the filter leaves empty keep the previous customer's text.
            For Each bnds As BindingSource In {m_bnd.bnds_cust, m_bnd.bnds_addr, m_bnd.bnds_faddr, m_bnd.bnds_leg, m_bnd.bnds_bnk}
                ' Only the customer, addr, faddr, legal and bank sources are cleared here. The
                ' phone, fax, mobil, mail and contacts sources are left out of this loop.
                If bnds.Count = 0 Then For Each b As Binding In bnds.CurrencyManager.Bindings : b.Control.Text = "" : Next
            Next

        Catch ex As Exception

            ' Any failure while building filters is reported with this fixed context string and
            ' the VB Err description, and the form stays open.
            Call m_varsys.msg.sub_msg_000("frm_customers_cst / bt_sub_flt", Err.Description, m_varsys.gstr_appli)

        End Try

    End Sub

    ''' <summary>
    ''' Load calls this after styling and checks gstr_error right after it returns. Binding is set
    ''' up last, so sub_flt, which Load calls next, filters sources that are already bound.
    ''' </summary>
    Private Sub sub_start()
        'start

        'contextmenu
        Call m_varsys.fnc.sub_start_contextmenu(Me, cntm_mod)

        'start
        Call m_varsys.fnc.sub_start_frm(Me)

        'translation
        Call m_lng.sub_txt_customers_cst()

        'enable things
        Me.dgv_mail.Enabled = True

        'start binding
        Call m_bnd.sub_bnd_cust_cst()

    End Sub

End Class
