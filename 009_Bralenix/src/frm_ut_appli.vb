' This form edits application-wide settings: the application name, language, currency, whether a
' password is asked at opening, the optional logo and signature images, and the counter. It opens
' read-only; modify switches the controls on through sub_bt, and validate or cancel switch them
' off again. sub_start fills every control from My.Settings and the globals, and both load and
' cancel call it. The logo, signature, password, default and reset handlers write their settings
' at once, while validate writes the name, language, currency and Yes/No flags and then saves. The
' settings are saved again when the form closes.
Imports System.Windows.Forms
Imports System.IO
Public Class frm_ut_appli
    ''' <summary>
    ''' Holds the st_pwd_yes value as it was when the form was shown or last saved, because cbx_open_pw_Click
    ''' writes the setting at once and cancel must put it back.
    ''' </summary>
    Dim cbx_pwd As String
#Region "EVENTS FORM"
    Private Sub frm_ut_appli_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saving here persists the values that the click handlers wrote to My.Settings at once,
        ' even when validate was never pressed.
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Base load first, then fonts, colours and layout, then sub_start puts the stored values into
    ''' the styled controls.
    ''' </summary>
    Friend Overrides Sub frm_01_cfg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_cfg_Load(sender, e)
        m_fonts.sub_fonts_ut_appli()
        m_colors.sub_clr_ut_appli()
        m_design.sub_dsgn_ut_appli()
        sub_start()
    End Sub
    ''' <summary>
    ''' The form shows read-only. A logo or signature box is unticked when its stored file no longer
    ''' exists, and cbx_pwd takes its snapshot for a later cancel.
    ''' </summary>
    Friend Overrides Sub frm_01_cfg_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_cfg_Shown(sender, e)
        sub_bt(0)
        If Not File.Exists(My.Settings.st_path_logo) Then
            ' The Integer 0 converts to False. Setting Checked in code does not raise Click, so
            ' gstr_path_logo is not cleared here.
            cbx_logo.Checked = 0
        End If
        If Not File.Exists(My.Settings.st_path_sgn) Then
            cbx_sign.Checked = 0
        End If
        cbx_pwd = My.Settings.st_pwd_yes
        lbl_title.Visible = 1
        lbl_subtitle.Visible = 1
        Me.Opacity = 100
    End Sub
    Private Sub lst_cur_DropDown(sender As Object, e As System.EventArgs) Handles lst_cur.DropDown
        ' The message appears each time the list opens with two or more currencies; with zero or
        ' one item the list opens silently.
        If lst_cur.Items.Count > 1 Then
            msg.sub_msg_221(gstr_appli)
        End If
    End Sub
    Private Sub cbx_open_pw_Click(sender As Object, e As System.EventArgs) Handles cbx_open_pw.Click
        ' This writes the setting on every click, before validate; bt_cancel_Click undoes it from
        ' cbx_pwd.
        If cbx_open_pw.Checked Then
            My.Settings.st_pwd_yes = "Yes"
        Else
            My.Settings.st_pwd_yes = "No"
        End If
    End Sub
    Private Sub cbx_logo_Click(sender As Object, e As System.EventArgs) Handles cbx_logo.Click
        ' The 0 branch, taken when the box is unticked, clears the global logo path. In the 1
        ' branch the stored file must exist; if it is missing, the box is unticked and the bt_logo
        ' pick-and-copy flow runs, which ticks it again only when a path comes back.
        Select Case cbx_logo.Checked
            Case 0
                gstr_path_logo = ""
            Case 1
                If Not File.Exists(My.Settings.st_path_logo) Then
                    msg.sub_msg_301(gstr_appli)
                    cbx_logo.Checked = 0
                    bt_logo.PerformClick()
                Else
                    gstr_path_logo = My.Settings.st_path_logo
                End If
        End Select
    End Sub
    Private Sub cbx_sign_Click(sender As Object, e As System.EventArgs) Handles cbx_sign.Click
        ' Same rules as cbx_logo_Click, for the signature path and bt_sign.
        Select Case cbx_sign.Checked
            Case 0
                gstr_path_sgn = ""
            Case 1
                If Not File.Exists(My.Settings.st_path_sgn) Then
                    msg.sub_msg_301(gstr_appli)
                    cbx_sign.Checked = 0
                    bt_sign.PerformClick()
                Else
                    gstr_path_sgn = My.Settings.st_path_sgn
                End If
        End Select
    End Sub
    Friend Overrides Sub pct_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.pct_help_Click(sender, e)
        ' The shared gstr_pass_1 is set before sub_open_modal, so the value is already in place
        ' when frm_hlp opens.
        gstr_pass_1 = "1"
        sub_open_modal(frm_hlp)
    End Sub
    Private Sub bt_default_Click(sender As System.Object, e As System.EventArgs) Handles bt_default.Click
        ' Name, language and currency only go into the controls here and reach the settings on
        ' validate. The password, logo, signature, VAT and term settings are overwritten at once,
        ' and cancel does not bring them back.
        txt_appli.Text = st_appli_dft
        lst_version.Text = st_lng_dft
        lst_cur.Text = st_currency_dft
        cbx_open_pw.Checked = 0
        My.Settings.st_pwd = st_pwd_dft
        cbx_logo.Checked = 0
        My.Settings.st_logo = st_logo_dft
        My.Settings.st_path_logo = st_path_logo_dft
        cbx_sign.Checked = 0
        My.Settings.st_sign = st_sign_dft
        My.Settings.st_path_sgn = st_path_sign_dft
        ' No control on this form shows these three values; they are only zeroed here.
        My.Settings.st_vat = 0
        My.Settings.st_vat_ex = 0
        My.Settings.st_term = 0
    End Sub
    Private Sub bt_reset_Click(sender As System.Object, e As System.EventArgs) Handles bt_reset.Click
        ' The counter is written at once, so neither cancel nor a later validate restores the old
        ' value.
        My.Settings.st_counter = 0
        lbl_counter.Text = lng.str_counter & My.Settings.st_counter
    End Sub
    Private Sub bt_pw_Click(sender As System.Object, e As System.EventArgs) Handles bt_pw.Click
        sub_open_modal(frm_ut_pwd)
    End Sub
    Private Sub bt_logo_Click(sender As System.Object, e As System.EventArgs) Handles bt_logo.Click
        Dim str_path As String = ""
        ' f_copy_img returns either a path or one of the words "exit" or "error".
        str_path = fnc.f_copy_img(gstr_appli, gstr_path_appl, gstr_path_img, "logo")
        ' "exit" falls through and "error" leaves the sub, so both keep the box, the global and
        ' the setting unchanged. Any other string becomes the new logo path in all three.
        Select Case str_path
            Case "exit"
            Case "error"
                Exit Sub
            Case Else
                cbx_logo.Checked = 1
                gstr_path_logo = str_path
                My.Settings.st_path_logo = str_path
        End Select
    End Sub
    Private Sub bt_sign_Click(sender As System.Object, e As System.EventArgs) Handles bt_sign.Click
        Dim str_path As String = ""
        ' Same flow as bt_logo_Click, for the signature image and its setting.
        str_path = fnc.f_copy_img(gstr_appli, gstr_path_appl, gstr_path_img, "signature")
        Select Case str_path
            Case "exit"
            Case "error"
                Exit Sub
            Case Else
                cbx_sign.Checked = 1
                gstr_path_sgn = str_path
                My.Settings.st_path_sgn = str_path
        End Select
    End Sub
    Friend Overrides Sub bt_modify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_modify_Click(sender, e)
        ' The base handler runs first, then the form's own fields and extra buttons are switched
        ' to edit mode.
        sub_bt(1)
    End Sub
    Friend Overrides Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_cancel_Click(sender, e)
        ' This must come before sub_start, which reads st_pwd_yes to set cbx_open_pw. Without it
        ' the box would show the value written by an unsaved click.
        My.Settings.st_pwd_yes = cbx_pwd
        sub_start()
        sub_bt(0)
    End Sub
    Friend Overrides Sub bt_validate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.bt_validate_Click(sender, e)
        Dim str_culture As String
        ' With Or both tests run; an empty or Nothing text falls back to "FR" before the language
        ' is applied.
        If lst_version.Text = "" Or lst_version.Text Is Nothing Then
            lst_version.Text = "FR"
        End If
        Try
            ' sub_lng_change sets gstr_lng and the culture and renames all texts; the culture is
            ' then checked again here on the chosen version.
            sub_lng_change()
            str_culture = ""
            str_culture = fnc.f_culture_info(lst_version.Text)
            Select Case str_culture
                Case "ok"
                Case Else
                    msg.sub_msg_000("jrmfnc / f_culture_info", str_culture, gstr_appli)
            End Select
            sub_appli_change()
            My.Settings.st_appli = gstr_appli
            My.Settings.st_lng = lst_version.Text
            My.Settings.st_currency = lst_cur.Text
            ' Each pair of If lines stores exactly "Yes" or "No", the two values sub_start
            ' recognises.
            If cbx_open_pw.Checked Then My.Settings.st_pwd_yes = "Yes"
            If Not cbx_open_pw.Checked Then My.Settings.st_pwd_yes = "No"
            If cbx_logo.Checked Then
                My.Settings.st_logo = "Yes"
            End If
            If Not cbx_logo.Checked Then
                My.Settings.st_logo = "No"
            End If
            If cbx_sign.Checked Then
                My.Settings.st_sign = "Yes"
            End If
            If Not cbx_sign.Checked Then
                My.Settings.st_sign = "No"
            End If
            My.Settings.Save()
            ' The new snapshot makes a later cancel restore this saved value and not the one from
            ' when the form opened.
            cbx_pwd = My.Settings.st_pwd_yes
            lbl_counter.Text = lng.str_counter & My.Settings.st_counter
            sub_bt(0)
        Catch ex As Exception
            ' On any failure the message is shown and cancel reloads the controls from the
            ' settings, leaving the form read-only.
            msg.sub_msg_000("frm_ut_appli / bt_validate", Err.Description, gstr_appli)
            bt_cancel.PerformClick()
        End Try
    End Sub
