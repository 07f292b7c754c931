' Declares the designer-side partial of an order editing form built on frm_01_mod. It keeps two
' order-related strings, and its constructor calls InitializeComponent. Dispose releases the
' components container before the base form's cleanup. The declared controls are a panel, several
' h_-prefixed labels, two check boxes, two delete buttons and two families of grid columns. The
' col_cst_ family has supplier columns, and the col_ family has invoice and estimate id columns
' instead.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_orders_mdf
    Inherits Bralenix.frm_01_mod

    'private
    Private str_id_ord As String = ""
    ''' <summary>
    ''' Both fields start as empty strings rather than Nothing, so comparisons or concatenation on
    ''' them work before any value is assigned.
    ''' </summary>
    Private str_ord_nb As String = ""

    ''' <summary>
    ''' WithEvents fields stay Nothing until InitializeComponent runs, so any setup placed after
    ''' this call can rely on the controls existing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing is false when cleanup comes from the finalizer, and the container must not be
        ' touched then. The null check covers a form built without any container-held components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs on both paths, so the inherited form's own cleanup is never
        ' skipped.
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events with Handles clauses. Replacing a
    ''' control instance moves those bindings to the new one.
    ''' </summary>
    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_addr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_cont As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_cust As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_inv As System.Windows.Forms.Label
    Friend WithEvents h_lbl_ord_faddr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_faddr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_ord_curr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_ord_year As System.Windows.Forms.Label
    Friend WithEvents h_id_faddr As System.Windows.Forms.Label
    Friend WithEvents h_id_addr As System.Windows.Forms.Label
    Friend WithEvents chk_contacts As System.Windows.Forms.CheckBox
    Friend WithEvents chk_faddr As System.Windows.Forms.CheckBox
    Friend WithEvents bt_dlt As System.Windows.Forms.Button
    Friend WithEvents bt_dlt_cst As System.Windows.Forms.Button
    Friend WithEvents h_lbl_flt As System.Windows.Forms.Label
    ''' <summary>
    ''' Each combo column such as col_cst_supp_lst is paired with a text column holding the matching
    ''' id, here col_cst_id_supp.
    ''' </summary>
    Friend WithEvents col_cst_sel As System.Windows.Forms.DataGridViewCheckBoxColumn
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
    ''' <summary>
    ''' This set mirrors the col_cst_ columns without the supplier pair, adding col_id_inv and
    ''' col_id_est.
    ''' </summary>
    Friend WithEvents col_sel As System.Windows.Forms.DataGridViewCheckBoxColumn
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
