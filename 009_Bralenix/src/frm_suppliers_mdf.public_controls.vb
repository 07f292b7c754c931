' Declares the form's controls as public WithEvents fields, so event handlers elsewhere in this
' partial class can attach with Handles clauses; it holds two text boxes, four labels and seven
' DataGridViews.
Imports System.Data.SqlClient


Partial Public Class frm_suppliers_mdf
    Inherits Bralenix.frm_01_mod

    ''' <summary>
    ''' Being Public, these fields can be read or reassigned by code outside the form as well as by
    ''' its own members.
    ''' </summary>
    Public WithEvents txt_link_web As System.Windows.Forms.TextBox
    Public WithEvents txt_rdate As System.Windows.Forms.TextBox
    Public WithEvents dgv_addr As System.Windows.Forms.DataGridView
    Public WithEvents dgv_contacts As System.Windows.Forms.DataGridView
    Public WithEvents dgv_bnk As System.Windows.Forms.DataGridView
    Public WithEvents dgv_leg As System.Windows.Forms.DataGridView
    Public WithEvents dgv_services As System.Windows.Forms.DataGridView
    Public WithEvents lbl_mail As System.Windows.Forms.Label
    Public WithEvents dgv_mail As System.Windows.Forms.DataGridView
    Public WithEvents lbl_fax As System.Windows.Forms.Label
    Public WithEvents lbl_mobil As System.Windows.Forms.Label
    Public WithEvents dgv_fax As System.Windows.Forms.DataGridView
    Public WithEvents lbl_phone As System.Windows.Forms.Label
End Class
