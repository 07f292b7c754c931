Imports Microsoft.Reporting.WinForms


Partial Public Class frm_suppliers_cst
    Inherits Bralenix.frm_01_mod

    Public WithEvents dgv_phone As System.Windows.Forms.DataGridView
    Public WithEvents dgv_fax As System.Windows.Forms.DataGridView
    Public WithEvents dgv_mobil As System.Windows.Forms.DataGridView

    ' ____________________________________________________________ EVENT

#Region "frm_01_mod_FORM"

    '-- load
    ''' <summary>
    ''' LOAD MODAL
    ''' </summary>
    Friend Overrides Sub frm_01_mod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'inheritance
        MyBase.frm_01_mod_Load(sender, e)
        'hide menu
        cntm_mod_cancel.Visible = False
        ' Cancel, option and validate entries are hidden because this card only displays the
        ' supplier.
        cntm_mod_option.Visible = False
        cntm_mod_validate.Visible = False
        'design
        m_fonts.sub_fonts_suppliers_cst()
        m_colors.sub_clr_suppliers_cst()
        m_design.sub_dsgn_suppliers_cst()
        'load
        sub_start()
        'error
        If m_varsys.gstr_error = "error" Then
            ' The shared error flag is cleared before closing so it does not carry over to the
            ' next form that checks it.
            m_varsys.gstr_error = ""
            Me.Close()
            Exit Sub
        End If
        'report
        rpv.RefreshReport()
        'flt
        sub_flt(m_varsys.gstr_pass_1)
        'nb
        lbl_addr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_addr)
        lbl_legal_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_leg)
        lbl_bank_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_bnk)
        ' The subtitle joins the two text boxes with a single space. When both are empty, it is
        ' just the space.
        lbl_subtitle.Text = txt_1.Text & " " & txt_2.Text
        ' The id is left-padded with zeros to four characters. For example "7" shows as "0007",
        ' and "12345" stays unchanged.
        lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0"c)
    End Sub

    '-- shown
    ''' <summary>
    ''' SHOWN MODAL
    ''' </summary>
    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'inheritance
        MyBase.frm_01_mod_Shown(sender, e)
        'title
        lbl_title.Visible = True
        ' The title labels become visible only once the form is shown, after the load steps have
        ' filled them.
        lbl_subtitle.Visible = True
        'animation
        Me.Opacity = 100
    End Sub

#End Region

#Region "rpv"

    ''' <summary>
    ''' Every time rpv finishes rendering, the print dialog opens, so any refresh of this viewer
    ''' leads to a print prompt. Both branches end by calling sub_flt with the same pass value.
    ''' </summary>
    Private Sub rpv_RenderingComplete(sender As Object, e As RenderingCompleteEventArgs) Handles rpv.RenderingComplete
        ' bln_printed is read right after the dialog closes, so m_rpts must have set it by then.
        rpv.PrintDialog()
        If m_rpts.bln_printed = True Then
            ' After printing, the data sources are cleared before Reset, and the report is then
            ' rebuilt through sub_flt. Reset runs only on this branch.
            rpv.LocalReport.DataSources.Clear()
            rpv.Reset()
            'report
            sub_flt(m_varsys.gstr_pass_1)
            'cursor
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Else
            ' When nothing was printed, the viewer is not reset and sub_flt is called directly.
            sub_flt(m_varsys.gstr_pass_1)
        End If
    End Sub

#End Region

#Region "txts"
    '-- changed
    ''' <summary>
    ''' lbl_rdate changed
    ''' </summary>
    Private Sub lbl_rdate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        lbl_rdate.TextChanged
        'check date Is date
        If IsDate(lbl_rdate.Text) = True Then
            ' IsDate guards CDate, which throws on text that is not a date. The time part is
            ' dropped and the format follows the current culture. Reassigning the same text does
            ' not raise TextChanged again, so the handler does not loop.
            lbl_rdate.Text = CDate(lbl_rdate.Text).ToShortDateString
        End If
    End Sub

#End Region

#Region "links"

    '-- click
    ''' <summary>
    ''' LBL link web click
    ''' </summary>
    Private Sub lbl_link_web_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        lbl_link_web.Click
        ' The connection is checked before opening the link. When offline, a message is shown and
        ' nothing is started.
        Dim bln_check_connexion As Boolean = m_varsys.wb.f_check_connexion()
        If bln_check_connexion = False Then
            m_varsys.msg.sub_msg_001(m_varsys.gstr_appli)
            Exit Sub
        End If
        Dim str_link As String = lbl_link_web.Text
        ' The label text is handed to the shell as is, so it opens with whatever handler the
        ' system has for it (under Mono, m_varsys.fnc.sub_shell_open).
        m_varsys.fnc.sub_shell_open(str_link)
    End Sub

