''' <summary>
''' Settings window for the VAT exemption list. The grid is read-only except in the add, modify and
''' delete modes set by sub_bt, and nothing reaches the database until Validate.
''' </summary>
Public Class frm_tbl_vat_except

#Region "Déclaration"
    'Déclaration de variables
    Dim str_bt As String = ""
#End Region

#Region "Gestion Formulaire"
    'Chargement de la forme
    Friend Overrides Sub frm_01_cfg_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_cfg_Load(sender, e)
        ' If start-up fails, gstr_error is set to "error" and the form closes right after this
        ' call.
        sub_start()
        'Fermer en cas d'erreur
        If gstr_error = "error" Then gstr_error = "" : Me.Close()
    End Sub
    'Apparition de la forme
    Friend Overrides Sub frm_01_cfg_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_cfg_Shown(sender, e)
        'Vérifie si il n'y a pas d'enregistrements
        If m_bnd.ds.tbl_vat_except.Rows.Count = 0 Then
            ' With an empty table the form opens in "norow" mode instead of "open".
            sub_bt("norow")
        Else
            sub_bt("open")
        End If
        'Ligne d'infos
        lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)
        'Focus sur le bouton 'Fermer'
        bt_close.Focus()
        ' These stay hidden until the button mode is set, because the designer shows the form at
        ' opacity 0.
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        dgv_list.Visible = True
        'Rendre le formulaire visible à 100%
        Opacity = 100
    End Sub
    'KeyUp de la forme
    Private Sub frm_tbl_vat_except_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If dgv_list.Enabled Then
            'Touche 'Up'
            If e.KeyCode = Keys.Up Then m_bnd.bnds_vat_except.MovePrevious()
            'Touche 'Down'
            If e.KeyCode = Keys.Down Then m_bnd.bnds_vat_except.MoveNext()
        End If
    End Sub
    'MouseWheel de la forme
    Private Sub frm_tbl_vat_except_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        ' A positive delta (wheel turned up) moves to the previous row, otherwise to the next.
        ' This only applies while the grid is enabled.
        If dgv_list.Enabled Then
            If e.Delta > 0 Then
                m_bnd.bnds_vat_except.MovePrevious()
            Else
                m_bnd.bnds_vat_except.MoveNext()
            End If
        End If
    End Sub
    'Clic du bouton help
    Friend Overrides Sub pct_help_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.pct_help_Click(sender, e)
        gstr_pass_1 = "5"
        sub_open_modal(frm_hlp)
    End Sub
    'Clic du bouton 'Ajouter'
    Friend Overrides Sub bt_add_Click(ByVal sender As Object, ByVal E As System.EventArgs)
        MyBase.bt_add_Click(sender, E)
        'Définition du tri
        m_bnd.bnds_vat_except.Sort = "id_vat_except"
        'Détermine le bouton ayant demandé la fonction
        str_bt = "add"
        sub_bt("add")
        If dgv_list.Rows.Count = m_bnd.bnds_vat_except.Count Then ' Mono (a host fault): its grid adds no new row while it counts the record saved last as the one being typed; cancelling on the last row ends that, on the column edited next (below): Mono's move from one cell of its new row, in edit, to the other checked the cell left or crashed (French)
            dgv_list.CurrentCell = dgv_list.Item(If(gstr_lng = "EN", "dgv_list_col_2", "dgv_list_col_1"), dgv_list.Rows.Count - 1)
            dgv_list.CancelEdit()
        End If
        Try
            ' A single row is only the placeholder for the new row, so it gets focus at index 0.
            ' Otherwise the last row is the placeholder.
            If dgv_list.Rows.Count = 1 Then
                If gstr_lng = "EN" Then
                    fnc.sub_dgv_focus(dgv_list, "dgv_list_col_2", 0)
                Else
                    fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", 0)
                End If
            Else
                Select Case gstr_lng
                    Case "EN"
                        fnc.sub_dgv_focus(dgv_list, "dgv_list_col_2", dgv_list.Rows.Count - 1)
                    Case Else
                        fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", dgv_list.Rows.Count - 1)
                End Select
            End If
        Catch
            msg.sub_msg_000("frm_tbl_vat_except / bt_add", Err.Description, gstr_appli)
            ' Any error ends in Cancel, which reloads the table from the database and drops
            ' pending edits.
            bt_cancel.PerformClick()
        End Try
    End Sub
    'Clic du bouton 'Modifier'
    Friend Overrides Sub bt_modify_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_modify_Click(sender, e)
        'Vérifie si il n'y a pas d'enregistrements
        If dgv_list.Rows.Count < 1 Then
            ' With no rows there is nothing to modify, so the form switches to adding.
            sub_bt("add")
            bt_add.PerformClick()
        Else
            'Détermine le bouton ayant demandé la fonction
            str_bt = "modify"
            sub_bt("modify")
            'Affichage du message de modification
            msg.sub_msg_222(gstr_appli)
            If gstr_lng = "EN" Then
                fnc.sub_dgv_focus(dgv_list, "dgv_list_col_2", 0)
                dgv_list.CurrentRow.Selected = True
            Else
                fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", 0)
                dgv_list.CurrentRow.Selected = True
            End If
        End If
    End Sub
    'Clic du bouton 'Supprimer'
    Friend Overrides Sub bt_delete_Click(ByVal sender As Object, ByVal E As System.EventArgs)
        MyBase.bt_delete_Click(sender, E)
        'Vérifie qu'une ou plusieurs ligne(s) sont sélectionnées
        If dgv_list.SelectedRows.Count = 0 Then msg.sub_msg_012(gstr_appli) : Exit Sub
        ' Both values are read before sub_bt changes the grid mode.
        Dim int_st_vat_ex As Integer = My.Settings.st_vat_ex
        Dim int_id_vat_except As Integer = dgv_list.CurrentRow.Cells("dgv_list_col_id").Value
        'Détermine le bouton ayant demandé la fonction
        str_bt = "delete" : sub_bt("delete")
        Try
            ' If the current row is the one stored in the st_vat_ex setting, that setting is reset
            ' to 0 before the row goes.
            If int_id_vat_except = int_st_vat_ex Then My.Settings.st_vat_ex = 0
            'Boucle de suppression des lignes surlignées
            For Each int_row As DataGridViewRow In dgv_list.SelectedRows
                int_row.DataBoundItem.Delete() ' Mono (a host fault): its grid's Rows.Remove leaves the bound row in the table
            Next
            dgv_list.CancelEdit() ' Mono (a host fault): the delete begins an edit of the row moved up with the text of the row below it, which would be written into it
            'si la datagrid ne contient plus aucune ligne...
            If dgv_list.Rows.Count < 1 Then
                'modifier la fonction
                str_bt = "open" : sub_bt("norow") : Exit Sub
            End If

            'Dé-sélection des lignes
            dgv_list.ClearSelection()
        Catch
            msg.sub_msg_000("frm_tbl_vat_except / bt_delete", Err.Description, gstr_appli) : bt_cancel.PerformClick()
        End Try
    End Sub
    'Clic du bouton 'Annuler'
    Friend Overrides Sub bt_cancel_Click(ByVal sender As Object, ByVal E As System.EventArgs)
        MyBase.bt_cancel_Click(sender, E)
        'Annule la modif
        m_bnd.bnds_vat_except.CancelEdit()
        'Rechargement de la datagrid
        m_bnd.adpt_vat_except.Fill(m_bnd.ds.tbl_vat_except)
        'Définition du tri
        m_bnd.bnds_vat_except.Sort = "id_vat_except"
        'Vérifie si il n'y a pas d'enregistrements
        If dgv_list.Rows.Count = 0 Then sub_bt("norow")
        'RAZ de la dgv
        If str_bt = "add" Then bt_add_Click(sender, E) ' as Add does: Mono (a host fault) would count the last row refilled as the new row
        If str_bt = "delete" Then sub_bt("delete")
        If str_bt = "modify" Then sub_bt("modify")
    End Sub
    'Clic du bouton 'Valider'
    Friend Overrides Sub bt_validate_Click(ByVal sender As Object, ByVal E As System.EventArgs)
        MyBase.bt_validate_Click(sender, E)
        Try
            ' The edits are committed, written and reloaded before the blank rows are checked.
            dgv_list.ReadOnly = True ' Mono (a host fault): the refill below moves the grid's current cell over rows it has emptied and would check them as typed
            m_bnd.bnds_vat_except.EndEdit()
            m_bnd.adpt_vat_except.Update(m_bnd.ds.tbl_vat_except)
            m_bnd.adpt_vat_except.Fill(m_bnd.ds.tbl_vat_except)
            ' Rows where both text columns are empty are dropped from the grid. The placeholder
            ' for the new row is kept.
            For Each dgv_row As DataGridViewRow In dgv_list.Rows.Cast(Of DataGridViewRow).ToList() ' Mono (a host fault): its row list throws once a row is deleted during the loop
                If Convert.ToString(dgv_row.Cells("dgv_list_col_1").Value) = String.Empty And _
                Convert.ToString(dgv_row.Cells("dgv_list_col_2").Value) = String.Empty Then
                    If Not dgv_row.IsNewRow Then dgv_row.DataBoundItem.Delete() ' Mono (a host fault): its grid's Rows.Remove leaves the bound row in the table
                End If
            Next
            ' The second save writes the removal of those blank rows to the database.
            m_bnd.bnds_vat_except.EndEdit()
            m_bnd.adpt_vat_except.Update(m_bnd.ds.tbl_vat_except)
            m_bnd.adpt_vat_except.Fill(m_bnd.ds.tbl_vat_except)
            'Définition du tri
            m_bnd.bnds_vat_except.Sort = "id_vat_except"
            ' If the invoice window is the active MDI child, it is refreshed and returned to its
            ' first tab so it shows the saved entries.
            If frm_01_mdi.ActiveMdiChild.Name = "frm_invoices" Then
                sub_inv_updt()
                frm_invoices.tbc_1.SelectTab(0)
            End If
            'RAZ de la string
            str_bt = ""
            'Vérifie si il n'y a plus d'enregistrement
            If dgv_list.Rows.Count < 1 Then
                sub_bt("norow")
            Else
                sub_bt("validate")
            End If
            'Ligne d'infos
            lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)
            'Focus sur le bouton 'Fermer'
            bt_close.Focus()
        Catch
            msg.sub_msg_000("frm_tbl_vat_except / bt_validate", Err.Description, gstr_appli) : bt_cancel.PerformClick()
        End Try
    End Sub
    'Clic du bouton 'Fermer'
    Friend Overrides Sub bt_close_Click(ByVal sender As Object, ByVal E As System.EventArgs)
        MyBase.bt_close_Click(sender, E)
    End Sub
