''' <summary>
''' Adds one new customer. On load, the form builds its menu, styling and bindings, then picks the
''' next customer number as one past the highest id_cust in tbl_cust. It filters the customer source
''' and the nine child binding sources (addresses, billing addresses, phone, fax, mobile, mail,
''' contacts, legal, bank) to that number. Grid rows typed by the user get that number as their
''' owner and an id one past their table's highest. Validate saves through m_records, updates the
''' customers form and the orders form's customer list, then closes. Cancel, which every failure
''' path also runs, rejects all pending child rows and refilters the customers form. Hidden h_lbl_*
''' labels hold the number and the "y"/"n" flags as text.
''' </summary>
Public Class frm_customers_add
    ''' <summary>
    ''' Next customer number as text, set by sub_dft_values during Load. bt_validate copies it into
    ''' h_lbl_id when that is empty and converts it with CInt to select the new listing entry, so it
    ''' must hold digits by then.
    ''' </summary>
    Private str_id_cust As String = ""

    Private Sub frm_customers_add_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Me.Modal Then Me.Dispose() ' sub_open_modal disposes it: Mono's modal loop breaks on a form disposed while closing
    End Sub
    ''' <summary>
    ''' Order matters: the base load and menu come first, then styling, then the -1 filter before
    ''' sub_start binds the controls. If the shared error flag reads "error" afterwards, the flag is
    ''' cleared and the form closes before any number is picked. Otherwise sub_dft_values picks the
    ''' number, and only then can lbl_id show it.
    ''' </summary>
    Friend Overrides Sub frm_01_mod_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Load(sender, e)

        Me.ContextMenuStrip = cntm_mod

        ' Option, print, preview and close are hidden. Cancel and validate go to the same handlers
        ' as the buttons, so the menu and the buttons act alike.
        cntm_mod_option.Visible = False
        cntm_mod_print.Visible = False
        cntm_mod_preview.Visible = False
        cntm_mod_close.Visible = False
        AddHandler cntm_mod_cancel.Click, AddressOf bt_cancel_Click
        AddHandler cntm_mod_validate.Click, AddressOf bt_validate_Click

        m_fonts.sub_fonts_customers_add()
        m_colors.sub_clr_customers_add()
        m_design.sub_dsgn_customers_add()

        ' sub_dft_values numbers customers from 1 upward, so -1 matches no generated customer and
        ' every bound control starts empty.
        m_bnd.bnds_cust.Filter = "[id_cust] = '-1'" : sub_flt("-1") ' Mono (a host fault): boxes and grids bound to the record browsed keep it (grids a dead current cell) once filtered to the new one
        Call sub_start()
        m_bnd.bnds_cont.Sort = "id_cont" ' Mono (a host fault): a contact typed, sorted in by name, took the cell in edit of the row before it (its id: UNIQUE constraint failed); sorted by name again once saved or cancelled

        ' The flag is shared through m_varsys, so it is reset here; left set, it would still read
        ' "error" at the next check.
        If m_varsys.gstr_error = "error" Then
            m_varsys.gstr_error = ""
            Me.Close()
            Exit Sub
        End If

        ' Must run after sub_start: it filters the binding sources that sub_bnd_cust_add has just
        ' wired and sets the default flags.
        sub_dft_values()

        ' The displayed number is padded to four digits, e.g. "7" becomes "0007". A longer number
        ' such as "12345" is shown whole, since PadLeft never truncates.
        lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0")
        ' The date defaults to today in the current culture's short date format; txt_rdate_Leave
        ' checks it when edited.
        txt_rdate.Text = Today.ToShortDateString
    End Sub
    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)
        ' Focus goes to the name box, the one field bt_validate requires.
        txt_1.Select()
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        ' Form.Opacity ranges from 0 to 1, and larger values are clamped, so 100 makes the form
        ' fully opaque. bt_validate sets it to 0 to hide the form before closing it.
        Me.Opacity = 100
    End Sub

#Region "controls / frm_customers_add"
    ''' <summary>
    ''' A blank date is accepted. f_date_check returns "ok", "exit" (its own invalid-date case,
    ''' answered by message 010), or an error text that the generic message 000 shows. The focus is
    ''' not held on the box either way.
    ''' </summary>
    Private Sub txt_rdate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_rdate.Leave
        'Controle de saisie de la date
        If Trim(txt_rdate.Text) = String.Empty Then Exit Sub

        Dim return_get_date As String = m_varsys.fnc.f_date_check(txt_rdate)
        Select Case return_get_date
            Case "ok"
                Exit Sub
            Case "exit"
                m_varsys.msg.sub_msg_010(m_varsys.gstr_appli)
            Case Else
                m_varsys.msg.sub_msg_000("jrmfnc / f_date_check", return_get_date, m_varsys.gstr_appli)
        End Select
    End Sub
    ''' <summary>
    ''' The flags follow Click, not CheckedChanged, so setting Checked in code leaves them as they
    ''' were; sub_dft_values therefore sets each label and its control together.
    ''' </summary>
    Private Sub rb_regular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_regular.Click
        h_lbl_reg.Text = "y"
    End Sub
    Private Sub rb_occas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_occas.Click
        h_lbl_reg.Text = "n"
    End Sub
    ''' <summary>
    ''' "y" when ticked, "n" when not, read after the click has toggled the box.
    ''' </summary>
    Private Sub cbx_direct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbx_direct.Click
        If cbx_direct.Checked = True Then
            h_lbl_direct.Text = "y"
        Else
            h_lbl_direct.Text = "n"
        End If
    End Sub
    Private Sub cbx_logo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbx_logo.Click
        If cbx_logo.Checked Then
            h_lbl_logo.Text = "y"
        Else
            h_lbl_logo.Text = "n"
        End If
    End Sub
    ''' <summary>
    ''' Also run by bt_validate through PerformClick on both failure paths. Grids are cancelled and
    ''' locked first, so no cell edit lands after the rows are rejected; then the contact sort set
    ''' in Load is restored; then the tables roll back.
    ''' </summary>
    Private Sub bt_cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_cancel.Click
        ' Mono (a host fault): a grid in edit writes its cell's text into the row the refilter below puts there, another customer's;
        ' a row half typed stays pending in its source, out of reach of RejectChanges (the next customer added got it): m_bnd.sub_dgv_cancel.
        For Each dgv As DataGridView In {dgv_addr, dgv_faddr, dgv_phone, dgv_fax, dgv_mobil, dgv_mail, dgv_contacts, dgv_leg, dgv_bnk} : m_bnd.sub_dgv_cancel(dgv) : dgv.AllowUserToAddRows = False : dgv.ReadOnly = True : Next
        m_bnd.bnds_cont.Sort = "cont_lname ASC, cont_fname ASC"
        ' The rows typed are dropped: kept, the next save stored them for the next customer added (it gets the same number).
        For Each tbl As DataTable In {m_bnd.ds.tbl_addr, m_bnd.ds.tbl_faddr, m_bnd.ds.tbl_phone, m_bnd.ds.tbl_fax, m_bnd.ds.tbl_mobil, m_bnd.ds.tbl_mail, m_bnd.ds.tbl_cont, m_bnd.ds.tbl_leg, m_bnd.ds.tbl_bnk} : tbl.RejectChanges() : Next
        ' The customers form is refiltered on the customer it shows (its list may have no row selected: after a modify's Validate) only when its list has items.
        If frm_customers.lst_listing.Items.Count > 0 Then frm_customers.sub_flt(frm_customers.h_lbl_id.Text)
        ' Closing a form shown without Modal disposes it in FormClosed.
        Me.Close()
    End Sub
    Private Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_validate.Click
        ' The customer name is the only required field: if it is blank or spaces only, a message
        ' is shown, the first tab is selected and the box is focused, and nothing is saved.
        If Trim(txt_1.Text) = String.Empty Or IsNothing(txt_1.Text) Then
            m_varsys.msg.sub_msg_011(m_varsys.gstr_appli)
            tbc_1.SelectTab(0)
            txt_1.Focus()
            Exit Sub
        End If
        ' h_lbl_id normally already holds the number from sub_dft_values; this covers it having
        ' been cleared.
        If h_lbl_id.Text = "" Then
            h_lbl_id.Text = str_id_cust
        End If
        ' The customers listing stays hidden while the record is saved. Every exit path below
        ' shows it again: the error result and the exception path do so directly.
        frm_customers.lst_listing.Visible = False

        Try

            ' f_cust_add returns "error" on failure. Then the list is shown again, and cancel
            ' rolls back the pending rows and closes the form.
            Dim str_resultat As String = m_records.f_cust_add()
            If str_resultat = "error" Then
                frm_customers.lst_listing.Visible = True
                Me.bt_cancel.PerformClick()
                Exit Sub
            End If

            ' Grid edits are ended before sub_cust_updt runs, so rows still being typed are
            ' committed to their tables first.
            m_bnd.sub_dgv_save_end(dgv_addr, dgv_faddr, dgv_phone, dgv_fax, dgv_mobil, dgv_mail, dgv_contacts, dgv_leg, dgv_bnk)
            m_records.sub_cust_updt()

            ' Newest first for the id-sorted lists; contacts go back to name order, replacing the
            ' id order set in Load.
            m_bnd.bnds_addr.Sort = "id_addr DESC"
            m_bnd.bnds_faddr.Sort = "id_faddr DESC"
            m_bnd.bnds_cont.Sort = "cont_lname ASC, cont_fname ASC"
            m_bnd.bnds_leg.Sort = "id_leg DESC"
            m_bnd.bnds_bnk.Sort = "id_bnk DESC"

            frm_customers.lst_listing.Visible = True

            ' The form is made invisible while the customers form is updated behind it, and then
            ' closed.
            Me.Opacity = 0
            ' The counters are read after the sorts above, once the new rows are in the sources,
            ' so the positions reflect the saved customer.
            frm_customers.lbl_counter.Text = frm_customers.lst_listing.Items.Count
            frm_customers.lbl_addr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_addr)
            frm_customers.lbl_faddr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_faddr)
            frm_customers.lbl_legal_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_leg)
            frm_customers.lbl_bank_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_bnk)
            ' Checked is set first, then PerformClick runs the customers form's own click handler
            ' for that button, as a user's click would.
            If h_lbl_reg.Text = "y" Then
                frm_customers.rb_regular.Checked = True
                frm_customers.rb_regular.PerformClick()
            Else
                frm_customers.rb_occas.Checked = True
                frm_customers.rb_occas.PerformClick()
            End If

            ' Selects the new customer by its numeric value; str_id_cust must be a valid integer
            ' here, or CInt throws and the catch path cancels.
            frm_customers.lst_listing.SelectedValue = CInt(str_id_cust)
            frm_customers.tbc_1.SelectTab(0)
            frm_customers.sub_no_records(False)
            ' The orders form's customer list is deselected before sub_customers_ok runs on it.
            frm_orders_add.lst_customers.SelectedIndex = -1
            frm_orders_add.sub_customers_ok()

            ' The form closes before the success message, so the message is shown over the
            ' customers form.
            Me.Close()
            m_varsys.msg.sub_msg_310(m_varsys.gstr_appli)
        Catch ex As Exception
            ' Any exception during the save shows the generic message with the error text, shows
            ' the list again, then cancels.
            m_varsys.msg.sub_msg_000("frm_customers_add / bt_validate", Err.Description, m_varsys.gstr_appli)
            frm_customers.lst_listing.Visible = True
            Me.bt_cancel.PerformClick()
        End Try
    End Sub
    ''' <summary>
    ''' Id and owner columns are passed over: entering one sends a Tab to the next cell. Adjacent id
    ''' columns each raise CellEnter in turn, so a run of them is crossed. The column comes from
    ''' CurrentCell, not from e.
    ''' </summary>
    Private Sub dgv_addr_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_addr.CellEnter
        Select Case dgv_addr.Columns(dgv_addr.CurrentCell.ColumnIndex).Name
            Case "addr_id", "addr_id_cust", "addr_id_supp"
                SendKeys.Send("{TAB}")
            Case Else
                Exit Sub
        End Select
    End Sub
    Private Sub dgv_faddr_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_faddr.CellEnter
        Select Case dgv_faddr.Columns(dgv_faddr.CurrentCell.ColumnIndex).Name
            Case "faddr_id", "faddr_id_cust", "faddr_id_supp"
                SendKeys.Send("{TAB}")
            Case Else
                Exit Sub
        End Select
    End Sub
    Private Sub dgv_fax_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_fax.CellEnter
        Select Case dgv_fax.Columns(dgv_fax.CurrentCell.ColumnIndex).Name
            ' The fax, mail, mobile and phone grids name their id columns with the grid's own
            ' prefix, unlike the address, legal and bank grids.
            Case "dgv_fax_col_id_cust", "dgv_fax_col_id_supp", "dgv_fax_col_id"
                SendKeys.Send("{TAB}")
            Case Else
                Exit Sub
        End Select
    End Sub
    Private Sub dgv_mail_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_mail.CellEnter
        Select Case dgv_mail.Columns(dgv_mail.CurrentCell.ColumnIndex).Name
            Case "dgv_mail_col_id_cust", "dgv_mail_col_id_supp", "dgv_mail_col_id"
                SendKeys.Send("{TAB}")
            Case Else
                Exit Sub
        End Select
    End Sub
    Private Sub dgv_mobil_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_mobil.CellEnter
        Select Case dgv_mobil.Columns(dgv_mobil.CurrentCell.ColumnIndex).Name
            Case "dgv_mobil_col_id_cust", "dgv_mobil_col_id_supp", "dgv_mobil_col_id"
                SendKeys.Send("{TAB}")
            Case Else
                Exit Sub
        End Select
    End Sub
    Private Sub dgv_phone_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_phone.CellEnter
        Select Case dgv_phone.Columns(dgv_phone.CurrentCell.ColumnIndex).Name
            Case "dgv_phone_col_id_cust", "dgv_phone_col_id_supp", "dgv_phone_col_id"
                SendKeys.Send("{TAB}")
            Case Else
                Exit Sub
        End Select
    End Sub
    Private Sub dgv_contacts_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_contacts.CellEnter
        Select Case dgv_contacts.Columns(dgv_contacts.CurrentCell.ColumnIndex).Name
            Case "dgv_contacts_col_id", "dgv_contacts_col_id_cust", "dgv_contacts_col_id_supp"
                SendKeys.Send("{TAB}")
            Case Else
                Exit Sub
        End Select
    End Sub
    Private Sub dgv_leg_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_leg.CellEnter
        Select Case dgv_leg.Columns(dgv_leg.CurrentCell.ColumnIndex).Name
            Case "leg_id_leg", "leg_id_cust", "leg_id_supp"
                SendKeys.Send("{TAB}")
            Case Else
                Exit Sub
        End Select
    End Sub
    Private Sub dgv_bnk_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_bnk.CellEnter
        Select Case dgv_bnk.Columns(dgv_bnk.CurrentCell.ColumnIndex).Name
            Case "bnk_id", "bnk_id_cust", "bnk_id_supp"
                SendKeys.Send("{TAB}")
            Case Else
                Exit Sub
        End Select
    End Sub
#End Region
#Region "controls / dgv_addr/faddr validated"
    ''' <summary>
    ''' Only the city column changes; upper-casing runs on both events, and a cell with no value is
    ''' left alone.
    ''' </summary>
    Private Sub dgv_addr_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_addr.CellValidated, dgv_addr.CellEndEdit
        ' Mono (a host fault): CellValidated comes before the cell's edit ends, and the text typed replaced the value upper-cased: upper-cased again once the edit ends
        Select Case dgv_addr.Columns(e.ColumnIndex).Name
            Case "addr_city"
                If dgv_addr(e.ColumnIndex, e.RowIndex).Value IsNot Nothing Then
                    dgv_addr(e.ColumnIndex, e.RowIndex).Value = dgv_addr(e.ColumnIndex, e.RowIndex).Value.ToString.ToUpper
                Else
                    Exit Sub
                End If
        End Select
    End Sub
    Private Sub dgv_faddr_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_faddr.CellValidated, dgv_faddr.CellEndEdit
        ' Mono (a host fault): CellValidated comes before the cell's edit ends, and the text typed replaced the value upper-cased: upper-cased again once the edit ends
        Select Case dgv_faddr.Columns(e.ColumnIndex).Name
            Case "faddr_city"
                If dgv_faddr(e.ColumnIndex, e.RowIndex).Value IsNot Nothing Then
                    dgv_faddr(e.ColumnIndex, e.RowIndex).Value = dgv_faddr(e.ColumnIndex, e.RowIndex).Value.ToString.ToUpper
                Else
                    Exit Sub
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Only the first contact column is upper-cased, the same way as the cities.
    ''' </summary>
    Private Sub dgv_contacts_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_contacts.CellValidated, dgv_contacts.CellEndEdit
        ' Mono (a host fault): CellValidated comes before the cell's edit ends, and the text typed replaced the value upper-cased: upper-cased again once the edit ends
        Select Case dgv_contacts.Columns(e.ColumnIndex).Name
            Case "dgv_contacts_col_1"
                If dgv_contacts(e.ColumnIndex, e.RowIndex).Value IsNot Nothing Then
                    dgv_contacts(e.ColumnIndex, e.RowIndex).Value = dgv_contacts(e.ColumnIndex, e.RowIndex).Value.ToString.ToUpper
                Else
                    Exit Sub
                End If
        End Select
    End Sub
