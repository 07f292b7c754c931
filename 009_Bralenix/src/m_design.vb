' Lays out the start, about, registration and registration message forms in code, one Friend Sub
' per form, by setting control positions and sizes. The start layout first reads the client area
' size of frm_01_mdi into m_varsys.dsgn. It then derives its bottom button bar, button row and
' picture block from that size. The other layouts work from each form's own Width and Height.
' Buttons are styled through m_varsys.dsgn.sub_dsgn_bt_cmd or sub_dsgn_bt_c before they are
' placed, so each placement reads the width and height that call leaves behind.
Partial Module m_design

#Region "Start"

    Friend Sub sub_dsgn_start()
        '----------------------------------------------------
        'Start
        '----------------------------------------------------
        With frm_start
            'Mdi
            For Each crl_mdi As Control In frm_01_mdi.Controls
                ' Takes the size of the first MdiClient among frm_01_mdi's controls. If there is
                ' none, int_mdi_h and int_mdi_w keep whatever values they held, and every
                ' placement below depends on them.
                If TypeOf crl_mdi Is MdiClient Then
                    m_varsys.dsgn.int_mdi_h = crl_mdi.Height
                    m_varsys.dsgn.int_mdi_w = crl_mdi.Width
                    Exit For
                End If
            Next
            'Buttons
            .pnl_b.Location = New Point(0, m_varsys.dsgn.int_mdi_h - 50)
            .pnl_b.Width = m_varsys.dsgn.int_mdi_w
            .pnl_b.Height = m_varsys.dsgn.int_pnl_b_h
            .lbl_type.Location = New Point(20, 7)
            m_varsys.dsgn.sub_dsgn_bt_cmd(frm_start.bt_cmd_1)
            ' The first button's x is 15 percent of the client width, so a width of 1000 gives
            ' x=150.
            .bt_cmd_1.Location = New Point(CInt(m_varsys.dsgn.int_mdi_w * 0.15), 5)
            Dim int_cmd_lin As Integer = .bt_cmd_1.Top
            ' The gap is 1.5 percent of the panel width, which equals the client width, so a width
            ' of 1000 gives a gap of 15.
            Dim int_cmd_spc As Integer = CInt(.pnl_b.Width * 0.015)
            m_varsys.dsgn.sub_dsgn_bt_cmd(frm_start.bt_cmd_2)
            ' Each following button starts at the previous button's left plus bt_cmd_1's width
            ' plus the gap, so with 100-wide buttons the lefts run 150, 265, 380 and so on.
            .bt_cmd_2.Location = New Point(.bt_cmd_1.Left + .bt_cmd_1.Width + int_cmd_spc, int_cmd_lin)
            m_varsys.dsgn.sub_dsgn_bt_cmd(frm_start.bt_cmd_3)
            .bt_cmd_3.Location = New Point(.bt_cmd_2.Left + .bt_cmd_1.Width + int_cmd_spc, int_cmd_lin)
            m_varsys.dsgn.sub_dsgn_bt_cmd(frm_start.bt_cmd_4)
            .bt_cmd_4.Location = New Point(.bt_cmd_3.Left + .bt_cmd_1.Width + int_cmd_spc, int_cmd_lin)
            m_varsys.dsgn.sub_dsgn_bt_cmd(frm_start.bt_cmd_5)
            .bt_cmd_5.Location = New Point(.bt_cmd_4.Left + .bt_cmd_1.Width + int_cmd_spc, int_cmd_lin)
            m_varsys.dsgn.sub_dsgn_bt_cmd(frm_start.bt_cmd_6)
            .bt_cmd_6.Location = New Point(.bt_cmd_5.Left + .bt_cmd_1.Width + int_cmd_spc, int_cmd_lin)
            m_varsys.dsgn.sub_dsgn_bt_cmd(frm_start.bt_cmd_7)
            .bt_cmd_7.Location = New Point(.bt_cmd_6.Left + .bt_cmd_1.Width + int_cmd_spc, int_cmd_lin)
            m_varsys.dsgn.sub_dsgn_bt_cmd(frm_start.bt_cmd_8)
            ' bt_cmd_8 gets three gaps instead of one, which sets it apart from the first seven
            ' buttons.
            .bt_cmd_8.Location = New Point(.bt_cmd_7.Left + .bt_cmd_1.Width + (int_cmd_spc * 3), int_cmd_lin)
            ' The quit picture is a square whose side equals the button height, placed 60 pixels
            ' in from the panel's right edge.
            .pct_quit.Height = .bt_cmd_1.Height
            .pct_quit.Width = .bt_cmd_1.Height
            .pct_quit.Location = New Point(.pnl_b.Width - 60, int_cmd_lin)
            'Dibujo
            .pct_bralenix.Location = New Point(.bt_cmd_2.Left, CInt(m_varsys.dsgn.int_mdi_h * 0.30))
            .pct_bralenix.Size = New Size(150, 150)
            .lbl_hieronymus.Location = New Point(.pct_bralenix.Left, .pct_bralenix.Top + .pct_bralenix.Height + 5)
            .lbl_hieronymus.Size = New Size(.pct_bralenix.Width, 12)
            .lbl_patron.Location = New Point(.lbl_hieronymus.Left, .lbl_hieronymus.Top + .lbl_hieronymus.Height)
            .lbl_patron.Size = .lbl_hieronymus.Size
            ' The text block starts at bt_cmd_4's left, 30 pixels below the picture's top. The
            ' labels then stack downward using each label's current height, so they must already
            ' be sized when this runs.
            .lbl_appl.Location = New Point(.bt_cmd_4.Left, .pct_bralenix.Top + 30)
            .lbl_text.Location = New Point(.lbl_appl.Left + 10, .lbl_appl.Top + .lbl_appl.Height)
            .lbl_version.Location = New Point(.lbl_text.Left, .lbl_text.Top + .lbl_text.Height + 8)
            .img_flag.Location = New Point(.lbl_version.Left + 3, .lbl_version.Top + .lbl_version.Height + 8)
            .img_flag.Width = 24
            .img_flag.Height = 16
        End With
    End Sub

