''' <summary>
''' On load, runs the inherited load handler first, then calls the m_fonts, m_colors, m_lng and
''' m_design routines for this form, in that order.
''' </summary>
Public Class frm_msg_db
    Friend Overrides Sub frm_01_msg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyBase.frm_01_msg_Load(sender, e)
        m_fonts.sub_fonts_msg_db()
        m_colors.sub_clr_msg_db()
        m_lng.sub_txt_msg_db()
        m_design.sub_dsgn_msg_db()
    End Sub
End Class