#End Region

#Region "Datagrid"
    Friend Overrides Sub dgv_list_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)
        MyBase.dgv_list_DataBindingComplete(sender, e)
    End Sub
    'Passage à la cellule suivante
    Friend Overrides Sub dgv_list_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        MyBase.dgv_list_CellEnter(sender, e)
        ' Sending TAB skips every column that is not editable text. In English only dgv_list_col_2
        ' keeps the focus. In French both dgv_list_col_1 and dgv_list_col_2 do.
        Dim str_col As String = dgv_list.Columns(dgv_list.CurrentCell.ColumnIndex).Name
        Select Case gstr_lng
            Case "EN"
                Select Case str_col
                    Case "dgv_list_col_2"
                        Exit Sub
                    Case Else
                        System.Windows.Forms.SendKeys.Send("{TAB}")
                End Select
            Case Else
                Select Case str_col
                    Case "dgv_list_col_1", "dgv_list_col_2"
                        Exit Sub
                    Case Else
                        System.Windows.Forms.SendKeys.Send("{TAB}")
                End Select
        End Select
    End Sub
    'Vérification des informations de la cellule
    Friend Overrides Sub dgv_list_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs)
        MyBase.dgv_list_CellValidating(sender, e)
        'Vide le cache
        If bol_commit OrElse dgv_list.ReadOnly Then Exit Sub ' Mono raises CellValidating on each EndEdit, a read-only grid's too, and again inside CommitEdit (host differences)
        bol_commit = True : dgv_list.CommitEdit(DataGridViewDataErrorContexts.Commit) : bol_commit = False
        If gstr_lng = "EN" Then
            ' In English an empty dgv_list_col_2 is refused. It is let through only when Cancel
            ' has the focus, so the user can still leave.
            If Trim(dgv_list.CurrentRow.Cells("dgv_list_col_2").Value) = "" Then
                If Not (bt_cancel.Focused Or ActiveControl Is bt_cancel) Then ' Mono (a host fault): the check runs before the focus moves; the button clicked is already the active control
                    msg.sub_msg_011(gstr_appli) : e.Cancel = f_refuse() : Exit Sub
                End If
            End If
        Else
            ' A fully blank row is allowed when Validate has the focus, because validation removes
            ' such rows.
            If Trim(dgv_list.CurrentRow.Cells("dgv_list_col_1").Value) = "" And _
               Trim(dgv_list.CurrentRow.Cells("dgv_list_col_2").Value) = "" And _
               (bt_validate.Focused Or ActiveControl Is bt_validate) _
               Then Exit Sub
            Select Case dgv_list.CurrentCell.ColumnIndex
                ' An empty cell in column index 0 is refused.
                Case 0
                    If Trim(dgv_list.CurrentRow.Cells("dgv_list_col_1").Value) = "" Then
                        If Not (bt_cancel.Focused Or ActiveControl Is bt_cancel) Then
                            msg.sub_msg_011(gstr_appli) : e.Cancel = f_refuse() : Exit Sub
                        End If
                    End If
                ' An empty cell in column index 1 only asks for confirmation. Answering No keeps
                ' the user in the cell.
                Case 1
                    If Trim(dgv_list.CurrentRow.Cells("dgv_list_col_2").Value) = "" Then
                        If Not (bt_cancel.Focused Or ActiveControl Is bt_cancel) Then
                            Dim int_msg As Integer = msg.f_msg_220(gstr_appli)
                            If int_msg = System.Windows.Forms.DialogResult.No Then e.Cancel = f_refuse()
                        End If
                    End If
            End Select
        End If
    End Sub
    'Vérification des informations de la cellule
    Friend Overrides Sub dgv_list_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        MyBase.dgv_list_CellValidated(sender, e)
        'Supprimer les espaces à gauche
        dgv_list.CurrentCell.Value = LTrim(dgv_list.CurrentCell.FormattedValue)
    End Sub
    'Ajout incrémenté de l'id
    Friend Overrides Sub dgv_list_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs)
        MyBase.dgv_list_DefaultValuesNeeded(sender, e)
        'S'il n'y a pas d'enregistrements, le champs id doit prendre la valeur 1
        If m_bnd.ds.tbl_vat_except.Select().Length = 0 Then
            ' The first id is 1 when the table is empty. The check counts DataTable rows, not grid
            ' rows.
            e.Row.Cells("dgv_list_col_id").Value = 1
        Else
            ' The new id is the highest id plus one. For example, ids 1, 2 and 5 give 6, so gaps
            ' are never reused.
            Dim int_id As Integer = m_bnd.ds.tbl_vat_except.Compute("Max(id_vat_except)", Nothing)
            int_id = int_id + 1
            e.Row.Cells("dgv_list_col_id").Value = int_id
        End If
    End Sub
