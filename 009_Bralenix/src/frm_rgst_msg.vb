Imports System.IO

Public Class frm_rgst_msg

    Private Sub frm_rgst_msg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call sub_fonts_rgst_msg()
        Call sub_clr_rgst_msg()
        Call sub_dsgn_rgst_msg()
        Call sub_txt_rgst_msg()

        ' An empty Title falls back to the assembly name without its extension.
        If My.Application.Info.Title <> "" Then
            lbl_application.Text = My.Application.Info.Title
        Else
            lbl_application.Text = Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        lbl_version.Text = lng.str_lbl_version + " " + Application.ProductVersion.ToString
        lbl_copyright.Text = My.Application.Info.Copyright

    End Sub

    Private Sub frm_rgst_msg_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        bt_ok.Focus()
        Me.Opacity = 100
    End Sub

#Region "button"

    Private Sub bt_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_ok.Click
        Dim int_aux As Integer

        ' With either of these two stored statuses, the form closes and frm_rgst_main opens
        ' without asking anything.
        If My.Settings.st_appli_status = "notactivated" Or My.Settings.st_appli_status = "nolcnc" Then
            Me.Close()
            Call sub_open_modal(frm_rgst_main)
            Exit Sub
        End If

        int_aux = msg.f_msg_072(gstr_appli)

        ' Any answer other than vbNo counts as "yes", and gstr_pass_1 is set before frm_rgst_main
        ' opens.
        If int_aux = vbNo Then
            gstr_pass_1 = "no"
            Call sub_open_modal(frm_rgst_main)
        Else
            gstr_pass_1 = "yes"
            Call sub_open_modal(frm_rgst_main)
        End If
        Me.Close()
    End Sub

    Private Sub bt_later_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_later.Click
        Me.Close()
    End Sub

#End Region

End Class
