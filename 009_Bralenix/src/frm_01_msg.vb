
''' <summary>
''' Shows a message window styled from the shared design settings in m_varsys.dsgn. On load it
''' applies fonts, then colors, then layout, and finally sets the caption to m_varsys.gstr_appli.
''' The layout builds a header panel holding an image and title labels, with a main label, a second
''' label and a close button below it.
''' </summary>
Public Class frm_01_msg

    Friend Overridable Sub frm_01_msg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        sub_fonts_msg()
        sub_clr_msg()
        sub_dsgn_msg()
        Me.Text = m_varsys.gstr_appli
    End Sub
#Region "RUN/LOAD/QUIT TOOL"

    Friend Sub frm_01_msg_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Opacity runs from 0 to 1, so 100 gives a fully opaque form.
        Opacity = 100
    End Sub

    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        Me.Close()
    End Sub

#End Region

#Region "FORM DSGN"
    Friend Sub sub_dsgn_msg()

        'taille
        Me.Size = New System.Drawing.Size(700, 500)
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        ' Centres the form horizontally and places it 100 pixels from the top; on a 1920-wide
        ' screen the left edge is (1920 - 700) * 0.5 = 610.
        Me.Location = New System.Drawing.Point(CInt((m_varsys.dsgn.int_screen_w - Me.Width) * 0.5), 100)
        pnl_a.Location = New System.Drawing.Point(0, 0)
        pnl_a.Width = Me.Width

        pnl_a.Height = m_varsys.dsgn.int_pnl_a_h
        ' Keeps a 10-pixel margin above and below the square image; an 80-pixel panel gives a
        ' 60-pixel image.
        img_appli.Width = pnl_a.Height - 20
        img_appli.Height = img_appli.Width
        img_appli.Location = New System.Drawing.Point(10, 10)
        lbl_title.Location = New System.Drawing.Point(img_appli.Left + img_appli.Width + 10, img_appli.Top + 7)
        lbl_subtitle.Location = New System.Drawing.Point(lbl_title.Left, lbl_title.Top + lbl_title.Height + 10)
        ' Mirrors the title's left offset on the right side.
        lbl_main.Width = Me.Width - lbl_title.Left * 2
        lbl_main.Height = 5
        lbl_main.Location = New System.Drawing.Point(lbl_title.Left, pnl_a.Height + 30)
        lbl_1.Location = New System.Drawing.Point(lbl_main.Left, lbl_main.Top + lbl_main.Height + 10)

        lbl_1.MaximumSize = New System.Drawing.Size(lbl_main.Width, 50)
        m_varsys.dsgn.sub_dsgn_bt_c(bt_close)
        ' Pins the button 30 pixels from the right edge and 50 from the bottom of the form's outer
        ' size.
        bt_close.Location = New System.Drawing.Point(Me.Width - bt_close.Width - 30, Me.Height - bt_close.Height - 50)


    End Sub
#End Region

#Region "FONTS"
    Friend Sub sub_fonts_msg()

        lbl_title.Font = m_varsys.dsgn.fnt_lbl_title
        lbl_subtitle.Font = m_varsys.dsgn.fnt_txt_8_bold
        lbl_main.Font = m_varsys.dsgn.fnt_lbl_main
        ' With the 5-pixel height set in layout, only the label's background colour shows, as a
        ' bar.
        lbl_main.Text = ""
        lbl_1.Font = m_varsys.dsgn.fnt_txt_8_reg


    End Sub
#End Region

#Region "COLORS"

    Friend Sub sub_clr_msg()
        BackColor = m_varsys.dsgn.clr_fond

        pnl_a.BackColor = m_varsys.dsgn.clr_pnl_a

        lbl_title.ForeColor = m_varsys.dsgn.clr_title
        lbl_subtitle.ForeColor = m_varsys.dsgn.clr_subtitle
        lbl_main.ForeColor = m_varsys.dsgn.clr_lbl_main_fr
        lbl_main.BackColor = m_varsys.dsgn.clr_lbl_main_bg

    End Sub
#End Region
End Class
