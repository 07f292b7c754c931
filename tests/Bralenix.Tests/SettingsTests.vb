Imports Xunit
Imports Bralenix

' Tables and the Administration Center: the editors and dialogs opened as
' the program opens them (sub_open_modal), over the main window with its start screen.
' Settings changed here are given back their earlier values at the end of each test.
<Collection("database")>
Public Class SettingsTests
    Implements IDisposable

    Private ReadOnly Property Fm As Bralenix.My.MyProject.MyForms = Bralenix.My.MyProject.Forms
    Private ReadOnly Property St As Bralenix.My.MySettings = Bralenix.My.MySettings.Default
    Private err As Exception

    ' Modal forms: the action runs once a form of that name is shown (and created: its Load is over),
    ' then the form is closed.
    Private Sub OnShown(str_frm As String, act As Action(Of Form))
        Dim t As New Timer With {.Interval = 100} : TestSupport.Waits.Add(t)
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Name = str_frm AndAlso x.Visible AndAlso x.Created)
                               If f Is Nothing Then Exit Sub
                               t.Stop()
                               Try : act(f) : Catch ex As Exception : err = If(err, ex) : End Try
                               If f.Visible Then f.Close()
                           End Sub
        t.Start()
    End Sub

    Public Sub New()
        TestSupport.OpenData()
    End Sub

    ' The main window with its start screen (the reminder closed, no setup guide).
    Private Sub Mdi()
        gstr_pass_1 = "no_msg"
        OnShown("frm_rgst_msg", Sub(f)
                                End Sub)
        Fm.frm_01_mdi.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Fm.frm_01_mdi.Visible Then Fm.frm_01_mdi.Close()
        If err IsNot Nothing Then Throw err
    End Sub

    ' Modify renames a category and Validate saves it; Delete with no row
    ' chosen gives the program's message.
    <Fact>
    Public Sub Category_renamed_is_saved_and_delete_without_a_row_is_refused()
        Mdi()
        OnShown("frm_tbl_cat", Sub(f)
                                   Dim frm = DirectCast(f, frm_tbl_cat)
                                   frm.bt_modify_Click(Nothing, Nothing)
                                   frm.dgv_list.EditingControl.Text = "INTERPRETING"
                                   frm.bt_validate_Click(Nothing, Nothing)
                                   frm.dgv_list.ClearSelection()
                                   TestSupport.AnswerDialogs()
                                   frm.bt_delete_Click(Nothing, Nothing)
                               End Sub)
        TestSupport.AnswerDialogs()
        Fm.frm_01_mdi.AppMenu_cat.PerformClick()
        Dim adpt As New ds_frmTableAdapters.tbl_cat_adpt, tbl As New ds_frm.tbl_catDataTable
        adpt.Fill(tbl)
        Assert.Equal({"INTERPRETING"}, tbl.Select().Select(Function(r) CStr(r("cat_en"))))
        Assert.Equal({msg_text("sub_msg_012")}, TestSupport.Shown)
    End Sub

    ' The program's folder or file dialogs are answered OK (a file dialog with str_file; a folder dialog with res).
    Private Sub OnFileDialog(str_file As String, Optional res As DialogResult = DialogResult.OK)
        Const bf = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        Dim t As New Timer With {.Interval = 100} : TestSupport.Waits.Add(t)
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   Dim fld = f.GetType().GetField("owner", bf), dlg As Object = If(fld Is Nothing, Nothing, fld.GetValue(f))
                                   If TypeOf dlg Is FolderBrowserDialog Then f.DialogResult = res
                                   If TypeOf dlg Is OpenFileDialog AndAlso f.Visible Then
                                       DirectCast(GetType(FileDialog).GetField("fileNameComboBox", bf).GetValue(dlg), ComboBox).Text = str_file
                                       DirectCast(GetType(FileDialog).GetField("openSaveButton", bf).GetValue(dlg), Button).PerformClick()
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ' A click on a check box, as the user's.
    Private Shared Sub Tick(cbx As CheckBox)
        GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(cbx, {EventArgs.Empty})
    End Sub

    ' As a user adds a row in a table editor: Add, type into the cell it gives, Validate.
    Private Shared Sub AddRow(frm As frm_01_cfg, str As String)
        frm.bt_add_Click(Nothing, Nothing)
        frm.dgv_list.BeginEdit(True)
        frm.dgv_list.EditingControl.Text = str : Application.DoEvents()
        frm.bt_validate.Focus() : Application.DoEvents()
        frm.bt_validate_Click(Nothing, Nothing)
    End Sub

    ' A category typed into the new row is saved; after that save and refill
    ' a second one is added the same way; one chosen and deleted is gone once validated.
    <Fact>
    Public Sub Categories_added_one_after_another_and_one_deleted_are_saved()
        Mdi()
        OnShown("frm_tbl_cat", Sub(f)
                                   Dim frm = DirectCast(f, frm_tbl_cat)
                                   AddRow(f, "PROOFREADING")
                                   AddRow(f, "INTERPRETING")
                                   frm.bt_modify_Click(Nothing, Nothing)
                                   frm.dgv_list.ClearSelection()
                                   frm.dgv_list.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("dgv_list_col_2").Value) = "PROOFREADING").Selected = True
                                   frm.bt_delete_Click(Nothing, Nothing)
                                   frm.bt_validate_Click(Nothing, Nothing)
                               End Sub)
        TestSupport.AnswerDialogs()
        Fm.frm_01_mdi.AppMenu_cat.PerformClick()
        Dim lst_msg = TestSupport.Shown.ToList()
        Dim adpt As New ds_frmTableAdapters.tbl_cat_adpt, tbl As New ds_frm.tbl_catDataTable
        adpt.Fill(tbl)
        Assert.Equal({"TRANSLATION", "INTERPRETING"}, tbl.Select().Select(Function(r) CStr(r("cat_en"))))
        Assert.Equal({msg_text("sub_msg_222")}, lst_msg)
    End Sub

    ' Validate with the new category's name typed and rubbed out (a key typed: one wholly untyped is dropped) gives one
    ' message and keeps the row being typed; the name typed into it then is saved, and no other row changes.
    <Fact>
    Public Sub Category_left_empty_gives_one_message_and_takes_the_name_typed_after()
        Mdi()
        OnShown("frm_tbl_cat", Sub(f)
                                   Dim frm = DirectCast(f, frm_tbl_cat)
                                   frm.bt_add_Click(Nothing, Nothing)
                                   frm.dgv_list.BeginEdit(True) : GetType(Form).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(frm, {New KeyPressEventArgs("P"c)})
                                   frm.bt_validate.Select() : Application.DoEvents()
                                   frm.dgv_list.BeginEdit(True)
                                   frm.dgv_list.EditingControl.Text = "PROOFREADING" : Application.DoEvents()
                                   frm.bt_validate.Select() : Application.DoEvents()
                                   frm.bt_validate_Click(Nothing, Nothing)
                               End Sub)
        TestSupport.AnswerDialogs()
        Fm.frm_01_mdi.AppMenu_cat.PerformClick()
        Dim lst_msg = TestSupport.Shown.ToList()
        Dim tbl As New ds_frm.tbl_catDataTable
        m_bnd.adpt_cat.Fill(tbl)
        Assert.Equal({"TRANSLATION/TRADUCTION", "PROOFREADING/"}, tbl.Select().Select(Function(r) r("cat_en") & "/" & r("cat_fr")))
        Assert.Equal({msg_text("sub_msg_011")}, lst_msg)
    End Sub

    ' Validate drops a category whose name was left empty; the other categories keep theirs.
    <Fact>
    Public Sub Category_with_an_empty_name_is_dropped_on_validate()
        Dim row_cat = m_bnd.ds.tbl_cat.NewRow() : row_cat("id_cat") = 2 : row_cat("cat_en") = ""
        m_bnd.ds.tbl_cat.Rows.Add(row_cat) : m_bnd.adpt_cat.Update(m_bnd.ds.tbl_cat)
        Mdi()
        OnShown("frm_tbl_cat", Sub(f)
                                   Dim frm = DirectCast(f, frm_tbl_cat)
                                   frm.bt_modify_Click(Nothing, Nothing)
                                   frm.bt_validate_Click(Nothing, Nothing)
                               End Sub)
        TestSupport.AnswerDialogs()
        Fm.frm_01_mdi.AppMenu_cat.PerformClick()
        Dim tbl As New ds_frm.tbl_catDataTable
        m_bnd.adpt_cat.Fill(tbl)
        Assert.Equal({"TRANSLATION/TRADUCTION"}, tbl.Select().Select(Function(r) r("cat_en") & "/" & r("cat_fr")))
    End Sub

    ' A currency renamed so that it sorts elsewhere, the user then choosing another row,
    ' changes only its own row.
    <Fact>
    Public Sub Currency_renamed_to_sort_elsewhere_changes_only_its_own_row()
        m_bnd.ds.tbl_cur.Rows.Add(2, "USD") : m_bnd.ds.tbl_cur.Rows.Add(3, "GBP") : m_bnd.adpt_cur.Update(m_bnd.ds.tbl_cur)
        Mdi()
        OnShown("frm_tbl_cur", Sub(f)
                                   Dim frm = DirectCast(f, frm_tbl_cur), dgv = frm.dgv_list
                                   frm.bt_modify_Click(Nothing, Nothing)
                                   dgv.CurrentCell = dgv.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("dgv_list_col_1").Value) = "GBP").Cells("dgv_list_col_1")
                                   dgv.BeginEdit(True) : dgv.EditingControl.Text = "AUD"
                                   dgv.CurrentCell = dgv.Rows(0).Cells("dgv_list_col_1")
                                   frm.bt_validate_Click(Nothing, Nothing)
                               End Sub)
        TestSupport.AnswerDialogs()
        Fm.frm_01_mdi.AppMenu_cur.PerformClick()
        Dim tbl As New ds_frm.tbl_curDataTable
        m_bnd.adpt_cur.Fill(tbl)
        Assert.Equal({"1 EUR", "2 USD", "3 AUD"}, tbl.Select("", "id_cur").Select(Function(r) r("id_cur") & " " & r("cur")))
    End Sub

    ' Settings, an account chosen and Validate, then Modify and Cancel: the list shows the account saved (it went back
    ' to the one read as the screen opened).
    <Fact>
    Public Sub Settings_cancelled_after_a_save_show_what_was_saved()
        Dim int_acc As Integer = St.st_acc, str_shown As String = Nothing
        m_bnd.ds.tbl_acc.Rows.Add(1, "MAIN") : m_bnd.adpt_acc.Update(m_bnd.ds.tbl_acc)
        St.st_acc = 0
        Mdi()
        Try
            OnShown("frm_ut_appli_cfg", Sub(f)
                                            Dim frm = DirectCast(f, frm_ut_appli_cfg)
                                            frm.bt_modify_Click(Nothing, Nothing)
                                            frm.lst_acount.SelectedIndex = frm.lst_acount.FindStringExact("MAIN")
                                            frm.bt_validate_Click(Nothing, Nothing)
                                            frm.bt_modify_Click(Nothing, Nothing) : frm.bt_cancel_Click(Nothing, Nothing)
                                            str_shown = frm.lst_acount.Text
                                        End Sub)
            TestSupport.AnswerDialogs()
            m_functions.sub_open_modal(Fm.frm_ut_appli_cfg)
            Assert.Equal("MAIN", str_shown)
        Finally
            St.st_acc = int_acc : St.Save()
        End Try
    End Sub

    ' Legal data, a bank account (numbered from 1) and a profile added, then
    ' modified, in the Administration Center are offered in Settings, and the VAT no. and profile chosen
    ' there are kept as the documents' defaults (a VAT no. with no company ID was stored as 0).
    <Fact>
    Public Sub Company_data_entered_in_the_admin_center_become_the_document_defaults()
        Dim int_prs As Integer = St.st_prs, int_leg As Integer = St.st_appli_leg, lst_offered As New List(Of String)
        Mdi()
        Try
            OnShown("frm_tbl_leg", Sub(f) AddRow(f, "CZ12345678"))
            OnShown("frm_tbl_acc", Sub(f) AddRow(f, "MAIN"))
            OnShown("frm_ut_perso_add", Sub(f)
                                            Dim frm = DirectCast(f, frm_ut_perso_add)
                                            frm.txt_profil.Text = "Office" : frm.txt_denom.Text = "Acme Translations"
                                            frm.bt_validate_Click(Nothing, Nothing)
                                        End Sub)
            OnShown("frm_ut_perso", Sub(f)
                                        Dim frm = DirectCast(f, frm_ut_perso)
                                        frm.bt_add_Click(Nothing, Nothing)
                                        frm.bt_modify.PerformClick() : frm.txt_place.Text = "Prague"
                                        frm.ValidateChildren() : frm.bt_validate.PerformClick()
                                    End Sub)
            OnShown("frm_ut_appli_cfg", Sub(f)
                                            Dim frm = DirectCast(f, frm_ut_appli_cfg)
                                            frm.bt_modify_Click(Nothing, Nothing)
                                            lst_offered.AddRange({frm.lst_vatnb, frm.lst_acount}.SelectMany(Function(l) l.Items.Cast(Of Object).Select(Function(o) l.GetItemText(o))))
                                            frm.lst_vatnb.SelectedIndex = frm.lst_vatnb.FindStringExact("CZ12345678")
                                            frm.lst_profil.SelectedIndex = frm.lst_profil.FindStringExact("Office")
                                            frm.bt_validate_Click(Nothing, Nothing)
                                        End Sub)
            OnShown("frm_utils_ca", Sub(f)
                                        Dim frm = DirectCast(f, frm_utils_ca)
                                        frm.tbc_1.SelectedIndex = 2 : Application.DoEvents()
                                        For Each bt In {frm.bt_appli_leg, frm.bt_perso_bank, frm.bt_perso, frm.bt_config} : bt.PerformClick() : Next
                                    End Sub)
            TestSupport.AnswerDialogs()
            Fm.frm_01_mdi.ToolsMenu_ca.PerformClick()
            Assert.Empty(TestSupport.Shown)
            Assert.Contains("CZ12345678", lst_offered) : Assert.Contains("MAIN", lst_offered)
            Assert.Equal({1, 1}, {m_bnd.ds.tbl_appli_leg(0).id_appli_leg, m_bnd.ds.tbl_acc(0).id_acc})
            St.Reload()
            Assert.Equal(1, St.st_appli_leg)
            Dim row_prs = m_bnd.adpt_prs.GetData().FindByid_prs(St.st_prs)
            Assert.Equal({"Office", "Prague"}, {row_prs.prs_profil, row_prs.prs_place})
        Finally
            St.st_prs = int_prs : St.st_appli_leg = int_leg : St.Save()
        End Try
    End Sub

    ' Ticking the copy on exit with no folder set asks for one; the folder chosen switches
    ' that copy on, and the box is ticked again at the next opening.
    <Fact>
    Public Sub Backup_folder_chosen_on_ticking_switches_the_copy_on_exit_on()
        Dim str_auto As String = St.st_db_auto, str_pc As String = St.st_db_bkp_pc, str_db As String = gstr_db_path
        Dim bln_ticked As Boolean
        Try
            St.st_db_auto = "" : St.st_db_bkp_pc = "No" : gstr_db_path = IO.Path.GetTempPath().TrimEnd("/"c)
            OnFileDialog("")
            OnShown("frm_ut_db", Sub(f)
                                     Tick(DirectCast(f, frm_ut_db).cbx_db_activated_pc)
                                 End Sub)
            TestSupport.AnswerDialogs()
            m_functions.sub_open_modal(Fm.frm_ut_db)
            Assert.Equal({msg_text("sub_msg_104")}, TestSupport.Shown.Take(1))
            OnShown("frm_ut_db", Sub(f) bln_ticked = DirectCast(f, frm_ut_db).cbx_db_activated_pc.Checked)
            m_functions.sub_open_modal(Fm.frm_ut_db)
            Assert.Equal({gstr_db_path, "Yes"}, {St.st_db_auto, St.st_db_bkp_pc})
            Assert.True(bln_ticked)
        Finally
            St.st_db_auto = str_auto : St.st_db_bkp_pc = str_pc : St.Save() : gstr_db_path = str_db
        End Try
    End Sub

    ' Ticking the cloud copy with no folder set: the picker cancelled leaves the box unticked (the copy
    ' stays off); a folder chosen switches the copy on, and the box is ticked at the next opening.
    <Fact>
    Public Sub Cloud_backup_ticked_is_on_with_a_folder_chosen_and_unticked_with_the_picker_cancelled()
        Dim str_cloud As String = St.st_db_cloud, str_on As String = St.st_db_bkp_cloud
        Dim bln_ticked() As Boolean = {True, False}
        Try
            St.st_db_cloud = "" : St.st_db_bkp_cloud = "No"
            OnFileDialog("", DialogResult.Cancel)
            OnShown("frm_ut_db", Sub(f)
                                     Tick(DirectCast(f, frm_ut_db).cbx_db_activated_cloud)
                                     bln_ticked(0) = DirectCast(f, frm_ut_db).cbx_db_activated_cloud.Checked
                                 End Sub)
            TestSupport.AnswerDialogs()
            m_functions.sub_open_modal(Fm.frm_ut_db)
            Assert.Equal("No", St.st_db_bkp_cloud)
            TestSupport.StopWaits()
            OnFileDialog("")
            OnShown("frm_ut_db", Sub(f) Tick(DirectCast(f, frm_ut_db).cbx_db_activated_cloud))
            m_functions.sub_open_modal(Fm.frm_ut_db)
            OnShown("frm_ut_db", Sub(f) bln_ticked(1) = DirectCast(f, frm_ut_db).cbx_db_activated_cloud.Checked)
            m_functions.sub_open_modal(Fm.frm_ut_db)
            Assert.Equal({False, True}, bln_ticked)
            Assert.Equal("Yes", St.st_db_bkp_cloud)
        Finally
            St.st_db_cloud = str_cloud : St.st_db_bkp_cloud = str_on : St.Save()
        End Try
    End Sub

    ' Erase DB refused by three wrong passwords closes the program and clears nothing: the
    ' settings the erase resets (here the profile and the currency) are kept.
    <Fact>
    Public Sub Erase_refused_by_three_wrong_passwords_keeps_the_settings()
        Dim int_prs As Integer = St.st_prs, str_cur As String = St.st_currency
        Try
            St.st_prs = 1 : St.st_currency = "CZK"
            OnShown("frm_pwd", Sub(f)
                                   Dim frm = DirectCast(f, frm_pwd)
                                   For i = 1 To 3 : frm.txt_pwd.Text = "x" & frm.h_lbl_pwd.Text : frm.bt_ok.PerformClick() : Next
                               End Sub)
            TestSupport.AnswerDialogs(DialogResult.Yes)
            Fm.frm_ut_db.Show() ' not modal: under Mono a modal loop left waiting after Application.Exit never ends (host fault)
            Fm.frm_ut_db.bt_db_empty.PerformClick()
            Application.DoEvents() ' takes the quit message Application.Exit posts, so later dialogs still wait
            Assert.Equal({"1", "CZK"}, {CStr(St.st_prs), St.st_currency})
        Finally
            St.st_prs = int_prs : St.st_currency = str_cur : St.Save()
        End Try
    End Sub

    ' In Application settings a new name, the start password, a logo, a counter reset
    ' and French are saved, and the main window and its menus show them; a currency picked with French is kept (it was stored empty).
    <Fact>
    Public Sub Application_settings_and_french_are_saved_and_shown()
        Dim str_lng As String = St.st_lng, str_pwd As String = St.st_pwd_yes, str_logo As String = St.st_logo
        Dim str_path As String = St.st_path_logo, int_counter As Integer = St.st_counter, str_cur As String = St.st_currency
        m_bnd.ds.tbl_cur.Rows.Add(2, "USD") : m_bnd.adpt_cur.Update(m_bnd.ds.tbl_cur)
        Dim str_img As String = gstr_path_img, str_file As String = IO.Path.GetTempFileName() & ".png"
        Call New Bitmap(8, 8).Save(str_file, Imaging.ImageFormat.Png)
        gstr_path_img = IO.Path.Combine(IO.Path.GetTempPath(), "brx_img_" & Guid.NewGuid().ToString("N"))
        Mdi()
        Try
            OnFileDialog(str_file)
            OnShown("frm_ut_appli", Sub(f)
                                        Dim frm = DirectCast(f, frm_ut_appli)
                                        frm.bt_modify_Click(Nothing, Nothing)
                                        frm.txt_appli.Text = "MyOffice"
                                        Tick(frm.cbx_open_pw) : Tick(frm.cbx_logo) : frm.bt_reset.PerformClick()
                                        frm.lst_version.Text = "FR" : frm.lst_cur.Text = "USD"
                                        frm.bt_validate_Click(Nothing, Nothing)
                                    End Sub)
            TestSupport.AnswerDialogs()
            m_functions.sub_open_modal(Fm.frm_ut_appli)
            St.Reload()
            Assert.Equal({"MyOffice", "FR", "Yes", "Yes", "0", "USD"}, {St.st_appli, St.st_lng, St.st_pwd_yes, St.st_logo, CStr(St.st_counter), St.st_currency})
            Assert.True(IO.File.Exists(St.st_path_logo.Replace("\", "/")))
            Assert.Equal({"MyOffice", "Centre d'administration"}, {Fm.frm_01_mdi.Text, Fm.frm_01_mdi.ToolsMenu_ca.Text.Trim()})
        Finally
            St.st_lng = str_lng : St.st_pwd_yes = str_pwd : St.st_logo = str_logo : St.st_path_logo = str_path
            St.st_counter = int_counter : St.st_appli = "Bralenix" : St.st_currency = str_cur : St.Save()
            gstr_appli = "Bralenix" : gstr_path_img = str_img : gstr_path_logo = ""
            gstr_lng = "EN" : lng.sub_txt_init(gstr_lng) : msg.sub_msg_init(gstr_lng) : fnc.f_culture_info(gstr_lng)
        End Try
    End Sub

    ' A password of 3 characters is refused; one of 4 is saved, as its hash, not in clear; at the start a
    ' wrong entry gives the program's message and the new one opens, and the next change takes it as the old one.
    <Fact>
    Public Sub Password_of_four_characters_is_saved_and_a_wrong_one_is_refused_at_start()
        Dim str_pwd As String = St.st_pwd
        Try
            Dim lst_msg As New List(Of String)
            OnShown("frm_ut_pwd", Sub(f)
                                      Dim frm = DirectCast(f, frm_ut_pwd)
                                      frm.txt_pwd.Text = str_pwd
                                      frm.bt_ok.PerformClick()
                                      frm.txt_pwd_new.Text = "abc" : frm.txt_pwd_conf.Text = "abc"
                                      frm.bt_validate_Click(Nothing, Nothing)
                                      lst_msg.AddRange(TestSupport.Shown)
                                      frm.txt_pwd_new.Text = "abcd" : frm.txt_pwd_conf.Text = "abcd"
                                      frm.bt_validate_Click(Nothing, Nothing)
                                  End Sub)
            TestSupport.AnswerDialogs()
            m_functions.sub_open_modal(Fm.frm_ut_pwd)
            St.Reload()
            Assert.Equal(f_pwd_hash("abcd", St.st_pwd), St.st_pwd)
            Assert.Single(lst_msg)
            OnShown("frm_pwd", Sub(f)
                                   Dim frm = DirectCast(f, frm_pwd)
                                   TestSupport.AnswerDialogs()
                                   frm.txt_pwd.Text = "0000"
                                   frm.bt_ok.PerformClick()
                                   frm.txt_pwd.Text = "abcd"
                                   frm.bt_ok.PerformClick()
                               End Sub)
            m_functions.sub_open_modal(Fm.frm_pwd)
            OnShown("frm_ut_pwd", Sub(f)
                                      DirectCast(f, frm_ut_pwd).txt_pwd.Text = "abcd"
                                      DirectCast(f, frm_ut_pwd).bt_ok.PerformClick()
                                  End Sub)
            m_functions.sub_open_modal(Fm.frm_ut_pwd)
            lst_msg.Clear() : lst_msg.AddRange(TestSupport.Shown)
            Assert.Equal({msg_text("sub_msg_030")}, lst_msg)
        Finally
            St.st_pwd = str_pwd : St.Save()
        End Try
    End Sub

    ' A font and a background colour chosen in Presentation are saved and read back
    ' after a restart (settings reloaded from the file).
    <Fact>
    Public Sub Presentation_font_and_colour_are_kept_after_a_restart()
        Dim str_font As String = St.st_font, clr_fond As Color = St.st_clr_fond
        Mdi()
        Try
            OnShown("frm_ut_present", Sub(f)
                                          Dim frm = DirectCast(f, frm_ut_present)
                                          frm.bt_modify_Click(Nothing, Nothing)
                                          frm.lst_font.SelectedItem = "Tahoma"
                                          frm.lst_clr_fond.SelectedItem = Color.LightYellow
                                          frm.bt_validate_Click(Nothing, Nothing)
                                      End Sub)
            m_functions.sub_open_modal(Fm.frm_ut_present)
            St.Reload()
            Assert.Equal({"Tahoma", "LightYellow"}, {St.st_font, St.st_clr_fond.Name})
            Assert.Equal(Color.LightYellow.ToArgb, dsgn.clr_fond.ToArgb)
        Finally
            St.st_font = str_font : St.st_clr_fond = clr_fond : St.Save()
        End Try
    End Sub

    ' In one Modify, Add, a row typed and ended with Return, Add again and a second row:
    ' Validate stores both, and the row typed first keeps its text.
    <Fact>
    Public Sub Two_categories_added_in_one_Modify_are_both_saved()
        Mdi()
        OnShown("frm_tbl_cat", Sub(f)
                                   Dim frm = DirectCast(f, frm_tbl_cat), dgv = frm.dgv_list
                                   frm.bt_modify_Click(Nothing, Nothing)
                                   For Each str_cat In {"PROOFREADING", "INTERPRETING"}
                                       frm.bt_add_Click(Nothing, Nothing)
                                       dgv.BeginEdit(True) : dgv.EditingControl.Text = str_cat : Application.DoEvents()
                                       dgv.EndEdit() : Application.DoEvents()
                                   Next
                                   frm.bt_validate.Select() : Application.DoEvents()
                                   frm.bt_validate_Click(Nothing, Nothing)
                               End Sub)
        TestSupport.AnswerDialogs()
        Fm.frm_01_mdi.AppMenu_cat.PerformClick()
        Dim tbl As New ds_frm.tbl_catDataTable
        m_bnd.adpt_cat.Fill(tbl)
        Assert.Equal({"TRANSLATION", "PROOFREADING", "INTERPRETING"}, tbl.Select("", "id_cat").Select(Function(r) CStr(r("cat_en"))))
    End Sub

    ' A VAT rate typed as "abc" gives one message and changes no rate; the 7 typed after it
    ' (ended by Validate, or by Return) is stored as the one new rate.
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub Vat_rate_abc_gives_one_message_and_the_rate_typed_after_is_added(bol_return As Boolean)
        Mdi()
        Dim lst_msg As New List(Of String)
        OnShown("frm_tbl_vat_rate", Sub(f)
                                        Dim frm = DirectCast(f, frm_tbl_vat_rate), dgv = frm.dgv_list
                                        frm.bt_add_Click(Nothing, Nothing)
                                        dgv.BeginEdit(True) : dgv.EditingControl.Text = "abc" : Application.DoEvents()
                                        frm.bt_validate.Select() : Application.DoEvents()
                                        lst_msg.AddRange(TestSupport.Shown)
                                        If dgv.EditingControl Is Nothing Then dgv.BeginEdit(True)
                                        dgv.EditingControl.Text = "7" : Application.DoEvents()
                                        If bol_return Then GetType(DataGridView).GetMethod("ProcessDataGridViewKey", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(dgv, {New KeyEventArgs(Keys.Enter)}) : Application.DoEvents()
                                        frm.bt_validate.Select() : Application.DoEvents()
                                        frm.bt_validate_Click(Nothing, Nothing)
                                    End Sub)
        TestSupport.AnswerDialogs()
        Fm.frm_01_mdi.AppMenu_vat.PerformClick()
        Dim tbl As New ds_frm.tbl_vatDataTable
        m_bnd.adpt_vat.Fill(tbl)
        Assert.Equal({"1 0", "2 7"}, tbl.Select("", "id_vat").Select(Function(r) r("id_vat") & " " & CDec(r("vat")).ToString("0")))
        Assert.Equal({msg_text("sub_msg_015")}, lst_msg)
    End Sub

    ' A VAT number cleared in legal data (opened for the second time) and a bank
    ' account row left empty (twice) are dropped on Validate, with no other message; the other rows
    ' stay as they were.
    <Fact>
    Public Sub Legal_number_cleared_and_empty_bank_account_leave_no_blank_row()
        m_bnd.ds.tbl_appli_leg.Rows.Add(1, Nothing, "CZ111") : m_bnd.ds.tbl_appli_leg.Rows.Add(2, Nothing, "CZ222")
        m_bnd.adpt_appli_leg.Update(m_bnd.ds.tbl_appli_leg)
        m_bnd.ds.tbl_acc.Rows.Add(1, "MAIN", "BANK", "DE00", "BIC") : m_bnd.ds.tbl_acc.Rows.Add(2, "SECOND", "BANK", "", "")
        m_bnd.adpt_acc.Update(m_bnd.ds.tbl_acc)
        Mdi()
        Dim lst_msg As New List(Of String)
        OnShown("frm_tbl_leg", Sub(f)
                               End Sub)
        m_functions.sub_open_modal(Fm.frm_tbl_leg) ' opened and closed once before
        OnShown("frm_tbl_leg", Sub(f)
                                   Dim frm = DirectCast(f, frm_tbl_leg), dgv = frm.dgv_list
                                   frm.bt_modify_Click(Nothing, Nothing)
                                   dgv.CurrentCell = dgv.Rows(0).Cells("dgv_list_col_2")
                                   dgv.BeginEdit(True) : dgv.EditingControl.Text = "" : Application.DoEvents()
                                   frm.bt_validate.Select() : Application.DoEvents()
                                   frm.bt_validate_Click(Nothing, Nothing)
                                   lst_msg.AddRange(TestSupport.Shown)
                               End Sub)
        TestSupport.AnswerDialogs()
        m_functions.sub_open_modal(Fm.frm_tbl_leg)
        OnShown("frm_tbl_acc", Sub(f)
                                   Dim frm = DirectCast(f, frm_tbl_acc)
                                   For i = 1 To 2
                                       frm.bt_modify_Click(Nothing, Nothing)
                                       frm.bt_add_Click(Nothing, Nothing)
                                       frm.bt_validate_Click(Nothing, Nothing)
                                   Next
                                   lst_msg.AddRange(TestSupport.Shown)
                               End Sub)
        TestSupport.AnswerDialogs()
        m_functions.sub_open_modal(Fm.frm_tbl_acc)
        Dim tbl_leg As New ds_frm.tbl_appli_legDataTable, tbl_acc As New ds_frm.tbl_accDataTable
        m_bnd.adpt_appli_leg.Fill(tbl_leg) : m_bnd.adpt_acc.Fill(tbl_acc)
        Assert.Equal({"2 CZ222"}, tbl_leg.Select("", "id_appli_leg").Select(Function(r) r("id_appli_leg") & " " & r("appli_leg_vatnb")))
        Assert.Equal({"1 MAIN", "2 SECOND"}, tbl_acc.Select("", "id_acc").Select(Function(r) r("id_acc") & " " & r("acc_name")))
        Assert.Equal(Enumerable.Repeat(msg_text("sub_msg_222"), 3), lst_msg)
    End Sub

    ' With the start password on, the database erased from another screen, its password
    ' given, ends on the start screen with no error.
    <Fact>
    Public Sub Database_erased_with_the_start_password_on_ends_on_the_start_screen()
        FromCustomersWithStartPassword(Sub()
                                           TestSupport.AnswerDialogs(DialogResult.Yes)
                                           Fm.frm_01_mdi.DBMenu_clear.PerformClick()
                                           For i = 1 To 20 : Application.DoEvents() : Threading.Thread.Sleep(10) : Next
                                           Assert.Equal("All the records have been removed from the database.", TestSupport.Shown.Last())
                                           Assert.Equal("frm_start", Fm.frm_01_mdi.ActiveMdiChild?.Name)
                                           Assert.Equal(0, m_bnd.ds.tbl_cust.Rows.Count)
                                       End Sub)
    End Sub

    ' The main window (of its own, with no screen left by another test) on the customers screen, the
    ' start password on: act runs with the password to be given and the reminders closed when the
    ' start screen asks. The password setting and the paths are given back after.
    Private Sub FromCustomersWithStartPassword(act As Action)
        Dim str_pwd_yes As String = St.st_pwd_yes, str_appl As String = gstr_path_appl, str_db As String = gstr_db_path
        Fm.frm_01_mdi = Nothing : Fm.frm_customers = Nothing
        Mdi()
        Try
            gstr_path_appl = CStr(AppDomain.CurrentDomain.GetData("DataDirectory")) : gstr_db_path = gstr_path_appl
            St.st_pwd_yes = "Yes"
            m_functions.sub_open_frm(Fm.frm_customers) : Application.DoEvents()
            OnShown("frm_pwd", Sub(f)
                                   OnShown("frm_rgst_msg", Sub(g)
                                                           End Sub)
                                   OnShown("frm_msg_db", Sub(g)
                                                         End Sub)
                                   DirectCast(f, frm_pwd).txt_pwd.Text = St.st_pwd
                                   DirectCast(f, frm_pwd).bt_ok.PerformClick()
                               End Sub)
            act()
        Finally
            St.st_pwd_yes = str_pwd_yes : St.Save() : gstr_path_appl = str_appl : gstr_db_path = str_db
        End Try
    End Sub


    ' A button clicked as the user clicks it: it takes the focus first.
    Private Shared Sub Click(bt As Button)
        bt.Select() : Application.DoEvents()
        bt.PerformClick() : Application.DoEvents()
    End Sub

    ' Add › Cancel in the bank accounts leaves the editor in add mode with the
    ' stored rows; the account added after it is saved.
    <Fact>
    Public Sub Bank_account_added_after_Add_Cancel_is_saved()
        m_bnd.ds.tbl_acc.Rows.Add(1, "MAIN", "BANK", "DE00", "BIC") : m_bnd.adpt_acc.Update(m_bnd.ds.tbl_acc)
        Mdi()
        OnShown("frm_tbl_acc", Sub(f)
                                   Dim frm = DirectCast(f, frm_tbl_acc)
                                   frm.bt_modify_Click(Nothing, Nothing)
                                   Click(frm.bt_add) : Click(frm.bt_cancel)
                                   AddRow(f, "SECOND")
                               End Sub)
        TestSupport.AnswerDialogs()
        m_functions.sub_open_modal(Fm.frm_tbl_acc)
        Dim tbl As New ds_frm.tbl_accDataTable
        m_bnd.adpt_acc.Fill(tbl)
        Assert.Equal({"MAIN", "SECOND"}, tbl.Select("", "id_acc").Select(Function(r) CStr(r("acc_name"))))
    End Sub

    ' With the start password on, the database restored from another screen, its password
    ' given, brings the start screen back filling the main window.
    <Fact>
    Public Sub Database_restored_with_the_start_password_on_brings_the_start_screen_back_maximized()
        FromCustomersWithStartPassword(Sub()
                                           Dim str_bak = IO.Path.Combine(IO.Path.GetTempPath(), "StockDB-test.sdf")
                                           IO.File.Copy(IO.Path.Combine(gstr_db_path, "BralenixDB.sdf"), str_bak, True)
                                           OnFileDialog(str_bak)
                                           TestSupport.AnswerDialogs()
                                           Fm.frm_01_mdi.DBMenu_restore.PerformClick()
                                           For i = 1 To 20 : Application.DoEvents() : Threading.Thread.Sleep(10) : Next
                                           Dim mdc = Fm.frm_01_mdi.Controls.OfType(Of MdiClient).Single()
                                           Assert.Equal("frm_start", Fm.frm_01_mdi.ActiveMdiChild?.Name)
                                           Assert.True(Fm.frm_start.Width >= mdc.ClientSize.Width AndAlso Fm.frm_start.Height >= mdc.ClientSize.Height, Fm.frm_start.Bounds.ToString & " in " & mdc.ClientSize.ToString)
                                       End Sub)
    End Sub

    ' The text a msg routine shows, as the program shows it.
    Private Shared Function msg_text(str_sub As String) As String
        TestSupport.AnswerDialogs()
        CallByName(msg, str_sub, CallType.Method, gstr_appli)
        Dim dt_end = Now.AddSeconds(5)
        Do Until TestSupport.Shown.Count > 0 OrElse Now > dt_end : Application.DoEvents() : Loop
        Return TestSupport.Shown.FirstOrDefault()
    End Function

    ' The middle row of four deleted in payment terms, VAT exemptions, legal data or
    ' bank accounts; Validate stores the other three as they were (the row below took its place).
    <Theory>
    <InlineData("frm_tbl_terms", "tbl_terms", 1)>
    <InlineData("frm_tbl_vat_except", "tbl_vat_except", 1)>
    <InlineData("frm_tbl_leg", "tbl_appli_leg", 2)>
    <InlineData("frm_tbl_acc", "tbl_acc", 1)>
    Public Sub Middle_row_of_four_deleted_leaves_the_other_three_stored(str_frm As String, str_tbl As String, int_col As Integer)
        For i = 1 To 4
            m_bnd.ds.tbl_terms.Rows.Add(i, "ROW " & i) : m_bnd.ds.tbl_vat_except.Rows.Add(i, "ROW " & i)
            m_bnd.ds.tbl_appli_leg.Rows.Add(i, Nothing, "ROW " & i) : m_bnd.ds.tbl_acc.Rows.Add(i, "ROW " & i)
        Next
        m_bnd.adpt_terms.Update(m_bnd.ds.tbl_terms) : m_bnd.adpt_vat_except.Update(m_bnd.ds.tbl_vat_except)
        m_bnd.adpt_appli_leg.Update(m_bnd.ds.tbl_appli_leg) : m_bnd.adpt_acc.Update(m_bnd.ds.tbl_acc)
        Mdi()
        OnShown(str_frm, Sub(f)
                             Dim frm = DirectCast(f, frm_01_cfg), dgv = frm.dgv_list
                             frm.bt_modify_Click(Nothing, Nothing)
                             dgv.CurrentCell = dgv.Rows(1).Cells(dgv.CurrentCell.ColumnIndex) : Application.DoEvents()
                             Click(frm.bt_delete) : Click(frm.bt_validate)
                         End Sub)
        TestSupport.AnswerDialogs()
        m_functions.sub_open_modal(CallByName(Fm, str_frm, CallType.Get))
        Dim ds As New ds_frm
        m_bnd.adpt_terms.Fill(ds.tbl_terms) : m_bnd.adpt_vat_except.Fill(ds.tbl_vat_except) : m_bnd.adpt_appli_leg.Fill(ds.tbl_appli_leg) : m_bnd.adpt_acc.Fill(ds.tbl_acc)
        Assert.Equal({"1 ROW 1", "3 ROW 3", "4 ROW 4"}, ds.Tables(str_tbl).Select("", ds.Tables(str_tbl).Columns(0).ColumnName).Select(Function(r) r(0) & " " & r(int_col)))
    End Sub

    ' Both rows deleted, then Add with no Validate between: the row typed is stored with id 1 (the new
    ' row's id was read off the rows deleted, Max over none: "Error", and the Add that Cancel gave again ended the program).
    <Theory>
    <InlineData("frm_tbl_terms", "tbl_terms", 1)>
    <InlineData("frm_tbl_vat_except", "tbl_vat_except", 1)>
    <InlineData("frm_tbl_leg", "tbl_appli_leg", 2)>
    <InlineData("frm_tbl_acc", "tbl_acc", 1)>
    Public Sub Row_added_after_every_row_was_deleted_is_stored(str_frm As String, str_tbl As String, int_col As Integer)
        For i = 1 To 2
            m_bnd.ds.tbl_terms.Rows.Add(i, "ROW " & i) : m_bnd.ds.tbl_vat_except.Rows.Add(i, "ROW " & i)
            m_bnd.ds.tbl_appli_leg.Rows.Add(i, Nothing, "ROW " & i) : m_bnd.ds.tbl_acc.Rows.Add(i, "ROW " & i)
        Next
        m_bnd.adpt_terms.Update(m_bnd.ds.tbl_terms) : m_bnd.adpt_vat_except.Update(m_bnd.ds.tbl_vat_except)
        m_bnd.adpt_appli_leg.Update(m_bnd.ds.tbl_appli_leg) : m_bnd.adpt_acc.Update(m_bnd.ds.tbl_acc)
        Mdi()
        Dim lst_msg As New List(Of String)
        OnShown(str_frm, Sub(f)
                             Dim frm = DirectCast(f, frm_01_cfg), dgv = frm.dgv_list
                             frm.bt_modify_Click(Nothing, Nothing)
                             For i = 1 To 2
                                 dgv.CurrentCell = dgv.Rows(0).Cells(dgv.CurrentCell.ColumnIndex) : dgv.Rows(0).Selected = True : Application.DoEvents()
                                 Click(frm.bt_delete)
                             Next
                             AddRow(frm, "NEW")
                             lst_msg.AddRange(TestSupport.Shown)
                         End Sub)
        TestSupport.AnswerDialogs()
        m_functions.sub_open_modal(CallByName(Fm, str_frm, CallType.Get))
        Dim ds As New ds_frm
        m_bnd.adpt_terms.Fill(ds.tbl_terms) : m_bnd.adpt_vat_except.Fill(ds.tbl_vat_except) : m_bnd.adpt_appli_leg.Fill(ds.tbl_appli_leg) : m_bnd.adpt_acc.Fill(ds.tbl_acc)
        Assert.Equal({"1 NEW"}, ds.Tables(str_tbl).Select().Select(Function(r) r(0) & " " & r(int_col)))
        Assert.Equal({msg_text("sub_msg_222")}, lst_msg)
    End Sub

    ' Modify, Validate with a row whose text is NULL in the database (the French of a category, language, payment term or VAT
    ' exemption, the program in French; a legal entry's VAT number; a bank account's BIC) beside a blank row: the blank row is
    ' dropped, the others kept, with no message but Modify's warning (the blank-row check compared the NULL with "": "Error").
    <Theory>
    <InlineData("frm_tbl_cat", "tbl_cat", "cat_fr")>
    <InlineData("frm_tbl_lng", "tbl_lng", "lng_fr")>
    <InlineData("frm_tbl_terms", "tbl_terms", "terms_fr")>
    <InlineData("frm_tbl_vat_except", "tbl_vat_except", "vat_except_fr")>
    <InlineData("frm_tbl_leg", "tbl_appli_leg", "appli_leg_vatnb")>
    <InlineData("frm_tbl_acc", "tbl_acc", "acc_bic")>
    Public Sub Row_with_a_null_text_is_kept_and_a_blank_row_dropped_on_Validate(str_frm As String, str_tbl As String, str_col As String)
        Dim tbl As DataTable = m_bnd.ds.Tables(str_tbl)
        For i = 7 To 9 ' a row filled (the first one Modify enters), one with a NULL text, a blank one
            Dim row = tbl.NewRow() : row(0) = i : tbl.Rows.Add(row)
            If i < 9 Then row(1) = "ROW " & i : row(str_col) = If(i = 7, CObj(row(1)), DBNull.Value)
        Next
        m_bnd.adpt_cat.Update(m_bnd.ds.tbl_cat) : m_bnd.adpt_lng.Update(m_bnd.ds.tbl_lng) : m_bnd.adpt_terms.Update(m_bnd.ds.tbl_terms)
        m_bnd.adpt_vat_except.Update(m_bnd.ds.tbl_vat_except) : m_bnd.adpt_appli_leg.Update(m_bnd.ds.tbl_appli_leg) : m_bnd.adpt_acc.Update(m_bnd.ds.tbl_acc)
        Mdi()
        gstr_lng = "FR" ' the editors show the French column first (OpenData puts English back)
        Dim lst_msg As New List(Of String)
        OnShown(str_frm, Sub(f)
                             Dim frm = DirectCast(f, frm_01_cfg)
                             frm.bt_modify_Click(Nothing, Nothing) : frm.bt_validate_Click(Nothing, Nothing)
                             lst_msg.AddRange(TestSupport.Shown)
                         End Sub)
        TestSupport.AnswerDialogs()
        m_functions.sub_open_modal(CallByName(Fm, str_frm, CallType.Get))
        Dim ds As New ds_frm
        m_bnd.adpt_cat.Fill(ds.tbl_cat) : m_bnd.adpt_lng.Fill(ds.tbl_lng) : m_bnd.adpt_terms.Fill(ds.tbl_terms)
        m_bnd.adpt_vat_except.Fill(ds.tbl_vat_except) : m_bnd.adpt_appli_leg.Fill(ds.tbl_appli_leg) : m_bnd.adpt_acc.Fill(ds.tbl_acc)
        tbl = ds.Tables(str_tbl)
        Assert.Equal({"7 ROW 7", "8 ROW 8"}, tbl.Select(tbl.Columns(0).ColumnName & " >= 7", tbl.Columns(0).ColumnName).Select(Function(r) r(0) & " " & r(1)))
        Assert.Equal({msg_text("sub_msg_222")}, lst_msg)
    End Sub

    ' In each of the eight editors, Modify, Add, a row typed into the new row, then a click on the first row
    ' (the grid's MouseDown: the form's handler, then the grid's own move) and a change typed there, Validate: both are stored,
    ' with no message but Modify's warning (the click ended the program, after a false "Mandatory data!" in five); with nothing
    ' typed, the change alone (a "Mandatory data!" came back on each row the grid's rebuild moved over, and the rows showed blank;
    ' a VAT rate was stored 0).
    <Theory>
    <InlineData("frm_tbl_cat", "tbl_cat", "PROOFING", "EDITING")>
    <InlineData("frm_tbl_lng", "tbl_lng", "ENGLISH-UK", "POLISH")>
    <InlineData("frm_tbl_terms", "tbl_terms", "Net 30", "Net 45")>
    <InlineData("frm_tbl_cur", "tbl_cur", "GBP", "CHF")>
    <InlineData("frm_tbl_vat_rate", "tbl_vat", "6", "5")>
    <InlineData("frm_tbl_vat_except", "tbl_vat_except", "Art. 196", "Art. 138")>
    <InlineData("frm_tbl_leg", "tbl_appli_leg", "BE0999999999", "BE0444444444")>
    <InlineData("frm_tbl_acc", "tbl_acc", "Main", "Savings")>
    <InlineData("frm_tbl_terms", "tbl_terms", "Net 30", "")>
    <InlineData("frm_tbl_vat_rate", "tbl_vat", "6", "")>
    Public Sub Row_typed_after_Add_then_a_click_on_the_first_row_and_a_change_there_are_both_stored(str_frm As String, str_tbl As String, str_chg As String, str_new As String)
        m_bnd.ds.tbl_terms.Rows.Add(1, "ROW 1") : m_bnd.ds.tbl_vat_except.Rows.Add(1, "ROW 1")
        m_bnd.ds.tbl_appli_leg.Rows.Add(1, Nothing, "ROW 1") : m_bnd.ds.tbl_acc.Rows.Add(1, "ROW 1")
        m_bnd.adpt_terms.Update(m_bnd.ds.tbl_terms) : m_bnd.adpt_vat_except.Update(m_bnd.ds.tbl_vat_except)
        m_bnd.adpt_appli_leg.Update(m_bnd.ds.tbl_appli_leg) : m_bnd.adpt_acc.Update(m_bnd.ds.tbl_acc)
        Mdi()
        Dim lst_msg As New List(Of String)
        OnShown(str_frm, Sub(f)
                             Dim frm = DirectCast(f, frm_01_cfg), dgv = frm.dgv_list
                             frm.bt_modify_Click(Nothing, Nothing)
                             Click(frm.bt_add)
                             If str_new <> "" Then dgv.BeginEdit(True) : dgv.EditingControl.Text = str_new : Application.DoEvents()
                             Dim rct As Rectangle = dgv.GetCellDisplayRectangle(dgv.CurrentCell.ColumnIndex, 0, False)
                             For Each str_on In {"OnMouseDown", "OnMouseUp"}
                                 GetType(DataGridView).GetMethod(str_on, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dgv, {New MouseEventArgs(MouseButtons.Left, 1, rct.X + rct.Width \ 2, rct.Y + rct.Height \ 2, 0)})
                             Next
                             Application.DoEvents()
                             If dgv.EditingControl Is Nothing Then dgv.BeginEdit(True)
                             dgv.EditingControl.Text = str_chg : Application.DoEvents()
                             Click(frm.bt_validate)
                             lst_msg.AddRange(TestSupport.Shown)
                         End Sub)
        TestSupport.AnswerDialogs()
        m_functions.sub_open_modal(CallByName(Fm, str_frm, CallType.Get))
        Dim ds As New ds_frm
        m_bnd.adpt_cat.Fill(ds.tbl_cat) : m_bnd.adpt_lng.Fill(ds.tbl_lng) : m_bnd.adpt_terms.Fill(ds.tbl_terms) : m_bnd.adpt_cur.Fill(ds.tbl_cur)
        m_bnd.adpt_vat.Fill(ds.tbl_vat) : m_bnd.adpt_vat_except.Fill(ds.tbl_vat_except) : m_bnd.adpt_appli_leg.Fill(ds.tbl_appli_leg) : m_bnd.adpt_acc.Fill(ds.tbl_acc)
        Dim tbl As DataTable = ds.Tables(str_tbl), col As DataColumn = tbl.Columns(If(str_tbl = "tbl_appli_leg", 2, 1))
        Assert.Equal(Trim(str_chg & " " & str_new), String.Join(" ", tbl.Select("", tbl.Columns(0).ColumnName).Select(Function(r) If(TypeOf r(col) Is String, r(col), CDec(r(col)).ToString("0")))))
        Assert.Equal({msg_text("sub_msg_222")}, lst_msg)
    End Sub

    ' Beside the rates 0 and 20, Add and "abc" refused as the grid is left for Validate, then 7: no crash,
    ' the one rate 7 added; "abc" and Cancel instead (twice): no crash, no message, the 7 typed after it the one rate added;
    ' and a rate typed, Tab, Add and a second rate: both added.
    <Theory>
    <InlineData("abc", "7", "0 20 7")>
    <InlineData("abc", "7", "0 20 7", True)>
    <InlineData("10", "7", "0 20 10 7")>
    Public Sub Vat_rates_typed_after_abc_or_after_a_rate_and_Tab_are_stored(str_1 As String, str_2 As String, str_vat As String, Optional bol_cancel As Boolean = False)
        m_bnd.ds.tbl_vat.Rows.Add(2, 20) : m_bnd.adpt_vat.Update(m_bnd.ds.tbl_vat)
        Mdi()
        OnShown("frm_tbl_vat_rate", Sub(f)
                                        Dim frm = DirectCast(f, frm_tbl_vat_rate), dgv = frm.dgv_list
                                        frm.bt_modify_Click(Nothing, Nothing)
                                        Click(frm.bt_add)
                                        dgv.BeginEdit(True) : dgv.EditingControl.Text = str_1 : Application.DoEvents()
                                        If bol_cancel Then
                                            TestSupport.Shown.Clear() : Click(frm.bt_cancel)
                                            If dgv.EditingControl Is Nothing Then dgv.BeginEdit(True)
                                            dgv.EditingControl.Text = str_1 : Application.DoEvents() : Click(frm.bt_cancel) ' again, over the row Cancel gives to be typed
                                            Assert.Empty(TestSupport.Shown)
                                        ElseIf IsNumeric(str_1) Then
                                            GetType(DataGridView).GetMethod("ProcessDataGridViewKey", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(dgv, {New KeyEventArgs(Keys.Tab)}) : Click(frm.bt_add)
                                        Else
                                            frm.bt_validate.Select() ' its click goes to the message
                                        End If
                                        Application.DoEvents()
                                        If dgv.EditingControl Is Nothing Then dgv.BeginEdit(True)
                                        dgv.EditingControl.Text = str_2 : Application.DoEvents()
                                        Click(frm.bt_validate)
                                    End Sub)
        TestSupport.AnswerDialogs()
        Fm.frm_01_mdi.AppMenu_vat.PerformClick()
        Dim tbl As New ds_frm.tbl_vatDataTable
        m_bnd.adpt_vat.Fill(tbl)
        Assert.Equal(str_vat, String.Join(" ", tbl.Select("", "id_vat").Select(Function(r) CDec(r("vat")).ToString("0"))))
    End Sub

    ' In one Add, a category typed and ended by Return, then a second typed: both stored (the second replaced the first).
    ' The second ended by Return too, then Validate: no message but Modify's (the untyped record of the new row the Return went onto
    ' was checked as the grid was left: "Mandatory data!").
    <Fact>
    Public Sub Two_categories_typed_in_one_Add_the_first_ended_by_Return_are_both_stored()
        Mdi()
        Dim lst_msg As New List(Of String)
        OnShown("frm_tbl_cat", Sub(f)
                                   Dim frm = DirectCast(f, frm_tbl_cat), dgv = frm.dgv_list
                                   frm.bt_modify_Click(Nothing, Nothing)
                                   Click(frm.bt_add)
                                   For Each str_cat In {"DUBBING", "SUBTITLING"}
                                       If dgv.EditingControl Is Nothing Then dgv.BeginEdit(True)
                                       dgv.EditingControl.Text = str_cat : Application.DoEvents()
                                       GetType(DataGridView).GetMethod("ProcessDataGridViewKey", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(dgv, {New KeyEventArgs(Keys.Enter)}) : Application.DoEvents()
                                   Next
                                   Click(frm.bt_validate)
                                   lst_msg.AddRange(TestSupport.Shown)
                               End Sub)
        TestSupport.AnswerDialogs()
        m_functions.sub_open_modal(Fm.frm_tbl_cat)
        Dim tbl As New ds_frm.tbl_catDataTable
        m_bnd.adpt_cat.Fill(tbl)
        Assert.Equal({"TRANSLATION", "DUBBING", "SUBTITLING"}, tbl.Select("", "id_cat").Select(Function(r) CStr(r("cat_en"))))
        Assert.Equal({msg_text("sub_msg_222")}, lst_msg)
    End Sub

    ' Add, a VAT rate 0 typed (a key), then a click on the first row: the 0 is stored (it was dropped as untyped).
    <Fact>
    Public Sub Vat_rate_0_typed_then_a_click_on_the_first_row_is_stored()
        Mdi()
        OnShown("frm_tbl_vat_rate", Sub(f)
                                        Dim frm = DirectCast(f, frm_tbl_vat_rate), dgv = frm.dgv_list
                                        frm.bt_modify_Click(Nothing, Nothing)
                                        Click(frm.bt_add)
                                        If dgv.EditingControl Is Nothing Then dgv.BeginEdit(True)
                                        GetType(Form).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(frm, {New KeyPressEventArgs("0"c)})
                                        dgv.EditingControl.Text = "0" : Application.DoEvents()
                                        Dim rct As Rectangle = dgv.GetCellDisplayRectangle(dgv.CurrentCell.ColumnIndex, 0, False)
                                        For Each str_on In {"OnMouseDown", "OnMouseUp"}
                                            GetType(DataGridView).GetMethod(str_on, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dgv, {New MouseEventArgs(MouseButtons.Left, 1, rct.X + rct.Width \ 2, rct.Y + rct.Height \ 2, 0)})
                                        Next
                                        Application.DoEvents()
                                        Click(frm.bt_validate)
                                    End Sub)
        TestSupport.AnswerDialogs()
        m_functions.sub_open_modal(Fm.frm_tbl_vat_rate)
        Dim tbl As New ds_frm.tbl_vatDataTable
        m_bnd.adpt_vat.Fill(tbl)
        Assert.Equal({"1 0", "2 0"}, tbl.Select("", "id_vat").Select(Function(r) r("id_vat") & " " & CDec(r("vat")).ToString("0")))
    End Sub

    ' Started in English, switched to French (Application › Validate): the VAT rate 20 of an invoice refuses its
    ' Delete with its count, and Validate keeps it (the rate's text, now "20,00", was read in the English of the start: no match).
    <Fact>
    Public Sub Vat_rate_in_use_refuses_its_Delete_after_a_switch_to_French()
        m_bnd.ds.tbl_vat.Rows.Add(2, 20) : m_bnd.adpt_vat.Update(m_bnd.ds.tbl_vat)
        Dim row_inv = m_bnd.ds.tbl_inv.NewRow() : row_inv("inv_vat") = 20 : m_bnd.ds.tbl_inv.Rows.Add(row_inv)
        Mdi()
        Dim lst_msg As New List(Of String)
        Try
            OnShown("frm_ut_appli", Sub(f)
                                        Dim frm = DirectCast(f, frm_ut_appli)
                                        frm.bt_modify_Click(Nothing, Nothing) : frm.lst_version.Text = "FR" : frm.bt_validate_Click(Nothing, Nothing)
                                    End Sub)
            TestSupport.AnswerDialogs()
            m_functions.sub_open_modal(Fm.frm_ut_appli)
            OnShown("frm_tbl_vat_rate", Sub(f)
                                            Dim frm = DirectCast(f, frm_tbl_vat_rate), dgv = frm.dgv_list
                                            frm.bt_modify_Click(Nothing, Nothing)
                                            dgv.CurrentCell = dgv.Rows(1).Cells("dgv_list_col_1") : Application.DoEvents()
                                            TestSupport.AnswerDialogs()
                                            Click(frm.bt_delete) : lst_msg.AddRange(TestSupport.Shown)
                                            Click(frm.bt_validate)
                                        End Sub)
            m_functions.sub_open_modal(Fm.frm_tbl_vat_rate)
        Finally
            St.st_lng = "EN" : St.Save()
            gstr_lng = "EN" : lng.sub_txt_init(gstr_lng) : msg.sub_msg_init(gstr_lng) : fnc.f_culture_info(gstr_lng)
        End Try
        Assert.Contains("- factures : 1", Assert.Single(lst_msg))
        Dim tbl As New ds_frm.tbl_vatDataTable
        m_bnd.adpt_vat.Fill(tbl)
        Assert.Equal({"1 0", "2 20"}, tbl.Select("", "id_vat").Select(Function(r) r("id_vat") & " " & CDec(r("vat")).ToString("0")))
    End Sub

    ' The invoices screen opened (maximized) shows no close box in the menu bar, as the screens have none
    ' (Mono drew one: its X closed the last screen, and each editor's Validate then failed on no screen open).
    <Fact>
    Public Sub The_invoices_screen_shows_no_close_box_in_the_menu_bar()
        Mdi()
        Fm.frm_start.bt_cmd_4.PerformClick() : Application.DoEvents()
        Assert.Equal(FormWindowState.Maximized, Fm.frm_invoices.WindowState)
        Assert.DoesNotContain(Fm.frm_01_mdi.MenuStrip.Items.Cast(Of ToolStripItem), Function(i) i.Available AndAlso i.GetType().DeclaringType?.Name = "MdiControlStrip")
    End Sub

    ' An invoice on the profile Main; the profiles editor (opened on the other profile) used and closed: the
    ' invoice's Modify shows Main and Validate keeps it (the editor left the shared profile list on Lyon office, which Modify stored).
    <Fact>
    Public Sub After_the_profiles_editor_an_invoice_s_Modify_keeps_its_own_profile()
        For Each str_prs In {"Main", "Lyon office"}
            Dim row_prs = m_bnd.ds.tbl_prs.NewRow() : row_prs("prs_profil") = str_prs : m_bnd.ds.tbl_prs.Rows.Add(row_prs)
        Next
        m_bnd.adpt_prs.Update(m_bnd.ds.tbl_prs) : m_bnd.adpt_prs.Fill(m_bnd.ds.tbl_prs)
        Dim row_inv = m_bnd.ds.tbl_inv.NewRow()
        For Each str_id In {"id_cust", "id_addr", "id_faddr", "id_acc", "id_terms", "id_appli_leg"} : row_inv(str_id) = 0 : Next
        row_inv("id_prs") = m_bnd.ds.tbl_prs.Select("prs_profil = 'Main'")(0)("id_prs") : row_inv("inv_nb") = "INV-26-001"
        row_inv("inv_date") = Today.ToShortDateString : row_inv("inv_year") = CStr(Year(Today)) : row_inv("inv_total") = 100
        m_bnd.ds.tbl_inv.Rows.Add(row_inv) : m_records.sub_inv_updt()
        For Each str_prs In {"Lyon office", "Main"} ' an estimate on each profile
            Dim row_est = m_bnd.ds.tbl_est.NewRow()
            For Each str_id In {"id_cust", "id_cont", "id_ord", "id_appli_leg"} : row_est(str_id) = 0 : Next
            row_est("id_prs") = m_bnd.ds.tbl_prs.Select("prs_profil = '" & str_prs & "'")(0)("id_prs") : row_est("est_nb") = "ES-" & Left(str_prs, 4)
            row_est("est_year") = CStr(Year(Today)) : m_bnd.ds.tbl_est.Rows.Add(row_est)
        Next
        m_records.sub_est_updt()
        Mdi()
        Fm.frm_start.bt_cmd_4.PerformClick() : Application.DoEvents()
        TestSupport.AnswerDialogs()
        Dim act_prs As Action(Of Form) = Sub(f)
                                             Dim frm = DirectCast(f, frm_ut_perso)
                                             frm.bt_modify.PerformClick() : frm.txt_phone.Text = "222" : frm.bt_validate.PerformClick() : frm.bt_close.PerformClick()
                                         End Sub
        OnShown("frm_ut_perso", act_prs)
        m_functions.sub_open_modal(Fm.frm_ut_perso)
        Dim str_mdf As String = ""
        OnShown("frm_invoices_mdf", Sub(f)
                                        str_mdf = CType(f, frm_invoices_mdf).lst_profil.Text
                                        CType(f, frm_invoices_mdf).bt_validate.PerformClick()
                                    End Sub)
        Fm.frm_invoices.bt_modify.PerformClick()
        Assert.Equal({"Main", "Main"}, {str_mdf, CStr(m_bnd.ds.tbl_prs.Select("id_prs = " & m_bnd.adpt_inv.GetData()(0).id_prs)(0)("prs_profil"))})
        ' The estimates screen on ES-Lyon: the editor shows Main, whose in-use count filtered the estimates' own source (its page went to ES-Main).
        Fm.frm_invoices.bt_cmd_1.PerformClick() : Application.DoEvents()
        Fm.frm_estimates.lst_listing.SelectedIndex = 1 : Application.DoEvents()
        OnShown("frm_ut_perso", act_prs)
        m_functions.sub_open_modal(Fm.frm_ut_perso)
        Assert.Equal({"ES-Lyon", "ES-Lyon", "Lyon office"}, {Fm.frm_estimates.lst_listing.Text, Fm.frm_estimates.txt_1.Text, Fm.frm_estimates.lst_profil.Text})
    End Sub

    ' Orders open on an order, switched to French (Application › Validate): once the dialog is
    ' closed the start screen is the only screen left, and Orders opened again is a new one, in French (Mono kept the old one, in
    ' English: its Close was ignored under the dialog, then refused on its total "0.00", unread in French).
    <Fact>
    Public Sub The_screen_open_before_a_switch_to_French_is_closed_and_opens_again_in_French()
        Dim row_cust = m_bnd.ds.tbl_cust.NewRow() : row_cust("cust_name") = "Acme" : row_cust("cust_reg") = "y"
        m_bnd.ds.tbl_cust.Rows.Add(row_cust) : m_records.sub_cust_updt()
        Dim row_ord = m_bnd.ds.tbl_ord.NewRow() : row_ord("id_cust") = m_bnd.ds.tbl_cust.Rows(0)("id_cust") : row_ord("ord_nb") = "O-1"
        row_ord("ord_date") = Today.ToShortDateString : row_ord("ord_year") = CStr(Year(Today))
        m_bnd.ds.tbl_ord.Rows.Add(row_ord) : m_records.sub_ord_updt()
        Mdi()
        Try
            Fm.frm_start.bt_cmd_2.PerformClick() : Application.DoEvents()
            OnShown("frm_ut_appli", Sub(f)
                                        Dim frm = DirectCast(f, frm_ut_appli)
                                        OnShown("frm_msg_db", Sub(g)
                                                              End Sub)
                                        frm.bt_modify_Click(Nothing, Nothing) : frm.lst_version.Text = "FR" : frm.bt_validate_Click(Nothing, Nothing)
                                    End Sub)
            TestSupport.AnswerDialogs()
            m_functions.sub_open_modal(Fm.frm_ut_appli)
            Assert.Equal({"frm_start"}, Fm.frm_01_mdi.MdiChildren.Select(Function(c) c.Name))
            Fm.frm_start.bt_cmd_2.PerformClick() : Application.DoEvents()
            Assert.Equal({"Commande", "O-1", "0,00"}, {Trim(Fm.frm_orders.tbp_01.Text), Fm.frm_orders.txt_1.Text, Fm.frm_orders.txt_totalht.Text})
        Finally
            St.st_lng = "EN" : St.Save()
            gstr_lng = "EN" : lng.sub_txt_init(gstr_lng) : msg.sub_msg_init(gstr_lng) : fnc.f_culture_info(gstr_lng)
        End Try
    End Sub

End Class
