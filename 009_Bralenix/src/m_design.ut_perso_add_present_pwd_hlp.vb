' Lays out four forms at run time: it hides controls a form does not use and positions the rest
' relative to anchor controls (lbl_main, pnl_c, pnl_a), to a form's height, or to the screen size
' and standard button sizes read from dsgn. Each procedure works on one form inside a With block
' and places each control from the Left, Top and Width of controls it has already set, so the
' order of the assignments matters. Row spacing comes from proportions of a height, while indents
' and gaps are fixed pixel offsets. The procedures share no state and can be called in any order.
Partial Module m_design

#Region "Users management sub-module"

#Region "New user"

    ''' <summary>
    ''' Builds a two-column form: the labels take the left 35% of lbl_main's width and the text
    ''' boxes fill the remaining width, with each box aligned to its label's Top.
    ''' </summary>
    Friend Sub sub_dsgn_ut_perso_add()

        Dim int_lbl_h As Integer

        With frm_ut_perso_add

            ' The list, navigation and counter controls are hidden here, but some of them
            ' (pct_left, pct_right, lbl_nb) are still given positions below.
            .h_pnl.Visible = False
            .bt_add.Visible = False
            .bt_modify.Visible = False
            .bt_delete.Visible = False
            .pct_left.Visible = False
            .pct_right.Visible = False
            .lbl_nb.Visible = False
            .lbl_info.Visible = False
            .lbl_counter.Visible = False
            .dgv_list.Visible = False

            ' Row pitch is taken from frm_ut_perso's height, not from this form's height. For
            ' example, a height of 800 gives 800 * 0.037 = 29.6, which is stored as 30 in the
            ' Integer. Each label's Top below is the previous label's Top plus this value.
            int_lbl_h = frm_ut_perso.Height * 0.037
            ' The horizontal position adds bt_add's Left to pnl_c's Left. pct_right then starts 20
            ' pixels further right on the same Top.
            .pct_left.Location = New Point(.pnl_c.Left + .bt_add.Left, .lbl_main.Top + 5)
            .pct_right.Location = New Point(.pct_left.Left + 20, .pct_left.Top)
            ' lbl_nb sits 5 pixels below the pictures and is as wide as both pictures plus 10.
            .lbl_nb.Location = New Point(.pct_left.Left, .pct_left.Top + .pct_left.Height + 5)
            .lbl_nb.Width = .pct_left.Width + .pct_right.Width + 10
            ' The first row starts 30 pixels below lbl_main. For example, a lbl_main width of 600
            ' gives labels 210 wide.
            .lbl_profil.Location = New Point(.lbl_main.Left, .lbl_main.Top + 30)
            .lbl_profil.Width = .lbl_main.Width * 0.35
            .lbl_denom.Location = New Point(.lbl_profil.Left, .lbl_profil.Top + int_lbl_h)
            .lbl_denom.Width = .lbl_profil.Width
            .lbl_name.Location = New Point(.lbl_profil.Left, .lbl_denom.Top + int_lbl_h)
            .lbl_name.Width = .lbl_profil.Width
            .lbl_address.Location = New Point(.lbl_profil.Left, .lbl_name.Top + int_lbl_h)
            .lbl_address.Width = .lbl_profil.Width
            .lbl_place.Location = New Point(.lbl_profil.Left, .lbl_address.Top + int_lbl_h)
            .lbl_place.Width = .lbl_profil.Width
            .lbl_phone.Location = New Point(.lbl_profil.Left, .lbl_place.Top + int_lbl_h)
            .lbl_phone.Width = .lbl_profil.Width
            .lbl_mobile.Location = New Point(.lbl_profil.Left, .lbl_phone.Top + int_lbl_h)
            .lbl_mobile.Width = .lbl_profil.Width
            .lbl_mail.Location = New Point(.lbl_profil.Left, .lbl_mobile.Top + int_lbl_h)
            .lbl_mail.Width = .lbl_profil.Width
            ' The three mail sub-rows are indented 10 pixels and are 10 pixels narrower, so their
            ' right edge matches the other labels.
            .lbl_mail_contact.Location = New Point(.lbl_profil.Left + 10, .lbl_mail.Top + int_lbl_h)
            .lbl_mail_contact.Width = .lbl_profil.Width - 10
            .lbl_mail_supply.Location = New Point(.lbl_mail_contact.Left, .lbl_mail_contact.Top + int_lbl_h)
            .lbl_mail_supply.Width = .lbl_mail_contact.Width
            .lbl_mail_invoicing.Location = New Point(.lbl_mail_contact.Left, .lbl_mail_supply.Top + int_lbl_h)
            .lbl_mail_invoicing.Width = .lbl_mail_contact.Width
            .lbl_web.Location = New Point(.lbl_profil.Left, .lbl_mail_invoicing.Top + int_lbl_h)
            .lbl_web.Width = .lbl_profil.Width
            .lbl_teaser.Location = New Point(.lbl_profil.Left, .lbl_web.Top + int_lbl_h)
            .lbl_teaser.Width = .lbl_profil.Width
            .lbl_info_ag.Location = New Point(.lbl_profil.Left, .lbl_teaser.Top + int_lbl_h)
            .lbl_info_ag.Width = .lbl_profil.Width

            ' Text boxes start where the label column ends and take the rest of lbl_main's width.
            ' With a width of 600, they start at Left + 210, are 390 wide, and end flush with
            ' lbl_main's right edge.
            .txt_profil.Location = New Point(.lbl_main.Left + .lbl_profil.Width, .lbl_profil.Top)
            .txt_profil.Width = .lbl_main.Width - .lbl_profil.Width
            .txt_denom.Location = New Point(.txt_profil.Left, .lbl_denom.Top)
            .txt_denom.Width = .txt_profil.Width
            .txt_name.Location = New Point(.txt_profil.Left, .lbl_name.Top)
            .txt_name.Width = .txt_profil.Width
            .txt_address.Location = New Point(.txt_profil.Left, .lbl_address.Top)
            .txt_address.Width = .txt_profil.Width
            .txt_place.Location = New Point(.txt_profil.Left, .lbl_place.Top)
            .txt_place.Width = .txt_profil.Width
            .txt_phone.Location = New Point(.txt_profil.Left, .lbl_phone.Top)
            .txt_phone.Width = .txt_profil.Width
            .txt_mobile.Location = New Point(.txt_profil.Left, .lbl_mobile.Top)
            .txt_mobile.Width = .txt_profil.Width
            .txt_mail.Location = New Point(.txt_profil.Left, .lbl_mail.Top)
            .txt_mail.Width = .txt_profil.Width
            ' The same 10-pixel indent and narrowing as the mail sub-labels keeps the right edge
            ' aligned with the other text boxes.
            .txt_mail_contact.Location = New Point(.txt_profil.Left + 10, .lbl_mail_contact.Top)
            .txt_mail_contact.Width = .txt_profil.Width - 10
            .txt_mail_supply.Location = New Point(.txt_mail_contact.Left, .lbl_mail_supply.Top)
            .txt_mail_supply.Width = .txt_mail_contact.Width
            .txt_mail_invoicing.Location = New Point(.txt_mail_contact.Left, .lbl_mail_invoicing.Top)
            .txt_mail_invoicing.Width = .txt_mail_contact.Width
            .txt_web.Location = New Point(.txt_profil.Left, .lbl_web.Top)
            .txt_web.Width = .txt_profil.Width
            .txt_teaser.Location = New Point(.txt_profil.Left, .lbl_teaser.Top)
            .txt_teaser.Width = .txt_profil.Width
            .txt_info_ag.Location = New Point(.txt_profil.Left, .lbl_info_ag.Top)
            .txt_info_ag.Width = .txt_profil.Width

        End With

    End Sub

