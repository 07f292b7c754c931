''' <summary>
''' Edits one existing invoice chosen on frm_invoices. On load it narrows the invoice binding to
''' that invoice's id, copies ids and values from the parent form, limits the billing and delivery
''' address lists to the invoice's customer, and works out the totals. On validate it writes the row
''' through m_records and returns the parent form to the saved invoice. Hidden labels (h_lbl_*) hold
''' the ids that are written, and the list, checkbox and arrow handlers keep them in step with what
''' is shown. The load order matters: sub_start sets up the bindings, sub_dft_values then picks the
''' row, and sub_flt reads the ids that row puts on the labels.
''' </summary>
Public Class frm_invoices_mdf
    '° attributs
    Dim str_inv_nb As String = ""
    ''' <summary>
    ''' Id of the invoice being edited, read from the parent in sub_dft_values and again from
    ''' h_lbl_id after load; used to filter bnds_inv, to refill a blank h_lbl_id and to reselect the
    ''' invoice in the parent list.
    ''' </summary>
    Dim str_id_inv As String = ""

    Private Sub frm_invoices_mdf_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub


    '##############################################################################
    '##################################################################### LOAD/SHOWN

    Friend Overrides Sub frm_01_mod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Load(sender, e)

        '#################################################################################################################################### Cas où l'on veut modifier une proforma payée
        If frm_invoices.txt_paid.Text <> "" Then
            ' A paid date on the parent marks a paid invoice: after message 334 the number, date,
            ' texts, VAT, deposit, terms and currency controls are locked.
            msg.sub_msg_334(gstr_appli)

            txt_1.Enabled = False
            txt_date.Enabled = False
            txt_project.Enabled = False
            txt_refcust.Enabled = False
            txt_object.Enabled = False
            lst_vat.Enabled = False
            txt_deposit.Enabled = False
            lst_term.Enabled = False
            bt_cur.Enabled = False
        End If

        '°####################################################################################### Afficher ou cacher les contekntmenustrip
        Me.ContextMenuStrip = cntm_mod
        ' The options, print, preview and close entries are hidden; the cancel and validate
        ' entries are wired to the same handlers as the buttons, so both paths behave alike.
        cntm_mod_option.Visible = False
        cntm_mod_print.Visible = False
        cntm_mod_preview.Visible = False
        cntm_mod_close.Visible = False

        AddHandler cntm_mod_cancel.Click, AddressOf bt_cancel_Click
        AddHandler cntm_mod_validate.Click, AddressOf bt_validate_Click

        m_fonts.sub_fonts_invoices_mdf()
        m_colors.sub_clr_invoices_mdf()
        m_design.sub_dsgn_invoices_mdf()

        bnds_inv.Filter = "[id_inv] = '-1'" ' Mono (a host fault): focus moved while the boxes bind (lst_term, lst_profil) validates the txt_term emptied into the invoice the screen's year shows first
        ' If any setup step leaves gstr_error at "error", the form closes before any invoice row
        ' is read.
        sub_start()

        If gstr_error = "error" Then
            gstr_error = ""
            ' gstr_error is reset first so the flag is not left set for the next form.
            Me.Close()
            Exit Sub
        End If

        '####################################################################################  lecture des data requis dans les form parent

        sub_dft_values()

        ' The currency button is offered only while no paid date is shown (read once sub_dft_values
        ' has put the invoice's own row on the boxes).
        If txt_paid.Text = "" Or txt_paid.Text = String.Empty Then
            bt_cur.Visible = True
        Else
            bt_cur.Visible = False
        End If

        '###################################################################################### récupérer l'info des langues sélectionnées
        sub_flt()
        '#############################################################################################  chk_addr et id_addr et form addr (Visible/invisible)
        sub_chk_faddr()
        '############################################################################################################################# Mise en forme de l'ID de 4 caractères
        lbl_id.Text = h_lbl_id.Text.PadLeft(4, "0")
        ' lbl_id shows the id left-padded with zeros to four places (7 becomes 0007), while
        ' str_id_inv keeps the unpadded text that filters and CInt need.
        str_id_inv = h_lbl_id.Text
        '############################################################################################################################################### Setfocus
        If txt_paid.Text <> String.Empty Then
            ' Focus goes to the paid date when one exists, since the locked boxes above cannot
            ' take it.
            txt_paid.Select()
        Else
            txt_date.Select()
        End If

        '########################################################################################## Attribuer les ID (addr/faddr/terms/vat/cur) sur la proforma
        h_lbl_id_prs.Text = frm_invoices.h_lbl_id_prs.Text
        h_lbl_id_acc.Text = frm_invoices.h_lbl_id_acc.Text

        ' Selecting the ids from the parent raises the lists' SelectedValueChanged handlers when
        ' the value changes, which write the ids back to the hidden labels and may move focus to
        ' bt_validate.
        If IsNumeric(h_lbl_id_prs.Text) = True Then
            lst_profil.SelectedValue = CInt(h_lbl_id_prs.Text)
        End If

        If IsNumeric(h_lbl_id_acc.Text) = True Then
            lst_acount.SelectedValue = CInt(h_lbl_id_acc.Text)
        End If
        ' Dates are shown again in short date form, so a stored value with a time part is shown
        ' without it.
        If IsDate(txt_date.Text) = True Then
            txt_date.Text = CDate(txt_date.Text).ToShortDateString
        End If

        If IsDate(txt_paid.Text) = True Then
            txt_paid.Text = CDate(txt_paid.Text).ToShortDateString
        End If
        bnds_inv.Current.Row.BeginEdit() ' Mono (a host fault): a row not in edit puts its stored values back into every bound box at each value written into it (h_lbl_vat, f_inv_mdf)
    End Sub


    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The number is read here, after Load has put the row on the boxes, so str_inv_nb holds
        ' the saved number rather than an empty box.
        MyBase.frm_01_mod_Shown(sender, e)
        '###################################################################################### Récupérer le numéro de devis en cours
        str_inv_nb = txt_1.Text
        '###############################################################################################################################################
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        Me.Opacity = 100
    End Sub

