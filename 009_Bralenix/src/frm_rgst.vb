''' <summary>
''' Collects a customer name and licence key from the user, checks them and records the
''' registration. On load it calls four setup routines for fonts, colors, design and texts, then
''' shows the application title. The OK handler rejects empty fields first. It then requires a
''' positive result from the customer check before comparing the trimmed key with the string built
''' from gstr_appli. A match saves both values and a registered status, sets gstr_rgst and shows two
''' menu items on the main MDI form. A mismatch clears only the key.
''' </summary>
Public Class frm_rgst

    Private Sub frm_rgst_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        m_fonts.sub_fonts_rgst()
        m_colors.sub_clr_rgst()
        m_design.sub_dsgn_rgst()
        m_lng.sub_txt_rgst()

        ' When the assembly title is empty, the label falls back to the assembly name with its
        ' last extension stripped.
        If My.Application.Info.Title <> "" Then
            lbl_application.Text = My.Application.Info.Title
        Else
            lbl_application.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

    End Sub

    Private Sub frm_rgst_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown

        ' The status label shows the local machine name after the "PC: " prefix.
        Dim str_host As String = System.Net.Dns.GetHostName()
        Me.lbl_status.Text = "PC: " & str_host

        Me.txt_user.Focus()

        Me.Opacity = 100

    End Sub


    Private Sub bt_ok_Click(sender As System.Object, e As System.EventArgs) Handles bt_ok.Click

        Dim str_code As String
        Dim int_control As Integer

        If txt_user.Text = "" Then
            MsgBox(lng.str_rgst_data, MsgBoxStyle.Critical, gstr_appli)
            txt_user.Focus()
            Exit Sub
        End If

        If txt_licence.Text = "" Then
            MsgBox(lng.str_rgst_data, MsgBoxStyle.Critical, gstr_appli)
            txt_licence.Focus()
            Exit Sub
        End If

        ' A result of zero or less rejects the customer and clears both fields, so the key is
        ' never compared for that user.
        int_control = wb.f_check_user(Trim(txt_user.Text))
        If (int_control < 1) Then
            MsgBox(lng.str_rgst_cust_error, MsgBoxStyle.Critical, gstr_appli)
            txt_user.Text = ""
            txt_licence.Text = ""
            txt_user.Focus()
            Exit Sub
        End If

        ' The expected key comes from gstr_appli alone, and only the typed value is trimmed before
        ' the comparison.
        str_code = fnc.f_rgst(gstr_appli)

        Try
            'si la licencia es correcta...
            If Trim(txt_licence.Text) = str_code Then
                My.Settings.st_rgst_lcnc = Trim(txt_licence.Text)
                My.Settings.st_rgst_cust = Trim(txt_user.Text)
                My.Settings.st_appli_status = "registered"
                My.Settings.Save()
                ' gstr_rgst becomes "yes" only after the settings have been saved.
                gstr_rgst = "yes"
                My.Forms.frm_01_mdi.ToolsMenu_lcnc.Visible = True
                My.Forms.frm_01_mdi.ToolsMenu_spr_3.Visible = True
                Me.Close()

            Else
                MsgBox(lng.str_rgst_error, MsgBoxStyle.Critical, gstr_appli)
                Me.txt_licence.Text = ""
                Me.txt_licence.Focus()
                gstr_rgst = "no"

            End If

        Catch ex As Exception
            ' Any exception raised while saving or updating the menus is reported with this
            ' handler's location tag, and the form then closes.
            msg.sub_msg_000("frm_rgst / bt_ok_Click", Err.Description, gstr_appli)
            Me.Close()
        End Try


    End Sub

    Private Sub bt_cancel_Click(sender As System.Object, e As System.EventArgs) Handles bt_cancel.Click
        Me.Close()
    End Sub
End Class
