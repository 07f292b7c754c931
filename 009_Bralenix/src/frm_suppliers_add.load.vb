Partial Public Class frm_suppliers_add
    Inherits Bralenix.frm_01_mod

    Public WithEvents dgv_services As System.Windows.Forms.DataGridView
    Public WithEvents lbl_mail As System.Windows.Forms.Label
    Public WithEvents dgv_mail As System.Windows.Forms.DataGridView
    Public WithEvents dgv_phone As System.Windows.Forms.DataGridView
    Public WithEvents lbl_fax As System.Windows.Forms.Label
    Public WithEvents dgv_mobil As System.Windows.Forms.DataGridView
    Public WithEvents lbl_mobil As System.Windows.Forms.Label
    Public WithEvents lbl_phone As System.Windows.Forms.Label
    Public WithEvents dgv_fax As System.Windows.Forms.DataGridView

    Private Sub frm_suppliers_add_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing on close makes My.Forms give a new instance the next time this form is opened.
        If Not Me.Modal Then Me.Dispose() ' sub_open_modal disposes it: Mono's modal loop breaks on a form disposed while closing
    End Sub

    Friend Overrides Sub frm_01_mod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Load(sender, e)
        Me.ContextMenuStrip = cntm_mod
        ' --
        cntm_mod_option.Visible = False
        cntm_mod_print.Visible = False
        cntm_mod_preview.Visible = False
        cntm_mod_close.Visible = False
        '
        AddHandler cntm_mod_cancel.Click, AddressOf bt_cancel_Click
        AddHandler cntm_mod_validate.Click, AddressOf bt_validate_Click
        ' --
        m_fonts.sub_fonts_suppliers_add()
        m_colors.sub_clr_suppliers_add()
        m_design.sub_dsgn_suppliers_add()
        '
        m_bnd.bnds_supp.Filter = "[id_supp] = '-1'" : sub_flt("-1") ' Mono (a host fault): boxes and grids bound to the record browsed keep it (grids a dead current cell) once filtered to the new one
        sub_start()
        m_bnd.bnds_cont.Sort = "id_cont" ' Mono (a host fault): as in the customers' add form, a contact ended, sorted in by name, moved the rows (a blank one ended by a click went first: the contact clicked took the next one's surname); sorted by name again once saved or cancelled
        ' --
        If gstr_error = "error" Then
            gstr_error = ""
            Me.Close()
            Exit Sub
        End If
        ' --
        sub_dft_values()
        '
        lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0"c)
        ' The date is written in the current culture's short format, which is the format the date
        ' check then reads.
        txt_rdate.Text = Today().ToShortDateString
        '
    End Sub

    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)
        txt_1.Select()
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        ' Opacity takes values from 0 to 1 and larger values are held at 1, so this shows the form
        ' fully opaque only after the steps above have run.
        Me.Opacity = 100 '   => Must be last one !!
    End Sub

    Private Sub frm_suppliers_add_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' The form only receives keys typed in child controls when its KeyPreview is on.
        If dgv_services.ContainsFocus = True AndAlso dgv_services.CurrentCell IsNot Nothing Then ' Mono (a host fault): as frm_orders_add_KeyPress (Tab from a stored service's last cell leaves no current cell)
            With Me.dgv_services
                ' Only keys typed into cells in columns 2 to 7 are changed; keys in every other
                ' column pass through untouched.
                If .CurrentCell.ColumnIndex = 2 _
                    Or .CurrentCell.ColumnIndex = 3 _
                    Or .CurrentCell.ColumnIndex = 4 _
                    Or .CurrentCell.ColumnIndex = 5 _
                    Or .CurrentCell.ColumnIndex = 6 _
                    Or .CurrentCell.ColumnIndex = 7 Then
                    '
                    Select Case gstr_lng
                        ' English takes a dot as the decimal separator and every other language a
                        ' comma, so either key gives the right one, e.g. typing "12,5" in EN gives
                        ' "12.5".
                        Case "EN"
                            'Format comma 
                            If e.KeyChar = "," Then
                                e.KeyChar = "."c
                            End If
                        Case Else
                            'Format comma
                            If e.KeyChar = "." Then
                                e.KeyChar = ","c
                            End If
                    End Select
                End If
            End With
        End If
    End Sub

    Private Sub txt_rdate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_rdate.Leave
        Dim str_msg As String
        '
        If Trim(txt_rdate.Text) = String.Empty Then
            Exit Sub
        End If
        ' --
        str_msg = fnc.f_date_check(txt_rdate)
        ' "ok" shows nothing, "exit" shows one fixed message, and any other text is shown as the
        ' error.
        Select Case str_msg
            Case "ok"
            Case "exit"
                msg.sub_msg_010(gstr_appli)
            Case Else
                msg.sub_msg_000("jrmfnc / sub_date_check", str_msg, gstr_appli)
        End Select
    End Sub

    Private Sub cbx_direct_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbx_direct.Click
        If cbx_direct.Checked Then
            ' The flag is kept as "y" or "n" text.
            h_lbl_cat.Text = "y"
        Else
            h_lbl_cat.Text = "n"
        End If
    End Sub

    Private Sub bt_cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_cancel.Click
        ' As the customers' add form does: each grid is ended (m_bnd.sub_dgv_cancel) and the rows typed are dropped; kept,
        ' the supplier screen showed them and the next save stored them for the next supplier added (it gets the same number).
        For Each dgv As DataGridView In {dgv_addr, dgv_phone, dgv_fax, dgv_mobil, dgv_mail, dgv_contacts, dgv_leg, dgv_bnk, dgv_services} : m_bnd.sub_dgv_cancel(dgv) : dgv.AllowUserToAddRows = False : dgv.ReadOnly = True : Next
        m_bnd.bnds_cont.Sort = "cont_lname ASC, cont_fname ASC"
        For Each tbl As DataTable In {m_bnd.ds.tbl_addr, m_bnd.ds.tbl_phone, m_bnd.ds.tbl_fax, m_bnd.ds.tbl_mobil, m_bnd.ds.tbl_mail, m_bnd.ds.tbl_cont, m_bnd.ds.tbl_leg, m_bnd.ds.tbl_bnk, m_bnd.ds.tbl_srv} : tbl.RejectChanges() : Next
        ' The supplier list is refiltered on its current selection, but only when it has items.
        If My.Forms.frm_suppliers.lst_listing.Items.Count > 0 Then
            My.Forms.frm_suppliers.sub_flt(My.Forms.frm_suppliers.lst_listing.SelectedValue)
        End If
        Me.Close()
    End Sub

End Class
