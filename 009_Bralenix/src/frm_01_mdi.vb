' Main MDI window that hosts the start screen and opens every other screen from its menus. Load
' runs m_lng.sub_txt_mdi, and Shown attaches frm_start as an MDI child and sizes the frame to the
' working area. Most menu handlers set a wait cursor, pass a form to sub_open_modal, and restore
' the cursor once it returns. Some handlers first set the shared gstr_pass_1 so that the value is
' already in place while the screen opens. Print and preview go to the buttons of whichever known
' screen is active. The database, update, licence and help items branch on the strings and answers
' returned by the fnc, msg and wb helpers.
Option Explicit On

Public Class frm_01_mdi

    Private Sub frm_01_mdi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs during Load, so it finishes before the window is first shown.
        Call m_lng.sub_txt_mdi()
    End Sub

    Private Sub frm_01_mdi_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Dim startup As New Form

        ' The frm_start default instance is attached, so other code that names frm_start refers to
        ' this same window.
        startup = frm_start
        startup.MdiParent = Me
        Me.Text = gstr_appli
        ' With an empty caption, a maximized child adds no text of its own to the frame's title.
        startup.Text = ""
        ' Mono (a host fault): an AutoSize form lays its MdiClient out at 1x1 instead of filling it,
        ' and with no window manager Maximized leaves the window as it is: it takes the screen itself.
        Me.AutoSize = False
        Me.WindowState = FormWindowState.Normal
        Me.Bounds = Screen.PrimaryScreen.WorkingArea
        Me.WindowState = FormWindowState.Maximized
        ' The child is shown only after the frame has its final bounds and state.
        startup.Show()

    End Sub

    ' Mono (a host fault): it puts a maximized screen's control box (its menu, minimize, restore, close) in the menu bar though the
    ' screens have none (ControlBox = False); its X closed the last screen, and each editor's Validate then failed on no screen open.
    Private Sub MenuStrip_ItemAdded(ByVal sender As Object, ByVal e As ToolStripItemEventArgs) Handles MenuStrip.ItemAdded
        ' The strip's item types are nested and not public, so they are matched by the name of the
        ' declaring type. For a type that is not nested, ?. yields Nothing, which does not equal
        ' the name, so the item stays visible.
        If e.Item.GetType().DeclaringType?.Name = "MdiControlStrip" Then e.Item.Visible = False
    End Sub

    Private Sub AppMenu_cat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppMenu_cat.Click

        Me.Cursor = Cursors.WaitCursor
        Call sub_open_modal(frm_tbl_cat)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AppMenu_lng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppMenu_lng.Click

        Me.Cursor = Cursors.WaitCursor
        Call sub_open_modal(frm_tbl_lng)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AppMenu_terms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppMenu_terms.Click

        Me.Cursor = Cursors.WaitCursor
        Call sub_open_modal(frm_tbl_terms)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AppMenu_cur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppMenu_cur.Click

        Me.Cursor = Cursors.WaitCursor
        Call sub_open_modal(frm_tbl_cur)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AppMenu_vat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppMenu_vat.Click

        Me.Cursor = Cursors.WaitCursor
        Call sub_open_modal(frm_tbl_vat_rate)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AppMenu_vat_except_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppMenu_vat_except.Click

        Me.Cursor = Cursors.WaitCursor
        Call sub_open_modal(frm_tbl_vat_except)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AppMenu_est_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppMenu_est.Click

        Me.Cursor = Cursors.WaitCursor
        Call sub_open_modal(lst_estimates)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AppMenu_ord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppMenu_ord.Click

        Me.Cursor = Cursors.WaitCursor
        Call sub_open_modal(lst_orders)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AppMenu_prch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppMenu_prch.Click

        Me.Cursor = Cursors.WaitCursor
        Call sub_open_modal(lst_purchases)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AppMenu_inv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppMenu_inv.Click

        Me.Cursor = Cursors.WaitCursor
        Call sub_open_modal(lst_invoices)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AppMenu_cust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppMenu_cust.Click

        Me.Cursor = Cursors.WaitCursor
        Call sub_open_modal(lst_customers)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AppMenu_supp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppMenu_supp.Click

        Me.Cursor = Cursors.WaitCursor
        Call sub_open_modal(lst_suppliers)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AppMenu_dlvr_prch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppMenu_dlvr_prch.Click

        Me.Cursor = Cursors.WaitCursor

        ' Set before the open call, so lst_purchases opens while gstr_pass_1 holds "dlvr". The
        ' plain purchases item does not set it.
        gstr_pass_1 = "dlvr"
        Call sub_open_modal(lst_purchases)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AppMenu_dlvr_ord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppMenu_dlvr_ord.Click

        Me.Cursor = Cursors.WaitCursor

        ' As with purchases, lst_orders opens with gstr_pass_1 set to "dlvr".
        gstr_pass_1 = "dlvr"
        Call sub_open_modal(lst_orders)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AppMenu_settl_prch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppMenu_settl_prch.Click

        Me.Cursor = Cursors.WaitCursor

        ' The same list as the purchases item, opened while gstr_pass_1 holds "settl".
        gstr_pass_1 = "settl"
        Call sub_open_modal(lst_purchases)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AppMenu_settl_inv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppMenu_settl_inv.Click

        Me.Cursor = Cursors.WaitCursor

        ' lst_invoices opens with gstr_pass_1 set to "settl".
        gstr_pass_1 = "settl"
        Call sub_open_modal(lst_invoices)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AppMenu_print_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AppMenu_print.Click

        Dim str_name As String

        ' With no active child, both print and preview do nothing.
        If ActiveMdiChild Is Nothing Then Exit Sub
        str_name = ActiveMdiChild.Name

        ' Dispatch goes by the active child's Name, and the click goes to the default instance
        ' with that name. Children with any other name, such as frm_start, fall to Case Else and
        ' nothing happens.
        Select Case str_name
            Case "frm_estimates"
                frm_estimates.bt_print.PerformClick()

            Case "frm_orders"
                frm_orders.bt_print.PerformClick()

            Case "frm_purchases"
                frm_purchases.bt_print.PerformClick()

            Case "frm_invoices"
                frm_invoices.bt_print.PerformClick()

            Case "frm_customers"
                frm_customers.bt_print.PerformClick()

            Case "frm_suppliers"
                frm_suppliers.bt_print.PerformClick()

            Case Else
                Exit Sub
        End Select

    End Sub

    Private Sub AppMenu_preview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AppMenu_preview.Click

        Dim str_name As String

        If ActiveMdiChild Is Nothing Then Exit Sub
        str_name = ActiveMdiChild.Name

        ' Same dispatch as print, but it clicks each screen's bt_view button.
        Select Case str_name
            Case "frm_estimates"
                frm_estimates.bt_view.PerformClick()

            Case "frm_orders"
                frm_orders.bt_view.PerformClick()

            Case "frm_purchases"
                frm_purchases.bt_view.PerformClick()

            Case "frm_invoices"
                frm_invoices.bt_view.PerformClick()

            Case "frm_customers"
                frm_customers.bt_view.PerformClick()

            Case "frm_suppliers"
                frm_suppliers.bt_view.PerformClick()

            Case Else
                Exit Sub

        End Select

    End Sub

    Private Sub AppMenu_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppMenu_exit.Click

        Call sub_exit()

    End Sub

    Private Sub DBMenu_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DBMenu_save.Click

        Me.Cursor = Cursors.WaitCursor
        Dim str_msg As String = ""

        ' The result is a status string: "exit" means nothing was saved, "ok" means the save
        ' succeeded, and any other text is an error message.
        str_msg = fnc.f_db_save(gstr_appli, gstr_path_appl, gstr_db_path, My.Settings.st_db_auto)

        ' The "exit" case does nothing. It then reaches the cursor reset below, as "ok" does. The
        ' error case resets the cursor itself before it leaves.
        Select Case str_msg

            Case "exit"  'la fiche n'a pas été enregistrée

            Case "ok"   'la fiche est enregistrée
                Call msg.sub_msg_101(gstr_appli)

            Case Else
                ' The first argument labels where the error came from. str_msg is shown as the
                ' error text.
                Call msg.sub_msg_000("jrmfnc / f_db_save", str_msg, gstr_appli)
                Me.Cursor = Cursors.Default

                Exit Sub
        End Select
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub DBMenu_restore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DBMenu_restore.Click

        Me.Cursor = Cursors.WaitCursor
        ' ferme d'abord toutes les fenetres sauf start
        For Each MDIChild As Form In Me.MdiChildren
            If MDIChild.Name <> "frm_start" Then
                MDIChild.Close()
            End If
        Next

        ' Set before frm_start is shown again, so the start screen reopens with gstr_pass_1
        ' holding "no_msg".
        gstr_pass_1 = "no_msg" 'pas de messages à afficher dans start (clear ancien res)

        Dim startup As New Form
        startup = frm_start
        startup.MdiParent = Me
        startup.Text = ""
        startup.Show()
        ' The window is maximized only after Show, once it is an MDI child. Mono (a host fault): it raises Shown before it counts
        ' the form as shown, so the start screen's Shown only notes Maximized, and with the password asked in Load nothing applies
        ' it; setting the same state again does nothing, so it is set from Normal.
        startup.WindowState = FormWindowState.Normal
        startup.WindowState = FormWindowState.Maximized

        Dim str_msg As String = ""

        ' Same status strings as f_db_save. Only "ok" calls sub_bnds_open, after the restore
        ' message. "exit" and errors leave without calling it.
        str_msg = fnc.f_db_restore(gstr_appli, gstr_path_appl, My.Settings.st_db_auto, gstr_db_path)
        Select Case str_msg

            Case "exit"
                Me.Cursor = Cursors.Default

            Case "ok"
                Call msg.sub_msg_102(gstr_appli)
                Call sub_bnds_open()
                Me.Cursor = Cursors.Default

            Case Else
                Call msg.sub_msg_000("jrmfnc / f_db_restore", str_msg, gstr_appli)
                Me.Cursor = Cursors.Default

                Exit Sub
        End Select

    End Sub

    Private Sub DBMenu_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DBMenu_clear.Click


        Dim int_msg As Integer = msg.f_msg_210(gstr_appli)

        ' No cancels. Any other answer goes on to clearing.
        If int_msg = vbNo Then
            Exit Sub
        End If
        Call msg.sub_msg_031(gstr_appli)

        ' The clearing request goes through frm_pwd, which opens with gstr_pass_1 set to
        ' "db_clear".
        gstr_pass_1 = "db_clear"
        Call sub_open_modal(frm_pwd)

    End Sub

    Private Sub ToolsMenu_ca_Click(sender As System.Object, e As System.EventArgs) Handles ToolsMenu_ca.Click

        Me.Cursor = Cursors.WaitCursor
        Call sub_open_modal(frm_utils_ca)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub ToolsMenu_eml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolsMenu_eml.Click

        Me.Cursor = Cursors.WaitCursor
        Call sub_open_modal(frm_mail)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub ToolsMenu_updt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolsMenu_updt.Click

        ' Without a connection, sub_msg_001 is shown and neither version is parsed.
        If wb.f_check_connexion = False Then
            Call msg.sub_msg_001(gstr_appli)
            Exit Sub
        End If

        ' Both version strings must parse as dates. Convert.ToDateTime throws on one that doesn't,
        ' and that happens before the Try below.
        Dim d_appli As DateTime = Convert.ToDateTime(gstr_version)
        Dim d_web As DateTime = Convert.ToDateTime(gstr_version_web)

        Dim str_fdate As String = "yyyy-MM-dd"
        ' Writing both as zero-padded year-month-day makes plain string order match date order.
        ' For example, month 9 becomes "09", which sorts before "10", while unpadded "9" would
        ' sort after "1". The two globals keep this format afterwards.
        gstr_version = d_appli.ToString(str_fdate)
        gstr_version_web = d_web.ToString(str_fdate)

        ' An equal or newer local version shows sub_msg_400 and starts no update.
        If gstr_version >= gstr_version_web Then
            Call msg.sub_msg_400(gstr_appli)
            Exit Sub
        End If

        Try
            Dim UpdateProcess As New ProcessStartInfo

            UpdateProcess.FileName = gstr_path_appl & "\Updater.exe"
            ' The language and the application path are each wrapped in double quotes, so a path
            ' with spaces still arrives as one argument.
            UpdateProcess.Arguments = " " & Chr(34) & gstr_lng & Chr(34) & " " & Chr(34) & gstr_path_appl & Chr(34) & " "
            UpdateProcess.UseShellExecute = True
            Process.Start(UpdateProcess)
        Catch ex As Exception
            MsgBox("frm_01_mdi - ToolsMenu_updt: " & vbLf & vbLf & ex.Message.ToString)
        End Try

    End Sub

    Private Sub ToolsMenu_lcnc_Click(sender As System.Object, e As System.EventArgs) Handles ToolsMenu_lcnc.Click

        ' The status checks run in this order. Only a status that matches none of the four values
        ' below goes on to the connection check and the question.
        If My.Settings.st_appli_status = "registered" Then
            Call msg.sub_msg_073(gstr_appli)
            Exit Sub
        End If
        If My.Settings.st_appli_status = "notpayed" Then
            Call sub_open_modal(frm_rgst_msg_pay)
            Exit Sub
        End If

        If My.Settings.st_appli_status = "notactivated" Or My.Settings.st_appli_status = "nolcnc" Then
            Call sub_open_modal(frm_rgst_main)
            Exit Sub
        End If

        If wb.f_check_connexion = False Then
            Call msg.sub_msg_001(gstr_appli)
            Exit Sub

        End If


        Dim int_msg As Integer = msg.f_msg_072(gstr_appli)
        ' 7 is the vbNo answer. Both branches open frm_rgst_main, with gstr_pass_1 set to "no"
        ' here or to "yes" below.
        If int_msg = 7 Then
            gstr_pass_1 = "no"
            Call sub_open_modal(frm_rgst_main)
            Exit Sub
        End If

        gstr_pass_1 = "yes"
        Call sub_open_modal(frm_rgst_main)

    End Sub

    Private Sub HelpMenu_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenu_help.Click

        Dim soft As Microsoft.Win32.RegistryKey
        ' The registry check only decides which error message appears if opening the help file
        ' fails. It does not choose how the file is opened.
        soft = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE").OpenSubKey("ADOBE")
        Dim product_name As Object

        If soft IsNot Nothing AndAlso Array.IndexOf(soft.GetSubKeyNames(), "Acrobat Reader") <> -1 Then
            product_name = "acrobat"
        Else
            product_name = "nothing"
        End If

        ' Built from the lowercased language code. For example, gstr_lng "FR" gives hlp_fr.pdf in
        ' gstr_path_hlp.
        Dim str_file As String = gstr_path_hlp & "\hlp_" & gstr_lng.ToLower & ".pdf"

        Dim str_file_en As String = gstr_path_hlp & "\hlp_en.pdf"
        ' If the language file is missing, hlp_en.pdf is used after sub_msg_061. If both are
        ' missing, only sub_msg_060 is shown.
        If System.IO.File.Exists(str_file) = False Then
            If System.IO.File.Exists(str_file_en) = False Then
                Call msg.sub_msg_060(gstr_appli)
                Exit Sub
            Else
                Call msg.sub_msg_061(gstr_appli)
                Try
                    ' Opening a .pdf relies on the file association of the shell.
                    ' Mono (a host fault) opens no file by its association: fnc.sub_shell_open.
                    fnc.sub_shell_open(str_file_en)
                Catch ex As Exception
                    If product_name = "acrobat" Then
                        Call msg.sub_msg_000("Help open", Err.Description, gstr_appli)
                    Else
                        Call msg.sub_msg_062(gstr_appli)
                    End If
                End Try
                ' Leaves so that the missing language file is not opened below.
                Exit Sub
            End If
        End If
        Try
            fnc.sub_shell_open(str_file)

        Catch ex As Exception
            ' When Acrobat Reader was found in the registry, the error description is shown.
            ' Otherwise sub_msg_062 is shown.
            If product_name = "acrobat" Then
                Call msg.sub_msg_000("Help open", Err.Description, gstr_appli)
            Else
                Call msg.sub_msg_062(gstr_appli)
            End If
        End Try


    End Sub

    Private Sub HlpMenu_web_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HlpMenu_web.Click

        ' The site link is opened only after the connection check passes.
        Dim bln_connexion As Boolean = wb.f_check_connexion
        If bln_connexion = False Then
            Call msg.sub_msg_001(gstr_appli)
            Exit Sub
        End If

        Dim str_site As String = wb.str_link_web
        Call fnc.sub_open_web(str_site, gstr_appli)

    End Sub

    Private Sub HelpMenu_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenu_about.Click

        Me.Cursor = Cursors.WaitCursor
        Call sub_open_modal(frm_about)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub menu_bt_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_bt_print.Click
        ' The toolbar buttons reuse the menu handlers through PerformClick, so each action has a
        ' single implementation.
        Me.AppMenu_print.PerformClick()
    End Sub

    Private Sub menu_bt_preview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_bt_preview.Click
        Me.AppMenu_preview.PerformClick()
    End Sub

    Private Sub menu_bt_help_Click(sender As System.Object, e As System.EventArgs) Handles menu_bt_help.Click
        Me.HelpMenu_help.PerformClick()
    End Sub

End Class
