' Drives the main window, its menus and its forms through the program's shared globals (m_bnd.ds,
' m_records, the gstr_ paths) on a fresh database copy. Clicks that open modal windows block the
' test, so tmr_dlg polls the open forms. It always closes registration reminders. After Pick it
' answers one help, report, about, password, folder or file window and leaves the captured text in
' str_pick. Recorder writes a script that logs how it was started. OnPath puts that script first
' on PATH, and Online also starts the vendor server on a free port and routes web requests to it.
' Each test calls Open first, then AnswerDialogs and Pick before the click, then asserts on
' TestSupport.Shown, str_pick or Recorded.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports Bralenix
Imports Xunit

' The Database menu (backup, restore, clear), exit, moving between modules, mail, help and the vendor
' links through the main window's menus and forms as the program joins them.
' Folder and file dialogs and frm_pwd are answered here; what the program hands to Process.Start is
' caught by a recording script, so no viewer, browser or mail program of the host starts.
<Collection("database")>
Public Class DatabaseMailHelpTests

    Implements IDisposable
    ''' <summary>
    ''' str_pick is both input, the name typed into the next file dialog, and output, the text
    ''' captured from a closed help, report or about form. bol_pick arms the timer for one answer
    ''' and is cleared by whichever branch gives it.
    ''' </summary>
    Private str_pick As String, bol_pick As Boolean
    ''' <summary>
    ''' Tick fires on the UI message loop, so it keeps running inside the modal loops of dialogs
    ''' while the test's click call is blocked.
    ''' </summary>
    Private WithEvents tmr_dlg As New Timer With {.Interval = 50}

    ' the next test class's dialogs are its own
    Public Sub Dispose() Implements IDisposable.Dispose
        tmr_dlg.Dispose()
    End Sub

    ' The fresh database copy is the program's folder, as frm_start_open sets it; one customer, one supplier.
    Private Function Open() As String
        ' The application folder and the database folder both point at the copy, so backups,
        ' clearing and exit copies land there. The customer and the supplier both get id 1, which
        ' the mail test's rows refer to.
        Dim str_dir As String = TestSupport.OpenData()
        gstr_path_appl = str_dir : gstr_db_path = str_dir
        Dim row_c = m_bnd.ds.tbl_cust.NewRow()
        row_c("id_cust") = 1 : row_c("cust_name") = "Acme" : row_c("cust_reg") = "y"
        m_bnd.ds.tbl_cust.Rows.Add(row_c)
        m_records.sub_cust_updt()
        Dim row_s = m_bnd.ds.tbl_supp.NewRow()
        row_s("id_supp") = 1 : row_s("supp_name") = "Lingo"
        m_bnd.ds.tbl_supp.Rows.Add(row_s)
        m_records.sub_supp_updt()
        Return str_dir
    End Function

    ' A form's own handler (or its base form's), as its control raises it.
    Private Sub Raise(frm As Object, str_handler As String)
        Dim t As Type = frm.GetType()
        ' GetMethod does not return private methods declared on a base type, so the loop climbs
        ' until some type declares the handler. If none does, t becomes Nothing and the next call
        ' throws.
        Do While t.GetMethod(str_handler, BindingFlags.Instance Or BindingFlags.NonPublic) Is Nothing : t = t.BaseType : Loop
        ' The sender is passed as Nothing, so this suits only handlers that do not use it.
        t.GetMethod(str_handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(frm, {Nothing, EventArgs.Empty})
    End Sub

    ' The main window with its start screen, without the setup guide (the reminder is closed).
    Private Function Mdi(Optional bln_show As Boolean = False) As frm_01_mdi
        gstr_pass_1 = "no_msg" : tmr_dlg.Start()
        ' My.Forms returns the default instance and creates a new one after the last was closed,
        ' so each test's frm.Close() gives the next test a fresh window.
        Dim frm As frm_01_mdi = Bralenix.My.MyProject.Forms.frm_01_mdi
        ' shown only where a test needs it: under Mono a shown MDI window can loop on its layout (host fault)
        If bln_show Then frm.Show() Else frm.CreateControl()
        ' Pending messages from creating or showing the window are handled before the test clicks
        ' its menus.
        Application.DoEvents()
        Return frm
    End Function

    ' The next folder dialog, file dialog (given str) or frm_pwd (its own password) is answered OK;
    ' frm_hlp, frm_rpt or frm_about is closed, its texts (report file, name and version) kept in str_pick.
    Private Sub Pick(Optional str As String = "")
        str_pick = str : bol_pick = True : tmr_dlg.Start()
    End Sub

    Private Sub tmr_dlg_Tick(sender As Object, e As EventArgs) Handles tmr_dlg.Tick
        Const bf = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OpenForms is copied first because closing a form inside the loop would change the
        ' collection being enumerated.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' A form whose private owner field holds a FolderBrowserDialog or an OpenFileDialog is
            ' treated as that dialog's window. Other forms leave dlg as Nothing.
            Dim fld = f.GetType().GetField("owner", bf)
            Dim dlg As Object = If(fld Is Nothing, Nothing, fld.GetValue(f))
            If (TypeOf f Is frm_rgst_msg OrElse TypeOf f Is frm_rgst_msg_pay) AndAlso f.Visible Then
                f.Close()
            ElseIf Not bol_pick Then
            ElseIf TypeOf f Is frm_hlp AndAlso f.Visible Then
                ' The help text is the text of every control in tbl_help, joined by line feeds.
                ' The tests search it with Assert.Contains.
                bol_pick = False : str_pick = String.Join(vbLf, DirectCast(f, frm_hlp).tbl_help.Controls.Cast(Of Control).Select(Function(c) c.Text))
                DirectCast(f, frm_hlp).bt_close.PerformClick()
            ElseIf TypeOf f Is frm_rpt AndAlso f.Visible Then
                bol_pick = False : str_pick = Path.GetFileName(DirectCast(f, frm_rpt).rpv.LocalReport.ReportPath) : f.Close()
            ElseIf TypeOf f Is frm_about AndAlso f.Visible Then
                bol_pick = False : str_pick = DirectCast(f, frm_about).lbl_application.Text & " " & DirectCast(f, frm_about).lbl_version.Text : f.Close()
            ElseIf TypeOf f Is frm_pwd AndAlso f.Visible Then
                bol_pick = False
                DirectCast(f, frm_pwd).txt_pwd.Text = DirectCast(f, frm_pwd).h_lbl_pwd.Text
                DirectCast(f, frm_pwd).bt_ok.PerformClick()
            ElseIf TypeOf dlg Is FolderBrowserDialog Then
                ' Setting DialogResult ends the modal loop and accepts the folder the dialog had
                ' selected.
                bol_pick = False : f.DialogResult = DialogResult.OK
            ElseIf TypeOf dlg Is OpenFileDialog Then
                bol_pick = False
                ' FileDialog's private name box and open button are reached by reflection.
                ' str_pick is typed in and the button is clicked, as a user would.
                DirectCast(GetType(FileDialog).GetField("fileNameComboBox", bf).GetValue(dlg), ComboBox).Text = str_pick
                DirectCast(GetType(FileDialog).GetField("openSaveButton", bf).GetValue(dlg), Button).PerformClick()
            End If
        Next
    End Sub

    ' An executable at str_file that writes what started it to the file returned.
    Private Function Recorder(str_file As String) As String
        Dim str_log As String = Path.GetTempFileName()
        ' The script logs "$0 $*", its own full path followed by its arguments. That is why the
        ' assertions expect the recorder's path, a space, then what the program handed over.
        File.WriteAllText(str_file, "#!/bin/sh" & vbLf & "echo ""$0 $*"" > """ & str_log & """" & vbLf)
        ' Waiting for chmod makes the script executable before the program can start it.
        Process.Start("chmod", "+x """ & str_file & """").WaitForExit()
        Return str_log
    End Function

    Private Function Recorded(str_log As String) As String
        Dim t_end As Date = Now.AddSeconds(10)
        ' GetTempFileName leaves the log empty, so a non-zero length means the script ran. After
        ' 10 seconds the empty text is returned and the assertion fails.
        Do While New FileInfo(str_log).Length = 0 AndAlso Now < t_end
            Threading.Thread.Sleep(50)
        Loop
        Recorded = File.ReadAllText(str_log).Trim()
        ' Emptying the log lets a test call Recorded again for its next opener call, as the
        ' vendor-site test does.
        File.WriteAllText(str_log, "")
    End Function

    ' Runs a with str_bin (the recording desktop opener xdg-open) first on PATH.
    Private Sub OnPath(str_bin As String, a As Action)
        Dim str_path As String = Environment.GetEnvironmentVariable("PATH")
        ' The colon is the Unix PATH separator, so a PATH lookup of xdg-open finds the recorder
        ' before the host's.
        Environment.SetEnvironmentVariable("PATH", str_bin & ":" & str_path)
        Try
            a()
        Finally
            ' PATH is restored in Finally, so it comes back even when an assertion inside a fails.
            Environment.SetEnvironmentVariable("PATH", str_path)
        End Try
    End Sub

    ' Runs a with str_bin first on PATH and the vendor-server stand-in reached as vendor.example.
    Private Sub Online(str_bin As String, a As Action)
        Dim lst As New TcpListener(IPAddress.Loopback, 0)
        ' Port 0 makes the system choose a free port. The listener is stopped again so the server
        ' can bind that port.
        lst.Start() : Dim int_port As Integer = CType(lst.LocalEndpoint, IPEndPoint).Port : lst.Stop()
        Dim str_srv As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory,
            "../../../../../stubs/VendorServer/bin/Debug/net48/VendorServer.exe"))
        ' The server executable is found relative to the test output folder and run through mono
        ' with the port as its argument.
        Dim srv As Process = Process.Start(New ProcessStartInfo("mono", """" & str_srv & """ " & int_port) With {.UseShellExecute = False})
        Dim prx As IWebProxy = WebRequest.DefaultWebProxy
        Try
            ' Web requests that use the default proxy now go to the local server, so any host
            ' name, vendor.example included, reaches it.
            WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & int_port)
            Dim t_end As Date = Now.AddSeconds(10)
            ' The program's connection check is polled for up to 10 seconds while the server
            ' starts. a still runs if the check never passes.
            Do Until m_varsys.WB.f_check_connexion() OrElse Now > t_end
                Threading.Thread.Sleep(100)
            Loop
            OnPath(str_bin, a)
        Finally
            WebRequest.DefaultWebProxy = prx
            ' The earlier proxy is restored and the server is killed even when a throws.
            srv.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub A_backup_restored_brings_back_a_customer_deleted_since()
        Dim str_dir As String = Open()
        ' st_db_auto names the Backup folder. Pick() accepts whichever folder dialog or password
        ' prompt the backup raises.
        Dim str_bkp As String = Directory.CreateDirectory(Path.Combine(str_dir, "Backup")).FullName
        Bralenix.My.MySettings.Default.st_db_auto = str_bkp
        Dim frm As frm_01_mdi = Mdi()
        TestSupport.AnswerDialogs() : Pick()
        frm.DBMenu_save.PerformClick()
        Assert.Equal({"The database has been backed up successfully."}, TestSupport.Shown)

        m_bnd.ds.tbl_cust.Rows(0).Delete()
        m_records.sub_cust_updt()
        Assert.Equal(0, m_bnd.ds.tbl_cust.Rows.Count)
        ' Single fails unless the backup left exactly one .sdf. Its path is typed into the
        ' restore's file dialog.
        TestSupport.AnswerDialogs() : Pick(Directory.GetFiles(str_bkp, "*.sdf").Single())
        frm.DBMenu_restore.PerformClick()
        Assert.Equal({"The database has been restored successfully."}, TestSupport.Shown)
        Assert.Equal("Acme", m_bnd.ds.tbl_cust.Rows(0)("cust_name"))
        ' The settings are shared by every test in the process, so the folder setting is emptied
        ' again.
        Bralenix.My.MySettings.Default.st_db_auto = ""
        frm.Close()
    End Sub

    <Fact>
    Public Sub Clearing_after_its_question_and_password_keeps_a_copy_and_only_the_starter_rows()
        Dim str_dir As String = Open()
        Dim frm As frm_01_mdi = Mdi(True)
        ' Yes answers the clearing question, and Pick() answers the password prompt.
        TestSupport.AnswerDialogs(DialogResult.Yes) : Pick()
        frm.DBMenu_clear.PerformClick()
        Assert.Equal("All the records have been removed from the database.", TestSupport.Shown.Last())
        Assert.True(File.Exists(Path.Combine(str_dir, "BralenixDB-Backup.sdf")))
        Assert.Equal(0, m_bnd.ds.tbl_cust.Rows.Count)
        ' Each starter table's first row is compared, with the VAT rate turned to text.
        Assert.Equal({"TRANSLATION", "EUR", "ENGLISH", "0"},
                     {m_bnd.ds.tbl_cat(0).cat_en, m_bnd.ds.tbl_cur(0).cur, m_bnd.ds.tbl_lng(0).lng_en, CStr(m_bnd.ds.tbl_vat(0).vat)})
        frm.Close()
    End Sub

    <Fact>
    Public Sub Exit_by_the_menu_the_quit_picture_or_Alt_X_copies_the_database_where_the_backup_setting_says()
        Dim str_dir As String = Open()
        TestSupport.AnswerDialogs()
        Bralenix.My.MyProject.Forms.frm_01_mdi.AppMenu_exit.PerformClick()
        Application.DoEvents() ' takes the quit message Application.Exit posts, so later dialogs still wait
        Assert.True(File.Exists(Path.Combine(str_dir, "BralenixDB-Backup.sdf")))

        ' the automatic backup on: the copy goes to its folder
        Dim st = Bralenix.My.MySettings.Default
        ' With st_db_bkp_pc set to Yes and st_db_auto set, the exit copy goes to the Auto folder
        ' instead of the database folder.
        st.st_db_auto = Directory.CreateDirectory(Path.Combine(str_dir, "Auto")).FullName : st.st_db_bkp_pc = "Yes"
        Dim str_copy As String = Path.Combine(st.st_db_auto, "BralenixDB-Backup.sdf")
        Raise(Bralenix.My.MyProject.Forms.frm_start, "pct_quit_Click")
        Application.DoEvents()
        ' The copy is deleted so the Alt+X exit below has to write it again.
        Assert.True(File.Exists(str_copy)) : File.Delete(str_copy)
        ' The key handler is called directly, with Alt and X combined in the key data.
        Bralenix.My.MyProject.Forms.frm_customers.frm_01_frm_KeyDown(Nothing, New KeyEventArgs(Keys.Alt Or Keys.X))
        Application.DoEvents()
        Assert.True(File.Exists(str_copy))
        Assert.Empty(TestSupport.Shown)
        st.st_db_auto = "" : st.st_db_bkp_pc = "No"
    End Sub

    <Fact>
    Public Sub The_start_screen_menu_and_the_command_bar_open_modules_and_Print_Preview_act_on_the_active_one()
        Open()
        ' The report path is set to the Rpts folder beside the test binaries, where the rdlc files
        ' are expected.
        gstr_path_rpts = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Rpts")
        Dim frm As frm_01_mdi = Mdi(True), frms = Bralenix.My.MyProject.Forms
        frms.frm_start.cntm_start_cust.PerformClick()
        Assert.Same(frms.frm_customers, frm.ActiveMdiChild)
        TestSupport.AnswerDialogs() : Pick()
        frm.AppMenu_preview.PerformClick()
        ' Each printing shows the remaining count: 20 after this preview, then 19 after the print
        ' below.
        Assert.Equal({"Remaining printings: 20"}, TestSupport.Shown)
        Assert.Equal("rpt_cust.rdlc", str_pick)

        frms.frm_customers.bt_cmd_6.PerformClick()
        Assert.Same(frms.frm_suppliers, frm.ActiveMdiChild)
        TestSupport.AnswerDialogs()
        ' No Pick is armed here, so the report file is read afterwards from the suppliers form's
        ' own viewer.
        frm.AppMenu_print.PerformClick()
        Assert.Equal({"Remaining printings: 19"}, TestSupport.Shown)
        Assert.Equal("rpt_supp.rdlc", Path.GetFileName(frms.frm_suppliers.rpv.LocalReport.ReportPath))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Mail_lists_customer_or_supplier_addresses_and_sends_the_chosen_one_as_a_mailto_link()
        Dim str_dir As String = Open()
        ' Each triple is customer id, supplier id and address. 0 marks the side a row does not
        ' belong to, and 1 is the customer or supplier that Open created.
        For Each m In {({1, 0, "acme@example.com"}), ({0, 1, "lingo@example.com"})}
            Dim row_m = m_bnd.ds.tbl_mail.NewRow()
            row_m("id_cust") = m(0) : row_m("id_supp") = m(1) : row_m("mail") = m(2)
            m_bnd.ds.tbl_mail.Rows.Add(row_m)
        Next
        m_records.sub_cust_updt()
        m_bnd.sub_bnds_open()

        Dim frm As frm_mail = Bralenix.My.MyProject.Forms.frm_mail
        ' Reads column dgv_list_col_2 of every real row, skipping the grid's new-row line, each
        ' time it is called.
        Dim addresses = Function() frm.dgv_list.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("dgv_list_col_2").Value)).ToArray()
        frm.Show()
        Application.DoEvents()
        Assert.Equal({"acme@example.com"}, addresses())
        frm.rb_supp.PerformClick()
        Assert.Equal({"lingo@example.com"}, addresses())
        Pick() : Raise(frm, "pct_help_Click")
        Assert.Contains("This is not a separate e-mail application.", str_pick)
        ' frm_mail must be enabled again once frm_hlp is closed.
        Assert.True(frm.Enabled, "frm_mail is left disabled after its help")
        frm.dgv_list.CurrentCell = frm.dgv_list(0, 0)
        ' The double-click on the current row, the supplier's address, is expected to choose it
        ' before OK is clicked.
        Raise(frm, "dgv_list_DoubleClick")
        frm.txt_subject.Text = "Order 12"
        Dim str_log As String = Recorder(Path.Combine(str_dir, "xdg-open"))
        TestSupport.AnswerDialogs()
        Online(str_dir, Sub() frm.bt_ok.PerformClick())
        Assert.Empty(TestSupport.Shown)
        ' The space typed in the subject is expected in the mailto link as ChrW(160), a no-break
        ' space.
        Assert.Equal(Path.Combine(str_dir, "xdg-open") & " mailto:lingo@example.com?subject=Order" & ChrW(160) & "12", Recorded(str_log))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Help_opens_the_English_manual_after_its_message_and_says_when_there_is_none()
        Dim str_dir As String = Open()
        ' With language DE and no manual in the help folder, only the not-found message is
        ' expected.
        gstr_path_hlp = str_dir : gstr_lng = "DE"
        Dim frm As frm_01_mdi = Bralenix.My.MyProject.Forms.frm_01_mdi
        TestSupport.AnswerDialogs()
        frm.HelpMenu_help.PerformClick()
        Assert.Equal({"No help file has been found."}, TestSupport.Shown)

        ' Only an English manual exists now. The program is expected to say so and then hand that
        ' file to the opener.
        File.WriteAllText(Path.Combine(str_dir, "hlp_en.pdf"), "%PDF-1.4")
        Dim str_log As String = Recorder(Path.Combine(str_dir, "xdg-open"))
        TestSupport.AnswerDialogs()
        OnPath(str_dir, Sub() frm.HelpMenu_help.PerformClick())
        Assert.StartsWith("The help file for the selected language has not been found.", TestSupport.Shown.Single())
        Assert.Equal(Path.Combine(str_dir, "xdg-open") & " " & Path.Combine(str_dir, "hlp_en.pdf"), Recorded(str_log))
        ' The language is a global, so it is set back for later tests.
        gstr_lng = "EN"
    End Sub

    <Fact>
    Public Sub The_vendor_site_my_account_the_banner_and_the_about_contact_open_in_the_host_browser()
        Dim str_dir As String = Open()
        Dim str_log As String = Recorder(Path.Combine(str_dir, "xdg-open"))
        ' This is the opener line for the site root. My account and the contact link append their
        ' page names to it.
        Dim str_open As String = Path.Combine(str_dir, "xdg-open") & " http://vendor.example/"
        TestSupport.AnswerDialogs()
        Online(str_dir, Sub()
                            Bralenix.My.MyProject.Forms.frm_01_mdi.HlpMenu_web.PerformClick()
                            Assert.Equal(str_open, Recorded(str_log))
                            Bralenix.My.MyProject.Forms.frm_customers.bt_account_Click(Nothing, EventArgs.Empty)
                            Assert.Equal(str_open & "account.php", Recorded(str_log))
                            gstr_pub_link = "http://vendor.example/promo.php" ' the banner's link, as the start reads it from the server
                            Raise(Bralenix.My.MyProject.Forms.frm_customers, "pct_pub_Click")
                            Assert.Equal(Path.Combine(str_dir, "xdg-open") & " " & gstr_pub_link, Recorded(str_log))
                            Pick() : Bralenix.My.MyProject.Forms.frm_01_mdi.HelpMenu_about.PerformClick()
                            Assert.Equal("Bralenix Version 1.0.0", str_pick)
                            Raise(Bralenix.My.MyProject.Forms.frm_about, "lbl_mail_DoubleClick")
                            Assert.Equal(str_open & "contact.php", Recorded(str_log))
                        End Sub)
        ' No message box may have appeared for any of these links.
        Assert.Empty(TestSupport.Shown)
    End Sub

    <Fact>
    Public Sub The_help_icon_of_each_settings_dialog_shows_its_own_topic()
        Open()
        Dim frms = Bralenix.My.MyProject.Forms
        ' Each pair is a settings form and a phrase its help topic must contain.
        For Each t In {({frms.frm_ut_appli, "You can customize the application"}), ({frms.frm_ut_appli_cfg, "Company identification number."}),
                       ({frms.frm_ut_db, "Copy the database file to the selected location."}), ({frms.frm_ut_perso, "Profile name."}),
                       ({frms.frm_ut_perso_add, "Profile name."}), ({frms.frm_tbl_vat_except, "The lawful justification of the VAT exemption."}),
                       ({frms.frm_tbl_acc, "Bank accounts which"}), ({frms.frm_rgst_main, "The licence for using the application"})}
            ' Capturing a help form disarms the timer, so Pick is armed again for each form.
            Pick() : Raise(t(0), "pct_help_Click")
            Assert.Contains(t(1), str_pick)
        Next
    End Sub

    ' Customers: a web address written www.… with no http://, its link clicked, is handed to the host's opener as a web page.
    <Fact>
    Public Sub A_web_address_without_http_opens_as_a_web_page()
        Dim str_dir As String = Open()
        Dim str_log As String = Recorder(Path.Combine(str_dir, "xdg-open"))
        Dim frm As frm_customers = Bralenix.My.MyProject.Forms.frm_customers
        frm.lbl_link_web.Text = "www.acme.example"
        TestSupport.AnswerDialogs()
        Online(str_dir, Sub() Raise(frm, "lbl_link_web_Click"))
        Assert.Equal(Path.Combine(str_dir, "xdg-open") & " http://www.acme.example", Recorded(str_log))
        Assert.Empty(TestSupport.Shown)
    End Sub

End Class