#End Region

#Region "pct"

#Region "addr"
    '-- click
    ''' <summary>
    ''' pct addr left click
    ''' </summary>
    Private Sub pct_addr_left_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        pct_addr_left.Click
        'bind
        m_bnd.bnds_addr.MovePrevious()
        'label
        lbl_addr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_addr)
    End Sub
    '-- click
    ''' <summary>
    ''' pct addr right click
    ''' </summary>
    Private Sub pct_addr_right_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        pct_addr_right.Click
        'bind
        m_bnd.bnds_addr.MoveNext()
        'label
        lbl_addr_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_addr)
    End Sub
#End Region

#Region "legal"
    '-- click
    ''' <summary>
    ''' pct legal left click
    ''' </summary>
    Private Sub pct_legal_left_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        pct_legal_left.Click
        'bind
        m_bnd.bnds_leg.MovePrevious()
        'label
        lbl_legal_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_leg)
    End Sub
    '-- click
    ''' <summary>
    ''' pct legal right click
    ''' </summary>
    Private Sub pct_legal_right_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        pct_legal_right.Click
        'bind
        m_bnd.bnds_leg.MoveNext()
        'label
        lbl_legal_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_leg)
    End Sub
#End Region

#Region "bank"
    '-- click
    ''' <summary>
    ''' pct bank left click
    ''' </summary>
    Private Sub pct_bank_left_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        pct_bank_left.Click
        'bind
        m_bnd.bnds_bnk.MovePrevious()
        'label
        lbl_bank_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_bnk)
    End Sub
    '-- click
    ''' <summary>
    ''' pct bank right click
    ''' </summary>
    Private Sub pct_bank_right_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        pct_bank_right.Click
        'bind
        m_bnd.bnds_bnk.MoveNext()
        'label
        lbl_bank_nb.Text = m_varsys.fnc.f_position(m_bnd.bnds_bnk)
    End Sub
#End Region

#End Region

#Region "bt"

#Region "print"
    '-- click
    ''' <summary>
    ''' BT print click
    ''' </summary>
    Friend Overrides Sub bt_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'inheritance
        MyBase.bt_print_Click(sender, e)
        'cursor
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        'check rdlc
        Select Case m_rpts.f_check_rdlc("rpt_supp.rdlc")
            ' A result of "no" from the rdlc check skips report generation entirely. Any other
            ' value goes on to build the report.
            Case "no"
            Case Else
                'cursor
                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                'print
                m_rpts.sub_rpt_supp(rpv, _
                                    h_lbl_id.Text, _
                                    h_lbl_id_addr.Text, _
                                    h_lbl_id_bnk.Text, _
                                    h_lbl_id_leg.Text, _
                                    txt_1.Text)
                'cursor
                Me.Cursor = System.Windows.Forms.Cursors.Default
        End Select
    End Sub
#End Region

#Region "view"
    '-- click
    ''' <summary>
    ''' BT view click
    ''' </summary>
    Friend Overrides Sub bt_view_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'inheritance
        MyBase.bt_view_Click(sender, e)
        'cursor
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        'pass info between parent and daughter
        m_varsys.gstr_pass_2 = "supp"
        'open form
        m_functions.sub_open_modal(My.Forms.frm_rpt)
        'cursor
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
#End Region

#Region "close"
    '-- click
    ''' <summary>
    ''' BT close click
    ''' </summary>
    Friend Overrides Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'inheritance
        MyBase.bt_close_Click(sender, e)
        'close
        Me.Close()
    End Sub
#End Region

#End Region

End Class
