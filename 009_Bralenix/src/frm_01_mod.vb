''' <summary>
''' Provides the base layout and behaviour for a full-screen print form, which subclasses extend by
''' overriding its Overridable members. On load it links the context menu items to the button
''' handlers, then applies fonts, colours, layout and localized texts in that order. The layout is
''' sized from dsgn's screen values and places a tab control, a side panel of action buttons and a
''' row of radio buttons. Print and preview share one counter in My.Settings, which is spent while
''' gstr_rgst is "no". Most event handlers are empty here, so their behaviour comes from an
''' overriding class.
''' </summary>
Public Class frm_01_mod

#Region "load"

    Friend Overridable Sub frm_01_mod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form starts fully transparent, and nothing in this class raises Opacity again.
        Me.Opacity = 0
        Me.ContextMenuStrip = cntm_mod
        ' The context menu items reuse the button handlers, so an override of a button handler
        ' also changes the matching menu item.
        AddHandler cntm_mod_option.Click, AddressOf bt_option_Click
        AddHandler cntm_mod_print.Click, AddressOf bt_print_Click
        AddHandler cntm_mod_preview.Click, AddressOf bt_view_Click
        AddHandler cntm_mod_close.Click, AddressOf bt_close_Click

        ' Fonts are applied before layout because sub_dsgn_mod stacks txt_2 under txt_1 using
        ' txt_1.Height, and a single-line TextBox takes its height from its font.
        Call sub_fonts_mod()
        Call sub_clr_mod()
        Call sub_dsgn_mod()
        Call sub_txt_mod()
        Me.Text = gstr_appli
    End Sub

    Friend Overridable Sub frm_01_mod_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
    End Sub

#End Region

    Private Sub frm_01_mod_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' F1 clicks the help menu item of the MDI parent form, so it gives the same result as
            ' choosing that menu entry.
            Bralenix.frm_01_mdi.HelpMenu_help.PerformClick()
        End If

        If e.KeyCode = Keys.F5 Then
            ' F5 opens frm_mail through sub_open_modal.
            Call sub_open_modal(frm_mail)
        End If
    End Sub

#Region "selection"

    Friend Overridable Sub lst_selection_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_selection.SelectedValueChanged
    End Sub

    Friend Overridable Sub lst_selection_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_selection.TextChanged
    End Sub

    Friend Overridable Sub txt_1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_1.Leave
    End Sub

    Friend Overridable Sub txt_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_1.TextChanged
    End Sub

    Friend Overridable Sub txt_1_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt_1.Validating
    End Sub

    Friend Overridable Sub txt_1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_1.Validated
    End Sub

    Friend Overridable Sub rb_list_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_list_1.Click
    End Sub

    Friend Overridable Sub rb_list_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_list_2.Click

    End Sub

    Friend Overridable Sub rb_list_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_list_3.Click
    End Sub

    Friend Overridable Sub rb_list_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_list_4.Click

    End Sub
    Friend Overridable Sub rb_list_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_list_5.Click
    End Sub

    Friend Overridable Sub rb_list_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_list_6.Click
    End Sub

    Friend Overridable Sub bt_option_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_option.Click
    End Sub

    ''' <summary>
    ''' While gstr_rgst is "no", each click uses up one unit of the stored print allowance. For
    ''' example, with st_print = 3 the message shows 3 and 2 is saved. With any other gstr_rgst
    ''' value, this base method does nothing.
    ''' </summary>
    Friend Overridable Sub bt_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_print.Click

        Dim st As Integer

        st = My.Settings.st_print

        If gstr_rgst = "no" Then
            If st > 0 Then
                ' The message shows the count from before the decrement.
                MsgBox(lng.str_print_info & st)
                st = st - 1
                My.Settings.st_print = st
                ' Saving right away keeps the lower count after the application restarts.
                My.Settings.Save()
            Else
                ' When the allowance is zero or below, both print and preview are disabled and no
                ' message is shown.
                bt_print.Enabled = False
                bt_view.Enabled = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' Uses the same st_print counter as bt_print_Click, so previews and prints draw from one
    ''' shared allowance.
    ''' </summary>
    Friend Overridable Sub bt_view_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_view.Click

        Dim st As Integer

        st = My.Settings.st_print

        If gstr_rgst = "no" Then
            If st > 0 Then
                MsgBox(lng.str_print_info & st)
                st = st - 1
                My.Settings.st_print = st
                My.Settings.Save()
            Else
                bt_print.Enabled = False
                bt_view.Enabled = False
            End If

        End If
    End Sub

    Friend Overridable Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
    End Sub

    Friend Overridable Sub tbp_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbp_01.Click

    End Sub

    Friend Overridable Sub tbp_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbp_02.Click

    End Sub

    Friend Overridable Sub tbp_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbp_03.Click

    End Sub

    Friend Overridable Sub tbp_01_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbp_01.Enter


    End Sub

    Friend Overridable Sub tbp_02_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbp_02.Enter


    End Sub

    Friend Overridable Sub tbp_03_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbp_03.Enter


    End Sub

