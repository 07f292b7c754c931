<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_customers
    Inherits Bralenix.frm_01_frm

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

    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Friend WithEvents h_lbl_logo As System.Windows.Forms.Label
    Friend WithEvents h_lbl_direct As System.Windows.Forms.Label
    Friend WithEvents h_lbl_reg As System.Windows.Forms.Label
    Friend WithEvents dgv_phone_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_phone_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_phone_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_phone_col_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_phone_col_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mobil_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mobil_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mobil_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mobil_col_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mobil_col_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_fax_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_fax_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_fax_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_fax_col_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_fax_col_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mail_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mail_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mail_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mail_col_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mail_col_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents h_lbl_id_bnk As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_leg As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_addr As System.Windows.Forms.Label
    Friend WithEvents rpv As Microsoft.Reporting.WinForms.ReportViewer
End Class
