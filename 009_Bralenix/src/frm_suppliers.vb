' Drives a supplier screen built on frm_01_frm. At load it sets the context menu text, applies the
' module fonts, colors and designs, runs sub_start and refreshes the report viewer. It then either
' shows the no-records state or selects the first listing entry and filters by its id. Keys, the
' mouse wheel and the left and right pictures move the supplier binding source. Each listing
' selection copies its value into h_lbl_id, which sub_flt then filters by. Separate arrow pairs
' page through the address, legal and bank binding sources, each with a position label.
Imports System.Data.SqlServerCe
Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.Reporting.WinForms


Partial Public Class frm_suppliers
    Inherits Bralenix.frm_01_frm

    Public WithEvents dgv_fax As System.Windows.Forms.DataGridView
    Public WithEvents dgv_mobil As System.Windows.Forms.DataGridView
    Public WithEvents dgv_phone As System.Windows.Forms.DataGridView
    Public WithEvents dgv_services As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' The base load runs before the styling modules, and sub_start runs before the report refresh
    ''' and the filtering below.
    ''' </summary>
    Friend Overrides Sub frm_01_frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_frm_Load(sender, e)
        'MODULES LITERALS
        Me.cntm_frm_option.Text = m_varsys.lng.str_selection
        Me.cntm_frm_option.Visible = True
        'mise en place des fonts du formulaire
        m_fonts.sub_fonts_suppliers()
        'mise en place des colors du formulaire
        m_colors.sub_clr_suppliers()
        'mise en place des designs du formulaire
        m_design.sub_dsgn_suppliers()
        'BEGIN
        Me.sub_start()
        Me.rpv.RefreshReport()

        ' If sub_start left the listing empty, sub_flt runs once with the id "0" before the table
        ' row count is checked.
        If Me.lst_listing.Items.Count = 0 Then
            Me.sub_flt("0")
        End If


        If Me.h_lbl_cat.Text = "y" Then
            Me.cbx_direct.Checked = True
        Else
            Me.cbx_direct.Checked = False
        End If
        ' With no supplier rows, sub_no_records(True) runs and nothing is selected. Otherwise the
        ' first entry is selected, its value goes into h_lbl_id and sub_flt filters by it. Setting
        ' SelectedIndex can also raise the selection handlers below, which call sub_flt
        ' themselves.
        If m_bnd.ds.tbl_supp.Rows.Count < 1 Then
            Me.sub_no_records(True)
        Else
            Me.sub_no_records(False)
            Me.lst_listing.SelectedIndex = 0
            Me.h_lbl_id.Text = Me.lst_listing.SelectedValue.ToString
            Me.sub_flt(Me.h_lbl_id.Text)
        End If
    End Sub


    Friend Overrides Sub frm_01_frm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_frm_Shown(sender, e)
        ' The shared flag is reset before frm_start is opened, so one error value leads to a
        ' single redirect.
        If m_varsys.gstr_error = "error" Then
            m_varsys.gstr_error = ""
            m_functions.sub_open_frm(frm_start)
        End If
        ' Runs on every Shown, after any redirect above.
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Only Up and Down are acted on; each moves the supplier binding source one row.
    ''' </summary>
    Private Sub frm_suppliers_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Up Then m_bnd.bnds_supp_listing.MovePrevious()
        If e.KeyCode = Keys.Down Then m_bnd.bnds_supp_listing.MoveNext()
    End Sub

    ''' <summary>
    ''' A positive delta such as 120 (wheel up) moves to the previous supplier. Zero or a negative
    ''' delta such as -120 moves to the next.
    ''' </summary>
    Private Sub frm_suppliers_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        If e.Delta > 0 Then
            m_bnd.bnds_supp_listing.MovePrevious()
        Else
            m_bnd.bnds_supp_listing.MoveNext()
        End If
    End Sub

    ''' <summary>
    ''' Same wheel rule as the form handler, applied after the base listing handler has run.
    ''' </summary>
    Friend Overrides Sub lst_listing_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.lst_listing_MouseWheel(sender, e)
        If e.Delta > 0 Then
            m_bnd.bnds_supp_listing.MovePrevious()
        Else
            m_bnd.bnds_supp_listing.MoveNext()
        End If
    End Sub

    Private Sub rpv_RenderingComplete(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rpv.RenderingComplete
        ' The print dialog opens once the report has finished rendering. The data sources are then
        ' cleared, the viewer is reset and the default cursor is restored.
        rpv.PrintDialog()
        If -1 Then
            ' Suppression de la source de données pour la détruire................................
            rpv.LocalReport.DataSources.Clear()
            rpv.Reset()
            Cursor.Current = Cursors.Default '- Report Canceled  -
            Return
        Else
            Return
        End If
    End Sub

    Private Sub lbl_rdate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_rdate.TextChanged
        ' Non-date text is left as it is. Reassigning the short form raises this event again, but
        ' that pass yields the same text, so the chain ends there.
        If IsDate(Me.lbl_rdate.Text) = True Then
            Me.lbl_rdate.Text = CDate(Me.lbl_rdate.Text).ToShortDateString()
        End If

    End Sub


    Friend Overrides Sub lst_listing_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.lst_listing_SelectedValueChanged(sender, e)
        ' SelectedValue can be Nothing, for example while the list is rebinding. In that case
        ' h_lbl_id keeps the last id.
        If IsNothing(Me.lst_listing.SelectedValue) = False Then
            Me.h_lbl_id.Text = Me.lst_listing.SelectedValue.ToString
        End If
    End Sub

    Friend Overrides Sub lst_listing_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.lst_listing_SelectedIndexChanged(sender, e)
        ' An index of -1 means no selection, so no filtering is done. The subtitle below is still
        ' copied from txt_1 either way.
        If Me.lst_listing.SelectedIndex >= 0 Then
            Me.sub_flt(Me.h_lbl_id.Text)
            ' As at load, cbx_direct is ticked when h_lbl_cat holds "y" and cleared otherwise.
            If Me.h_lbl_cat.Text = "y" Then
                Me.cbx_direct.Checked = True
            Else
                Me.cbx_direct.Checked = False
            End If
        End If
        Me.lbl_subtitle.Text = Me.txt_1.Text
    End Sub

    Private Sub lbl_link_web_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_link_web.Click
        '---VERY USEFUL TO CALL A WEB SITE!---
        Dim bln_connexion As Boolean = m_varsys.wb.f_check_connexion()
        ' The connection is checked before the link opens. Without one, sub_msg_001 shows a
        ' message carrying the application name.
        If bln_connexion = False Then  ' no connexion available'
            m_varsys.msg.sub_msg_001(m_varsys.gstr_appli)
        Else
            Dim path As String = Me.lbl_link_web.Text
            ' The label text goes as is to the shell, which opens a web address in the default
            ' browser (under Mono, m_varsys.fnc.sub_shell_open).
            m_varsys.fnc.sub_shell_open(path)
        End If
    End Sub

    'page - 1
    Friend Overrides Sub pct_left_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The base click runs first, then the supplier source moves back one row.
        MyBase.pct_left_Click(sender, e)
        m_bnd.bnds_supp_listing.MovePrevious()
    End Sub

    Friend Overrides Sub pct_right_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Mirror of the left picture: base click, then one row forward.
        MyBase.pct_right_Click(sender, e)
        m_bnd.bnds_supp_listing.MoveNext()
    End Sub

    Private Sub pct_addr_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_addr_left.Click
        ' Each arrow pair moves its own binding source one row. It then refreshes the matching
        ' label from f_position, so the label tracks that source's current position.
        m_bnd.bnds_addr.MovePrevious()
        Me.lbl_addr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_addr)
    End Sub

    Private Sub pct_addr_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_addr_right.Click
        m_bnd.bnds_addr.MoveNext()
        Me.lbl_addr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_addr)
    End Sub

    Private Sub pct_legal_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_legal_left.Click
        ' Legal records are paged the same way as addresses, with lbl_legal_nb showing the
        ' position.
        m_bnd.bnds_leg.MovePrevious()
        Me.lbl_legal_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_leg)

    End Sub

    Private Sub pct_legal_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_legal_right.Click
        m_bnd.bnds_leg.MoveNext()
        Me.lbl_legal_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_leg)
    End Sub

    Private Sub pct_bank_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_bank_left.Click
        ' Bank records are paged the same way, with the position shown in lbl_bank_nb.
        m_bnd.bnds_bnk.MovePrevious()
        Me.lbl_bank_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_bnk)
    End Sub

    Private Sub pct_bank_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_bank_right.Click
        m_bnd.bnds_bnk.MoveNext()
        Me.lbl_bank_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_bnk)
    End Sub
    '
    '  MENU CONTEXTUEL
    '
    Friend Overrides Sub bt_option_Click(ByVal sender As System.Object, ByVal e As EventArgs)
        MyBase.bt_option_Click(sender, e)
        ' After the base option handler, the supplier selection form opens modally.
        m_functions.sub_open_modal(frm_suppliers_sel)
    End Sub

End Class