#End Region


    ''' <summary>
    ''' Lays out a settings grid. Each row has a caption label, a square sample label, a list and a
    ''' small button, grouped under a font row, a colour heading and a buttons heading, with tbp
    ''' placed beneath the grid.
    ''' </summary>
    Friend Sub sub_dsgn_ut_present()

        Dim int_gap As Integer

        With frm_ut_present

            .bt_add.Visible = False
            .bt_delete.Visible = False
            .bt_cancel.Visible = False
            .bt_validate.Visible = False
            .lbl_info.Visible = False
            .lbl_counter.Visible = False
            .dgv_list.Visible = False
            .pct_help.Visible = False

            ' Row pitch is 5.5% of this form's height. For example, a height of 600 gives 33.
            int_gap = frm_ut_present.Height * 0.055
            ' lbl_main_2 starts 65 pixels below lbl_main and is a fifth of its height. The colour
            ' heading is then anchored 15 pixels below lbl_main_2, while the font row is anchored
            ' to lbl_main.
            .lbl_main_2.Location = New Point(.lbl_main.Left, .lbl_main.Top + 65)
            .lbl_main_2.Width = .lbl_main.Width
            .lbl_main_2.Height = .lbl_main.Height * 0.2
            .lbl_font.Location = New Point(.lbl_main.Left + 20, .lbl_main.Top + 30)
            .lbl_font.Width = 70
            .lbl_color.Location = New Point(.lbl_font.Left, .lbl_main_2.Top + 15)
            .lbl_color.Width = .lbl_font.Width
            ' The colour rows are indented 10 pixels from the heading. Each Top adds int_gap to
            ' the previous row's Top, so the rows must stay in this order.
            .lbl_clr_fond.Location = New Point(.lbl_color.Left + 10, .lbl_color.Top + int_gap)
            .lbl_clr_fond.Width = .lbl_font.Width
            .lbl_clr_pnl.Location = New Point(.lbl_clr_fond.Left, .lbl_clr_fond.Top + int_gap)
            .lbl_clr_pnl.Width = .lbl_font.Width
            .lbl_clr_tbp.Location = New Point(.lbl_clr_fond.Left, .lbl_clr_pnl.Top + int_gap)
            .lbl_clr_tbp.Width = .lbl_font.Width
            .lbl_clr_nb.Location = New Point(.lbl_clr_fond.Left, .lbl_clr_tbp.Top + int_gap)
            .lbl_clr_nb.Width = .lbl_font.Width
            ' The buttons heading returns to the heading indent and continues the same chain, so
            ' the two rows after it follow it.
            .lbl_buttons.Location = New Point(.lbl_font.Left, .lbl_clr_nb.Top + int_gap)
            .lbl_buttons.Width = .lbl_font.Width
            .lbl_clr_bt_fr.Location = New Point(.lbl_clr_fond.Left, .lbl_buttons.Top + int_gap)
            .lbl_clr_bt_fr.Width = .lbl_font.Width
            .lbl_clr_bt_bg.Location = New Point(.lbl_clr_fond.Left, .lbl_clr_bt_fr.Top + int_gap)
            .lbl_clr_bt_bg.Width = .lbl_font.Width

            ' The sample swatch sits 40 pixels right of the caption's right edge. It is square,
            ' with the caption height plus 3 as both sides; for example, a caption 23 high gives a
            ' 26 by 26 swatch.
            .lbl_ex_fond.Location = New Point(.lbl_clr_fond.Left + .lbl_clr_fond.Width + 40, .lbl_clr_fond.Top)
            .lbl_ex_fond.Height = .lbl_clr_fond.Height + 3
            .lbl_ex_fond.Width = .lbl_ex_fond.Height : .lbl_ex_fond.BorderStyle = BorderStyle.Fixed3D

            ' The other swatches copy lbl_ex_fond's size and border, so lbl_ex_fond must be fully
            ' set first.
            .lbl_ex_pnl.Location = New Point(.lbl_ex_fond.Left, .lbl_clr_pnl.Top)
            .lbl_ex_pnl.Width = .lbl_ex_fond.Width : .lbl_ex_pnl.Height = .lbl_ex_fond.Height
            .lbl_ex_pnl.BorderStyle = .lbl_ex_fond.BorderStyle

            .lbl_ex_tbp.Location = New Point(.lbl_ex_fond.Left, .lbl_clr_tbp.Top)
            .lbl_ex_tbp.Width = .lbl_ex_fond.Width : .lbl_ex_tbp.Height = .lbl_ex_fond.Height
            .lbl_ex_tbp.BorderStyle = .lbl_ex_fond.BorderStyle

            .lbl_ex_nb.Location = New Point(.lbl_ex_fond.Left, .lbl_clr_nb.Top)
            .lbl_ex_nb.Width = .lbl_ex_fond.Width : .lbl_ex_nb.Height = .lbl_ex_fond.Height
            .lbl_ex_nb.BorderStyle = .lbl_ex_fond.BorderStyle

            .lbl_ex_bt_fr.Location = New Point(.lbl_ex_fond.Left, .lbl_clr_bt_fr.Top)
            .lbl_ex_bt_fr.Width = .lbl_ex_fond.Width : .lbl_ex_bt_fr.Height = .lbl_ex_fond.Height
            .lbl_ex_bt_fr.BorderStyle = .lbl_ex_fond.BorderStyle

            .lbl_ex_bt_bg.Location = New Point(.lbl_ex_fond.Left, .lbl_clr_bt_bg.Top)
            .lbl_ex_bt_bg.Width = .lbl_ex_fond.Width : .lbl_ex_bt_bg.Height = .lbl_ex_fond.Height
            .lbl_ex_bt_bg.BorderStyle = .lbl_ex_fond.BorderStyle

            ' The list column starts 10 pixels right of the swatch column. The font row has no
            ' swatch but uses the same column. The width is lbl_main's width minus a fixed 220.
            .lst_font.Location = New Point(.lbl_ex_fond.Left + .lbl_ex_fond.Width + 10, .lbl_font.Top)
            .lst_font.Width = (.lbl_main.Width - 220)

            .lst_clr_fond.Location = New Point(.lst_font.Left, .lbl_clr_fond.Top)
            .lst_clr_fond.Width = .lst_font.Width
            .lst_clr_pnl.Location = New Point(.lst_font.Left, .lbl_clr_pnl.Top)
            .lst_clr_pnl.Width = .lst_font.Width
            .lst_clr_tbp.Location = New Point(.lst_font.Left, .lbl_clr_tbp.Top)
            .lst_clr_tbp.Width = .lst_font.Width
            .lst_clr_nb.Location = New Point(.lst_font.Left, .lbl_clr_nb.Top)
            .lst_clr_nb.Width = .lst_font.Width
            .lst_clr_bt_fr.Location = New Point(.lst_font.Left, .lbl_clr_bt_fr.Top)
            .lst_clr_bt_fr.Width = .lst_font.Width
            .lst_clr_bt_bg.Location = New Point(.lst_font.Left, .lbl_clr_bt_bg.Top)
            .lst_clr_bt_bg.Width = .lst_font.Width

            ' The buttons are a fixed 33 by 22 and sit 10 pixels right of the lists, each on its
            ' list's Top.
            .bt_df_font.Location = New Point(.lst_font.Left + .lst_font.Width + 10, .lst_font.Top)
            .bt_df_font.Width = 33 : .bt_df_font.Height = 22
            .bt_df_fond.Location = New Point(.bt_df_font.Left, .lst_clr_fond.Top)
            .bt_df_fond.Width = .bt_df_font.Width : .bt_df_fond.Height = .bt_df_font.Height
            .bt_df_pnl.Location = New Point(.bt_df_font.Left, .lst_clr_pnl.Top)
            .bt_df_pnl.Width = .bt_df_font.Width : .bt_df_pnl.Height = .bt_df_font.Height
            .bt_df_tbp.Location = New Point(.bt_df_font.Left, .lst_clr_tbp.Top)
            .bt_df_tbp.Width = .bt_df_font.Width : .bt_df_tbp.Height = .bt_df_font.Height
            .bt_df_nb.Location = New Point(.bt_df_font.Left, .lst_clr_nb.Top)
            .bt_df_nb.Width = .bt_df_font.Width : .bt_df_nb.Height = .bt_df_font.Height
            .bt_df_bt_fr.Location = New Point(.bt_df_font.Left, .lst_clr_bt_fr.Top)
            .bt_df_bt_fr.Width = .bt_df_font.Width : .bt_df_bt_fr.Height = .bt_df_font.Height
            .bt_df_bt_bg.Location = New Point(.bt_df_font.Left, .lst_clr_bt_bg.Top)
            .bt_df_bt_bg.Width = .bt_df_font.Width : .bt_df_bt_bg.Height = .bt_df_font.Height

            ' tbp is placed int_gap + 20 below the last button row, so it moves with the whole
            ' chain above it.
            .tbp.Location = New Point(.lbl_main.Left, .bt_df_bt_bg.Top + int_gap + 20)
            .tbp.Width = .lbl_main.Width : .tbp.Height = 50

        End With

    End Sub

#Region "Password add / modify"

    ''' <summary>
    ''' Places three label and text-box rows for the password fields, with bt_ok beside the first
    ''' box.
    ''' </summary>
    Friend Sub sub_dsgn_ut_pwd()

        With frm_ut_pwd

            .bt_add.Visible = False
            .bt_delete.Visible = False
            .bt_cancel.Visible = False
            .bt_validate.Visible = False
            .lbl_counter.Visible = False
            .pct_help.Visible = False
            .dgv_list.Visible = False

            ' The first row's Top is 30% of the space below lbl_main's Top. The other rows
            ' multiply that Top by 1.3 and 1.6. For example, a Height of 500 with lbl_main.Top at
            ' 100 gives 120, 156 and 192.
            .lbl_pwd.Location = New Point(.lbl_main.Left + 40, (.Height - .lbl_main.Top) * 0.3)
            .lbl_pwd.Width = (.lbl_main.Width * 0.5) - 40
            .lbl_pwd_new.Location = New Point(.lbl_pwd.Left, .lbl_pwd.Top * 1.3)
            .lbl_pwd_new.Width = .lbl_pwd.Width
            .lbl_pwd_conf.Location = New Point(.lbl_pwd.Left, .lbl_pwd.Top * 1.6)
            .lbl_pwd_conf.Width = .lbl_pwd.Width

            ' The box column is at half of lbl_main's width plus 20, measured from the form's left
            ' edge rather than from lbl_main.Left. The boxes have a fixed width of 70.
            .txt_pwd.Location = New Point((.lbl_main.Width * 0.5) + 20, .lbl_pwd.Top)
            .txt_pwd.Width = 70 : .txt_pwd.BorderStyle = BorderStyle.FixedSingle
            ' h_txt_pwd gets exactly txt_pwd's position and width, so the two overlap.
            .h_txt_pwd.Location = New Point(.txt_pwd.Left, .txt_pwd.Top)
            .h_txt_pwd.Width = .txt_pwd.Width
            ' bt_ok sits 40 pixels right of txt_pwd and has its height, so it lines up with the
            ' box.
            .bt_ok.Location = New Point(.txt_pwd.Left + .txt_pwd.Width + 40, .txt_pwd.Top)
            .bt_ok.Width = 50 : .bt_ok.Height = .txt_pwd.Height
            .txt_pwd_new.Location = New Point(.txt_pwd.Left, .lbl_pwd_new.Top)
            .txt_pwd_new.Width = .txt_pwd.Width : .txt_pwd_new.BorderStyle = BorderStyle.FixedSingle
            .txt_pwd_conf.Location = New Point(.txt_pwd.Left, .lbl_pwd_conf.Top)
            .txt_pwd_conf.Width = .txt_pwd.Width : .txt_pwd_conf.BorderStyle = BorderStyle.FixedSingle

        End With

    End Sub

#End Region

#End Region

#Region "Parameters sub-module"

#Region "Help"

    ''' <summary>
    ''' Sizes the help form from the screen size and then lays out a header panel, the help table,
    ''' and a side panel with a close button at its bottom.
    ''' </summary>
    Friend Sub sub_dsgn_hlp()

        Dim int_gap As Integer = 20

        With frm_hlp

            ' Starting at 25% of the screen width and taking 50% of it centres the form
            ' horizontally. For example, a 1280 by 720 screen gives Left 320, Width 640 and Height
            ' 576.
            .Location = New Point(dsgn.int_screen_w * 0.25, dsgn.int_screen_h * 0.03)
            .Width = dsgn.int_screen_w * 0.5
            .Height = dsgn.int_screen_h * 0.8
            ' The minimum is applied before the child controls are placed. A computed size below
            ' 500 by 600 is raised to that minimum, so in the example above the height becomes
            ' 600.
            .MinimumSize = New Size(500, 600)

            .pnl_a.Location = New Point(0, 13)
            .pnl_a.Width = .Width
            .pnl_a.Height = 50

            ' The table starts 75 pixels below pnl_a's bottom edge (13 + 50 + 75 = 138). Its
            ' height runs to int_gap above the form's bottom.
            .tbl_help.Location = New Point(30, .pnl_a.Top + .pnl_a.Height + 75)
            .tbl_help.Width = .Width * 0.75
            .tbl_help.Height = .Height - .tbl_help.Top - int_gap

            ' The side panel is dsgn's button width wide and sits 20 pixels from the right edge,
            ' starting level with the table. bt_close sits at the panel's bottom.
            .pnl_c.Location = New Point(.Width - dsgn.int_bt_w - 20, .tbl_help.Top)
            .pnl_c.Width = dsgn.int_bt_w
            .pnl_c.Height = .Height - .pnl_c.Top - int_gap
            .bt_close.Location = New Point(0, .pnl_c.Height - dsgn.int_bt_h)
            .bt_close.Width = dsgn.int_bt_w
            .bt_close.Height = dsgn.int_bt_h

            ' The title and subtitle occupy the right half of pnl_a, 20 pixels short of its edge,
            ' and are stacked 5 pixels apart.
            .lbl_title.Width = .pnl_a.Width * 0.5 - 20
            .lbl_title.Height = 15
            .lbl_title.Location = New Point(.pnl_a.Width * 0.5, 10)
            .lbl_subtitle.Width = .lbl_title.Width
            .lbl_subtitle.Height = 15
            .lbl_subtitle.Location = New Point(.lbl_title.Left, .lbl_title.Top + .lbl_title.Height + 5)

            ' lbl_main sits 20 pixels above the table and matches its width.
            .lbl_main.Location = New Point(.tbl_help.Left, .tbl_help.Top - 20)
            .lbl_main.Width = .tbl_help.Width
            .lbl_main.Height = dsgn.int_lbl_main_h

            ' lbl_info fills the space between pnl_a and lbl_main. With the numbers above, it
            ' starts at 68 and lbl_main.Top is 118, giving a height of 118 - 68 - 5 = 45.
            .lbl_info.Location = New Point(20, .pnl_a.Top + .pnl_a.Height + 5)
            .lbl_info.Width = .Width - 40 : .lbl_info.Height = .lbl_main.Top - .lbl_info.Top - 5

        End With

    End Sub

#End Region

#End Region

End Module
