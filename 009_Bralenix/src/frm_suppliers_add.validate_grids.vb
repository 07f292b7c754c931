' Handles the editing side of the new-supplier form: it numbers the new supplier, narrows every
' child grid to that number, puts it and a fresh row id on each row the user adds, tidies typed
' text, and saves everything when the validate button is clicked. sub_dft_values computes the next
' supplier id into str_id_supp and h_lbl_id.Text and calls sub_flt, so every child binding source
' shows only rows of that id. The UserAddedRow handlers later read h_lbl_id.Text back with CInt,
' so it must hold a number before the user adds any row. The DefaultValuesNeeded handlers give
' each new child row Max+1 of its whole table. The services grid keeps two language ids beside two
' unbound combo columns: CellEndEdit writes the ids from the combos, and
' dgv_services_DataBindingComplete writes the names back from the ids.
#Region " NAMESPACE / CLASS "

Partial Public Class frm_suppliers_add
    Inherits frm_01_mod


#Region " BUTTON "

    ''' <summary>
    ''' Saves the new supplier in a fixed order. It checks the required field, hides the parent
    ''' listing, adds the record through m_records.f_supp_add, ends every grid's pending row, drops
    ''' an untouched service row and calls sub_supp_updt. It then re-sorts the shared sources,
    ''' refreshes the parent form's counter, position labels and selection, closes this form and
    ''' confirms. The listing is hidden before the Try block, and each exit after that point shows
    ''' it again: the "error" return, success, and the Catch. An exception anywhere in the Try also
    ''' clicks bt_cancel, so the form's own cancel path runs after the error message.
    ''' </summary>
    Private Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_validate.Click

        '/ Verification de l'existence de données obligatoires
        '/ -------------------------------------------------------------------
        If Trim(txt_1.Text) = String.Empty Or IsNothing(txt_1.Text) Then
            '/ Affichage message de confirmation
            msg.sub_msg_011(gstr_appli)

            ' Without text in txt_1 nothing is saved. The first tab is brought forward and txt_1
            ' focused. Exit Sub leaves before the listing is hidden, so frm_suppliers needs no
            ' restoring on this path.
            tbc_1.SelectTab(0)
            txt_1.Focus()
            Exit Sub
        End If
        '/ -------------------------------------------------------------------

        '/ INIT HIDDEN IDENT
        '/ -------------------------------------------------------------------
        If h_lbl_id.Text = "" Then h_lbl_id.Text = str_id_supp
        '/ -------------------------------------------------------------------

        '/ Masquage de la liste de ressortissants
        '/ -------------------------------------------------------------------
        frm_suppliers.lst_listing.Visible() = False
        '/ -------------------------------------------------------------------

        Try
            '/ Enregistrement de la nouvelle fiche
            '/ ---------------------------------------------------------------
            Dim rtn As String = m_records.f_supp_add()

            '/ Vérification du retour
            '/ ---------------------------------------------------------------
            If rtn = "error" Then

                '/ Affichage de la liste de ressortissants
                '/ -----------------------------------------------------------
                frm_suppliers.lst_listing.Visible() = True

                '/ Return
                '/ -----------------------------------------------------------
                Me.Close()
                ' On the "error" return, sub_dgv_save_end, the service-row check and sub_supp_updt
                ' never run for this supplier; only the listing is restored before the form
                ' closes.
                Exit Sub
            End If

            ' Mono (a host fault): a grid rebuilt by the save moves its current cell onto its new row, which adds an empty line; a grid
            ' in edit wrote its cell's text into the row the refill below puts there, the first supplier's (stored at the next save).
            m_bnd.sub_dgv_save_end(dgv_addr, dgv_phone, dgv_fax, dgv_mobil, dgv_mail, dgv_contacts, dgv_leg, dgv_bnk, dgv_services)
            ' Mono (a host fault): the service's new row entered by Tab from the last service is a record of 0s, not blank: stored empty, it is cancelled (m_bnd.f_drv_0, the test of m_bnd.f_dgv_drop_0).
            Dim drv_srv As DataRowView = m_bnd.bnds_srv.Current
            ' A row cancelled here is gone from bnds_srv before sub_supp_updt runs. The 2 given to
            ' f_drv_0 is the same count dgv_MouseDown passes to m_bnd.sub_dgv_click_end for the
            ' services grid.
            If drv_srv IsNot Nothing AndAlso drv_srv.IsNew AndAlso m_bnd.f_drv_0(drv_srv, 2) Then drv_srv.CancelEdit()
            '/ UPDATE VOLET POINTES
            '/ ===============================================================
            m_records.sub_supp_updt()
            '/ ===============================================================

            '/ UPDATE LA VUE DES QUATRIEMES VOLET
            '/ ===============================================================
            m_bnd.bnds_addr.Sort = "id_addr DESC"
            ' The sorts are set on the shared binding sources after the update, and the position
            ' labels below are computed from those same sources. Addresses, legal and bank rows
            ' come highest id first; contacts come by last name, then first name. Because new ids
            ' are Max+1 of their table, highest id first puts the most recently numbered row on
            ' top.
            m_bnd.bnds_cont.Sort = "cont_lname ASC, cont_fname ASC"
            m_bnd.bnds_leg.Sort = "id_leg DESC"
            m_bnd.bnds_bnk.Sort = "id_bnk DESC"
            '/ ===============================================================

            '/ Affichage de la liste de ressortissants
            '/ -----------------------------------------------------------
            frm_suppliers.lst_listing.Visible() = True
            '/ -----------------------------------------------------------

            '/ Mise à jour du compteur
            '/ ===============================================================
            Me.Opacity = 0
            ' Opacity 0 hides this form at once, before the parent's labels and selection change
            ' and before Me.Close. The counter is the listing's item count, turned into text by
            ' the assignment, taken after the save has run.
            frm_suppliers.lbl_counter.Text = frm_suppliers.lst_listing.Items.Count
            '/ ===============================================================

            '/ Position du repére
            '/ ===============================================================
            frm_suppliers.lbl_addr_nb.Text = fnc.f_position(m_bnd.bnds_addr)
            ' Each label is read from its binding source after that source's sort is set above, so
            ' it reflects the new ordering. Only the address, legal and bank sources get a
            ' position label here.
            frm_suppliers.lbl_legal_nb.Text = fnc.f_position(m_bnd.bnds_leg)
            frm_suppliers.lbl_bank_nb.Text = fnc.f_position(m_bnd.bnds_bnk)
            '/ ===============================================================

            '/ Affichage de la fiche
            '/ -------------------------------------------------------------
            frm_suppliers.lst_listing.SelectedValue = CInt(str_id_supp)
            '/ -------------------------------------------------------------

            '/ Affichage du premier volet
            '/ -------------------------------------------------------------
            frm_suppliers.tbc_1.SelectTab(0)
            '/ -------------------------------------------------------------

            '/ Display dgv
            '/ -------------------------------------------------------------
            frm_suppliers.sub_no_records(False)
            '/ -------------------------------------------------------------

            '/ Return
            '/ -------------------------------------------------------------
            Me.Close()

            '/ Affichage msg confirmation MAJ
            '/ ---------------------------------------------------------------
            msg.sub_msg_310(gstr_appli)
            '/ ---------------------------------------------------------------

        Catch exp As Exception

            '/ Affichage du message d'erreur
            '/ ---------------------------------------------------------------
            msg.sub_msg_000("frm_suppliers_add / bt_validate", Err.Description, gstr_appli)
            ' The listing was hidden before the Try, so it is shown again here as on the two other
            ' exits, before bt_cancel is clicked.
            frm_suppliers.lst_listing.Visible() = True
            '/ ---------------------------------------------------------------

            '/ annulation de l'insertion du nouvel enregistrement
            '/ --------------------------------------------------------------
            bt_cancel.PerformClick()

        End Try

    End Sub

#End Region

#Region " DATAGRIDVIEW - CELL ENTER "

    ''' <summary>
    ''' Each CellEnter handler in this region reads the column from CurrentCell rather than from e.
    ''' When that column is one of the grid's key columns, the handler sends a Tab so the cursor
    ''' moves straight on to the next cell. The id, id_cust and id_supp values are therefore never
    ''' typed; DefaultValuesNeeded and UserAddedRow fill them instead. For this grid the key columns
    ''' are addr_id, addr_id_cust and addr_id_supp.
    ''' </summary>
    Private Sub dgv_addr_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_addr.CellEnter

        '/ Collecte de la colonne séléctionnée
        '/ --------------------------------------------------------------------------------------------
        Dim str_colname As String = dgv_addr.Columns(dgv_addr.CurrentCell.ColumnIndex).Name
        '/ --------------------------------------------------------------------------------------------

        '/----------------------------------------------------------------------------------------------
        Select Case str_colname

            '/ SKIP ENABLE COLUMN
            '/ =======================================================================================
            Case "addr_id", "addr_id_cust", "addr_id_supp"
                SendKeys.Send("{TAB}")
                '/ -----------------------------------------------------------------------------------
                Exit Select
                '/ =======================================================================================
        End Select

        '/----------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' Same skip for the fax grid, matched on its dgv_fax_col_ names. If these columns are renamed,
    ''' the Case list must change with them, or the key cells become typeable.
    ''' </summary>
    Private Sub dgv_fax_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_fax.CellEnter

        '/ Collecte de la colonne séléctionnée
        '/ --------------------------------------------------------------------------------------------
        Dim str_colname As String = dgv_fax.Columns(dgv_fax.CurrentCell.ColumnIndex).Name
        '/ --------------------------------------------------------------------------------------------

        '/----------------------------------------------------------------------------------------------
        Select Case str_colname

            '/ SKIP ENABLE COLUMN
            '/ =======================================================================================
            Case "dgv_fax_col_id_cust", "dgv_fax_col_id_supp", "dgv_fax_col_id"
                SendKeys.Send("{TAB}")
                '/ -----------------------------------------------------------------------------------
                Exit Select
                '/ =======================================================================================
        End Select

        '/----------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' dgv_mail skips its three id columns with the same SendKeys Tab. SendKeys posts the keystroke
    ''' to whichever control has focus, so the skip only works while the grid itself holds the
    ''' focus.
    ''' </summary>
    Private Sub dgv_mail_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_mail.CellEnter

        '/ Collecte de la colonne séléctionnée
        '/ --------------------------------------------------------------------------------------------
        Dim str_colname As String = dgv_mail.Columns(dgv_mail.CurrentCell.ColumnIndex).Name
        '/ --------------------------------------------------------------------------------------------

        '/----------------------------------------------------------------------------------------------
        Select Case str_colname

            '/ SKIP ENABLE COLUMN
            '/ =======================================================================================
            Case "dgv_mail_col_id_cust", "dgv_mail_col_id_supp", "dgv_mail_col_id"
                SendKeys.Send("{TAB}")
                '/ -----------------------------------------------------------------------------------
                Exit Select
                '/ =======================================================================================
        End Select

        '/----------------------------------------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' dgv_mobil skips its three id columns the same way.
    ''' </summary>
    Private Sub dgv_mobil_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_mobil.CellEnter

        '/ Collecte de la colonne séléctionnée
        '/ --------------------------------------------------------------------------------------------
        Dim str_colname As String = dgv_mobil.Columns(dgv_mobil.CurrentCell.ColumnIndex).Name
        '/ --------------------------------------------------------------------------------------------

        '/----------------------------------------------------------------------------------------------
        Select Case str_colname

            '/ SKIP ENABLE COLUMN
            '/ =======================================================================================
            Case "dgv_mobil_col_id_cust", "dgv_mobil_col_id_supp", "dgv_mobil_col_id"
                SendKeys.Send("{TAB}")
                '/ -----------------------------------------------------------------------------------
                Exit Select
                '/ =======================================================================================
        End Select

        '/----------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' dgv_phone skips its id, id_cust and id_supp columns the same way.
    ''' </summary>
    Private Sub dgv_phone_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_phone.CellEnter

        '/ Collecte de la colonne séléctionnée
        '/ --------------------------------------------------------------------------------------------
        Dim str_colname As String = dgv_phone.Columns(dgv_phone.CurrentCell.ColumnIndex).Name
        '/ --------------------------------------------------------------------------------------------

        '/----------------------------------------------------------------------------------------------
        Select Case str_colname

            '/ SKIP ENABLE COLUMN
            '/ =======================================================================================
            Case "dgv_phone_col_id_cust", "dgv_phone_col_id_supp", "dgv_phone_col_id"
                SendKeys.Send("{TAB}")
                '/ -----------------------------------------------------------------------------------
                Exit Select
                '/ =======================================================================================
        End Select

        '/----------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' dgv_contacts lists its row id first here; the order inside a Case list has no effect on
    ''' matching.
    ''' </summary>
    Private Sub dgv_contacts_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_contacts.CellEnter

        '/ Collecte de la colonne séléctionnée
        '/ --------------------------------------------------------------------------------------------
        Dim str_colname As String = dgv_contacts.Columns(dgv_contacts.CurrentCell.ColumnIndex).Name
        '/ --------------------------------------------------------------------------------------------

        '/----------------------------------------------------------------------------------------------
        Select Case str_colname

            '/ SKIP ENABLE COLUMN
            '/ =======================================================================================
            Case "dgv_contacts_col_id", "dgv_contacts_col_id_cust", "dgv_contacts_col_id_supp"
                SendKeys.Send("{TAB}")
                '/ -----------------------------------------------------------------------------------
                Exit Select
                '/ =======================================================================================
        End Select

        '/----------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' In dgv_leg, leg_id_leg is the row id that dgv_leg_DefaultValuesNeeded fills, and leg_id_supp
    ''' is the one dgv_leg_UserAddedRow sets.
    ''' </summary>
    Private Sub dgv_leg_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_leg.CellEnter

        '/ Collecte de la colonne séléctionnée
        '/ --------------------------------------------------------------------------------------------
        Dim str_colname As String = dgv_leg.Columns(dgv_leg.CurrentCell.ColumnIndex).Name
        '/ --------------------------------------------------------------------------------------------

        '/----------------------------------------------------------------------------------------------
        Select Case str_colname

            '/ SKIP ENABLE COLUMN
            '/ =======================================================================================
            Case "leg_id_leg", "leg_id_cust", "leg_id_supp"
                SendKeys.Send("{TAB}")
                '/ -----------------------------------------------------------------------------------
                Exit Select
                '/ =======================================================================================
        End Select

        '/----------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' In dgv_bnk, bnk_id is filled by dgv_bnk_DefaultValuesNeeded and bnk_id_supp by
    ''' dgv_bnk_UserAddedRow, so all three id columns are skipped.
    ''' </summary>
    Private Sub dgv_bnk_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_bnk.CellEnter

        '/ Collecte de la colonne séléctionnée
        '/ --------------------------------------------------------------------------------------------
        Dim str_colname As String = dgv_bnk.Columns(dgv_bnk.CurrentCell.ColumnIndex).Name
        '/ --------------------------------------------------------------------------------------------

        '/----------------------------------------------------------------------------------------------
        Select Case str_colname

            '/ SKIP ENABLE COLUMN
            '/ =======================================================================================
            Case "bnk_id", "bnk_id_cust", "bnk_id_supp"
                SendKeys.Send("{TAB}")
                '/ -----------------------------------------------------------------------------------
                Exit Select
                '/ =======================================================================================
        End Select

        '/----------------------------------------------------------------------------------------------

    End Sub
    ''' <summary>
    ''' The services grid skips four columns: its row id, the supplier id and the two language ids.
    ''' dgv_services_CellEndEdit fills the language ids from the two combo columns, so they are
    ''' never typed.
    ''' </summary>
    Private Sub dgv_services_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_services.CellEnter

        '/ Collecte de la colonne séléctionnée
        '/ --------------------------------------------------------------------------------------------
        Dim str_colname As String = dgv_services.Columns(dgv_services.CurrentCell.ColumnIndex).Name
        '/ --------------------------------------------------------------------------------------------

        '/----------------------------------------------------------------------------------------------
        Select Case str_colname

            '/ SKIP ENABLE COLUMN
            '/ =======================================================================================
            Case "dgv_services_col_id", "dgv_services_col_id_supp", "dgv_services_col_id_slng", "dgv_services_col_id_tlng"
                SendKeys.Send("{TAB}")
                '/ -----------------------------------------------------------------------------------
                Exit Select
                '/ =======================================================================================
        End Select

        '/----------------------------------------------------------------------------------------------

    End Sub