#End Region
#Region "cntmenus"
    ''' <summary>
    ''' The grid's editing text box gets the form's menu, so a right-click while editing offers
    ''' cancel and validate and not the box's default menu.
    ''' </summary>
    Private Sub dgv_addr_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_addr.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub
    Private Sub dgv_bnk_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_bnk.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub
    Private Sub dgv_contacts_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_contacts.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub
    Private Sub dgv_faddr_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_faddr.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub
    Private Sub dgv_fax_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_fax.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub
    Private Sub dgv_leg_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_leg.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub
    Private Sub dgv_mail_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_mail.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub
    Private Sub dgv_mobil_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_mobil.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub
    Private Sub dgv_phone_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_phone.EditingControlShowing
        e.Control.ContextMenuStrip = cntm_mod
    End Sub
#End Region
#Region " User Added Row conditions"
    ''' <summary>
    ''' Each new row is stamped with the customer number being added, so the sub_flt filter keeps it
    ''' visible. CInt throws if h_lbl_id is not numeric, which sub_dft_values rules out.
    ''' </summary>
    Private Sub dgv_addr_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_addr.UserAddedRow
        dgv_addr.CurrentRow.Cells("addr_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub
    Private Sub dgv_faddr_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_faddr.UserAddedRow
        dgv_faddr.CurrentRow.Cells("faddr_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub
    Private Sub dgv_fax_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_fax.UserAddedRow
        dgv_fax.CurrentRow.Cells("dgv_fax_col_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub
    Private Sub dgv_mail_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_mail.UserAddedRow
        dgv_mail.CurrentRow.Cells("dgv_mail_col_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub
    Private Sub dgv_mobil_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_mobil.UserAddedRow
        dgv_mobil.CurrentRow.Cells("dgv_mobil_col_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub
    Private Sub dgv_phone_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_phone.UserAddedRow
        dgv_phone.CurrentRow.Cells("dgv_phone_col_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub
    Private Sub dgv_contacts_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_contacts.UserAddedRow
        dgv_contacts.CurrentRow.Cells("dgv_contacts_col_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub
    Private Sub dgv_leg_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_leg.UserAddedRow
        dgv_leg.CurrentRow.Cells("leg_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub
    Private Sub dgv_bnk_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_bnk.UserAddedRow
        dgv_bnk.CurrentRow.Cells("bnk_id_cust").Value = CInt(h_lbl_id.Text)
    End Sub
    ''' <summary>
    ''' All nine grids share this handler. Address, billing address and contact grids also run their
    ''' upper-casing handler on the same event.
    ''' </summary>
    Private Sub dgv_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_addr.CellEndEdit, dgv_faddr.CellEndEdit, dgv_phone.CellEndEdit, dgv_fax.CellEndEdit, dgv_mobil.CellEndEdit, dgv_mail.CellEndEdit, dgv_contacts.CellEndEdit, dgv_leg.CellEndEdit, dgv_bnk.CellEndEdit
        m_bnd.sub_dgv_add_cell_end(sender, e) ' Mono (a host fault): the row typed is ended after its last cell, or after Return from another
    End Sub
    Private Sub dgv_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgv_addr.MouseDown, dgv_faddr.MouseDown, dgv_phone.MouseDown, dgv_fax.MouseDown, dgv_mobil.MouseDown, dgv_mail.MouseDown, dgv_contacts.MouseDown, dgv_leg.MouseDown, dgv_bnk.MouseDown
        ' Mono (a host fault): as in the modify form, a row in the new row is ended before a click moves off it, one left blank dropped (m_bnd.sub_dgv_click_end);
        ' so is a grid left with no current cell (Tab from a stored row's last cell: Mono's Tab does not pass the hidden id columns): Mono's click on the new row
        ' of a grid scrolled then added an empty row above another, and the row typed there went nowhere; so is a click on the new row from a stored row (Return from its last cell).
        If sender.DataSource.Current IsNot Nothing AndAlso (sender.DataSource.Current.IsNew OrElse sender.CurrentCell Is Nothing OrElse sender.HitTest(e.X, e.Y).RowIndex = sender.NewRowIndex) Then m_bnd.sub_dgv_click_end(sender, e)
        m_bnd.sub_dgv_click_cell(sender, e) ' a click on the new row edits the cell clicked
    End Sub
#End Region
#Region " Default value conditions"
    ''' <summary>
    ''' The new id is one past the highest id_addr in the whole table, not just this customer's
    ''' filtered rows: with ids 3, 9 and 41 stored, the row gets 42. An empty table starts at 1. The
    ''' same rule holds for the eight handlers below.
    ''' </summary>
    Private Sub dgv_addr_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_addr.DefaultValuesNeeded
        If m_bnd.ds.tbl_addr.Rows.Count = 0 Then
            e.Row.Cells("addr_id").Value = 1
        Else
            ' Compute returns an Object that is converted implicitly to Integer.
            Dim intMaxID As Integer = m_bnd.ds.tbl_addr.Compute("Max(id_addr)", Nothing)
            intMaxID = intMaxID + 1
            e.Row.Cells("addr_id").Value = intMaxID
        End If
    End Sub
    Private Sub dgv_faddr_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_faddr.DefaultValuesNeeded
        If m_bnd.ds.tbl_faddr.Rows.Count = 0 Then
            e.Row.Cells("faddr_id").Value = 1
        Else
            Dim intMaxID As Integer = m_bnd.ds.tbl_faddr.Compute("Max(id_faddr)", Nothing)
            intMaxID = intMaxID + 1
            e.Row.Cells("faddr_id").Value = intMaxID
        End If
    End Sub
    Private Sub dgv_fax_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_fax.DefaultValuesNeeded
        If m_bnd.ds.tbl_fax.Rows.Count = 0 Then
            e.Row.Cells("dgv_fax_col_id").Value = 1
        Else
            Dim intMaxID As Integer = m_bnd.ds.tbl_fax.Compute("Max(id_fax)", Nothing)
            intMaxID = intMaxID + 1
            e.Row.Cells("dgv_fax_col_id").Value = intMaxID
        End If
    End Sub
    Private Sub dgv_mail_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_mail.DefaultValuesNeeded
        If m_bnd.ds.tbl_mail.Rows.Count = 0 Then
            e.Row.Cells("dgv_mail_col_id").Value = 1
        Else
            Dim intMaxID As Integer = m_bnd.ds.tbl_mail.Compute("Max(id_mail)", Nothing)
            intMaxID = intMaxID + 1
            e.Row.Cells("dgv_mail_col_id").Value = intMaxID
        End If
    End Sub
    Private Sub dgv_mobil_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_mobil.DefaultValuesNeeded
        If m_bnd.ds.tbl_mobil.Rows.Count = 0 Then
            e.Row.Cells("dgv_mobil_col_id").Value = 1
        Else
            Dim intMaxID As Integer = m_bnd.ds.tbl_mobil.Compute("Max(id_mobil)", Nothing)
            intMaxID = intMaxID + 1
            e.Row.Cells("dgv_mobil_col_id").Value = intMaxID
        End If
    End Sub
    Private Sub dgv_phone_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_phone.DefaultValuesNeeded
        If m_bnd.ds.tbl_phone.Rows.Count = 0 Then
            e.Row.Cells("dgv_phone_col_id").Value = 1
        Else
            Dim intMaxID As Integer = m_bnd.ds.tbl_phone.Compute("Max(id_phone)", Nothing)
            intMaxID = intMaxID + 1
            e.Row.Cells("dgv_phone_col_id").Value = intMaxID
        End If
    End Sub
    ''' <summary>
    ''' Contact ids come from id_cont, the column Load sorts on.
    ''' </summary>
    Private Sub dgv_contacts_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_contacts.DefaultValuesNeeded
        If m_bnd.ds.tbl_cont.Rows.Count = 0 Then
            e.Row.Cells("dgv_contacts_col_id").Value = 1
        Else
            Dim intMaxID As Integer = m_bnd.ds.tbl_cont.Compute("Max(id_cont)", Nothing)
            intMaxID = intMaxID + 1
            e.Row.Cells("dgv_contacts_col_id").Value = intMaxID
        End If
    End Sub
    Private Sub dgv_leg_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_leg.DefaultValuesNeeded
        If m_bnd.ds.tbl_leg.Rows.Count = 0 Then
            e.Row.Cells("leg_id_leg").Value = 1
        Else
            Dim intMaxID As Integer = m_bnd.ds.tbl_leg.Compute("Max(id_leg)", Nothing)
            intMaxID = intMaxID + 1
            e.Row.Cells("leg_id_leg").Value = intMaxID
        End If
    End Sub
    Private Sub dgv_bnk_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_bnk.DefaultValuesNeeded
        If m_bnd.ds.tbl_bnk.Rows.Count = 0 Then
            e.Row.Cells("bnk_id").Value = 1
        Else
            Dim intMaxID As Integer = m_bnd.ds.tbl_bnk.Compute("Max(id_bnk)", Nothing)
            intMaxID = intMaxID + 1
            e.Row.Cells("bnk_id").Value = intMaxID
        End If
    End Sub
#End Region

    ''' <summary>
    ''' The menu and form setup run first, then texts and length limits, then the bindings that the
    ''' later filters rely on.
    ''' </summary>
    Private Sub sub_start()
        m_varsys.fnc.sub_start_contextmenu(Me, cntm_mod)
        m_varsys.fnc.sub_start_frm(Me)

        m_lng.sub_txt_customers_add()
        m_maxlgt.sub_maxlgt_cust_add()
        m_bnd.sub_bnd_cust_add()
    End Sub
    ''' <summary>
    ''' The number is one past the highest id_cust in tbl_cust, e.g. ids 1, 2 and 5 give "6"; an
    ''' empty table gives "1". Gaps are never reused. The customer source and every child source are
    ''' filtered to it, and then the default flags are set: regular, not direct, with logo.
    ''' </summary>
    Private Sub sub_dft_values()
        Try
            If m_bnd.ds.tbl_cust.Rows.Count < 1 Then
                str_id_cust = "1"
            Else
                ' Compute returns an Object that is converted to Integer. Assigning the Integer to
                ' the String field below converts it back to text.
                Dim int_id As Integer = m_bnd.ds.tbl_cust.Compute("Max(id_cust)", Nothing)
                int_id = int_id + 1
                str_id_cust = int_id
            End If
            ' No customer row has this number yet, so the bound customer boxes show empty.
            m_bnd.bnds_cust.Filter = "[id_cust] = '" & CInt(str_id_cust) & "'"

            h_lbl_id.Text = str_id_cust
            sub_flt(str_id_cust)

            h_lbl_reg.Text = "y"
            rb_regular.Checked = True
            h_lbl_direct.Text = "n"
            cbx_direct.Checked = False
            h_lbl_logo.Text = "y"
            cbx_logo.Checked = True

        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_customers_add / bt_sub_dft_values", Err.Description, m_varsys.gstr_appli)
        End Try
    End Sub
    ''' <summary>
    ''' Filters all nine child sources to one owner number. Text that is not numeric leaves every
    ''' filter as it was, with no message. A value such as "-1" is valid and matches no generated
    ''' customer.
    ''' </summary>
    Private Sub sub_flt(ByVal a_id As String)
        Try
            If IsNumeric(a_id) = True Then
                ' The number is written in quotes. ADO.NET filter expressions convert the quoted
                ' text to the id_cust column's type when comparing.
                m_bnd.bnds_addr.Filter = "[id_cust] = '" & CInt(a_id) & "'"
                m_bnd.bnds_faddr.Filter = "[id_cust] = '" & CInt(a_id) & "'"
                m_bnd.bnds_phone.Filter = "[id_cust] = '" & CInt(a_id) & "'"
                m_bnd.bnds_fax.Filter = "[id_cust] = '" & CInt(a_id) & "'"
                m_bnd.bnds_mobil.Filter = "[id_cust] = '" & CInt(a_id) & "'"
                m_bnd.bnds_mail.Filter = "[id_cust] = '" & CInt(a_id) & "'"
                m_bnd.bnds_cont.Filter = "[id_cust] = '" & CInt(a_id) & "'"
                m_bnd.bnds_leg.Filter = "[id_cust] = '" & CInt(a_id) & "'"
                m_bnd.bnds_bnk.Filter = "[id_cust] = '" & CInt(a_id) & "'"
            End If
        Catch ex As Exception
            m_varsys.msg.sub_msg_000("frm_customers_add / bt_sub_flt", Err.Description, m_varsys.gstr_appli)
        End Try
    End Sub
End Class
