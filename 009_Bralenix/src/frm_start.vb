''' <summary>
''' Start screen that acts as the program's main menu: each button, each matching context-menu item
''' and Alt+X open one work form or quit. On Load it wires the menu items, applies colours, fonts,
''' design and texts, turns off print and preview on the MDI parent, and may ask for a password. On
''' Shown it makes the parent visible, counts the launch, maximizes itself, and shows registration
''' and empty-database messages. Load and Shown both read the gstr_pass_1 marker, and Shown clears
''' all four gstr_pass_* globals only after both have used it.
''' </summary>
Public Class frm_start

    '=========================================================== FORM START & END
    Private Sub frm_start_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ContextMenuStrip = cntm_start
        ' Each context-menu item reuses its button's Click handler, so the menu and the button run
        ' the same code; the sender passed in is then the menu item, which none of the handlers
        ' read.
        AddHandler cntm_start_est.Click, AddressOf bt_cmd_1_Click
        AddHandler cntm_start_ord.Click, AddressOf bt_cmd_2_Click
        AddHandler cntm_start_prch.Click, AddressOf bt_cmd_3_Click
        AddHandler cntm_start_inv.Click, AddressOf bt_cmd_4_Click
        AddHandler cntm_start_cust.Click, AddressOf bt_cmd_5_Click
        AddHandler cntm_start_supp.Click, AddressOf bt_cmd_6_Click
        AddHandler cntm_start_sts.Click, AddressOf bt_cmd_7_Click
        AddHandler cntm_start_invoicing.Click, AddressOf bt_cmd_8_Click
        AddHandler cntm_start_exit.Click, AddressOf pct_quit_Click

        Call m_colors.sub_clr_start()
        Call m_fonts.sub_fonts_start()
        Call m_design.sub_dsgn_start()
        Call m_lng.sub_txt_start()

        frm_01_mdi.AppMenu_print.Enabled = False
        frm_01_mdi.AppMenu_preview.Enabled = False
        frm_01_mdi.menu_bt_print.Enabled = False
        frm_01_mdi.menu_bt_preview.Enabled = False

        ' The password dialog opens during Load, while the form is still minimized and fully
        ' transparent from the designer settings. The start screen reopened by the clearing of the
        ' database, inside that same password dialog (gstr_pass_1 "db_clear"), asks for none.
        If My.Settings.st_pwd_yes = "Yes" And gstr_pass_1 <> "db_clear" Then
            Call sub_open_modal(frm_pwd)
        End If


    End Sub

    Private Sub frm_start_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Dim dtb_est As Integer

        ' Form.Opacity takes values from 0 to 1 and WinForms clamps larger values to 1.0, so 100
        ' simply makes the parent fully opaque.
        frm_01_mdi.Opacity = 100

        ' Saved at once, so the count survives a crash; it also rises when the start screen is
        ' reopened, such as after the database is cleared.
        My.Settings.st_counter = My.Settings.st_counter + 1
        My.Settings.Save()

        ' The form is maximized only here, after Load and any password dialog have finished.
        ' Mono (a host fault): a maximized AutoSize MDI child lays itself out again on every resize, endlessly.
        Me.AutoSize = False
        Me.WindowState = FormWindowState.Maximized

        ' Only the exact value "no" disables the update item; any other value, the empty string
        ' included, enables it.
        If gstr_rgst = "no" Then
            frm_01_mdi.ToolsMenu_updt.Enabled = False
        Else
            frm_01_mdi.ToolsMenu_updt.Enabled = True
        End If


        ' Skipped when the start screen was reopened with the "lng" marker. Otherwise an
        ' unregistered copy with status "notpayed" gets the payment message, and any other status
        ' gets the plain registration message.
        If gstr_pass_1 <> "lng" Then
            If gstr_rgst = "no" Then
                If My.Settings.st_appli_status = "notpayed" Then
                    Call sub_open_modal(frm_rgst_msg_pay)
                Else
                    Call sub_open_modal(frm_rgst_msg)
                End If
            End If
        End If

        ' dtb_est holds the row count of tbl_lng. One empty table is enough: with tbl_cat at 0
        ' rows and the other two at 5, the database message opens unless gstr_pass_1 is "no_msg".
        dtb_est = ds.tbl_lng.Rows.Count
        Dim dtb_cat As Integer = ds.tbl_cat.Rows.Count
        Dim dtb_prs As Integer = ds.tbl_prs.Rows.Count

        If dtb_est = 0 Or dtb_cat = 0 Or dtb_prs = 0 Then
            If gstr_pass_1 <> "no_msg" Then
                Call sub_open_modal(frm_msg_db)
            End If
        End If

        ' Cleared last so the "db_clear", "lng" and "no_msg" markers affect only this one opening;
        ' clearing them earlier would bring back the password, registration or database prompts.
        gstr_pass_1 = "" : gstr_pass_2 = "" : gstr_pass_3 = "" : gstr_pass_4 = ""

    End Sub

    '=========================================================== KEY PRESS  

    Private Sub frm_start_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Alt = True Then
            If e.KeyCode = Keys.X Then
                pct_quit_Click(sender, e)
            End If
        End If
    End Sub

    '=========================================================== FORM CONTROL

    Private Sub bt_cmd_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cmd_1.Click
        Me.Cursor = Cursors.WaitCursor
        Call sub_open_frm(frm_estimates)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub bt_cmd_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cmd_2.Click
        Me.Cursor = Cursors.WaitCursor
        Call sub_open_frm(frm_orders)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub bt_cmd_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cmd_3.Click
        Me.Cursor = Cursors.WaitCursor
        Call sub_open_frm(frm_purchases)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub bt_cmd_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cmd_4.Click
        Me.Cursor = Cursors.WaitCursor
        Call sub_open_frm(frm_invoices)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub bt_cmd_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cmd_5.Click
        Me.Cursor = Cursors.WaitCursor
        Call sub_open_frm(frm_customers)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub bt_cmd_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cmd_6.Click
        Me.Cursor = Cursors.WaitCursor
        Call sub_open_frm(frm_suppliers)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub bt_cmd_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cmd_7.Click
        Me.Cursor = Cursors.WaitCursor
        Call sub_open_frm(frm_stats)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub bt_cmd_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cmd_8.Click
        Me.Cursor = Cursors.WaitCursor
        ' Unlike the other buttons, this opens a modal dialog, so the wait cursor stays until the
        ' dialog closes.
        Call sub_open_modal(frm_invoicing)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub pct_quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct_quit.Click
        ' The picture, the context-menu exit item and Alt+X all end here.
        sub_exit()
    End Sub

End Class
