Public Class frm_tbl_cat

    '--------------------------------------------------------------------------------
    'VARIABLES
    '--------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------
    'String
    '--------------------------------------------------------------------------------
    Private str_bt As String = ""

    '--------------------------------------------------------------------------------
    'DECLARATIONS SPÉCIFIQUES AUX FORMULAIRES FILS
    '--------------------------------------------------------------------------------

#Region "LOAD FORM"

    ''' <summary>
    ''' If startup sets gstr_error to "error", the flag is reset and the form closes. Resetting
    ''' first keeps the flag from reaching the next form.
    ''' </summary>
    Friend Overrides Sub frm_01_cfg_Load(ByVal sender As Object, ByVal e As EventArgs)
        '----------------------------------------
        'DÉCLARATIONS LOCALES
        '----------------------------------------

        '----------------------------------------
        'INSTRUCTIONS PROPRES AU FORMULAIRE
        '----------------------------------------
        MyBase.frm_01_cfg_Load(sender, e)

        sub_start()

        If gstr_error = "error" Then
            gstr_error = ""
            Me.Close()
        End If

    End Sub

    Friend Overrides Sub frm_01_cfg_Shown(ByVal sender As Object, ByVal e As EventArgs)
        '----------------------------------------
        'DÉCLARATIONS LOCALES
        '----------------------------------------

        '----------------------------------------
        'INSTRUCTIONS PROPRES AU FORMULAIRE
        '----------------------------------------
        MyBase.frm_01_cfg_Shown(sender, e)

        ' With no categories the buttons start in norow, otherwise in open.
        If ds.tbl_cat.Rows.Count = 0 Then
            sub_bt("norow")
        Else
            sub_bt("open")
        End If
        lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)
        bt_close.Focus()
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        dgv_list.Visible = True
        ' The designer sets Opacity to 0, so the form shows only once the grid and titles are
        ' visible. Opacity runs from 0 to 1, so 100 means fully opaque.
        Me.Opacity = 100

    End Sub

#Region "LOAD PROCEDURES"

    Private Sub sub_start()
        '----------------------------------------
        'DÉCLARATIONS LOCALES
        '----------------------------------------

        '----------------------------------------
        'INSTRUCTIONS PROPRES AU FORMULAIRE
        '----------------------------------------
        ' MODULES
        '--------------------------------------------------------------------------------
        fnc.sub_start_contextmenu(Me, cntm_cfg)

        fnc.sub_start_frm(Me)

        m_lng.sub_txt_tbl_cat()

        m_maxlgt.sub_maxlgt_cat()

        pct_help.Visible = False

        ' The designer gives pnl_b a height of 0, so the height is set here. For example, an
        ' int_pnl_b_h of 40 gives 52.
        pnl_b.Height = dsgn.int_pnl_b_h + 12


        '----------------------------------------
        ' CONTROLES DE SAISIE
        '----------------------------------------
        ' DATAGRIDVIEW
        '--------------------------------------------------------------------------------
        dgv_list.BackgroundColor = dsgn.clr_tbp
        ' The grid starts read-only. Only the add, modify and delete modes of sub_bt unlock it.
        dgv_list.ReadOnly = True
        dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl

        dgv_list_col_1.DefaultCellStyle.Font = dsgn.fnt_dgv_bold
        dgv_list_col_2.DefaultCellStyle.Font = dsgn.fnt_dgv_bold

        '----------------------------------------
        ' DATASETS ET BINDINGSOURCES
        '----------------------------------------
        m_bnd.sub_bnd_cat()
        ' Sorts on the column for the current language. For example, "EN" gives "cat_en". gstr_lng
        ' must match a cat_ column suffix in tbl_cat.
        bnds_cat.Sort = "cat_" & gstr_lng.ToLower
    End Sub

#End Region

#End Region

