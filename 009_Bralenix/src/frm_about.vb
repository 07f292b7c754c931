Imports System.IO
Public Class frm_about


    Private Sub frm_about_Load( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles Me.Load

        'custom code start

        'set fonts
        m_fonts.sub_fonts_about()

        'set colors
        m_colors.sub_clr_about()

        'set designs
        m_design.sub_dsgn_about()

        'set language
        m_lng.sub_txt_about()

        'appli name label
        If My.Application.Info.Title <> "" Then

            ' The title comes from the assembly info; when it is empty, the assembly name is used
            ' instead.
            lbl_application.Text = My.Application.Info.Title

        Else

            lbl_application.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)

        End If

        'version
        lbl_version.Text = m_varsys.lng.str_lbl_version & " " & Application.ProductVersion.ToString

        'copyright
        lbl_copyright.Text = My.Application.Info.Copyright

        'custom code end

    End Sub

    ''' <summary>
    ''' Runs once, after the form is first displayed, and makes it fully opaque.
    ''' </summary>
    Private Sub frm_about_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        'set to window opacity to 100%
        Me.Opacity = 100

    End Sub

    Private Sub lbl_mail_DoubleClick(sender As Object, e As EventArgs) Handles lbl_mail.DoubleClick
        Dim b_connexion As Boolean

        'check connexion
        b_connexion = m_varsys.wb.f_check_connexion()

        ' When the check fails, a message naming the application is shown and no page opens.
        If Not b_connexion Then
            'no connexion
            m_varsys.msg.sub_msg_001(m_varsys.gstr_appli)
        Else
            'connexion
            Dim str_link_contact As String = m_varsys.wb.str_link_web & "contact.php"
            m_varsys.fnc.sub_open_web(str_link_contact, m_varsys.gstr_appli)
        End If

    End Sub

    ''' <summary>
    ''' Unlike the mail label, this opens the site link without checking the connection first.
    ''' </summary>
    Private Sub lbl_web_DoubleClick(sender As Object, e As EventArgs) Handles lbl_web.DoubleClick

        Dim str_link_web As String = m_varsys.wb.str_link_web
        m_varsys.fnc.sub_open_web(str_link_web, m_varsys.gstr_appli)

    End Sub

    Private Sub bt_close_Click(sender As Object, e As EventArgs) Handles bt_close.Click

        Me.Close()

    End Sub
End Class
