' Deletes an order from the orders form and keeps the form's filters, grids and totals in step
' with the order that is shown. bt_delete_Click stops if the order has an invoice number or linked
' purchases, and asks for confirmation. It then unlinks the order's estimate lines, removes its
' own detail and cost lines, clears the source estimate's link and deletes the order row. It saves
' the detail tables and refreshes the record statuses and the listing. sub_flt narrows the order,
' detail and cost sources to the id held in the hidden label h_lbl_id and recomputes the totals
' through sub_calcul; sub_no_records switches the form between its usable and its empty state.
' When a step of the delete fails, sub_cancel reloads the four bound tables and the method stops.
Partial Public Class frm_orders
    Inherits frm_01_frm

#Region "Code Base"

#Region "Navigation - Veuillez ne pas modifier / Please don't change"

#Region "Methodes : Instructions a executer au demarage ou lors de la fermeture."
    ''' <summary>
    ''' Steps run in a fixed order: the base handler, guards that can end the call, confirmation,
    ''' then child tables before the order row itself. Every early Exit Sub before the Try blocks
    ''' leaves the data untouched.
    ''' </summary>
    Friend Overrides Sub bt_delete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
#Region "Base"

        ' Call base
        MyBase.bt_delete_Click(sender, e)

#End Region
#Region "Declaration de constantes, variables et objets"

        ' Constantes & Variables
        Dim int_id As Integer
        ' Id of the estimate this order was made from, 0 when there is none; only that estimate
        ' gets its id_ord link cleared further down.
        Dim int_id_est As Integer

        ' Counts of estimate and purchase rows whose id_ord equals this order, read from the
        ' binding sources once they are filtered below.
        Dim int_mr_est As Integer
        Dim int_mr_prch As Integer

        ' Answer of the confirmation dialog, compared with vbNo.
        Dim int_msg As Integer
#End Region
#Region "Controles"

        ' Controles
        If Not IsNumeric(h_lbl_id.Text) Then
            ' Non-numeric text, such as an empty label when no order is shown, becomes 0 so the
            ' CInt calls below cannot throw.
            h_lbl_id.Text = 0
        End If

        If Not IsNumeric(h_lbl_id_est.Text) Then
            h_lbl_id_est.Text = 0
        End If

        int_id = CInt(h_lbl_id.Text)
        int_id_est = CInt(h_lbl_id_est.Text)

#End Region
#Region "Liens avec d'autres tables"

        ' Filtres
        m_bnd.bnds_est.Filter = "[id_ord] = '" & int_id & "'"
        ' These filters stay set after the method returns. Count then gives the linked rows: with
        ' two purchases whose id_ord is 12, int_mr_prch is 2 and the delete stops at the purchase
        ' message.
        m_bnd.bnds_prch.Filter = "[id_ord] = '" & int_id & "'"

        ' Variables
        int_mr_est = m_bnd.bnds_est.Count
        int_mr_prch = m_bnd.bnds_prch.Count

#End Region
#Region "Messages"

        ' Advise : LINK FOLDER
        If txt_invoice_nb.Text <> "" Then
            ' A non-empty invoice number blocks the delete; the message shows that number and
            ' nothing is changed.
            m_varsys.msg.sub_msg_323(txt_invoice_nb.Text, m_varsys.gstr_appli)
            Exit Sub
        End If

        ' Advise : LINK Purchases
        If int_mr_prch > 0 Then
            ' Linked purchases block the delete; their count is passed as the third argument of
            ' the message.
            m_varsys.msg.sub_msg_320("0", "0", int_mr_prch, "0", m_varsys.gstr_appli)
            Exit Sub
        End If

        ' Advise : LINK Estimates
        If int_mr_est > 0 Then
            ' Linked estimates only produce a warning: there is no Exit Sub here, so the user
            ' still reaches the confirmation below.
            m_varsys.msg.sub_msg_321(int_mr_est, "0", "0", "0", m_varsys.gstr_appli)
        End If

        ' Delete?
        int_msg = m_varsys.msg.f_msg_210(m_varsys.gstr_appli)
        ' Any answer other than No goes on with the delete.
        If int_msg = vbNo Then
            ' Leaving here comes before any data change, so nothing needs to be undone.
            Exit Sub
        End If

#End Region
#Region "Mise a jour - Mise a jour des donnees dans la base"

        ' Initialisations
        lst_listing.Visible = False

#Region "Des tables secondaires avant de supprimer la table principale"
        '-----------------------------------------------------------------------
        ' Dans les tables secondaires: modifie l'objet d'id table principal
        ' pour qu'il ne le pointe pas (et ne soit pas supprime).
        '-----------------------------------------------------------------------

        Try

            ' Detaches details from the order
            For _i = dgv_detail.Rows.Count - 1 To 0 Step -1 ' from the end: a line detached leaves the filtered grid
                ' The row is taken by index because the loop runs backward over rows that can
                ' leave the grid while it runs.
                Dim dgvr As DataGridViewRow = dgv_detail.Rows(_i)
                ' Lines that carry an estimate id are kept but moved off this order by setting
                ' id_ord to 0. The selection pass below skips them, and adpt_dtl.Update saves the
                ' change later.
                If dgvr.Cells.Item("col_id_est").Value > 0 Then
                    CType(dgvr.DataBoundItem, DataRowView).Row("id_ord") = 0 ' in the table at once, as the estimates' Delete does
                End If
            Next

            ' Selects the right details
            For Each dgvr As DataGridViewRow In dgv_detail.Rows
                ' Only lines of this order with no estimate are marked. Selection serves as a
                ' marker that is set and used within this method; the CellEnter and Paint handlers
                ' clear it otherwise.
                If dgvr.Cells.Item("col_id_ord").Value = int_id And _
                   dgvr.Cells.Item("col_id_est").Value = 0 Then
                    dgvr.Selected = True
                End If
            Next

            ' Deletes details from the grid
            For Each dgvr As DataGridViewRow In dgv_detail.SelectedRows
                ' Removing through the BindingSource deletes the underlying DataRow. The deletion
                ' stays pending until adpt_dtl.Update runs after the order row is gone.
                m_bnd.bnds_dtl.Remove(dgvr.DataBoundItem) ' the bound row itself (Mono's Rows.Remove leaves it in the table)
            Next

        Catch ex As Exception
            ' Advise
            m_varsys.msg.sub_msg_000("frm_estimates / bt_delete - detail", Err.Description, m_varsys.gstr_appli)

            ' Exit
            sub_cancel()
            ' sub_cancel reloads the tables, so the unlinks and removals made above are dropped
            ' before the method leaves.
            Exit Sub
        End Try

        ' Cost lines have no estimate link, so every cost line of this order is marked and
        ' removed.
        Try

            ' Selects the right details
            For Each dgvr As DataGridViewRow In dgv_detail_costs.Rows
                ' Same selection-as-marker scheme as the detail grid above.
                If dgvr.Cells.Item("col_cst_id_ord").Value = int_id Then
                    dgvr.Selected = True
                End If
            Next

            ' Deletes detail_costs from the grid
            For Each dgvr As DataGridViewRow In dgv_detail_costs.SelectedRows
                m_bnd.bnds_dtl_cst.Remove(dgvr.DataBoundItem) ' the bound row itself (Mono's Rows.Remove leaves it in the table)
            Next

        Catch ex As Exception
            ' Advise
            m_varsys.msg.sub_msg_000("frm_estimates / bt_delete - costs", Err.Description, m_varsys.gstr_appli)

            ' Exit
            sub_cancel()
            Exit Sub
        End Try

        ' Unlike the detail and cost changes, which are saved after the order row is deleted, the
        ' estimate change is written to the database right away.
        Try

            ' Detaches details from the estimate
            If int_id_est > 0 Then
                ' Initialises Commande
                Dim tblEst As ds_frm.tbl_estDataTable = m_bnd.adpt_est.GetData()
                ' GetData returns a separate copy of the estimate table. If the estimate is not
                ' found, FindByid_est gives Nothing and the assignment below throws, which leads
                ' to the Catch and sub_cancel.
                Dim rowEst As ds_frm.tbl_estRow = tblEst.FindByid_est(int_id_est)

                ' Queries
                rowEst.id_ord = 0

                ' Updates the data
                m_bnd.bnds_est.EndEdit()
                ' Update saves the cleared link from the separate copy; Fill then reloads the
                ' form's own tbl_est so bnds_est shows the change.
                m_bnd.adpt_est.Update(tblEst)
                m_bnd.adpt_est.Fill(m_bnd.ds.tbl_est)

                ' Updates the record status for the record
                m_records.sub_est_updt()
            End If

        Catch ex As Exception
            ' Advise
            m_varsys.msg.sub_msg_000("frm_orders / bt_delete - estimate", Err.Description, m_varsys.gstr_appli)

            ' Exit
            sub_cancel()
            ' A failure here comes after the estimate link may already have been saved, but before
            ' the order row is touched.
            Exit Sub
        End Try

        ' Rows.Find searches by primary key. A missing id returns Nothing, so Delete throws and
        ' the Catch cancels.
        Try

            ' Deletes the row from the table
            m_bnd.ds.tbl_ord.Rows.Find(int_id).Delete()

        Catch ex As Exception
            ' Advise
            m_varsys.msg.sub_msg_000("frm_estimates / bt_delete - order", Err.Description, m_varsys.gstr_appli)

            ' Exit
            sub_cancel()
            Exit Sub
        End Try
#End Region

        ' Updates the data
        m_bnd.bnds_dtl.EndEdit() : m_bnd.adpt_dtl.Update(m_bnd.ds.tbl_dtl)
        ' Update sends the pending deletions and the id_ord = 0 changes; Fill then reloads the
        ' table from the database.
        m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl)

        ' Same save-and-reload step for the cost lines.
        m_bnd.bnds_dtl_cst.EndEdit() : m_bnd.adpt_dtl_cst.Update(m_bnd.ds.tbl_dtl_cst)
        m_bnd.adpt_dtl_cst.Fill(m_bnd.ds.tbl_dtl_cst)

        ' Liste des clients
        m_records.sub_ord_updt()

        ' Estimates, Orders and Folders will have their record status updated accordingly
        m_records.sub_est_updt()

        ' Updates the record status for the record
        m_records.sub_sts_updt()
        dgv_detail_DataBindingComplete(Nothing, Nothing) : dgv_detail_costs_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): its grids raise no DataBindingComplete for the tables refilled above (the lines showed no names)

#End Region
#Region "Fin du code - reaffichage des donnees"

        ' Finish him!
        If m_bnd.ds.tbl_ord.Rows.Count < 1 Then
            ' Action
            sub_no_records(True)

            ' Advise
            m_varsys.msg.sub_msg_300(m_varsys.gstr_appli)

            ' Exit
            Exit Sub
        End If

        ' Orders remain, so the buttons, menu items and listing are turned back on.
        sub_no_records(False)

        ' List and get
        m_bnd.bnds_ord_frm.Filter = "[id_ord] = '" & lst_listing.SelectedValue & "'"
        ' Counter shows how many orders the listing holds after the delete.
        lbl_counter.Text = lst_listing.Items.Count.ToString
        ' Selects the first order in the listing and shows its text as the subtitle.
        lst_listing.SetSelected(0, True)
        lbl_subtitle.Text = lst_listing.Text

        ' Show
        lst_listing.Visible = True


#End Region
    End Sub

    ''' <summary>
    ''' For each row, puts the combo value that fnc.f_dgv_cbx returns for the stored id into the
    ''' matching drop-down cell. Neither sender nor e is read, so direct calls with Nothing behave
    ''' like the event.
    ''' </summary>
    Sub dgv_detail_DataBindingComplete(ByVal sender As Object, _
                                       ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_detail.DataBindingComplete
#Region "Liste deroulante -> mise a jour des choix"
        '-----------------------------------------------------------------------
        ' Liste deroulante : Gestion des obsolescences
        '-----------------------------------------------------------------------

        For Each dgvr As DataGridViewRow In dgv_detail.Rows

            ' Category
            If dgvr.Cells.Item("col_id_cat").Value >= 0 Then
                ' The combo columns get the names of the stored ids after every rebind, so each
                ' drop-down shows the stored choice. An id below 0 leaves the combo value as it
                ' was.
                dgvr.Cells.Item("col_cat_lst").Value = fnc.f_dgv_cbx(dgvr.Cells.Item("col_cat_lst"), dgvr.Cells.Item("col_id_cat").Value)
            End If

            ' Language Source
            If dgvr.Cells.Item("col_id_lng_s").Value >= 0 Then
                dgvr.Cells.Item("col_lng_s_lst").Value = fnc.f_dgv_cbx(dgvr.Cells.Item("col_lng_s_lst"), dgvr.Cells.Item("col_id_lng_s").Value)
            End If

            ' Language Target
            If dgvr.Cells.Item("col_id_lng_t").Value >= 0 Then
                dgvr.Cells.Item("col_lng_t_lst").Value = fnc.f_dgv_cbx(dgvr.Cells.Item("col_lng_t_lst"), dgvr.Cells.Item("col_id_lng_t").Value)
            End If

        Next

#End Region
    End Sub

    ''' <summary>
    ''' Same id-to-combo refresh as the detail grid, over four column pairs, without reading its
    ''' arguments.
    ''' </summary>
    Private Sub dgv_detail_costs_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_detail_costs.DataBindingComplete
#Region "Liste deroulante -> mise a jour des choix"
        '-----------------------------------------------------------------------
        ' Liste deroulante : Gestion des obsolescences
        '-----------------------------------------------------------------------

        For Each dgvr As DataGridViewRow In dgv_detail_costs.Rows

            ' Supplier
            If dgvr.Cells.Item("col_cst_id_supp").Value >= 0 Then
                ' Same names as for the detail grid, with the supplier added.
                dgvr.Cells.Item("col_cst_supp_lst").Value = fnc.f_dgv_cbx(dgvr.Cells.Item("col_cst_supp_lst"), dgvr.Cells.Item("col_cst_id_supp").Value)
            End If

            ' Category
            If dgvr.Cells.Item("col_cst_id_cat").Value >= 0 Then
                dgvr.Cells.Item("col_cst_cat_lst").Value = fnc.f_dgv_cbx(dgvr.Cells.Item("col_cst_cat_lst"), dgvr.Cells.Item("col_cst_id_cat").Value)
            End If

            ' Language Source
            If dgvr.Cells.Item("col_cst_id_lng_s").Value >= 0 Then
                dgvr.Cells.Item("col_cst_lng_s_lst").Value = fnc.f_dgv_cbx(dgvr.Cells.Item("col_cst_lng_s_lst"), dgvr.Cells.Item("col_cst_id_lng_s").Value)
            End If

            ' Language Target
            If dgvr.Cells.Item("col_cst_id_lng_t").Value >= 0 Then
                dgvr.Cells.Item("col_cst_lng_t_lst").Value = fnc.f_dgv_cbx(dgvr.Cells.Item("col_cst_lng_t_lst"), dgvr.Cells.Item("col_cst_id_lng_t").Value)
            End If

        Next

#End Region
    End Sub

    ''' <summary>
    ''' The CellEnter and Paint handlers of the three grids clear any selection, so no grid keeps a
    ''' highlighted row on screen.
    ''' </summary>
    Private Sub dgv_detail_CellEnter(ByVal sender As Object, _
                             ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_detail.CellEnter
        dgv_detail.ClearSelection()
    End Sub

    Private Sub dgv_detail_Paint(ByVal sender As Object, _
                             ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_detail.Paint
        dgv_detail.ClearSelection()
    End Sub

    Private Sub dgv_detail_costs_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_detail_costs.CellEnter
        dgv_detail_costs.ClearSelection()
    End Sub

    Private Sub dgv_detail_costs_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_detail_costs.Paint
        dgv_detail_costs.ClearSelection()
    End Sub

    Private Sub dgv_contacts_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_contacts.CellEnter
        dgv_contacts.ClearSelection()
    End Sub

    Private Sub dgv_contacts_Paint(ByVal sender As Object, _
                             ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgv_contacts.Paint
        dgv_contacts.ClearSelection()
    End Sub
#End Region

#End Region
#Region "SUB NOT READY"




    ''' <summary>
    ''' Handling DataError at all stops the grid from showing its default error dialog when a cell
    ''' value cannot be shown or parsed; this handler does nothing with the error.
    ''' </summary>
    Private Sub dgv_detail_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv_detail.DataError

    End Sub

    Private Sub dgv_detail_costs_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv_detail_costs.DataError

    End Sub
#End Region
#Region "SUB READY > Calculs"

    ''' <summary>
    ''' Form setup order: context menu, common form setup, language texts, then data bindings.
    ''' </summary>
    Friend Sub sub_start()
        m_varsys.fnc.sub_start_contextmenu(Me, cntm_frm)
        m_varsys.fnc.sub_start_frm(Me)
        m_lng.sub_txt_orders()
        m_bnd.sub_bnd_ord()
    End Sub

    ''' <summary>
    ''' Cancels each binding source's pending edit and refills its table, covering all four tables
    ''' that bt_delete_Click changes, then returns the form to its usable state.
    ''' </summary>
    Private Sub sub_cancel()
        ' Resets changes
        m_bnd.bnds_dtl.CancelEdit() : m_bnd.adpt_dtl.Fill(m_bnd.ds.tbl_dtl)
        m_bnd.bnds_dtl_cst.CancelEdit() : m_bnd.adpt_dtl_cst.Fill(m_bnd.ds.tbl_dtl_cst)
        m_bnd.bnds_est.CancelEdit() : m_bnd.adpt_est.Fill(m_bnd.ds.tbl_est)
        m_bnd.bnds_ord.CancelEdit() : m_bnd.adpt_ord.Fill(m_bnd.ds.tbl_ord)

        ' Action
        sub_no_records(False)

        ' Select items (only setting dtp_date.Focus doesn't seem to work
        txt_date.Focus()
    End Sub

    ''' <summary>
    ''' Shows the order whose id is in h_lbl_id: it filters the order, detail and cost sources,
    ''' refreshes the combo cells and totals, and updates the labels.
    ''' </summary>
    Friend Sub sub_flt()
#Region "Base"

#End Region
#Region "Declaration de constantes, variables et objets"

        ' Constantes & variables
        Dim str_txt As String
#End Region
#Region "Actions quand pas de records"
        ' With no orders listed there is nothing to filter, and the labels stay as they are.
        If m_bnd.ds_list.tbl_ord_frm.Rows.Count < 1 Then : Exit Sub : End If
#End Region
#Region "Regles"

        ' Filtre l'affichage

        If Not IsNumeric(h_lbl_id.Text) Then h_lbl_id.Text = 0
        ' Every hidden id label is forced to a number so later filters and CInt calls get valid
        ' input.
        If Not IsNumeric(h_lbl_id_cust.Text) Then h_lbl_id_cust.Text = 0
        If Not IsNumeric(h_lbl_id_cont.Text) Then h_lbl_id_cont.Text = 0
        If Not IsNumeric(h_lbl_id_addr.Text) Then h_lbl_id_addr.Text = 0
        If Not IsNumeric(h_lbl_id_faddr.Text) Then h_lbl_id_faddr.Text = 0
        If Not IsNumeric(h_lbl_id_est.Text) Then h_lbl_id_est.Text = 0
        If Not IsNumeric(h_lbl_id_inv.Text) Then h_lbl_id_inv.Text = 0
#End Region
#Region "Affichage - Actif"

        ' Affichage : Actif
        Try

            ' Affichage
            str_txt = h_lbl_id.Text
            ' The guard above makes h_lbl_id numeric, so this branch runs: "12" filters all three
            ' sources on id_ord 12.
            If IsNumeric(str_txt) = True Then
                ' Filters
                m_bnd.bnds_ord_frm.Filter = "[id_ord] = '" & CInt(str_txt) & "'"

                m_bnd.bnds_dtl.Filter = "[id_ord] = '" & CInt(str_txt) & "'"
                m_bnd.bnds_dtl_cst.Filter = "[id_ord] = '" & CInt(str_txt) & "'"
                dgv_detail_DataBindingComplete(Nothing, Nothing) : dgv_detail_costs_DataBindingComplete(Nothing, Nothing) ' Mono (a host fault): its grid raises no DataBindingComplete for a list refiltered

            End If

            ' sub_calcul : sum of grid row
            sub_calcul()

            ' Subtitle takes the text of txt_1.
            lbl_subtitle.Text = txt_1.Text

            ' lbl_id (invisible) is necessary to the update functions &
            ' to get the primary key's value
            lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0")

            ' Records Counter / Index
            lbl_counter.Text = lst_listing.Items.Count.ToString

        Catch ex As Exception

            ' Advise
            m_varsys.msg.sub_msg_000("frm_orders / sub_flt", Err.Description, m_varsys.gstr_appli)

            ' Action
            sub_no_records(True)
            ' On any error the form goes to its empty state and the counter shows 0.
            lbl_counter.Text = "0"

        End Try

#End Region
    End Sub

    ''' <summary>
    ''' False enables the menus, buttons and listing; True filters every related source to id 0,
    ''' disables them, and blanks the details tab.
    ''' </summary>
    Friend Sub sub_no_records(ByVal a_arg As Boolean)
        Select Case a_arg

            Case False

#Region "Menu Contextuel : Actif"
                ' Menu Contextuel : Actif
                cntm_frm_list.Enabled = True
                cntm_frm_print.Enabled = True
                cntm_frm_preview.Enabled = True
                cntm_frm_modify.Enabled = True
                cntm_frm_delete.Enabled = True
                mnitem.Visible = True
#End Region
#Region "Boutons : Actif"

                ' Boutons : Actif
                bt_info.Enabled = True

                bt_liste.Enabled = True
                bt_print.Enabled = True
                bt_view.Enabled = True

                bt_modify.Enabled = True
                bt_delete.Enabled = True
#End Region
#Region "Master Info : inactif "

                ' Master Info : Inactive
                lst_listing.Visible = True

#End Region
#Region "Resultats : Actif > Effacage des donnees"

                ' Clean-up.
                lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0")
                lbl_counter.Text = lst_listing.Items.Count.ToString

#End Region
            ' Id 0 is the value these filters use for an empty form; the same value is written to
            ' h_lbl_id below.
            Case True

#Region "tbl_ord : Inactif <> tbl_ord"

                ' Filtres : Inactif
                m_bnd.bnds_ord.Filter = "[id_ord] = 0"                  ' Comandes

                ' Listes deroulantes : Inactif
                m_bnd.bnds_cust.Filter = "[id_cust] = 0"
                m_bnd.bnds_addr.Filter = "[id_addr] = 0"
                m_bnd.bnds_faddr.Filter = "[id_faddr] = 0"
                m_bnd.bnds_cont.Filter = "[id_cont] = 0"

                ' Decide
                m_bnd.bnds_dtl.Filter = "[id_ord] = 0"
                m_bnd.bnds_dtl_cst.Filter = "[id_ord] = 0"

#End Region
#Region "Menu Contextuel : Inactif"

                ' Menu Contextuel : Inactif
                cntm_frm_list.Enabled = False
                cntm_frm_print.Enabled = False
                cntm_frm_preview.Enabled = False
                cntm_frm_modify.Enabled = False
                cntm_frm_delete.Enabled = False
                mnitem.Visible = False
#End Region
#Region "Boutons : Inactif"

                ' Boutons : Inactif
                bt_info.Enabled = False

                bt_liste.Enabled = False
                bt_print.Enabled = False
                bt_view.Enabled = False

                bt_modify.Enabled = False
                bt_delete.Enabled = False
#End Region
#Region "Master Info : inactif "

                ' Master Info : inacvite
                lst_listing.Visible = False

#End Region
#Region "Tabsheet 01 - Details"

                ' Tabsheet 00 : Effacage des donnees
                txt_margin.Text = ""
#End Region
#Region "Nettoyage des labels & combobox"

                ' Dispose
                Dim ctl As Control

                ' Efface les donnees
                For Each ctl In tbp_01.Controls
                    ' Only TextBoxes placed directly on tbp_01 are cleared; controls inside nested
                    ' containers keep their text.
                    If TypeOf ctl Is TextBox Then ctl.Text = ""
                Next

                ' Additions: Filed to 0
                h_lbl_id.Text = "0"
                ' PadLeft turns "0" into "0000" and "12" into "0012".
                lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0")

                ' Records Counter / Index
                lbl_counter.Text = lst_listing.Items.Count.ToString

#End Region
        End Select
    End Sub

    ''' <summary>
    ''' Sums the col_total and col_cst_total columns into the two total labels, copies them to
    ''' txt_totalht and txt_costs, and writes the difference as the margin.
    ''' </summary>
    Friend Sub sub_calcul()
        Try
            ' Initialisations
            Dim int_col As Integer
            Dim dbl_final As Double
            Dim str_sum As String
            Dim str_sum_costs As String

            ' An empty grid gives a total of 0.00 without calling the sum helper.
            If dgv_detail.Rows.Count > 0 Then
                ' Total
                int_col = dgv_detail.Columns("col_total").Index

                ' Initialise
                str_sum = m_varsys.fnc.f_dgv_sum_column(dgv_detail, int_col)

                ' See result
                If IsNumeric(str_sum) = True Then
                    ' FormatNumber gives two decimals with the current culture's separators.
                    lbl_detail_total.Text = FormatNumber(str_sum, 2)
                Else
                    ' Advise
                    m_varsys.msg.sub_msg_000("jrmfnc / f_dgv_sum_column", str_sum, m_varsys.gstr_appli)

                    lbl_detail_total.Text = FormatNumber("0", 2)
                    ' A non-numeric sum ends the method here, leaving txt_totalht, txt_costs and
                    ' txt_margin as they were.
                    Exit Sub
                End If

            Else
                lbl_detail_total.Text = FormatNumber("0", 2)
            End If

            If dgv_detail_costs.Rows.Count > 0 Then
                ' Total
                int_col = dgv_detail_costs.Columns("col_cst_total").Index

                ' Initialise
                str_sum_costs = m_varsys.fnc.f_dgv_sum_column(dgv_detail_costs, int_col)

                ' See result
                If IsNumeric(str_sum_costs) = True Then
                    lbl_detail_costs_total.Text = FormatNumber(str_sum_costs, 2)
                Else
                    ' Advise
                    m_varsys.msg.sub_msg_000("jrmfnc / f_dgv_sum_column", str_sum_costs, m_varsys.gstr_appli)

                    lbl_detail_costs_total.Text = FormatNumber("0", 2)
                    Exit Sub
                End If

            Else
                lbl_detail_costs_total.Text = FormatNumber("0", 2)
            End If

            ' Tax Excl
            If IsNumeric(lbl_detail_total.Text) = True Then
                ' Totals are read back from the formatted labels; IsNumeric accepts their group
                ' separators.
                txt_totalht.Text = FormatNumber(lbl_detail_total.Text, 2)
            Else
                txt_totalht.Text = FormatNumber("0", 2)
            End If

            ' Costs Total
            If IsNumeric(lbl_detail_costs_total.Text) = True Then
                txt_costs.Text = FormatNumber(lbl_detail_costs_total.Text, 2)
            Else
                txt_costs.Text = FormatNumber("0", 2)
            End If

            ' Final
            If IsNumeric(txt_totalht.Text) = False Or IsNumeric(txt_costs.Text) = False Then
                ' The margin is only computed when both totals parse as numbers.
                Exit Sub
            End If

            ' Final
            dbl_final = 0 : dbl_final = CDbl(txt_totalht.Text) - CDbl(txt_costs.Text)
            ' For example, 1,250.00 minus 400.00 gives 850.00 as the margin.
            txt_margin.Text = FormatNumber(dbl_final.ToString("N2"), 2)
        Catch ex As Exception
            ' Advise
            m_varsys.msg.sub_msg_000("frm_orders / sub_calcul", Err.Description, m_varsys.gstr_appli)

            ' Set to 0
            txt_totalht.Text = FormatNumber("0", 2)
            txt_costs.Text = FormatNumber("0", 2)
            txt_margin.Text = FormatNumber("0", 2)

            Exit Sub
        End Try
    End Sub

#End Region

#End Region

End Class