#Region "KEY AND MOUSE EVENTS"

    Private Sub frm_tbl_cat_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        '----------------------------------------
        'DÉCLARATIONS LOCALES
        '----------------------------------------

        '----------------------------------------
        'INSTRUCTIONS PROPRES AU FORMULAIRE
        '----------------------------------------
        If dgv_list.Enabled = True Then
            ' The arrow keys move the bound row only while the grid is enabled.
            If e.KeyCode = Keys.Up Then
                bnds_cat.MovePrevious()
            End If
            If e.KeyCode = Keys.Down Then
                bnds_cat.MoveNext()
            End If
        End If

    End Sub

    Private Sub frm_tbl_cat_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseWheel
        '----------------------------------------
        'DÉCLARATIONS LOCALES
        '----------------------------------------

        '----------------------------------------
        'INSTRUCTIONS PROPRES AU FORMULAIRE
        '----------------------------------------
        If dgv_list.Enabled = True Then
            ' A positive Delta (wheel turned away from the user) moves to the previous row, and
            ' any other value moves to the next.
            If e.Delta > 0 Then
                bnds_cat.MovePrevious()
            Else
                bnds_cat.MoveNext()
            End If
        End If

    End Sub

#End Region

#Region "BUTTONS AND MNU_CNTM_CFG"

#Region "ADD"

    Friend Overrides Sub bt_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '----------------------------------------
        'DÉCLARATIONS LOCALES
        '----------------------------------------

        '----------------------------------------
        'INSTRUCTIONS PROPRES AU FORMULAIRE
        '----------------------------------------
        MyBase.bt_add_Click(sender, e)

        ' Sorts by id so the new row, which gets the highest id, stays at the bottom. The focus
        ' below goes to the last grid row, which is the new-row placeholder once sub_bt("add")
        ' allows adding.
        bnds_cat.Sort = "id_cat"
        ' str_bt holds the current mode so bt_cancel_Click can return to it after reloading.
        str_bt = "add"
        sub_bt("add")
        If dgv_list.Rows.Count = bnds_cat.Count Then ' Mono (a host fault): its grid adds no new row while it counts the record saved last as the one being typed; cancelling on the last row ends that, on the column edited next (below): Mono's move from one cell of its new row, in edit, to the other checked the cell left or crashed (French)
            dgv_list.CurrentCell = dgv_list.Item(If(gstr_lng = "EN", "dgv_list_col_2", "dgv_list_col_1"), dgv_list.Rows.Count - 1)
            dgv_list.CancelEdit()
        End If

        Try
            ' Place le focus sur une cellule du DataGridView
            If dgv_list.Rows.Count = 1 Then
                ' English editing starts in dgv_list_col_2 and other languages in dgv_list_col_1.
                ' This matches the columns that dgv_list_CellEnter lets the cursor stay in.
                If gstr_lng = "EN" Then
                    fnc.sub_dgv_focus(dgv_list, "dgv_list_col_2", 0)
                Else
                    fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", 0)
                End If
            Else
                If gstr_lng = "EN" Then
                    fnc.sub_dgv_focus(dgv_list, "dgv_list_col_2", dgv_list.Rows.Count - 1)
                Else
                    fnc.sub_dgv_focus(dgv_list, "dgv_list_col_1", dgv_list.Rows.Count - 1)
                End If
            End If
        Catch ex As Exception
            ' On failure the add is abandoned through cancel, which reloads the table.
            msg.sub_msg_000("frm_tbl_cat / bt_add", Err.Description, gstr_appli)
            bt_cancel.PerformClick()
        End Try

    End Sub

#End Region

#Region "MODIFY"

    Friend Overrides Sub bt_modify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '----------------------------------------
        'DÉCLARATIONS LOCALES
        '----------------------------------------

        '----------------------------------------
        'INSTRUCTIONS PROPRES AU FORMULAIRE
        '----------------------------------------
        MyBase.bt_modify_Click(sender, e)

        ' With an empty grid there is nothing to modify, so the click becomes an add.
        If dgv_list.Rows.Count < 1 Then
            sub_bt("add")
            bt_add.PerformClick()
        Else
            bnds_cat.Sort = "id_cat" ' as in add: a row renamed keeps its place while the grid writes into it
            str_bt = "modify"
            sub_bt("modify")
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

