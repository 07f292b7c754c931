''' <summary>
''' Copies the current language strings from m_variables onto the labels and buttons of both forms.
''' </summary>
Module m_txt
    Sub sub_txt_open()
        With frm_open
            .lbl_txt_1.Text = gstr_lbl_1
            .lbl_txt_2.Text = gstr_lbl_2
            .bt_cancel.Text = gstr_bt_cancel
        End With
    End Sub

    Sub sub_txt_updt()
        With frm_updt
            .lbl_txt_3.Text = gstr_lbl_3
        End With
    End Sub

End Module