#End Region

#Region "Commun"
    'Initialisation de la forme
    Private Sub sub_start()
        fnc.sub_start_contextmenu(Me, cntm_cfg)
        fnc.sub_start_frm(Me)
        m_lng.sub_txt_tbl_vat_except()
        m_maxlgt.sub_maxlgt_vat_except()
        'Ajustement de la hauteur de la pnl_b en fonction du menu des boutons (pour une belle finition)
        pnl_b.Height = dsgn.int_pnl_b_h + 12
        dgv_list.BackgroundColor = dsgn.clr_tbp
        ' The grid stays read-only until sub_bt switches to a mode that allows editing.
        dgv_list.ReadOnly = True
        dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
        m_bnd.sub_bnd_vat_except()
        m_bnd.bnds_vat_except.Sort = "id_vat_except"
    End Sub
    'Fonctions des boutons
    Private Sub sub_bt(ByVal a_arg As String)
        ' Only "add" allows new rows and only "delete" allows removing rows. Any unknown argument
        ' is treated as "open".
        Select Case a_arg
            Case Is = "open"
                dgv_list.ReadOnly = True
                ' Setting the selection colour to the back colour hides the selection in read-only
                ' modes.
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("open", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("open", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
            Case Is = "add"
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = True
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("add", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("add", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
            Case Is = "delete"
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = True
                fnc.sub_bt_tbl("delete", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("delete", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
            Case Is = "modify"
                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("modify", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("modify", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
            Case Is = "cancel"
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("cancel", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("cancel", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
            Case Is = "validate"
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("validate", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("validate", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
            Case Is = "norow"
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("norow", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("norow", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
            Case Else
                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("open", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("open", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)
        End Select
    End Sub
#End Region

End Class
