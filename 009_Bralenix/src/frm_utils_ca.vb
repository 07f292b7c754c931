''' <summary>
''' A settings hub: each button sets a pair of size values on dsgn and then opens one modal form
''' through sub_open_modal, so the size is always assigned just before that call. Loading runs the
''' base form's load, hides five context-menu entries and then applies the fonts, colors, design and
''' text routines in that order. Showing reads the shared string gstr_pass_1 once to choose the
''' starting tab and then clears it.
''' </summary>
Public Class frm_utils_ca

#Region "0_Loading"

    Friend Overrides Sub frm_01_mod_Load(ByVal sender As Object,
                                         ByVal e As System.EventArgs)
        ' The base load runs before the context-menu entries are hidden and the styling routines
        ' run. Assigning 0 to Visible converts to False.
        MyBase.frm_01_mod_Load(sender, e)
        Me.cntm_mod_cancel.Visible = 0
        Me.cntm_mod_option.Visible = 0
        Me.cntm_mod_preview.Visible = 0
        Me.cntm_mod_print.Visible = 0
        Me.cntm_mod_validate.Visible = 0
        sub_fonts_utils_ca()
        sub_clr_utils_ca()
        sub_dsgn_utils_ca()
        sub_txt_utils_ca()
    End Sub

    Friend Overrides Sub frm_01_mod_Shown(ByVal sender As Object,
                                          ByVal e As System.EventArgs)
        MyBase.frm_01_mod_Shown(sender, e)
        ' gstr_pass_1 acts as a one-shot flag. When it is "no_profil", the form opens on the third
        ' tab (index 2). Because it is emptied at the end of this handler, a later showing is not
        ' redirected unless the value is set again.
        If gstr_pass_1 = "no_profil" Then
            tbc_1.SelectedIndex = 2
        End If
        ' Assigning 1 to Visible converts to True, which reveals both title labels once the form
        ' is shown.
        lbl_title.Visible = 1
        lbl_subtitle.Visible = 1
        Me.Opacity = 100
        gstr_pass_1 = ""
    End Sub

#End Region

#Region "1_main"

    Private Sub bt_db_Click(ByVal sender As System.Object,
                            ByVal e As System.EventArgs) _
    Handles bt_db.Click
        ' Every button handler assigns width and height before opening its form. Most use 600 by
        ' 700. The language and category tables use 700 by 1200, and the bank account table uses
        ' 800 by 600. A new button should set both values itself so it does not inherit the
        ' previous click's size.
        dsgn.int_cfg_max_w = 600
        dsgn.int_cfg_max_h = 700
        Call sub_open_modal(frm_ut_db)
    End Sub

    Private Sub bt_vat_Click(ByVal sender As System.Object,
                             ByVal e As System.EventArgs) _
    Handles bt_vat.Click
        dsgn.int_cfg_max_w = 600
        dsgn.int_cfg_max_h = 700
        Call sub_open_modal(frm_ut_vat)
    End Sub

    Private Sub bt_lng_Click(ByVal sender As System.Object,
                             ByVal e As System.EventArgs) _
    Handles bt_lng.Click
        dsgn.int_cfg_max_w = 700
        dsgn.int_cfg_max_h = 1200
        Call sub_open_modal(frm_tbl_lng)
    End Sub

    Private Sub bt_cat_Click(ByVal sender As System.Object,
                             ByVal e As System.EventArgs) _
    Handles bt_cat.Click
        dsgn.int_cfg_max_w = 700
        dsgn.int_cfg_max_h = 1200
        Call sub_open_modal(frm_tbl_cat)
    End Sub

    Private Sub bt_term_Click(ByVal sender As System.Object,
                              ByVal e As System.EventArgs) _
    Handles bt_term.Click
        dsgn.int_cfg_max_w = 600
        dsgn.int_cfg_max_h = 700
        Call sub_open_modal(frm_tbl_terms)
    End Sub

    Private Sub bt_cur_Click(ByVal sender As System.Object,
                             ByVal e As System.EventArgs) _
    Handles bt_cur.Click
        dsgn.int_cfg_max_w = 600
        dsgn.int_cfg_max_h = 700
        Call sub_open_modal(frm_tbl_cur)
    End Sub

    Private Sub bt_vat_rate_Click(ByVal sender As System.Object,
                                  ByVal e As System.EventArgs) _
    Handles bt_vat_rate.Click
        dsgn.int_cfg_max_w = 600
        dsgn.int_cfg_max_h = 700
        Call sub_open_modal(frm_tbl_vat_rate)
    End Sub

    Private Sub bt_vat_except_Click(ByVal sender As System.Object,
                                    ByVal e As System.EventArgs) _
    Handles bt_vat_except.Click
        dsgn.int_cfg_max_w = 600
        dsgn.int_cfg_max_h = 700
        Call sub_open_modal(frm_tbl_vat_except)
    End Sub

    Private Sub bt_appli_Click(ByVal sender As System.Object,
                               ByVal e As System.EventArgs) _
    Handles bt_appli.Click
        dsgn.int_cfg_max_w = 600
        dsgn.int_cfg_max_h = 700
        Call sub_open_modal(frm_ut_appli)
    End Sub

    Private Sub bt_config_Click(ByVal sender As System.Object,
                                ByVal e As System.EventArgs) _
    Handles bt_config.Click
        dsgn.int_cfg_max_w = 600
        dsgn.int_cfg_max_h = 700
        Call sub_open_modal(frm_ut_appli_cfg)
    End Sub

    Private Sub bt_perso_Click(ByVal sender As System.Object,
                               ByVal e As System.EventArgs) _
    Handles bt_perso.Click
        dsgn.int_cfg_max_w = 600
        dsgn.int_cfg_max_h = 700
        Call sub_open_modal(frm_ut_perso)
    End Sub

    Private Sub bt_perso_presentation_Click(ByVal sender As System.Object,
                                            ByVal e As System.EventArgs) _
    Handles bt_perso_presentation.Click
        dsgn.int_cfg_max_w = 600
        dsgn.int_cfg_max_h = 700
        Call sub_open_modal(frm_ut_present)
    End Sub

    Private Sub bt_perso_bank_Click(ByVal sender As System.Object,
                                    ByVal e As System.EventArgs) _
    Handles bt_perso_bank.Click
        dsgn.int_cfg_max_w = 800
        dsgn.int_cfg_max_h = 600
        Call sub_open_modal(frm_tbl_acc)
    End Sub

    Private Sub bt_appli_leg_Click(ByVal sender As System.Object,
                                   ByVal e As System.EventArgs) _
    Handles bt_appli_leg.Click
        dsgn.int_cfg_max_w = 600
        dsgn.int_cfg_max_h = 700
        Call sub_open_modal(frm_tbl_leg)
    End Sub

    Private Sub bt_perso_mail_Click(ByVal sender As System.Object,
                                    ByVal e As System.EventArgs) _
    Handles bt_perso_mail.Click

    End Sub

#End Region

#Region "99_#_Closing"

    Friend Overrides Sub bt_close_Click(ByVal sender As System.Object,
                                        ByVal e As System.EventArgs)
        ' The base close handler runs first, and then this form closes itself.
        MyBase.bt_close_Click(sender, e)
        Me.Close()
    End Sub

#End Region

End Class
