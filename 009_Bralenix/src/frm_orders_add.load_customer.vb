Imports System.Data.SqlServerCe
Imports Microsoft.Reporting.WinForms
Partial Public Class frm_orders_add
    Inherits frm_01_mod

    Public WithEvents lbl_faddr_nb As System.Windows.Forms.Label
    Public WithEvents pct_faddr_right As System.Windows.Forms.PictureBox
    Public WithEvents pct_faddr_left As System.Windows.Forms.PictureBox
    Public WithEvents dgv_detail As System.Windows.Forms.DataGridView

    Private Sub frm_orders_add_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Me.Modal Then Me.Dispose() ' sub_open_modal disposes it: Mono's modal loop breaks on a form disposed while closing
    End Sub
    'Form Events
    'Initialize form
    Friend Overrides Sub frm_01_mod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Load(sender, e)
        'Context Menu
        Me.cntm_mod_option.Text = m_varsys.lng.str_supp + "?"
        Me.cntm_mod_print.Visible = False
        Me.cntm_mod_preview.Visible = False
        Me.cntm_mod_close.Visible = False
        ' The context menu reuses the button handlers, so menu and buttons behave the same.
        AddHandler Me.cntm_mod_cancel.Click, AddressOf bt_cancel_Click
        AddHandler Me.cntm_mod_validate.Click, AddressOf bt_validate_Click
        'Standards 
        m_fonts.sub_fonts_orders_add()
        m_colors.sub_clr_orders_add()
        Me.tbp_03.Handle.ToString() ' Mono (a host fault): a control moved onto a page with no window yet stays in Mono's hidden window if hidden when the page shows (the contact list)
        m_design.sub_dsgn_orders_add()
        'Start Form
        m_bnd.bnds_dtl.Filter = "[id_ord] = '-1'" : m_bnd.bnds_dtl_cst.Filter = "[id_ord] = '-1'" ' Mono (a host fault): the grids bind to no lines, as the boxes below; bound to the order browsed, then refiltered to the new one, a grid kept a current cell on no column and its first click or Validate crashed in OnCellLeave
        m_bnd.bnds_ord.Filter = "[id_ord] = '-1'" ' Mono (a host fault): boxes bound to the order browsed keep it (its note) once filtered to the new one
        Call sub_start()
        ' The error flag is shared across forms, so it is cleared before closing. This keeps the
        ' next form from reading a stale error.
        If m_varsys.gstr_error = "error" Then
            m_varsys.gstr_error = ""
            Me.Close()
            Exit Sub
        End If
        Call sub_dft_values()
        Me.lst_customers.Select()
        sub_customers_ok()
    End Sub
    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)
        Me.lbl_title.Visible = True
        Me.lbl_subtitle.Visible = True
        ' Opacity is clamped to 1.0, so 100 makes the form fully opaque.
        Me.Opacity = 100
    End Sub
    'Own form shortcuts
    Private Sub frm_orders_add_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Form-level KeyPress sees keys typed into the grid editors. In columns 3 and 4 a typed
        ' comma or point is swapped for the separator of the interface language: "EN" gets a
        ' point, every other language a comma. Reordering the grid's columns breaks this mapping.
        If dgv_detail.ContainsFocus AndAlso dgv_detail.CurrentCell IsNot Nothing Then ' Mono (a host fault): a grid entered by Tab has no current cell (Windows gives its first): the key is left to the grid
            Select Case dgv_detail.CurrentCell.ColumnIndex
                Case 3, 4
                    Select Case m_varsys.gstr_lng
                        Case = "EN"
                            If e.KeyChar = "," Then e.KeyChar = "."c
                        Case Else
                            If e.KeyChar = "." Then e.KeyChar = ","c
                    End Select
            End Select
        End If
        If dgv_detail_costs.ContainsFocus AndAlso dgv_detail_costs.CurrentCell IsNot Nothing Then
            ' The costs grid has the same swap, but in columns 4 and 5.
            Select Case dgv_detail_costs.CurrentCell.ColumnIndex
                Case 4, 5
                    Select Case m_varsys.gstr_lng
                        Case = "EN"
                            If e.KeyChar = "," Then e.KeyChar = "."c
                        Case Else
                            If e.KeyChar = "." Then e.KeyChar = ","c
                    End Select
            End Select
        End If
    End Sub
    Private Sub frm_orders_add_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        m_bnd.sub_dgv_list_key(If(Me.dgv_detail.ContainsFocus, Me.dgv_detail, Me.dgv_detail_costs), e, Sub() dgv_detail_MouseDown(Nothing, Nothing)) ' Mono (a host fault): as frm_orders_mdf
    End Sub
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Dim e As New KeyEventArgs(keyData) : frm_orders_add_KeyDown(Me, e) ' Mono (a host fault): its grid takes Shift+Tab, and Up in edit, before KeyDown (m_bnd.sub_dgv_list_key)
        Return e.Handled OrElse MyBase.ProcessCmdKey(msg, keyData)
    End Function
    'Form customer
    Private Sub lst_customers_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_customers.SelectedValueChanged
        ' SelectedValue is Nothing after the customer filter resets the selection to -1. The
        ' stored customer and contact ids are then left unchanged.
        If IsNothing(Me.lst_customers.SelectedValue) Then
        Else
            h_lbl_id_cust.Text = Me.lst_customers.SelectedValue.ToString
            ' "0" is the value meaning no contact. Changing customer always drops the contact,
            ' because the old contact belongs to another customer.
            h_lbl_id_cont.Text = "0"
            Me.chk_contacts.Checked = False
            Me.lst_contacts.Visible = False
            Me.dgv_contacts.Visible = False
            lst_customers_SelectionChangeCommitted(sender, e) ' Mono (a host fault): a customer picked by keyboard, or selected again by the list once shown, raises no SelectionChangeCommitted (it was stored with no address, and the previous customer's contacts offered)
        End If
    End Sub
    ''' <summary>
    ''' The address panels are re-filtered and rewound to the customer's first address, with its
    ''' contacts, each time a customer is selected.
    ''' </summary>
    Private Sub lst_customers_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_customers.SelectionChangeCommitted
        sub_flt()
        ' h_id_addr and h_id_faddr show the current row of their bindings, so they are copied only
        ' after the filter and the move to the first row.
        m_bnd.bnds_addr.MoveFirst()
        lbl_addr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_addr)
        h_lbl_id_addr.Text = h_id_addr.Text
        m_bnd.bnds_faddr.MoveFirst()
        lbl_faddr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_faddr)
        h_lbl_id_faddr.Text = h_id_faddr.Text
    End Sub
    'Catching the deletion 
    Private Sub lst_customers_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_customers.TextChanged, lst_customers.SelectedValueChanged ' Mono's drop-down list raises no TextChanged on a choice
        ' Deleting the customer text does not change the selected value, so the text change is
        ' watched as well.
        sub_customers_ok()
    End Sub
    'Contacts list
    Private Sub lst_contacts_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_contacts.SelectedValueChanged
        If Not IsNothing(Me.lst_contacts.SelectedValue) Then
            ' CInt makes the filter value a whole number, so a contact id of 12 gives "[id_cont] =
            ' '12'". A non-numeric value throws here instead of reaching the filter text.
            m_bnd.bnds_cont.Filter = "[id_cont] = '" & CStr(CInt(Me.lst_contacts.SelectedValue)) & "'"
            ' The contact detail grid is only shown, and the contact only kept, while the contacts
            ' box stays ticked (the list also moves when the customer filters it: no contact picked).
            If Me.chk_contacts.Checked Then
                h_lbl_id_cont.Text = Me.lst_contacts.SelectedValue.ToString
                Me.dgv_contacts.Visible = True
            Else
                Me.dgv_contacts.Visible = False
            End If
        End If
    End Sub
    'Addresses
    Private Sub pct_addr_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_addr_left.Click
        ' BindingSource stops at the first and last rows, so pressing the arrows at either end
        ' leaves the position as it is and just rewrites the same counter and id.
        m_bnd.bnds_addr.MovePrevious()
        lbl_addr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_addr)
        h_lbl_id_addr.Text = h_id_addr.Text
    End Sub
    Private Sub pct_addr_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_addr_right.Click
        m_bnd.bnds_addr.MoveNext()
        lbl_addr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_addr)
        h_lbl_id_addr.Text = h_id_addr.Text
    End Sub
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
    'Filters
    Private Sub rb_regular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_regular.Click
        If rb_regular.Checked = True Then
            m_bnd.bnds_cust_listing.Filter = "[cust_reg] = 'y'"
            ' Clearing the selection stops a customer of the other group from staying selected
            ' under the new filter.
            Me.lst_customers.SelectedIndex = -1
            sub_customers_ok()
        End If
    End Sub
    Private Sub rb_occas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_occas.Click
        If rb_occas.Checked = True Then
            m_bnd.bnds_cust_listing.Filter = "[cust_reg] = 'n'"
            Me.lst_customers.SelectedIndex = -1
            sub_customers_ok()
        End If
    End Sub
    'Invoice address
    Private Sub chk_faddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_faddr.Click
        ' The "y"/"n" written to h_lbl_ord_faddr match the flag values used in the customer
        ' filters.
        Const y As Boolean = True
        Const n As Boolean = False
        Select Case chk_faddr.Checked
            Case = n
                pnl_faddr.Visible = False
                pct_faddr_left.Visible = False
                pct_faddr_right.Visible = False
                lbl_faddr_nb.Visible = False
                h_lbl_ord_faddr.Text = "n"
            Case = y
                pnl_faddr.Visible = True
                pct_faddr_left.Visible = True
                pct_faddr_right.Visible = True
                lbl_faddr_nb.Visible = True
                h_lbl_ord_faddr.Text = "y"
        End Select
    End Sub
    'Contacts
    Private Sub chk_contacts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_contacts.Click
        Select Case Me.chk_contacts.Checked
            Case True
                ' Click fires after Checked has already toggled. Setting it back to False undoes
                ' the tick when this customer has no contacts.
                If Me.lst_contacts.Items.Count < 1 Then
                    m_varsys.msg.sub_msg_300(m_varsys.gstr_appli)
                    h_lbl_id_cont.Text = "0"
                    Me.chk_contacts.Checked = False
                    Exit Sub
                End If
                Me.lst_contacts.Visible = True
                Me.dgv_contacts.Visible = False
                Me.lst_contacts.SelectedValue = -1
                Me.lst_contacts.Select()
            Case False
                Me.lst_contacts.Visible = False
                Me.dgv_contacts.Visible = False
                h_lbl_id_cont.Text = "0"
        End Select
    End Sub
    'Control fields
    Friend Overrides Sub txt_1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.txt_1_Leave(sender, e)
        Me.txt_1.CausesValidation = True
    End Sub
End Class
