' Lets the user view and change six application defaults: a legal entity (shown as two lists,
' company number and VAT number), a VAT rate, a VAT exception, payment terms, a profile and an
' account, all kept in My.Settings. On load, the saved ids are copied into the i_ fields and the
' seven lists are filled from data tables, each with a blank entry, then set to the saved ids. The
' form opens read-only. Modify unlocks the lists. Validate writes the choices to settings, saves
' them and refreshes the i_ fields. Cancel puts the lists back to the i_ values.
Imports Bralenix.m_varsys
Public Class frm_ut_appli_cfg
    ''' <summary>
    ''' Settings read at load and refreshed after each save. Cancel puts the lists back to these.
    ''' </summary>
    Dim i_corpnb, i_vat, i_vat_ex, i_term, i_profil, i_acc As Integer

    ''' <summary>
    ''' sub_start runs before sub_dft_values, so the i_ fields hold the saved ids before the lists
    ''' are bound and set to those same ids.
    ''' </summary>
    Friend Overrides Sub frm_01_cfg_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_cfg_Load(sender, e)
        m_fonts.sub_fonts_ut_appli_cfg()
        m_colors.sub_clr_ut_appli_cfg()
        m_design.sub_dsgn_ut_appli_cfg()
        sub_start()
        sub_dft_values()
    End Sub

    ''' <summary>
    ''' Every Shown puts the form into read-only mode, whatever state the base form left the buttons
    ''' in.
    ''' </summary>
    Friend Overrides Sub frm_01_cfg_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_cfg_Shown(sender, e)
        sub_bt(False)
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        Me.Opacity = 100
    End Sub

    ''' <summary>
    ''' The company and VAT number lists show two columns of the same entity rows, so each mirrors
    ''' the other's selected id. The IsNumeric check skips values that are not ids, such as a null
    ''' while binding.
    ''' </summary>
    Private Sub lst_corpnb_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_corpnb.SelectedValueChanged
        If IsNumeric(lst_corpnb.SelectedValue) = True Then
            lst_vatnb.SelectedValue = lst_corpnb.SelectedValue
        End If
    End Sub

    Private Sub lst_vatnb_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_vatnb.SelectedValueChanged
        If IsNumeric(lst_vatnb.SelectedValue) = True Then
            lst_corpnb.SelectedValue = lst_vatnb.SelectedValue
        End If
    End Sub

    Private Sub lst_vat_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_vat.SelectedValueChanged

    End Sub

    Private Sub lst_vat_ex_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_vat_ex.SelectedValueChanged

    End Sub

    Private Sub lst_term_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_term.SelectedValueChanged

    End Sub

    Private Sub lst_profil_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_profil.SelectedValueChanged

    End Sub

    Private Sub lst_acount_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_acount.SelectedValueChanged

    End Sub

    Friend Overrides Sub pct_help_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.pct_help_Click(sender, e)
        ' Sets the shared pass value before the help form opens modally.
        gstr_pass_1 = "2"
        m_functions.sub_open_modal(frm_hlp)
    End Sub

    Friend Overrides Sub bt_modify_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_modify_Click(sender, e)
        ' Switches to edit mode: only Cancel and Validate stay visible and every list is enabled.
        sub_bt(True)
    End Sub

    Friend Overrides Sub bt_cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.bt_cancel_Click(sender, e)
        With Me
            .lst_corpnb.SelectedValue = i_corpnb
            ' The VAT number list uses i_corpnb because both lists hold the same entity id.
            .lst_vatnb.SelectedValue = i_corpnb
            .lst_vat.SelectedValue = i_vat
            .lst_vat_ex.SelectedValue = i_vat_ex
            .lst_term.SelectedValue = i_term
            .lst_profil.SelectedValue = i_profil
            .lst_acount.SelectedValue = i_acc
        End With
        sub_bt(False)
    End Sub

    Friend Overrides Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_validate_Click(sender, e)
        Try
            ' A list whose text is empty has the blank row selected, and that case is stored as 0.
            ' Otherwise the selected row's id is stored. For example, picking the VAT row whose
            ' id_vat is 3 stores 3. The entity id is always read from lst_corpnb, because the two
            ' number lists are kept on the same row.
            If lst_corpnb.Text = "" And lst_vatnb.Text = "" Then
                My.Settings.st_appli_leg = 0
            End If
            If lst_corpnb.Text <> "" Or lst_vatnb.Text <> "" Then
                My.Settings.st_appli_leg = CInt(lst_corpnb.SelectedValue)
            End If
            If lst_vat.Text = "" Then
                My.Settings.st_vat = 0
            End If
            If lst_vat.Text <> "" Then
                My.Settings.st_vat = CInt(lst_vat.SelectedValue)
            End If
            If lst_vat_ex.Text = "" Then
                My.Settings.st_vat_ex = 0
            End If
            If lst_vat_ex.Text <> "" Then
                My.Settings.st_vat_ex = CInt(lst_vat_ex.SelectedValue)
            End If
            If lst_term.Text = "" Then
                My.Settings.st_term = 0
            End If
            If lst_term.Text <> "" Then
                My.Settings.st_term = CInt(lst_term.SelectedValue)
            End If
            If lst_profil.Text = "" Then
                My.Settings.st_prs = 0
            End If
            If lst_profil.Text <> "" Then
                My.Settings.st_prs = CInt(lst_profil.SelectedValue)
            End If
            If lst_acount.Text = "" Then
                My.Settings.st_acc = 0
            End If
            If lst_acount.Text <> "" Then
                My.Settings.st_acc = CInt(lst_acount.SelectedValue)
            End If
            ' Once saved, the settings become the new snapshot, so a later Cancel returns to these
            ' values and not to the ones read at load.
            My.Settings.Save()
            i_corpnb = My.Settings.st_appli_leg
            i_vat = My.Settings.st_vat
            i_vat_ex = My.Settings.st_vat_ex
            i_term = My.Settings.st_term
            i_profil = My.Settings.st_prs
            i_acc = My.Settings.st_acc
            sub_bt(False)
        Catch ex As Exception
            ' After reporting the error, clicking Cancel puts the lists back to the last snapshot
            ' and returns to read-only mode.
            msg.sub_msg_000("frm_ut_appli_cfg / bt_validate", Err.Description, gstr_appli)
            bt_cancel.PerformClick()
        End Try
    End Sub

    ''' <summary>
    ''' Sets up the context menu and the form, loads the form's texts and copies the saved setting
    ''' ids into the i_ fields that Cancel restores from.
    ''' </summary>
    Private Sub sub_start()
        fnc.sub_start_contextmenu(Me, cntm_cfg)
        fnc.sub_start_frm(Me)
        m_lng.sub_txt_ut_appli_cfg()
        lbl_counter.Text = ""
        i_corpnb = My.Settings.st_appli_leg
        i_vat = My.Settings.st_vat
        i_vat_ex = My.Settings.st_vat_ex
        i_term = My.Settings.st_term
        i_profil = My.Settings.st_prs
        i_acc = My.Settings.st_acc
    End Sub

    ''' <summary>
    ''' Builds a data table and a BindingSource for each list, fills each table through its adapter
    ''' and appends one blank row. Then it binds the lists and selects the saved ids. If anything
    ''' throws, the error is shown and the lists may stay unbound or partly filled.
    ''' </summary>
    Private Sub sub_dft_values()
        Try
            Dim bs_appli_leg As New BindingSource
            Dim bs_vat As New BindingSource
            Dim bs_vat_ex As New BindingSource
            Dim bs_term As New BindingSource
            Dim bs_prs As New BindingSource
            Dim bs_acc As New BindingSource
            Dim tbl_appli_leg As New ds_frm.tbl_appli_legDataTable
            Dim tbl_vat As New ds_frm.tbl_vatDataTable
            Dim tbl_vat_ex As New ds_frm.tbl_vat_exceptDataTable
            Dim tbl_terms As New ds_frm.tbl_termsDataTable
            Dim tbl_prs As New ds_frm.tbl_prsDataTable
            Dim tbl_acc As New ds_frm.tbl_accDataTable
            ' Clears any default on the vat column, so the blank row added below carries no vat
            ' value.
            tbl_vat.Columns("vat").DefaultValue = Nothing
            bs_appli_leg.DataSource = tbl_appli_leg
            bs_vat.DataSource = tbl_vat
            bs_vat_ex.DataSource = tbl_vat_ex
            bs_term.DataSource = tbl_terms
            bs_prs.DataSource = tbl_prs
            bs_acc.DataSource = tbl_acc
            m_bnd.adpt_appli_leg.Fill(tbl_appli_leg)
            m_bnd.adpt_vat.Fill(tbl_vat)
            m_bnd.adpt_vat_except.Fill(tbl_vat_ex)
            m_bnd.adpt_terms.Fill(tbl_terms)
            m_bnd.adpt_prs.Fill(tbl_prs)
            m_bnd.adpt_acc.Fill(tbl_acc)
            ' Each AddNew followed by EndEdit commits an empty row to the table. This gives every
            ' list a blank choice, which Validate turns into a setting of 0.
            bs_appli_leg.AddNew()
            bs_vat.AddNew()
            bs_vat_ex.AddNew()
            bs_term.AddNew()
            bs_prs.AddNew()
            bs_acc.AddNew()
            bs_appli_leg.EndEdit()
            bs_vat.EndEdit()
            bs_vat_ex.EndEdit()
            bs_term.EndEdit()
            bs_prs.EndEdit()
            bs_acc.EndEdit()
            ' Most lists are sorted by descending id. The VAT list is sorted by rate instead, so
            ' the rates appear in numeric order.
            bs_appli_leg.Sort = "id_appli_leg DESC"
            bs_vat.Sort = "vat"
            bs_vat_ex.Sort = "id_vat_except DESC"
            bs_term.Sort = "id_terms DESC"
            bs_prs.Sort = "id_prs DESC"
            bs_acc.Sort = "id_acc DESC"
            With Me
                .lst_corpnb.DisplayMember = "appli_leg_corpnb"
                .lst_corpnb.ValueMember = "id_appli_leg"
                ' DisplayMember and ValueMember are set before DataSource, so the list binds once
                ' with the right columns. lst_corpnb and lst_vatnb share bs_appli_leg, so they
                ' share one current position.
                .lst_corpnb.DataSource = bs_appli_leg

                .lst_vatnb.DisplayMember = "appli_leg_vatnb"
                .lst_vatnb.ValueMember = "id_appli_leg"
                .lst_vatnb.DataSource = bs_appli_leg

                .lst_vat.DisplayMember = "vat"
                .lst_vat.ValueMember = "id_vat"
                .lst_vat.DataSource = bs_vat

                ' The column shown for exceptions and terms is picked by the current language code
                ' in lower case, so these tables need one text column per language.
                .lst_vat_ex.DisplayMember = "vat_except_" & m_varsys.gstr_lng.ToLower
                .lst_vat_ex.ValueMember = "id_vat_except"
                .lst_vat_ex.DataSource = bs_vat_ex

                .lst_term.DisplayMember = "terms_" & gstr_lng.ToLower
                .lst_term.ValueMember = "id_terms"
                .lst_term.DataSource = bs_term

                .lst_profil.DisplayMember = "prs_profil"
                .lst_profil.ValueMember = "id_prs"
                .lst_profil.DataSource = bs_prs

                .lst_acount.DisplayMember = "acc_name"
                .lst_acount.ValueMember = "id_acc"
                .lst_acount.DataSource = bs_acc

                ' A saved id that matches no row leaves that list without the intended selection,
                ' for example an id of 0 or an id whose row was removed.
                .lst_corpnb.SelectedValue = My.Settings.st_appli_leg
                .lst_vatnb.SelectedValue = My.Settings.st_appli_leg
                .lst_vat.SelectedValue = My.Settings.st_vat
                .lst_vat_ex.SelectedValue = My.Settings.st_vat_ex
                .lst_term.SelectedValue = My.Settings.st_term
                .lst_profil.SelectedValue = My.Settings.st_prs
                .lst_acount.SelectedValue = My.Settings.st_acc
            End With
        Catch ex As Exception
            msg.sub_msg_000("frm_ut_appli_cfg / sub_dft_values", Err.Description, gstr_appli)
        End Try
    End Sub

    ''' <summary>
    ''' Switches the buttons, the matching context menu items and the lists between read-only mode
    ''' (False) and edit mode (True). Add and Delete stay hidden in both modes.
    ''' </summary>
    Private Sub sub_bt(ByVal a As Boolean)
        Const bt_true As Boolean = True
        Select Case a
            ' In read-only mode only Modify and Close are offered, and every list is disabled so
            ' the shown values cannot change.
            Case False
                With Me
                    bt_add.Visible = False
                    bt_delete.Visible = False
                    bt_modify.Visible = True
                    bt_close.Visible = True
                    bt_cancel.Visible = False
                    bt_validate.Visible = False
                    cntm_cfg_add.Visible = False
                    cntm_cfg_delete.Visible = False
                    cntm_cfg_modify.Visible = True
                    cntm_cfg_close.Visible = True
                    cntm_cfg_cancel.Visible = False
                    cntm_cfg_validate.Visible = False
                    .lst_corpnb.Enabled = False
                    .lst_vatnb.Enabled = False
                    .lst_vat.Enabled = False
                    .lst_vat_ex.Enabled = False
                    .lst_term.Enabled = False
                    .lst_profil.Enabled = False
                    .lst_acount.Enabled = False
                End With
            ' bt_true is the constant True, so this branch is edit mode. Only Cancel and Validate
            ' are offered, and every list is enabled.
            Case bt_true
                With Me
                    bt_add.Visible = False
                    bt_delete.Visible = False
                    bt_modify.Visible = False
                    bt_close.Visible = False
                    bt_cancel.Visible = True
                    bt_validate.Visible = True
                    cntm_cfg_add.Visible = False
                    cntm_cfg_delete.Visible = False
                    cntm_cfg_modify.Visible = False
                    cntm_cfg_close.Visible = False
                    cntm_cfg_cancel.Visible = True
                    cntm_cfg_validate.Visible = True
                    .lst_corpnb.Enabled = True
                    .lst_vatnb.Enabled = True
                    .lst_vat.Enabled = True
                    .lst_vat_ex.Enabled = True
                    .lst_term.Enabled = True
                    .lst_profil.Enabled = True
                    .lst_acount.Enabled = True
                End With
        End Select
    End Sub
End Class
