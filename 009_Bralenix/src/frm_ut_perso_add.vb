''' <summary>
''' Form that adds a new record to tbl_prs, either blank or as a copy of the record shown on
''' frm_ut_perso when the shared gstr_pass_1 holds "duplicate". On load, styling runs first, then
''' sub_start fills the text boxes, proposes the next id as Max(id_prs) + 1, hides the context menu
''' entries and puts the binding into add mode. On show, every field becomes editable. Validate
''' creates the record through m_records.f_prs_add, writes it to the database, reloads the table and
''' refreshes the record counter on frm_ut_perso.
''' </summary>
Public Class frm_ut_perso_add

    ' *** Load
    Friend Overrides Sub frm_01_cfg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MyBase.frm_01_cfg_Load(sender, e)
        m_fonts.sub_fonts_ut_perso_add()
        m_colors.sub_clr_ut_perso_add()
        m_design.sub_dsgn_ut_perso_add()

        sub_start()

        ' gstr_error is shared state, so it is cleared before closing; otherwise the flag would
        ' stay set after this form is gone.
        If m_varsys.gstr_error = "error" Then

            m_varsys.gstr_error = ""
            Me.Close()

        End If

    End Sub

    ' *** Shown
    Friend Overrides Sub frm_01_cfg_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MyBase.frm_01_cfg_Shown(sender, e)
        ' Fields are only made editable once the form is shown, and the cursor starts in the
        ' profile box.
        sub_enabled_prs()
        txt_profil.Focus()

        ' *** animation
        Me.lbl_title.Visible = True
        Me.lbl_subtitle.Visible = True
        Me.Opacity = 100

    End Sub

    ' *** Help click
    Friend Overrides Sub pct_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MyBase.pct_help_Click(sender, e)
        ' The value goes through the shared gstr_pass_1 field, so it has to be set before the help
        ' form is opened.
        m_varsys.gstr_pass_1 = "4"
        m_functions.sub_open_modal(frm_hlp)

    End Sub

    ' *** Cancel
    Friend Overrides Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MyBase.bt_cancel_Click(sender, e)
        ' With no rows left in tbl_prs there is nothing to copy, so the duplicate button on the
        ' list form is hidden.
        If m_bnd.ds.tbl_prs.Rows.Count < 1 Then frm_ut_perso.bt_duplicate.Visible = False
        Me.Close()

    End Sub

    ' *** Validate
    Friend Overrides Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MyBase.bt_validate_Click(sender, e)

        Dim str As String
        Try
            str = m_records.f_prs_add
            ' PerformClick runs bt_cancel_Click, so a failed add hides the duplicate button when
            ' needed and closes the form exactly like a user cancel.
            If str = "error" Then Me.bt_cancel.PerformClick() : Exit Sub
            ' EndEdit commits the pending row in the binding source first; without it Update would
            ' not see the new values.
            m_bnd.bnds_prs.EndEdit()
            m_bnd.adpt_prs.Update(m_bnd.ds.tbl_prs)
            m_bnd.adpt_prs.Fill(m_bnd.ds.tbl_prs)
            ' Position is zero-based, so position 2 in a table of 5 rows shows "3 / 5".
            frm_ut_perso.lbl_nb.Text = m_bnd.bnds_prs.Position + 1 & " / " & m_bnd.ds.tbl_prs.Rows.Count.ToString
            Me.Close()

            ' Data Error
        Catch ex As Exception

            ' On any exception the form stays open and the error is shown with its location label.
            m_varsys.msg.sub_msg_000("frm_ut_perso_add / bt_validate", Err.Description, m_varsys.gstr_appli)

        End Try

    End Sub

    ' *** Close click
    Friend Overrides Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MyBase.bt_close_Click(sender, e)

    End Sub

    Private Sub sub_start()

        m_varsys.fnc.sub_start_contextmenu(Me, cntm_cfg)
        m_varsys.fnc.sub_start_frm(Me)
        m_lng.sub_txt_ut_perso_add()
        m_maxlgt.sub_maxlgt_prs_add()

        ' ***
        If m_varsys.gstr_pass_1 = "duplicate" Then

            With Me
                .txt_profil.Text = ""
                .txt_denom.Text = frm_ut_perso.txt_denom.Text
                .txt_name.Text = frm_ut_perso.txt_name.Text
                .txt_address.Text = frm_ut_perso.txt_address.Text
                .txt_place.Text = frm_ut_perso.txt_place.Text
                .txt_phone.Text = frm_ut_perso.txt_phone.Text
                .txt_mobile.Text = frm_ut_perso.txt_mobile.Text
                .txt_mail.Text = frm_ut_perso.txt_mail.Text
                .txt_mail_contact.Text = frm_ut_perso.txt_mail_contact.Text
                .txt_mail_supply.Text = frm_ut_perso.txt_mail_supply.Text
                .txt_mail_invoicing.Text = frm_ut_perso.txt_mail_invoicing.Text
                .txt_web.Text = frm_ut_perso.txt_web.Text
                .txt_teaser.Text = frm_ut_perso.txt_teaser.Text
                .txt_info_ag.Text = frm_ut_perso.txt_info_ag.Text
            End With

            Dim l As Int32
            ' Max over the loaded rows gives the next id, e.g. a highest id of 7 proposes 8.
            l = CInt(m_bnd.ds.tbl_prs.Compute("Max(id_prs)", Nothing))
            l += 1
            h_lbl_id.Text = l.ToString
            m_varsys.gstr_pass_1 = ""

        Else

            sub_dft_values()

        End If

        ' *** menu !
        Me.cntm_cfg_add.Visible = False
        Me.cntm_cfg_modify.Visible = False
        Me.cntm_cfg_delete.Visible = False
        Me.cntm_cfg_close.Visible = False

        ' *** Mode ADD for binding
        m_bnd.sub_bnd_prs_add()

    End Sub

    ' *** Default values for ADD
    Private Sub sub_dft_values()

        Try
            Dim obj_ctrl As Control
            ' Only text boxes placed directly on the form are cleared; Me.Controls does not reach
            ' controls inside containers.
            For Each obj_ctrl In Me.Controls
                If TypeOf obj_ctrl Is TextBox Then obj_ctrl.Text = ""
            Next

            ' DEFAULT ID
            If m_bnd.ds.tbl_prs.Rows.Count = 0 Then

                Me.h_lbl_id.Text = "1"

            Else

                Dim int_ag As Int32
                int_ag = CInt(m_bnd.ds.tbl_prs.Compute("Max(id_prs)", Nothing))
                int_ag += 1
                h_lbl_id.Text = int_ag.ToString

            End If

            ' *** Data Error
        Catch ex As Exception

            m_varsys.msg.sub_msg_000("frm_ut_perso_add / sub_dft_values", Err.Description, m_varsys.gstr_appli)
            ' After the message, the form is closed through the cancel button.
            bt_cancel.PerformClick()

        End Try

    End Sub

    Private Sub sub_enabled_prs()

        With Me
            ' Every other field copies ReadOnly and BorderStyle from txt_denom, so changing these
            ' two lines changes all fields.
            .txt_denom.ReadOnly = False
            .txt_denom.BorderStyle = BorderStyle.Fixed3D
            .txt_profil.ReadOnly = .txt_denom.ReadOnly
            .txt_profil.BorderStyle = .txt_denom.BorderStyle
            .txt_name.ReadOnly = .txt_denom.ReadOnly
            .txt_name.BorderStyle = .txt_denom.BorderStyle
            .txt_address.ReadOnly = .txt_denom.ReadOnly
            .txt_address.BorderStyle = .txt_denom.BorderStyle
            .txt_place.ReadOnly = .txt_denom.ReadOnly
            .txt_place.BorderStyle = .txt_denom.BorderStyle
            .txt_phone.ReadOnly = .txt_denom.ReadOnly
            .txt_phone.BorderStyle = .txt_denom.BorderStyle
            .txt_mobile.ReadOnly = .txt_denom.ReadOnly
            .txt_mobile.BorderStyle = .txt_denom.BorderStyle
            .txt_mail.ReadOnly = .txt_denom.ReadOnly
            .txt_mail.BorderStyle = .txt_denom.BorderStyle
            .txt_mail_contact.ReadOnly = .txt_denom.ReadOnly
            .txt_mail_contact.BorderStyle = .txt_denom.BorderStyle
            .txt_mail_supply.ReadOnly = .txt_denom.ReadOnly
            .txt_mail_supply.BorderStyle = .txt_denom.BorderStyle
            .txt_mail_invoicing.ReadOnly = .txt_denom.ReadOnly
            .txt_mail_invoicing.BorderStyle = .txt_denom.BorderStyle
            .txt_web.ReadOnly = .txt_denom.ReadOnly
            .txt_web.BorderStyle = .txt_denom.BorderStyle
            .txt_teaser.ReadOnly = .txt_denom.ReadOnly
            .txt_teaser.BorderStyle = .txt_denom.BorderStyle
            .txt_info_ag.ReadOnly = .txt_denom.ReadOnly
            .txt_info_ag.BorderStyle = .txt_denom.BorderStyle
        End With

    End Sub

End Class
