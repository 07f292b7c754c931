Imports System.IO
Imports System.Reflection
Imports Bralenix
Imports Xunit

' The Database menu (backup, restore, clear), exit, mail and help (jobs 4, 71-74, 77) through the
' main window's menus and forms as the program joins them. Folder and file dialogs and frm_pwd are
' answered here; what the program hands to Process.Start is caught by a recording script, so no
' viewer or mail program of the host starts.
<Collection("database")>
Public Class DatabaseMailHelpTests

    Private str_pick As String
    Private WithEvents tmr_dlg As New Timer With {.Interval = 50}

    ' The fresh database copy is the program's folder, as frm_start_open sets it.
    Private Function Open() As String
        Dim str_dir As String = TestSupport.OpenData()
        gstr_path_appl = str_dir : gstr_db_path = str_dir
        Dim row_c = m_bnd.ds.tbl_cust.NewRow()
        row_c("cust_name") = "Acme" : row_c("cust_reg") = "y"
        m_bnd.ds.tbl_cust.Rows.Add(row_c)
        m_records.sub_cust_updt()
        Return str_dir
    End Function

    ' The main window with its start screen, without the setup guide.
    Private Function Mdi() As frm_01_mdi
        gstr_pass_1 = "no_msg"
        Dim frm As frm_01_mdi = Bralenix.My.MyProject.Forms.frm_01_mdi
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ' The next folder dialog, file dialog (given str) or frm_pwd (its own password) is answered OK.
    Private Sub Pick(Optional str As String = "")
        str_pick = str : tmr_dlg.Start()
    End Sub

    Private Sub tmr_dlg_Tick(sender As Object, e As EventArgs) Handles tmr_dlg.Tick
        Const bf = BindingFlags.Instance Or BindingFlags.NonPublic
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim fld = f.GetType().GetField("owner", bf)
            Dim dlg As Object = If(fld Is Nothing, Nothing, fld.GetValue(f))
            If TypeOf f Is frm_pwd AndAlso f.Visible Then
                tmr_dlg.Stop()
                DirectCast(f, frm_pwd).txt_pwd.Text = DirectCast(f, frm_pwd).h_lbl_pwd.Text
                DirectCast(f, frm_pwd).bt_ok.PerformClick()
            ElseIf TypeOf dlg Is FolderBrowserDialog Then
                tmr_dlg.Stop() : f.DialogResult = DialogResult.OK
            ElseIf TypeOf dlg Is OpenFileDialog Then
                tmr_dlg.Stop()
                DirectCast(GetType(FileDialog).GetField("fileNameComboBox", bf).GetValue(dlg), ComboBox).Text = str_pick
                DirectCast(GetType(FileDialog).GetField("openSaveButton", bf).GetValue(dlg), Button).PerformClick()
            End If
        Next
    End Sub

    ' An executable at str_file that writes what started it to the file returned.
    Private Function Recorder(str_file As String) As String
        Dim str_log As String = Path.GetTempFileName()
        File.WriteAllText(str_file, "#!/bin/sh" & vbLf & "echo ""$0 $*"" > """ & str_log & """" & vbLf)
        Process.Start("chmod", "+x """ & str_file & """").WaitForExit()
        Return str_log
    End Function

    Private Function Recorded(str_log As String) As String
        Dim t_end As Date = Now.AddSeconds(10)
        Do While New FileInfo(str_log).Length = 0 AndAlso Now < t_end
            Threading.Thread.Sleep(50)
        Loop
        Return File.ReadAllText(str_log).Trim()
    End Function

    <Fact>
    Public Sub A_backup_restored_brings_back_a_customer_deleted_since()
        Dim str_dir As String = Open()
        Dim str_bkp As String = Directory.CreateDirectory(Path.Combine(str_dir, "Backup")).FullName
        Bralenix.My.MySettings.Default.st_db_auto = str_bkp
        Dim frm As frm_01_mdi = Mdi()
        TestSupport.AnswerDialogs() : Pick()
        frm.DBMenu_save.PerformClick()
        Assert.Equal({"The database has been backed up successfully."}, TestSupport.Shown)

        m_bnd.ds.tbl_cust.Rows(0).Delete()
        m_records.sub_cust_updt()
        Assert.Equal(0, m_bnd.ds.tbl_cust.Rows.Count)
        TestSupport.AnswerDialogs() : Pick(Directory.GetFiles(str_bkp, "*.sdf").Single())
        frm.DBMenu_restore.PerformClick()
        Assert.Equal({"The database has been restored successfully."}, TestSupport.Shown)
        Assert.Equal("Acme", m_bnd.ds.tbl_cust.Rows(0)("cust_name"))
        Bralenix.My.MySettings.Default.st_db_auto = ""
        frm.Close()
    End Sub

    <Fact>
    Public Sub Clearing_after_its_question_and_password_keeps_a_copy_and_only_the_starter_rows()
        Dim str_dir As String = Open()
        Dim frm As frm_01_mdi = Mdi()
        TestSupport.AnswerDialogs(DialogResult.Yes) : Pick()
        frm.DBMenu_clear.PerformClick()
        Assert.Equal("All the records have been removed from the database.", TestSupport.Shown.Last())
        Assert.True(File.Exists(Path.Combine(str_dir, "BralenixDB-Backup.sdf")))
        Assert.Equal(0, m_bnd.ds.tbl_cust.Rows.Count)
        Assert.Equal({"TRANSLATION", "EUR", "ENGLISH", "0"},
                     {m_bnd.ds.tbl_cat(0).cat_en, m_bnd.ds.tbl_cur(0).cur, m_bnd.ds.tbl_lng(0).lng_en, CStr(m_bnd.ds.tbl_vat(0).vat)})
        frm.Close()
    End Sub

    <Fact>
    Public Sub Exit_copies_the_database_beside_the_program()
        Dim str_dir As String = Open()
        TestSupport.AnswerDialogs()
        Bralenix.My.MyProject.Forms.frm_01_mdi.AppMenu_exit.PerformClick()
        Application.DoEvents() ' takes the quit message Application.Exit posts, so later dialogs still wait
        Assert.Empty(TestSupport.Shown)
        Assert.True(File.Exists(Path.Combine(str_dir, "BralenixDB-Backup.sdf")))
    End Sub

    <Fact>
    Public Sub Help_opens_the_English_manual_after_its_message_and_says_when_there_is_none()
        Dim str_dir As String = Open()
        gstr_path_hlp = str_dir : gstr_lng = "DE"
        Dim frm As frm_01_mdi = Bralenix.My.MyProject.Forms.frm_01_mdi
        TestSupport.AnswerDialogs()
        frm.HelpMenu_help.PerformClick()
        Assert.Equal({"No help file has been found."}, TestSupport.Shown)

        Dim str_log As String = Recorder(Path.Combine(str_dir, "hlp_en.pdf"))
        TestSupport.AnswerDialogs()
        frm.HelpMenu_help.PerformClick()
        Assert.StartsWith("The help file for the selected language has not been found.", TestSupport.Shown.Single())
        Assert.Equal(Path.Combine(str_dir, "hlp_en.pdf"), Recorded(str_log))
        gstr_lng = "EN"
    End Sub

End Class
