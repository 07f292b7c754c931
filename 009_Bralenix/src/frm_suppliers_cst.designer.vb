<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_suppliers_cst
    Inherits Bralenix.frm_01_mod

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lbl_bank As System.Windows.Forms.Label
    Friend WithEvents lbl_legal As System.Windows.Forms.Label
    Friend WithEvents lbl_note As System.Windows.Forms.Label
    Friend WithEvents lbl_contacts As System.Windows.Forms.Label
    Friend WithEvents lbl_mail As System.Windows.Forms.Label
    Friend WithEvents lbl_fax As System.Windows.Forms.Label
    Friend WithEvents lbl_mobil As System.Windows.Forms.Label
    Friend WithEvents lbl_phone As System.Windows.Forms.Label
    Friend WithEvents lbl_addr_nb As System.Windows.Forms.Label
    Friend WithEvents pct_addr_right As System.Windows.Forms.PictureBox
    Friend WithEvents pct_addr_left As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_link_web As System.Windows.Forms.LinkLabel
    Friend WithEvents pnl_addr As System.Windows.Forms.Panel
    Friend WithEvents txt_country As System.Windows.Forms.TextBox
    Friend WithEvents txt_city As System.Windows.Forms.TextBox
    Friend WithEvents txt_pcode As System.Windows.Forms.TextBox
    Friend WithEvents txt_addr_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_addr_1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_web As System.Windows.Forms.Label
    Friend WithEvents lbl_addr As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_status As System.Windows.Forms.Label
    Friend WithEvents lbl_status As System.Windows.Forms.Label
    Friend WithEvents lbl_rdate As System.Windows.Forms.Label
    Friend WithEvents cbx_direct As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_id As System.Windows.Forms.Label
    Friend WithEvents txt_note As System.Windows.Forms.TextBox
    Friend WithEvents lbl_services As System.Windows.Forms.Label
    Friend WithEvents lbl_bank_nb As System.Windows.Forms.Label
    Friend WithEvents pct_bank_right As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_bank As System.Windows.Forms.Panel
    Friend WithEvents lbl_bank_note As System.Windows.Forms.Label
    Friend WithEvents txt_bank_note As System.Windows.Forms.TextBox
    Friend WithEvents lbl_bank_bic As System.Windows.Forms.Label
    Friend WithEvents lbl_bank_iban As System.Windows.Forms.Label
    Friend WithEvents lbl_bank_acount As System.Windows.Forms.Label
    Friend WithEvents lbl_bank_bank As System.Windows.Forms.Label
    Friend WithEvents txt_bank_iban As System.Windows.Forms.TextBox
    Friend WithEvents txt_bank_acount As System.Windows.Forms.TextBox
    Friend WithEvents txt_bank_bic As System.Windows.Forms.TextBox
    Friend WithEvents txt_bank_bank As System.Windows.Forms.TextBox
    Friend WithEvents lbl_legal_nb As System.Windows.Forms.Label
    Friend WithEvents pct_legal_right As System.Windows.Forms.PictureBox
    Friend WithEvents pct_legal_left As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_legal As System.Windows.Forms.Panel
    Friend WithEvents lbl_legal_note As System.Windows.Forms.Label
    Friend WithEvents lbl_urssaf As System.Windows.Forms.Label
    Friend WithEvents lbl_vat As System.Windows.Forms.Label
    Friend WithEvents lbl_siret As System.Windows.Forms.Label
    Friend WithEvents txt_urssaf As System.Windows.Forms.TextBox
    Friend WithEvents txt_vat As System.Windows.Forms.TextBox
    Friend WithEvents txt_legal_note As System.Windows.Forms.TextBox
    Friend WithEvents txt_siret As System.Windows.Forms.TextBox
    Friend WithEvents pct_bank_left As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_cbx_direct As System.Windows.Forms.Label
    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Friend WithEvents h_lbl_direct As System.Windows.Forms.Label
    Friend WithEvents dgv_contacts_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mail_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mail_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mail_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mail_col_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mail_col_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_phone_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_phone_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_phone_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_phone_col_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_phone_col_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_fax_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_fax_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_fax_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_fax_col_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_fax_col_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mobil_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mobil_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mobil_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mobil_col_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mobil_col_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services As System.Windows.Forms.DataGridView
    Friend WithEvents h_lbl_id_bnk As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_leg As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_addr As System.Windows.Forms.Label
    Friend WithEvents rpv As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dgv_services_col_1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents dgv_services_col_2 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents dgv_services_col_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents dgv_services_col_10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents dgv_services_col_11 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents dgv_services_col_12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_id_slng As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_id_tlng As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_cons As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_sim As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_judge As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
