Imports Bralenix.ds_frm
Imports Bralenix.m_bnd
Imports Bralenix.m_fonts
Imports Bralenix.m_colors
Imports Bralenix.m_varsys
Imports Bralenix.m_design
Imports Bralenix.m_records
Imports Bralenix.m_functions
Imports Bralenix.m_lng
Imports Bralenix.m_maxlgt

Public Class frm_estimates_mdf

#Region "Déclarations"

    Private str_est_nb As String = ""
    Private str_id_est As String = ""

#End Region

#Region "Procedures"

    Private Sub sub_start()

        fnc.sub_start_contextmenu(Me, cntm_mod)
        fnc.sub_start_frm(Me)
        sub_txt_estimates_mdf()
        sub_maxlgt_est_mdf()
        Dim decimal_zero As Decimal = 0.0
        lbl_detail_total.Text = decimal_zero.ToString("N2")
        txt_totalht.Text = decimal_zero.ToString("N2")
        txt_totalht_cur.Text = decimal_zero.ToString("N2")
        ' col_total is not typed in. CellEnter tabs past it, and CellEndEdit passes its index to
        ' f_dgv_sum_row.
        col_total.ReadOnly = True
        sub_bnd_est_mdf()
    End Sub

    ''' <summary>
    ''' Pending edits are cancelled before each Fill. The filter is then reapplied so the grid and
    ''' totals match the database again.
    ''' </summary>
    Private Sub sub_cancel()
        Try
            ' Mono (a host fault): a grid rebuilt by the refill moves its current cell onto its new row, which adds an empty line in place of a stored one (the line
            ' hidden, and Validate stored the total without it). As in the orders' modify form, a line half typed is cancelled (m_bnd.sub_dgv_cancel) and the new row taken away meanwhile.
            m_bnd.sub_dgv_cancel(dgv_detail) : dgv_detail.AllowUserToAddRows = False
            bnds_est.CancelEdit()
            adpt_est.Fill(ds.tbl_est)
            bnds_dtl.CancelEdit()
            adpt_dtl.Fill(ds.tbl_dtl)
            sub_flt(str_id_est) : dgv_detail.AllowUserToAddRows = True : txt_date.Focus()
        Catch ex As Exception : msg.sub_msg_000("frm_estimates_mdf / sub_cancel", Err.Description, gstr_appli) : End Try
    End Sub

    Private Sub sub_flt(ByVal a_id As String)
        Try
            If IsNumeric(a_id) = True Then
                ' Filters compare id_est to a quoted value, so CInt first normalises the text ("
                ' 12" becomes 12). A non-numeric id keeps the previous filters but still
                ' recalculates the totals.
                bnds_est.Filter = "[id_est] = '" & CInt(a_id) & "'"
                bnds_dtl.Filter = "[id_est] = '" & CInt(a_id) & "'"
                bnds_est.Current.Row.BeginEdit() ' Mono (a host fault): a row not in edit puts its stored values back into every bound box at each value written into it (the rate and currency a conversion gave, f_est_mdf), as in the invoices' modify form
                dgv_detail_DataBindingComplete1(Nothing, Nothing) ' Mono (a host fault): its grid raises no DataBindingComplete for a list refiltered
            End If
            sub_calcul()
            lbl_subtitle.Text = txt_1.Text
            ' Pads to four digits: "7" shows as "0007", and longer ids are unchanged.
            lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0"c)
            Select Case h_est_cust_type.Text
                ' id_ord is compared as text, and any value sorting after "0" locks the customer
                ' choice. Only "y" and "n" switch between the list and the free-text customer;
                ' other values leave both controls as they are.
                Case "y" : Me.lst_customers.Visible = True : txt_customer.Visible = False : Me.lst_customers.SelectedValue = CInt(h_lbl_id_cust.Text) : If h_lbl_id_ord.Text > "0" Then Me.lst_customers.Enabled = False
                Case "n" : Me.lst_customers.Visible = False : txt_customer.Visible = True : If h_lbl_id_ord.Text > "0" Then txt_customer.Enabled = False
            End Select
        Catch ex As Exception : msg.sub_msg_000("frm_orders_mdf / sub_flt", Err.Description, gstr_appli) : Me.Close() : End Try
    End Sub

    Private Sub sub_calcul()
        Try
            If dgv_detail.Rows.Count > 0 Then
                Dim int_col_total As Integer = dgv_detail.Columns("col_total").Index
                Dim str_sum_total As String = fnc.f_dgv_sum_column(dgv_detail, int_col_total)
                If IsNumeric(str_sum_total) = True Then
                    lbl_detail_total.Text = FormatNumber(str_sum_total, 2)
                Else
                    msg.sub_msg_000("jrmfnc / f_dgv_sum_column", str_sum_total, gstr_appli) : lbl_detail_total.Text = FormatNumber("0", 2) : Exit Sub
                End If
            Else
                lbl_detail_total.Text = FormatNumber("0", 2)
            End If
            ' txt_totalht mirrors the detail total with two decimals in the current culture, e.g.
            ' 1234.5 becomes "1,234.50" under en-US.
            If IsNumeric(lbl_detail_total.Text) = True Then
                txt_totalht.Text = FormatNumber(lbl_detail_total.Text, 2)
            Else
                txt_totalht.Text = FormatNumber("0", 2)
            End If
            ' The total in the currency issued, at the estimate's rate (as the invoices' modify form).
            If IsNumeric(h_lbl_rate.Text) = True Then txt_totalht_cur.Text = FormatNumber(CDec(txt_totalht.Text) * CDec(h_lbl_rate.Text), 2)
        Catch ex As Exception : msg.sub_msg_000("frm_estimates_mdf / sub_calcul", Err.Description, gstr_appli) : txt_totalht.Text = FormatNumber("0", 2) : End Try
    End Sub

#End Region

#Region "Composants"

    Private Sub frm_estimates_mdf_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        'pour eviter que les evenements soit effectif apres fermeture de la fenetre
        If Not Me.Modal Then Me.Dispose() ' sub_open_modal disposes it: Mono's modal loop breaks on a form disposed while closing

    End Sub

    Friend Overrides Sub frm_01_mod_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Load(sender, e)

        'cacher la fenetre avant de la charger
        Select Case frm_estimates.h_lbl_id_ord.Text
            Case "0"
            ' Any id_ord other than "0" blocks editing. The form moves off screen, the message
            ' shows the order number and the form closes.
            Case Else : Me.Left = -20000 : msg.sub_msg_331(frm_estimates.txt_order_nb.Text, gstr_appli) : txt_1.CausesValidation = False : Me.Close() : Exit Sub ' the form loads no further (as the orders' modify form); Mono (a host fault): its Close validates every box, and the number box, not yet filled, was refused
        End Select

        'charger cette valeur
        Me.ContextMenuStrip = cntm_mod
        ' Only cancel and validate remain in the context menu, and they run the same handlers as
        ' the buttons.
        cntm_mod_option.Visible = False
        cntm_mod_print.Visible = False
        cntm_mod_preview.Visible = False
        cntm_mod_close.Visible = False
        AddHandler cntm_mod_cancel.Click, AddressOf bt_cancel_Click
        AddHandler cntm_mod_validate.Click, AddressOf bt_validate_Click
        'charger cette valeur

        sub_fonts_estimates_mdf()
        sub_clr_estimates_mdf()
        sub_dsgn_estimates_mdf()
        sub_start()
        ' The global flag is cleared before closing so it does not carry over to the next form.
        If gstr_error = "error" Then gstr_error = "" : Me.Close() : Exit Sub

        ' gstr_pass_1 carries the estimate id. str_est_nb and str_id_est are taken after
        ' filtering, so they hold the estimate as loaded and are the values every later restore
        ' uses.
        sub_flt(gstr_pass_1)
        str_est_nb = txt_1.Text
        str_id_est = h_lbl_id.Text

        ' Normalises the date to the current culture's short format.
        If IsDate(txt_date.Text) = True Then txt_date.Text = CDate(txt_date.Text).ToShortDateString

    End Sub

    ''' <summary>
    ''' The designer starts the form at Opacity 0, and it only becomes visible here. Opacity is
    ''' clamped to 1, so 100 means fully opaque.
    ''' </summary>
    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)

        If IsNumeric(h_lbl_id_prs.Text) = True Then lst_profil.SelectedValue = CInt(h_lbl_id_prs.Text)
        ' CInt throws if frm_estimates.h_lbl_id_cust is not numeric.
        Me.lst_customers.SelectedValue = CInt(frm_estimates.h_lbl_id_cust.Text)

        'activer les composants de la fenetre
        lbl_title.Visible = True : lbl_subtitle.Visible = True : Me.Opacity = 100

    End Sub

    Private Sub frm_estimates_mdf_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        m_bnd.sub_dgv_list_key(dgv_detail, e, Sub() dgv_detail_MouseDown(dgv_detail, Nothing)) ' Mono (a host fault): as frm_orders_mdf
    End Sub
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Dim e As New KeyEventArgs(keyData) : frm_estimates_mdf_KeyDown(Me, e) ' Mono (a host fault): its grid takes Shift+Tab, and Up in edit, before KeyDown (m_bnd.sub_dgv_list_key)
        Return e.Handled OrElse MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub frm_estimates_mdf_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If dgv_detail.ContainsFocus = True AndAlso dgv_detail.CurrentCell IsNot Nothing Then ' Mono (a host fault): as frm_orders_add_KeyPress
            ' Indexes 3 and 4 are positions in the designer's column order of dgv_detail. Moving
            ' or inserting a column changes which cells get the separator swap. Under "EN" a typed
            ' comma becomes a dot; otherwise a dot becomes a comma.
            If dgv_detail.CurrentCell.ColumnIndex = 3 Or dgv_detail.CurrentCell.ColumnIndex = 4 Then
                Select Case gstr_lng
                    Case "EN" : If e.KeyChar = "," Then e.KeyChar = "."
                    Case Else : If e.KeyChar = "." Then e.KeyChar = ","
                End Select
            End If
        End If
    End Sub

    Private Sub lst_customers_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_customers.SelectedValueChanged
        ' While the list has no selection, the id is left as it was; so for a customer not registered (type n, in no list: Mono, a host fault, put the list on its first entry, stored as the customer).
        If IsNothing(Me.lst_customers.SelectedValue) = True Or h_est_cust_type.Text = "n" Then Exit Sub
        h_lbl_id_cust.Text = Me.lst_customers.SelectedValue.ToString
    End Sub

    Private Sub lst_customers_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_customers.SelectionChangeCommitted
        ' Without a numeric estimate id, h_lbl_id is reset to "0".
        If IsNumeric(str_id_est) = False Or str_id_est = String.Empty Then h_lbl_id.Text = "0" : Exit Sub
    End Sub

    Private Sub lst_customers_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_customers.TextChanged, lst_customers.SelectedValueChanged ' Mono's drop-down list raises no TextChanged on a choice

        If IsNothing(Me.lst_customers.SelectedValue) = True Or h_est_cust_type.Text = "n" Then Exit Sub ' a customer not registered keeps its name (as above)

        'si le composant est visible et que l'utilisateur le vide

        If h_est_cust_type.Text = "y" And Me.lst_customers.Text = "" Then

            ' Clearing the list resets the customer and contact ids to 0 and clears their names.
            h_lbl_id_cust.Text = "0"
            h_lbl_id_cont.Text = "0"

            h_est_cust.Text = ""
            h_est_cont.Text = ""

            Me.lst_customers.Visible = True
            Me.lst_customers.Select()

        Else

            h_est_cust.Text = Me.lst_customers.Text
            bt_validate.Enabled = True
        End If

    End Sub

    Private Sub lst_profil_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_profil.SelectedValueChanged
        ' No selection or a non-numeric value stores "0".
        If IsNumeric(lst_profil.SelectedValue) = True Then
            h_lbl_id_prs.Text = lst_profil.SelectedValue.ToString
        Else
            h_lbl_id_prs.Text = "0"
        End If
    End Sub

    Private Sub txt_contact_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_contact.Leave
        ' Validation is switched back on when leaving so Validated always runs.
        txt_contact.CausesValidation = True
    End Sub

    Private Sub txt_contact_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_contact.Validated
        'si le composant est vide on affecte un 0 à la valeur correspondante
        If Trim(txt_contact.Text) = "" Then h_est_cont.Text = "" : h_lbl_id_cont.Text = "0" : Exit Sub
        ' A non-empty contact updates only the name; h_lbl_id_cont keeps its id.
        h_est_cont.Text = Trim(txt_contact.Text)
    End Sub

    Friend Overrides Sub txt_1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.txt_1_Leave(sender, e)
        'si l'utilisateur quitte le champ alors on force sa validation quelles que soient les cas de figures
        txt_1.CausesValidation = True
    End Sub

    Friend Overrides Sub txt_1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MyBase.txt_1_Validated(sender, e)

        'la procedure suivante permet de verifier que le champ est bien rempli par des caracteres numeriques sans lettres
        'pour pouvoir l'utiliser, il suffit de créer une chaine intermediaire qui contient cette verification
        Try

            Dim int_est_nb As Integer = Nothing
            Dim str_est_nb_lgt As String = Nothing

            If Trim(txt_1.Text) = String.Empty Or IsNothing(txt_1.Text) Then msg.sub_msg_011(gstr_appli) : txt_1.Focus() : txt_1.Text = str_est_nb : Exit Sub
            If txt_1.Text.Length < 3 Then msg.sub_msg_013("3", gstr_appli) : txt_1.Focus() : txt_1.Text = str_est_nb : Exit Sub

            ' Only the last three characters must be digits: "ES-015" gives "015" and passes,
            ' while "AB12" gives "B12" and is refused. Every refusal restores the number loaded
            ' with the form.
            str_est_nb_lgt = txt_1.Text.Substring(txt_1.Text.Length - 3)

            ' Int32.TryParse accepts a sign, as in "-12", so a sign, slash or star among the last
            ' three characters is forced to fail.
            If str_est_nb_lgt.Contains("-") = True OrElse str_est_nb_lgt.Contains("+") = True OrElse str_est_nb_lgt.Contains("/") = True OrElse str_est_nb_lgt.Contains("*") = True Then str_est_nb_lgt = "AAA"
            If Int32.TryParse(str_est_nb_lgt, Globalization.NumberStyles.None, Globalization.CultureInfo.InvariantCulture, int_est_nb) = False Then msg.sub_msg_014(gstr_appli) : txt_1.Focus() : txt_1.Text = str_est_nb : Exit Sub

            'si la valeur est la même que lors de l'initialisation alors on ne fait rien'
            If Trim(txt_1.Text) = str_est_nb Then txt_date.Focus() : Exit Sub
            bnds_est_lst.Filter = ""

            Dim str_est_nb_trm As String = Trim(txt_1.Text)
            ' The filter is cleared first so Find searches every estimate, and it stays cleared
            ' afterwards. A match asks for confirmation, and No restores the old number.
            Dim int_trg_est_nb_trm As Integer = bnds_est_lst.Find("est_nb", str_est_nb_trm)
            If int_trg_est_nb_trm <> -1 Then
                Dim int_msg As Integer = msg.f_msg_016(gstr_appli)
                If int_msg = vbNo Then txt_1.Text = str_est_nb : txt_1.DataBindings("Text").WriteValue() : txt_date.Focus() : Exit Sub ' into the row too, where its binding had put the number refused (the box, left, is not validated again: the date box validated put it back, and it was stored)
                txt_date.Focus()
            End If
        Catch ex As Exception : msg.sub_msg_000("frm_estimates_mdf / txt_1_validated", Err.Description, gstr_appli) : txt_1.Text = str_est_nb : End Try
    End Sub

    Private Sub txt_date_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_date.Leave

        If Trim(txt_date.Text) = String.Empty Then Exit Sub

        Dim str_msg As String = fnc.f_date_check(txt_date)
        Select Case str_msg
            ' "ok" takes the year from the date. "exit" shows a message and falls back to the
            ' current year. Any other result is error text from f_date_check.
            Case "ok" : h_est_year.Text = CStr(Year(txt_date.Text))
            Case "exit" : msg.sub_msg_010(gstr_appli) : h_est_year.Text = CStr(Year(Now)) : Exit Sub
            Case Else : msg.sub_msg_000("jrmfnc / sub_date_check", str_msg, gstr_appli) : Exit Sub
        End Select
    End Sub

    Private Sub txt_due_date_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_due_date.Leave

        If Trim(txt_due_date.Text) = String.Empty Then Exit Sub
        ' Valid dates are rewritten in short format; anything else is kept trimmed, with no
        ' message.
        If IsDate(Trim(txt_due_date.Text)) = True Then Dim date_due_date As Date = CDate(Trim(txt_due_date.Text)) : txt_due_date.Text = date_due_date.ToShortDateString : Exit Sub
        txt_due_date.Text = Trim(txt_due_date.Text)
    End Sub