#End Region

#Region "About"

    Friend Sub sub_dsgn_about()
        '----------------------------------------------------
        'About
        '----------------------------------------------------
        With frm_about
            m_varsys.dsgn.sub_dsgn_bt_c(frm_about.bt_close)
            ' Centres the button horizontally: a 400-wide form and a 100-wide button give 150.
            ' CInt rounds halves to even, so 150.5 becomes 150. The bottom edge sits 40 pixels
            ' above the form's bottom.
            .bt_close.Location = New Point(CInt((.Width - .bt_close.Width) * 0.5), .Height - (.bt_close.Height + 40))
        End With
    End Sub

#End Region

#Region "Regist"

    Friend Sub sub_dsgn_rgst()
        '----------------------------------------------------
        'Regist form
        '----------------------------------------------------
        With frm_rgst
            m_varsys.dsgn.sub_dsgn_bt_c(frm_rgst.bt_ok)
            ' OK and Cancel sit on either side of the centre line with a 20-pixel gap each, and
            ' Cancel takes OK's top so both share a row.
            .bt_ok.Location = New Point(CInt(.Width * 0.5 - .bt_ok.Width - 20), .Height - (.bt_ok.Height + 40))
            m_varsys.dsgn.sub_dsgn_bt_c(frm_rgst.bt_cancel)
            .bt_cancel.Location = New Point(CInt(.Width * 0.5 + 20), .bt_ok.Top)
            ' The labels use the OK column at fixed tops of 160, 200 and 240, and the textboxes
            ' use the Cancel column at the same tops. Because both columns come from the button
            ' positions, the buttons must be placed first.
            .lbl_status.Location = New Point(.bt_ok.Left, 160)
            .lbl_user.Location = New Point(.bt_ok.Left, 200)
            ' The label width copies the width of pct_icon.
            .lbl_user.Width = .pct_icon.Width
            .txt_user.Location = New Point(.bt_cancel.Left, .lbl_user.Top)
            .txt_user.Width = .bt_cancel.Width
            .lbl_licence.Location = New Point(.lbl_user.Left, 240)
            .lbl_licence.Width = .lbl_user.Width
            .txt_licence.Location = New Point(.txt_user.Left, .lbl_licence.Top)
            .txt_licence.Width = .txt_user.Width
        End With
    End Sub