#End Region

#Region "DELETE"

    ''' <summary>
    ''' Deletion is refused while detail rows refer to the category. The counts come from tbl_dtl,
    ''' filtered on id_est, id_ord and id_inv, and from tbl_dtl_cst, filtered on id_ord and
    ''' id_prch. Each filter keeps only rows where that id is greater than zero.
    ''' </summary>
    Friend Overrides Sub bt_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '----------------------------------------
        'DÉCLARATIONS LOCALES
        '----------------------------------------
        Dim int_a_rws As Integer ' Nombre de lignes de la table des produits commandés ayant un numéro de commande=dgv_list...§
        Dim int_b_rws As Integer ' Nombre de lignes de la table des produits facturés ayant un numéro de facture=dgv_list...§
        Dim int_c_rws As Integer ' Nombre de lignes de la table des dépenses ayant un numéro d'achat=dgv_list...§
        Dim int_d_rws As Integer ' Nombre de lignes des produits facturés de la table des factures (pas bon code!!)§
        Dim int_e_rws As Integer ' Nombre de lignes de la table de détails des achats ayant un numéro d'achat=dgv_list...§
        Dim str_num_cat As String

        '----------------------------------------
        'INSTRUCTIONS PROPRES AU FORMULAIRE
        '----------------------------------------
        MyBase.bt_delete_Click(sender, e)

        ' A selection is required. After a refused or completed delete the selection is cleared,
        ' so the user has to pick a row again.
        If dgv_list.SelectedRows.Count = 0 Then
            msg.sub_msg_012(gstr_appli)
        Else

            ' CHECK IF THERE ARE ROWS IN RELATED TABLES
            '--------------------------------------------------------------------------------
            Try
                ' Variable de type string contenant la valeur de la clé primaire, nécessaire pour le filtre de recherche dans la table de détails associée.
                For Each dgr_a As DataGridViewRow In dgv_list.SelectedRows
                str_num_cat = dgr_a.Cells("dgv_list_col_id").Value.ToString

                ' Filtre de la table des produits commandés pour le numéro de commande=str_num_prj§
                ' Recherche et calcul du nombre de lignes correspondant aux critères de filtrage.§
                int_a_rws = ds.tbl_dtl.Select("[id_cat] = '" & str_num_cat & "' AND [id_est] > 0").Length ' each count on its table: filtered here, the sources the screens share kept the filter (the estimates screen showed no line, and its Add lost the line typed)

                ' Filtre de la table des produits facturés pour le numéro de facture=str_num_prj§
                ' Recherche et calcul du nombre de lignes correspondant aux critères de filtrage.§
                ' int_d_rws is the tbl_dtl count with id_ord > 0. int_c_rws is the tbl_dtl_cst
                ' count with id_ord > 0.
                int_d_rws = ds.tbl_dtl.Select("[id_cat] = '" & str_num_cat & "' AND [id_ord] > 0").Length
                int_c_rws = ds.tbl_dtl_cst.Select("[id_cat] = '" & str_num_cat & "' AND [id_ord] > 0").Length

                ' Filtre de la table des dépenses pour le numéro d'achat=str_num_prj§
                ' Recherche et calcul du nombre de lignes correspondant aux critères de filtrage.§
                int_e_rws = ds.tbl_dtl_cst.Select("[id_cat] = '" & str_num_cat & "' AND [id_prch] > 0").Length

                ' Filtre de la table de détails des achats pour le numéro d'achat=str_num_prj§
                ' Recherche et calcul du nombre de lignes correspondant aux critères de filtrage.§
                int_b_rws = ds.tbl_dtl.Select("[id_cat] = '" & str_num_cat & "' AND [id_inv] > 0").Length

                ' S'il existe une ligne correspondant à un des critères de filtrage la suppression est interdite.§
                If int_d_rws > 0 Or int_c_rws > 0 Or int_a_rws > 0 Or int_b_rws > 0 Then
                    msg.sub_msg_320(int_a_rws, int_d_rws, int_e_rws, int_b_rws, gstr_appli)
                    ' Clearing the selection means a second click gives the "no selection" message
                    ' and does not repeat the check.
                    dgv_list.ClearSelection()
                    Exit Sub
                End If
                Next
            Catch ex As Exception
                msg.sub_msg_000("frm_tbl_cat / bt_delete - checks", Err.Description, gstr_appli)
                ' When the check fails, nothing is deleted and the grid returns to read-only mode.
                str_bt = "cancel"
                sub_bt("cancel")

                Exit Sub
            End Try

            ' Delete mode is set before removing rows, because it makes the grid editable and
            ' allows row deletion. The database is written only by bt_validate_Click.
            str_bt = "delete"
            sub_bt("delete")

            Try
                For Each dgr_a As DataGridViewRow In dgv_list.SelectedRows
                    dgr_a.DataBoundItem.Delete() ' Mono (a host fault): its grid's Rows.Remove leaves the bound row in the table
                Next
                dgv_list.CancelEdit() ' Mono (a host fault): the delete begins an edit of the row moved up with the text of the row below it, which would be written into it
                ' When the last row is gone the buttons switch to norow. str_bt becomes "open", so
                ' a cancel will not reopen delete mode.
                If dgv_list.Rows.Count < 1 Then
                    str_bt = "open"
                    sub_bt("norow")
                    Exit Sub
                Else
                    dgv_list.ClearSelection()
                End If
            Catch ex As Exception
                msg.sub_msg_000("frm_tbl_cat / bt_delete", Err.Description, gstr_appli)
                bt_cancel.PerformClick()
            End Try

        End If
    End Sub

#End Region

#Region "CANCEL"

    ''' <summary>
    ''' CancelEdit drops the pending row edit before Fill reloads the table from the database. The
    ''' mode stored in str_bt is then restored, so the user stays in add, modify or delete with the
    ''' reloaded rows. Error handlers call this through PerformClick.
    ''' </summary>
    Friend Overrides Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '----------------------------------------
        'DÉCLARATIONS LOCALES
        '----------------------------------------

        '----------------------------------------
        'INSTRUCTIONS PROPRES AU FORMULAIRE
        '----------------------------------------
        MyBase.bt_cancel_Click(sender, e)

        bnds_cat.CancelEdit()
        adpt_cat.Fill(ds.tbl_cat)

        ' Restores the language sort, which bt_add_Click and bt_modify_Click switch to id_cat, unless a mode is kept.
        bnds_cat.Sort = If(str_bt = "add" Or str_bt = "delete" Or str_bt = "modify", "id_cat", "cat_" & gstr_lng.ToLower) ' a mode kept below stays sorted by id, as add and modify sort it: a renamed row keeps its place

        ' With no rows the buttons go to norow. A mode stored in str_bt still takes over just
        ' after.
        If dgv_list.Rows.Count = 0 Then
            sub_bt("norow")
        End If

        If str_bt = "add" Then bt_add_Click(sender, e) ' as Add does: Mono (a host fault) would count the last row refilled as the new row
        If str_bt = "delete" Then sub_bt("delete")
        If str_bt = "modify" Then sub_bt("modify")

    End Sub

