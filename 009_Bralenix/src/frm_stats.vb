' Designer-generated part of a statistics form that inherits Bralenix.frm_01_frm. It declares the
' form's grid columns, three charts, one extra grid, and a few private year-string and Decimal
' fields. The constructor runs InitializeComponent, and Dispose releases the designer's component
' container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_stats
    Inherits Bralenix.frm_01_frm

    ''' <summary>
    ''' InitializeComponent has to run first, because the WithEvents controls declared below stay
    ''' Nothing until the designer code assigns them.
    ''' </summary>
    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().

    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container exists only if the designer created one. When disposing is False, the call
        ' comes from finalization, so managed components are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's Dispose runs on both paths, so its own cleanup is never skipped.
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The text-box columns come in sets that share the name parts nb, total, costs, margin and
    ''' prct. Each set is keyed by m, m_1, q, q_1 or glb, and most sets also start with one leading
    ''' column (m, q, q_1 or y).
    ''' </summary>
    Friend WithEvents dgv_ord_m_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_m_costs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_m_margin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_m_prct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_m_1_m As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_m_1_nb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_m_1_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_m_1_costs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_m_1_margin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_m_1_prct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_q_q As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_q_nb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_q_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_q_costs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_q_margin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_q_prct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_q_1_q As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_q_1_nb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_q_1_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_q_1_costs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_q_1_margin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_q_1_prct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_glb_y As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_glb_nb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_glb_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_glb_costs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_glb_margin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_glb_prct As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The three charts are separate controls, each named for one grouping, as the grid columns
    ''' are.
    ''' </summary>
    Friend WithEvents chart_year As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents chart_m As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents chart_glb As System.Windows.Forms.DataVisualization.Charting.Chart
    ''' <summary>
    ''' This standalone grid has its own six columns, following the same pattern with an _h suffix.
    ''' </summary>
    Friend WithEvents dgv_ord_adv_h As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_ord_adv_m_h As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_adv_nb_h As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_adv_total_h As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_adv_costs_h As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_adv_margin_h As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ord_adv_prct_h As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Class-level state can be shared by the rest of the partial class. The two year strings start
    ''' empty rather than Nothing, and every Decimal starts at zero until code assigns it.
    ''' </summary>
    Private str_year As String = "", str_year_1 As String = "", dc_nb As Decimal, dc_total As Decimal, dc_cost As Decimal
    Private dc_mrg As Decimal, dc_prct As Decimal
End Class
