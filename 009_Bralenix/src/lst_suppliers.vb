''' <summary>
''' A supplier list form built on a shared base form, whose load, show, print, view and close
''' handlers it overrides and extends. On load it applies fonts, colors and design, then runs setup
''' (texts, user permissions, bindings), and closes at once if that setup raised the global error
''' flag. It then shows the number of distinct suppliers and colors alternating rows, recoloring
''' after every sort because the colors follow row order. Printing fills the report viewer, and the
''' print dialog opens only once rendering completes. Double-clicking a row passes its id through a
''' global string to a modal supplier card, then restores the main suppliers screen's filter.
''' </summary>
Public Class lst_suppliers

    ' CONCEPCION
    ' ------------------------------------------
    Friend Overrides Sub frm_01_mod_Load( _
                        ByVal sender As System.Object, _
                        ByVal e As System.EventArgs)

        ' The base load runs first so the shared controls exist before the context menu and
        ' styling below are applied to them.
        MyBase.frm_01_mod_Load(sender, e)

        Me.ContextMenuStrip = cntm_mod
        ' Of the shared context menu, only the entries not hidden here stay visible on this list.
        cntm_mod_option.Visible = False
        cntm_mod_cancel.Visible = False
        cntm_mod_validate.Visible = False

        ' PERSONNALISATION FORMULAIRE
        m_fonts.sub_fonts_suppliers_lst()
        m_colors.sub_clr_suppliers_lst()
        m_design.sub_dsgn_suppliers_lst()

        ' PAS DE COLLAPSER
        sub_start()
        ' Setup signals failure by setting the global gstr_error to "error"; it is cleared before
        ' closing so the next form does not see a stale flag.
        If gstr_error = "error" Then
            gstr_error = ""
            Me.Close()
            Exit Sub
        End If

        ' AFFICHAGE RAPPORT
        Me.rpv.RefreshReport()

        ' DATABINDING
        bnds_supp_lst.Filter = ""

        ' COMPTEUR NB ROW
        lbl_counter.Text = fnc.f_dgv_distinct_rows_nb( _
            ds_list.tbl_supp_lst, _
            "id_supp").ToString

        ' COLORISATION DES LIGNES
        fnc.sub_cell_clr( _
            Me.dgv_list, _
            "dgv_list_col_1", _
            dsgn.clr_dgv_row_1, _
            dsgn.clr_dgv_row_2)
    End Sub

    Friend Overrides Sub frm_01_mod_Shown( _
                         ByVal sender As System.Object, _
                         ByVal e As System.EventArgs)

        MyBase.frm_01_mod_Shown(sender, e)

        Me.lbl_title.Visible = True
        Me.lbl_subtitle.Visible = True
        ' Opacity is a 0-to-1 fraction, so 100 is clamped to 1, fully opaque.
        Me.Opacity = 100
    End Sub

    ' FONCTIONS OUTIL BARRE
    ' ------------------------------------------
    ' RAPPORT
    Private Sub rpv_RenderingComplete( _
                ByVal sender As Object, _
                ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) _
                Handles rpv.RenderingComplete

        ' Fires after sub_rpt_supp_lst has filled the viewer; once the dialog closes, the data
        ' sources are cleared and the viewer reset so the next print starts from an empty report.
        Me.rpv.PrintDialog()
        If True Then
            Me.rpv.LocalReport.DataSources.Clear()
            Me.rpv.Reset()
            Cursor.Current = Cursors.Default
        Else : End If
    End Sub

    Friend Overrides Sub bt_print_Click( _
                        ByVal sender As System.Object, _
                        ByVal e As System.EventArgs)

        ' f_check_rdlc returns "no" when the report definition file is missing, and nothing is
        ' printed in that case.
        MyBase.bt_print_Click(sender, e)

        ' SI LE RAPPORT N'EXISTE PAS
        If f_check_rdlc("rpt_supp_lst.rdlc") = "no" Then
        Else
            ' APPEL FONCTION RAPPORT
            Me.Cursor = Cursors.WaitCursor
            ' This only loads the report; printing itself happens in rpv_RenderingComplete when
            ' rendering finishes.
            sub_rpt_supp_lst(rpv)
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Friend Overrides Sub bt_view_Click( _
                        ByVal sender As System.Object, _
                        ByVal e As System.EventArgs)

        MyBase.bt_view_Click(sender, e)

        ' PASSAGE STRING
        gstr_pass_2 = "supp_lst"

        ' APPEL FORMULAIRE
        Me.Cursor = Cursors.WaitCursor
        ' gstr_pass_2 was set just before, telling frm_rpt_lst which list to preview.
        sub_open_modal(frm_rpt_lst)
        Me.Cursor = Cursors.Default
    End Sub

    Friend Overrides Sub bt_close_Click( _
                        ByVal sender As System.Object, _
                        ByVal e As System.EventArgs)

        MyBase.bt_close_Click(sender, e)

        ' FERMETURE
        Me.Close()
    End Sub

    ' FONCTIONS FORMULAIRE
    ' ------------------------------------------
    ' ENLEVER SELECTION DGV DU CENTRE
    Private Sub dgv_list_CellEnter( _
                ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
                Handles dgv_list.CellEnter

        ' Clearing on cell entry and on every paint keeps rows from staying highlighted.
        Me.dgv_list.ClearSelection()
    End Sub

    Private Sub dgv_list_Paint( _
                ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.PaintEventArgs) _
                Handles dgv_list.Paint

        Me.dgv_list.ClearSelection()
    End Sub

    ' AFTER SORTING
    Private Sub dgv_list_Sorted( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
                Handles dgv_list.Sorted

        ' Alternating colors depend on row order, so they are recomputed whenever the grid is
        ' re-sorted.
        fnc.sub_cell_clr( _
            Me.dgv_list, _
            "dgv_list_col_1", _
            dsgn.clr_dgv_row_1, _
            dsgn.clr_dgv_row_2)
    End Sub

    ' DOUBLE CLICK
    Private Sub dgv_list_DoubleClick( _
                ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles dgv_list.DoubleClick

        ' A double-click with no current row, such as on an empty grid, does nothing.
        If Me.dgv_list.CurrentRow Is Nothing Then Exit Sub

        ' PASSAGE STRING
        gstr_pass_1 = Me.dgv_list.CurrentRow.Cells("dgv_list_col_id").Value.ToString

        ' APPEL FORMULAIRE
        sub_open_modal(frm_suppliers_cst)
        ' The card filtered the shared sources to its supplier: the main screen shows its own again.
        frm_suppliers.sub_flt(frm_suppliers.lst_listing.SelectedValue)

        ' ENLEVER SELECTION DGV
        Me.dgv_list.ClearSelection()
    End Sub

    ' CLICK SUR ENTETE
    Private Sub dgv_list_ColumnHeaderMouseClick( _
                ByVal sender As Object, _
                ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
                Handles dgv_list.ColumnHeaderMouseClick

        ' DataPropertyName gives the bound table's column name, which the DefaultView sort string
        ' needs; the view takes the same direction the grid reports, and with no sort order
        ' nothing changes.
        Dim sortedColumn As String = dgv_list.Columns(e.ColumnIndex).DataPropertyName

        ' TRI DESCENDANT
        If dgv_list.SortOrder = SortOrder.Descending Then

            ' TABLE
            ds_list.tbl_supp_lst.DefaultView.Sort = sortedColumn + " " + "DESC"

            ' ROW COLOR
            fnc.sub_cell_clr( _
                Me.dgv_list, _
                "dgv_list_col_1", _
                dsgn.clr_dgv_row_1, _
                dsgn.clr_dgv_row_2)

            ' TRI ASCENDANT
        ElseIf dgv_list.SortOrder = SortOrder.Ascending Then

            ' TABLE
            ds_list.tbl_supp_lst.DefaultView.Sort = sortedColumn + " " + "ASC"

            ' ROW COLOR
            fnc.sub_cell_clr( _
                Me.dgv_list, _
                "dgv_list_col_1", _
                dsgn.clr_dgv_row_1, _
                dsgn.clr_dgv_row_2)
        End If
    End Sub

    ' FONCTIONS PERSO
    ' ------------------------------------------
    ' PAS DE COLLAPSER
    Private Sub sub_start()

        ' Order matters: form setup, then texts, then permissions, with data binding last so the
        ' bindings are set up only after the permissions are read.
        fnc.sub_start_frm(Me)

        sub_txt_suppliers_lst()

        ' PRENDRE LES PERMISSIONS UTILISATEUR
        sub_pmfe("supp")

        ' APPEL FONCTIONS BINDING
        sub_bnd_supp_lst()
    End Sub
End Class
