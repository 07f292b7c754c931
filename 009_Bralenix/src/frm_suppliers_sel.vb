' Lets the user narrow a shared list of supplier services by source language, target language and
' four check boxes, then print or preview that list. Every list change and box click stores its
' value in a form field and clicks the research button, which calls sub_flt to rebuild the Filter
' text of the binding source held in m_bnd from those fields and the box states. Load binds the
' data through sub_start, checks the shared error flag and then clears all filters. Print and view
' refilter first, so reports match what the grid shows. Closing the form clears the filter, so
' other users of the same binding source see every row.
Option Explicit On
Option Infer Off

Imports System.Data.SqlServerCe
Imports Microsoft.Reporting.WinForms

Public Class frm_suppliers_sel

#Region " declaration "

    ''' <summary>
    ''' Language ids chosen in the two lists; 0 means no language chosen and adds no clause for that
    ''' side.
    ''' </summary>
    Dim flt_slng As Integer = 0
    Dim flt_tlng As Integer = 0
    ''' <summary>
    ''' Holds "y" or "n" from the category box; sub_flt only writes it into the filter while the box
    ''' is checked.
    ''' </summary>
    Dim flt_cat As String = "n"
    Dim flt_judge As Boolean = False
    Dim flt_cons As Boolean = False
    Dim flt_sim As Boolean = False


#End Region

#Region " forms"

#Region " forms - action "

    Private Sub frm_suppliers_sel_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The binding source lives in m_bnd and outlives this form, so an unfiltered view is left
        ' for the next screen that reads it.
        m_bnd.bnds_supp_sel.Filter = ""

    End Sub

#End Region

#Region " forms - actions auto "

#Region " forms - actions auto - load "

    Friend Overrides Sub frm_01_mod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Load(sender, e)

        ' Hides the option, cancel and validate entries: this screen only selects and prints, and
        ' has nothing to confirm.
        ContextMenuStrip = cntm_mod
        cntm_mod_option.Visible = False
        cntm_mod_cancel.Visible = False
        cntm_mod_validate.Visible = False

#Region " forms - fonts, icon,  "

        m_fonts.sub_fonts_suppliers_sel()
        m_colors.sub_clr_suppliers_sel()
        m_design.sub_dsgn_suppliers_sel()

#End Region

#Region " forms - start "

        sub_start()

        ' sub_start and the binding step it calls report failure through the shared gstr_error
        ' flag. The flag is reset before closing so the next form does not read a stale error.
        If m_varsys.gstr_error = "error" Then

            m_varsys.gstr_error = ""
            Me.Close()
            Exit Sub

        End If

#End Region

        rpv.RefreshReport()

        lst_l_source.Text = ""
        lst_l_target.Text = ""
        ' Blanks both lists and unchecks the boxes before the first filter pass, so the grid opens
        ' showing every row.
        bt_all.PerformClick()
        lbl_counter.Text = CStr(m_varsys.fnc.f_dgv_rows_nb(dgv_services))
        m_varsys.fnc.sub_cell_clr(dgv_services, "dgv_services_col_1", m_varsys.dsgn.clr_dgv_row_1, m_varsys.dsgn.clr_dgv_row_2)

    End Sub

#End Region

#Region " forms - actiones auto - shown "

    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)

        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        ' Opacity runs from 0 to 1, so 100 shows the form fully opaque.
        Opacity = 100
    End Sub

#End Region


#End Region

#End Region


#Region " form_sel "

