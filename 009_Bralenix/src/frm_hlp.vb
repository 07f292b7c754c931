''' <summary>
''' Shows help text for one topic: on load it styles the form, loads help text for the language in
''' gstr_lng, and picks the topic from gstr_pass_1; the title, subtitle and help table stay hidden
''' until the form is shown.
''' </summary>
Public Class frm_hlp

    Private Sub frm_hlp_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Hidden here and made visible again in the Shown handler, after fonts, colors, layout and
        ' text have been applied.
        Me.lbl_title.Visible = False
        Me.lbl_subtitle.Visible = False
        Me.tbl_help.Visible = False

        sub_fonts_hlp()
        sub_clr_hlp()
        sub_dsgn_hlp()

        fnc.sub_start_frm(Me)

        lnghlp.sub_txt_hlp_init(gstr_lng)

        ' Any value other than "1" to "8", empty included, runs no topic routine and only shows a
        ' placeholder message.
        Select Case gstr_pass_1

            Case Is = "1" : sub_txt_hlp_appli()
            Case Is = "2" : sub_txt_hlp_appli_cfg()
            Case Is = "3" : sub_txt_hlp_db()
            Case Is = "4" : sub_txt_hlp_perso()
            Case Is = "5" : sub_txt_hlp_vat_except()
            Case Is = "6" : sub_txt_hlp_accounts()
            Case Is = "7" : sub_txt_hlp_mail()
            Case Is = "8" : sub_txt_hlp_rgst()

            Case Else
                MsgBox("TODO - frm_hlp")

        End Select

    End Sub

    Private Sub frm_hlp_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        Me.lbl_title.Visible = True
        Me.lbl_subtitle.Visible = True
        Me.tbl_help.Visible = True

        Me.Opacity = 100

    End Sub

    Friend Overridable Sub bt_close_Click(sender As Object, e As EventArgs) Handles bt_close.Click

        ' Mono (a host fault): a modal form disposed before it closes leaves its owner disabled.
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub frm_hlp_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' DrawRectangle paints the right and bottom edges at x+width and y+height, so a 300x200
        ' client area needs a 299x199 rectangle to keep the border inside.
        Dim rect = New Rectangle(0, 0, Me.ClientRectangle.Width - 1, Me.ClientRectangle.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, rect)
    End Sub
End Class
