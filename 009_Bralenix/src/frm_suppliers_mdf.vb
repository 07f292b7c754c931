' Partial Windows Forms class, derived from frm_01_mod, that declares its child controls, a
' supplier id string and the cleanup of its component container. The constructor builds the
' controls through InitializeComponent. Dispose releases designer-owned components before handing
' control to the base form. Every control field is declared WithEvents, so event handlers
' elsewhere in the class can bind to it with Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_suppliers_mdf
    Inherits frm_01_mod

    ''' <summary>
    ''' Starts as an empty string, not Nothing, so any read before it is assigned returns a
    ''' zero-length string instead of raising a null reference.
    ''' </summary>
    Private str_id_supp As String = ""

    ''' <summary>
    ''' InitializeComponent must run first: until it does, every WithEvents control field below is
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only on an explicit Dispose (disposing True). The
        ' IsNot Nothing test prevents a null reference when no container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True, so the base form still releases its
        ' own resources during finalization.
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a new control to one of these fields detaches Handles-bound
    ''' handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents lbl_bank As System.Windows.Forms.Label
    Friend WithEvents lbl_legal As System.Windows.Forms.Label
    Friend WithEvents lbl_note As System.Windows.Forms.Label
    Friend WithEvents lbl_contacts As System.Windows.Forms.Label
    Friend WithEvents lbl_link_web As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_web As System.Windows.Forms.Label
    Friend WithEvents lbl_addr As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_status As System.Windows.Forms.Label
    Friend WithEvents lbl_status As System.Windows.Forms.Label
    Friend WithEvents lbl_rdate As System.Windows.Forms.Label
    Friend WithEvents cbx_direct As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_id As System.Windows.Forms.Label
    Friend WithEvents txt_note As System.Windows.Forms.TextBox
    Friend WithEvents lbl_services As System.Windows.Forms.Label
    Friend WithEvents lbl_cbx_direct As System.Windows.Forms.Label
    Friend WithEvents bt_validate As System.Windows.Forms.Button
    Friend WithEvents bt_cancel As System.Windows.Forms.Button
    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Friend WithEvents txt_status As System.Windows.Forms.TextBox
    Friend WithEvents h_lbl_cat As System.Windows.Forms.Label
    Friend WithEvents bt_dlt_bnk As System.Windows.Forms.Button
    Friend WithEvents bt_dlt_leg As System.Windows.Forms.Button
    Friend WithEvents bt_dlt_cont As System.Windows.Forms.Button
    Friend WithEvents bt_dlt_srv As System.Windows.Forms.Button
    Friend WithEvents bt_dlt_addr As System.Windows.Forms.Button
    Friend WithEvents bt_dlt_mail As System.Windows.Forms.Button
    Friend WithEvents bt_dlt_fax As System.Windows.Forms.Button
    Friend WithEvents bt_dlt_mobil As System.Windows.Forms.Button
    Friend WithEvents bt_dlt_phone As System.Windows.Forms.Button
    ''' <summary>
    ''' The services grid mixes text and checkbox column types. Columns 9 to 11 display their cell
    ''' values as checkboxes.
    ''' </summary>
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

End Class
