' Checks three program-wide modules after their init calls: the language texts on the start screen
' and main menu, a message text, and the design sizes. Texts are applied in two steps.
' sub_txt_init chooses the language, and sub_txt_start and sub_txt_mdi then write it onto the
' default form instances.
Imports Xunit
Imports Bralenix

' The library objects as m_varsys creates them, doing their work for the program.
<Collection("database")>
Public Class LibraryJoinTests

    <Fact>
    Public Sub Texts_init_gives_the_start_screen_and_menus_the_chosen_language()
        Dim frm As frm_start = Bralenix.My.MyProject.Forms.frm_start, mdi As frm_01_mdi = Bralenix.My.MyProject.Forms.frm_01_mdi
        ' The same forms are switched to French and then to English, so the texts must be
        ' rewritten on each call.
        lng.sub_txt_init("FR")
        m_lng.sub_txt_start() : m_lng.sub_txt_mdi()
        Assert.Equal({"&Devis", "Application "}, {frm.bt_cmd_1.Text, mdi.AppMenu.Text})
        lng.sub_txt_init("EN")
        m_lng.sub_txt_start() : m_lng.sub_txt_mdi()
        Assert.Equal({"&Estimates", "&Invoices", "Exit"}, {frm.bt_cmd_1.Text, frm.bt_cmd_4.Text, frm.cntm_start_exit.Text})
        Assert.Equal({"Lists", "Print", "Preview"}, {mdi.AppMenu_lists.Text, mdi.AppMenu_print.Text, mdi.AppMenu_preview.Text})
    End Sub

    <Fact>
    Public Sub A_message_shows_the_text_of_the_language_set_by_msg_init()
        msg.sub_msg_init("EN")
        ' This is called before the message so that Shown holds only the text it raises.
        TestSupport.AnswerDialogs()
        msg.sub_msg_001("Bralenix")
        Assert.StartsWith("You are not connected to Internet.", TestSupport.Shown.Single())
    End Sub

    <Fact>
    Public Sub Design_init_computes_the_sizes_the_screens_use()
        dsgn.sub_dsgn_init()
        ' These sizes are fixed, and only the screen width follows the primary screen's working
        ' area.
        Assert.Equal({35, 96, 25}, {dsgn.int_pnl_b_h, dsgn.int_bt_w, dsgn.int_bt_h})
        Assert.Equal(Screen.PrimaryScreen.WorkingArea.Width, dsgn.int_screen_w)
    End Sub

End Class
