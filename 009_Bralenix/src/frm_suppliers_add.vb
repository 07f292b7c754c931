' Declares a form that inherits Bralenix.frm_01_mod, with five groups of grid columns (mail,
' phone, mobil, fax and services) and a string field str_id_supp that starts empty. The
' constructor runs InitializeComponent. Dispose releases the components container before calling
' the base class.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_suppliers_add
    Inherits Bralenix.frm_01_mod

    ''' <summary>
    ''' Construction does only the InitializeComponent call, and the WithEvents column fields below
    ''' hold Nothing until something assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose, when disposing is True. During
        ' finalization disposing is False and the managed container is left alone, and the Nothing
        ' check covers a form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs on both paths, after this class's own cleanup.
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The mail, phone, mobil and fax groups each have the same five text columns: two value
    ''' columns, then id, id_cust and id_supp. WithEvents lets handlers attach to these columns
    ''' through Handles clauses.
    ''' </summary>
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
    ''' <summary>
    ''' The services group mixes column types: 1 and 2 are combo boxes, 9 to 11 are check boxes, and
    ''' the rest are text, followed by the id, id_supp, id_slng and id_tlng columns.
    ''' </summary>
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

    ''' <summary>
    ''' Starting as an empty string rather than Nothing means string operations on it before
    ''' assignment do not hit a null reference.
    ''' </summary>
    Dim str_id_supp As String = ""

End Class
