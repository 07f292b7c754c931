''' <summary>
''' Shows one estimate with its detail lines, totals the lines and prints or previews its report. On
''' load, sub_start sets up the menu, texts, print-language list and bindings; if a helper has set
''' the shared gstr_error flag, the form closes. Otherwise sub_flt filters the estimate, detail and
''' order sources to the id held in m_varsys.gstr_pass_1, and sub_calcul sums the grid's col_total
''' column into the total boxes. Print renders into rpv and opens the print dialog when rendering
''' completes, while View sets gstr_pass_2 and opens frm_rpt modally. State passes between forms
''' through the m_varsys globals.
''' </summary>
Public Class frm_estimates_cst

#Region " - 3.FORM "
#Region " - LOAD "
    Friend Overrides Sub frm_01_mod_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Load(sender, e)

        ' contextmenu "mod"
        Me.cntm_mod_cancel.Visible = False
        Me.cntm_mod_option.Visible = False
        Me.cntm_mod_validate.Visible = False

        ' design
        m_fonts.sub_fonts_estimates_cst()
        m_colors.sub_clr_estimates_cst()
        m_design.sub_dsgn_estimates_cst()

        ' close
        sub_start()
        ' Helpers report failure by leaving "error" in the global gstr_error, so it is cleared
        ' before closing to keep a later form from seeing a stale flag.
        If m_varsys.gstr_error = "error" Then
            m_varsys.gstr_error = ""
            ' Close does not leave this sub, so it is left here before the report, filter and
            ' total steps below.
            Me.Close()
            Exit Sub
        End If

        ' report
        Me.rpv.RefreshReport()

        '
        ' bnd
        '
        sub_flt()

        ' calcul
        sub_calcul()

    End Sub
#End Region

    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)

        ' title
        Me.lbl_title.Visible = True
        Me.lbl_subtitle.Visible = True

        ' opacity
        Me.Opacity = 100
    End Sub

    Private Sub rpv_RenderingComplete(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rpv.RenderingComplete

        ' Rendering finishes asynchronously, so the print dialog is opened only here. Afterwards
        ' the data sources are cleared and the viewer is reset, so the next print starts from an
        ' empty report.
        Me.rpv.PrintDialog()

        If 1 = 1 Then
            Me.rpv.LocalReport.DataSources.Clear()
            Me.rpv.Reset()
            Windows.Forms.Cursor.Current = Cursors.Default
        End If

    End Sub


    Private Sub lst_lng_print_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_lng_print.SelectedValueChanged
        ' ask
        m_varsys.gstr_pass_3 = Me.lst_lng_print.SelectedValue
        Me.bt_view.Focus()
    End Sub


    Private Sub txt_date_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_date.TextChanged
        'format date
        If IsDate(Me.txt_date.Text) Then
            ' Only text that parses as a date is rewritten in short-date form. If the rewrite
            ' raises the event again, it yields the same text, so it settles after one pass.
            Me.txt_date.Text = CDate(Me.txt_date.Text).ToShortDateString
        End If
    End Sub

    Private Sub rb_language_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_language_1.Click

    End Sub

    Private Sub rb_language_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_language_2.Click

    End Sub

    Friend Overrides Sub bt_print_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_print_Click(sender, e)

        ' check rpt rdlc
        If m_rpts.f_check_rdlc("rpt_est.rdlc") = "no" Then Exit Sub

        ' rp
        Me.Cursor = Cursors.WaitCursor
        ' Renders from the hidden id labels and txt_1. The print dialog itself comes later, from
        ' rpv_RenderingComplete.
        m_rpts.sub_rpt_est(Me.rpv, Me.h_lbl_id.Text, Me.h_lbl_id_prs.Text, Me.txt_1.Text)
        Me.Cursor = Cursors.Default

    End Sub

    Friend Overrides Sub bt_view_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_view_Click(sender, e)

        ' wait
        Me.Cursor = Cursors.WaitCursor

        ' flag
        m_varsys.gstr_pass_2 = "est"

        ' frm view
        m_functions.sub_open_modal(My.Forms.frm_rpt)

        ' cursor
        Cursor = System.Windows.Forms.Cursors.Default

    End Sub

    Friend Overrides Sub bt_close_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_close_Click(sender, e)

        ' end frm
        Me.Close()
    End Sub


    Private Sub dgv_detail_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_detail.DataBindingComplete
        ' For each row, f_dgv_cbx maps each id cell to its list cell. A negative id leaves the
        ' list cell unchanged.
        For Each Rw As Windows.Forms.DataGridViewRow In Me.dgv_detail.Rows

            ' id cat
            If Rw.Cells("col_id_cat").Value >= 0 Then
                Rw.Cells("col_cat_lst").Value = m_varsys.fnc.f_dgv_cbx(Rw.Cells("col_cat_lst"), Rw.Cells("col_id_cat").Value)
            End If

            ' id lng_s
            If Rw.Cells("col_id_lng_s").Value >= 0 Then
                Rw.Cells("col_lng_s_lst").Value = m_varsys.fnc.f_dgv_cbx(Rw.Cells("col_lng_s_lst"), Rw.Cells("col_id_lng_s").Value)
            End If

            ' id lng_t
            If Rw.Cells("col_id_lng_t").Value >= 0 Then
                Rw.Cells("col_lng_t_lst").Value = m_varsys.fnc.f_dgv_cbx(Rw.Cells("col_lng_t_lst"), Rw.Cells("col_id_lng_t").Value)
            End If

        Next
    End Sub

    Private Sub dgv_detail_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_detail.CellEnter
        ' Clearing the selection on every cell entry and repaint keeps any row from showing as
        ' highlighted.
        Me.dgv_detail.ClearSelection()
    End Sub

    Private Sub dgv_detail_Paint1(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_detail.Paint
        Me.dgv_detail.ClearSelection()
    End Sub

#Region " - sub - "
    ' *****************************************************************************
    Private Sub sub_start()

        ' contextmenu
        m_varsys.fnc.sub_start_contextmenu(Me, Me.cntm_mod)

        ' frm
        m_varsys.fnc.sub_start_frm(Me)

        ' txt
        m_lng.sub_txt_estimates_cst()

        ' lng print
        m_varsys.lng.sub_lstlng_fill(Me.lst_lng_print)
        ' FindString returns -1 when no item starts with the current language code, which leaves
        ' the list with nothing selected.
        Me.lst_lng_print.SelectedIndex = Me.lst_lng_print.FindString(m_varsys.gstr_lng)

        'bnd
        m_bnd.sub_bnd_est_cst()

    End Sub

    Private Sub sub_flt()

        Try

            ' flt
            If IsNumeric(m_varsys.gstr_pass_1) = True Then
                ' The estimate and detail sources are filtered to the same id. If gstr_pass_1 is
                ' not numeric, all filters stay as they were and only the total and labels are
                ' refreshed.
                m_bnd.bnds_est.Filter = "[id_est] = '" & CInt(m_varsys.gstr_pass_1) & "'"
                m_bnd.bnds_dtl.Filter = "[id_est] = '" & CInt(m_varsys.gstr_pass_1) & "'"
                dgv_detail_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): its grid raises no DataBindingComplete for a list refiltered

                ' This step runs after the estimate filter and reads h_lbl_id_ord. An empty or
                ' non-numeric label makes CInt throw, which lands in the Catch.
                m_bnd.bnds_ord.Filter = "[id_ord] = '" & CInt(Me.h_lbl_id_ord.Text) & "'"
                If m_bnd.bnds_ord.Count < 1 Then Me.txt_order_nb.Text = "" ' Mono (a host fault): a box bound to a list filtered empty keeps its last text
            End If

            ' calcul
            sub_calcul()

            'default subtitle
            Me.lbl_subtitle.Text = Me.txt_1.Text

            'lbl_id
            Me.lbl_id.Text = Me.h_lbl_id.Text.PadLeft(4, "0"c)

        Catch ex As Exception
            'debug
            m_varsys.msg.sub_msg_000("frm_estimates_cst / sub_flt", ex.ToString(), m_varsys.gstr_appli)
        End Try

    End Sub


    ' *****************************************************************************
    Private Sub sub_calcul()
        Try

            Dim n_index As Integer
            Dim str_sum As String

            ' calcul
            If Me.dgv_detail.Rows.Count > 0 Then
                n_index = Me.dgv_detail.Columns("col_total").Index
                ' The sum comes back as a string. If it is not numeric, it is treated as error
                ' text: it is shown as a message, the label is set to 0.00, and txt_totalht keeps
                ' its old value because of Exit Sub.
                str_sum = m_varsys.fnc.f_dgv_sum_column(Me.dgv_detail, n_index)

                If IsNumeric(str_sum) = True Then
                    ' Rows of 10.5 and 4 give "14.5", which is shown as 14.50, with separators set
                    ' by the current culture.
                    Me.lbl_detail_total.Text = FormatNumber(str_sum, 2)

                Else
                    m_varsys.msg.sub_msg_000("jrmfnc / f_dgv_sum_column", str_sum, m_varsys.gstr_appli)
                    Me.lbl_detail_total.Text = FormatNumber("0", 2)
                    Exit Sub

                End If

            Else
                Me.lbl_detail_total.Text = FormatNumber("0", 2)

            End If

            ' check
            If IsNumeric(Me.lbl_detail_total.Text) = True Then
                Me.txt_totalht.Text = FormatNumber(Me.lbl_detail_total.Text, 2)
            Else
                Me.txt_totalht.Text = FormatNumber("0", 2)
            End If

        Catch ex As Exception
            'debug
            m_varsys.msg.sub_msg_000("frm_estimates_cst / sub_calcul", Err.Description, m_varsys.gstr_appli)

            ' total
            Me.txt_totalht.Text = FormatNumber("0", 2)
        End Try
    End Sub
    ' *****************************************************************************
#End Region

#End Region


End Class
