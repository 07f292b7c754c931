Partial Class frm_customers_mdf
    Inherits frm_01_mod

    Public WithEvents lbl_web As System.Windows.Forms.Label
    Public WithEvents lbl_faddr As System.Windows.Forms.Label
    Public WithEvents lbl_addr As System.Windows.Forms.Label
    Public WithEvents lbl_txt_status As System.Windows.Forms.Label
    Public WithEvents lbl_status As System.Windows.Forms.Label
    Public WithEvents lbl_rdate As System.Windows.Forms.Label
    Public WithEvents cbx_logo As System.Windows.Forms.CheckBox
    Public WithEvents cbx_direct As System.Windows.Forms.CheckBox
    Public WithEvents lbl_id As System.Windows.Forms.Label
    Public WithEvents lbl_bank As System.Windows.Forms.Label
    Public WithEvents lbl_legal As System.Windows.Forms.Label
    Public WithEvents lbl_note As System.Windows.Forms.Label
    Public WithEvents lbl_contacts As System.Windows.Forms.Label
    Public WithEvents lbl_cbx_logo As System.Windows.Forms.Label
    Public WithEvents lbl_cbx_direct As System.Windows.Forms.Label
    Public WithEvents txt_note As System.Windows.Forms.TextBox
    Friend WithEvents bt_validate As System.Windows.Forms.Button
    Friend WithEvents bt_cancel As System.Windows.Forms.Button
    Public WithEvents lbl_link_web As System.Windows.Forms.LinkLabel
    Public WithEvents txt_rdate As System.Windows.Forms.TextBox
    Public WithEvents txt_link_web As System.Windows.Forms.TextBox
    Public WithEvents gb_customers As System.Windows.Forms.GroupBox
    Public WithEvents rb_occas As System.Windows.Forms.RadioButton
    Public WithEvents rb_regular As System.Windows.Forms.RadioButton
    Friend WithEvents txt_status As System.Windows.Forms.TextBox
    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_lbl_logo As System.Windows.Forms.Label
    Friend WithEvents h_lbl_direct As System.Windows.Forms.Label
    Friend WithEvents h_lbl_reg As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Public WithEvents dgv_contacts As System.Windows.Forms.DataGridView
    Public WithEvents dgv_leg As System.Windows.Forms.DataGridView
    Public WithEvents dgv_bnk As System.Windows.Forms.DataGridView
    Public WithEvents dgv_addr As System.Windows.Forms.DataGridView
    Public WithEvents dgv_faddr As System.Windows.Forms.DataGridView
    Friend WithEvents bt_dlt_bnk As System.Windows.Forms.Button
    Friend WithEvents bt_dlt_leg As System.Windows.Forms.Button
    Friend WithEvents bt_dlt_cont As System.Windows.Forms.Button
    Friend WithEvents bt_dlt_faddr As System.Windows.Forms.Button
    Friend WithEvents bt_dlt_addr As System.Windows.Forms.Button
    Friend WithEvents bt_dlt_phone As System.Windows.Forms.Button
    Public WithEvents dgv_mail As System.Windows.Forms.DataGridView
    Public WithEvents dgv_fax As System.Windows.Forms.DataGridView
End Class