#End Region

#Region " DATAGRIDVIEW - CELL END EDIT "

    ''' <summary>
    ''' The two combo columns hold the user's choice. Ending an edit stores its id in the matching id
    ''' column: dgv_services_col_1 into dgv_services_col_id_slng, and dgv_services_col_2 into
    ''' dgv_services_col_id_tlng. An empty cell stores nothing.
    ''' </summary>
    Private Sub dgv_services_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_services.CellEndEdit

        '/ Init index
        '/ --------------------------------------------------------------------------------------------
        Dim index_1 As Integer = dgv_services.Columns("dgv_services_col_1").Index
        ' Both indexes are looked up by name on each end of edit and compared with the current
        ' cell. Only the combo column being left gets its id rewritten; the other id is untouched.
        Dim index_2 As Integer = dgv_services.Columns("dgv_services_col_2").Index
        '/ --------------------------------------------------------------------------------------------

        '/ dgv_services_col_1
        '/ --------------------------------------------------------------------------------------------
        If dgv_services.CurrentCell.ColumnIndex = index_1 AndAlso dgv_services.CurrentRow.Cells("dgv_services_col_1").Value & "" <> "" Then ' Mono (a host fault): the grid rebuilt after a service ends its edit again on a cell left empty
            ' An empty cell (Nothing or DBNull) leaves the stored id as it is.
            dgv_services.CurrentRow.Cells("dgv_services_col_id_slng").Value = fnc.f_dgv_cbx(dgv_services.CurrentRow.Cells("dgv_services_col_1"))
        End If
        '/ --------------------------------------------------------------------------------------------

        '/ dgv_services_col_2
        '/ --------------------------------------------------------------------------------------------
        If dgv_services.CurrentCell.ColumnIndex = index_2 AndAlso dgv_services.CurrentRow.Cells("dgv_services_col_2").Value & "" <> "" Then
            ' Same rule as for the first combo column: an empty cell leaves the stored id as it is.
            dgv_services.CurrentRow.Cells("dgv_services_col_id_tlng").Value = fnc.f_dgv_cbx(dgv_services.CurrentRow.Cells("dgv_services_col_2"))
        End If
        '/ --------------------------------------------------------------------------------------------
        ' Mono (a host fault): the service typed stays the grid's last row until it is ended (bnds_mono), and here no other row can end it:
        ' it is ended after its last cell, as in the other grids (ended inside Mono's own move, Return crashed in OnCellLeave); a service
        ' stored already only when left with no current cell, as in the modify form (Tab: the id columns follow, and the keys typed next went nowhere);
        ' left by a click onto the new row, the end, posted, ended the record begun there, stored with its 0s. Left by Shift+Tab for the cell before,
        ' the service typed is not ended (the grid rebuilt went onto its first column). The grid so rebuilt raises no DataBindingComplete, which puts its language names back.
        Dim bln_new As Boolean = m_bnd.bnds_srv.Current IsNot Nothing AndAlso m_bnd.bnds_srv.Current.IsNew
        ' Only an edit ending in dgv_services_col_13 posts work. Two delegates are queued with
        ' BeginInvoke and run in that order once the grid has finished its own handling. The first
        ' ends the row; the second calls dgv_services_DataBindingComplete with Nothing for both
        ' arguments to put the language names back. The condition reads as CurrentCell Is Nothing
        ' OrElse (bln_new AndAlso Not f_dgv_back), because AndAlso binds tighter. CurrentCell is
        ' tested when the delegate runs, while bln_new was fixed when the edit ended. Example: a
        ' new row whose f_dgv_back returns False is ended.
        If e.ColumnIndex = dgv_services.Columns("dgv_services_col_13").Index Then Me.BeginInvoke(New MethodInvoker(Sub() If dgv_services.CurrentCell Is Nothing OrElse bln_new AndAlso Not m_bnd.f_dgv_back(dgv_services, e) Then m_bnd.sub_dgv_add_end(dgv_services))) : Me.BeginInvoke(New DataGridViewBindingCompleteEventHandler(AddressOf dgv_services_DataBindingComplete), Nothing, Nothing)

    End Sub

#End Region

#Region " DATAGRIDVIEW - CELL VALIDATED "

    ''' <summary>
    ''' Upper-cases addr_city whenever a cell of that column is validated or ends its edit; other
    ''' columns fall through the Select untouched. dgv_addr.CellEndEdit also reaches
    ''' dgv_CellEndEdit, so an edit of the city goes through both handlers.
    ''' </summary>
    Private Sub dgv_addr_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_addr.CellValidated, dgv_addr.CellEndEdit
        ' Mono (a host fault): CellValidated comes before the cell's edit ends, and the text typed replaced the value upper-cased: upper-cased again once the edit ends

        '/ Init sort et capital
        Dim str_colname As String = dgv_addr.Columns(e.ColumnIndex).Name

        Select Case str_colname

            '/ CITY CAPITAL
            '/ =======================================================================================
            Case "addr_city"
                ' A cell holding Nothing is skipped. A DBNull value passes this test, and its
                ' ToString is empty, so that cell is written back as an empty string.
                If Not dgv_addr(e.ColumnIndex, e.RowIndex).Value Is Nothing Then
                    ' Example: "abc" becomes "ABC". An already upper-cased value is written back
                    ' unchanged, so the second pass when the edit ends leaves it as it is.
                    dgv_addr(e.ColumnIndex, e.RowIndex).Value = dgv_addr(e.ColumnIndex, e.RowIndex).Value.ToString.ToUpper()
                Else
                    Exit Sub
                End If
                '/ =======================================================================================
        End Select

    End Sub

    ''' <summary>
    ''' Same upper-casing as the address grid, but for dgv_contacts_col_1 only; the other contact
    ''' columns keep the case typed.
    ''' </summary>
    Private Sub dgv_contacts_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_contacts.CellValidated, dgv_contacts.CellEndEdit
        ' Mono (a host fault): CellValidated comes before the cell's edit ends, and the text typed replaced the value upper-cased: upper-cased again once the edit ends

        '/ Init sort et capital
        '/ --------------------------------------------------------------------------------------------
        Dim str_colname As String = dgv_contacts.Columns(e.ColumnIndex).Name
        '/ --------------------------------------------------------------------------------------------

        '/----------------------------------------------------------------------------------------------
        Select Case str_colname

            '/ LASTNAME CAPITAL
            '/ =======================================================================================
            Case "dgv_contacts_col_1"
                ' As for the city, Nothing is skipped and DBNull becomes an empty string, while
                ' "abc" is stored as "ABC".
                If Not dgv_contacts(e.ColumnIndex, e.RowIndex).Value Is Nothing Then
                    dgv_contacts(e.ColumnIndex, e.RowIndex).Value = dgv_contacts(e.ColumnIndex, e.RowIndex).Value.ToString.ToUpper()
                Else
                    Exit Sub
                End If
                '/ -----------------------------------------------------------------------------------
                Exit Select
                '/ =======================================================================================
        End Select

        '/----------------------------------------------------------------------------------------------

    End Sub

