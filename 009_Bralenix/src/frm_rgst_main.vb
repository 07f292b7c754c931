Public Class frm_rgst_main
    Dim str_rgst_pc As String = System.Net.Dns.GetHostName()

#Region "Controls"

    Private Sub frm_rgst_main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        m_fonts.sub_fonts_rgst_main()
        m_colors.sub_clr_rgst_main()
        m_design.sub_dsgn_rgst_main()
        m_lng.sub_txt_rgst_main()

        'CHANGE FORM TITLE
        If My.Application.Info.Title <> "" Then
            lbl_application.Text = My.Application.Info.Title
        Else
            lbl_application.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        'CHANGE VERSION TEXT
        lbl_version.Text = m_varsys.lng.str_lbl_version & " " & System.Windows.Forms.Application.ProductVersion.ToString

        'CHANGE COPYRIGHT TEXT
        lbl_copyright.Text = My.Application.Info.Copyright

    End Sub
    Private Sub frm_rgst_main_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        lbl_pc.Text = "PC: " & str_rgst_pc
        lbl_status.Text = "Status: " & My.Settings.st_appli_status

        ' A value of "no" enables only Buy. Any other value enables Activate if the status is
        ' exactly "notactivated", and otherwise enables License.
        If m_varsys.gstr_pass_1 = "no" Then
            rb_buy.Enabled = True
            rb_buy.ForeColor = Color.DarkSlateBlue
            rb_buy.Font = New Font(rb_buy.Font, FontStyle.Bold)
            rb_buy.Checked = True

            rb_activate.Enabled = False
            rb_activate.ForeColor = Color.LightGray
            rb_activate.Font = New Font(rb_activate.Font, FontStyle.Italic)

            rb_lcnc.Enabled = False
            rb_lcnc.ForeColor = Color.LightGray
            rb_lcnc.Font = New Font(rb_activate.Font, FontStyle.Italic)
        Else
            rb_buy.Enabled = False
            rb_buy.ForeColor = Color.LightGray
            rb_buy.Font = New Font(rb_buy.Font, FontStyle.Italic)

            If My.Settings.st_appli_status = "notactivated" Then
                rb_activate.Enabled = True
                rb_activate.ForeColor = Color.DarkSlateBlue
                rb_activate.Font = New Font(rb_activate.Font, FontStyle.Bold)
                rb_activate.Checked = True

                rb_lcnc.Enabled = False
                rb_lcnc.ForeColor = Color.LightGray
                rb_lcnc.Font = New Font(rb_activate.Font, FontStyle.Italic)
            Else
                rb_activate.Enabled = False
                rb_activate.ForeColor = Color.LightGray
                rb_activate.Font = New Font(rb_activate.Font, FontStyle.Italic)

                rb_lcnc.Enabled = True
                rb_lcnc.ForeColor = Color.DarkSlateBlue
                rb_lcnc.Font = New Font(rb_activate.Font, FontStyle.Bold)
                rb_lcnc.Checked = True
            End If

        End If
        ' Clearing the flag makes it apply to one showing only. A later Shown finds "" rather than
        ' "no" and therefore skips the Buy-only branch.
        m_varsys.gstr_pass_1 = ""

        'FOCUS
        bt_ok.Focus()
        Me.Opacity = 100

    End Sub
    Private Sub pct_help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pct_help.Click
        ' Sets the same shared gstr_pass_1 variable that Shown reads and clears, just before the
        ' help form opens modally.
        m_varsys.gstr_pass_1 = "8"
        m_functions.sub_open_modal(My.Forms.frm_hlp)
    End Sub

    ''' <summary>
    ''' Buy clears both other options, while Activate and License each clear only Buy.
    ''' </summary>
    Private Sub rb_buy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_buy.Click
        rb_activate.Checked = False
        rb_lcnc.Checked = False
    End Sub
    Private Sub rb_activate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_activate.Click
        rb_buy.Checked = False
    End Sub
    Private Sub rb_lcnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_lcnc.Click
        rb_buy.Checked = False
    End Sub

    Private Sub bt_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_ok.Click
        ' CHECK IF WE CAN CONNECT
        If m_varsys.wb.f_check_connexion = False Then
            If My.Settings.st_appli_status <> "notactivated" Then
                m_varsys.msg.sub_msg_001(m_varsys.gstr_appli)
                Me.Close()
                Exit Sub
            End If
        End If

        Dim int_tst As Integer
        Dim str_rgst As String
        Dim str_lcnc As String
        Dim str_lcnc_num As String
        Dim str_link_transfer As String
        Dim str_link_activated As String

        'CREATE rgst code
        str_rgst = CStr(m_varsys.fnc.f_rgst(m_varsys.gstr_appli))
        ' Takes the day of the month and adds 56 to it. For example, on day 07 the value is 63, so
        ' the code becomes "63" followed by the f_rgst result.
        int_tst = CInt(Format(Now(), "dd"))
        int_tst = 56 + int_tst
        str_rgst = int_tst.ToString() & str_rgst
        ' str_lcnc comes from the same f_rgst call as the registration code but without the day
        ' prefix, and only it is sent to f_check_lcnc.
        str_lcnc = CStr(m_varsys.fnc.f_rgst(m_varsys.gstr_appli))
        str_lcnc_num = CStr(m_varsys.wb.f_check_lcnc(str_lcnc))

        If rb_buy.Checked = True Then
            ' If gstr_rgst is "yes", Buy shows a message and leaves the form open.
            If m_varsys.gstr_rgst = "yes" Then
                m_varsys.msg.sub_msg_070(m_varsys.gstr_appli)
                Exit Sub
            Else
                ' Both the code and the host name are sent reversed. For example, a host "PC1"
                ' goes out as "1CP".
                str_link_transfer = m_varsys.wb.str_link_rgst & "&sb=" & StrReverse(str_rgst) & "&ncp=" & StrReverse(str_rgst_pc)
                m_varsys.fnc.sub_open_web(str_link_transfer, m_varsys.gstr_appli)
                Me.Close()
            End If
        End If

        If rb_activate.Checked = True Then
            If My.Settings.st_appli_status = "notactivated" Then
                ' This form closes before frm_rgst is opened modally, so the two forms are not
                ' shown together.
                Me.Close()
                m_functions.sub_open_modal(My.Forms.frm_rgst)
                Exit Sub
            ElseIf My.Settings.st_appli_status = "registered" Then
                m_varsys.msg.sub_msg_071(m_varsys.gstr_appli)
                Me.Close()
            End If
        End If

        If rb_lcnc.Checked = True Then
            ' This is a string comparison with "0", not a numeric one.
            If str_lcnc_num > "0" Then
                m_varsys.msg.sub_msg_071(m_varsys.gstr_appli)
                Exit Sub
            Else
                str_link_activated = m_varsys.wb.str_link_lcnc & "&sb=" & StrReverse(str_rgst) & "&ncp=" & StrReverse(str_rgst_pc)
                m_varsys.fnc.sub_open_web(str_link_activated, m_varsys.gstr_appli)
                Me.Close()
            End If
        End If

    End Sub
    Private Sub bt_later_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cancel.Click
        Me.Close()
    End Sub

#End Region

End Class
