Public Class frm_rgst_msg_pay

#Region "Form"

    Private Sub frm_rgst_msg_pay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        sub_fonts_rgst_msg_pay()
        sub_clr_rgst_msg_pay()
        sub_dsgn_rgst_msg_pay()
        sub_txt_rgst_msg_pay()

        ' An empty title falls back to the assembly name without extension.
        If My.Application.Info.Title <> "" Then

            lbl_application.Text = My.Application.Info.Title

        Else

            lbl_application.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)

        End If

        ' The label's existing text is the format template for major and minor, so this works only
        ' before the text is first replaced.
        lbl_version.Text = m_varsys.lng.str_lbl_version & " " & String.Format(lbl_version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        lbl_copyright.Text = My.Application.Info.Copyright

    End Sub

    Private Sub frm_rgst_msg_pay_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        bt_ok.Focus()
        Me.Opacity = 100

    End Sub

#End Region

#Region "Button"

    Private Sub bt_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_ok.Click
        Me.Close()
    End Sub

#End Region

End Class
