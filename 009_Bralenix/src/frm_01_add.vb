''' <summary>
''' Sets the form's opacity to zero on load, then applies fonts, colours, layout and texts in that
''' order, taking values from the shared dsgn and lng modules. The layout is derived from the screen
''' size held in dsgn. The action buttons are placed relative to pnl_c, and pnl_c is placed below
''' lbl_main. F1 triggers the MDI help menu item and F5 opens frm_mail through sub_open_modal. The
''' handlers for txt_1 and both buttons are empty Overridable members that can be overridden.
''' </summary>
Public Class frm_01_add

    Friend Overridable Sub frm_01_add_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'controler le comportement de la fiche
        Me.Opacity = 0
        'modifier le fonts à la volée
        Call sub_fonts_add()
        'modifier les couleurs à la volée
        Call sub_clr_add()
        'modifier le design à la volée
        Call sub_dsgn_add()
        'remplir les textes à la volée
        Call sub_txt_add()
    End Sub

    Private Sub frm_01_add_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' Simulate a click on the MDI help item so the help logic stays in one place.
            frm_01_mdi.HelpMenu_help.PerformClick()
        ElseIf e.KeyCode = Keys.F5 Then

            Call sub_open_modal(frm_mail)

        End If
    End Sub

    Friend Overridable Sub txt_1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_1.Leave

    End Sub

    Friend Overridable Sub txt_1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_1.Validated

    End Sub

    Friend Overridable Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cancel.Click

    End Sub

    Friend Overridable Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_validate.Click

    End Sub

    Friend Overridable Sub sub_txt_add()

        Me.lbl_main.Text = ""
        Me.bt_cancel.Text = lng.str_bt_cancel
        Me.bt_validate.Text = lng.str_bt_validate

    End Sub

    Friend Overridable Sub sub_dsgn_add()

        Me.Width = 500
        ' Height is 80% of the screen height, e.g. 1080 gives 864.
        Me.Height = CInt(dsgn.int_screen_h * 0.8)
        Me.MinimumSize = New System.Drawing.Size(500, 500)
        ' Centre horizontally with the top fixed at 50, e.g. a 1920 wide screen gives
        ' (1920-500)*0.5 = 710.
        Me.Location = New System.Drawing.Point(CInt((dsgn.int_screen_w - Me.Width) * 0.5), 50)

        Me.pnl_a.Location = New System.Drawing.Point(0, 0)
        Me.pnl_a.Width = Me.Width
        Me.pnl_a.Height = 60

        ' Bottom strip 40 high that starts 50 above the form's bottom edge.
        Me.pnl_b.Location = New System.Drawing.Point(0, Me.Height - 50)
        Me.pnl_b.Width = Me.Width
        Me.pnl_b.Height = 40

        Me.lbl_main.Location = New System.Drawing.Point(20, Me.pnl_a.Height + 40)
        Me.lbl_main.Width = Me.Width - 20
        Me.lbl_main.Height = dsgn.int_lbl_main_h

        ' txt_1 sits 10 below pnl_a, above lbl_main, which starts 40 below pnl_a.
        Me.txt_1.Location = New System.Drawing.Point(Me.lbl_main.Left, Me.pnl_a.Height + 10)
        Me.txt_1.Width = Me.lbl_main.Width

        Me.pnl_c.Location = New System.Drawing.Point(20, Me.lbl_main.Top + Me.lbl_main.Height + 20)
        ' Leave 140 on the right for the column of buttons.
        Me.pnl_c.Width = Me.Width - 140
        ' Stretch pnl_c down to 60 above the form's bottom edge.
        Me.pnl_c.Height = Me.Height - pnl_c.Top - 60

        ' Size the button before placing it, because the position uses its width and height. Its
        ' bottom lines up with pnl_c's bottom, 15 from the right edge.
        Call dsgn.sub_dsgn_bt_c(bt_validate)
        Me.bt_validate.Location = New System.Drawing.Point(Me.Width - Me.bt_validate.Width - 15, Me.pnl_c.Top + Me.pnl_c.Height - Me.bt_validate.Height)

        Call dsgn.sub_dsgn_bt_c(bt_cancel)

        ' Stack cancel above validate with a 10 gap, using validate's height for the offset.
        Me.bt_cancel.Location = New System.Drawing.Point(Me.bt_validate.Left, Me.bt_validate.Top - Me.bt_validate.Height - 10)

        Me.lbl_title.Width = Me.Width - 20
        Me.lbl_title.Height = 20
        Me.lbl_title.Location = New System.Drawing.Point(0, 20)
        Me.lbl_type.Width = Me.Width - 20
        Me.lbl_type.Location = New System.Drawing.Point(20, 10)

        ' The title and type labels are laid out but stay hidden.
        Me.lbl_title.Visible = False
        Me.lbl_type.Visible = False

    End Sub

    Friend Overridable Sub sub_fonts_add()
        Dim tmpctrl As Control

        ' Only Button controls placed directly in pnl_c are styled here; buttons nested deeper are
        ' not reached.
        For Each tmpctrl In Me.pnl_c.Controls
            If TypeOf tmpctrl Is Button Then
                tmpctrl.Font = dsgn.fnt_bt_cmd_txt
            End If
        Next

        Me.lbl_title.Font = dsgn.fnt_lbl_title
        Me.lbl_type.Font = dsgn.fnt_lbl_type
        Me.txt_1.Font = dsgn.fnt_txt_1
        Me.bt_cancel.Font = dsgn.fnt_bt_cmd_txt
        Me.bt_validate.Font = dsgn.fnt_bt_cmd_txt
    End Sub

    Friend Overridable Sub sub_clr_add()
        Dim tmpctrl As Control

        For Each tmpctrl In Me.pnl_c.Controls
            If TypeOf tmpctrl Is Button Then
                tmpctrl.BackColor = dsgn.clr_bt_cmd_bg
                tmpctrl.ForeColor = dsgn.clr_bt_cmd_fr
            End If
        Next

        Me.BackColor = dsgn.clr_fond
        Me.pnl_a.BackColor = dsgn.clr_pnl_a
        Me.pnl_b.BackColor = dsgn.clr_pnl_b
        Me.pnl_c.BackColor = dsgn.clr_tbp
        Me.lbl_title.ForeColor = dsgn.clr_title
        Me.lbl_type.ForeColor = dsgn.clr_type
        Me.lbl_main.BackColor = dsgn.clr_lbl_main_bg
        Me.lbl_main.ForeColor = dsgn.clr_lbl_main_fr
        Me.txt_1.BackColor = Me.BackColor
        ' The text box uses the form's background and draws its text in lbl_main's background
        ' colour.
        Me.txt_1.ForeColor = dsgn.clr_lbl_main_bg
        Me.bt_cancel.BackColor = dsgn.clr_bt_cmd_bg
        Me.bt_cancel.ForeColor = dsgn.clr_bt_cmd_fr
        Me.bt_validate.BackColor = dsgn.clr_bt_cmd_bg
        Me.bt_validate.ForeColor = dsgn.clr_bt_cmd_fr
    End Sub

End Class
