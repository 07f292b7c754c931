''' <summary>
''' Shows the profile rows of ds.tbl_prs one at a time through bnds_prs, and lets the user add,
''' duplicate, modify and delete them. Load applies fonts, colours and design, and then sub_start
''' binds the data and sorts it by id_prs. Shown then picks the screen state from the row count.
''' sub_bt is the single switch between browsing ("open"), editing ("mdf") and the empty table
''' ("norow"). Modify and delete first filter the estimate, purchase and invoice bindings on the
''' current profile id and count the linked rows. Cancel, validate and delete each write or refill
''' through adpt_prs and then recompute the state and the "n / total" counter in lbl_nb.
''' </summary>
Public Class frm_ut_perso

    Dim str_adm As String = ""

    Friend Overrides Sub frm_01_cfg_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Call MyBase.frm_01_cfg_Load(sender, e)

        '----------------------------------------------------------------------------------------------------
        ' system functions
        '----------------------------------------------------------------------------------------------------

        '------------------------------------------------------------
        ' component settings (at first)
        '------------------------------------------------------------
        Call m_fonts.sub_fonts_ut_perso()
        Call m_colors.sub_clr_ut_perso()
        Call m_design.sub_dsgn_ut_perso()

        '------------------------------------------------------------
        ' start
        '------------------------------------------------------------
        Call sub_start()

        '----------------------------------------------------------------------------------------------------
        ' form validation
        '----------------------------------------------------------------------------------------------------

        '------------------------------------------------------------
        ' error : leave form (if code is ok)
        '------------------------------------------------------------
        If gstr_error = "error" Then
            ' gstr_error is a shared flag, so it is cleared before closing; otherwise the next
            ' check of it would still read "error".
            gstr_error = ""
            Me.Close()
        End If

    End Sub

    Friend Overrides Sub frm_01_cfg_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        Call MyBase.frm_01_cfg_Shown(sender, e)

        ' The row count decides the opening state. An empty table gives "norow", the counter "0 /
        ' 0" and focus on add. Otherwise the position counter is 1-based: Position 2 with 5 rows
        ' shows "3 / 5".
        If ds.tbl_prs.Rows.Count = 0 Then
            Call sub_bt("norow")
            lbl_nb.Text = "0" & " / " & ds.tbl_prs.Rows.Count.ToString
            bt_add.Focus()
        Else
            Call sub_bt("open")
            lbl_nb.Text = CInt(bnds_prs.Position + 1) & " / " & ds.tbl_prs.Rows.Count.ToString
            bt_modify.Select()
        End If

        lbl_title.Visible = True
        lbl_subtitle.Visible = True

        '------------------------------------------------------------
        ' transparency (at last)
        '------------------------------------------------------------
        Me.Opacity = 100

    End Sub

    Private Sub pct_left_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pct_left.Click
        ' At the first row MovePrevious keeps Position at 0, so the counter stays "1 / n". The
        ' label is rebuilt after every move because it is not bound to the position.
        bnds_prs.MovePrevious()
        lbl_nb.Text = CInt(bnds_prs.Position + 1) & " / " & ds.tbl_prs.Rows.Count.ToString
    End Sub

    Private Sub pct_right_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pct_right.Click
        ' At the last row MoveNext leaves Position on the last index, so the counter stays "n /
        ' n".
        bnds_prs.MoveNext()
        lbl_nb.Text = CInt(bnds_prs.Position + 1) & " / " & ds.tbl_prs.Rows.Count.ToString
    End Sub

    Friend Overrides Sub pct_help_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call MyBase.pct_help_Click(sender, e)

        '------------------------------------------------------------
        ' open help
        '------------------------------------------------------------
        gstr_pass_1 = "4"
        ' gstr_pass_1 is a shared global read by the opened form, so it must hold "4" before
        ' frm_hlp is opened.
        Call sub_open_modal(frm_hlp)

    End Sub

    Private Sub bt_duplicate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_duplicate.Click

        ' The state is reset to "open" and focus is moved to close before the modal add form takes
        ' over.
        Call sub_bt("open")
        bt_close.Focus()

        ' This opens the same form as add; only this path sets gstr_pass_1, here to "duplicate",
        ' before the form opens.
        gstr_pass_1 = "duplicate"
        Call sub_open_modal(frm_ut_perso_add)

    End Sub

    Friend Overrides Sub bt_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call MyBase.bt_add_Click(sender, e)

        Call sub_bt("open")
        bt_close.Focus()

        ' The counter is not refreshed here, so lbl_nb keeps its value from before the add form
        ' opened.
        Call sub_open_modal(frm_ut_perso_add)

    End Sub

    Friend Overrides Sub bt_modify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call MyBase.bt_modify_Click(sender, e)

        Dim int_org As Integer
        Dim int_est As Integer
        Dim int_exp As Integer
        Dim int_msg As Integer

        ' With an empty table there is no row to edit, so only the "norow" state and the "0 / 0"
        ' counter are applied.
        If ds.tbl_prs.Rows.Count = 0 Then
            Call sub_bt("norow")
            lbl_nb.Text = "0" & " / " & ds.tbl_prs.Rows.Count.ToString
        Else

            '----------------------------------------------------------------------------------------------------
            ' child table - filter assignment
            '----------------------------------------------------------------------------------------------------
            If Not h_lbl_id.Text = String.Empty Then
                ' The trimmed id is quoted into each filter: an id of " 7" gives "[id_prs] = '7'".
                ' The filters stay on bnds_est, bnds_prch and bnds_inv after this method ends,
                ' which is why bt_close_Click makes the estimates screen read its selection again.
                bnds_est.Filter = "[id_prs] = '" & Trim(h_lbl_id.Text) & "'"
                bnds_prch.Filter = "[id_prs] = '" & Trim(h_lbl_id.Text) & "'"
                bnds_inv.Filter = "[id_prs] = '" & Trim(h_lbl_id.Text) & "'"

                '----------------------------------------------------------------------------------------------------
                ' child table - filter count
                '----------------------------------------------------------------------------------------------------
                int_org = bnds_est.Count
                int_exp = bnds_prch.Count
                int_est = bnds_inv.Count

                '----------------------------------------------------------------------------------------------------
                ' child table - user msg
                '----------------------------------------------------------------------------------------------------
                If int_org > 0 Or int_exp > 0 Or int_est > 0 Then
                    ' Any linked row triggers the question. For example, 2 from bnds_est, 0 from
                    ' bnds_prch and 1 from bnds_inv pass "1", "0", "2" in that order. Any answer
                    ' other than No goes on to editing.
                    int_msg = msg.f_msg_222(CType(int_est, String), CType(int_exp, String), CType(int_org, String), gstr_appli)
                    ' Answering No leaves the form in the "open" state with
                    ' nothing made editable.
                    If int_msg = vbNo Then Exit Sub
                End If

            End If

            '----------------------------------------------------------------------------------------------------
            ' enable component
            '----------------------------------------------------------------------------------------------------
            Call sub_bt("mdf")

            txt_profil.Focus()

        End If

    End Sub

    Friend Overrides Sub bt_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call MyBase.bt_delete_Click(sender, e)

        Dim int_org As Integer
        Dim int_exp As Integer
        Dim int_est As Integer
        Dim int_msg As Integer

        '----------------------------------------------------------------------------------------------------
        ' child table - filter assignment
        '----------------------------------------------------------------------------------------------------
        bnds_est.Filter = "[id_prs] = '" & Trim(h_lbl_id.Text) & "'"
        bnds_prch.Filter = "[id_prs] = '" & Trim(h_lbl_id.Text) & "'"
        bnds_inv.Filter = "[id_prs] = '" & Trim(h_lbl_id.Text) & "'"

        '----------------------------------------------------------------------------------------------------
        ' child table - filter count
        '----------------------------------------------------------------------------------------------------
        int_org = bnds_est.Count
        int_exp = bnds_prch.Count
        int_est = bnds_inv.Count

        '----------------------------------------------------------------------------------------------------
        ' child table - user msg
        '----------------------------------------------------------------------------------------------------
        If int_org > 0 Or int_exp > 0 Or int_est > 0 Then
            msg.sub_msg_320(CType(int_org, String), CType(0, String), CType(int_exp, String), CType(int_est, String), gstr_appli)
        Else

            '----------------------------------------------------------------------------------------------------
            ' user msg
            '----------------------------------------------------------------------------------------------------
            int_msg = msg.f_msg_210(gstr_appli)
            ' No keeps the row.
            If int_msg = vbNo Then Exit Sub

            '----------------------------------------------------------------------------------------------------
            ' data update
            '----------------------------------------------------------------------------------------------------
            Try
                Dim str_msg As String
                str_msg = h_lbl_id.Text
                ' Rows.Find looks the row up by the table's primary key, using the label text. If
                ' no row matches, Find returns Nothing and the Delete call throws, which the Catch
                ' below reports.
                ds.tbl_prs.Rows.Find(str_msg).Delete()

                ' EndEdit commits any pending binding edit before Update sends the deletion to the
                ' database; Fill then reloads the table.
                bnds_prs.EndEdit()
                adpt_prs.Update(ds.tbl_prs)
                adpt_prs.Fill(ds.tbl_prs)
            Catch ex As Exception
                ' The error is reported with the handler's name and Err.Description. Exit Sub
                ' skips the state refresh, so the buttons stay as they were.
                msg.sub_msg_000("frm_ut_perso / bt_delete", Err.Description, gstr_appli)
                Exit Sub
            End Try

            ' The state is recomputed from the reloaded count, so deleting the last row switches
            ' to "norow".
            If ds.tbl_prs.Rows.Count = 0 Then
                Call sub_bt("norow")
                lbl_nb.Text = "0" & " / " & ds.tbl_prs.Rows.Count.ToString
                bt_add.Focus()
            Else
                Call sub_bt("open")
                lbl_nb.Text = CInt(bnds_prs.Position + 1) & " / " & ds.tbl_prs.Rows.Count.ToString
                bt_close.Focus()
            End If

        End If

    End Sub

    Friend Overrides Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call MyBase.bt_cancel_Click(sender, e)

        ' CancelEdit drops the pending edit in the bound controls, and Fill reloads the table
        ' through adpt_prs before the state is recomputed.
        bnds_prs.CancelEdit()
        adpt_prs.Fill(ds.tbl_prs)

        If ds.tbl_prs.Rows.Count = 0 Then
            Call sub_bt("norow")
            lbl_nb.Text = "0" & " / " & ds.tbl_prs.Rows.Count.ToString
            bt_add.Focus()
        Else
            Call sub_bt("open")
            lbl_nb.Text = CInt(bnds_prs.Position + 1) & " / " & ds.tbl_prs.Rows.Count.ToString
            bt_close.Focus()
        End If

    End Sub

    Friend Overrides Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call MyBase.bt_validate_Click(sender, e)

        Try

            '----------------------------------------------------------------------------------------------------
            ' data validation
            '----------------------------------------------------------------------------------------------------
            Dim str_clc As String
            ' A result of "error" from f_prs_mdf aborts the save by running the cancel handler,
            ' which discards the edit and reloads.
            str_clc = f_prs_mdf()
            If str_clc = "error" Then
                Call bt_cancel.PerformClick()
                Exit Sub
            End If

            '----------------------------------------------------------------------------------------------------
            ' data update
            '----------------------------------------------------------------------------------------------------
            bnds_prs.EndEdit()
            adpt_prs.Update(ds.tbl_prs)
            adpt_prs.Fill(ds.tbl_prs)

            '----------------------------------------------------------------------------------------------------
            ' component settings (after validation)
            '----------------------------------------------------------------------------------------------------
            If ds.tbl_prs.Rows.Count = 0 Then
                Call sub_bt("norow")
                lbl_nb.Text = "0" & " / " & ds.tbl_prs.Rows.Count.ToString
                bt_add.Focus()

                ' When the table is empty after saving, the st_prs setting is reset to 0 and saved
                ' at once.
                My.Settings.st_prs = 0
                My.Settings.Save()

            Else
                Call sub_bt("open")
                lbl_nb.Text = CInt(bnds_prs.Position + 1) & " / " & ds.tbl_prs.Rows.Count.ToString
                bt_close.Focus()
            End If

        Catch ex As Exception
            ' An exception from validation, Update or Fill ends up here. The buttons stay in the
            ' "mdf" layout, so the user can still cancel or retry.
            msg.sub_msg_000("frm_ut_perso / bt_validate", Err.Description, gstr_appli)
            Exit Sub
        End Try

    End Sub

    Friend Overrides Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The invoices screen's profile list shares bnds_prs: the editor's sort (id_prs) and moves changed its current profile, which
        ' went into the invoice's (h_lbl_id_prs) and so into Modify. Its sort is put back and the invoice's own read again, as for bnds_acc.
        ' The estimates screen's page, Modify and Print ride on bnds_est itself, which Modify and Delete filtered on the profile: the
        ' estimate selected in its listing is read again, with its profile (the purchases and invoices pages ride on their own lists).
        m_bnd.bnds_prs.Sort = "prs_profil"
        If TypeOf frm_01_mdi.ActiveMdiChild Is frm_invoices Then frm_invoices.sub_flt()
        If TypeOf frm_01_mdi.ActiveMdiChild Is frm_estimates Then frm_estimates.lst_listing_SelectedIndexChanged(Nothing, Nothing)
        Call MyBase.bt_close_Click(sender, e)

    End Sub

    '----------------------------------------------------------------------------------------------------
    ' Bralenix functions
    '----------------------------------------------------------------------------------------------------
    Private Sub sub_start()

        '------------------------------------------------------------
        ' component settings (at first)
        '------------------------------------------------------------
        Call fnc.sub_start_contextmenu(Me, cntm_cfg)
        ' Each setup step runs in a fixed order: context menu, form, language texts, maximum
        ' lengths and then the data binding. The sort can only be set once sub_bnd_prs has bound
        ' bnds_prs.
        Call fnc.sub_start_frm(Me)

        '------------------------------------------------------------
        ' text from language file
        '------------------------------------------------------------
        Call m_lng.sub_txt_ut_perso()

        '------------------------------------------------------------
        ' maxlgt
        '------------------------------------------------------------
        Call m_maxlgt.sub_maxlgt_prs()

        '------------------------------------------------------------
        ' start binding data
        '------------------------------------------------------------
        Call m_bnd.sub_bnd_prs()
        ' The id_prs sort holds while this form is open; bt_close_Click restores "prs_profil" for
        ' the screens that share bnds_prs.
        bnds_prs.Sort = "id_prs"

    End Sub

    Private Sub sub_enabled_perso(ByVal a_enabled As Boolean)

        ' Only txt_denom is set from the flag; every other field copies its ReadOnly and
        ' BorderStyle, so all fields switch together. Read-only fields get no border, and editable
        ' ones get Fixed3D.
        Select Case a_enabled

            'true
            Case True
                Me.txt_denom.ReadOnly = False
                Me.txt_denom.BorderStyle = BorderStyle.Fixed3D

                'false
            Case False
                Me.txt_denom.ReadOnly = True
                Me.txt_denom.BorderStyle = BorderStyle.None
        End Select

        Me.txt_profil.ReadOnly = Me.txt_denom.ReadOnly
        Me.txt_profil.BorderStyle = Me.txt_denom.BorderStyle

        Me.txt_name.ReadOnly = Me.txt_denom.ReadOnly
        Me.txt_name.BorderStyle = Me.txt_denom.BorderStyle

        Me.txt_address.ReadOnly = Me.txt_denom.ReadOnly
        Me.txt_address.BorderStyle = Me.txt_denom.BorderStyle

        Me.txt_place.ReadOnly = Me.txt_denom.ReadOnly
        Me.txt_place.BorderStyle = Me.txt_denom.BorderStyle

        Me.txt_phone.ReadOnly = Me.txt_denom.ReadOnly
        Me.txt_phone.BorderStyle = Me.txt_denom.BorderStyle

        Me.txt_mobile.ReadOnly = Me.txt_denom.ReadOnly
        Me.txt_mobile.BorderStyle = Me.txt_denom.BorderStyle

        Me.txt_mail.ReadOnly = Me.txt_denom.ReadOnly
        Me.txt_mail.BorderStyle = Me.txt_denom.BorderStyle

        Me.txt_mail_contact.ReadOnly = Me.txt_denom.ReadOnly
        Me.txt_mail_contact.BorderStyle = Me.txt_denom.BorderStyle

        Me.txt_mail_supply.ReadOnly = Me.txt_denom.ReadOnly
        Me.txt_mail_supply.BorderStyle = Me.txt_denom.BorderStyle

        Me.txt_mail_invoicing.ReadOnly = Me.txt_denom.ReadOnly
        Me.txt_mail_invoicing.BorderStyle = Me.txt_denom.BorderStyle

        Me.txt_web.ReadOnly = Me.txt_denom.ReadOnly
        Me.txt_web.BorderStyle = Me.txt_denom.BorderStyle

        Me.txt_teaser.ReadOnly = Me.txt_denom.ReadOnly
        Me.txt_teaser.BorderStyle = Me.txt_denom.BorderStyle

        Me.txt_info_ag.ReadOnly = Me.txt_denom.ReadOnly
        Me.txt_info_ag.BorderStyle = Me.txt_denom.BorderStyle

    End Sub

    '----------------------------------------------------------------------------------------------------
    ' open
    ' norow : at start if no row
    ' mdf : if validation is yes
    '----------------------------------------------------------------------------------------------------
    Private Sub sub_bt(ByVal a_case As String)

        ' Buttons and their context menu entries are set as matching pairs. Any string other than
        ' the three named cases gives the "open" layout, except that it leaves the Enabled flags
        ' of modify and delete as they were.
        Select Case a_case

            ' case open
            Case "open"
                bt_add.Visible = True
                bt_modify.Visible = True
                bt_delete.Visible = True
                bt_cancel.Visible = False
                bt_validate.Visible = False
                bt_close.Visible = True

                cntm_cfg_add.Visible = True
                cntm_cfg_modify.Visible = True
                cntm_cfg_delete.Visible = True
                cntm_cfg_cancel.Visible = False
                cntm_cfg_validate.Visible = False
                cntm_cfg_close.Visible = True

                bt_duplicate.Visible = True
                ' Only "open" sets these back to True after "norow" has disabled them.
                bt_modify.Enabled = True : bt_delete.Enabled = True : cntm_cfg_modify.Enabled = True : cntm_cfg_delete.Enabled = True ' as "norow" left them

                Call sub_enabled_perso(False)

                ' case modification
            Case "mdf"
                ' "mdf" hides add, modify, delete, duplicate and close, so an edit can only end
                ' through cancel or validate.
                bt_add.Visible = False
                bt_modify.Visible = False
                bt_delete.Visible = False
                bt_cancel.Visible = True
                bt_validate.Visible = True
                bt_close.Visible = False

                cntm_cfg_add.Visible = False
                cntm_cfg_modify.Visible = False
                cntm_cfg_delete.Visible = False
                cntm_cfg_cancel.Visible = True
                cntm_cfg_validate.Visible = True
                cntm_cfg_close.Visible = False

                bt_duplicate.Visible = False

                Call sub_enabled_perso(True)

                ' case no row
            Case "norow"
                ' "norow" does not touch the Visible flags of modify and delete, so they keep
                ' whatever visibility the previous state set.
                bt_add.Visible = True
                ' With no rows, modify and delete are disabled rather than hidden; "open" enables
                ' them again.
                bt_modify.Enabled = False
                bt_delete.Enabled = False
                bt_cancel.Visible = False
                bt_validate.Visible = False
                bt_close.Visible = True

                cntm_cfg_add.Visible = True
                cntm_cfg_modify.Enabled = False
                cntm_cfg_delete.Enabled = False
                cntm_cfg_cancel.Visible = False
                cntm_cfg_validate.Visible = False
                cntm_cfg_close.Visible = True

                ' With no row to copy, duplicate is hidden in this state.
                bt_duplicate.Visible = False

                Call sub_enabled_perso(False)

                ' other cases
            Case Else
                bt_add.Visible = True
                bt_modify.Visible = True
                bt_delete.Visible = True
                bt_cancel.Visible = False
                bt_validate.Visible = False
                bt_close.Visible = True

                cntm_cfg_add.Visible = True
                cntm_cfg_modify.Visible = True
                cntm_cfg_delete.Visible = True
                cntm_cfg_cancel.Visible = False
                cntm_cfg_validate.Visible = False
                cntm_cfg_close.Visible = True

                bt_duplicate.Visible = True

                Call sub_enabled_perso(False)
        End Select
    End Sub

End Class