#Region "frm_records sub_devis_mdf / sub_calcul "
    '##############################################################################################################################################
    '##############################################################################################################################################
    '###################################################################################################################### LISTES DEROULANTES
    '######################################### les liste déroulante sont gérées par SelectedValueChanged , call by validate rec dans module frm_records
    Private Sub lst_vat_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_vat.SelectedValueChanged
        ' A non-numeric rate stores "0" in h_lbl_vat; in both cases the totals are computed again
        ' with the rate now shown.
        If (IsNumeric(lst_vat.Text) = True) Then
            h_lbl_vat.Text = lst_vat.Text.ToString
            sub_calcul()
        Else
            h_lbl_vat.Text = "0"
            sub_calcul()
        End If
    End Sub

    ''' <summary>
    ''' A non-numeric SelectedValue (for example while the list is still binding) stores "0", so
    ''' h_lbl_id_prs always holds a number.
    ''' </summary>
    Private Sub lst_profil_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_profil.SelectedValueChanged
        '################################################## variables d'ajout de listview
        If (IsNumeric(lst_profil.SelectedValue) = True) Then
            h_lbl_id_prs.Text = lst_profil.SelectedValue.ToString
        Else
            h_lbl_id_prs.Text = "0"
        End If
        bt_validate.Focus()
    End Sub

    ''' <summary>
    ''' Same rule as the profile list: the account id goes to h_lbl_id_acc, or "0" when no numeric
    ''' id is selected.
    ''' </summary>
    Private Sub lst_acount_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_acount.SelectedValueChanged
        '################################################## variables d'ajout de listview
        '################################################## variables d'ajout de listview
        If (IsNumeric(lst_acount.SelectedValue) = True) Then
            h_lbl_id_acc.Text = lst_acount.SelectedValue.ToString
        Else
            h_lbl_id_acc.Text = "0"
        End If
        bt_validate.Focus()
    End Sub

    '####################################################################################################################### SELECTEDVALUECHANGED
    '########################################################## liste des termes de paiements
    Private Sub lst_term_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_term.SelectedValueChanged
        ' Id 0 means a free-text term: h_terms is emptied and focus moves to txt_term for typing.
        ' Any other id clears the typed text and uses the list's text; a non-numeric value changes
        ' nothing.
        If (IsNumeric(lst_term.SelectedValue) = True) Then

            h_lbl_id_terms.Text = lst_term.SelectedValue.ToString

            If lst_term.SelectedValue = 0 Then
                h_terms.Text = ""
                txt_term.Focus()
            Else
                txt_term.Text = ""
                h_terms.Text = lst_term.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' The list is set to 0 before h_terms is written, so the clearing done by
    ''' lst_term_SelectedValueChanged runs first and the typed text is what remains. A blank entry
    ''' leaves the list choice as it is.
    ''' </summary>
    Private Sub txt_term_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_term.Leave
        If Trim(txt_term.Text) <> "" Then
            lst_term.SelectedValue = 0
            h_terms.Text = txt_term.Text
        End If
    End Sub

    '###########################################################################################################################################################
    '#################################################################################################################################################### txt_1
    Friend Overrides Sub txt_1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.txt_1_Leave(sender, e)
        Me.txt_1.CausesValidation = True

    End Sub

    '##########################################################################################################################################################
    Friend Overrides Sub txt_1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Runs the checks in order: not blank, at least three characters, last three characters
        ' all digits, then a duplicate search only when the number differs from the saved one.
        ' Each rejection shows a message and restores str_inv_nb.
        MyBase.txt_1_Validated(sender, e)
        '#######  Récupérer le numéro de dernire facture.
        Try
            If Trim(Me.txt_1.Text) = String.Empty Then
                msg.sub_msg_011(gstr_appli)
                txt_1.Focus()
                txt_1.Text = str_inv_nb
                Exit Sub

            ElseIf txt_1.Text.Length < 3 Then     '############# le numéro comporte au moins 3 caractères (CDC 2013)
                msg.sub_msg_013("3", gstr_appli)
                txt_1.Focus()
                txt_1.Text = str_inv_nb
                Exit Sub
            Else
                ' Only the last three characters are tested: "F2024-001" gives "001" and passes,
                ' while "INV-12" gives "-12".
                Dim str_rslt As String = txt_1.Text.Substring(txt_1.Text.Length - 3)
                '############################################################ le numéro contient TOUS des caractères numérique
                Dim int_rslt As Integer
                ' Any sign or operator character among the last three is replaced by "AAA", which
                ' cannot parse, so "-12" is rejected with message 014.
                If str_rslt.Contains("-") _
                OrElse str_rslt.Contains("+") _
                OrElse str_rslt.Contains("/") _
                OrElse str_rslt.Contains("*") = True Then
                    str_rslt = "AAA"
                End If

                ' NumberStyles.None with the invariant culture accepts digits 0-9 only, with no
                ' sign, spaces or separators.
                If Int32.TryParse(str_rslt, Globalization.NumberStyles.None, Globalization.CultureInfo.InvariantCulture, int_rslt) = False Then
                    msg.sub_msg_014(gstr_appli)
                    txt_1.Focus()
                    txt_1.Text = str_inv_nb
                    Exit Sub
                Else
                    ' An unchanged number skips the duplicate search, because the saved invoice
                    ' would always match itself.
                    If Trim(txt_1.Text) = str_inv_nb Then
                        txt_date.Focus()
                        Exit Sub
                    Else

                        '################################################################## le nouveau numéro est différent de l'ancien : control de doublon
                        bnds_inv_lst.Filter = ""
                        ' The list filter is cleared so the search covers every invoice in
                        ' bnds_inv_lst; Find returns -1 when no row has this exact inv_nb.
                        Dim int_id As Integer
                        Dim str_flt_1 As String = Trim(txt_1.Text)
                        int_id = bnds_inv_lst.Find("inv_nb", str_flt_1)

                        If int_id <> -1 Then
                            Dim int_btn As Integer
                            int_btn = msg.f_msg_016(gstr_appli)
                            ' Answering No puts the saved number back; any other answer keeps the
                            ' duplicate number as typed.
                            If int_btn = MsgBoxResult.No Then
                                txt_1.Text = str_inv_nb
                                txt_date.Focus()
                            Else
                                txt_date.Focus()
                            End If

                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' On any exception the saved number is restored, so the box never keeps an unchecked
            ' value.
            msg.sub_msg_000("frm_invoices_mdf / txt_1_validated", Err.Description, gstr_appli)
            txt_1.Text = str_inv_nb
        End Try
    End Sub

    Private Sub txt_date_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_date.Leave
        Dim return_value As String
        ' f_date_check returns "ok", "exit" for a refused date, or an error text that is passed to
        ' message 000.
        return_value = fnc.f_date_check(txt_date)

        Select Case return_value
            Case "ok"
                If IsDate(txt_date.Text) Then h_lbl_year.Text = Year((txt_date.Text)) ' an empty date passes the check too
            Case "exit"
                ' On "exit" h_lbl_year keeps its previous value.
                msg.sub_msg_010(gstr_appli)
                Exit Sub
            Case Else
                msg.sub_msg_000("jrmfnc / sub_date_check", return_value, gstr_appli)
        End Select
    End Sub

    '##############################################################################################################################################
    Private Sub txt_paid_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_paid.Leave

        ' h_lbl_flt records whether a paid date is present: "y" for text in the box, "n" for
        ' blank.
        If Trim(txt_paid.Text) = String.Empty Then
            h_lbl_flt.Text = "n"
        Else
            h_lbl_flt.Text = "y"
        End If

        ' A blank paid date needs no check and brings the currency button back.
        If Trim(txt_paid.Text) = String.Empty Then
            bt_cur.Visible = True
        Else
            Dim return_value As String
            return_value = fnc.f_date_check(txt_paid)
            Select Case return_value
                Case "ok"
                Case "exit"
                    h_lbl_flt.Text = "n" ' the date refused is emptied: no paid date, so not paid
                    msg.sub_msg_010(gstr_appli)
                    Exit Sub
                Case Else
                    msg.sub_msg_000("jrmfnc / sub_date_check", return_value, gstr_appli)
                    Exit Sub
            End Select
            ' The box is tested again after f_date_check, which receives the control itself, so
            ' the button follows what the check leaves in it.
            If Trim(txt_paid.Text) = String.Empty Then
                bt_cur.Visible = True
            Else
                bt_cur.Visible = False
            End If
        End If
    End Sub

    '############################################################################################################################################################
    Private Sub txt_deposit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_deposit.KeyPress
        ' The key pressed is turned into the decimal separator of the interface language: in
        ' English "12,5" is typed as "12.5", otherwise "12.5" becomes "12,5".
        If gstr_lng = "EN" Then
            If e.KeyChar = "," Then
                e.KeyChar = "."
            End If
        Else
            If e.KeyChar = "." Then
                e.KeyChar = ","
            End If
        End If

    End Sub

    Private Sub txt_deposit_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_deposit.Leave
        Me.txt_deposit.CausesValidation = True
    End Sub


    Private Sub txt_deposit_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_deposit.Validated

        Try

            ' Non-numeric text is left as typed and the totals are not computed again.
            If IsNumeric(txt_deposit.Text) = True Then

                ' The amount is reformatted with two decimals and group separators of the current
                ' culture, e.g. 1234.5 shows as "1,234.50" under an English culture.
                txt_deposit.Text = CDbl(txt_deposit.Text).ToString("N2")

                sub_calcul()
            End If
        Catch ex As Exception
            msg.sub_msg_000("frm_invoices_mdf / txt_deposit_validated", Err.Description, gstr_appli)
            txt_deposit.Focus()
        End Try
    End Sub


#End Region


#Region "Cocnerne l'adresse de livraison"
    ''' <summary>
    ''' After the saved delivery id is set, sub_chk_faddr shows or hides the delivery panel and
    ''' arrows to match the box.
    ''' </summary>
    Private Sub chk_faddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_faddr.Click
        '######################################################################## CHK_FADDR
        '############################################################  Variables d'ajout de listview
        Dim bol_chk_addr As Boolean = True
        ' Case bol_chk_addr is simply True. Unchecking clears the saved delivery id; checking copies
        ' the current delivery id.
        Select Case chk_faddr.Checked
            Case False
                h_lbl_id_faddr.Text = "0"
                Exit Select

            Case bol_chk_addr
                h_lbl_id_faddr.Text = h_id_faddr.Text
                Exit Select
        End Select
        '#############################################################################################################################@
        sub_chk_faddr()
    End Sub

    '################# BOUTONS DE NAVIGATION ################################# parent : sub_open bind_cust
    'addr = facturation
    Private Sub pct_addr_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_addr_left.Click
        ' Moving to the previous or next address changes h_id_addr through its binding; that id is
        ' copied to h_lbl_id_addr, or "0" when it is not numeric. At the first or last row the
        ' move does nothing and the id stays the same.
        bnds_addr.MovePrevious()
        If IsNumeric(h_id_addr.Text) = True Then
            h_lbl_id_addr.Text = h_id_addr.Text
        Else
            h_lbl_id_addr.Text = "0"
        End If
        lbl_addr_nb.Text = fnc.f_position(bnds_addr)
    End Sub

    Private Sub pct_addr_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_addr_right.Click
        bnds_addr.MoveNext()
        If IsNumeric(h_id_addr.Text) = True Then
            h_lbl_id_addr.Text = h_id_addr.Text
        Else
            h_lbl_id_addr.Text = "0"
        End If
        lbl_addr_nb.Text = fnc.f_position(bnds_addr)
    End Sub

    'faddr = livraison
    Private Sub pct_faddr_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_faddr_left.Click
        ' Same as the billing arrows, for the delivery address and h_lbl_id_faddr.
        bnds_faddr.MovePrevious()
        If IsNumeric(h_id_faddr.Text) = True Then
            h_lbl_id_faddr.Text = h_id_faddr.Text
        Else
            h_lbl_id_faddr.Text = "0"
        End If
        lbl_faddr_nb.Text = fnc.f_position(bnds_faddr)
    End Sub

    Private Sub pct_faddr_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_faddr_right.Click
        bnds_faddr.MoveNext()
        If IsNumeric(h_id_faddr.Text) = True Then
            h_lbl_id_faddr.Text = h_id_faddr.Text
        Else
            h_lbl_id_faddr.Text = "0"
        End If
        lbl_faddr_nb.Text = fnc.f_position(bnds_faddr)
    End Sub
#End Region

#Region "Change devise"
    Private Sub bt_cur_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_cur.Click
        ' Conversion needs a numeric total excl. VAT; otherwise message 015 is shown and frm_cur
        ' is not opened.
        If IsNumeric(txt_totalht.Text) = False Then
            msg.sub_msg_015(gstr_appli)
        Else
            '###############################################################################################################
            gstr_pass_1 = txt_totalht.Text
            ' The total, currency label, this form's name and the current rate reach frm_cur
            ' through the global gstr_pass_1 to gstr_pass_4 values, which must be set before the
            ' modal opens.
            gstr_pass_2 = lbl_cur.Text
            gstr_pass_3 = Me.Name

            gstr_pass_4 = h_lbl_rate.Text
            m_functions.sub_open_modal(frm_cur)
        End If
    End Sub
#End Region

#Region "Validate et cancel"
    Private Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cancel.Click
        sub_cancel()
    End Sub
    '############################################################################################################################################ validate
    '###################################################################
    Private Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_validate.Click
        '########################################################################################################### set_focus
        Dim str_set As String = ""
        ' The year is read before saving so the parent can reselect it after the update.
        Dim str_year As String = h_lbl_year.Text
        ' A blank h_lbl_id is refilled from str_id_inv so f_inv_mdf works on this invoice's id.
        If h_lbl_id.Text = "" Then
            h_lbl_id.Text = str_id_inv
        End If
        ' The parent's list and year selectors are hidden while the record is written and shown
        ' again once it has been saved or rejected.
        frm_invoices.lst_listing.Visible = False
        frm_invoices.lst_year.Visible = False
        str_set = m_records.f_inv_mdf()
        ' An "error" result from f_inv_mdf cancels through bt_cancel, which reloads the table and
        ' replays the defaults.
        If str_set = "error" Then
            frm_invoices.lst_listing.Visible = True
            frm_invoices.lst_year.Visible = True
            bt_cancel.PerformClick()
        Else
            Try

                ' EndEdit commits the row opened by BeginEdit in Load before sub_inv_updt runs.
                bnds_inv.EndEdit()
                m_records.sub_inv_updt()

                ' Setting the year first and then selecting the invoice id brings the parent back
                ' to the invoice just saved, on its first tab.
                frm_invoices.lst_year.Text = str_year
                frm_invoices.lst_listing.SelectedValue = CInt(str_id_inv)
                frm_invoices.tbc_1.SelectTab(0)
                frm_invoices.lst_year.Visible = True
                frm_invoices.lst_listing.Visible = True
                bnds_inv.Filter = "[id_inv] = '" + str_id_inv + "'" ' Mono (a host fault): Close validates every box into the row it shows, here the year's first
                Me.Close()

            Catch ex As Exception
                msg.sub_msg_000("frm_invoices_mdf / bt_validate", Err.Description, gstr_appli)
                sub_cancel()
            End Try
        End If
    End Sub

#End Region

#Region "dgv_detail DataError"
    Private Sub dgv_detail_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgv_detail.DataBindingComplete


        For Each row As DataGridViewRow In dgv_detail.Rows
            ' The combo cells show the names of the ids in the hidden id columns after each
            ' binding. Negative ids leave the combo unset.
            If row.Cells("col_id_cat").Value >= 0 Then
                ' f_dgv_cbx receives the combo cell and the id and returns the value the cell
                ' shows; the source and target language columns follow the same rule.
                row.Cells("col_cat_lst").Value = fnc.f_dgv_cbx(row.Cells("col_cat_lst"), row.Cells("col_id_cat").Value)
            End If


            If row.Cells("col_id_lng_s").Value >= 0 Then

                row.Cells("col_lng_s_lst").Value = fnc.f_dgv_cbx(row.Cells("col_lng_s_lst"), row.Cells("col_id_lng_s").Value)
            End If

            If row.Cells("col_id_lng_t").Value >= 0 Then

                row.Cells("col_lng_t_lst").Value = fnc.f_dgv_cbx(row.Cells("col_lng_t_lst"), row.Cells("col_id_lng_t").Value)
            End If
        Next
    End Sub


    Private Sub dgv_detail_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv_detail.DataError
        ' Handling DataError replaces the grid's default error dialog with a simple message, with
        ' empty text when no exception is attached.
        MsgBox("DataError : " & If(e.Exception IsNot Nothing, e.Exception.Message, ""))
    End Sub
#End Region

#Region " SUBS"

#Region "sub_start"
    ''' <summary>
    ''' The setup steps run in order: context menu, form defaults, texts in the current language,
    ''' text lengths, zeroed amount boxes, and finally the bindings.
    ''' </summary>
    Private Sub sub_start()
        '############################################################################################################################### contextmenustrip
        fnc.sub_start_contextmenu(Me, cntm_mod)
        '############################################################################################################################### Initialisation des formulaire 
        fnc.sub_start_frm(Me)
        '############################################################################################################################### Initialisation des labels
        m_lng.sub_txt_invoices_mdf()
        '############################################################################################################################### maxlength textbox
        m_maxlgt.sub_maxlgt_inv_mdf()

        '############################################################################################################################### Initialisation des textbox des €
        Dim dec_cur As Decimal = 0
        ' Every amount box starts at zero in "N2" form. The rate also starts at 0.00, which is
        ' numeric, so sub_calcul would multiply the converted amounts by 0 until another rate is
        ' placed.
        h_lbl_rate.Text = dec_cur.ToString("N2")
        txt_totalht.Text = dec_cur.ToString("N2")
        txt_vat.Text = dec_cur.ToString("N2")
        txt_deposit.Text = dec_cur.ToString("N2")
        txt_totalttc.Text = dec_cur.ToString("N2")
        txt_totalht_cur.Text = dec_cur.ToString("N2")
        txt_vat_cur.Text = dec_cur.ToString("N2")
        txt_deposit_cur.Text = dec_cur.ToString("N2")
        txt_totalttc_cur.Text = dec_cur.ToString("N2")
        '####################################################################################################################### Initialisation des bnds
        m_bnd.sub_bnd_inv_mdf()

    End Sub
#End Region

#Region "sub_dft_values"
    ''' <summary>
    ''' Used at load and on cancel: it filters bnds_inv to the parent's invoice (id 42 gives
    ''' "[id_inv] = '42'") and sets the delivery box, VAT rate and terms from that row and the
    ''' parent.
    ''' </summary>
    Private Sub sub_dft_values()
        Try
            str_id_inv = frm_invoices.h_lbl_id.Text
            ' The implicit conversion throws if the parent's customer id is not numeric, which
            ' sends control to the message below and skips the remaining defaults.
            Dim int_rslt_cust As Integer = frm_invoices.h_lbl_id_cust.Text

            '############################################################## optimisation des critères de selection pour la bnd
            bnds_inv.Filter = "[id_inv] = '" + str_id_inv + "'"

            '################################################################# set values : CHK_FADDR
            If h_lbl_id_faddr.Text = "0" Or h_lbl_id_faddr.Text = "" Then
                ' Setting Checked in code does not raise chk_faddr_Click, so the panel state is
                ' applied later by sub_chk_faddr.
                chk_faddr.Checked = False
            Else
                chk_faddr.Checked = True
            End If

            ' The VAT list shows the rate stored on the row, which lst_vat_SelectedValueChanged
            ' and sub_calcul then read.
            lst_vat.Text = h_lbl_vat.Text
            '#################################################################
            lst_term.SelectedValue = CInt(frm_invoices.h_lbl_id_terms.Text)
            ' A term id above 0 means a term from the list, so any typed term is cleared; id 0
            ' keeps the typed text.
            If lst_term.SelectedValue > 0 Then
                txt_term.Text = ""
            End If

        Catch ex As Exception
            msg.sub_msg_000("frm_invoices_mdf / sub_dft_values", Err.Description, gstr_appli)
        End Try
    End Sub
