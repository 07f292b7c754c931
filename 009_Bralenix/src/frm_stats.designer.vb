Partial Class frm_stats
    Inherits Bralenix.frm_01_frm

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_stats))
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series_sum1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series_costs1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series_margin1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series_sum As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series_costs As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series_margin As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.dgv_ord_m = New System.Windows.Forms.DataGridView()
        Me.dgv_ord_m_m = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_m_nb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_m_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_m_costs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_m_margin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_m_prct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_ord_month = New System.Windows.Forms.Label()
        Me.lbl_ord_adv = New System.Windows.Forms.Label()
        Me.lbl_ord_q = New System.Windows.Forms.Label()
        Me.lbl_ord_year = New System.Windows.Forms.Label()
        Me.lbl_ord_glb = New System.Windows.Forms.Label()
        Me.dgv_ord_adv = New System.Windows.Forms.DataGridView()
        Me.dgv_ord_adv_m = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_adv_nb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_adv_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_adv_costs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_adv_margin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_adv_prct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_q = New System.Windows.Forms.DataGridView()
        Me.dgv_ord_q_q = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_q_nb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_q_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_q_costs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_q_margin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_q_prct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_glb = New System.Windows.Forms.DataGridView()
        Me.dgv_ord_glb_y = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_glb_nb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_glb_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_glb_costs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_glb_margin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_glb_prct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_ord_year_1 = New System.Windows.Forms.Label()
        Me.dgv_ord_q_1 = New System.Windows.Forms.DataGridView()
        Me.dgv_ord_q_1_q = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_q_1_nb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_q_1_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_q_1_costs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_q_1_margin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_q_1_prct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_adv_1 = New System.Windows.Forms.DataGridView()
        Me.dgv_ord_adv_1_m = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_adv_1_nb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_adv_1_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_adv_1_costs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_adv_1_margin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_adv_1_prct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_m_1 = New System.Windows.Forms.DataGridView()
        Me.dgv_ord_m_1_m = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_m_1_nb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_m_1_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_m_1_costs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_m_1_margin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_m_1_prct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_ord_1_q = New System.Windows.Forms.Label()
        Me.lbl_ord_1_adv = New System.Windows.Forms.Label()
        Me.lbl_ord_1_m = New System.Windows.Forms.Label()
        Me.lbl_cust_glb = New System.Windows.Forms.Label()
        Me.lbl_cust_1 = New System.Windows.Forms.Label()
        Me.dgv_cust = New System.Windows.Forms.DataGridView()
        Me.dgv_cust_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cust_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cust_costs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cust_margin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cust_prct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cust_1 = New System.Windows.Forms.DataGridView()
        Me.dgv_cust_name_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cust_total_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cust_costs_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cust_margin_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cust_prct_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cust_glb = New System.Windows.Forms.DataGridView()
        Me.dgv_cust_name_glb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cust_total_glb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cust_costs_glb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cust_margin_glb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cust_prct_glb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gbx_cust = New System.Windows.Forms.GroupBox()
        Me.rb_cust_2 = New System.Windows.Forms.RadioButton()
        Me.rb_cust_1 = New System.Windows.Forms.RadioButton()
        Me.dgv_lng = New System.Windows.Forms.DataGridView()
        Me.dgv_lng_lng = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_lng_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_lng_glb = New System.Windows.Forms.Label()
        Me.lbl_lng = New System.Windows.Forms.Label()
        Me.lbl_lng_1 = New System.Windows.Forms.Label()
        Me.gbx_lng = New System.Windows.Forms.GroupBox()
        Me.rb_lng_t = New System.Windows.Forms.RadioButton()
        Me.rb_lng_s = New System.Windows.Forms.RadioButton()
        Me.dgv_lng_1 = New System.Windows.Forms.DataGridView()
        Me.dgv_lng_lng_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_lng_total_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_lng_glb = New System.Windows.Forms.DataGridView()
        Me.dgv_lng_lng_glb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_lng_total_glb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_cust = New System.Windows.Forms.Label()
        Me.dgv_cat = New System.Windows.Forms.DataGridView()
        Me.dgv_cat_cat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cat_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_cat_glb = New System.Windows.Forms.Label()
        Me.lbl_cat = New System.Windows.Forms.Label()
        Me.lbl_cat_1 = New System.Windows.Forms.Label()
        Me.dgv_cat_1 = New System.Windows.Forms.DataGridView()
        Me.dgv_cat_cat_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cat_total_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cat_glb = New System.Windows.Forms.DataGridView()
        Me.dgv_cat_cat_glb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_cat_total_glb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_lng_cmb = New System.Windows.Forms.DataGridView()
        Me.dgv_lng_cmb_lng_s = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_lng_cmb_lng_t = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_lng_cmb_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_lng_cmb_glb = New System.Windows.Forms.Label()
        Me.lbl_lng_cmb = New System.Windows.Forms.Label()
        Me.lbl_lng_cmb_1 = New System.Windows.Forms.Label()
        Me.dgv_lng_cmb_1 = New System.Windows.Forms.DataGridView()
        Me.dgv_lng_cmb_1_lng_s = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_lng_cmb_1_lng_t = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_lng_cmb_1_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_lng_cmb_glb = New System.Windows.Forms.DataGridView()
        Me.dgv_lng_cmb_glb_lng_s = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_lng_cmb_glb_lng_t = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_lng_cmb_glb_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rpv = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.chart_year = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.chart_m = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.chart_glb = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.dgv_ord_adv_h = New System.Windows.Forms.DataGridView()
        Me.dgv_ord_adv_m_h = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_adv_nb_h = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_adv_total_h = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_adv_costs_h = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_adv_margin_h = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_ord_adv_prct_h = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnl_a.SuspendLayout()
        Me.pnl_b.SuspendLayout()
        CType(Me.pct_quit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_c.SuspendLayout()
        CType(Me.pct_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_right, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbp_01.SuspendLayout()
        Me.tbc_1.SuspendLayout()
        CType(Me.dgv_ord_m, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_ord_adv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_ord_q, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_ord_glb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_ord_q_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_ord_adv_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_ord_m_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_cust, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_cust_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_cust_glb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_cust.SuspendLayout()
        CType(Me.dgv_lng, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_lng.SuspendLayout()
        CType(Me.dgv_lng_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_lng_glb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_cat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_cat_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_cat_glb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_lng_cmb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_lng_cmb_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_lng_cmb_glb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chart_year, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chart_m, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chart_glb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_ord_adv_h, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_1
        '
        Me.txt_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_1.Location = New System.Drawing.Point(35, 40)
        Me.txt_1.Size = New System.Drawing.Size(280, 13)
        '
        'pnl_a
        '
        Me.pnl_a.Location = New System.Drawing.Point(0, 0)
        Me.pnl_a.Size = New System.Drawing.Size(0, 0)
        '
        'pnl_b
        '
        Me.pnl_b.Location = New System.Drawing.Point(0, -50)
        Me.pnl_b.Size = New System.Drawing.Size(0, 0)
        '
        'lbl_title
        '
        Me.lbl_title.Location = New System.Drawing.Point(0, 20)
        Me.lbl_title.Size = New System.Drawing.Size(0, 25)
        '
        'lbl_type
        '
        Me.lbl_type.Location = New System.Drawing.Point(0, 7)
        '
        'bt_cmd_1
        '
        Me.bt_cmd_1.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_cmd_1.FlatAppearance.BorderSize = 0
        Me.bt_cmd_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkBlue
        Me.bt_cmd_1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.bt_cmd_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_cmd_1.Location = New System.Drawing.Point(0, 5)
        Me.bt_cmd_1.Size = New System.Drawing.Size(95, 25)
        Me.bt_cmd_1.Text = ""
        Me.bt_cmd_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'bt_cmd_4
        '
        Me.bt_cmd_4.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_cmd_4.FlatAppearance.BorderSize = 0
        Me.bt_cmd_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkBlue
        Me.bt_cmd_4.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.bt_cmd_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_cmd_4.Location = New System.Drawing.Point(267, 5)
        Me.bt_cmd_4.Size = New System.Drawing.Size(95, 25)
        Me.bt_cmd_4.Text = ""
        Me.bt_cmd_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'bt_cmd_7
        '
        Me.bt_cmd_7.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_cmd_7.FlatAppearance.BorderSize = 0
        Me.bt_cmd_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkBlue
        Me.bt_cmd_7.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.bt_cmd_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_cmd_7.Location = New System.Drawing.Point(534, 5)
        Me.bt_cmd_7.Size = New System.Drawing.Size(95, 25)
        Me.bt_cmd_7.Text = ""
        Me.bt_cmd_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'bt_cmd_3
        '
        Me.bt_cmd_3.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_cmd_3.FlatAppearance.BorderSize = 0
        Me.bt_cmd_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkBlue
        Me.bt_cmd_3.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.bt_cmd_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_cmd_3.Location = New System.Drawing.Point(178, 5)
        Me.bt_cmd_3.Size = New System.Drawing.Size(95, 25)
        Me.bt_cmd_3.Text = ""
        Me.bt_cmd_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'bt_cmd_6
        '
        Me.bt_cmd_6.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_cmd_6.FlatAppearance.BorderSize = 0
        Me.bt_cmd_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkBlue
        Me.bt_cmd_6.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.bt_cmd_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_cmd_6.Location = New System.Drawing.Point(445, 5)
        Me.bt_cmd_6.Size = New System.Drawing.Size(95, 25)
        Me.bt_cmd_6.Text = ""
        Me.bt_cmd_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'bt_cmd_2
        '
        Me.bt_cmd_2.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_cmd_2.FlatAppearance.BorderSize = 0
        Me.bt_cmd_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkBlue
        Me.bt_cmd_2.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.bt_cmd_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_cmd_2.Location = New System.Drawing.Point(89, 5)
        Me.bt_cmd_2.Size = New System.Drawing.Size(95, 25)
        Me.bt_cmd_2.Text = ""
        Me.bt_cmd_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'bt_cmd_5
        '
        Me.bt_cmd_5.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_cmd_5.FlatAppearance.BorderSize = 0
        Me.bt_cmd_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkBlue
        Me.bt_cmd_5.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.bt_cmd_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_cmd_5.Location = New System.Drawing.Point(356, 5)
        Me.bt_cmd_5.Size = New System.Drawing.Size(95, 25)
        Me.bt_cmd_5.Text = ""
        Me.bt_cmd_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pct_quit
        '
        Me.pct_quit.Location = New System.Drawing.Point(688, 5)
        Me.pct_quit.Size = New System.Drawing.Size(25, 25)
        '
        'bt_cmd_8
        '
        Me.bt_cmd_8.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_cmd_8.FlatAppearance.BorderSize = 0
        Me.bt_cmd_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkBlue
        Me.bt_cmd_8.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.bt_cmd_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_cmd_8.Location = New System.Drawing.Point(605, 5)
        Me.bt_cmd_8.Size = New System.Drawing.Size(95, 25)
        Me.bt_cmd_8.Text = ""
        Me.bt_cmd_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lst_year
        '
        Me.lst_year.Location = New System.Drawing.Point(0, 48)
        Me.lst_year.Size = New System.Drawing.Size(60, 21)
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.Location = New System.Drawing.Point(0, 48)
        Me.lbl_subtitle.Size = New System.Drawing.Size(0, 21)
        '
        'bt_option
        '
        Me.bt_option.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_option.FlatAppearance.BorderSize = 0
        Me.bt_option.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_option.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_option.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_option.Location = New System.Drawing.Point(0, 36)
        Me.bt_option.Size = New System.Drawing.Size(95, 25)
        Me.bt_option.Text = ""
        '
        'bt_print
        '
        Me.bt_print.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_print.FlatAppearance.BorderSize = 0
        Me.bt_print.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_print.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_print.Location = New System.Drawing.Point(0, 150)
        Me.bt_print.Size = New System.Drawing.Size(95, 25)
        Me.bt_print.Text = ""
        '
        'bt_view
        '
        Me.bt_view.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_view.FlatAppearance.BorderSize = 0
        Me.bt_view.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_view.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_view.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_view.Location = New System.Drawing.Point(0, 186)
        Me.bt_view.Size = New System.Drawing.Size(95, 25)
        Me.bt_view.Text = ""
        '
        'bt_add
        '
        Me.bt_add.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_add.FlatAppearance.BorderSize = 0
        Me.bt_add.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_add.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_add.Location = New System.Drawing.Point(0, 278)
        Me.bt_add.Size = New System.Drawing.Size(95, 25)
        Me.bt_add.Text = ""
        '
        'bt_modify
        '
        Me.bt_modify.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_modify.FlatAppearance.BorderSize = 0
        Me.bt_modify.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_modify.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_modify.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_modify.Location = New System.Drawing.Point(0, 314)
        Me.bt_modify.Size = New System.Drawing.Size(95, 25)
        Me.bt_modify.Text = ""
        '
        'bt_delete
        '
        Me.bt_delete.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_delete.FlatAppearance.BorderSize = 0
        Me.bt_delete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_delete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_delete.Location = New System.Drawing.Point(0, 350)
        Me.bt_delete.Size = New System.Drawing.Size(95, 25)
        Me.bt_delete.Text = ""
        '
        'pnl_c
        '
        Me.pnl_c.Location = New System.Drawing.Point(700, 130)
        Me.pnl_c.MinimumSize = New System.Drawing.Size(0, 375)
        Me.pnl_c.Size = New System.Drawing.Size(0, 375)
        '
        'lbl_counter
        '
        Me.lbl_counter.Location = New System.Drawing.Point(16, 105)
        Me.lbl_counter.Size = New System.Drawing.Size(40, 16)
        '
        'pct_left
        '
        Me.pct_left.Location = New System.Drawing.Point(0, 105)
        '
        'pct_right
        '
        Me.pct_right.Location = New System.Drawing.Point(56, 105)
        '
        'tbp_10
        '
        Me.tbp_10.Location = New System.Drawing.Point(4, 29)
        Me.tbp_10.Size = New System.Drawing.Size(692, 367)
        '
        'tbp_09
        '
        Me.tbp_09.Location = New System.Drawing.Point(4, 29)
        Me.tbp_09.Size = New System.Drawing.Size(692, 367)
        '
        'tbp_08
        '
        Me.tbp_08.Location = New System.Drawing.Point(4, 29)
        Me.tbp_08.Size = New System.Drawing.Size(692, 367)
        '
        'tbp_07
        '
        Me.tbp_07.Location = New System.Drawing.Point(4, 29)
        Me.tbp_07.Size = New System.Drawing.Size(692, 367)
        '
        'tbp_06
        '
        Me.tbp_06.Location = New System.Drawing.Point(4, 29)
        Me.tbp_06.Size = New System.Drawing.Size(692, 367)
        '
        'tbp_05
        '
        Me.tbp_05.Location = New System.Drawing.Point(4, 29)
        Me.tbp_05.Size = New System.Drawing.Size(692, 367)
        '
        'tbp_04
        '
        Me.tbp_04.Location = New System.Drawing.Point(4, 29)
        Me.tbp_04.Size = New System.Drawing.Size(692, 367)
        '
        'tbp_03
        '
        Me.tbp_03.Location = New System.Drawing.Point(4, 29)
        Me.tbp_03.Size = New System.Drawing.Size(692, 367)
        '
        'tbp_02
        '
        Me.tbp_02.Location = New System.Drawing.Point(4, 29)
        Me.tbp_02.Size = New System.Drawing.Size(692, 367)
        '
        'tbp_01
        '
        Me.tbp_01.Controls.Add(Me.dgv_ord_adv_h)
        Me.tbp_01.Controls.Add(Me.chart_glb)
        Me.tbp_01.Controls.Add(Me.chart_m)
        Me.tbp_01.Location = New System.Drawing.Point(4, 29)
        Me.tbp_01.Size = New System.Drawing.Size(692, 367)
        Me.tbp_01.Controls.SetChildIndex(Me.txt_1, 0)
        Me.tbp_01.Controls.SetChildIndex(Me.chart_m, 0)
        Me.tbp_01.Controls.SetChildIndex(Me.chart_glb, 0)
        Me.tbp_01.Controls.SetChildIndex(Me.dgv_ord_adv_h, 0)
        '
        'tbc_1
        '
        Me.tbc_1.ItemSize = New System.Drawing.Size(0, 25)
        Me.tbc_1.Location = New System.Drawing.Point(0, 105)
        Me.tbc_1.MinimumSize = New System.Drawing.Size(700, 400)
        Me.tbc_1.Size = New System.Drawing.Size(700, 400)
        Me.tbc_1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        '
        'lst_listing
        '
        Me.lst_listing.ItemHeight = 16
        Me.lst_listing.Location = New System.Drawing.Point(0, 130)
        Me.lst_listing.MinimumSize = New System.Drawing.Size(0, 375)
        Me.lst_listing.Size = New System.Drawing.Size(0, 368)
        '
        'bt_liste
        '
        Me.bt_liste.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_liste.FlatAppearance.BorderSize = 0
        Me.bt_liste.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_liste.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_liste.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_liste.Location = New System.Drawing.Point(0, 0)
        Me.bt_liste.Size = New System.Drawing.Size(95, 25)
        Me.bt_liste.Text = ""
        '
        'dgv_ord_m
        '
        Me.dgv_ord_m.AllowUserToAddRows = False
        Me.dgv_ord_m.AllowUserToDeleteRows = False
        Me.dgv_ord_m.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_ord_m.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_ord_m.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_ord_m.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_ord_m_m, Me.dgv_ord_m_nb, Me.dgv_ord_m_total, Me.dgv_ord_m_costs, Me.dgv_ord_m_margin, Me.dgv_ord_m_prct})
        Me.dgv_ord_m.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_ord_m.Location = New System.Drawing.Point(76, 33)
        Me.dgv_ord_m.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_ord_m.Name = "dgv_ord_m"
        Me.dgv_ord_m.ReadOnly = True
        Me.dgv_ord_m.RowHeadersVisible = False
        Me.dgv_ord_m.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_ord_m.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_ord_m.Size = New System.Drawing.Size(84, 25)
        Me.dgv_ord_m.TabIndex = 9
        '
        'dgv_ord_m_m
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_ord_m_m.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_ord_m_m.HeaderText = "dgv_ord_m_m"
        Me.dgv_ord_m_m.Name = "dgv_ord_m_m"
        Me.dgv_ord_m_m.ReadOnly = True
        '
        'dgv_ord_m_nb
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_ord_m_nb.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_ord_m_nb.HeaderText = "dgv_ord_m_nb"
        Me.dgv_ord_m_nb.Name = "dgv_ord_m_nb"
        Me.dgv_ord_m_nb.ReadOnly = True
        '
        'dgv_ord_m_total
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_m_total.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_ord_m_total.HeaderText = "dgv_ord_m_total"
        Me.dgv_ord_m_total.Name = "dgv_ord_m_total"
        Me.dgv_ord_m_total.ReadOnly = True
        '
        'dgv_ord_m_costs
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_m_costs.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgv_ord_m_costs.HeaderText = "dgv_ord_m_costs"
        Me.dgv_ord_m_costs.Name = "dgv_ord_m_costs"
        Me.dgv_ord_m_costs.ReadOnly = True
        '
        'dgv_ord_m_margin
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_m_margin.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgv_ord_m_margin.HeaderText = "dgv_ord_m_margin"
        Me.dgv_ord_m_margin.Name = "dgv_ord_m_margin"
        Me.dgv_ord_m_margin.ReadOnly = True
        '
        'dgv_ord_m_prct
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_ord_m_prct.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgv_ord_m_prct.HeaderText = "dgv_ord_m_prct"
        Me.dgv_ord_m_prct.Name = "dgv_ord_m_prct"
        Me.dgv_ord_m_prct.ReadOnly = True
        '
        'lbl_ord_month
        '
        Me.lbl_ord_month.Location = New System.Drawing.Point(6, 25)
        Me.lbl_ord_month.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ord_month.Name = "lbl_ord_month"
        Me.lbl_ord_month.Size = New System.Drawing.Size(52, 13)
        Me.lbl_ord_month.TabIndex = 10
        Me.lbl_ord_month.Text = "lbl_ord_month"
        '
        'lbl_ord_adv
        '
        Me.lbl_ord_adv.Location = New System.Drawing.Point(8, 6)
        Me.lbl_ord_adv.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ord_adv.Name = "lbl_ord_adv"
        Me.lbl_ord_adv.Size = New System.Drawing.Size(52, 13)
        Me.lbl_ord_adv.TabIndex = 11
        Me.lbl_ord_adv.Text = "lbl_ord_adv"
        '
        'lbl_ord_q
        '
        Me.lbl_ord_q.Location = New System.Drawing.Point(8, 45)
        Me.lbl_ord_q.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ord_q.Name = "lbl_ord_q"
        Me.lbl_ord_q.Size = New System.Drawing.Size(41, 13)
        Me.lbl_ord_q.TabIndex = 12
        Me.lbl_ord_q.Text = "lbl_ord_q"
        '
        'lbl_ord_year
        '
        Me.lbl_ord_year.Location = New System.Drawing.Point(6, 73)
        Me.lbl_ord_year.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ord_year.Name = "lbl_ord_year"
        Me.lbl_ord_year.Size = New System.Drawing.Size(29, 13)
        Me.lbl_ord_year.TabIndex = 13
        Me.lbl_ord_year.Text = "lbl_ord_year"
        Me.lbl_ord_year.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_ord_glb
        '
        Me.lbl_ord_glb.Location = New System.Drawing.Point(6, 58)
        Me.lbl_ord_glb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ord_glb.Name = "lbl_ord_glb"
        Me.lbl_ord_glb.Size = New System.Drawing.Size(64, 13)
        Me.lbl_ord_glb.TabIndex = 14
        Me.lbl_ord_glb.Text = "lbl_ord_glb"
        '
        'dgv_ord_adv
        '
        Me.dgv_ord_adv.AllowUserToAddRows = False
        Me.dgv_ord_adv.AllowUserToDeleteRows = False
        Me.dgv_ord_adv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_ord_adv.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_ord_adv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_ord_adv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_ord_adv_m, Me.dgv_ord_adv_nb, Me.dgv_ord_adv_total, Me.dgv_ord_adv_costs, Me.dgv_ord_adv_margin, Me.dgv_ord_adv_prct})
        Me.dgv_ord_adv.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_ord_adv.Location = New System.Drawing.Point(76, 6)
        Me.dgv_ord_adv.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_ord_adv.Name = "dgv_ord_adv"
        Me.dgv_ord_adv.ReadOnly = True
        Me.dgv_ord_adv.RowHeadersVisible = False
        Me.dgv_ord_adv.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_ord_adv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_ord_adv.Size = New System.Drawing.Size(84, 25)
        Me.dgv_ord_adv.TabIndex = 15
        '
        'dgv_ord_adv_m
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.NullValue = Nothing
        Me.dgv_ord_adv_m.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgv_ord_adv_m.HeaderText = "dgv_ord_adv_m"
        Me.dgv_ord_adv_m.Name = "dgv_ord_adv_m"
        Me.dgv_ord_adv_m.ReadOnly = True
        Me.dgv_ord_adv_m.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_ord_adv_nb
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_ord_adv_nb.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgv_ord_adv_nb.HeaderText = "dgv_ord_adv_nb"
        Me.dgv_ord_adv_nb.Name = "dgv_ord_adv_nb"
        Me.dgv_ord_adv_nb.ReadOnly = True
        Me.dgv_ord_adv_nb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_ord_adv_total
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_adv_total.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgv_ord_adv_total.HeaderText = "dgv_ord_adv_total"
        Me.dgv_ord_adv_total.Name = "dgv_ord_adv_total"
        Me.dgv_ord_adv_total.ReadOnly = True
        Me.dgv_ord_adv_total.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_ord_adv_costs
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_adv_costs.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgv_ord_adv_costs.HeaderText = "dgv_ord_adv_costs"
        Me.dgv_ord_adv_costs.Name = "dgv_ord_adv_costs"
        Me.dgv_ord_adv_costs.ReadOnly = True
        Me.dgv_ord_adv_costs.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_ord_adv_margin
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_adv_margin.DefaultCellStyle = DataGridViewCellStyle11
        Me.dgv_ord_adv_margin.HeaderText = "dgv_ord_adv_margin"
        Me.dgv_ord_adv_margin.Name = "dgv_ord_adv_margin"
        Me.dgv_ord_adv_margin.ReadOnly = True
        Me.dgv_ord_adv_margin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_ord_adv_prct
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_ord_adv_prct.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgv_ord_adv_prct.HeaderText = "dgv_ord_adv_prct"
        Me.dgv_ord_adv_prct.Name = "dgv_ord_adv_prct"
        Me.dgv_ord_adv_prct.ReadOnly = True
        Me.dgv_ord_adv_prct.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_ord_q
        '
        Me.dgv_ord_q.AllowUserToAddRows = False
        Me.dgv_ord_q.AllowUserToDeleteRows = False
        Me.dgv_ord_q.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_ord_q.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_ord_q.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_ord_q.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_ord_q_q, Me.dgv_ord_q_nb, Me.dgv_ord_q_total, Me.dgv_ord_q_costs, Me.dgv_ord_q_margin, Me.dgv_ord_q_prct})
        Me.dgv_ord_q.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_ord_q.Location = New System.Drawing.Point(76, 58)
        Me.dgv_ord_q.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_ord_q.Name = "dgv_ord_q"
        Me.dgv_ord_q.ReadOnly = True
        Me.dgv_ord_q.RowHeadersVisible = False
        Me.dgv_ord_q.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_ord_q.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_ord_q.Size = New System.Drawing.Size(84, 25)
        Me.dgv_ord_q.TabIndex = 16
        '
        'dgv_ord_q_q
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_ord_q_q.DefaultCellStyle = DataGridViewCellStyle13
        Me.dgv_ord_q_q.HeaderText = "dgv_ord_q_q"
        Me.dgv_ord_q_q.Name = "dgv_ord_q_q"
        Me.dgv_ord_q_q.ReadOnly = True
        '
        'dgv_ord_q_nb
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_ord_q_nb.DefaultCellStyle = DataGridViewCellStyle14
        Me.dgv_ord_q_nb.HeaderText = "dgv_ord_q_nb"
        Me.dgv_ord_q_nb.Name = "dgv_ord_q_nb"
        Me.dgv_ord_q_nb.ReadOnly = True
        '
        'dgv_ord_q_total
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_q_total.DefaultCellStyle = DataGridViewCellStyle15
        Me.dgv_ord_q_total.HeaderText = "dgv_ord_q_total"
        Me.dgv_ord_q_total.Name = "dgv_ord_q_total"
        Me.dgv_ord_q_total.ReadOnly = True
        '
        'dgv_ord_q_costs
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_q_costs.DefaultCellStyle = DataGridViewCellStyle16
        Me.dgv_ord_q_costs.HeaderText = "dgv_ord_q_costs"
        Me.dgv_ord_q_costs.Name = "dgv_ord_q_costs"
        Me.dgv_ord_q_costs.ReadOnly = True
        '
        'dgv_ord_q_margin
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_q_margin.DefaultCellStyle = DataGridViewCellStyle17
        Me.dgv_ord_q_margin.HeaderText = "dgv_ord_q_margin"
        Me.dgv_ord_q_margin.Name = "dgv_ord_q_margin"
        Me.dgv_ord_q_margin.ReadOnly = True
        '
        'dgv_ord_q_prct
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_ord_q_prct.DefaultCellStyle = DataGridViewCellStyle18
        Me.dgv_ord_q_prct.HeaderText = "dgv_ord_q_prct"
        Me.dgv_ord_q_prct.Name = "dgv_ord_q_prct"
        Me.dgv_ord_q_prct.ReadOnly = True
        '
        'dgv_ord_glb
        '
        Me.dgv_ord_glb.AllowUserToAddRows = False
        Me.dgv_ord_glb.AllowUserToDeleteRows = False
        Me.dgv_ord_glb.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_ord_glb.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_ord_glb.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_ord_glb.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_ord_glb_y, Me.dgv_ord_glb_nb, Me.dgv_ord_glb_total, Me.dgv_ord_glb_costs, Me.dgv_ord_glb_margin, Me.dgv_ord_glb_prct})
        Me.dgv_ord_glb.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_ord_glb.Location = New System.Drawing.Point(76, 83)
        Me.dgv_ord_glb.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_ord_glb.Name = "dgv_ord_glb"
        Me.dgv_ord_glb.ReadOnly = True
        Me.dgv_ord_glb.RowHeadersVisible = False
        Me.dgv_ord_glb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_ord_glb.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_ord_glb.Size = New System.Drawing.Size(84, 25)
        Me.dgv_ord_glb.TabIndex = 18
        '
        'dgv_ord_glb_y
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_ord_glb_y.DefaultCellStyle = DataGridViewCellStyle19
        Me.dgv_ord_glb_y.HeaderText = "dgv_ord_glb_y"
        Me.dgv_ord_glb_y.Name = "dgv_ord_glb_y"
        Me.dgv_ord_glb_y.ReadOnly = True
        '
        'dgv_ord_glb_nb
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_ord_glb_nb.DefaultCellStyle = DataGridViewCellStyle20
        Me.dgv_ord_glb_nb.HeaderText = "dgv_ord_glb_nb"
        Me.dgv_ord_glb_nb.Name = "dgv_ord_glb_nb"
        Me.dgv_ord_glb_nb.ReadOnly = True
        '
        'dgv_ord_glb_total
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_glb_total.DefaultCellStyle = DataGridViewCellStyle21
        Me.dgv_ord_glb_total.HeaderText = "dgv_ord_glb_total"
        Me.dgv_ord_glb_total.Name = "dgv_ord_glb_total"
        Me.dgv_ord_glb_total.ReadOnly = True
        '
        'dgv_ord_glb_costs
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_glb_costs.DefaultCellStyle = DataGridViewCellStyle22
        Me.dgv_ord_glb_costs.HeaderText = "dgv_ord_glb_costs"
        Me.dgv_ord_glb_costs.Name = "dgv_ord_glb_costs"
        Me.dgv_ord_glb_costs.ReadOnly = True
        '
        'dgv_ord_glb_margin
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_glb_margin.DefaultCellStyle = DataGridViewCellStyle23
        Me.dgv_ord_glb_margin.HeaderText = "dgv_ord_glb_margin"
        Me.dgv_ord_glb_margin.Name = "dgv_ord_glb_margin"
        Me.dgv_ord_glb_margin.ReadOnly = True
        '
        'dgv_ord_glb_prct
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_ord_glb_prct.DefaultCellStyle = DataGridViewCellStyle24
        Me.dgv_ord_glb_prct.HeaderText = "dgv_ord_glb_prct"
        Me.dgv_ord_glb_prct.Name = "dgv_ord_glb_prct"
        Me.dgv_ord_glb_prct.ReadOnly = True
        '
        'lbl_ord_year_1
        '
        Me.lbl_ord_year_1.Location = New System.Drawing.Point(6, 88)
        Me.lbl_ord_year_1.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ord_year_1.Name = "lbl_ord_year_1"
        Me.lbl_ord_year_1.Size = New System.Drawing.Size(64, 13)
        Me.lbl_ord_year_1.TabIndex = 19
        Me.lbl_ord_year_1.Text = "lbl_ord_year_1"
        Me.lbl_ord_year_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'dgv_ord_q_1
        '
        Me.dgv_ord_q_1.AllowUserToAddRows = False
        Me.dgv_ord_q_1.AllowUserToDeleteRows = False
        Me.dgv_ord_q_1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_ord_q_1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_ord_q_1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_ord_q_1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_ord_q_1_q, Me.dgv_ord_q_1_nb, Me.dgv_ord_q_1_total, Me.dgv_ord_q_1_costs, Me.dgv_ord_q_1_margin, Me.dgv_ord_q_1_prct})
        Me.dgv_ord_q_1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_ord_q_1.Location = New System.Drawing.Point(166, 58)
        Me.dgv_ord_q_1.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_ord_q_1.Name = "dgv_ord_q_1"
        Me.dgv_ord_q_1.ReadOnly = True
        Me.dgv_ord_q_1.RowHeadersVisible = False
        Me.dgv_ord_q_1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_ord_q_1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_ord_q_1.Size = New System.Drawing.Size(84, 25)
        Me.dgv_ord_q_1.TabIndex = 22
        '
        'dgv_ord_q_1_q
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_ord_q_1_q.DefaultCellStyle = DataGridViewCellStyle25
        Me.dgv_ord_q_1_q.HeaderText = "dgv_ord_q_1_q"
        Me.dgv_ord_q_1_q.Name = "dgv_ord_q_1_q"
        Me.dgv_ord_q_1_q.ReadOnly = True
        '
        'dgv_ord_q_1_nb
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_ord_q_1_nb.DefaultCellStyle = DataGridViewCellStyle26
        Me.dgv_ord_q_1_nb.HeaderText = "dgv_ord_q_1_nb"
        Me.dgv_ord_q_1_nb.Name = "dgv_ord_q_1_nb"
        Me.dgv_ord_q_1_nb.ReadOnly = True
        '
        'dgv_ord_q_1_total
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_q_1_total.DefaultCellStyle = DataGridViewCellStyle27
        Me.dgv_ord_q_1_total.HeaderText = "dgv_ord_q_1_total"
        Me.dgv_ord_q_1_total.Name = "dgv_ord_q_1_total"
        Me.dgv_ord_q_1_total.ReadOnly = True
        '
        'dgv_ord_q_1_costs
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_q_1_costs.DefaultCellStyle = DataGridViewCellStyle28
        Me.dgv_ord_q_1_costs.HeaderText = "dgv_ord_q_1_costs"
        Me.dgv_ord_q_1_costs.Name = "dgv_ord_q_1_costs"
        Me.dgv_ord_q_1_costs.ReadOnly = True
        '
        'dgv_ord_q_1_margin
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_q_1_margin.DefaultCellStyle = DataGridViewCellStyle29
        Me.dgv_ord_q_1_margin.HeaderText = "dgv_ord_q_1_margin"
        Me.dgv_ord_q_1_margin.Name = "dgv_ord_q_1_margin"
        Me.dgv_ord_q_1_margin.ReadOnly = True
        '
        'dgv_ord_q_1_prct
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_ord_q_1_prct.DefaultCellStyle = DataGridViewCellStyle30
        Me.dgv_ord_q_1_prct.HeaderText = "dgv_ord_q_1_prct"
        Me.dgv_ord_q_1_prct.Name = "dgv_ord_q_1_prct"
        Me.dgv_ord_q_1_prct.ReadOnly = True
        '
        'dgv_ord_adv_1
        '
        Me.dgv_ord_adv_1.AllowUserToAddRows = False
        Me.dgv_ord_adv_1.AllowUserToDeleteRows = False
        Me.dgv_ord_adv_1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_ord_adv_1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_ord_adv_1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_ord_adv_1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_ord_adv_1_m, Me.dgv_ord_adv_1_nb, Me.dgv_ord_adv_1_total, Me.dgv_ord_adv_1_costs, Me.dgv_ord_adv_1_margin, Me.dgv_ord_adv_1_prct})
        Me.dgv_ord_adv_1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_ord_adv_1.Location = New System.Drawing.Point(166, 6)
        Me.dgv_ord_adv_1.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_ord_adv_1.Name = "dgv_ord_adv_1"
        Me.dgv_ord_adv_1.ReadOnly = True
        Me.dgv_ord_adv_1.RowHeadersVisible = False
        Me.dgv_ord_adv_1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_ord_adv_1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_ord_adv_1.Size = New System.Drawing.Size(84, 25)
        Me.dgv_ord_adv_1.TabIndex = 21
        '
        'dgv_ord_adv_1_m
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_ord_adv_1_m.DefaultCellStyle = DataGridViewCellStyle31
        Me.dgv_ord_adv_1_m.HeaderText = "dgv_ord_adv_1_m"
        Me.dgv_ord_adv_1_m.Name = "dgv_ord_adv_1_m"
        Me.dgv_ord_adv_1_m.ReadOnly = True
        Me.dgv_ord_adv_1_m.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_ord_adv_1_nb
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_ord_adv_1_nb.DefaultCellStyle = DataGridViewCellStyle32
        Me.dgv_ord_adv_1_nb.HeaderText = "dgv_ord_adv_1_nb"
        Me.dgv_ord_adv_1_nb.Name = "dgv_ord_adv_1_nb"
        Me.dgv_ord_adv_1_nb.ReadOnly = True
        Me.dgv_ord_adv_1_nb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_ord_adv_1_total
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_adv_1_total.DefaultCellStyle = DataGridViewCellStyle33
        Me.dgv_ord_adv_1_total.HeaderText = "dgv_ord_adv_1_total"
        Me.dgv_ord_adv_1_total.Name = "dgv_ord_adv_1_total"
        Me.dgv_ord_adv_1_total.ReadOnly = True
        Me.dgv_ord_adv_1_total.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_ord_adv_1_costs
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_adv_1_costs.DefaultCellStyle = DataGridViewCellStyle34
        Me.dgv_ord_adv_1_costs.HeaderText = "dgv_ord_adv_1_costs"
        Me.dgv_ord_adv_1_costs.Name = "dgv_ord_adv_1_costs"
        Me.dgv_ord_adv_1_costs.ReadOnly = True
        Me.dgv_ord_adv_1_costs.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_ord_adv_1_margin
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_adv_1_margin.DefaultCellStyle = DataGridViewCellStyle35
        Me.dgv_ord_adv_1_margin.HeaderText = "dgv_ord_adv_1_margin"
        Me.dgv_ord_adv_1_margin.Name = "dgv_ord_adv_1_margin"
        Me.dgv_ord_adv_1_margin.ReadOnly = True
        Me.dgv_ord_adv_1_margin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_ord_adv_1_prct
        '
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_ord_adv_1_prct.DefaultCellStyle = DataGridViewCellStyle36
        Me.dgv_ord_adv_1_prct.HeaderText = "dgv_ord_adv_1_prct"
        Me.dgv_ord_adv_1_prct.Name = "dgv_ord_adv_1_prct"
        Me.dgv_ord_adv_1_prct.ReadOnly = True
        Me.dgv_ord_adv_1_prct.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_ord_m_1
        '
        Me.dgv_ord_m_1.AllowUserToAddRows = False
        Me.dgv_ord_m_1.AllowUserToDeleteRows = False
        Me.dgv_ord_m_1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_ord_m_1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_ord_m_1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_ord_m_1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_ord_m_1_m, Me.dgv_ord_m_1_nb, Me.dgv_ord_m_1_total, Me.dgv_ord_m_1_costs, Me.dgv_ord_m_1_margin, Me.dgv_ord_m_1_prct})
        Me.dgv_ord_m_1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_ord_m_1.Location = New System.Drawing.Point(166, 33)
        Me.dgv_ord_m_1.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_ord_m_1.Name = "dgv_ord_m_1"
        Me.dgv_ord_m_1.ReadOnly = True
        Me.dgv_ord_m_1.RowHeadersVisible = False
        Me.dgv_ord_m_1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_ord_m_1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_ord_m_1.Size = New System.Drawing.Size(84, 25)
        Me.dgv_ord_m_1.TabIndex = 20
        '
        'dgv_ord_m_1_m
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_ord_m_1_m.DefaultCellStyle = DataGridViewCellStyle37
        Me.dgv_ord_m_1_m.HeaderText = "dgv_ord_m_1_m"
        Me.dgv_ord_m_1_m.Name = "dgv_ord_m_1_m"
        Me.dgv_ord_m_1_m.ReadOnly = True
        '
        'dgv_ord_m_1_nb
        '
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_ord_m_1_nb.DefaultCellStyle = DataGridViewCellStyle38
        Me.dgv_ord_m_1_nb.HeaderText = "dgv_ord_m_1_nb"
        Me.dgv_ord_m_1_nb.Name = "dgv_ord_m_1_nb"
        Me.dgv_ord_m_1_nb.ReadOnly = True
        '
        'dgv_ord_m_1_total
        '
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_m_1_total.DefaultCellStyle = DataGridViewCellStyle39
        Me.dgv_ord_m_1_total.HeaderText = "dgv_ord_m_1_total"
        Me.dgv_ord_m_1_total.Name = "dgv_ord_m_1_total"
        Me.dgv_ord_m_1_total.ReadOnly = True
        '
        'dgv_ord_m_1_costs
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_m_1_costs.DefaultCellStyle = DataGridViewCellStyle40
        Me.dgv_ord_m_1_costs.HeaderText = "dgv_ord_m_1_costs"
        Me.dgv_ord_m_1_costs.Name = "dgv_ord_m_1_costs"
        Me.dgv_ord_m_1_costs.ReadOnly = True
        '
        'dgv_ord_m_1_margin
        '
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_m_1_margin.DefaultCellStyle = DataGridViewCellStyle41
        Me.dgv_ord_m_1_margin.HeaderText = "dgv_ord_m_1_margin"
        Me.dgv_ord_m_1_margin.Name = "dgv_ord_m_1_margin"
        Me.dgv_ord_m_1_margin.ReadOnly = True
        '
        'dgv_ord_m_1_prct
        '
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_ord_m_1_prct.DefaultCellStyle = DataGridViewCellStyle42
        Me.dgv_ord_m_1_prct.HeaderText = "dgv_ord_m_1_prct"
        Me.dgv_ord_m_1_prct.Name = "dgv_ord_m_1_prct"
        Me.dgv_ord_m_1_prct.ReadOnly = True
        '
        'lbl_ord_1_q
        '
        Me.lbl_ord_1_q.Location = New System.Drawing.Point(213, 86)
        Me.lbl_ord_1_q.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ord_1_q.Name = "lbl_ord_1_q"
        Me.lbl_ord_1_q.Size = New System.Drawing.Size(41, 13)
        Me.lbl_ord_1_q.TabIndex = 25
        Me.lbl_ord_1_q.Text = "lbl_ord_1_q"
        '
        'lbl_ord_1_adv
        '
        Me.lbl_ord_1_adv.Location = New System.Drawing.Point(166, 83)
        Me.lbl_ord_1_adv.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ord_1_adv.Name = "lbl_ord_1_adv"
        Me.lbl_ord_1_adv.Size = New System.Drawing.Size(52, 13)
        Me.lbl_ord_1_adv.TabIndex = 24
        Me.lbl_ord_1_adv.Text = "lbl_ord_1_adv"
        '
        'lbl_ord_1_m
        '
        Me.lbl_ord_1_m.Location = New System.Drawing.Point(167, 96)
        Me.lbl_ord_1_m.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ord_1_m.Name = "lbl_ord_1_m"
        Me.lbl_ord_1_m.Size = New System.Drawing.Size(52, 13)
        Me.lbl_ord_1_m.TabIndex = 23
        Me.lbl_ord_1_m.Text = "lbl_ord_1_m"
        '
        'lbl_cust_glb
        '
        Me.lbl_cust_glb.Location = New System.Drawing.Point(261, 35)
        Me.lbl_cust_glb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cust_glb.Name = "lbl_cust_glb"
        Me.lbl_cust_glb.Size = New System.Drawing.Size(41, 13)
        Me.lbl_cust_glb.TabIndex = 30
        Me.lbl_cust_glb.Text = "lbl_cust_glb"
        '
        'lbl_cust_1
        '
        Me.lbl_cust_1.Location = New System.Drawing.Point(261, 22)
        Me.lbl_cust_1.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cust_1.Name = "lbl_cust_1"
        Me.lbl_cust_1.Size = New System.Drawing.Size(52, 13)
        Me.lbl_cust_1.TabIndex = 28
        Me.lbl_cust_1.Text = "lbl_cust_1"
        '
        'dgv_cust
        '
        Me.dgv_cust.AllowUserToAddRows = False
        Me.dgv_cust.AllowUserToDeleteRows = False
        Me.dgv_cust.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_cust.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_cust.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_cust.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_cust_name, Me.dgv_cust_total, Me.dgv_cust_costs, Me.dgv_cust_margin, Me.dgv_cust_prct})
        Me.dgv_cust.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_cust.Location = New System.Drawing.Point(308, 6)
        Me.dgv_cust.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_cust.Name = "dgv_cust"
        Me.dgv_cust.ReadOnly = True
        Me.dgv_cust.RowHeadersVisible = False
        Me.dgv_cust.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_cust.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_cust.Size = New System.Drawing.Size(84, 25)
        Me.dgv_cust.TabIndex = 31
        '
        'dgv_cust_name
        '
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_cust_name.DefaultCellStyle = DataGridViewCellStyle43
        Me.dgv_cust_name.HeaderText = "dgv_cust_name"
        Me.dgv_cust_name.Name = "dgv_cust_name"
        Me.dgv_cust_name.ReadOnly = True
        '
        'dgv_cust_total
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_cust_total.DefaultCellStyle = DataGridViewCellStyle44
        Me.dgv_cust_total.HeaderText = "dgv_cust_total"
        Me.dgv_cust_total.Name = "dgv_cust_total"
        Me.dgv_cust_total.ReadOnly = True
        '
        'dgv_cust_costs
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_cust_costs.DefaultCellStyle = DataGridViewCellStyle45
        Me.dgv_cust_costs.HeaderText = "dgv_cust_costs"
        Me.dgv_cust_costs.Name = "dgv_cust_costs"
        Me.dgv_cust_costs.ReadOnly = True
        '
        'dgv_cust_margin
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_cust_margin.DefaultCellStyle = DataGridViewCellStyle46
        Me.dgv_cust_margin.HeaderText = "dgv_cust_margin"
        Me.dgv_cust_margin.Name = "dgv_cust_margin"
        Me.dgv_cust_margin.ReadOnly = True
        '
        'dgv_cust_prct
        '
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_cust_prct.DefaultCellStyle = DataGridViewCellStyle47
        Me.dgv_cust_prct.HeaderText = "dgv_cust_prct"
        Me.dgv_cust_prct.Name = "dgv_cust_prct"
        Me.dgv_cust_prct.ReadOnly = True
        '
        'dgv_cust_1
        '
        Me.dgv_cust_1.AllowUserToAddRows = False
        Me.dgv_cust_1.AllowUserToDeleteRows = False
        Me.dgv_cust_1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_cust_1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_cust_1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_cust_1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_cust_name_1, Me.dgv_cust_total_1, Me.dgv_cust_costs_1, Me.dgv_cust_margin_1, Me.dgv_cust_prct_1})
        Me.dgv_cust_1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_cust_1.Location = New System.Drawing.Point(308, 33)
        Me.dgv_cust_1.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_cust_1.Name = "dgv_cust_1"
        Me.dgv_cust_1.ReadOnly = True
        Me.dgv_cust_1.RowHeadersVisible = False
        Me.dgv_cust_1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_cust_1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_cust_1.Size = New System.Drawing.Size(84, 25)
        Me.dgv_cust_1.TabIndex = 32
        '
        'dgv_cust_name_1
        '
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_cust_name_1.DefaultCellStyle = DataGridViewCellStyle48
        Me.dgv_cust_name_1.HeaderText = "dgv_cust_name_1"
        Me.dgv_cust_name_1.Name = "dgv_cust_name_1"
        Me.dgv_cust_name_1.ReadOnly = True
        '
        'dgv_cust_total_1
        '
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_cust_total_1.DefaultCellStyle = DataGridViewCellStyle49
        Me.dgv_cust_total_1.HeaderText = "dgv_cust_total_1"
        Me.dgv_cust_total_1.Name = "dgv_cust_total_1"
        Me.dgv_cust_total_1.ReadOnly = True
        '
        'dgv_cust_costs_1
        '
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_cust_costs_1.DefaultCellStyle = DataGridViewCellStyle50
        Me.dgv_cust_costs_1.HeaderText = "dgv_cust_costs_1"
        Me.dgv_cust_costs_1.Name = "dgv_cust_costs_1"
        Me.dgv_cust_costs_1.ReadOnly = True
        '
        'dgv_cust_margin_1
        '
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_cust_margin_1.DefaultCellStyle = DataGridViewCellStyle51
        Me.dgv_cust_margin_1.HeaderText = "dgv_cust_margin_1"
        Me.dgv_cust_margin_1.Name = "dgv_cust_margin_1"
        Me.dgv_cust_margin_1.ReadOnly = True
        '
        'dgv_cust_prct_1
        '
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_cust_prct_1.DefaultCellStyle = DataGridViewCellStyle52
        Me.dgv_cust_prct_1.HeaderText = "dgv_cust_prct_1"
        Me.dgv_cust_prct_1.Name = "dgv_cust_prct_1"
        Me.dgv_cust_prct_1.ReadOnly = True
        '
        'dgv_cust_glb
        '
        Me.dgv_cust_glb.AllowUserToAddRows = False
        Me.dgv_cust_glb.AllowUserToDeleteRows = False
        Me.dgv_cust_glb.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_cust_glb.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_cust_glb.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_cust_glb.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_cust_name_glb, Me.dgv_cust_total_glb, Me.dgv_cust_costs_glb, Me.dgv_cust_margin_glb, Me.dgv_cust_prct_glb})
        Me.dgv_cust_glb.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_cust_glb.Location = New System.Drawing.Point(308, 60)
        Me.dgv_cust_glb.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_cust_glb.Name = "dgv_cust_glb"
        Me.dgv_cust_glb.ReadOnly = True
        Me.dgv_cust_glb.RowHeadersVisible = False
        Me.dgv_cust_glb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_cust_glb.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_cust_glb.Size = New System.Drawing.Size(84, 25)
        Me.dgv_cust_glb.TabIndex = 33
        '
        'dgv_cust_name_glb
        '
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_cust_name_glb.DefaultCellStyle = DataGridViewCellStyle53
        Me.dgv_cust_name_glb.HeaderText = "dgv_cust_name_glb"
        Me.dgv_cust_name_glb.Name = "dgv_cust_name_glb"
        Me.dgv_cust_name_glb.ReadOnly = True
        '
        'dgv_cust_total_glb
        '
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_cust_total_glb.DefaultCellStyle = DataGridViewCellStyle54
        Me.dgv_cust_total_glb.HeaderText = "dgv_cust_total_glb"
        Me.dgv_cust_total_glb.Name = "dgv_cust_total_glb"
        Me.dgv_cust_total_glb.ReadOnly = True
        '
        'dgv_cust_costs_glb
        '
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_cust_costs_glb.DefaultCellStyle = DataGridViewCellStyle55
        Me.dgv_cust_costs_glb.HeaderText = "dgv_cust_costs_glb"
        Me.dgv_cust_costs_glb.Name = "dgv_cust_costs_glb"
        Me.dgv_cust_costs_glb.ReadOnly = True
        '
        'dgv_cust_margin_glb
        '
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_cust_margin_glb.DefaultCellStyle = DataGridViewCellStyle56
        Me.dgv_cust_margin_glb.HeaderText = "dgv_cust_margin_glb"
        Me.dgv_cust_margin_glb.Name = "dgv_cust_margin_glb"
        Me.dgv_cust_margin_glb.ReadOnly = True
        '
        'dgv_cust_prct_glb
        '
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_cust_prct_glb.DefaultCellStyle = DataGridViewCellStyle57
        Me.dgv_cust_prct_glb.HeaderText = "dgv_cust_prct_glb"
        Me.dgv_cust_prct_glb.Name = "dgv_cust_prct_glb"
        Me.dgv_cust_prct_glb.ReadOnly = True
        '
        'gbx_cust
        '
        Me.gbx_cust.Controls.Add(Me.rb_cust_2)
        Me.gbx_cust.Controls.Add(Me.rb_cust_1)
        Me.gbx_cust.Location = New System.Drawing.Point(259, 81)
        Me.gbx_cust.Margin = New System.Windows.Forms.Padding(0)
        Me.gbx_cust.Name = "gbx_cust"
        Me.gbx_cust.Padding = New System.Windows.Forms.Padding(0)
        Me.gbx_cust.Size = New System.Drawing.Size(160, 31)
        Me.gbx_cust.TabIndex = 34
        Me.gbx_cust.TabStop = False
        '
        'rb_cust_2
        '
        Me.rb_cust_2.AutoSize = True
        Me.rb_cust_2.Location = New System.Drawing.Point(82, 11)
        Me.rb_cust_2.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_cust_2.Name = "rb_cust_2"
        Me.rb_cust_2.Size = New System.Drawing.Size(72, 17)
        Me.rb_cust_2.TabIndex = 1
        Me.rb_cust_2.Text = "rb_cust_2"
        Me.rb_cust_2.UseVisualStyleBackColor = True
        '
        'rb_cust_1
        '
        Me.rb_cust_1.AutoSize = True
        Me.rb_cust_1.Location = New System.Drawing.Point(10, 11)
        Me.rb_cust_1.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_cust_1.Name = "rb_cust_1"
        Me.rb_cust_1.Size = New System.Drawing.Size(72, 17)
        Me.rb_cust_1.TabIndex = 0
        Me.rb_cust_1.Text = "rb_cust_1"
        Me.rb_cust_1.UseVisualStyleBackColor = True
        '
        'dgv_lng
        '
        Me.dgv_lng.AllowUserToAddRows = False
        Me.dgv_lng.AllowUserToDeleteRows = False
        Me.dgv_lng.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_lng.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_lng.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_lng.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_lng_lng, Me.dgv_lng_total})
        Me.dgv_lng.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_lng.Location = New System.Drawing.Point(456, 6)
        Me.dgv_lng.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_lng.Name = "dgv_lng"
        Me.dgv_lng.ReadOnly = True
        Me.dgv_lng.RowHeadersVisible = False
        Me.dgv_lng.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_lng.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_lng.Size = New System.Drawing.Size(84, 25)
        Me.dgv_lng.TabIndex = 38
        '
        'dgv_lng_lng
        '
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_lng_lng.DefaultCellStyle = DataGridViewCellStyle58
        Me.dgv_lng_lng.HeaderText = "dgv_lng_lng"
        Me.dgv_lng_lng.Name = "dgv_lng_lng"
        Me.dgv_lng_lng.ReadOnly = True
        '
        'dgv_lng_total
        '
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_lng_total.DefaultCellStyle = DataGridViewCellStyle59
        Me.dgv_lng_total.HeaderText = "dgv_lng_total"
        Me.dgv_lng_total.Name = "dgv_lng_total"
        Me.dgv_lng_total.ReadOnly = True
        '
        'lbl_lng_glb
        '
        Me.lbl_lng_glb.Location = New System.Drawing.Point(409, 35)
        Me.lbl_lng_glb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_lng_glb.Name = "lbl_lng_glb"
        Me.lbl_lng_glb.Size = New System.Drawing.Size(41, 13)
        Me.lbl_lng_glb.TabIndex = 37
        Me.lbl_lng_glb.Text = "lbl_lng_glb"
        '
        'lbl_lng
        '
        Me.lbl_lng.Location = New System.Drawing.Point(409, 9)
        Me.lbl_lng.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_lng.Name = "lbl_lng"
        Me.lbl_lng.Size = New System.Drawing.Size(52, 13)
        Me.lbl_lng.TabIndex = 36
        Me.lbl_lng.Text = "lbl_lng"
        '
        'lbl_lng_1
        '
        Me.lbl_lng_1.Location = New System.Drawing.Point(409, 22)
        Me.lbl_lng_1.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_lng_1.Name = "lbl_lng_1"
        Me.lbl_lng_1.Size = New System.Drawing.Size(52, 13)
        Me.lbl_lng_1.TabIndex = 35
        Me.lbl_lng_1.Text = "lbl_lng_1"
        '
        'gbx_lng
        '
        Me.gbx_lng.Controls.Add(Me.rb_lng_t)
        Me.gbx_lng.Controls.Add(Me.rb_lng_s)
        Me.gbx_lng.Location = New System.Drawing.Point(426, 79)
        Me.gbx_lng.Margin = New System.Windows.Forms.Padding(0)
        Me.gbx_lng.Name = "gbx_lng"
        Me.gbx_lng.Padding = New System.Windows.Forms.Padding(0)
        Me.gbx_lng.Size = New System.Drawing.Size(160, 26)
        Me.gbx_lng.TabIndex = 41
        Me.gbx_lng.TabStop = False
        '
        'rb_lng_t
        '
        Me.rb_lng_t.AutoSize = True
        Me.rb_lng_t.Location = New System.Drawing.Point(82, 11)
        Me.rb_lng_t.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_lng_t.Name = "rb_lng_t"
        Me.rb_lng_t.Size = New System.Drawing.Size(63, 17)
        Me.rb_lng_t.TabIndex = 1
        Me.rb_lng_t.Text = "rb_lng_t"
        Me.rb_lng_t.UseVisualStyleBackColor = True
        '
        'rb_lng_s
        '
        Me.rb_lng_s.AutoSize = True
        Me.rb_lng_s.Location = New System.Drawing.Point(10, 11)
        Me.rb_lng_s.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_lng_s.Name = "rb_lng_s"
        Me.rb_lng_s.Size = New System.Drawing.Size(65, 17)
        Me.rb_lng_s.TabIndex = 0
        Me.rb_lng_s.Text = "rb_lng_s"
        Me.rb_lng_s.UseVisualStyleBackColor = True
        '
        'dgv_lng_1
        '
        Me.dgv_lng_1.AllowUserToAddRows = False
        Me.dgv_lng_1.AllowUserToDeleteRows = False
        Me.dgv_lng_1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_lng_1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_lng_1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_lng_1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_lng_lng_1, Me.dgv_lng_total_1})
        Me.dgv_lng_1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_lng_1.Location = New System.Drawing.Point(456, 31)
        Me.dgv_lng_1.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_lng_1.Name = "dgv_lng_1"
        Me.dgv_lng_1.ReadOnly = True
        Me.dgv_lng_1.RowHeadersVisible = False
        Me.dgv_lng_1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_lng_1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_lng_1.Size = New System.Drawing.Size(84, 25)
        Me.dgv_lng_1.TabIndex = 42
        '
        'dgv_lng_lng_1
        '
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_lng_lng_1.DefaultCellStyle = DataGridViewCellStyle60
        Me.dgv_lng_lng_1.HeaderText = "dgv_lng_lng_1"
        Me.dgv_lng_lng_1.Name = "dgv_lng_lng_1"
        Me.dgv_lng_lng_1.ReadOnly = True
        '
        'dgv_lng_total_1
        '
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_lng_total_1.DefaultCellStyle = DataGridViewCellStyle61
        Me.dgv_lng_total_1.HeaderText = "dgv_lng_total_1"
        Me.dgv_lng_total_1.Name = "dgv_lng_total_1"
        Me.dgv_lng_total_1.ReadOnly = True
        '
        'dgv_lng_glb
        '
        Me.dgv_lng_glb.AllowUserToAddRows = False
        Me.dgv_lng_glb.AllowUserToDeleteRows = False
        Me.dgv_lng_glb.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_lng_glb.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_lng_glb.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_lng_glb.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_lng_lng_glb, Me.dgv_lng_total_glb})
        Me.dgv_lng_glb.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_lng_glb.Location = New System.Drawing.Point(456, 58)
        Me.dgv_lng_glb.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_lng_glb.Name = "dgv_lng_glb"
        Me.dgv_lng_glb.ReadOnly = True
        Me.dgv_lng_glb.RowHeadersVisible = False
        Me.dgv_lng_glb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_lng_glb.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_lng_glb.Size = New System.Drawing.Size(84, 25)
        Me.dgv_lng_glb.TabIndex = 43
        '
        'dgv_lng_lng_glb
        '
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_lng_lng_glb.DefaultCellStyle = DataGridViewCellStyle62
        Me.dgv_lng_lng_glb.HeaderText = "dgv_lng_lng_glb"
        Me.dgv_lng_lng_glb.Name = "dgv_lng_lng_glb"
        Me.dgv_lng_lng_glb.ReadOnly = True
        '
        'dgv_lng_total_glb
        '
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_lng_total_glb.DefaultCellStyle = DataGridViewCellStyle63
        Me.dgv_lng_total_glb.HeaderText = "dgv_lng_total_glb"
        Me.dgv_lng_total_glb.Name = "dgv_lng_total_glb"
        Me.dgv_lng_total_glb.ReadOnly = True
        '
        'lbl_cust
        '
        Me.lbl_cust.Location = New System.Drawing.Point(261, 9)
        Me.lbl_cust.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cust.Name = "lbl_cust"
        Me.lbl_cust.Size = New System.Drawing.Size(52, 13)
        Me.lbl_cust.TabIndex = 29
        Me.lbl_cust.Text = "lbl_cust"
        '
        'dgv_cat
        '
        Me.dgv_cat.AllowUserToAddRows = False
        Me.dgv_cat.AllowUserToDeleteRows = False
        Me.dgv_cat.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_cat.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_cat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_cat.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_cat_cat, Me.dgv_cat_total})
        Me.dgv_cat.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_cat.Location = New System.Drawing.Point(736, 11)
        Me.dgv_cat.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_cat.Name = "dgv_cat"
        Me.dgv_cat.ReadOnly = True
        Me.dgv_cat.RowHeadersVisible = False
        Me.dgv_cat.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_cat.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_cat.Size = New System.Drawing.Size(84, 25)
        Me.dgv_cat.TabIndex = 47
        '
        'dgv_cat_cat
        '
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_cat_cat.DefaultCellStyle = DataGridViewCellStyle64
        Me.dgv_cat_cat.HeaderText = "dgv_cat_cat"
        Me.dgv_cat_cat.Name = "dgv_cat_cat"
        Me.dgv_cat_cat.ReadOnly = True
        '
        'dgv_cat_total
        '
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_cat_total.DefaultCellStyle = DataGridViewCellStyle65
        Me.dgv_cat_total.HeaderText = "dgv_cat_total"
        Me.dgv_cat_total.Name = "dgv_cat_total"
        Me.dgv_cat_total.ReadOnly = True
        '
        'lbl_cat_glb
        '
        Me.lbl_cat_glb.Location = New System.Drawing.Point(689, 40)
        Me.lbl_cat_glb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cat_glb.Name = "lbl_cat_glb"
        Me.lbl_cat_glb.Size = New System.Drawing.Size(41, 13)
        Me.lbl_cat_glb.TabIndex = 46
        Me.lbl_cat_glb.Text = "lbl_cat_glb"
        '
        'lbl_cat
        '
        Me.lbl_cat.Location = New System.Drawing.Point(689, 14)
        Me.lbl_cat.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cat.Name = "lbl_cat"
        Me.lbl_cat.Size = New System.Drawing.Size(52, 13)
        Me.lbl_cat.TabIndex = 45
        Me.lbl_cat.Text = "lbl_cat"
        '
        'lbl_cat_1
        '
        Me.lbl_cat_1.Location = New System.Drawing.Point(689, 27)
        Me.lbl_cat_1.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cat_1.Name = "lbl_cat_1"
        Me.lbl_cat_1.Size = New System.Drawing.Size(52, 13)
        Me.lbl_cat_1.TabIndex = 44
        Me.lbl_cat_1.Text = "lbl_cat_1"
        '
        'dgv_cat_1
        '
        Me.dgv_cat_1.AllowUserToAddRows = False
        Me.dgv_cat_1.AllowUserToDeleteRows = False
        Me.dgv_cat_1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_cat_1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_cat_1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_cat_1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_cat_cat_1, Me.dgv_cat_total_1})
        Me.dgv_cat_1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_cat_1.Location = New System.Drawing.Point(736, 36)
        Me.dgv_cat_1.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_cat_1.Name = "dgv_cat_1"
        Me.dgv_cat_1.ReadOnly = True
        Me.dgv_cat_1.RowHeadersVisible = False
        Me.dgv_cat_1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_cat_1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_cat_1.Size = New System.Drawing.Size(84, 25)
        Me.dgv_cat_1.TabIndex = 48
        '
        'dgv_cat_cat_1
        '
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_cat_cat_1.DefaultCellStyle = DataGridViewCellStyle66
        Me.dgv_cat_cat_1.HeaderText = "dgv_cat_cat_1"
        Me.dgv_cat_cat_1.Name = "dgv_cat_cat_1"
        Me.dgv_cat_cat_1.ReadOnly = True
        '
        'dgv_cat_total_1
        '
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_cat_total_1.DefaultCellStyle = DataGridViewCellStyle67
        Me.dgv_cat_total_1.HeaderText = "dgv_cat_total_1"
        Me.dgv_cat_total_1.Name = "dgv_cat_total_1"
        Me.dgv_cat_total_1.ReadOnly = True
        '
        'dgv_cat_glb
        '
        Me.dgv_cat_glb.AllowUserToAddRows = False
        Me.dgv_cat_glb.AllowUserToDeleteRows = False
        Me.dgv_cat_glb.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_cat_glb.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_cat_glb.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_cat_glb.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_cat_cat_glb, Me.dgv_cat_total_glb})
        Me.dgv_cat_glb.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_cat_glb.Location = New System.Drawing.Point(736, 63)
        Me.dgv_cat_glb.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_cat_glb.Name = "dgv_cat_glb"
        Me.dgv_cat_glb.ReadOnly = True
        Me.dgv_cat_glb.RowHeadersVisible = False
        Me.dgv_cat_glb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_cat_glb.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_cat_glb.Size = New System.Drawing.Size(84, 25)
        Me.dgv_cat_glb.TabIndex = 49
        '
        'dgv_cat_cat_glb
        '
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_cat_cat_glb.DefaultCellStyle = DataGridViewCellStyle68
        Me.dgv_cat_cat_glb.HeaderText = "dgv_cat_cat_glb"
        Me.dgv_cat_cat_glb.Name = "dgv_cat_cat_glb"
        Me.dgv_cat_cat_glb.ReadOnly = True
        '
        'dgv_cat_total_glb
        '
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_cat_total_glb.DefaultCellStyle = DataGridViewCellStyle69
        Me.dgv_cat_total_glb.HeaderText = "dgv_cat_total_glb"
        Me.dgv_cat_total_glb.Name = "dgv_cat_total_glb"
        Me.dgv_cat_total_glb.ReadOnly = True
        '
        'dgv_lng_cmb
        '
        Me.dgv_lng_cmb.AllowUserToAddRows = False
        Me.dgv_lng_cmb.AllowUserToDeleteRows = False
        Me.dgv_lng_cmb.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_lng_cmb.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_lng_cmb.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_lng_cmb.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_lng_cmb_lng_s, Me.dgv_lng_cmb_lng_t, Me.dgv_lng_cmb_total})
        Me.dgv_lng_cmb.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_lng_cmb.Location = New System.Drawing.Point(592, 6)
        Me.dgv_lng_cmb.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_lng_cmb.Name = "dgv_lng_cmb"
        Me.dgv_lng_cmb.ReadOnly = True
        Me.dgv_lng_cmb.RowHeadersVisible = False
        Me.dgv_lng_cmb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_lng_cmb.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_lng_cmb.Size = New System.Drawing.Size(84, 25)
        Me.dgv_lng_cmb.TabIndex = 53
        '
        'dgv_lng_cmb_lng_s
        '
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_lng_cmb_lng_s.DefaultCellStyle = DataGridViewCellStyle70
        Me.dgv_lng_cmb_lng_s.HeaderText = "dgv_lng_cmb_lng_s"
        Me.dgv_lng_cmb_lng_s.Name = "dgv_lng_cmb_lng_s"
        Me.dgv_lng_cmb_lng_s.ReadOnly = True
        '
        'dgv_lng_cmb_lng_t
        '
        Me.dgv_lng_cmb_lng_t.HeaderText = "dgv_lng_cmb_lng_t"
        Me.dgv_lng_cmb_lng_t.Name = "dgv_lng_cmb_lng_t"
        Me.dgv_lng_cmb_lng_t.ReadOnly = True
        '
        'dgv_lng_cmb_total
        '
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_lng_cmb_total.DefaultCellStyle = DataGridViewCellStyle71
        Me.dgv_lng_cmb_total.HeaderText = "dgv_lng_cmb_total"
        Me.dgv_lng_cmb_total.Name = "dgv_lng_cmb_total"
        Me.dgv_lng_cmb_total.ReadOnly = True
        '
        'lbl_lng_cmb_glb
        '
        Me.lbl_lng_cmb_glb.Location = New System.Drawing.Point(545, 35)
        Me.lbl_lng_cmb_glb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_lng_cmb_glb.Name = "lbl_lng_cmb_glb"
        Me.lbl_lng_cmb_glb.Size = New System.Drawing.Size(41, 13)
        Me.lbl_lng_cmb_glb.TabIndex = 52
        Me.lbl_lng_cmb_glb.Text = "lbl_lng_cmb_glb"
        '
        'lbl_lng_cmb
        '
        Me.lbl_lng_cmb.Location = New System.Drawing.Point(545, 9)
        Me.lbl_lng_cmb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_lng_cmb.Name = "lbl_lng_cmb"
        Me.lbl_lng_cmb.Size = New System.Drawing.Size(52, 13)
        Me.lbl_lng_cmb.TabIndex = 51
        Me.lbl_lng_cmb.Text = "lbl_lng_cmb"
        '
        'lbl_lng_cmb_1
        '
        Me.lbl_lng_cmb_1.Location = New System.Drawing.Point(545, 22)
        Me.lbl_lng_cmb_1.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_lng_cmb_1.Name = "lbl_lng_cmb_1"
        Me.lbl_lng_cmb_1.Size = New System.Drawing.Size(52, 13)
        Me.lbl_lng_cmb_1.TabIndex = 50
        Me.lbl_lng_cmb_1.Text = "lbl_lng_cmb_1"
        '
        'dgv_lng_cmb_1
        '
        Me.dgv_lng_cmb_1.AllowUserToAddRows = False
        Me.dgv_lng_cmb_1.AllowUserToDeleteRows = False
        Me.dgv_lng_cmb_1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_lng_cmb_1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_lng_cmb_1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_lng_cmb_1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_lng_cmb_1_lng_s, Me.dgv_lng_cmb_1_lng_t, Me.dgv_lng_cmb_1_total})
        Me.dgv_lng_cmb_1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_lng_cmb_1.Location = New System.Drawing.Point(592, 27)
        Me.dgv_lng_cmb_1.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_lng_cmb_1.Name = "dgv_lng_cmb_1"
        Me.dgv_lng_cmb_1.ReadOnly = True
        Me.dgv_lng_cmb_1.RowHeadersVisible = False
        Me.dgv_lng_cmb_1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_lng_cmb_1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_lng_cmb_1.Size = New System.Drawing.Size(84, 25)
        Me.dgv_lng_cmb_1.TabIndex = 54
        '
        'dgv_lng_cmb_1_lng_s
        '
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_lng_cmb_1_lng_s.DefaultCellStyle = DataGridViewCellStyle72
        Me.dgv_lng_cmb_1_lng_s.HeaderText = "dgv_lng_cmb_1_lng_s"
        Me.dgv_lng_cmb_1_lng_s.Name = "dgv_lng_cmb_1_lng_s"
        Me.dgv_lng_cmb_1_lng_s.ReadOnly = True
        '
        'dgv_lng_cmb_1_lng_t
        '
        Me.dgv_lng_cmb_1_lng_t.HeaderText = "dgv_lng_cmb_1_lng_t"
        Me.dgv_lng_cmb_1_lng_t.Name = "dgv_lng_cmb_1_lng_t"
        Me.dgv_lng_cmb_1_lng_t.ReadOnly = True
        '
        'dgv_lng_cmb_1_total
        '
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_lng_cmb_1_total.DefaultCellStyle = DataGridViewCellStyle73
        Me.dgv_lng_cmb_1_total.HeaderText = "dgv_lng_cmb_1_total"
        Me.dgv_lng_cmb_1_total.Name = "dgv_lng_cmb_1_total"
        Me.dgv_lng_cmb_1_total.ReadOnly = True
        '
        'dgv_lng_cmb_glb
        '
        Me.dgv_lng_cmb_glb.AllowUserToAddRows = False
        Me.dgv_lng_cmb_glb.AllowUserToDeleteRows = False
        Me.dgv_lng_cmb_glb.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_lng_cmb_glb.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_lng_cmb_glb.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_lng_cmb_glb.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_lng_cmb_glb_lng_s, Me.dgv_lng_cmb_glb_lng_t, Me.dgv_lng_cmb_glb_total})
        Me.dgv_lng_cmb_glb.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_lng_cmb_glb.Location = New System.Drawing.Point(592, 52)
        Me.dgv_lng_cmb_glb.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_lng_cmb_glb.Name = "dgv_lng_cmb_glb"
        Me.dgv_lng_cmb_glb.ReadOnly = True
        Me.dgv_lng_cmb_glb.RowHeadersVisible = False
        Me.dgv_lng_cmb_glb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_lng_cmb_glb.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_lng_cmb_glb.Size = New System.Drawing.Size(84, 25)
        Me.dgv_lng_cmb_glb.TabIndex = 55
        '
        'dgv_lng_cmb_glb_lng_s
        '
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_lng_cmb_glb_lng_s.DefaultCellStyle = DataGridViewCellStyle74
        Me.dgv_lng_cmb_glb_lng_s.HeaderText = "dgv_lng_cmb_glb_lng_s"
        Me.dgv_lng_cmb_glb_lng_s.Name = "dgv_lng_cmb_glb_lng_s"
        Me.dgv_lng_cmb_glb_lng_s.ReadOnly = True
        '
        'dgv_lng_cmb_glb_lng_t
        '
        Me.dgv_lng_cmb_glb_lng_t.HeaderText = "dgv_lng_cmb_glb_lng_t"
        Me.dgv_lng_cmb_glb_lng_t.Name = "dgv_lng_cmb_glb_lng_t"
        Me.dgv_lng_cmb_glb_lng_t.ReadOnly = True
        '
        'dgv_lng_cmb_glb_total
        '
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_lng_cmb_glb_total.DefaultCellStyle = DataGridViewCellStyle75
        Me.dgv_lng_cmb_glb_total.HeaderText = "dgv_lng_cmb_glb_total"
        Me.dgv_lng_cmb_glb_total.Name = "dgv_lng_cmb_glb_total"
        Me.dgv_lng_cmb_glb_total.ReadOnly = True
        '
        'rpv
        '
        Me.rpv.Location = New System.Drawing.Point(543, 110)
        Me.rpv.Name = "rpv"
        Me.rpv.Size = New System.Drawing.Size(273, 61)
        Me.rpv.TabIndex = 1
        '
        'chart_year
        '
        Me.chart_year.BorderlineColor = System.Drawing.Color.Black
        ChartArea1.InnerPlotPosition.Auto = False
        ChartArea1.InnerPlotPosition.Height = 90.0!
        ChartArea1.InnerPlotPosition.Width = 60.0!
        ChartArea1.InnerPlotPosition.X = 20.0!
        ChartArea1.Name = "ChartArea1"
        ChartArea1.Position.Auto = False
        ChartArea1.Position.Height = 90.0!
        ChartArea1.Position.Width = 100.0!
        ChartArea1.Position.Y = 10.0!
        Me.chart_year.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.chart_year.Legends.Add(Legend1)
        Me.chart_year.Location = New System.Drawing.Point(662, 174)
        Me.chart_year.Name = "chart_year"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series2.Legend = "Legend1"
        Series2.Name = "Series2"
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
        Series3.Legend = "Legend1"
        Series3.Name = "Series3"
        Me.chart_year.Series.Add(Series1)
        Me.chart_year.Series.Add(Series2)
        Me.chart_year.Series.Add(Series3)
        Me.chart_year.Size = New System.Drawing.Size(164, 97)
        Me.chart_year.TabIndex = 1
        Me.chart_year.TabStop = False
        Me.chart_year.Text = "chart_year"
        Title1.Name = "Title1"
        Me.chart_year.Titles.Add(Title1)
        '
        'chart_m
        '
        Me.chart_m.BorderlineColor = System.Drawing.Color.Black
        ChartArea2.InnerPlotPosition.Auto = False
        ChartArea2.InnerPlotPosition.Height = 90.0!
        ChartArea2.InnerPlotPosition.Width = 95.0!
        ChartArea2.InnerPlotPosition.X = 3.0!
        ChartArea2.Name = "ChartArea1"
        ChartArea2.Position.Auto = False
        ChartArea2.Position.Height = 94.0!
        ChartArea2.Position.Width = 100.0!
        ChartArea2.Position.Y = 3.0!
        Me.chart_m.ChartAreas.Add(ChartArea2)
        Legend2.Name = "Legend1"
        Me.chart_m.Legends.Add(Legend2)
        Me.chart_m.Location = New System.Drawing.Point(318, 40)
        Me.chart_m.Name = "chart_m"
        Series_sum1.ChartArea = "ChartArea1"
        Series_sum1.Legend = "Legend1"
        Series_sum1.Name = "Series_sum"
        Series_costs1.ChartArea = "ChartArea1"
        Series_costs1.Legend = "Legend1"
        Series_costs1.Name = "Series_costs"
        Series_margin1.ChartArea = "ChartArea1"
        Series_margin1.Color = System.Drawing.Color.Green
        Series_margin1.Legend = "Legend1"
        Series_margin1.Name = "Series_margin"
        Me.chart_m.Series.Add(Series_sum1)
        Me.chart_m.Series.Add(Series_costs1)
        Me.chart_m.Series.Add(Series_margin1)
        Me.chart_m.Size = New System.Drawing.Size(164, 97)
        Me.chart_m.TabIndex = 2
        Me.chart_m.TabStop = False
        Me.chart_m.Text = "Chart1"
        '
        'chart_glb
        '
        Me.chart_glb.BorderlineColor = System.Drawing.Color.Black
        ChartArea3.InnerPlotPosition.Auto = False
        ChartArea3.InnerPlotPosition.Height = 90.0!
        ChartArea3.InnerPlotPosition.Width = 95.0!
        ChartArea3.InnerPlotPosition.X = 3.0!
        ChartArea3.InnerPlotPosition.Y = 3.0!
        ChartArea3.Name = "ChartArea1"
        ChartArea3.Position.Auto = False
        ChartArea3.Position.Height = 94.0!
        ChartArea3.Position.Width = 100.0!
        ChartArea3.Position.Y = 3.0!
        Me.chart_glb.ChartAreas.Add(ChartArea3)
        Legend3.Name = "Legend1"
        Me.chart_glb.Legends.Add(Legend3)
        Me.chart_glb.Location = New System.Drawing.Point(488, 40)
        Me.chart_glb.Name = "chart_glb"
        Series_sum.ChartArea = "ChartArea1"
        Series_sum.Legend = "Legend1"
        Series_sum.Name = "Series_sum"
        Series_costs.ChartArea = "ChartArea1"
        Series_costs.Legend = "Legend1"
        Series_costs.Name = "Series_costs"
        Series_margin.ChartArea = "ChartArea1"
        Series_margin.Color = System.Drawing.Color.Green
        Series_margin.Legend = "Legend1"
        Series_margin.Name = "Series_margin"
        Me.chart_glb.Series.Add(Series_sum)
        Me.chart_glb.Series.Add(Series_costs)
        Me.chart_glb.Series.Add(Series_margin)
        Me.chart_glb.Size = New System.Drawing.Size(164, 97)
        Me.chart_glb.TabIndex = 56
        Me.chart_glb.TabStop = False
        Me.chart_glb.Text = "Chart1"
        '
        'dgv_ord_adv_h
        '
        Me.dgv_ord_adv_h.AllowUserToAddRows = False
        Me.dgv_ord_adv_h.AllowUserToDeleteRows = False
        Me.dgv_ord_adv_h.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_ord_adv_h.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_ord_adv_h.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_ord_adv_h.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_ord_adv_m_h, Me.dgv_ord_adv_nb_h, Me.dgv_ord_adv_total_h, Me.dgv_ord_adv_costs_h, Me.dgv_ord_adv_margin_h, Me.dgv_ord_adv_prct_h})
        Me.dgv_ord_adv_h.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_ord_adv_h.Location = New System.Drawing.Point(35, 64)
        Me.dgv_ord_adv_h.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_ord_adv_h.Name = "dgv_ord_adv_h"
        Me.dgv_ord_adv_h.ReadOnly = True
        Me.dgv_ord_adv_h.RowHeadersVisible = False
        Me.dgv_ord_adv_h.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_ord_adv_h.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_ord_adv_h.Size = New System.Drawing.Size(202, 50)
        Me.dgv_ord_adv_h.TabIndex = 57
        '
        'dgv_ord_adv_m_h
        '
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle76.NullValue = Nothing
        Me.dgv_ord_adv_m_h.DefaultCellStyle = DataGridViewCellStyle76
        Me.dgv_ord_adv_m_h.HeaderText = "dgv_ord_adv_m_h"
        Me.dgv_ord_adv_m_h.Name = "dgv_ord_adv_m_h"
        Me.dgv_ord_adv_m_h.ReadOnly = True
        Me.dgv_ord_adv_m_h.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_ord_adv_nb_h
        '
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dgv_ord_adv_nb_h.DefaultCellStyle = DataGridViewCellStyle77
        Me.dgv_ord_adv_nb_h.HeaderText = "dgv_ord_adv_nb_h"
        Me.dgv_ord_adv_nb_h.Name = "dgv_ord_adv_nb_h"
        Me.dgv_ord_adv_nb_h.ReadOnly = True
        Me.dgv_ord_adv_nb_h.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_ord_adv_total_h
        '
        DataGridViewCellStyle78.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_adv_total_h.DefaultCellStyle = DataGridViewCellStyle78
        Me.dgv_ord_adv_total_h.HeaderText = "dgv_ord_adv_total_h"
        Me.dgv_ord_adv_total_h.Name = "dgv_ord_adv_total_h"
        Me.dgv_ord_adv_total_h.ReadOnly = True
        Me.dgv_ord_adv_total_h.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_ord_adv_costs_h
        '
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_adv_costs_h.DefaultCellStyle = DataGridViewCellStyle79
        Me.dgv_ord_adv_costs_h.HeaderText = "dgv_ord_adv_costs_h"
        Me.dgv_ord_adv_costs_h.Name = "dgv_ord_adv_costs_h"
        Me.dgv_ord_adv_costs_h.ReadOnly = True
        Me.dgv_ord_adv_costs_h.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_ord_adv_margin_h
        '
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgv_ord_adv_margin_h.DefaultCellStyle = DataGridViewCellStyle80
        Me.dgv_ord_adv_margin_h.HeaderText = "dgv_ord_adv_margin_h"
        Me.dgv_ord_adv_margin_h.Name = "dgv_ord_adv_margin_h"
        Me.dgv_ord_adv_margin_h.ReadOnly = True
        Me.dgv_ord_adv_margin_h.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_ord_adv_prct_h
        '
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_ord_adv_prct_h.DefaultCellStyle = DataGridViewCellStyle81
        Me.dgv_ord_adv_prct_h.HeaderText = "dgv_ord_adv_prct_h"
        Me.dgv_ord_adv_prct_h.Name = "dgv_ord_adv_prct_h"
        Me.dgv_ord_adv_prct_h.ReadOnly = True
        Me.dgv_ord_adv_prct_h.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'frm_stats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(828, 327)
        Me.ContextMenuStrip = Me.cntm_frm
        Me.Controls.Add(Me.dgv_lng_cmb_glb)
        Me.Controls.Add(Me.chart_year)
        Me.Controls.Add(Me.rpv)
        Me.Controls.Add(Me.dgv_lng_cmb_1)
        Me.Controls.Add(Me.dgv_lng_cmb)
        Me.Controls.Add(Me.lbl_lng_cmb_glb)
        Me.Controls.Add(Me.lbl_lng_cmb)
        Me.Controls.Add(Me.lbl_lng_cmb_1)
        Me.Controls.Add(Me.dgv_cat_glb)
        Me.Controls.Add(Me.dgv_cat_1)
        Me.Controls.Add(Me.dgv_cat)
        Me.Controls.Add(Me.lbl_cat_glb)
        Me.Controls.Add(Me.lbl_cat)
        Me.Controls.Add(Me.lbl_cat_1)
        Me.Controls.Add(Me.dgv_lng_glb)
        Me.Controls.Add(Me.dgv_lng_1)
        Me.Controls.Add(Me.gbx_lng)
        Me.Controls.Add(Me.dgv_lng)
        Me.Controls.Add(Me.lbl_lng_glb)
        Me.Controls.Add(Me.lbl_lng)
        Me.Controls.Add(Me.lbl_lng_1)
        Me.Controls.Add(Me.gbx_cust)
        Me.Controls.Add(Me.dgv_cust_glb)
        Me.Controls.Add(Me.dgv_cust_1)
        Me.Controls.Add(Me.dgv_cust)
        Me.Controls.Add(Me.lbl_cust_glb)
        Me.Controls.Add(Me.lbl_cust)
        Me.Controls.Add(Me.lbl_cust_1)
        Me.Controls.Add(Me.lbl_ord_1_q)
        Me.Controls.Add(Me.lbl_ord_1_adv)
        Me.Controls.Add(Me.lbl_ord_1_m)
        Me.Controls.Add(Me.dgv_ord_q_1)
        Me.Controls.Add(Me.dgv_ord_adv_1)
        Me.Controls.Add(Me.dgv_ord_m_1)
        Me.Controls.Add(Me.lbl_ord_year_1)
        Me.Controls.Add(Me.dgv_ord_glb)
        Me.Controls.Add(Me.dgv_ord_q)
        Me.Controls.Add(Me.dgv_ord_adv)
        Me.Controls.Add(Me.lbl_ord_glb)
        Me.Controls.Add(Me.lbl_ord_year)
        Me.Controls.Add(Me.lbl_ord_q)
        Me.Controls.Add(Me.lbl_ord_adv)
        Me.Controls.Add(Me.dgv_ord_m)
        Me.Controls.Add(Me.lbl_ord_month)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_stats"
        Me.Opacity = 0
        Me.Controls.SetChildIndex(Me.lbl_ord_month, 0)
        Me.Controls.SetChildIndex(Me.dgv_ord_m, 0)
        Me.Controls.SetChildIndex(Me.lbl_ord_adv, 0)
        Me.Controls.SetChildIndex(Me.lbl_ord_q, 0)
        Me.Controls.SetChildIndex(Me.lbl_ord_year, 0)
        Me.Controls.SetChildIndex(Me.lbl_ord_glb, 0)
        Me.Controls.SetChildIndex(Me.dgv_ord_adv, 0)
        Me.Controls.SetChildIndex(Me.dgv_ord_q, 0)
        Me.Controls.SetChildIndex(Me.dgv_ord_glb, 0)
        Me.Controls.SetChildIndex(Me.lbl_ord_year_1, 0)
        Me.Controls.SetChildIndex(Me.dgv_ord_m_1, 0)
        Me.Controls.SetChildIndex(Me.dgv_ord_adv_1, 0)
        Me.Controls.SetChildIndex(Me.dgv_ord_q_1, 0)
        Me.Controls.SetChildIndex(Me.lbl_ord_1_m, 0)
        Me.Controls.SetChildIndex(Me.lbl_ord_1_adv, 0)
        Me.Controls.SetChildIndex(Me.lbl_ord_1_q, 0)
        Me.Controls.SetChildIndex(Me.lbl_cust_1, 0)
        Me.Controls.SetChildIndex(Me.lbl_cust, 0)
        Me.Controls.SetChildIndex(Me.lbl_cust_glb, 0)
        Me.Controls.SetChildIndex(Me.dgv_cust, 0)
        Me.Controls.SetChildIndex(Me.dgv_cust_1, 0)
        Me.Controls.SetChildIndex(Me.dgv_cust_glb, 0)
        Me.Controls.SetChildIndex(Me.gbx_cust, 0)
        Me.Controls.SetChildIndex(Me.lbl_lng_1, 0)
        Me.Controls.SetChildIndex(Me.lbl_lng, 0)
        Me.Controls.SetChildIndex(Me.lbl_lng_glb, 0)
        Me.Controls.SetChildIndex(Me.dgv_lng, 0)
        Me.Controls.SetChildIndex(Me.gbx_lng, 0)
        Me.Controls.SetChildIndex(Me.dgv_lng_1, 0)
        Me.Controls.SetChildIndex(Me.dgv_lng_glb, 0)
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.tbc_1, 0)
        Me.Controls.SetChildIndex(Me.lst_listing, 0)
        Me.Controls.SetChildIndex(Me.lbl_counter, 0)
        Me.Controls.SetChildIndex(Me.pct_left, 0)
        Me.Controls.SetChildIndex(Me.pct_right, 0)
        Me.Controls.SetChildIndex(Me.lbl_cat_1, 0)
        Me.Controls.SetChildIndex(Me.lbl_cat, 0)
        Me.Controls.SetChildIndex(Me.lbl_cat_glb, 0)
        Me.Controls.SetChildIndex(Me.dgv_cat, 0)
        Me.Controls.SetChildIndex(Me.dgv_cat_1, 0)
        Me.Controls.SetChildIndex(Me.dgv_cat_glb, 0)
        Me.Controls.SetChildIndex(Me.lbl_lng_cmb_1, 0)
        Me.Controls.SetChildIndex(Me.lbl_lng_cmb, 0)
        Me.Controls.SetChildIndex(Me.lbl_lng_cmb_glb, 0)
        Me.Controls.SetChildIndex(Me.dgv_lng_cmb, 0)
        Me.Controls.SetChildIndex(Me.dgv_lng_cmb_1, 0)
        Me.Controls.SetChildIndex(Me.rpv, 0)
        Me.Controls.SetChildIndex(Me.chart_year, 0)
        Me.Controls.SetChildIndex(Me.dgv_lng_cmb_glb, 0)
        Me.pnl_a.ResumeLayout(False)
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        CType(Me.pct_quit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_c.ResumeLayout(False)
        CType(Me.pct_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_right, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbp_01.ResumeLayout(False)
        Me.tbp_01.PerformLayout()
        Me.tbc_1.ResumeLayout(False)
        CType(Me.dgv_ord_m, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_ord_adv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_ord_q, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_ord_glb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_ord_q_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_ord_adv_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_ord_m_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_cust, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_cust_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_cust_glb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_cust.ResumeLayout(False)
        Me.gbx_cust.PerformLayout()
        CType(Me.dgv_lng, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_lng.ResumeLayout(False)
        Me.gbx_lng.PerformLayout()
        CType(Me.dgv_lng_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_lng_glb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_cat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_cat_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_cat_glb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_lng_cmb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_lng_cmb_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_lng_cmb_glb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chart_year, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chart_m, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chart_glb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_ord_adv_h, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