#End Region

#Region " DATAGRIDVIEW - EDITING CONTROL SHOWING "

    ''' <summary>
    ''' Each time a dgv_addr cell starts an edit, its editing control gets the form's cntm_mod menu,
    ''' so a right-click inside the edit box shows that menu.
    ''' </summary>
    Private Sub dgv_addr_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_addr.EditingControlShowing

        '/ MODIFY INTERFACE
        '/----------------------------------------------------------------------------------------------
        '/ Action après séléction de la cellule
        '/ contextmenustrip
        e.Control.ContextMenuStrip = Me.cntm_mod
        '/----------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' Same menu for the dgv_bnk editing control. The grid can hand back the same control for a
    ''' later edit, and assigning the menu again does no harm.
    ''' </summary>
    Private Sub dgv_bnk_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_bnk.EditingControlShowing

        '/ MODIFY INTERFACE
        '/----------------------------------------------------------------------------------------------
        '/ Action après séléction de la cellule
        '/ contextmenustrip
        e.Control.ContextMenuStrip = Me.cntm_mod
        '/----------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' dgv_contacts gets cntm_mod on its editing control, as the other grids do.
    ''' </summary>
    Private Sub dgv_contacts_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_contacts.EditingControlShowing

        '/ MODIFY INTERFACE
        '/----------------------------------------------------------------------------------------------
        '/ Action après séléction de la cellule
        '/ contextmenustrip
        e.Control.ContextMenuStrip = Me.cntm_mod
        '/----------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' dgv_fax gets the same assignment.
    ''' </summary>
    Private Sub dgv_fax_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_fax.EditingControlShowing

        '/ MODIFY INTERFACE
        '/----------------------------------------------------------------------------------------------
        '/ Action après séléction de la cellule
        '/ contextmenustrip
        e.Control.ContextMenuStrip = Me.cntm_mod
        '/----------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' dgv_leg gets the same assignment; cntm_mod is the menu sub_start passes to
    ''' fnc.sub_start_contextmenu.
    ''' </summary>
    Private Sub dgv_leg_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_leg.EditingControlShowing

        '/ MODIFY INTERFACE
        '/----------------------------------------------------------------------------------------------
        '/ Action après séléction de la cellule
        '/ contextmenustrip
        e.Control.ContextMenuStrip = Me.cntm_mod
        '/----------------------------------------------------------------------------------------------

    End Sub
    ''' <summary>
    ''' dgv_mail gets the same assignment.
    ''' </summary>
    Private Sub dgv_mail_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_mail.EditingControlShowing

        '/ MODIFY INTERFACE
        '/----------------------------------------------------------------------------------------------
        '/ Action après séléction de la cellule
        '/ contextmenustrip
        e.Control.ContextMenuStrip = Me.cntm_mod
        '/----------------------------------------------------------------------------------------------

    End Sub
    ''' <summary>
    ''' dgv_mobil gets the same assignment.
    ''' </summary>
    Private Sub dgv_mobil_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_mobil.EditingControlShowing


        '/ MODIFY INTERFACE
        '/----------------------------------------------------------------------------------------------
        '/ Action après séléction de la cellule
        '/ contextmenustrip
        e.Control.ContextMenuStrip = Me.cntm_mod
        '/----------------------------------------------------------------------------------------------

    End Sub
    ''' <summary>
    ''' dgv_phone gets the same assignment.
    ''' </summary>
    Private Sub dgv_phone_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_phone.EditingControlShowing


        '/ MODIFY INTERFACE
        '/----------------------------------------------------------------------------------------------
        '/ Action après séléction de la cellule
        '/ contextmenustrip
        e.Control.ContextMenuStrip = Me.cntm_mod
        '/----------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' Besides the menu, the two combo columns get the commit handler and a starting selection. Any
    ''' other column leaves after the menu is set.
    ''' </summary>
    Private Sub dgv_services_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_services.EditingControlShowing

        '/ MODIFY INTERFACE
        '/----------------------------------------------------------------------------------------------
        '/ Action après séléction de la cellule
        '/ contextmenustrip
        e.Control.ContextMenuStrip = Me.cntm_mod
        '/ ----------------------------------------------------------------------------------------------


        '/ INIT INDEX CODE_SERVICE_CBX
        '/ ----------------------------------------------------------------------------------------------
        Dim str_colname As String = dgv_services.Columns(dgv_services.CurrentCell.ColumnIndex).Name
        '/ ----------------------------------------------------------------------------------------------

        '/ PERFORM NEXT ACTION
        '/ ----------------------------------------------------------------------------------------------
        Select Case str_colname

            '/ dgv_service_col_1
            '/ ------------------------------------------------------------------------------------------
            Case "dgv_services_col_1"

                ' e.Control is converted to ComboBox without a check; this holds only because
                ' dgv_services_col_1 is a combo column. RemoveHandler before AddHandler keeps a
                ' single subscription when the grid reuses the same combo for a later edit.
                ' Without it, each edit would add another call of
                ' cbx_srv_SelectionChangeCommitted.
                Dim CBX_srv_1 As ComboBox = e.Control

                '/ Init scratch
                '/ -----------------------------------------------------------------------------------
                RemoveHandler CBX_srv_1.SelectionChangeCommitted, AddressOf cbx_srv_SelectionChangeCommitted

                '/ Assignation de la nouvelle fonction
                '/ -----------------------------------------------------------------------------------
                AddHandler CBX_srv_1.SelectionChangeCommitted, AddressOf cbx_srv_SelectionChangeCommitted

                '/ SOURCE DATA
                '/ -----------------------------------------------------------------------------------
                With CBX_srv_1
                    ' An empty list is left alone. On the grid's new row the first item is
                    ' selected. On a stored row, a cell holding Nothing selects value 0, which
                    ' dgv_services_DataBindingComplete also treats as nothing picked. A set cell
                    ' selects the value fnc.f_dgv_cbx returns for it.
                    If .Items.Count > 0 Then
                        If dgv_services.CurrentRow.IsNewRow = True Then
                            .SelectedIndex = 0
                        Else

                            If dgv_services.CurrentRow.Cells("dgv_services_col_1").Value Is Nothing Then
                                .SelectedValue = 0
                            Else
                                .SelectedValue = fnc.f_dgv_cbx(dgv_services.CurrentRow.Cells("dgv_services_col_1"))
                            End If

                        End If
                    End If
                End With
                '/ -------------------------------------------------------------------------------------------

                '/ -------------------------------------------------------------------------------------------
                Exit Select
                '/ -------------------------------------------------------------------------------------------

                '/ dgv_service_col_2
                '/ ------------------------------------------------------------------------------------------
            Case "dgv_services_col_2"

                ' Same steps for dgv_services_col_2, with one handler shared by both combos; the
                ' remove-then-add pair again keeps a single subscription.
                Dim CBX_srv_2 As ComboBox = e.Control

                '/ Init scratch
                '/ -----------------------------------------------------------------------------------
                RemoveHandler CBX_srv_2.SelectionChangeCommitted, AddressOf cbx_srv_SelectionChangeCommitted

                '/ Assignation de la nouvelle fonction
                '/ -----------------------------------------------------------------------------------
                AddHandler CBX_srv_2.SelectionChangeCommitted, AddressOf cbx_srv_SelectionChangeCommitted

                '/ SOURCE DATA
                '/ -----------------------------------------------------------------------------------
                With CBX_srv_2
                    If .Items.Count > 0 Then
                        ' New row: first item. Stored row: 0 when the cell is Nothing, else the
                        ' cell's value through fnc.f_dgv_cbx. A DBNull cell is not Nothing and
                        ' goes to fnc.f_dgv_cbx.
                        If dgv_services.CurrentRow.IsNewRow = True Then
                            .SelectedIndex = 0
                        Else

                            If dgv_services.CurrentRow.Cells("dgv_services_col_2").Value Is Nothing Then
                                .SelectedValue = 0
                            Else
                                .SelectedValue = fnc.f_dgv_cbx(dgv_services.CurrentRow.Cells("dgv_services_col_2"))
                            End If

                        End If
                    End If
                End With
                '/ -------------------------------------------------------------------------------------------

                '/ -------------------------------------------------------------------------------------------
                Exit Select
                '/ -------------------------------------------------------------------------------------------

        End Select
        '/ --------------------------------------------------------------------------------------------------

    End Sub
#End Region

#Region " DATAGRIDVIEW - CELL USER ADDED ROW "

    ''' <summary>
    ''' Puts the new supplier's id on the row the user has just begun, so the row carries the
    ''' id_supp that sub_flt filters on. CInt(h_lbl_id.Text) throws on an empty or non-numeric
    ''' label, so sub_dft_values or bt_validate_Click must have filled it first.
    ''' </summary>
    Private Sub dgv_addr_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_addr.UserAddedRow
        dgv_addr.CurrentRow.Cells("addr_id_supp").Value = CInt(h_lbl_id.Text)
    End Sub

    ''' <summary>
    ''' dgv_fax gets the same stamp, into dgv_fax_col_id_supp.
    ''' </summary>
    Private Sub dgv_fax_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_fax.UserAddedRow
        dgv_fax.CurrentRow.Cells("dgv_fax_col_id_supp").Value = CInt(h_lbl_id.Text)
    End Sub

    ''' <summary>
    ''' dgv_mail gets the same stamp, into dgv_mail_col_id_supp.
    ''' </summary>
    Private Sub dgv_mail_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_mail.UserAddedRow
        dgv_mail.CurrentRow.Cells("dgv_mail_col_id_supp").Value = CInt(h_lbl_id.Text)
    End Sub
    ''' <summary>
    ''' dgv_mobil gets the same stamp, into dgv_mobil_col_id_supp.
    ''' </summary>
    Private Sub dgv_mobil_UserAddedRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_mobil.UserAddedRow
        dgv_mobil.CurrentRow.Cells("dgv_mobil_col_id_supp").Value = CInt(h_lbl_id.Text)
    End Sub
    ''' <summary>
    ''' dgv_phone gets the same stamp, into dgv_phone_col_id_supp.
    ''' </summary>
    Private Sub dgv_phone_UserAddedRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_phone.UserAddedRow
        dgv_phone.CurrentRow.Cells("dgv_phone_col_id_supp").Value = CInt(h_lbl_id.Text)
    End Sub
    ''' <summary>
    ''' dgv_contacts gets the same stamp, into dgv_contacts_col_id_supp.
    ''' </summary>
    Private Sub dgv_contacts_UserAddedRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_contacts.UserAddedRow
        dgv_contacts.CurrentRow.Cells("dgv_contacts_col_id_supp").Value = CInt(h_lbl_id.Text)
    End Sub

    ''' <summary>
    ''' dgv_leg gets the same stamp, into leg_id_supp.
    ''' </summary>
    Private Sub dgv_leg_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_leg.UserAddedRow
        dgv_leg.CurrentRow.Cells("leg_id_supp").Value = CInt(h_lbl_id.Text)
    End Sub

    ''' <summary>
    ''' dgv_bnk gets the same stamp, into bnk_id_supp.
    ''' </summary>
    Private Sub dgv_bnk_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_bnk.UserAddedRow
        dgv_bnk.CurrentRow.Cells("bnk_id_supp").Value = CInt(h_lbl_id.Text)
    End Sub
    ''' <summary>
    ''' Shared end-of-edit handler for the eight grids other than dgv_services, which has its own
    ''' handler and ends its rows only after dgv_services_col_13. For dgv_addr and dgv_contacts it
    ''' runs alongside their upper-casing handlers, which also handle CellEndEdit.
    ''' </summary>
    Private Sub dgv_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_addr.CellEndEdit, dgv_phone.CellEndEdit, dgv_fax.CellEndEdit, dgv_mobil.CellEndEdit, dgv_mail.CellEndEdit, dgv_contacts.CellEndEdit, dgv_leg.CellEndEdit, dgv_bnk.CellEndEdit
        m_bnd.sub_dgv_add_cell_end(sender, e) ' Mono (a host fault): the row typed is ended after its last cell, or after Return from another
    End Sub
    Private Sub dgv_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgv_addr.MouseDown, dgv_phone.MouseDown, dgv_fax.MouseDown, dgv_mobil.MouseDown, dgv_mail.MouseDown, dgv_contacts.MouseDown, dgv_leg.MouseDown, dgv_bnk.MouseDown, dgv_services.MouseDown
        ' Mono (a host fault): as in the modify form, a row in the new row is ended before a click moves off it, one left blank dropped (m_bnd.sub_dgv_click_end);
        ' so is a grid left with no current cell (Tab from a stored row's last cell: Mono's Tab does not pass the hidden id columns): Mono's click on the new row
        ' of a grid scrolled then added an empty row above another, and the row typed there went nowhere; so is a click on the new row from a stored row (Return from its last cell).
        ' A service's new row holds its 0s: it is dropped there too (its 2 ids given), before the click is put back on its row (dropped after, the grid scrolled
        ' went up a row and the click edited the service above); its grid so rebuilt raises no DataBindingComplete, which puts its language names back once the click's move is done;
        ' a click on the row itself (a language's list opened) moves off nothing (the service, dropped, took the language picked nowhere).
        Dim drv As DataRowView = sender.DataSource.Current
        ' sender is Object, so DataSource.Current, CurrentCell, HitTest and NewRowIndex are
        ' resolved late on whichever grid was clicked. For the services grid, a click on the row
        ' that already holds the current cell leaves at once: nothing is ended, and
        ' sub_dgv_click_cell is not called.
        If sender Is dgv_services AndAlso sender.CurrentCell IsNot Nothing AndAlso sender.HitTest(e.X, e.Y).RowIndex = sender.CurrentCell.RowIndex Then Exit Sub
        ' The row is ended only when the binding source has a current item and one of three things
        ' holds: that item is new, the grid has no current cell, or the click lands on the grid's
        ' new row. The services grid passes 2 to sub_dgv_click_end and the others pass 0. Only the
        ' services grid also queues the language-name refresh, which runs after the click is
        ' handled. Example: a click on a stored row while a typed new row is current ends that row
        ' first.
        If drv IsNot Nothing AndAlso (drv.IsNew OrElse sender.CurrentCell Is Nothing OrElse sender.HitTest(e.X, e.Y).RowIndex = sender.NewRowIndex) Then m_bnd.sub_dgv_click_end(sender, e, If(sender Is dgv_services, 2, 0)) : If sender Is dgv_services Then Me.BeginInvoke(New DataGridViewBindingCompleteEventHandler(AddressOf dgv_services_DataBindingComplete), Nothing, Nothing)
        ' Runs for every click that gets past the services early exit, after any row end above.
        m_bnd.sub_dgv_click_cell(sender, e) ' a click on the new row edits the cell clicked
    End Sub
    ''' <summary>
    ''' Called both by the grid and directly through BeginInvoke with Nothing for sender and e. It
    ''' uses neither argument and always walks dgv_services itself, including its new row.
    ''' </summary>
    Private Sub dgv_services_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_services.DataBindingComplete
        ' As in the modify form: the names of the languages picked go back into the two pick columns (unbound); a row with none picked (0) is left.
        For Each dgvr As DataGridViewRow In dgv_services.Rows
            ' Each row whose dgv_services_col_id_slng is above 0 gets its combo cell set from
            ' fnc.f_dgv_cbx, given that cell and the id. An id of 0 means nothing picked, so that
            ' cell keeps what it has.
            If dgvr.Cells("dgv_services_col_id_slng").Value > 0 Then dgvr.Cells("dgv_services_col_1").Value = fnc.f_dgv_cbx(dgvr.Cells("dgv_services_col_1"), dgvr.Cells("dgv_services_col_id_slng").Value)
            ' Same for the second pair: dgv_services_col_id_tlng feeds dgv_services_col_2.
            If dgvr.Cells("dgv_services_col_id_tlng").Value > 0 Then dgvr.Cells("dgv_services_col_2").Value = fnc.f_dgv_cbx(dgvr.Cells("dgv_services_col_2"), dgvr.Cells("dgv_services_col_id_tlng").Value)
        Next
    End Sub

    Private Sub dgv_services_UserAddedRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_services.UserAddedRow
        ' The supplier id is set first; then dgv_services_DefaultValuesNeeded is called by hand
        ' with the current row wrapped in new event arguments, giving the row its own id.
        dgv_services.CurrentRow.Cells("dgv_services_col_id_supp").Value = CInt(h_lbl_id.Text)
        dgv_services_DefaultValuesNeeded(sender, New DataGridViewRowEventArgs(dgv_services.CurrentRow)) ' Mono (a host fault): its grid raises no DefaultValuesNeeded; the service the user adds gets its id here
    End Sub