#End Region

#Region "SUBFUNCTIONS"
    Private Sub sub_start()
        ' Called on load and on every cancel, so each control is rebuilt from the current globals
        ' and settings.
        fnc.sub_start_contextmenu(Me, cntm_cfg)
        fnc.sub_start_frm(Me)
        m_lng.sub_txt_ut_appli()
        ' appli
        txt_appli.Text = gstr_appli
        ' version
        lng.sub_lstlng_fill(lst_version)
        lst_version.Text = gstr_lng
        ' open_pw
        If My.Settings.st_pwd_yes = "Yes" Then
            cbx_open_pw.Checked = 1
        End If
        If My.Settings.st_pwd_yes = "No" Then
            cbx_open_pw.Checked = 0
        End If
        ' logo
        If My.Settings.st_logo = "Yes" Then
            cbx_logo.Checked = 1
        End If
        If My.Settings.st_logo = "No" Then
            cbx_logo.Checked = 0
        End If
        ' sign
        If My.Settings.st_sign = "Yes" Then
            cbx_sign.Checked = 1
        End If
        If My.Settings.st_sign = "No" Then
            cbx_sign.Checked = 0
        End If
        lbl_counter.Text = lng.str_counter & My.Settings.st_counter
        lst_cur.DisplayMember = "cur"
        lst_cur.ValueMember = "id_cur"
        ' DisplayMember and ValueMember are set before binding. Setting Text then selects the row
        ' whose cur column equals the saved currency.
        lst_cur.DataSource = bnds_cur
        lst_cur.Text = My.Settings.st_currency
    End Sub
    Private Sub sub_appli_change()
        ' An empty name falls back to the assembly name with any extension removed, so a name like
        ' "x.y" becomes "x". The result goes to the setting, the text box and three window
        ' captions.
        If txt_appli.Text = "" Or txt_appli.Text = String.Empty Then
            gstr_appli = Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        Else
            gstr_appli = txt_appli.Text
        End If
        My.Settings.st_appli = gstr_appli
        txt_appli.Text = gstr_appli
        Me.Text = gstr_appli
        frm_01_mdi.Text = gstr_appli
        frm_utils_ca.Text = gstr_appli
    End Sub
    Private Sub sub_lng_change()
        Try
            ' An empty choice falls back to "FR", like in bt_validate_Click.
            If lst_version.Text = "" Then
                gstr_lng = "FR"
                lst_version.Text = gstr_lng
            Else
                gstr_lng = lst_version.Text
            End If
            Dim str_culture As String = ""
            str_culture = fnc.f_culture_info(gstr_lng)
            Select Case str_culture
                Case "ok"
                Case Else
                    msg.sub_msg_000("jrmfnc / f_culture_info", str_culture, gstr_appli)
            End Select
            m_bnd.ds.Locale = System.Globalization.CultureInfo.CurrentCulture ' the data set reads the grids' text and its filters' values in this culture, as after a start in this language
            lst_cur.SelectedIndex = bnds_cur.Position ' Mono (a host fault): the Locale set refills the lists bound to the data set with none selected (their source keeps its row), as Windows selects it again
            ' The shared language tables and messages are reloaded first, and then every open
            ' form's labels and buttons are renamed from them.
            lng.sub_txt_init(gstr_lng)
            msg.sub_msg_init(gstr_lng)
            frm_01_mod.sub_txt_mod()
            sub_txt_mdi()
            sub_txt_utils_ca()
            sub_txt_ut_appli()
            bt_modify.Text = m_varsys.lng.str_bt_modify
            bt_cancel.Text = m_varsys.lng.str_bt_cancel
            bt_validate.Text = m_varsys.lng.str_bt_validate
            bt_close.Text = m_varsys.lng.str_bt_close
            cntm_cfg_modify.Text = m_varsys.lng.str_bt_modify
            cntm_cfg_cancel.Text = m_varsys.lng.str_bt_cancel
            cntm_cfg_validate.Text = m_varsys.lng.str_bt_validate
            cntm_cfg_close.Text = m_varsys.lng.str_bt_close
            frm_utils_ca.bt_close.Text = m_varsys.lng.str_bt_close
            frm_utils_ca.cntm_mod_close.Text = m_varsys.lng.str_bt_close
            ' If the active MDI child is not frm_start, frm_start is opened with gstr_pass_1 set
            ' to "lng"; otherwise only its texts are refreshed. When there is no active child, the
            ' exception is caught below.
            If frm_01_mdi.ActiveMdiChild.Name <> "frm_start" Then
                gstr_pass_1 = "lng"
                sub_open_frm(frm_start)
            Else
                sub_txt_start()
            End If
        Catch ex As Exception
            msg.sub_msg_000("frm_ut_appli / sub_lng_change", Err.Description, gstr_appli)
        End Try
    End Sub
    Private Sub sub_bt(ByVal bol_edit As Boolean)
        ' The Case 0 branch, reached by sub_bt(0), hides edit buttons and locks every field. The
        ' Case 1 branch shows cancel, validate and the tool buttons and unlocks the fields.
        Select Case bol_edit
            Case 0
                With Me
                    bt_add.Visible = False
                    bt_delete.Visible = False
                    bt_modify.Visible = True
                    bt_close.Visible = True
                    bt_cancel.Visible = False
                    bt_validate.Visible = False
                    cntm_cfg_add.Visible = False
                    cntm_cfg_delete.Visible = False
                    cntm_cfg_modify.Visible = True
                    cntm_cfg_close.Visible = True
                    cntm_cfg_cancel.Visible = False
                    cntm_cfg_validate.Visible = False
                    .bt_reset.Visible = False
                    .bt_default.Visible = False
                    .bt_pw.Visible = False
                    .bt_logo.Visible = False
                    .bt_sign.Visible = False
                    .txt_appli.Enabled = False
                    .txt_appli.ReadOnly = True
                    .txt_appli.BorderStyle = BorderStyle.None
                    .lst_version.Enabled = False
                    .lst_cur.Enabled = False
                    .cbx_open_pw.Enabled = False
                    .cbx_logo.Enabled = False
                    .cbx_sign.Enabled = False
                End With
            Case 1
                With Me
                    bt_add.Visible = False
                    bt_delete.Visible = False
                    bt_modify.Visible = False
                    bt_close.Visible = False
                    bt_cancel.Visible = True
                    bt_validate.Visible = True
                    cntm_cfg_add.Visible = False
                    cntm_cfg_delete.Visible = False
                    cntm_cfg_modify.Visible = False
                    cntm_cfg_close.Visible = False
                    cntm_cfg_cancel.Visible = True
                    cntm_cfg_validate.Visible = True
                    .bt_reset.Visible = True
                    .bt_default.Visible = True
                    .bt_pw.Visible = True
                    .bt_logo.Visible = True
                    .bt_sign.Visible = True
                    .txt_appli.Enabled = True
                    .txt_appli.ReadOnly = False
                    .txt_appli.BorderStyle = BorderStyle.FixedSingle
                    .lst_version.Enabled = True
                    .lst_cur.Enabled = True
                    .cbx_open_pw.Enabled = True
                    .cbx_logo.Enabled = True
                    .cbx_sign.Enabled = True
                End With
        End Select
    End Sub
#End Region
End Class