#End Region

#Region "sub_flt / Sub_cancel"
    ''' <summary>
    ''' Limits the billing, delivery and contact lists to the invoice's customer, sorts the
    ''' addresses by descending id, moves each list to the saved address and then computes the
    ''' totals.
    ''' </summary>
    Private Sub sub_flt()
        '####################################################################################################################### ADDR / FADDR
        Try
            '############################################## contrôle la validité des ID : Si Null alors = 0

            '############ Il n'y a pas de problème de num(ro de facture donc il se peut que les id_addr ou faddr ne soient pas identifiés (lors de la création des proforma, voir proc_create schedule,
            If IsNumeric(h_lbl_id_cust.Text) = False Then
                ' Non-numeric ids become "0"; CStr(CInt()) writes the customer id without leading
                ' zeros, so "007" filters as '7', and "0" gives a filter on customer 0.
                h_lbl_id_cust.Text = "0"
            End If

            If IsNumeric(h_lbl_id_addr.Text) = False Then
                h_lbl_id_addr.Text = "0"
            End If
            If IsNumeric(h_lbl_id_faddr.Text) = False Then
                h_lbl_id_faddr.Text = "0"
            End If

            '########################     pour listing ROLODEX filtré sur un client  ######################################### id_cust.text
            bnds_addr.Filter = "[id_cust] = '" + CStr(CInt(h_lbl_id_cust.Text)) + "'"
            bnds_faddr.Filter = "[id_cust] = '" + CStr(CInt(h_lbl_id_cust.Text)) + "'"
            bnds_cont_listing.Filter = "[id_cust] = '" + CStr(CInt(h_lbl_id_cust.Text)) + "'"
            '########################     tri sur les champs (descendant / ascendant)  #######################################
            bnds_addr.Sort = "id_addr DESC"
            ' Highest ids come first, so the first row of each list is its newest address.
            bnds_faddr.Sort = "id_faddr DESC"
            '########################     POSITION    #######################################
            If IsNumeric(h_id_addr.Text) = False Then
                h_id_addr.Text = h_lbl_id_addr.Text
            End If
            ' When the bound id box is not numeric (for example with an empty list) it takes the
            ' saved id, so the arrows and sub_chk_faddr have a number to copy.
            If IsNumeric(h_id_faddr.Text) = False Then
                h_id_faddr.Text = h_lbl_id_faddr.Text
            End If

            ' Each list is moved to the row holding the saved id; Find returns -1 when that id is
            ' not among the customer's addresses.
            bnds_addr.Position = bnds_addr.Find("id_addr", CInt(h_lbl_id_addr.Text))
            bnds_faddr.Position = bnds_faddr.Find("id_faddr", CInt(h_lbl_id_faddr.Text))

            ' f_position gives the position text shown beside the arrows.
            lbl_addr_nb.Text = fnc.f_position(bnds_addr)
            lbl_faddr_nb.Text = fnc.f_position(bnds_faddr)

            '############################################################ récupère la resultante 
            sub_calcul()
            '############################################################ args des controles 
            lbl_subtitle.Text = txt_1.Text

        Catch ex As Exception
            msg.sub_msg_000("frm_invoices_mdf / sub_flt", Err.Description, gstr_appli)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the edits: the open row edit is discarded, tbl_inv is refilled from the adapter, then
    ''' defaults, filters and the delivery state are applied again in load order.
    ''' </summary>
    Private Sub sub_cancel()
        Try

            ' CancelEdit puts the stored values back before the refill, so unsaved edits in the
            ' bound boxes are not kept.
            bnds_inv.CancelEdit()
            adpt_inv.Fill(ds.tbl_inv)
            sub_dft_values()
            sub_flt()
            sub_chk_faddr()
            txt_date.Focus()
        Catch ex As Exception
            msg.sub_msg_000("frm_invoices_mdf / sub_cancel", Err.Description, gstr_appli)
        Finally

        End Try
    End Sub

#End Region

#Region "sub_calcul"
    ''' <summary>
    ''' Computes VAT and the total incl. VAT, then the same four amounts multiplied by the rate.
    ''' Example: rate 20, total 1000, deposit 100, rate factor 1.1 gives VAT 200.00, total 1100.00,
    ''' then 1100.00, 220.00, 110.00 and 1210.00.
    ''' </summary>
    Private Sub sub_calcul()
        Dim dec_vat As Decimal = 0
        Dim dec_cur As Decimal = 1
        Dim dec_total_ht As Decimal = 0
        Dim dec_vat_lst As Decimal = 0
        Dim dec_deposit As Decimal = 0
        Dim dec_total_ttc As Decimal = 0

        ' Non-numeric input counts as 0 for the VAT rate, total and deposit, and as 1 for the
        ' currency rate.
        If IsNumeric(lst_vat.Text) = True Then
            dec_vat_lst = CDec(lst_vat.Text)
        End If

        If IsNumeric(txt_totalht.Text) = True Then
            dec_total_ht = CDec(txt_totalht.Text)
        End If

        If IsNumeric(txt_deposit.Text) = True Then
            dec_deposit = CDec(txt_deposit.Text)
        End If

        If IsNumeric(h_lbl_rate.Text) = True Then
            dec_cur = CDec(h_lbl_rate.Text)
        End If

        Try
            '########################################### calcul du vat 
            dec_vat = dec_vat_lst * dec_total_ht / 100
            ' VAT is rounded to two decimals by its text, and the later sums read that text back,
            ' so they use the shown figure: 5.5% of 10.01 is 0.55055, shown and reused as 0.55.
            txt_vat.Text = dec_vat.ToString("N2")

            '########################################### calcul du total_ttc
            dec_total_ttc = dec_total_ht + CDec(txt_vat.Text) - dec_deposit
            ' The deposit is subtracted from the total incl. VAT, so the box shows the amount
            ' still due.
            txt_totalttc.Text = dec_total_ttc.ToString("N2")

            '########################################### display_monetary => Crée un string
            dec_total_ht = dec_total_ht * dec_cur
            ' The converted amounts reuse the shown VAT and total rather than the unrounded
            ' values, so they match the boxes above them.
            txt_totalht_cur.Text = dec_total_ht.ToString("N2")

            dec_vat = CDec(txt_vat.Text) * dec_cur
            txt_vat_cur.Text = dec_vat.ToString("N2")

            dec_deposit = dec_deposit * dec_cur
            txt_deposit_cur.Text = dec_deposit.ToString("N2")

            dec_total_ttc = CDec(txt_totalttc.Text) * dec_cur
            txt_totalttc_cur.Text = dec_total_ttc.ToString("N2")
            dec_total_ttc = 0

        Catch ex As Exception
            ' A failure shows a message and cancels, which reloads the invoice.
            msg.sub_msg_000("frm_invoices_mdf / sub_calcul", Err.Description, gstr_appli)
            bt_cancel.PerformClick()
        End Try
    End Sub
