' Windows Forms designer half of an order-entry form built on frm_01_mod: it declares the
' WithEvents controls, namely a panel, labels, two check boxes and two sets of grid columns, along
' with two private string fields. The constructor builds the form through InitializeComponent, and
' Dispose frees the components container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_orders_add
    Inherits Bralenix.frm_01_mod

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are Friend WithEvents fields, Handles clauses anywhere in the partial class
    ''' can bind to them, and assigning a new control to a field moves those handlers to the new
    ''' instance.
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
    ''' <summary>
    ''' Two column sets are declared: the cst-prefixed set has a supp combo list that the other set
    ''' lacks, while the other set adds inv and est id columns instead.
    ''' </summary>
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

    ''' <summary>
    ''' Both fields start as "" instead of Nothing, so code that reads them before they are assigned
    ''' gets a zero-length string.
    ''' </summary>
    Private str_ord_nb As String = ""
    Private str_id_ord As String = ""


    ''' <summary>
    ''' The WithEvents fields stay Nothing until they are assigned, so any constructor code that
    ''' uses the controls must come after InitializeComponent.
    ''' </summary>
    Public Sub New()

        ' Cet appel est requis par le concepteur Windows Form.
        InitializeComponent()

    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing, and disposing is False on the finalizer path, where managed
        ' objects must not be touched; the check covers both cases.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs on both paths so the base form still releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