#End Region

#Region "Menu Contextuel"

    Private Sub bt_cur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cur.Click
        'verifier que le composant est bien rempli en numeric sinon correction'
        If IsNumeric(txt_totalht.Text) = False Then msg.sub_msg_015(gstr_appli) : Exit Sub
        ' The total, currency label, form name and h_lbl_rate are passed to frm_cur through the
        ' global pass slots.
        gstr_pass_1 = txt_totalht.Text
        gstr_pass_2 = lbl_cur.Text
        gstr_pass_3 = Me.Name
        gstr_pass_4 = h_lbl_rate.Text
        sub_open_modal(frm_cur)
    End Sub

    ''' <summary>
    ''' A grid of one row holds only the new-row placeholder, so nothing is deleted.
    ''' </summary>
    Private Sub bt_dlt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_dlt.Click

        'axiome 1 : la ligne sur laquelle on a cliqué disparait '
        'axiome 2 : la procedure ne fonctionne qu'à partir de la 2e ligne'
        If dgv_detail.Rows.Count = 1 Then Exit Sub

        'on initialise dabord une variable qui va compter le nombre de coche est marquee dans la grille
        Dim int_tot_est_sel_chk_box As Integer = 0
        For Each r As DataGridViewRow In dgv_detail.Rows
            ' TrueValue of col_est_sel is "1", so a checked cell converts to True (Mono, a host
            ' fault: its ticked cell holds True itself).
            If r.Cells("col_est_sel").Value = True Then int_tot_est_sel_chk_box += 1
        Next

        'si le nombre de coches est à 0 alors on sort du programme'
        If int_tot_est_sel_chk_box < 1 Then msg.sub_msg_012(gstr_appli) : Exit Sub

        'la fonction ci-dessous demande une confirmation de la part de l'utilisateur'
        'si la valeur retournée est 7 alors on decoche toutes les lignes'
        'si la valeur retournée n'est pas 7 alors on continue
        Dim int_msg As Integer = msg.f_msg_210(gstr_appli)
        ' On No, all boxes are unchecked and nothing is removed.
        If int_msg = vbNo Then
            'sortir toutes les coches est marquees des cases
            For Each r As DataGridViewRow In Me.dgv_detail.Rows
                r.Cells("col_est_sel").Value = 0
            Next
        Else
            Try
                ' The lines of checked rows are removed. The removal only affects tbl_dtl in memory;
                ' the database changes when bt_validate runs adpt_dtl.Update.
                m_bnd.sub_dgv_dlt_sel(dgv_detail, "col_est_sel")
                dgv_detail_DataBindingComplete1(Nothing, Nothing) ' the grid rebuilt shows its names again
            Catch ex As Exception : msg.sub_msg_000("frm_estimates_mdf / bt_dlt", Err.Description, gstr_appli) : End Try
            sub_calcul() ' the total without the lines deleted, as the orders' modify form recalculates
        End If
    End Sub

#End Region

#Region "Boutons"

    Private Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cancel.Click
        sub_cancel()
    End Sub

    Private Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_validate.Click

        ' Holds h_est_year, which is put into frm_estimates.lst_year after saving.
        Dim str_est_rate As String = h_est_year.Text

        'verifier si l'identifiant est vide
        If h_lbl_id.Text = "" Then h_lbl_id.Text = str_id_est

        'cacher la grille listing avant la modification pour empecher le comportement chaotique de la grille
        frm_estimates.lst_listing.Visible = False
        frm_estimates.lst_year.Visible = False

        Try

            'tout d'abord on sauvegarde dans la base
            Dim str_valid As String = f_est_mdf()
            ' On "error" both lists are shown again and the cancel button reloads both tables,
            ' dropping all edits.
            If str_valid = "error" Then frm_estimates.lst_listing.Visible = True : frm_estimates.lst_year.Visible = True : bt_cancel.PerformClick() : Exit Sub
            Dim drv As DataRowView = bnds_dtl.Current ' Mono (a host fault): the grid's new row entered (Tab or Return from a line's last cell) is a line; left untyped, every value after its ids 0, it is dropped (it was stored all 0), as in the add form
            If drv IsNot Nothing AndAlso drv.IsNew AndAlso m_bnd.f_drv_0(drv, 4) Then drv.CancelEdit()
            dgv_detail.AllowUserToAddRows = False ' Mono (a host fault): a grid rebuilt by the save moves its current cell onto its new row, which adds an empty line
            ' Update runs before Fill so the refill reads back what was just saved.
            bnds_dtl.EndEdit() : adpt_dtl.Update(ds.tbl_dtl) : adpt_dtl.Fill(ds.tbl_dtl)
            bnds_est.EndEdit() : sub_est_updt()

            'suppression de tous les enregistrements vides dans dtl entre parent et enfants
            Dim dt_tbl_dtl As tbl_dtlDataTable = adpt_dtl.GetData
            ' GetData returns a separate table. It is updated on its own, then ds.tbl_dtl is
            ' refilled so the grid drops the purged lines.
            For Each r As tbl_dtlRow In dt_tbl_dtl.Rows
                ' Lines whose order, estimate, category and both language ids are all 0 are
                ' deleted from the database. A DBNull in any of these columns makes the typed
                ' accessor throw, which lands in the Catch.
                If r.id_ord = 0 And r.id_est = 0 And r.id_cat = 0 And r.id_lng_s = 0 And r.id_lng_t = 0 Then r.Delete()
            Next
            bnds_dtl.EndEdit() : adpt_dtl.Update(dt_tbl_dtl) : adpt_dtl.Fill(ds.tbl_dtl)

            frm_estimates.lst_year.Text = str_est_rate
            ' CInt throws if str_id_est is empty, which goes to the Catch.
            frm_estimates.lst_listing.SelectedValue = CInt(str_id_est)
            frm_estimates.lst_listing_SelectedValueChanged(Nothing, Nothing) : frm_estimates.sub_flt() ' Mono (a host fault): the year list refilled by the save put the screen (and this form) on the year's first estimate, and the listing, left on this one, raised no change: the screen's id is the listing's, as in the add form
            frm_estimates.tbc_1.SelectTab(0)
            frm_estimates.lst_year.Visible = True
            frm_estimates.lst_listing.Visible = True

            txt_1.CausesValidation = False ' Mono (a host fault): its Close validates every box, and a number changed now exists (as the add form)
            Me.Close()
            frm_estimates.sub_calcul() ' Mono (a host fault): its Close validates every box into the estimate, which showed its total unformatted again (a middle one of the listing)

        Catch ex As Exception : msg.sub_msg_000("frm_estimates_mdf / bt_validate", Err.Description, gstr_appli) : sub_cancel()
        End Try

    End Sub

#End Region

#Region "Grille"

    ''' <summary>
    ''' The combo columns are unbound. After each binding the names of the stored ids in col_id_*
    ''' go into them so the saved choices show.
    ''' </summary>
    Private Sub dgv_detail_DataBindingComplete1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_detail.DataBindingComplete
        For Each r As DataGridViewRow In dgv_detail.Rows
            If r.IsNewRow Then Continue For ' Mono (a host fault): a value put into the grid's new row, entered by Tab from the line above, added a line (as in the add forms)
            If r.Cells("col_id_cat").Value >= 0 Then r.Cells("col_cat_lst").Value = fnc.f_dgv_cbx(r.Cells("col_cat_lst"), r.Cells("col_id_cat").Value)
            If r.Cells("col_id_lng_s").Value >= 0 Then r.Cells("col_lng_s_lst").Value = fnc.f_dgv_cbx(r.Cells("col_lng_s_lst"), r.Cells("col_id_lng_s").Value)
            If r.Cells("col_id_lng_t").Value >= 0 Then r.Cells("col_lng_t_lst").Value = fnc.f_dgv_cbx(r.Cells("col_lng_t_lst"), r.Cells("col_id_lng_t").Value)
        Next
    End Sub

    Private Sub dgv_detail_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_detail.CellEnter
        Select Case dgv_detail.Columns(dgv_detail.CurrentCell.ColumnIndex).Name
            Case "col_total", "col_id_dtl", "col_id_ord", "col_id_est", "col_id_cat", "col_id_lng_s", "col_id_lng_t"
                ' Keyboard entry never stops on the total or id columns: it moves onto the next line's first cell, past its tick (Mono, a host fault: m_bnd.sub_dgv_skip).
                m_bnd.sub_dgv_skip(dgv_detail, "col_cat_lst", Sub() dgv_detail_MouseDown(dgv_detail, Nothing))
            Case Else
        End Select
    End Sub

    Private Sub dgv_detail_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_detail.CellEndEdit
        If dgv_detail.CurrentRow.DataBoundItem Is Nothing Then Exit Sub ' Mono (a host fault): the grid ends the edit again once its list is refilled, on a row no longer bound

        Dim col_lng_s_lst As Integer = dgv_detail.Columns("col_lng_s_lst").Index
        Dim col_lng_t_lst As Integer = dgv_detail.Columns("col_lng_t_lst").Index

        ' Language combos write their id when the edit ends, and a cleared combo stores 0.
        ' Category ids are written in cbx_dtl_SelectionChangeCommitted and when the edit ends.
        If dgv_detail.CurrentCell.ColumnIndex = col_lng_s_lst Then
            If IsNothing(dgv_detail.CurrentRow.Cells("col_lng_s_lst").Value) = True Then dgv_detail.CurrentRow.Cells("col_id_lng_s").Value = 0 Else dgv_detail.CurrentRow.Cells("col_id_lng_s").Value = fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_lng_s_lst"))
        End If
        If dgv_detail.CurrentCell.ColumnIndex = col_lng_t_lst Then
            If IsNothing(dgv_detail.CurrentRow.Cells("col_lng_t_lst").Value) = True Then dgv_detail.CurrentRow.Cells("col_id_lng_t").Value = 0 Else dgv_detail.CurrentRow.Cells("col_id_lng_t").Value = fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_lng_t_lst"))
        End If
        If dgv_detail.CurrentCell.ColumnIndex = dgv_detail.Columns("col_cat_lst").Index AndAlso dgv_detail.CurrentRow.Cells("col_cat_lst").Value & "" <> "" Then dgv_detail.CurrentRow.Cells("col_id_cat").Value = fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_cat_lst")) ' Mono (a host fault): a pick by keyboard raises no SelectionChangeCommitted

        Dim int_col_rate As Integer = Me.dgv_detail.Columns("col_rate").Index
        Dim int_col_qty As Integer = Me.dgv_detail.Columns("col_qty").Index
        Dim int_col_total As Integer = Me.dgv_detail.Columns("col_total").Index

        Dim str_sum_row As String = "" : str_sum_row = fnc.f_dgv_sum_row(dgv_detail, int_col_rate, int_col_qty, int_col_total)

        ' f_dgv_sum_row returns "ok" or error text. On error the totals are not recalculated.
        Select Case str_sum_row
            Case "ok"
            Case Else : msg.sub_msg_000("jrmfnc / f_dgv_sum_row", str_sum_row, gstr_appli) : Exit Sub
        End Select

        sub_calcul()
        ' Mono (a host fault): a line typed into the new row, left by Tab or Return from its quantity, stayed pending with no new row below (Tab walked into the ids):
        ' it is ended as in the add forms (m_bnd.sub_dgv_add_end), and the names put again.
        m_bnd.sub_dgv_line_end(dgv_detail, int_col_qty, Sub() dgv_detail_DataBindingComplete1(Nothing, Nothing))

    End Sub

    ''' <summary>
    ''' The editing control is reused between cells, so the handler is removed before it is added to
    ''' keep a single subscription. A new row starts on the first item, and an empty cell selects
    ''' value 0.
    ''' </summary>
    Private Sub dgv_detail_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgv_detail.EditingControlShowing

        e.Control.ContextMenuStrip = cntm_mod
        If TypeOf e.Control Is TextBox Then e.Control.Text = sender.CurrentCell.Value & "" ' Mono (a host fault): it reads a cell left unchanged back from its shown text (1 000.00), as no number

        Select Case dgv_detail.Columns(dgv_detail.CurrentCell.ColumnIndex).Name
            Case "col_cat_lst"
                Dim cbx_col_cat_lst As ComboBox = CType(e.Control, ComboBox)
                RemoveHandler cbx_col_cat_lst.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                AddHandler cbx_col_cat_lst.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                If cbx_col_cat_lst.Items.Count > 0 Then
                    If dgv_detail.CurrentRow.IsNewRow = True Then cbx_col_cat_lst.SelectedIndex = 0 : Exit Sub
                    If dgv_detail.CurrentRow.Cells("col_cat_lst").Value Is Nothing Then cbx_col_cat_lst.SelectedValue = 0 : Exit Sub
                    cbx_col_cat_lst.SelectedValue = fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_cat_lst"))
                End If
            Case "col_lng_s_lst"
                Dim cbx_col_lng_s_lst As ComboBox = CType(e.Control, ComboBox)
                RemoveHandler cbx_col_lng_s_lst.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                AddHandler cbx_col_lng_s_lst.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                If cbx_col_lng_s_lst.Items.Count > 0 Then
                    If dgv_detail.CurrentRow.IsNewRow = True Then cbx_col_lng_s_lst.SelectedIndex = 0 : Exit Sub
                    If dgv_detail.CurrentRow.Cells("col_lng_s_lst").Value Is Nothing Then cbx_col_lng_s_lst.SelectedValue = 0 : Exit Sub
                    cbx_col_lng_s_lst.SelectedValue = fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_lng_s_lst"))
                End If
            Case "col_lng_t_lst"
                Dim cbx_col_lng_t_lst As ComboBox = CType(e.Control, ComboBox)
                RemoveHandler cbx_col_lng_t_lst.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                AddHandler cbx_col_lng_t_lst.SelectionChangeCommitted, AddressOf cbx_dtl_SelectionChangeCommitted
                If cbx_col_lng_t_lst.Items.Count > 0 Then
                    If dgv_detail.CurrentRow.IsNewRow = True Then cbx_col_lng_t_lst.SelectedIndex = 0 : Exit Sub
                    If dgv_detail.CurrentRow.Cells("col_lng_t_lst").Value Is Nothing Then cbx_col_lng_t_lst.SelectedValue = 0 : Exit Sub
                    cbx_col_lng_t_lst.SelectedValue = fnc.f_dgv_cbx(dgv_detail.CurrentRow.Cells("col_lng_t_lst"))
                End If
        End Select

    End Sub

    Private Sub dgv_detail_UserAddedRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_detail.UserAddedRow
        ' New lines get this estimate's id so they stay inside the id_est filter and are saved
        ' under it.
        dgv_detail.CurrentRow.Cells("col_id_est").Value = CInt(str_id_est)
    End Sub

    Private Sub dgv_detail_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgv_detail.MouseDown
        ' Mono (a host fault): a line typed into the new row is ended before a click moves off it (m_bnd.sub_dgv_end).
        ' Mono (a host fault): its new row entered (Tab or Return from a line's last cell) is a line; left untyped, it is dropped (it was stored all 0), as in the add form.
        ' A click on that line's own row moves no row: it is left to Mono, as in the add form (dropped at each click, an empty grid's new row clicked into opened no editor).
        Dim drv As DataRowView = bnds_dtl.Current
        If drv IsNot Nothing AndAlso drv.IsNew AndAlso (e Is Nothing OrElse dgv_detail.HitTest(e.X, e.Y).RowIndex <> bnds_dtl.Position) Then ' (no click: a key Up, m_bnd.sub_dgv_list_key)
            m_bnd.sub_dgv_end(dgv_detail)
            m_bnd.f_dgv_drop_0(dgv_detail, drv, 4)
            dgv_detail_DataBindingComplete1(Nothing, Nothing) ' the grid rebuilt shows its names again
        End If
        If e IsNot Nothing Then m_bnd.sub_dgv_first_cell(dgv_detail, e) : m_bnd.sub_dgv_click_cell(dgv_detail, e) ' a click on the new row edits the cell clicked
    End Sub

    Private Sub dgv_detail_DefaultValuesNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv_detail.DefaultValuesNeeded

        'si c'est la 1re ligne du datatable tbl_dtl alors on intergrer 1 sinon on ajoute un
        If ds.tbl_dtl.Rows.Count = 0 Then
            e.Row.Cells("col_id_dtl").Value = 1
            Exit Sub
        End If

        ' The next id is the largest id_dtl in the whole tbl_dtl plus one, not just this
        ' estimate's lines. With 41 as the maximum, the new line gets 42.
        Dim int_id_dtl_max As Integer = ds.tbl_dtl.Compute("Max(id_dtl)", Nothing)
        int_id_dtl_max += 1
        e.Row.Cells("col_id_dtl").Value = int_id_dtl_max

    End Sub

    Private Sub dgv_detail_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv_detail.DataError
        ' When bt_cancel has focus, a bad value is dropped so cancelling is not blocked. Otherwise
        ' e.Cancel keeps the cell in edit until it is corrected.
        If bt_cancel.Focused = True Then
            bnds_dtl.CancelEdit()
        Else
            msg.sub_msg_015(gstr_appli)
            e.Cancel = True
            If bnds_dtl.Current.IsNew Then m_bnd.sub_dgv_refused(dgv_detail, e, Sub() dgv_detail_MouseDown(dgv_detail, Nothing)) ' Mono (a host fault): as frm_estimates_add, on the line typed into the new row: ended all the same, it gave the message again and again, and the next number went into the first line (a stored line keeps its text in edit, to be typed over)
        End If
    End Sub

#End Region

#Region "Combobox"

    ''' <summary>
    ''' Writes the chosen value to the matching col_id_* cell as soon as the user commits, before
    ''' the cell leaves edit mode. With no selected item nothing is written.
    ''' </summary>
    Private Sub cbx_dtl_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs)

        'cette procedure permet de faire correspondre la valeur par defaut avec celle de la bdd'

        'on affecte une variable à l'index de la colonne dans laquelle seront inscrites les valeurs par defaut'
        Dim int_col_cat As Integer = dgv_detail.CurrentRow.Cells("col_cat_lst").ColumnIndex
        Dim int_col_lng_s As Integer = dgv_detail.CurrentRow.Cells("col_lng_s_lst").ColumnIndex
        Dim int_col_lng_t As Integer = dgv_detail.CurrentRow.Cells("col_lng_t_lst").ColumnIndex

        'on affecte une variable qui contient la selection de l'utilisateur'
        Dim cbx_dtl As ComboBox = CType(sender, ComboBox)
        Dim int_cur_cel As Integer = dgv_detail.CurrentCell.ColumnIndex
        If int_cur_cel = int_col_cat Then If Not cbx_dtl.SelectedItem Is Nothing Then dgv_detail.Item(dgv_detail.CurrentRow.Cells("col_id_cat").ColumnIndex, dgv_detail.CurrentCell.RowIndex).Value = cbx_dtl.SelectedValue : dgv_detail.CurrentRow.Cells("col_id_cat").Value = cbx_dtl.SelectedValue
        If int_cur_cel = int_col_lng_s Then If Not cbx_dtl.SelectedItem Is Nothing Then dgv_detail.Item(dgv_detail.CurrentRow.Cells("col_id_lng_s").ColumnIndex, dgv_detail.CurrentCell.RowIndex).Value = cbx_dtl.SelectedValue : dgv_detail.CurrentRow.Cells("col_id_lng_s").Value = cbx_dtl.SelectedValue
        If int_cur_cel = int_col_lng_t Then If Not cbx_dtl.SelectedItem Is Nothing Then dgv_detail.Item(dgv_detail.CurrentRow.Cells("col_id_lng_t").ColumnIndex, dgv_detail.CurrentCell.RowIndex).Value = cbx_dtl.SelectedValue : dgv_detail.CurrentRow.Cells("col_id_lng_t").Value = cbx_dtl.SelectedValue

    End Sub

#End Region

End Class