#End Region

#Region " DATAGRIDVIEW - DEFAULT VALUES NEEDED "

    ''' <summary>
    ''' A new address row gets Max(id_addr)+1 over all of tbl_addr, not only the rows the filter
    ''' shows, so ids stay distinct across suppliers in the loaded table. An empty table starts at
    ''' 1. Example: ids 4, 9 and 12 give 13.
    ''' </summary>
    Private Sub dgv_addr_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_addr.DefaultValuesNeeded
        '/ Init tablea liée au dgv
        '/ --------------------------------------------------------------------------------------------
        Dim int_adresse As Integer
        '/ --------------------------------------------------------------------------------------------

        '/ Calcul ident adresse
        If m_bnd.ds.tbl_addr.Rows.Count = 0 Then

            e.Row.Cells("addr_id").Value = 1

        Else

            ' Compute returns an Object, which the assignment converts to the Integer before the
            ' increment.
            int_adresse = m_bnd.ds.tbl_addr.Compute("Max(id_addr)", Nothing)
            int_adresse = int_adresse + 1
            e.Row.Cells("addr_id").Value = int_adresse
        End If

    End Sub

    ''' <summary>
    ''' Fax rows use the same Max+1 rule on id_fax in tbl_fax: with ids 1 and 2 the next row gets 3.
    ''' </summary>
    Private Sub dgv_fax_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_fax.DefaultValuesNeeded
        '/ Init tablea liée au dgv
        '/ --------------------------------------------------------------------------------------------
        Dim int_fax As Integer
        '/ --------------------------------------------------------------------------------------------

        '/ Calcul ident adresse
        If m_bnd.ds.tbl_fax.Rows.Count = 0 Then

            e.Row.Cells("dgv_fax_col_id").Value = 1

        Else

            int_fax = m_bnd.ds.tbl_fax.Compute("Max(id_fax)", Nothing)
            int_fax = int_fax + 1
            e.Row.Cells("dgv_fax_col_id").Value = int_fax

        End If

    End Sub

    ''' <summary>
    ''' Mail rows get Max(id_mail)+1, or 1 for an empty tbl_mail. The whole table is counted, so
    ''' another supplier's row with id 20 makes the next id 21 even when this supplier has no mail
    ''' rows.
    ''' </summary>
    Private Sub dgv_mail_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_mail.DefaultValuesNeeded

        '/ Init tablea liée au dgv
        '/ --------------------------------------------------------------------------------------------
        Dim int_mail As Integer
        '/ --------------------------------------------------------------------------------------------

        '/ Calcul ident adresse
        If m_bnd.ds.tbl_mail.Rows.Count = 0 Then

            e.Row.Cells("dgv_mail_col_id").Value = 1

        Else

            int_mail = m_bnd.ds.tbl_mail.Compute("Max(id_mail)", Nothing)
            int_mail = int_mail + 1
            e.Row.Cells("dgv_mail_col_id").Value = int_mail

        End If
    End Sub
    ''' <summary>
    ''' dgv_mobil rows get Max(id_mobil)+1 over tbl_mobil, or 1 when the table is empty.
    ''' </summary>
    Private Sub dgv_mobil_DefaultValuesNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_mobil.DefaultValuesNeeded

        '/ Init tablea liée au dgv
        '/ --------------------------------------------------------------------------------------------
        Dim int_mobil As Integer
        '/ --------------------------------------------------------------------------------------------

        '/ Calcul ident adresse
        If m_bnd.ds.tbl_mobil.Rows.Count = 0 Then

            e.Row.Cells("dgv_mobil_col_id").Value = 1

        Else

            int_mobil = m_bnd.ds.tbl_mobil.Compute("Max(id_mobil)", Nothing)
            int_mobil = int_mobil + 1
            e.Row.Cells("dgv_mobil_col_id").Value = int_mobil

        End If
    End Sub
    ''' <summary>
    ''' Phone rows follow the same rule on id_phone; an empty tbl_phone gives 1, and a highest id of
    ''' 5 gives 6.
    ''' </summary>
    Private Sub dgv_phone_DefaultValuesNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_phone.DefaultValuesNeeded

        '/ Init tablea liée au dgv
        '/ --------------------------------------------------------------------------------------------
        Dim int_phone As Integer
        '/ --------------------------------------------------------------------------------------------

        '/ Calcul ident adresse
        If m_bnd.ds.tbl_phone.Rows.Count = 0 Then

            e.Row.Cells("dgv_phone_col_id").Value = 1

        Else

            int_phone = m_bnd.ds.tbl_phone.Compute("Max(id_phone)", Nothing)
            int_phone = int_phone + 1
            e.Row.Cells("dgv_phone_col_id").Value = int_phone

        End If
    End Sub
    ''' <summary>
    ''' Contact rows get Max(id_cont)+1 over tbl_cont, counted across all suppliers, or 1 when the
    ''' table is empty.
    ''' </summary>
    Private Sub dgv_contacts_DefaultValuesNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_contacts.DefaultValuesNeeded

        '/ Init tablea liée au dgv
        '/ --------------------------------------------------------------------------------------------
        Dim int_cont As Integer
        '/ --------------------------------------------------------------------------------------------

        '/ Calcul ident adresse
        If m_bnd.ds.tbl_cont.Rows.Count = 0 Then

            e.Row.Cells("dgv_contacts_col_id").Value = 1

        Else

            int_cont = m_bnd.ds.tbl_cont.Compute("Max(id_cont)", Nothing)
            int_cont = int_cont + 1
            e.Row.Cells("dgv_contacts_col_id").Value = int_cont

        End If
    End Sub
    ''' <summary>
    ''' Legal rows get their id in leg_id_leg, computed as Max(id_leg)+1 over tbl_leg: a highest id
    ''' of 7 gives 8.
    ''' </summary>
    Private Sub dgv_leg_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_leg.DefaultValuesNeeded

        '/ Init tablea liée au dgv
        '/ --------------------------------------------------------------------------------------------
        Dim int_legal As Integer
        '/ --------------------------------------------------------------------------------------------

        '/ Calcul ident adresse
        '/ --------------------------------------------------------------------------------------------
        If m_bnd.ds.tbl_leg.Rows.Count = 0 Then

            e.Row.Cells("leg_id_leg").Value = 1

        Else

            int_legal = m_bnd.ds.tbl_leg.Compute("Max(id_leg)", Nothing)
            int_legal = int_legal + 1
            e.Row.Cells("leg_id_leg").Value = int_legal

        End If
        '/ --------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' Bank rows get bnk_id set to Max(id_bnk)+1 over tbl_bnk, or 1 when the table is empty.
    ''' </summary>
    Private Sub dgv_bnk_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_bnk.DefaultValuesNeeded
        '/ Init tablea liée au dgv
        '/ --------------------------------------------------------------------------------------------
        Dim int_bnk As Integer
        '/ --------------------------------------------------------------------------------------------

        '/ Calcul ident adresse
        '/ --------------------------------------------------------------------------------------------
        If m_bnd.ds.tbl_bnk.Rows.Count = 0 Then

            e.Row.Cells("bnk_id").Value = 1

        Else

            int_bnk = m_bnd.ds.tbl_bnk.Compute("Max(id_bnk)", Nothing)
            int_bnk = int_bnk + 1
            e.Row.Cells("bnk_id").Value = int_bnk

        End If
        '/ --------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' The grid's own event is not the only caller: dgv_services_UserAddedRow calls this with the
    ''' current row. The id is Max(id_srv)+1 over tbl_srv, or 1 when the table is empty.
    ''' </summary>
    Private Sub dgv_services_DefaultValuesNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_services.DefaultValuesNeeded
        '/ Init tablea liée au dgv
        '/ --------------------------------------------------------------------------------------------
        Dim int_services As Integer
        '/ --------------------------------------------------------------------------------------------

        '/ Calcul ident adresse
        '/ --------------------------------------------------------------------------------------------
        If m_bnd.ds.tbl_srv.Rows.Count = 0 Then

            e.Row.Cells("dgv_services_col_id").Value = 1

        Else

            int_services = m_bnd.ds.tbl_srv.Compute("Max(id_srv)", Nothing)
            int_services = int_services + 1
            e.Row.Cells("dgv_services_col_id").Value = int_services

        End If
        '/ --------------------------------------------------------------------------------------------

    End Sub

#End Region

#Region " DATAGRIDVIEW - ERROR "

    ''' <summary>
    ''' Only the services grid handles its data errors here. With bt_cancel focused, the pending
    ''' edit of bnds_srv is cancelled without a message. Otherwise msg.sub_msg_015 is shown and
    ''' e.Cancel is set, so the grid does not go on with the value that failed.
    ''' </summary>
    Private Sub dgv_services_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv_services.DataError
        '/ --------------------------------------------------------------------------------------------
        If bt_cancel.Focused = True Then
            m_bnd.bnds_srv.CancelEdit()
            '/ --------------------------------------------------------------------------------------------
        Else
            '/ --------------------------------------------------------------------------------------------
            msg.sub_msg_015(gstr_appli)
            e.Cancel = True
            '/ --------------------------------------------------------------------------------------------
        End If
        '/ --------------------------------------------------------------------------------------------
    End Sub

