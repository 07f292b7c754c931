' Designer-generated partial form deriving from frm_01_mod: the constructor runs the base setup,
' then InitializeComponent builds the controls, and Dispose releases the designer's component
' container before the base disposal. It declares grid columns with WithEvents and one private
' string field.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_customers_mdf
    Inherits Bralenix.frm_01_mod

    Public Sub New()
        MyBase.New()
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose (disposing True), not from a
        ' finalizer, and only if a container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs in both branches, after the container is freed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive these columns' events.
    ''' </summary>
    Friend WithEvents bnk_note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bnk_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bnk_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bnk_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This is the only checkbox column; every other declared column holds text.
    ''' </summary>
    Friend WithEvents col_leg_sel As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents leg_corpnb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents leg_vatnb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents leg_regnb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents leg_note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents leg_id_leg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents leg_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents leg_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "Atributs"

    ''' <summary>
    ''' Starts as an empty string rather than Nothing.
    ''' </summary>
    Private str_id_cust As String = ""
#End Region

End Class
