''' <summary>
''' Lets the user replace the stored password in two stages on one form. On showing, the stored hash
''' from My.Settings.st_pwd is kept in a hidden text box and the form asks for the current password.
''' bt_ok_Click checks that entry against the stored hash before sub_bt switches the form to the
''' new-password fields. bt_validate_Click checks the new value, hashes it, saves it to the settings
''' and closes the form.
''' </summary>
Public Class frm_ut_pwd

    'Standard sub_load
    Friend Overrides Sub frm_01_cfg_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_cfg_Load(sender, e)
        sub_fonts_ut_pwd()
        sub_clr_ut_pwd()
        sub_dsgn_ut_pwd()
        sub_txt_ut_pwd()
        bt_ok.Font = dsgn.fnt_txt_7_reg ' Mono (a host fault): a button's text taller than the button is not drawn at all; the small font of the other small buttons (Reset) fits the text box's height
    End Sub


    'Standard sub_shown
    Friend Overrides Sub frm_01_cfg_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.frm_01_cfg_Shown(sender, e)
        ' The hidden box holds the stored hash for bt_ok_Click to compare with, and the entry box
        ' is emptied so each showing starts blank.
        h_txt_pwd.Text = My.Settings.st_pwd
        txt_pwd.Text = String.Empty
        sub_bt(True)
        lbl_title.Visible = True
        lbl_subtitle.Visible = True
        Me.Opacity = 100
    End Sub


    'Handles Click on bt_ok
    Private Sub bt_ok_Click(sender As Object, e As EventArgs) Handles bt_ok.Click

        ' The typed text is hashed with the stored hash as the second argument, and the result
        ' must equal the stored hash exactly; otherwise the entry is cleared for another try.
        If f_pwd_hash(txt_pwd.Text, h_txt_pwd.Text) <> h_txt_pwd.Text Then
            msg.sub_msg_030(gstr_appli)
            txt_pwd.Clear()
            txt_pwd.Select()
            Exit Sub
        End If

        ' The new-password fields appear only after a match, so the password cannot be changed
        ' without the current one.
        sub_bt(False)
        With Me
            .txt_pwd_new.Clear()
            .txt_pwd_conf.Clear()
            .txt_pwd_new.Select()
        End With

    End Sub


    'Handles Click on bt_cancel
    Friend Overrides Sub bt_cancel_Click(sender As Object, e As EventArgs)
        MyBase.bt_cancel_Click(sender, e)
        Me.Close()
    End Sub


    'Handles Click on bt_validate
    Friend Overrides Sub bt_validate_Click(sender As Object, e As EventArgs)
        MyBase.bt_validate_Click(sender, e)

        Try

            'txt_pwd_new
            If txt_pwd_new.Text.Length < 4 Or txt_pwd_new.Text.Length > 8 Then
                msg.sub_msg_013("4", gstr_appli)
                txt_pwd_new.Clear()
                txt_pwd_conf.Clear()
                txt_pwd_new.Select()
                Exit Sub
            End If

            'Contrôles
            If txt_pwd_new.Text <> txt_pwd_conf.Text Then
                msg.sub_msg_030(gstr_appli)
                txt_pwd_conf.Clear()
                txt_pwd_conf.Select()
                Exit Sub
            End If

            ' The hash is taken with one argument, and Save writes it to the settings before the
            ' form closes, so the next check compares against this new hash.
            My.Settings.st_pwd = f_pwd_hash(txt_pwd_conf.Text)
            My.Settings.Save()
            Me.Close()

        Catch ex As Exception
            msg.sub_msg_000("frm_ut_pwd / bt_validate", Err.Description, gstr_appli)
        End Try

    End Sub


    'Custom sub_bt - buttons (object visibility)
    Private Sub sub_bt(ByVal bln_check As Boolean)

        With Me

            ' True shows the current-password stage and False the new-password stage; h_txt_pwd
            ' and bt_modify stay hidden in both.
            Select Case bln_check
                Case False
                    .bt_modify.Visible = False
                    .bt_cancel.Visible = True
                    .bt_validate.Visible = True
                    .bt_close.Visible = False
                    .h_txt_pwd.Visible = False
                    .txt_pwd.Visible = False
                    .bt_ok.Visible = False
                    .lbl_pwd.Visible = False

                    .txt_pwd_new.Visible = True
                    .txt_pwd_conf.Visible = True
                    .lbl_pwd_new.Visible = True
                    .lbl_pwd_conf.Visible = True

                Case True

                    .bt_modify.Visible = False
                    .bt_cancel.Visible = False
                    .bt_validate.Visible = False
                    .bt_close.Visible = True
                    .h_txt_pwd.Visible = False
                    .txt_pwd.Visible = True
                    .bt_ok.Visible = True
                    .lbl_pwd.Visible = True

                    .txt_pwd_new.Visible = False
                    .txt_pwd_conf.Visible = False
                    .lbl_pwd_new.Visible = False
                    .lbl_pwd_conf.Visible = False

            End Select

        End With

    End Sub
End Class