#Region " rpv - action "

    Private Sub rpv_RenderingComplete(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rpv.RenderingComplete

        ' The dialog opens only after rendering ends. The viewer is cleared only when m_rpts
        ' reports a successful print; otherwise the rendered report stays loaded.
        rpv.PrintDialog()
        If m_rpts.bol_print_ok = True Then

            rpv.LocalReport.DataSources.Clear()
            rpv.Reset()
            Cursor.Current = Cursors.Default

        Else

        End If

    End Sub

#End Region

#Region " sel - change "

    Private Sub lst_l_source_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_l_source.TextChanged, lst_l_source.SelectedValueChanged ' Mono's drop-down list raises no TextChanged on a choice made after All

        ' An empty text means the list was blanked, for example by bt_all, and SelectedValue may
        ' be unset then, so 0 is stored instead of converting it.
        If lst_l_source.Text = "" Then
            flt_slng = 0
        Else
            flt_slng = CInt(lst_l_source.SelectedValue)
        End If
        bt_research.PerformClick()

    End Sub

    Private Sub lst_l_target_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_l_target.TextChanged, lst_l_target.SelectedValueChanged

        If lst_l_target.Text = "" Then
            flt_tlng = 0
        Else
            flt_tlng = CInt(lst_l_target.SelectedValue)
        End If
        bt_research.PerformClick()

    End Sub

#End Region

#Region " chb - statu "

    Private Sub chb_cat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_cat.Click
        ' sub_flt reads chb_cat.Checked itself, so unchecking the box drops the category clause
        ' whatever flt_cat holds.
        If chb_cat.Checked Then
            flt_cat = "y"
        Else
            flt_cat = "n"
        End If
        bt_research.PerformClick()
    End Sub

    Private Sub chb_judge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_judge.Click
        If chb_judge.Checked Then
            flt_judge = True
        Else
            flt_judge = False
        End If
        bt_research.PerformClick()
    End Sub

    Private Sub chb_con_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_con.Click
        If chb_con.Checked Then
            flt_cons = True
        Else
            flt_cons = False
        End If
        bt_research.PerformClick()
    End Sub

    Private Sub chb_sim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_sim.Click
        If chb_sim.Checked Then
            flt_sim = True
        Else
            flt_sim = False
        End If
        bt_research.PerformClick()
    End Sub

#End Region

    Private Sub bt_research_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_research.Click

        sub_flt()
        ' Row colours are applied again after each filter because the visible row set has changed.
        m_varsys.fnc.sub_cell_clr(dgv_services, "dgv_services_col_1", m_varsys.dsgn.clr_dgv_row_1, m_varsys.dsgn.clr_dgv_row_2)

    End Sub

    Private Sub bt_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_all.Click

        ' Blanking each list raises its TextChanged handler, which zeroes the matching language
        ' field and refilters before sub_flt runs below.
        lst_l_source.SelectedIndex = -1 : lst_l_target.SelectedIndex = -1 ' Mono (a host fault): a combo whose text is blanked keeps its item, and picking it again changes no text
        lst_l_source.Text = ""
        lst_l_target.Text = ""
        chb_cat.Checked = False
        chb_judge.Checked = False
        chb_con.Checked = False
        chb_sim.Checked = False
        sub_flt()
        m_varsys.fnc.sub_cell_clr(dgv_services, "dgv_services_col_1", m_varsys.dsgn.clr_dgv_row_1, m_varsys.dsgn.clr_dgv_row_2)

    End Sub

#End Region


#Region " tbc_0x "

#Region " tbc_0x - document "

#Region " tbc_0x - document - bt_10 - print "


    Friend Overrides Sub bt_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_print_Click(sender, e)

        ' Refilters first so the report is built from the rows the current choices leave in the
        ' binding source.
        bt_research.PerformClick()

#Region " code "

        ' Exits before the wait cursor is set when the report definition check answers "no".
        If m_rpts.f_check_rdlc("rpt_supp_sel.rdlc") = "no" Then Exit Sub

        Cursor = Cursors.WaitCursor

        m_rpts.sub_rpt_supp_sel(rpv)

#End Region

        Cursor = Cursors.Default
    End Sub

#End Region

#Region " tbc_0x - document - bt_11 - view "

    Friend Overrides Sub bt_view_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_view_Click(sender, e)
        bt_research.PerformClick()

        ' frm_rpt_lst reads gstr_pass_2 to know which list to preview, so the key must be set
        ' before the modal opens.
        m_varsys.gstr_pass_2 = "supp_sel"
        Cursor = Cursors.WaitCursor
        m_functions.sub_open_modal(frm_rpt_lst)
        Cursor = Cursors.Default
    End Sub

#End Region

#Region " tbc_0x - document - bt_12  - close "

    Friend Overrides Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_close_Click(sender, e)

        Me.Close()

    End Sub

#End Region

#End Region

#Region " tbc_01 "

#Region " tbc_01 - dgv "

    Private Sub dgv_services_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_services.CellEnter

        ' Clearing the selection on every cell entry and paint keeps any row from staying
        ' highlighted over the alternating colours.
        dgv_services.ClearSelection()

    End Sub

    Private Sub dgv_services_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_services.Paint

        dgv_services.ClearSelection()

    End Sub

    Private Sub dgv_services_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_services.DoubleClick

        If dgv_services.CurrentRow Is Nothing Then Exit Sub
        ' The supplier card reads the chosen id from gstr_pass_1, so it is set before the modal
        ' opens. The guard above avoids a null row when the click lands outside any row.
        m_varsys.gstr_pass_1 = dgv_services.CurrentRow.Cells("dgv_services_col_id").Value.ToString
        m_functions.sub_open_modal(frm_suppliers_cst)
        ' The card filtered the shared sources to its supplier: the main screen shows its own again.
        frm_suppliers.sub_flt(frm_suppliers.lst_listing.SelectedValue)
        dgv_services.ClearSelection()


    End Sub

    Private Sub dgv_services_Sorted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgv_services.Sorted

        m_varsys.fnc.sub_cell_clr(dgv_services, "dgv_services_col_1", m_varsys.dsgn.clr_dgv_row_1, m_varsys.dsgn.clr_dgv_row_2)

    End Sub

    Private Sub dgv_services_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgv_services.ColumnHeaderMouseClick

        ' DataPropertyName gives the bound table column behind the clicked header. For a column
        ' bound to X with the grid now ascending, the table view gets "X ASC". When the grid
        ' reports no sort order, nothing changes.
        Dim str_sort As String = dgv_services.Columns(e.ColumnIndex).DataPropertyName

        If dgv_services.SortOrder = SortOrder.Descending Then
            m_bnd.ds_list.tbl_supp_sel.DefaultView.Sort = str_sort & " DESC"
            m_varsys.fnc.sub_cell_clr(dgv_services, "dgv_services_col_1", m_varsys.dsgn.clr_dgv_row_1, m_varsys.dsgn.clr_dgv_row_2)

        ElseIf dgv_services.SortOrder = SortOrder.Ascending Then
            m_bnd.ds_list.tbl_supp_sel.DefaultView.Sort = str_sort & " ASC"
            m_varsys.fnc.sub_cell_clr(dgv_services, "dgv_services_col_1", m_varsys.dsgn.clr_dgv_row_1, m_varsys.dsgn.clr_dgv_row_2)

        End If

    End Sub

#End Region

#End Region

#End Region

#Region " fnc "

    Private Sub sub_flt()

        Try
            ' The four language tests cover each zero or non-zero pair once, so exactly one of
            ' them sets the base filter. For example, source 3 and target 0 gives "[srv_id_slng] =
            ' '3'".
            If flt_slng = 0 And flt_tlng <> 0 Then
                m_bnd.bnds_supp_sel.Filter = "[srv_id_tlng] = '" & flt_tlng & "'"
            End If

            If flt_tlng = 0 And flt_slng <> 0 Then
                m_bnd.bnds_supp_sel.Filter = "[srv_id_slng] = '" & flt_slng & "'"
            End If

            If flt_slng = 0 And flt_tlng = 0 Then
                m_bnd.bnds_supp_sel.Filter = ""
            End If

            If flt_slng <> 0 And flt_tlng <> 0 Then
                m_bnd.bnds_supp_sel.Filter = "[srv_id_slng] = '" & flt_slng & "' And [srv_id_tlng] = '" & flt_tlng & "'"
            End If

            ' Each checked box appends its clause, with "And" only when a base filter already
            ' exists. Source 3 with the category box checked gives "[srv_id_slng] = '3' And
            ' [supp_cat] = 'y'". With all boxes unchecked and no language chosen, the filter stays
            ' empty.
            If chb_cat.Checked Then
                If m_bnd.bnds_supp_sel.Filter = "" Then
                    m_bnd.bnds_supp_sel.Filter = "[supp_cat] = '" & flt_cat & "'"
                Else
                    m_bnd.bnds_supp_sel.Filter = m_bnd.bnds_supp_sel.Filter + " And [supp_cat] = '" & flt_cat & "'"
                End If
            End If

            If chb_judge.Checked Then
                If m_bnd.bnds_supp_sel.Filter = "" Then
                    ' Concatenating the Boolean writes 'True' or 'False' into the filter. Because
                    ' this runs only while the box is checked, it compares against 'True' after a
                    ' click.
                    m_bnd.bnds_supp_sel.Filter = "[srv_judge] = '" & flt_judge & "'"
                Else
                    m_bnd.bnds_supp_sel.Filter = m_bnd.bnds_supp_sel.Filter + " And [srv_judge] = '" & flt_judge & "'"
                End If
            End If

            If chb_con.Checked Then
                If m_bnd.bnds_supp_sel.Filter = "" Then
                    m_bnd.bnds_supp_sel.Filter = "[srv_cons] = '" & flt_cons & "'"
                Else
                    m_bnd.bnds_supp_sel.Filter = m_bnd.bnds_supp_sel.Filter + " And [srv_cons] = '" & flt_cons & "'"
                End If
            End If

            If chb_sim.Checked Then
                If m_bnd.bnds_supp_sel.Filter = "" Then
                    m_bnd.bnds_supp_sel.Filter = "[srv_sim] = '" & flt_sim & "'"
                Else
                    m_bnd.bnds_supp_sel.Filter = m_bnd.bnds_supp_sel.Filter + " And [srv_sim] = '" & flt_sim & "'"
                End If
            End If


            ' Counts the grid rows after the filter change, so the counter follows the filtered
            ' view.
            lbl_counter.Text = dgv_services.Rows.Count.ToString

        Catch ex As Exception
            ' On any failure the message names this routine and the filter is dropped, so the grid
            ' falls back to all rows instead of a half-built filter.
            m_varsys.msg.sub_msg_000("frm_suppliers_sel / sub_flt", Err.Description, m_varsys.gstr_appli)
            m_bnd.bnds_supp_sel.Filter = ""
        End Try

    End Sub

    Private Sub sub_start()

        ' Menu and form setup run before the captions and the grid settings, and the binding comes
        ' last, after the grid is configured.
        m_varsys.fnc.sub_start_contextmenu(Me, cntm_mod)
        m_varsys.fnc.sub_start_frm(Me)

#Region " form_001 - start - sel "

        m_lng.sub_txt_suppliers_sel()
        lst_l_source.ContextMenuStrip = cntm_mod
        lst_l_target.ContextMenuStrip = cntm_mod

#End Region

#Region " form_001 - start - dgv "

        m_varsys.fnc.sub_dgv_allow(dgv_services, False)

#End Region

#Region " form_001 - start - bnd "

        ' Attaches the grid to the shared bnds_supp_sel source that sub_flt filters and
        ' FormClosing clears.
        m_bnd.sub_bnd_supp_sel()

#End Region

    End Sub

#End Region


End Class