#End Region

#Region "VALIDATE"

    ''' <summary>
    ''' Saves twice. The first EndEdit, Update and Fill store the edits. Then rows whose two names
    ''' are both empty are removed, apart from the new-row placeholder. The second Update writes
    ''' those removals to the database. Any exception goes to the message and then to cancel, which
    ''' reloads the table.
    ''' </summary>
    Friend Overrides Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '----------------------------------------
        'DÉCLARATIONS LOCALES
        '----------------------------------------

        '----------------------------------------
        'INSTRUCTIONS PROPRES AU FORMULAIRE
        '----------------------------------------
        MyBase.bt_validate_Click(sender, e)

        Try
                dgv_list.ReadOnly = True ' Mono (a host fault): the refill below moves the grid's current cell over rows it has emptied and would check them as typed
            bnds_cat.EndEdit()
            adpt_cat.Update(ds.tbl_cat)
            adpt_cat.Fill(ds.tbl_cat)

            For Each dgr_a As DataGridViewRow In dgv_list.Rows.Cast(Of DataGridViewRow).ToList() ' Mono (a host fault): its row list throws once a row is deleted during the loop
                If Convert.ToString(dgr_a.Cells("dgv_list_col_1").Value) = String.Empty And _
                                   Convert.ToString(dgr_a.Cells("dgv_list_col_2").Value) = String.Empty Then
                    If Not dgr_a.IsNewRow Then dgr_a.DataBoundItem.Delete() ' Mono (a host fault): its grid's Rows.Remove leaves the bound row in the table
                End If
            Next

            bnds_cat.EndEdit()
            adpt_cat.Update(ds.tbl_cat)
            adpt_cat.Fill(ds.tbl_cat)

            bnds_cat.Sort = "cat_" & gstr_lng.ToLower

            ' Refreshes only the document form that is active, if it is one of these four, and
            ' brings it back to its first tab. Any other active child is left as it is.
            Select Case My.Forms.frm_01_mdi.ActiveMdiChild.Name
                Case "frm_orders"
                    sub_ord_updt()
                    frm_orders.tbc_1.SelectTab(0)
                Case "frm_invoices"
                    sub_inv_updt()
                    frm_invoices.tbc_1.SelectTab(0)
                Case "frm_estimates"
                    sub_est_updt()
                    frm_estimates.tbc_1.SelectTab(0)
                Case "frm_purchases"
                    sub_prch_updt()
                    frm_purchases.tbc_1.SelectTab(0)
            End Select

            ' Clearing the mode means a later cancel only reloads the data and does not reopen
            ' add, modify or delete.
            str_bt = ""

            If dgv_list.Rows.Count < 1 Then
                sub_bt("norow")
            Else
                sub_bt("validate")
            End If

            lbl_counter.Text = fnc.f_dgv_rows_nb(dgv_list)
            bt_close.Focus()
    
        Catch ex As Exception
            msg.sub_msg_000("frm_tbl_cat / bt_validate", Err.Description, gstr_appli)
            bt_cancel.PerformClick()
        End Try

    End Sub