#End Region

#Region "TXT comment_me.vb"
    ''' <summary>
    ''' Sets the visible texts from the lng strings. The context menu items reuse the button
    ''' captions so that both stay in step.
    ''' </summary>
    Friend Overridable Sub sub_txt_mod()

        bt_option.Text = lng.str_bt_selection
        bt_print.Text = lng.str_bt_print
        bt_view.Text = lng.str_bt_preview
        bt_close.Text = lng.str_bt_close

        cntm_mod_option.Text = lng.str_bt_selection
        cntm_mod_print.Text = lng.str_bt_print
        cntm_mod_preview.Text = lng.str_bt_preview
        cntm_mod_close.Text = lng.str_bt_close
        cntm_mod_cancel.Text = lng.str_bt_cancel
        cntm_mod_validate.Text = lng.str_bt_validate

    End Sub
#End Region

#Region "design"
    ''' <summary>
    ''' Lays out the form from the screen size. For example, a 1920x1080 screen gives Location (192,
    ''' 32), Width 1536 and Height 1026. From that, tbc_1 is 1229 wide and 821 high, with tabs 234
    ''' wide, and pnl_c starts at x 1259 and is 277 wide.
    ''' </summary>
    Friend Overridable Sub sub_dsgn_mod()

        Dim int_bottom As Integer = 100

        Me.Location = New Point(CInt(dsgn.int_screen_w * 0.1), CInt(dsgn.int_screen_h * 0.03))
        Me.Width = CInt(dsgn.int_screen_w * 0.8)
        Me.Height = CInt(dsgn.int_screen_h * 0.95)
        ' MinimumSize is set before any child uses Me.Width or Me.Height. On a small screen, the
        ' form is first enlarged to 1093x692, and the panels are then sized from that enlarged
        ' form.
        Me.MinimumSize = New Size(1093, 692)

        pnl_a.Location = New Point(0, 0)
        pnl_a.Width = Me.Width
        pnl_a.Height = dsgn.int_pnl_a_h

        ' pnl_b is anchored 80 pixels above the form's bottom edge, while its height comes from
        ' dsgn.
        pnl_b.Location = New Point(0, Me.Height - 80)
        pnl_b.Width = Me.Width
        pnl_b.Height = dsgn.int_pnl_b_h

        tbc_1.Location = New Point(30, 105)
        tbc_1.Width = CInt(Me.Width * 0.8)
        ' int_bottom leaves a 100-pixel strip below tbc_1 and pnl_c.
        tbc_1.Height = Me.Height - tbc_1.Top - int_bottom
        tbc_1.ItemSize = New Size(CInt(tbc_1.Width * 0.19), 25)
        ' Fixed mode is needed for ItemSize to set each tab to 19% of the control's width.
        tbc_1.SizeMode = TabSizeMode.Fixed
        tbc_1.MinimumSize = New Size(700, 300)

        txt_1.Parent = tbp_01
        txt_1.Location = New Point(CInt(tbc_1.Width * 0.05), CInt(tbc_1.Height * 0.1))
        txt_1.Width = CInt(tbc_1.Width * 0.4)

        txt_2.Parent = tbp_01
        txt_2.Location = New Point(txt_1.Left, txt_1.Top + txt_1.Height + 5)
        txt_2.Width = txt_1.Width

        ' pnl_c sits just right of tbc_1 and starts below the tab headers, so its top lines up
        ' with the page area.
        pnl_c.Location = New Point(tbc_1.Left + tbc_1.Width, tbc_1.Top + tbc_1.ItemSize.Height)
        pnl_c.Width = Me.Width - tbc_1.Left - tbc_1.Width
        pnl_c.Height = Me.Height - pnl_c.Top - int_bottom
        pnl_c.MinimumSize = New Size(dsgn.int_bt_w, 375)

        ' dsgn.sub_dsgn_bt_c runs before each button is positioned, so the centring and bottom
        ' alignment use the size it leaves.
        dsgn.sub_dsgn_bt_c(bt_option)
        bt_option.Location = New Point(CInt((pnl_c.Width - bt_option.Width) * 0.5), 0)

        dsgn.sub_dsgn_bt_c(bt_print)
        bt_print.Location = New Point(bt_option.Left, CInt(pnl_c.Height * 0.4))

        dsgn.sub_dsgn_bt_c(bt_view)
        bt_view.Location = New Point(bt_option.Left, CInt(bt_print.Top + bt_print.Height + pnl_c.Height * 0.03))

        dsgn.sub_dsgn_bt_c(bt_close)
        ' bt_close is aligned to the bottom of pnl_c.
        bt_close.Location = New Point(bt_option.Left, pnl_c.Height - bt_close.Height)

        lst_selection.Size = New Size(180, 20)
        lst_selection.Location = New Point(30, 48)

        lbl_title.Width = CInt(pnl_a.Width * 0.5 - 20)
        lbl_title.Height = 25
        lbl_title.Location = New Point(CInt(pnl_a.Width * 0.5), 20)

        lbl_subtitle.Width = lbl_title.Width
        lbl_subtitle.Height = lst_selection.Height
        lbl_subtitle.Location = New Point(lbl_title.Left, lst_selection.Top)

        lbl_type.Location = New Point(lst_selection.Left, 7)

        lbl_main.Parent = tbp_01
        lbl_main.Location = New Point(CInt(tbc_1.Width * 0.05), 50)
        lbl_main.Width = CInt(tbc_1.Width * 0.9)
        lbl_main.Height = dsgn.int_lbl_main_h

        ' lbl_counter is a 35-pixel child placed at the right end of lbl_main and given the same
        ' height.
        lbl_counter.Parent = lbl_main
        lbl_counter.Width = 35
        lbl_counter.Location = New Point(lbl_main.Width - 35, 0)
        lbl_counter.Height = lbl_main.Height

        gbx_list.Parent = tbp_01
        gbx_list.Location = New Point(txt_1.Left, 3)
        gbx_list.Width = 600
        gbx_list.Height = 40

        rb_list_1.Parent = gbx_list
        rb_list_2.Parent = gbx_list
        rb_list_3.Parent = gbx_list
        rb_list_4.Parent = gbx_list
        rb_list_5.Parent = gbx_list
        rb_list_6.Parent = gbx_list

        ' The six radio buttons sit on one row, 100 pixels apart, inside the 600-pixel group box.
        rb_list_1.Location = New Point(8, 16)
        rb_list_2.Location = New Point(100, rb_list_1.Top)
        rb_list_3.Location = New Point(200, rb_list_1.Top)
        rb_list_4.Location = New Point(300, rb_list_1.Top)
        rb_list_5.Location = New Point(400, rb_list_1.Top)
        rb_list_6.Location = New Point(500, rb_list_1.Top)

        ' These controls are positioned here but start hidden.
        lst_selection.Visible = False
        lbl_title.Visible = False
        lbl_subtitle.Visible = False

    End Sub

    ''' <summary>
    ''' Assigns fonts from dsgn. lbl_main's text is cleared here at load.
    ''' </summary>
    Friend Overridable Sub sub_fonts_mod()

        lbl_title.Font = dsgn.fnt_lbl_title
        lbl_subtitle.Font = dsgn.fnt_lbl_subtitle
        lbl_type.Font = dsgn.fnt_lbl_type
        lst_selection.Font = dsgn.fnt_lst_selection
        txt_1.Font = dsgn.fnt_txt_1
        txt_2.Font = dsgn.fnt_txt_2
        tbc_1.Font = dsgn.fnt_tbc
        lbl_main.Font = dsgn.fnt_lbl_main
        lbl_main.Text = ""
        lbl_counter.Font = dsgn.fnt_lbl_counter
        gbx_list.Font = dsgn.fnt_rb_lst

        Dim ctl As Control
        ' At load this runs before sub_dsgn_mod, so it only reaches the controls that gbx_list
        ' already holds at this point.
        For Each ctl In gbx_list.Controls
            ctl.Font = dsgn.fnt_rb_lst
        Next

    End Sub

    ''' <summary>
    ''' Applies the dsgn colour scheme. lbl_counter takes lbl_main's colours, so the counter appears
    ''' as part of that label.
    ''' </summary>
    Friend Overridable Sub sub_clr_mod()

        BackColor = dsgn.clr_fond
        pnl_a.BackColor = dsgn.clr_pnl_a
        pnl_b.BackColor = dsgn.clr_pnl_b
        pnl_c.BackColor = dsgn.clr_pnl_c
        lbl_title.ForeColor = dsgn.clr_title
        lbl_subtitle.ForeColor = dsgn.clr_subtitle
        lbl_type.ForeColor = dsgn.clr_type
        lst_selection.BackColor = dsgn.clr_lst_selection_bg
        lst_selection.ForeColor = dsgn.clr_lst_selection_fr
        lbl_main.ForeColor = dsgn.clr_lbl_main_fr
        lbl_main.BackColor = dsgn.clr_lbl_main_bg
        lbl_counter.ForeColor = dsgn.clr_lbl_main_fr
        lbl_counter.BackColor = dsgn.clr_lbl_main_bg
        txt_1.BackColor = dsgn.clr_txt_1_bg
        txt_1.ForeColor = dsgn.clr_txt_1_fr
        txt_2.BackColor = dsgn.clr_txt_2_bg
        txt_2.ForeColor = dsgn.clr_txt_2_fr

        Dim tbp As TabPage
        Dim ctl As Control

        ' All tab pages of tbc_1 get the same background colour.
        For Each tbp In tbc_1.TabPages
            tbp.BackColor = dsgn.clr_tbp
        Next

        gbx_list.ForeColor = dsgn.clr_gbx_fr
        gbx_list.BackColor = dsgn.clr_gbx_bg

        For Each ctl In gbx_list.Controls
            ctl.ForeColor = dsgn.clr_rb_lst
        Next

    End Sub
#End Region


End Class
