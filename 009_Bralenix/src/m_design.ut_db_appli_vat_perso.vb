' Positions, sizes and shows or hides the controls of the forms frm_ut_db, frm_ut_appli,
' frm_ut_appli_cfg, frm_ut_vat and frm_ut_perso, one Friend Sub per form, each working inside a
' With block on that form. Each routine first hides the list and edit controls its form does not
' use, then places the rest relative to anchors such as lbl_main, pnl_a and pnl_c, or to controls
' set earlier in the same routine. Statement order therefore matters: a control must get its final
' Location and size before a later line reads its Left, Top, Width or Height. Fractional results
' such as top * 1.3 are converted to whole pixels when passed to Point. Anchors are read when the
' routine runs, so later changes to them are not followed.
Partial Module m_design

    Friend Sub sub_dsgn_ut_db()

        With frm_ut_db
            .bt_add.visible = False
            .bt_modify.visible = False
            .bt_delete.visible = False
            .bt_cancel.visible = False
            .bt_validate.visible = False
            .lbl_counter.visible = False
            .lbl_info.visible = False
            .dgv_list.visible = False

            .bt_db_folder_path.visible = False
            .lbl_folder_path.visible = False
            ' The folder button is hidden above but still placed and sized, because almost every
            ' other control in this routine takes its left edge, width or height from it.
            .bt_db_folder_path.Location = New Point(.lbl_main.left + 10, .pnl_a.height + 30)
            .bt_db_folder_path.width = m_varsys.dsgn.int_bt_w * 1.5
            .bt_db_folder_path.height = m_varsys.dsgn.int_bt_h

            ' Depends on bt_db_folder_path.Top set just above, so the two statements cannot be
            ' swapped.
            .lbl_main_2.Location = New Point(.lbl_main.left, .bt_db_folder_path.top + 40)
            .lbl_main_2.width = .lbl_main.width
            .lbl_main_2.height = .lbl_main.height * 0.2

            ' The title shares the row of the hidden folder button, so it takes that row in the
            ' visible layout.
            .lbl_db_title.Location = New Point(.lbl_main_2.left, .bt_db_folder_path.top)
            .lbl_db_title.width = .lbl_main.width

            .bt_db_save.Location = New Point(.bt_db_folder_path.left, .lbl_main_2.top + 30)
            .bt_db_save.width = .bt_db_folder_path.width
            .bt_db_save.height = .bt_db_folder_path.height

            ' Rows below the save button are multiples of its Top rather than fixed offsets, so
            ' spacing grows with the absolute position: with bt_db_save.Top = 200, restore lands
            ' at 260, empty at 320 and lbl_db_save_auto at 380.
            .bt_db_restore.Location = New Point(.bt_db_folder_path.left, .bt_db_save.top * 1.3)
            .bt_db_restore.width = .bt_db_folder_path.width
            .bt_db_restore.height = .bt_db_folder_path.height

            .bt_db_empty.Location = New Point(.bt_db_folder_path.left, .bt_db_save.top * 1.6)
            .bt_db_empty.width = .bt_db_folder_path.width
            .bt_db_empty.height = .bt_db_folder_path.height

            .lbl_db_save_auto.Location = New Point(.bt_db_folder_path.left, .bt_db_save.top * 1.9)
            .lbl_db_save_auto.width = .bt_db_folder_path.width

            ' From here on the rows use fixed pixel offsets (30, 18, 20, 50), chained from the
            ' previous control's Top.
            .lbl_db_activated_pc.Location = New Point(.bt_db_folder_path.left, .lbl_db_save_auto.top + 30)
            .lbl_db_activated_pc.width = .bt_db_save.width

            .cbx_db_activated_pc.Location = New Point(.bt_db_folder_path.left, .lbl_db_activated_pc.top + 18)
            .cbx_db_activated_pc.width = .bt_db_save.width

            ' Indented 20 px and 40 px narrower than the folder button, so it sits centred under
            ' the check box.
            .bt_db_folder_save.Location = New Point(.bt_db_folder_path.left + 20, .cbx_db_activated_pc.top + 20)
            .bt_db_folder_save.width = .bt_db_folder_path.width - 40
            .bt_db_folder_save.height = .bt_db_folder_path.height

            .lbl_db_activated_cloud.Location = New Point(.lbl_db_activated_pc.left, .bt_db_folder_save.top + 50)
            .lbl_db_activated_cloud.width = .lbl_db_activated_pc.width

            .cbx_db_activated_cloud.Location = New Point(.bt_db_folder_path.left, .lbl_db_activated_cloud.top + 18)
            .cbx_db_activated_cloud.width = .cbx_db_activated_pc.width

            .bt_db_cloud.Location = New Point(.bt_db_folder_save.left, .cbx_db_activated_cloud.top + 20)
            .bt_db_cloud.width = .bt_db_folder_save.width
            .bt_db_cloud.height = .bt_db_folder_save.height


            ' The right-hand description column starts 20 px right of the button column. It is
            ' placed last because its height reads lbl_main_2.Top.
            .lbl_folder_path.Location = New Point(.bt_db_folder_path.left + .bt_db_folder_path.width + 20, .bt_db_folder_path.top)
            ' Width is lbl_main.Width minus the button column's left offset and width, so it
            ' narrows when the buttons widen.
            .lbl_folder_path.width = .lbl_main.width - .bt_db_folder_path.left - .bt_db_folder_path.width
            ' Height runs from the folder button's row down to lbl_main_2, filling the gap between
            ' them.
            .lbl_folder_path.height = .lbl_main_2.top - .bt_db_folder_path.top

            .lbl_db_save.Location = New Point(.lbl_folder_path.left, .bt_db_save.top)
            .lbl_db_save.width = .lbl_folder_path.width
            ' Height is the vertical step between the save and restore buttons, so each
            ' description label fills its button's row without overlapping the next one; the
            ' restore and empty labels reuse this height.
            .lbl_db_save.height = .bt_db_restore.top - .bt_db_save.top

            .lbl_db_restore.Location = New Point(.lbl_folder_path.left, .bt_db_restore.top)
            .lbl_db_restore.width = .lbl_folder_path.width
            .lbl_db_restore.height = .lbl_db_save.height

            .lbl_db_empty.Location = New Point(.lbl_folder_path.left, .bt_db_empty.top)
            .lbl_db_empty.width = .lbl_folder_path.width
            .lbl_db_empty.height = .lbl_db_save.height

            .lbl_db_save_auto_info.Location = New Point(.lbl_folder_path.left, .lbl_db_save_auto.top)
            .lbl_db_save_auto_info.width = .lbl_folder_path.width
            ' Height runs from lbl_db_save_auto's top to the bottom edge of bt_db_folder_save, so
            ' this text spans the whole block of auto-save controls.
            .lbl_db_save_auto_info.height = .bt_db_folder_save.top + .bt_db_folder_save.height - .lbl_db_save_auto.top


        End With
    End Sub

    ''' <summary>
    ''' Builds a two-column form: labels down the left half of lbl_main and their editors in the
    ''' right half, aligned row by row on the label tops.
    ''' </summary>
    Friend Sub sub_dsgn_ut_appli()

        Dim int_x, int_txt_left As Integer
        int_x = 100

        With frm_ut_appli

            .bt_add.visible = False
            .bt_delete.visible = False
            .bt_cancel.visible = False
            .bt_validate.visible = False
            .lbl_info.visible = False
            .dgv_list.visible = False

            ' lbl_appli.Top is the base for every later row. With lbl_main.Top = 40 it is 70, and
            ' the multipliers below give rows at 84, 98, 126, 140, 168 and 182, with wider gaps
            ' between groups.
            .lbl_appli.Location = New Point(.lbl_main.left, .lbl_main.top + 30)
            .lbl_appli.width = .lbl_main.width * 0.5

            .lbl_version.Location = New Point(.lbl_appli.left, .lbl_appli.top * 1.2)
            .lbl_version.width = .lbl_appli.width

            .lbl_cur.Location = New Point(.lbl_appli.left, .lbl_appli.top * 1.4)
            .lbl_cur.width = .lbl_appli.width

            .lbl_open_pw.Location = New Point(.lbl_appli.left, .lbl_appli.top * 1.8)
            .lbl_open_pw.width = .lbl_appli.width

            .lbl_password.Location = New Point(.lbl_appli.left, .lbl_appli.top * 2)
            .lbl_password.width = .lbl_appli.width

            .lbl_logo.Location = New Point(.lbl_appli.left, .lbl_appli.top * 2.4)
            .lbl_logo.width = .lbl_appli.width

            .lbl_sign.Location = New Point(.lbl_appli.left, .lbl_appli.top * 2.6)
            .lbl_sign.width = .lbl_appli.width

            ' The editor column starts at the right edge of the labels, which are half of lbl_main
            ' wide.
            .txt_appli.Location = New Point(.lbl_appli.left + .lbl_appli.width, .lbl_appli.top)
            .txt_appli.width = .lbl_appli.width
            .txt_appli.BorderStyle = BorderStyle.FixedSingle

            ' The version and currency lists have a fixed 50 x 18 size, so they do not scale with
            ' the form.
            .lst_version.Location = New Point(.txt_appli.left, .lbl_version.top)
            .lst_version.Width = 50
            .lst_version.height = 18

            .lst_cur.Location = New Point(.txt_appli.left, .lbl_cur.top)
            .lst_cur.Width = .lst_version.Width
            .lst_cur.height = .lst_version.height

            .cbx_open_pw.Location = New Point(.txt_appli.left, .lbl_open_pw.top)
            .cbx_logo.Location = New Point(.txt_appli.left, .lbl_logo.top)
            .cbx_sign.Location = New Point(.txt_appli.left, .lbl_sign.top)

            ' Raised 2 px above the label top so the taller button lines up with the label text;
            ' bt_logo and bt_sign use the same offset.
            .bt_pw.Location = New Point(.txt_appli.left, .lbl_password.top - 2)
            .bt_pw.width = 60
            .bt_pw.height = 20

            ' Placed 5 px right of the 50 px version list, which is txt_appli.Left + 55, so the
            ' button sits beside cbx_logo in the same column.
            .bt_logo.Location = New Point(.lst_version.left + .lst_version.width + 5, .lbl_logo.top - 2)
            .bt_logo.width = .bt_pw.width
            .bt_logo.height = .bt_pw.height

            .bt_sign.Location = New Point(.bt_logo.left, .lbl_sign.top - 2)
            .bt_sign.width = .bt_pw.width
            .bt_sign.height = .bt_pw.height


            ' Placed 10 px right of lbl_main, 1 px higher and 2 px taller, so it frames the header
            ' label vertically.
            .bt_reset.Location = New Point(.lbl_main.left + .lbl_main.width + 10, .lbl_main.top - 1)
            .bt_reset.width = 50
            .bt_reset.height = .lbl_main.height + 2

            .bt_default.Location = New Point(.bt_reset.left, .txt_appli.top)
            .bt_default.width = 60
            ' bt_modify is not hidden here, so its height is still valid as a reference.
            .bt_default.height = .bt_modify.height * 0.8

        End With

    End Sub

    ''' <summary>
    ''' Same two-column pattern as sub_dsgn_ut_appli: labels on the left half of lbl_main, drop-down
    ''' lists to their right.
    ''' </summary>
    Friend Sub sub_dsgn_ut_appli_cfg()

        Dim int_x, int_txt_left As Integer
        int_x = 100

        With frm_ut_appli_cfg

            .bt_add.visible = False
            .bt_delete.visible = False
            .bt_cancel.visible = False
            .bt_validate.visible = False
            .lbl_info.visible = False
            .dgv_list.visible = False

            .lbl_corpnb.Location = New Point(.lbl_main.left, .lbl_main.top + 30)
            .lbl_corpnb.width = .lbl_main.width * 0.5

            ' Rows are multiples of lbl_corpnb.Top. With lbl_corpnb.Top = 60 they fall at 75, 102,
            ' 117, 144, 171 and 186, so the gaps mark groups of fields.
            .lbl_vatnb.Location = New Point(.lbl_corpnb.left, .lbl_corpnb.top * 1.25)
            .lbl_vatnb.width = .lbl_corpnb.width

            .lbl_vat.Location = New Point(.lbl_corpnb.left, .lbl_corpnb.top * 1.7)
            .lbl_vat.width = .lbl_corpnb.width

            .lbl_vat_ex.Location = New Point(.lbl_corpnb.left, .lbl_corpnb.top * 1.95)
            .lbl_vat_ex.width = .lbl_corpnb.width

            .lbl_term.Location = New Point(.lbl_corpnb.left, .lbl_corpnb.top * 2.4)
            .lbl_term.width = .lbl_corpnb.width

            .lbl_profil.Location = New Point(.lbl_corpnb.left, .lbl_corpnb.top * 2.85)
            .lbl_profil.width = .lbl_corpnb.width

            .lbl_acount.Location = New Point(.lbl_corpnb.left, .lbl_corpnb.top * 3.1)
            .lbl_acount.width = .lbl_corpnb.width

            ' Each list starts 10 px right of its label column and 4 px above its label's top, so
            ' the text of both lines up; every list below repeats the 4 px lift.
            .lst_corpnb.Location = New Point(.lbl_corpnb.left + .lbl_corpnb.width + 10, .lbl_corpnb.top - 4)
            .lst_corpnb.width = .lbl_main.width * 0.4
            .lst_corpnb.height = 18

            .lst_vatnb.Location = New Point(.lst_corpnb.left, .lbl_vatnb.top - 4)
            .lst_vatnb.Width = .lst_corpnb.Width
            .lst_vatnb.height = .lst_corpnb.height

            .lst_vat.Location = New Point(.lst_corpnb.left, .lbl_vat.top - 4)
            ' The VAT rate list is only 40 % as wide as the other lists.
            .lst_vat.Width = .lst_corpnb.Width * 0.4
            .lst_vat.height = .lst_corpnb.height

            .lst_vat_ex.Location = New Point(.lst_corpnb.left, .lbl_vat_ex.top - 4)
            .lst_vat_ex.Width = .lst_corpnb.Width
            .lst_vat_ex.height = .lst_corpnb.height

            .lst_term.Location = New Point(.lst_corpnb.left, .lbl_term.top - 4)
            .lst_term.Width = .lst_corpnb.Width
            .lst_term.height = .lst_corpnb.height

            .lst_profil.Location = New Point(.lst_corpnb.left, .lbl_profil.top - 4)
            .lst_profil.Width = .lst_corpnb.Width
            .lst_profil.height = .lst_corpnb.height

            .lst_acount.Location = New Point(.lst_corpnb.left, .lbl_acount.top - 4)
            .lst_acount.Width = .lst_corpnb.Width
            .lst_acount.height = .lst_corpnb.height

        End With

    End Sub

    ' VAT ================================================================================================================================================
    Friend Sub sub_dsgn_ut_vat()

        ' Lays out the VAT form: the report viewer and edit buttons are hidden, and print and
        ' preview buttons plus a period group box are placed in pnl_c, where the hidden buttons
        ' were.
        With frm_ut_vat

            .rpv.Visible = False
            .bt_add.visible = False
            .bt_modify.visible = False
            .bt_delete.visible = False
            .bt_cancel.visible = False
            .bt_validate.visible = False
            .lbl_counter.visible = False
            .lbl_info.visible = False
            .pct_help.visible = False

            ' Styled before being reparented into pnl_c. It reuses the coordinates of the hidden
            ' bt_modify, and bt_preview reuses those of bt_delete.
            m_varsys.dsgn.sub_dsgn_bt_c(.bt_print)
            .bt_print.Parent = .pnl_c
            .bt_print.Location = New Point(.bt_modify.left, .bt_modify.top)

            m_varsys.dsgn.sub_dsgn_bt_c(.bt_preview)
            .bt_preview.Parent = .pnl_c
            .bt_preview.Location = New Point(.bt_delete.left, .bt_delete.top)

            .gbx_periode.Parent = .pnl_c
            .gbx_periode.Location = New Point(.bt_add.left, 0)
            ' Width is pnl_c's width less bt_add.Left on each side, so the group box keeps equal
            ' left and right margins inside the panel.
            .gbx_periode.Size = New System.Drawing.Size(.pnl_c.Width - .bt_add.left * 2, 50)

            ' With the 50 px group box height the quarterly option sits at y = 10 and the monthly
            ' one at y = 30. MaximumSize keeps both within the box width minus 15 px and 17 px
            ' high.
            .rb_quartly.Location = New Point(10, .gbx_periode.Height * 0.2)
            .rb_quartly.MaximumSize = New System.Drawing.Size(.gbx_periode.Width - 15, 17)
            .rb_month.Location = New Point(.rb_quartly.left, .gbx_periode.Height * 0.6)
            .rb_month.MaximumSize = .rb_quartly.MaximumSize

            ' Width must be set first because the next line subtracts it. Adding pnl_c.Left turns
            ' the group box's right edge from pnl_c coordinates into those of pnl_c's container,
            ' so the year list ends flush with the group box, on the header row.
            .lst_year.Width = 60
            .lst_year.Location = New Point(.pnl_c.Left + .gbx_periode.left + .gbx_periode.width - .lst_year.width, .lbl_main.top)

            ' The four fractions add up to 1.0 of the grid width. For a 600 px grid the columns
            ' get 150, 90, 180 and 180 px.
            .dgv_list_col_1.Width = .dgv_list.Width * 0.25
            .dgv_list_col_2.Width = .dgv_list.Width * 0.15
            .dgv_list_col_3.Width = .dgv_list.Width * 0.3
            .dgv_list_col_4.Width = .dgv_list.Width * 0.3

            m_varsys.dsgn.sub_dsgn_dgv_lst(.dgv_list)
            ' With auto-generation off, binding a data source fills only the columns defined on
            ' the form. With user add and delete off, no blank new-row line is shown and users
            ' cannot delete rows.
            .dgv_list.AutoGenerateColumns = False
            .dgv_list.AllowUserToAddRows = False
            .dgv_list.AllowUserToDeleteRows = False

            ' Columns 2 to 4 are right-aligned in both header and cells, with 5, 2 and 5 px of
            ' right padding that keep the numbers off the cell border.
            .dgv_list_col_2.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_2.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_2.DefaultCellStyle.Padding = New Padding(0, 0, 5, 0)
            .dgv_list_col_3.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_3.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_3.DefaultCellStyle.Padding = New Padding(0, 0, 2, 0)
            .dgv_list_col_4.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_4.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .dgv_list_col_4.DefaultCellStyle.Padding = New Padding(0, 0, 5, 0)

            ' "00" pads column 1 to two digits, for example 3 shows as 03. "N2" shows column 2
            ' with two decimals and the culture's group separators.
            .dgv_list_col_1.DefaultCellStyle.Format = "00"
            .dgv_list_col_2.DefaultCellStyle.Format = "N2"
            .dgv_list_col_3.DefaultCellStyle.Format = "# ##0.#0"
            .dgv_list_col_4.DefaultCellStyle.Format = "# ##0.#0"
            ' A null or DBNull value in column 4 is displayed as "0" instead of an empty cell.
            .dgv_list_col_4.DefaultCellStyle.NullValue = "0"

        End With


    End Sub

    ''' <summary>
    ''' Lays out the profile form: a label and text box for each field, stacked with a row pitch
    ''' that follows the form height.
    ''' </summary>
    Friend Sub sub_dsgn_ut_perso()

        Dim int_x, int_txt_left As Integer
        ' Row pitch is 3.7 % of the form height. For a 700 px form, 25.9 becomes 26, and the last
        ' row, lbl_info_ag, lands 13 pitches (338 px) below lbl_profil.
        int_x = CInt(frm_ut_perso.Height * 0.037)

        With frm_ut_perso

            .h_pnl.Visible = False
            .lbl_info.visible = False
            .lbl_counter.visible = False

            .dgv_list.visible = False

            .bt_duplicate.Parent = .pnl_c
            ' Moved into pnl_c and placed five button heights above bt_add, with the same size.
            ' For example, bt_add at Top 300 and 30 px high puts it at Top 150.
            .bt_duplicate.Location = New Point(.bt_add.Left, .bt_add.Top - .bt_add.Height * 5)
            .bt_duplicate.Width = .bt_add.Width
            .bt_duplicate.Height = .bt_add.Height

            ' Adding pnl_c.Left converts bt_add's left offset inside pnl_c into the coordinates
            ' used for the pictures, so they line up with the panel's buttons.
            .pct_left.Location = New Point(.pnl_c.Left + .bt_add.Left, .lbl_main.Top + 5)
            .pct_right.Location = New Point(.pct_left.Left + 20, .pct_left.Top)

            .lbl_nb.Location = New Point(.pct_left.Left, .pct_left.Top + .pct_left.Height + 5)
            ' Spans both pictures plus 10 px, since pct_right starts only 20 px after pct_left's
            ' left edge.
            .lbl_nb.Width = .pct_left.Width + .pct_right.Width + 10

            .lbl_profil.Location = New Point(.lbl_main.Left, .lbl_main.Top + 30)
            ' Labels take 35 % of lbl_main's width. The text boxes start where the labels end and
            ' take the remaining width, so their right edges meet lbl_main's right edge.
            .lbl_profil.Width = .lbl_main.Width * 0.35

            ' Each row is chained from the previous label's Top, so inserting or reordering a row
            ' shifts every row below it.
            .lbl_denom.Location = New Point(.lbl_profil.Left, .lbl_profil.Top + int_x)
            .lbl_denom.Width = .lbl_profil.Width
            .lbl_name.Location = New Point(.lbl_profil.Left, .lbl_denom.Top + int_x)
            .lbl_name.Width = .lbl_profil.Width
            .lbl_address.Location = New Point(.lbl_profil.Left, .lbl_name.Top + int_x)
            .lbl_address.Width = .lbl_profil.Width
            .lbl_place.Location = New Point(.lbl_profil.Left, .lbl_address.Top + int_x)
            .lbl_place.Width = .lbl_profil.Width

            .lbl_phone.Location = New Point(.lbl_profil.Left, .lbl_place.Top + int_x)
            .lbl_phone.Width = .lbl_profil.Width
            .lbl_mobile.Location = New Point(.lbl_profil.Left, .lbl_phone.Top + int_x)
            .lbl_mobile.Width = .lbl_profil.Width
            .lbl_mail.Location = New Point(.lbl_profil.Left, .lbl_mobile.Top + int_x)
            .lbl_mail.Width = .lbl_profil.Width
            ' The three mail sub-rows are indented 10 px and 10 px narrower, so they keep the same
            ' right edge as the other rows. The matching text boxes get the same indent.
            .lbl_mail_contact.Location = New Point(.lbl_profil.Left + 10, .lbl_mail.Top + int_x)
            .lbl_mail_contact.Width = .lbl_profil.Width - 10
            .lbl_mail_supply.Location = New Point(.lbl_mail_contact.Left, .lbl_mail_contact.Top + int_x)
            .lbl_mail_supply.Width = .lbl_mail_contact.Width
            .lbl_mail_invoicing.Location = New Point(.lbl_mail_contact.Left, .lbl_mail_supply.Top + int_x)
            .lbl_mail_invoicing.Width = .lbl_mail_contact.Width
            .lbl_web.Location = New Point(.lbl_profil.Left, .lbl_mail_invoicing.Top + int_x)
            .lbl_web.Width = .lbl_profil.Width
            .lbl_teaser.Location = New Point(.lbl_profil.Left, .lbl_web.Top + int_x)
            .lbl_teaser.Width = .lbl_profil.Width
            .lbl_info_ag.Location = New Point(.lbl_profil.Left, .lbl_teaser.Top + int_x)
            .lbl_info_ag.Width = .lbl_profil.Width

            ' Text boxes take their Top from the labels placed above, so the label rows must be
            ' laid out first.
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

End Module
