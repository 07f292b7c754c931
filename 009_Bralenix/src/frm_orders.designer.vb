<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_orders
    Inherits frm_01_frm

    Private mnitem As New ToolStripMenuItem

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lbl_faddr As System.Windows.Forms.Label
    Friend WithEvents lbl_addr As System.Windows.Forms.Label
    Friend WithEvents lbl_client As System.Windows.Forms.Label
    Friend WithEvents pnl_addr As System.Windows.Forms.Panel
    Friend WithEvents txt_country As System.Windows.Forms.TextBox
    Friend WithEvents txt_city As System.Windows.Forms.TextBox
    Friend WithEvents txt_pcode As System.Windows.Forms.TextBox
    Friend WithEvents txt_addr_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_addr_1 As System.Windows.Forms.TextBox
    Friend WithEvents pnl_faddr As System.Windows.Forms.Panel
    Friend WithEvents txt_fpcode As System.Windows.Forms.TextBox
    Friend WithEvents txt_fcountry As System.Windows.Forms.TextBox
    Friend WithEvents txt_faddr_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_fcity As System.Windows.Forms.TextBox
    Friend WithEvents txt_faddr_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_client As System.Windows.Forms.TextBox
    Friend WithEvents lbl_date As System.Windows.Forms.Label
    Friend WithEvents lbl_project As System.Windows.Forms.Label
    Friend WithEvents lbl_refcust As System.Windows.Forms.Label
    Friend WithEvents lbl_object As System.Windows.Forms.Label
    Friend WithEvents lbl_due_date As System.Windows.Forms.Label
    Friend WithEvents lbl_done_date As System.Windows.Forms.Label
    Friend WithEvents lbl_id As System.Windows.Forms.Label
    Friend WithEvents txt_date As System.Windows.Forms.TextBox
    Friend WithEvents txt_project As System.Windows.Forms.TextBox
    Friend WithEvents txt_refcust As System.Windows.Forms.TextBox
    Friend WithEvents txt_object As System.Windows.Forms.TextBox
    Friend WithEvents txt_due_date As System.Windows.Forms.TextBox
    Friend WithEvents txt_done_date As System.Windows.Forms.TextBox
    Friend WithEvents lbl_totalht As System.Windows.Forms.Label
    Friend WithEvents lbl_costs As System.Windows.Forms.Label
    Friend WithEvents lbl_margin As System.Windows.Forms.Label
    Friend WithEvents lbl_invoice_nb As System.Windows.Forms.Label
    Friend WithEvents txt_totalht As System.Windows.Forms.TextBox
    Friend WithEvents txt_costs As System.Windows.Forms.TextBox
    Friend WithEvents txt_margin As System.Windows.Forms.TextBox
    Friend WithEvents txt_invoice_nb As System.Windows.Forms.TextBox
    Friend WithEvents bt_info As System.Windows.Forms.Button
    Friend WithEvents dgv_contacts_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lbl_contacts As System.Windows.Forms.Label
    Friend WithEvents txt_note As System.Windows.Forms.TextBox
    Friend WithEvents lbl_note As System.Windows.Forms.Label
    Friend WithEvents lbl_order_main As System.Windows.Forms.Label
    Friend WithEvents lbl_costs_main As System.Windows.Forms.Label
    Friend WithEvents lbl_detail_total As System.Windows.Forms.Label
    Friend WithEvents lbl_detail_costs_total As System.Windows.Forms.Label
    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_lbl_id_addr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_cont As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_cust As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_inv As System.Windows.Forms.Label
    Friend WithEvents h_lbl_ord_faddr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_faddr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_ord_year As System.Windows.Forms.Label
    Friend WithEvents h_lbl_ord_curr As System.Windows.Forms.Label
    Friend WithEvents h_bt_cntm As System.Windows.Forms.Button
    Friend WithEvents h_lbl_cntm As System.Windows.Forms.Label
    Friend WithEvents bt_prch As System.Windows.Forms.Button
    Friend WithEvents h_lbl_id_est As System.Windows.Forms.Label
    Friend WithEvents rpv As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents col_cst_supp_lst As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_cst_cat_lst As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_cst_lng_s_lst As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_cst_lng_t_lst As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_cst_rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_cst_qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_cst_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_cst_id_dtl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_cst_id_ord As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_cst_id_prch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_cst_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_cst_id_cat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_cst_id_lng_s As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_cst_id_lng_t As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_cat_lst As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_lng_s_lst As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_lng_t_lst As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_dtl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_ord As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_inv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_est As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_cat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_lng_s As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_lng_t As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