#End Region

#Region "sub_chk_faddr"
    ''' <summary>
    ''' Shows the delivery controls only when the customer has at least one delivery address and the
    ''' box is checked; in every other case h_lbl_id_faddr is set to "0", so no delivery address is
    ''' kept.
    ''' </summary>
    Private Sub sub_chk_faddr()
        '############################################################################# Cacher / montrer Faddr
        Dim int_rslt As Integer = CInt(bnds_faddr.Count)

        ' With no delivery address the box is unchecked and disabled, and both ids are zeroed so
        ' the arrows cannot bring back a stale id.
        If int_rslt < 1 Then
            chk_faddr.Checked = False
            chk_faddr.Enabled = False
            pnl_faddr.Visible = False
            h_lbl_id_faddr.Text = "0"
            h_id_faddr.Text = "0"

        ElseIf int_rslt >= 1 Then
            chk_faddr.Enabled = True
            ' Unchecked hides the panel, arrows and position and zeroes the saved id; checked
            ' shows them and saves the id of the current delivery row.
            If chk_faddr.Checked = False Then
                pnl_faddr.Visible = False
                pct_faddr_left.Visible = False
                pct_faddr_right.Visible = False
                lbl_faddr_nb.Visible = False
                h_lbl_id_faddr.Text = "0"

            Else
                pnl_faddr.Visible = True
                pct_faddr_left.Visible = True
                pct_faddr_right.Visible = True
                lbl_faddr_nb.Visible = True
                h_lbl_id_faddr.Text = h_id_faddr.Text

            End If
        End If

    End Sub
#End Region

#End Region

End Class