#End Region


#Region " PRIVATE SUB/FUNCTION "

    ''' <summary>
    ''' m_bnd.sub_bnd_supp_add comes last, after dgv_services is allowed edits. sub_dft_values works
    ''' on the m_bnd.ds tables and binding sources, so it depends on this having run first.
    ''' </summary>
    Private Sub sub_start()
        '/ --------------------------------------------------------------------------------------------
        fnc.sub_start_contextmenu(Me, Me.cntm_mod)
        '/ --------------------------------------------------------------------------------------------
        fnc.sub_start_frm(Me)
        '/ --------------------------------------------------------------------------------------------
        m_lng.sub_txt_suppliers_add()
        '/ --------------------------------------------------------------------------------------------
        m_maxlgt.sub_maxlgt_supp_add()
        '/ --------------------------------------------------------------------------------------------
        fnc.sub_dgv_allow(dgv_services, True)
        '/ --------------------------------------------------------------------------------------------
        m_bnd.sub_bnd_supp_add()
        '/ --------------------------------------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Numbers the new supplier and points the whole form at it. The id is Max(id_supp)+1 over
    ''' tbl_supp, kept as text in str_id_supp and h_lbl_id.Text. bnds_supp, and through sub_flt the
    ''' nine child sources, are filtered to that id. Example: a highest id of 41 gives "42" and the
    ''' filter [id_supp] = '42'. An exception is reported through msg.sub_msg_000, and the steps
    ''' after it are skipped.
    ''' </summary>
    Private Sub sub_dft_values()

        '/ INIT CLIENT IDENT NUMBER
        '/ --------------------------------------------------------------------------------------------
        Try
            ' An empty tbl_supp makes this the first supplier, with id 1.
            If m_bnd.ds.tbl_supp.Rows.Count < 1 Then

                str_id_supp = 1

            Else

                Dim int_client As Integer
                ' The Integer result ends up in the String str_id_supp, so later code parses it
                ' back with CInt.
                int_client = m_bnd.ds.tbl_supp.Compute("Max(id_supp)", Nothing)
                int_client = int_client + 1
                str_id_supp = int_client

            End If
            '/ --------------------------------------------------------------------------------------------
            m_bnd.bnds_supp.Filter = "[id_supp] = " & "'" & CInt(str_id_supp) & "'"
            '/ --------------------------------------------------------------------------------------------
            Me.h_lbl_id.Text = str_id_supp
            '/ --------------------------------------------------------------------------------------------
            sub_flt(str_id_supp)
            '/ --------------------------------------------------------------------------------------------
            Me.h_lbl_cat.Text = "n"
            '/ --------------------------------------------------------------------------------------------
            Me.cbx_direct.Checked = False
            '/ --------------------------------------------------------------------------------------------
        Catch ex As Exception
            '/ --------------------------------------------------------------------------------------------
            msg.sub_msg_000("frm_suppliers_add / sub_dft_values", Err.Description, gstr_appli)
        End Try
        '/ --------------------------------------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Filters the nine child binding sources to one supplier id. A non-numeric a_id leaves every
    ''' filter as it was. Each source gets the same quoted filter text: "42" gives [id_supp] = '42'.
    ''' </summary>
    Private Sub sub_flt(ByVal a_id As String)

        Try
            '/ --------------------------------------------------------------------------------------------
            If IsNumeric(a_id) Then
                '/ --------------------------------------------------------------------------------------------
                m_bnd.bnds_addr.Filter = "[id_supp] = " & "'" & CInt(a_id) & "'"
                m_bnd.bnds_phone.Filter = "[id_supp] = " & "'" & CInt(a_id) & "'"
                m_bnd.bnds_fax.Filter = "[id_supp] = " & "'" & CInt(a_id) & "'"
                m_bnd.bnds_mobil.Filter = "[id_supp] = " & "'" & CInt(a_id) & "'"
                m_bnd.bnds_mail.Filter = "[id_supp] = " & "'" & CInt(a_id) & "'"
                m_bnd.bnds_cont.Filter = "[id_supp] = " & "'" & CInt(a_id) & "'"
                m_bnd.bnds_leg.Filter = "[id_supp] = " & "'" & CInt(a_id) & "'"
                m_bnd.bnds_bnk.Filter = "[id_supp] = " & "'" & CInt(a_id) & "'"
                m_bnd.bnds_srv.Filter = "[id_supp] = " & "'" & CInt(a_id) & "'"
                '/ --------------------------------------------------------------------------------------------
            End If
            '/ --------------------------------------------------------------------------------------------
        Catch ex As Exception

            '/ --------------------------------------------------------------------------------------------
            msg.sub_msg_000("frm_suppliers_add / sub_flt", Err.Description, gstr_appli)
            '/ --------------------------------------------------------------------------------------------

        End Try

    End Sub

#End Region

End Class
#End Region