#End Region

#Region "Regist Main"

    Friend Sub sub_dsgn_rgst_main()
        '----------------------------------------------------
        'Regist main
        '----------------------------------------------------
        With frm_rgst_main
            .lbl_pc.Location = New Point(70, 135)
            .lbl_status.Location = New Point(.lbl_pc.Left, 150)
            .gbx_buy.Location = New Point(70, 185)
            ' The group boxes leave a 70-pixel margin on each side, so a 500-wide form gives 360.
            ' gbx_lcn sits 15 pixels below gbx_buy.
            .gbx_buy.Width = .Width - 140
            .gbx_buy.Height = 45
            .gbx_lcn.Location = New Point(.gbx_buy.Left, .gbx_buy.Top + .gbx_buy.Height + 15)
            .gbx_lcn.Width = .gbx_buy.Width
            .gbx_lcn.Height = 80
            .rb_buy.Location = New Point(20, 15)
            ' rb_activate and rb_lcnc share rb_buy's left and stack at 20 and 40.
            .rb_activate.Location = New Point(.rb_buy.Left, 20)
            .rb_lcnc.Location = New Point(.rb_buy.Left, 40)
            m_varsys.dsgn.sub_dsgn_bt_c(frm_rgst_main.bt_ok)
            .bt_ok.Location = New Point(CInt(.Width * 0.5 - .bt_ok.Width - 20), .Height - (.bt_ok.Height + 40))
            m_varsys.dsgn.sub_dsgn_bt_c(frm_rgst_main.bt_cancel)
            .bt_cancel.Location = New Point(CInt(.Width * 0.5 + 20), .bt_ok.Top)
            ' The help picture sits 38 pixels in from the form's right edge.
            .pct_help.Location = New Point(.Width - 38, 10)
        End With
    End Sub

    Friend Sub sub_dsgn_rgst_msg()
        '----------------------------------------------------
        'Regist msg   
        '----------------------------------------------------
        With frm_rgst_msg
            m_varsys.dsgn.sub_dsgn_bt_c(frm_rgst_msg.bt_ok)
            ' This form uses a 50-pixel bottom margin instead of 40.
            .bt_ok.Location = New Point(CInt(.Width * 0.5 - .bt_ok.Width - 20), .Height - (.bt_ok.Height + 50))
            m_varsys.dsgn.sub_dsgn_bt_c(frm_rgst_msg.bt_later)
            .bt_later.Location = New Point(CInt(.Width * 0.5 + 20), .bt_ok.Top)
        End With
    End Sub

    Friend Sub sub_dsgn_rgst_msg_pay()
        '----------------------------------------------------
        'Regist msg pay
        '----------------------------------------------------
        With frm_rgst_msg_pay
            m_varsys.dsgn.sub_dsgn_bt_c(frm_rgst_msg_pay.bt_ok)
            ' Centres the single button. Width / 2 is a floating-point division and CInt rounds
            ' the whole result, so a 401-wide form and a 101-wide button give 200.5 - 50.5 = 150.
            .bt_ok.Location = New Point(CInt(.Width * 0.5 - .bt_ok.Width / 2), .Height - (.bt_ok.Height + 50))
        End With
    End Sub

#End Region

End Module
