' Builds a yearly statistics form and keeps its grids, filters and reports in step with the chosen
' year. Load hides four context-menu entries, runs the font, colour, design and start routines,
' and sets str_year to the current year. Shown then filters the customer sources by str_year and
' str_year_1, selects the registered-customer option and the first language grid set, picks the
' first year, and recomputes margin percentages. Picking another year re-filters and re-clicks the
' registered-customer option. Print and view both branch on the selected tab name: print fills
' rpv, whose RenderingComplete opens the print dialog and clears the viewer, and view passes a
' report key to a modal list form.
Partial Public Class frm_stats
    Inherits frm_01_frm

    Private Sub frm_stats_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' CStr(Year(Now)) turns the current calendar year into text, so gstr_year holds the
        ' current year after this form closes, whatever year was picked here.
        gstr_year = CStr(Year(Now))
    End Sub
    Private Sub frm_stats_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        lst_year = Nothing
    End Sub
    Friend Overrides Sub frm_01_frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_frm_Load(sender, e)
        cntm_frm_list.Visible = False
        cntm_frm_add.Visible = False
        cntm_frm_modify.Visible = False
        cntm_frm_delete.Visible = False
        Call sub_fonts_stats()
        Call sub_clr_stats()
        Call sub_dsgn_stats()
        Call sub_start()
        rpv.RefreshReport()
        ' Shown runs after Load, so the filters it applies use this current year until lst_year
        ' selects another.
        str_year = CStr(Year(Now))
    End Sub
    Friend Overrides Sub frm_01_frm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_frm_Shown(sender, e)
        ' When gstr_error is "error", it is cleared and the start form is opened, but the rest of
        ' Shown still runs.
        If gstr_error = "error" Then
            gstr_error = ""
            Call sub_open_frm(My.Forms.frm_start)
        Else
        End If
        Call sub_flt()
        Call sub_adv_values()
        Call sub_adv()
        rb_cust_1.Checked = True
        ' Setting Checked from code does not raise Click, so the filters that rb_cust_1_Click
        ' would apply are set here directly.
        bnds_cust_sts.Filter = "[ord_year] = '" & str_year & "' AND [cust_reg] = 'y'"
        bnds_cust_sts_1.Filter = "[ord_year] = '" & str_year_1 & "' AND [cust_reg] = 'y'"
        bnds_sts_cust.Filter = "[ord_year] = '" & str_year & "' AND [cust_reg] = 'y'"
        ' These three data sources match what rb_lng_s_Click assigns, because setting Checked
        ' above does not run that handler.
        rb_lng_s.Checked = True
        dgv_lng.DataSource = bnds_lng_s_sts
        dgv_lng_1.DataSource = bnds_lng_s_sts_1
        dgv_lng_glb.DataSource = bnds_sts_lng_s_glb
        If lst_year.Items.Count > 0 Then
            lst_year.SelectedIndex = 0
        End If
        ' Percentages are recomputed last, after every filter and data source above has been set.
        Call sub_prct()
        Me.WindowState = FormWindowState.Maximized
    End Sub
    ''' <summary>
    ''' Mono (a host fault): a grid whose binding source is refilled or filtered again raises no
    ''' DataBindingComplete, so the percentages are computed again here after such a change.
    ''' </summary>
    Private Sub sub_prct()
        ' The two handlers in this class that do any work read only their own grids, never sender
        ' or e, so Nothing is passed.
        dgv_ord_adv_1_DataBindingComplete(Nothing, Nothing) : dgv_ord_m_DataBindingComplete(Nothing, Nothing) : dgv_ord_m_1_DataBindingComplete(Nothing, Nothing)
        dgv_ord_q_DataBindingComplete(Nothing, Nothing) : dgv_ord_q_1_DataBindingComplete(Nothing, Nothing) : dgv_ord_glb_DataBindingComplete(Nothing, Nothing)
        dgv_cust_DataBindingComplete(Nothing, Nothing) : dgv_cust_1_DataBindingComplete(Nothing, Nothing) : dgv_cust_glb_DataBindingComplete(Nothing, Nothing)
    End Sub
    Private Sub rpv_RenderingComplete(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rpv.RenderingComplete
        ' The print dialog opens only once rendering has finished. Clearing the data sources and
        ' resetting rpv afterwards makes each later print start from an empty viewer.
        rpv.PrintDialog()
        If True Then
            rpv.LocalReport.DataSources.Clear()
            rpv.Reset()
            Cursor.Current = Cursors.Default
        Else
        End If
    End Sub
    Friend Overrides Sub lst_year_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.lst_year_SelectedValueChanged(sender, e)
        ' Nothing changes when there is no selection or tbl_ord_year has no rows.
        If IsNothing(lst_year.SelectedValue) Then
        ElseIf ds_list.tbl_ord_year.Rows.Count < 1 Then
        Else
            ' The list's display text becomes the year used in every filter built after this
            ' point.
            str_year = lst_year.Text
            Call sub_flt()
            Call sub_adv_values()
            Call sub_adv()
            rb_cust_1.Checked = True
            ' PerformClick raises Click even when rb_cust_1 is already checked, so rb_cust_1_Click
            ' re-applies the customer filters for the new str_year and runs sub_prct.
            rb_cust_1.PerformClick()
        End If
    End Sub
    Friend Overrides Sub bt_print_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_print_Click(sender, e)
        Me.Cursor = Cursors.WaitCursor
        ' Each tab name selects one report; whenever f_check_rdlc returns "no", the cursor is
        ' restored and the method returns before rpv is filled.
        Select Case tbc_1.SelectedTab.Name
            Case "tbp_01"
                If f_check_rdlc("rpt_sts_rslt.rdlc") = "no" Then
                    Me.Cursor = Cursors.Default
                    Return
                Else
                    Call sub_rpt_sts_rslt(rpv)
                End If
            Case "tbp_02"
                If f_check_rdlc("rpt_sts_grph.rdlc") = "no" Then
                    Me.Cursor = Cursors.Default
                    Return
                Else
                    Call sub_rpt_sts_grph(rpv)
                End If
            Case "tbp_03"
                If f_check_rdlc("rpt_sts_cust.rdlc") = "no" Then
                    Me.Cursor = Cursors.Default
                    Return
                Else
                    Call sub_rpt_sts_cust(rpv)
                End If
            Case "tbp_04"
                Dim path_rpts As String = ""
                ' The language tab has two report files: rb_lng_s selects rpt_sts_lng.rdlc and any
                ' other state selects rpt_sts_lng_t.rdlc. Unlike the other tabs, the full path is
                ' built here from gstr_path_rpts and handed to sub_rpt_sts_lng.
                If rb_lng_s.Checked = True Then
                    path_rpts = gstr_path_rpts & "\rpt_sts_lng.rdlc"
                    If f_check_rdlc("rpt_sts_lng.rdlc") = "no" Then
                        Me.Cursor = Cursors.Default
                        Return
                    End If
                Else
                    path_rpts = gstr_path_rpts & "\rpt_sts_lng_t.rdlc"
                    If f_check_rdlc("rpt_sts_lng_t.rdlc") = "no" Then
                        Me.Cursor = Cursors.Default
                        Return
                    End If
                End If
                Call sub_rpt_sts_lng(rpv, path_rpts)
            Case "tbp_05"
                If f_check_rdlc("rpt_sts_cat.rdlc") = "no" Then
                    Me.Cursor = Cursors.Default
                    Return
                Else
                    Call sub_rpt_sts_cat(rpv)
                End If
        End Select
        Me.Cursor = Cursors.Default
    End Sub
    Friend Overrides Sub bt_view_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_view_Click(sender, e)
        Me.Cursor = Cursors.WaitCursor
        ' The tab is mapped to a key that frm_rpt_lst receives through gstr_pass_2, for example
        ' tbp_03 gives "sts_cust". A tab name not listed leaves gstr_pass_2 at its previous value.
        Select Case tbc_1.SelectedTab.Name
            Case "tbp_01"
                gstr_pass_2 = "sts_rslt"
            Case "tbp_02"
                gstr_pass_2 = "sts_grph"
            Case "tbp_03"
                gstr_pass_2 = "sts_cust"
            Case "tbp_04"
                gstr_pass_2 = "sts_lng"
            Case "tbp_05"
                gstr_pass_2 = "sts_cat"
        End Select
        Call sub_open_modal(My.Forms.frm_rpt_lst)
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub rb_cust_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_cust_1.Click
        ' rb_cust_1 filters on cust_reg 'y' and rb_cust_2 on 'n'. Both sources change together,
        ' one for str_year and one for str_year_1.
        bnds_cust_sts.Filter = "[ord_year] = '" & str_year & "' AND [cust_reg] = 'y'"
        bnds_cust_sts_1.Filter = "[ord_year] = '" & str_year_1 & "' AND [cust_reg] = 'y'"
        Call sub_prct()
    End Sub
    Private Sub rb_cust_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_cust_2.Click
        bnds_cust_sts.Filter = "[ord_year] = '" & str_year & "' AND [cust_reg] = 'n'"
        bnds_cust_sts_1.Filter = "[ord_year] = '" & str_year_1 & "' AND [cust_reg] = 'n'"
        Call sub_prct()
    End Sub
    Private Sub rb_lng_s_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_lng_s.Click
        ' Only the grid data sources are swapped between the s and t sets here, and no percentages
        ' are recomputed.
        dgv_lng.DataSource = bnds_lng_s_sts
        dgv_lng_1.DataSource = bnds_lng_s_sts_1
        dgv_lng_glb.DataSource = bnds_sts_lng_s_glb
    End Sub
    Private Sub rb_lng_t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_lng_t.Click
        dgv_lng.DataSource = bnds_lng_t_sts
        dgv_lng_1.DataSource = bnds_lng_t_sts_1
        dgv_lng_glb.DataSource = bnds_sts_lng_t_glb
    End Sub
    Private Sub dgv_ord_adv_h_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_ord_adv_h.DataBindingComplete
    End Sub
    Private Sub dgv_ord_adv_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_ord_adv.DataBindingComplete
    End Sub
    Private Sub dgv_ord_adv_1_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_ord_adv_1.DataBindingComplete
        ' Only the first row of this grid gets a percentage.
        If dgv_ord_adv_1.Rows.Count > 0 Then
            ' The share is margin / total: margin 150 with total 600 gives 0.25, and margin -30
            ' with total 600 gives -0.05, which is then replaced by "n/a". A total of 0 or less
            ' gives "n/a" without dividing, so there is no division by zero.
            If dgv_ord_adv_1.Rows(0).Cells("dgv_ord_adv_1_total").Value > 0 Then
                dgv_ord_adv_1.Rows(0).Cells("dgv_ord_adv_1_prct").Value = (dgv_ord_adv_1.Rows(0).Cells("dgv_ord_adv_1_margin").Value / dgv_ord_adv_1.Rows(0).Cells("dgv_ord_adv_1_total").Value)
                If dgv_ord_adv_1.Rows(0).Cells("dgv_ord_adv_1_prct").Value < 0 Then
                    dgv_ord_adv_1.Rows(0).Cells("dgv_ord_adv_1_prct").Value = "n/a"
                End If
            Else
                dgv_ord_adv_1.Rows(0).Cells("dgv_ord_adv_1_prct").Value = "n/a"
            End If
        End If
    End Sub
    Private Sub dgv_ord_m_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_ord_m.DataBindingComplete
        If dgv_ord_m.Rows.Count > 0 Then
            ' Every row is handled the same way, giving one margin share per row.
            For Each drv_current As DataGridViewRow In dgv_ord_m.Rows
                If drv_current.Cells("dgv_ord_m_total").Value > 0 Then
                    drv_current.Cells("dgv_ord_m_prct").Value = (drv_current.Cells("dgv_ord_m_margin").Value / drv_current.Cells("dgv_ord_m_total").Value)
                    ' Here the margin itself is tested rather than the ratio. Because total is
                    ' already known to be positive, a negative margin still yields "n/a", just as
                    ' a negative ratio does in dgv_ord_adv_1.
                    If drv_current.Cells("dgv_ord_m_margin").Value < 0 Then
                        drv_current.Cells("dgv_ord_m_prct").Value = "n/a"
                    End If
                Else
                    drv_current.Cells("dgv_ord_m_prct").Value = "n/a"
                End If
            Next
        Else
        End If
    End Sub
End Class