#End Region

#Region "CLOSE"

    Friend Overrides Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '----------------------------------------
        'DÉCLARATIONS LOCALES
        '----------------------------------------

        '----------------------------------------
        'INSTRUCTIONS PROPRES AU FORMULAIRE
        '----------------------------------------
        MyBase.bt_close_Click(sender, e)

    End Sub

#End Region

#End Region

#Region "DataGridView EVENTS"


    Friend Overrides Sub dgv_list_DataBindingComplete(ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)
        '----------------------------------------
        'DÉCLARATIONS LOCALES
        '----------------------------------------

        '----------------------------------------
        'INSTRUCTIONS PROPRES AU FORMULAIRE
        '----------------------------------------
        MyBase.dgv_list_DataBindingComplete(sender, e)

    End Sub

    Friend Overrides Sub dgv_list_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs)
        '----------------------------------------
        'DÉCLARATIONS LOCALES
        '----------------------------------------

        '----------------------------------------
        'INSTRUCTIONS PROPRES AU FORMULAIRE
        '----------------------------------------
        MyBase.dgv_list_EditingControlShowing(sender, e)
        ' Typed text is shown in upper case. Values already stored are not changed.
        If TypeOf e.Control Is TextBox Then CType(e.Control, TextBox).CharacterCasing = CharacterCasing.Upper

    End Sub

    ''' <summary>
    ''' Keeps the cursor on the name columns. In English only dgv_list_col_2 takes focus. Otherwise
    ''' dgv_list_col_1 and dgv_list_col_2 do. Entering any other cell sends a Tab to the active
    ''' window, which moves on to the next cell.
    ''' </summary>
    Friend Overrides Sub dgv_list_CellEnter(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        '----------------------------------------
        'DÉCLARATIONS LOCALES
        '----------------------------------------
        Dim str_col As String = dgv_list.Columns(dgv_list.CurrentCell.ColumnIndex).Name

        '----------------------------------------
        'INSTRUCTIONS PROPRES AU FORMULAIRE
        '----------------------------------------
        MyBase.dgv_list_CellEnter(sender, e)

        Select Case gstr_lng

            Case "EN"

                Select Case str_col
                    Case "dgv_list_col_2"
                    Case Else
                        SendKeys.Send("{TAB}") '§ Journal en anglais utilise la deuxième cellule visible de la ligne comme clé primaire.§
                End Select

            Case Else

                Select Case str_col
                    Case "dgv_list_col_1", "dgv_list_col_2"
                    Case Else
                        SendKeys.Send("{TAB}")
                End Select

        End Select

    End Sub

    ''' <summary>
    ''' Commits the pending edit first so the checks below read the typed text and not the old cell
    ''' value. A blank entry is refused unless the cancel button has focus, so the user can still
    ''' leave an edit through cancel. Trim makes an entry of only spaces count as blank.
    ''' </summary>
    Friend Overrides Sub dgv_list_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs)
        '----------------------------------------
        'DÉCLARATIONS LOCALES
        '----------------------------------------

        '----------------------------------------
        'INSTRUCTIONS PROPRES AU FORMULAIRE
        '----------------------------------------
        MyBase.dgv_list_CellValidating(sender, e)

        If bol_commit OrElse dgv_list.ReadOnly Then Exit Sub ' Mono raises CellValidating on each EndEdit, a read-only grid's too, and again inside CommitEdit (host differences)
        bol_commit = True : dgv_list.CommitEdit(DataGridViewDataErrorContexts.Commit) : bol_commit = False

        If gstr_lng = "EN" Then
            If Trim(dgv_list.CurrentRow.Cells("dgv_list_col_2").Value) = "" Then
                If Not (bt_cancel.Focused Or ActiveControl Is bt_cancel) Then ' Mono (a host fault): the check runs before the focus moves; the button clicked is already the active control
                    msg.sub_msg_011(gstr_appli)
                    e.Cancel = f_refuse()
                End If
            End If
        End If

        ' When both names are blank and validate has focus, the checks are skipped.
        ' bt_validate_Click removes such rows instead of blocking the save.
        If gstr_lng <> "EN" Then
            If Trim(dgv_list.CurrentRow.Cells("dgv_list_col_1").Value) = "" And _
                    Trim(dgv_list.CurrentRow.Cells("dgv_list_col_2").Value) = "" And (bt_validate.Focused Or ActiveControl Is bt_validate) Then
                Exit Sub
            End If

            Dim i As Integer

            ' The cases are column indexes, so this depends on dgv_list_col_1 being column 0 and
            ' dgv_list_col_2 being column 1. Reordering the grid columns changes which rule
            ' applies to which column.
            Select Case dgv_list.CurrentCell.ColumnIndex

                Case 0

                    If Trim(dgv_list.CurrentRow.Cells("dgv_list_col_1").Value) = "" Then
                        If Not (bt_cancel.Focused Or ActiveControl Is bt_cancel) Then
                            msg.sub_msg_011(gstr_appli)
                            e.Cancel = f_refuse()
                        End If
                    End If

                Case 1

                    If Trim(dgv_list.CurrentRow.Cells("dgv_list_col_2").Value) = "" Then
                        If Not (bt_cancel.Focused Or ActiveControl Is bt_cancel) Then
                            i = msg.f_msg_220(gstr_appli)

                            ' Only No keeps the user in the cell. Any other answer
                            ' accepts an empty second column when the first one is filled.
                            If i = vbNo Then
                                e.Cancel = f_refuse()
                            End If
                        End If
                    End If
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Runs after validation passes and strips leading spaces only. Trailing spaces stay.
    ''' </summary>
    Friend Overrides Sub dgv_list_CellValidated(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        MyBase.dgv_list_CellValidated(sender, e)

        ' On rogne les espaces au début du texte saisit par l'utilisateur.§
        dgv_list.CurrentCell.Value = LTrim(dgv_list.CurrentCell.FormattedValue)
    End Sub

    ''' <summary>
    ''' A new row gets max(id_cat) + 1. For example, with ids 1, 2 and 5 the new row gets 6. With an
    ''' empty table Max would return DBNull, which cannot go into an Integer, so that case sets 1
    ''' directly.
    ''' </summary>
    Friend Overrides Sub dgv_list_DefaultValuesNeeded(ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.DataGridViewRowEventArgs)
        '----------------------------------------
        'DÉCLARATIONS LOCALES
        '----------------------------------------
        Dim int_num_cat As Integer ' l'incrémentation de la clef primaire : numéro de compte.§

        '----------------------------------------
        'INSTRUCTIONS PROPRES AU FORMULAIRE
        '----------------------------------------
        MyBase.dgv_list_DefaultValuesNeeded(sender, e)

        If ds.tbl_cat.Select().Length = 0 Then
            e.Row.Cells("dgv_list_col_id").Value = 1
        Else
            int_num_cat = ds.tbl_cat.Compute("Max(id_cat)", Nothing)
            int_num_cat = int_num_cat + 1
            e.Row.Cells("dgv_list_col_id").Value = int_num_cat
        End If

    End Sub

    Friend Overrides Sub dgv_list_DataError(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        '----------------------------------------
        'DÉCLARATIONS LOCALES
        '----------------------------------------

        '----------------------------------------
        'INSTRUCTIONS PROPRES AU FORMULAIRE
        '----------------------------------------
        MyBase.dgv_list_DataError(sender, e)

    End Sub

#End Region

#Region "PROCEDURES SPECIFIQUES AUX FORMULAIRES FILS"

    ''' <summary>
    ''' Sets grid editability and button and menu states for a mode. Only "add" allows new rows, and
    ''' only "delete" allows row deletion. Read-only modes set the selection colour to the back
    ''' colour, which hides the selection. An unknown argument behaves like "open".
    ''' </summary>
    Private Sub sub_bt(ByVal a_arg As String)
        Select Case a_arg

            Case "open" ' Procédure appelée lorque aucune ligne n'est sélectionnée.§

                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("open", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("open", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "add" ' Procédure appelée lors de l'initialisation du processus "ajout".§

                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = True
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("add", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("add", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "delete" ' Procédure appelée lorque la suppression de la ligne est initialisée.§

                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = True
                fnc.sub_bt_tbl("delete", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("delete", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "modify" ' Procédure appelée lorsque la modification est initialisée.§

                dgv_list.ReadOnly = False
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dsgn.clr_select_tbl
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("modify", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("modify", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "cancel" ' Procédure appelée lorque les saisies sont annulées (bt_cancel_click).§

                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("cancel", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("cancel", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "validate" ' Procédure appelée lorsque les saisies sont validées (bt_validate_click).§

                dgv_list.ReadOnly = True
                dgv_list.RowsDefaultCellStyle.SelectionBackColor = dgv_list.RowsDefaultCellStyle.BackColor
                dgv_list.AllowUserToAddRows = False
                dgv_list.AllowUserToDeleteRows = False
                fnc.sub_bt_tbl("validate", bt_add, bt_modify, bt_delete, bt_close, bt_cancel, bt_validate)
                fnc.sub_cntm_cfg("validate", cntm_cfg_add, cntm_cfg_modify, cntm_cfg_delete, cntm_cfg_cancel, cntm_cfg_validate, cntm_cfg_close)

            Case "norow" ' Procédure appelée lorsque la table ne comporte aucune ligne.§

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
