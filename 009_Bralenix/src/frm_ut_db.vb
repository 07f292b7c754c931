''' <summary>
''' Manages backup settings for the database: a local (PC) copy and a cloud copy, plus manual save,
''' restore and a full reset. Each check box is tied to a "Yes"/"No" setting, and each has a folder
''' button whose picker stores a path in My.Settings. The check box handlers, the two pickers and
''' the Shown handler all end by calling sub_cbx. That keeps the labels, colours and button states
''' in step with the boxes and stored paths. Restore and empty work on shared state: the MDI
''' children, frm_start, the settings counters and tbl_cur.
''' </summary>
Public Class frm_ut_db
    Inherits frm_01_cfg

    ''' <summary>
    ''' The base load runs first, then fonts, colours, design and texts for this form are applied in
    ''' that order.
    ''' </summary>
    Friend Overrides Sub frm_01_cfg_Load(sender As Object, e As EventArgs)
        MyBase.frm_01_cfg_Load(sender, e)

        m_fonts.sub_fonts_ut_db()
        m_colors.sub_clr_ut_db()
        m_design.sub_dsgn_ut_db()
        m_lng.sub_txt_ut_db()

    End Sub

    ''' <summary>
    ''' Only the exact string "Yes" ticks a box; any other stored value, including an empty one,
    ''' leaves it unticked.
    ''' </summary>
    Friend Overrides Sub frm_01_cfg_Shown(sender As System.Object, e As System.EventArgs)
        MyBase.frm_01_cfg_Shown(sender, e)

        '  opzioni cfg
        fnc.sub_cntm_cfg("close",
                         cntm_cfg_add,
                         cntm_cfg_modify,
                         cntm_cfg_delete,
                         cntm_cfg_cancel,
                         cntm_cfg_validate,
                         cntm_cfg_close)

        If My.Settings.st_db_bkp_pc = "Yes" Then
            cbx_db_activated_pc.Checked = True
        Else
            cbx_db_activated_pc.Checked = False
        End If

        If My.Settings.st_db_bkp_cloud = "Yes" Then
            cbx_db_activated_cloud.Checked = True
        Else
            cbx_db_activated_cloud.Checked = False
        End If

        ' This must run after both boxes are set, because sub_cbx reads their Checked state to
        ' enable buttons and colour labels.
        sub_cbx()

        lbl_title.Visible = True
        lbl_subtitle.Visible = True

        Me.Opacity = 100

    End Sub

    ''' <summary>
    ''' When Click is raised, the box has already toggled, so Checked holds the state the user just
    ''' chose.
    ''' </summary>
    Private Sub cbx_db_activated_pc_Click(sender As System.Object, e As System.EventArgs) Handles cbx_db_activated_pc.Click

        If cbx_db_activated_pc.Checked = False Then
            My.Settings.st_db_bkp_pc = "No"
            My.Settings.Save()
            msg.sub_msg_105(gstr_appli)
        Else
            ' "Yes" is saved here when the folder exists. Otherwise the user is sent to the folder
            ' picker, which saves it with the folder chosen; a cancelled picker leaves the box unticked.
            If Not IO.Directory.Exists(My.Settings.st_db_auto) Then
                msg.sub_msg_104(gstr_appli)
                ' sub_cbx disables this button while the box is unticked, and PerformClick does
                ' nothing on a disabled button, so it is enabled first.
                bt_db_folder_save.Enabled = True
                bt_db_folder_save.PerformClick()
                cbx_db_activated_pc.Checked = (My.Settings.st_db_bkp_pc = "Yes")
            Else
                My.Settings.st_db_bkp_pc = "Yes"
                My.Settings.Save()
            End If
        End If

        sub_cbx()

    End Sub

    ''' <summary>
    ''' Works like the PC box, but unticking shows no message.
    ''' </summary>
    Private Sub cbx_db_activated_cloud_Click(sender As System.Object, e As System.EventArgs) Handles cbx_db_activated_cloud.Click

        If cbx_db_activated_cloud.Checked = False Then
            My.Settings.st_db_bkp_cloud = "No"
            My.Settings.Save()
        Else
            If Not IO.Directory.Exists(My.Settings.st_db_cloud) Then
                msg.sub_msg_104(gstr_appli)
                bt_db_cloud.Enabled = True
                bt_db_cloud.PerformClick()
                cbx_db_activated_cloud.Checked = (My.Settings.st_db_bkp_cloud = "Yes")
            Else
                My.Settings.st_db_bkp_cloud = "Yes"
                My.Settings.Save()
            End If
        End If

        sub_cbx()

    End Sub

    ''' <summary>
    ''' gstr_pass_1 is set before the modal help form opens, so the value is already in place while
    ''' it is shown.
    ''' </summary>
    Friend Overrides Sub pct_help_Click(sender As System.Object, e As System.EventArgs)
        MyBase.pct_help_Click(sender, e)

        gstr_pass_1 = "3"

        sub_open_modal(frm_hlp)

    End Sub

#Region "db"

    Private Sub bt_db_folder_path_Click(sender As Object, e As EventArgs) Handles bt_db_folder_path.Click
    End Sub

    ''' <summary>
    ''' fnc.f_db_save gets the application name, the application path, the database path and the
    ''' backup folder, and returns a status string. "exit" shows nothing, "ok" shows a confirmation,
    ''' and any other string is shown as error text with the source tag.
    ''' </summary>
    Private Sub bt_db_save_Click(sender As Object, e As EventArgs) Handles bt_db_save.Click

        Dim strmessage As String = ""

        strmessage = fnc.f_db_save(gstr_appli,
                                   gstr_path_appl,
                                   gstr_db_path,
                                   My.Settings.st_db_auto)

        Select Case strmessage
            Case "exit"

            Case "ok"
                msg.sub_msg_101(gstr_appli)

            Case Else   ' accade qualcosa di straordinario nel sistema
                msg.sub_msg_000("jrmfnc / sub_db_save", strmessage, gstr_appli)
        End Select

    End Sub

    ''' <summary>
    ''' Every MDI child except the one named frm_start is closed, and frm_start is then shown
    ''' maximized before the restore runs.
    ''' </summary>
    Private Sub bt_db_restore_Click(sender As Object, e As EventArgs) Handles bt_db_restore.Click
        For Each frm_child As Form In frm_01_mdi.MdiChildren
            If Not frm_child.Name = "frm_start" Then
                frm_child.Close()
            End If
        Next

        gstr_pass_1 = "no_msg"

        Dim strmessage As String
        Dim form_cur As New Form

        form_cur = frm_start

        form_cur.MdiParent = frm_01_mdi
        form_cur.Text = ""
        form_cur.Show()
        form_cur.WindowState = FormWindowState.Maximized

        strmessage = ""
        ' The arguments come in a different order from f_db_save: the backup folder comes before
        ' the database path.
        strmessage = fnc.f_db_restore(gstr_appli,
                                      gstr_path_appl,
                                      My.Settings.st_db_auto,
                                      gstr_db_path)

        Select Case strmessage
            Case "exit"

            Case "ok"
                ' Both forms are moved far off-screen before the modal message. This keeps them
                ' out of view while the message shows and the bindings reopen, and only then are
                ' they closed.
                Me.Left = -20000
                frm_utils_ca.Left = -20000

                Call msg.sub_msg_102(gstr_appli)
                m_bnd.sub_bnds_open()
                Me.Close()
                frm_utils_ca.Close()

            ' On an unexpected status both forms also close; only "exit" leaves them open.
            Case Else   ' accade qualcosa di straordinario nel sistema
                msg.sub_msg_000("jrmfnc / f_db_restore", strmessage, gstr_appli)
                Me.Close()
                frm_utils_ca.Close()
        End Select

    End Sub

    Private Sub bt_db_empty_Click(sender As System.Object, e As System.EventArgs) Handles bt_db_empty.Click

        Dim i As Integer

        i = msg.f_msg_210(gstr_appli)

        ' A No answer stops here, before any message or password prompt.
        If (i = MsgBoxResult.No) Then
            Exit Sub
        End If

        msg.sub_msg_031(gstr_appli)

        gstr_pass_1 = "db_clear"
        ' The reset below runs once this modal form returns with the database cleared. A third wrong
        ' password closes the program instead (Application.Exit disposes this form): nothing is reset.
        sub_open_modal(frm_pwd)
        If Me.IsDisposed Then Exit Sub

        ' The currency returns to "EUR" and every counter setting to 0, and all of it is saved at
        ' once.
        My.Settings.st_currency = "EUR"
        My.Settings.st_counter = 0
        My.Settings.st_prs = 0
        My.Settings.st_appli_leg = 0
        My.Settings.st_acc = 0
        My.Settings.st_vat = 0
        My.Settings.st_vat_ex = 0
        My.Settings.st_term = 0
        My.Settings.Save()

        Dim row As DataRow
        Dim tbl As DataTable

        ' A row is seeded only when tbl_cur is empty. For example, an empty table gains one row
        ' (1, "EUR"), which Update writes and Fill reloads from the source; if a row is already
        ' there, nothing is added.
        If ds.tbl_cur.Rows.Count = 0 Then
            tbl = New DataTable
            tbl = ds.tbl_cur

            row = tbl.NewRow

            row("id_cur") = 1
            row("cur") = My.Settings.st_currency

            tbl.Rows.Add(row)
            adpt_cur.Update(ds.tbl_cur)
            adpt_cur.Fill(ds.tbl_cur)
        End If

        ' These six labels are set to "0" to match st_counter being reset above.
        frm_estimates.lbl_counter.Text = "0"
        frm_orders.lbl_counter.Text = "0"
        frm_purchases.lbl_counter.Text = "0"
        frm_invoices.lbl_counter.Text = "0"
        frm_customers.lbl_counter.Text = "0"
        frm_suppliers.lbl_counter.Text = "0"

    End Sub

    ''' <summary>
    ''' The picker opens at the stored backup folder when it exists, and otherwise at gstr_db_path.
    ''' </summary>
    Private Sub bt_db_folder_save_Click(sender As System.Object, e As System.EventArgs) Handles bt_db_folder_save.Click

        Dim SV As New FolderBrowserDialog, re As DialogResult

        If Not IO.Directory.Exists(My.Settings.st_db_auto) Then
            SV.SelectedPath = gstr_db_path
        Else
            SV.SelectedPath = My.Settings.st_db_auto
        End If

        re = SV.ShowDialog()

        ' A cancelled picker changes no setting, so the box keeps whatever state it had.
        If re = Windows.Forms.DialogResult.Cancel Then
            My.Settings.st_db_auto = My.Settings.st_db_auto
        Else
            SV.SelectedPath = SV.SelectedPath
            My.Settings.st_db_auto = SV.SelectedPath
            My.Settings.st_db_bkp_pc = "Yes" ' the box is ticked below: the copy on exit goes here

            My.Settings.Save()
            cbx_db_activated_pc.Checked = True
        End If

        sub_cbx()

    End Sub

    ''' <summary>
    ''' Works like the PC picker, but when no cloud folder exists it opens at the MyComputer special
    ''' folder.
    ''' </summary>
    Private Sub bt_db_cloud_Click(sender As System.Object, e As System.EventArgs) Handles bt_db_cloud.Click

        Dim SV As New FolderBrowserDialog, re As DialogResult

        If Not IO.Directory.Exists(My.Settings.st_db_cloud) Then
            SV.SelectedPath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyComputer)
        Else
            SV.SelectedPath = My.Settings.st_db_cloud
        End If

        re = SV.ShowDialog()

        If re = Windows.Forms.DialogResult.Cancel Then
            My.Settings.st_db_cloud = My.Settings.st_db_cloud
        Else
            SV.SelectedPath = SV.SelectedPath
            My.Settings.st_db_cloud = SV.SelectedPath
            My.Settings.st_db_bkp_cloud = "Yes"

            My.Settings.Save()
            cbx_db_activated_cloud.Checked = True
        End If

        sub_cbx()

    End Sub

#End Region

    Friend Overrides Sub bt_close_Click(sender As System.Object, e As System.EventArgs)
        MyBase.bt_close_Click(sender, e)

    End Sub

    ''' <summary>
    ''' `activated` is always True, so the second Case is simply the ticked state. Each unticked box
    ''' gets the "not activated" text and colour, and its folder button is disabled. Each ticked box
    ''' enables its button and gives it focus. The cloud block runs second, so when both boxes are
    ''' ticked the cloud button ends up focused.
    ''' </summary>
    Private Sub sub_cbx()

        Dim activated As Boolean = True

        Select Case cbx_db_activated_pc.Checked
            Case False
                lbl_db_activated_pc.Text = "PC - " & lng.str_notactivated
                lbl_db_activated_pc.ForeColor = dsgn.clr_notactivated

                bt_db_folder_save.Enabled = False

            Case activated
                bt_db_folder_save.Enabled = True
                bt_db_folder_save.Focus()

                lbl_db_activated_pc.Text = "PC - " & lng.str_activated
                lbl_db_activated_pc.ForeColor = dsgn.clr_activated
        End Select

        Select Case cbx_db_activated_cloud.Checked
            Case False
                lbl_db_activated_cloud.Text = "Cloud - " & lng.str_notactivated
                lbl_db_activated_cloud.ForeColor = dsgn.clr_notactivated

                bt_db_cloud.Enabled = False

            Case activated
                bt_db_cloud.Enabled = True
                bt_db_cloud.Focus()

                lbl_db_activated_cloud.Text = "Cloud - " & lng.str_activated
                lbl_db_activated_cloud.ForeColor = dsgn.clr_activated
        End Select

        ' The button colour depends only on whether a path is stored, not on the box. For example,
        ' an unticked box with st_db_auto set gives a disabled button drawn in the activated
        ' colour.
        If My.Settings.st_db_auto = String.Empty Or
            My.Settings.st_db_auto Is Nothing Then
            bt_db_folder_save.ForeColor = dsgn.clr_bt_cmd_fr
        Else
            bt_db_folder_save.ForeColor = dsgn.clr_activated
        End If

        If My.Settings.st_db_cloud = String.Empty Or
            My.Settings.st_db_cloud Is Nothing Then
            bt_db_cloud.ForeColor = dsgn.clr_bt_cmd_fr
        Else
            bt_db_cloud.ForeColor = dsgn.clr_activated
        End If

    End Sub

End Class
