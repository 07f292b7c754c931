Partial Class frm_orders
    Inherits frm_01_frm

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_orders))
        Me.lbl_faddr = New System.Windows.Forms.Label()
        Me.lbl_addr = New System.Windows.Forms.Label()
        Me.lbl_client = New System.Windows.Forms.Label()
        Me.pnl_addr = New System.Windows.Forms.Panel()
        Me.txt_country = New System.Windows.Forms.TextBox()
        Me.txt_city = New System.Windows.Forms.TextBox()
        Me.txt_pcode = New System.Windows.Forms.TextBox()
        Me.txt_addr_2 = New System.Windows.Forms.TextBox()
        Me.txt_addr_1 = New System.Windows.Forms.TextBox()
        Me.pnl_faddr = New System.Windows.Forms.Panel()
        Me.txt_fpcode = New System.Windows.Forms.TextBox()
        Me.txt_fcountry = New System.Windows.Forms.TextBox()
        Me.txt_faddr_2 = New System.Windows.Forms.TextBox()
        Me.txt_fcity = New System.Windows.Forms.TextBox()
        Me.txt_faddr_1 = New System.Windows.Forms.TextBox()
        Me.txt_client = New System.Windows.Forms.TextBox()
        Me.lbl_date = New System.Windows.Forms.Label()
        Me.lbl_project = New System.Windows.Forms.Label()
        Me.lbl_refcust = New System.Windows.Forms.Label()
        Me.lbl_object = New System.Windows.Forms.Label()
        Me.lbl_due_date = New System.Windows.Forms.Label()
        Me.lbl_done_date = New System.Windows.Forms.Label()
        Me.lbl_id = New System.Windows.Forms.Label()
        Me.txt_date = New System.Windows.Forms.TextBox()
        Me.txt_project = New System.Windows.Forms.TextBox()
        Me.txt_refcust = New System.Windows.Forms.TextBox()
        Me.txt_object = New System.Windows.Forms.TextBox()
        Me.txt_due_date = New System.Windows.Forms.TextBox()
        Me.txt_done_date = New System.Windows.Forms.TextBox()
        Me.lbl_totalht = New System.Windows.Forms.Label()
        Me.lbl_costs = New System.Windows.Forms.Label()
        Me.lbl_margin = New System.Windows.Forms.Label()
        Me.lbl_invoice_nb = New System.Windows.Forms.Label()
        Me.txt_totalht = New System.Windows.Forms.TextBox()
        Me.txt_costs = New System.Windows.Forms.TextBox()
        Me.txt_margin = New System.Windows.Forms.TextBox()
        Me.txt_invoice_nb = New System.Windows.Forms.TextBox()
        Me.bt_info = New System.Windows.Forms.Button()
        Me.dgv_contacts = New System.Windows.Forms.DataGridView()
        Me.dgv_contacts_col_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_contacts_col_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_contacts_col_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_contacts_col_4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_contacts_col_5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_contacts_col_6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_contacts_col_7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_contacts_col_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_contacts = New System.Windows.Forms.Label()
        Me.txt_note = New System.Windows.Forms.TextBox()
        Me.lbl_note = New System.Windows.Forms.Label()
        Me.lbl_order_main = New System.Windows.Forms.Label()
        Me.lbl_costs_main = New System.Windows.Forms.Label()
        Me.dgv_detail = New System.Windows.Forms.DataGridView()
        Me.col_cat_lst = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.col_lng_s_lst = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.col_lng_t_lst = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.col_rate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_id_dtl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_id_ord = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_id_inv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_id_est = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_id_cat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_id_lng_s = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_id_lng_t = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_detail_costs = New System.Windows.Forms.DataGridView()
        Me.col_cst_supp_lst = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.col_cst_cat_lst = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.col_cst_lng_s_lst = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.col_cst_lng_t_lst = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.col_cst_rate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_cst_qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_cst_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_cst_id_dtl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_cst_id_ord = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_cst_id_prch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_cst_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_cst_id_cat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_cst_id_lng_s = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_cst_id_lng_t = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_detail_total = New System.Windows.Forms.Label()
        Me.lbl_detail_costs_total = New System.Windows.Forms.Label()
        Me.h_pnl = New System.Windows.Forms.Panel()
        Me.h_lbl_id_est = New System.Windows.Forms.Label()
        Me.h_lbl_cntm = New System.Windows.Forms.Label()
        Me.h_lbl_ord_curr = New System.Windows.Forms.Label()
        Me.h_bt_cntm = New System.Windows.Forms.Button()
        Me.h_lbl_ord_year = New System.Windows.Forms.Label()
        Me.h_lbl_id_inv = New System.Windows.Forms.Label()
        Me.h_lbl_ord_faddr = New System.Windows.Forms.Label()
        Me.h_lbl_id_faddr = New System.Windows.Forms.Label()
        Me.h_lbl_id_addr = New System.Windows.Forms.Label()
        Me.h_lbl_id_cont = New System.Windows.Forms.Label()
        Me.h_lbl_id_cust = New System.Windows.Forms.Label()
        Me.h_lbl_id = New System.Windows.Forms.Label()
        Me.bt_prch = New System.Windows.Forms.Button()
        Me.rpv = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.pnl_a.SuspendLayout()
        Me.pnl_b.SuspendLayout()
        CType(Me.pct_quit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_c.SuspendLayout()
        CType(Me.pct_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_right, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbp_01.SuspendLayout()
        Me.tbc_1.SuspendLayout()
        Me.pnl_addr.SuspendLayout()
        Me.pnl_faddr.SuspendLayout()
        CType(Me.dgv_contacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_detail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_detail_costs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.h_pnl.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_1
        '
        Me.txt_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.txt_1.ForeColor = System.Drawing.Color.DarkBlue
        Me.txt_1.Location = New System.Drawing.Point(35, 40)
        Me.txt_1.Size = New System.Drawing.Size(280, 25)
        Me.txt_1.TabStop = False
        '
        'pnl_a
        '
        Me.pnl_a.BackColor = System.Drawing.Color.DarkBlue
        Me.pnl_a.Location = New System.Drawing.Point(0, 0)
        Me.pnl_a.Size = New System.Drawing.Size(0, 80)
        '
        'pnl_b
        '
        Me.pnl_b.BackColor = System.Drawing.Color.DarkBlue
        Me.pnl_b.Location = New System.Drawing.Point(0, -50)
        Me.pnl_b.Size = New System.Drawing.Size(0, 35)
        '
        'lbl_title
        '
        Me.lbl_title.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_title.ForeColor = System.Drawing.Color.White
        Me.lbl_title.Location = New System.Drawing.Point(0, 20)
        Me.lbl_title.Size = New System.Drawing.Size(0, 25)
        '
        'lbl_type
        '
        Me.lbl_type.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_type.ForeColor = System.Drawing.Color.White
        Me.lbl_type.Location = New System.Drawing.Point(0, 7)
        Me.lbl_type.Size = New System.Drawing.Size(69, 19)
        '
        'bt_cmd_1
        '
        Me.bt_cmd_1.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_cmd_1.FlatAppearance.BorderSize = 0
        Me.bt_cmd_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkBlue
        Me.bt_cmd_1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.bt_cmd_1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_cmd_1.ForeColor = System.Drawing.Color.Black
        Me.bt_cmd_1.Location = New System.Drawing.Point(0, 5)
        Me.bt_cmd_1.Size = New System.Drawing.Size(96, 25)
        Me.bt_cmd_1.Text = ""
        Me.bt_cmd_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'bt_cmd_4
        '
        Me.bt_cmd_4.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_cmd_4.FlatAppearance.BorderSize = 0
        Me.bt_cmd_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkBlue
        Me.bt_cmd_4.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.bt_cmd_4.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_cmd_4.ForeColor = System.Drawing.Color.Black
        Me.bt_cmd_4.Location = New System.Drawing.Point(267, 5)
        Me.bt_cmd_4.Size = New System.Drawing.Size(96, 25)
        Me.bt_cmd_4.Text = ""
        Me.bt_cmd_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'bt_cmd_7
        '
        Me.bt_cmd_7.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_cmd_7.FlatAppearance.BorderSize = 0
        Me.bt_cmd_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkBlue
        Me.bt_cmd_7.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.bt_cmd_7.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_cmd_7.ForeColor = System.Drawing.Color.Black
        Me.bt_cmd_7.Location = New System.Drawing.Point(534, 5)
        Me.bt_cmd_7.Size = New System.Drawing.Size(96, 25)
        Me.bt_cmd_7.Text = ""
        Me.bt_cmd_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'bt_cmd_3
        '
        Me.bt_cmd_3.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_cmd_3.FlatAppearance.BorderSize = 0
        Me.bt_cmd_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkBlue
        Me.bt_cmd_3.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.bt_cmd_3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_cmd_3.ForeColor = System.Drawing.Color.Black
        Me.bt_cmd_3.Location = New System.Drawing.Point(178, 5)
        Me.bt_cmd_3.Size = New System.Drawing.Size(96, 25)
        Me.bt_cmd_3.Text = ""
        Me.bt_cmd_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'bt_cmd_6
        '
        Me.bt_cmd_6.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_cmd_6.FlatAppearance.BorderSize = 0
        Me.bt_cmd_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkBlue
        Me.bt_cmd_6.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.bt_cmd_6.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_cmd_6.ForeColor = System.Drawing.Color.Black
        Me.bt_cmd_6.Location = New System.Drawing.Point(445, 5)
        Me.bt_cmd_6.Size = New System.Drawing.Size(96, 25)
        Me.bt_cmd_6.Text = ""
        Me.bt_cmd_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'bt_cmd_2
        '
        Me.bt_cmd_2.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_cmd_2.FlatAppearance.BorderSize = 0
        Me.bt_cmd_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkBlue
        Me.bt_cmd_2.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.bt_cmd_2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_cmd_2.ForeColor = System.Drawing.Color.Black
        Me.bt_cmd_2.Location = New System.Drawing.Point(89, 5)
        Me.bt_cmd_2.Size = New System.Drawing.Size(96, 25)
        Me.bt_cmd_2.Text = ""
        Me.bt_cmd_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'bt_cmd_5
        '
        Me.bt_cmd_5.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_cmd_5.FlatAppearance.BorderSize = 0
        Me.bt_cmd_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkBlue
        Me.bt_cmd_5.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.bt_cmd_5.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_cmd_5.ForeColor = System.Drawing.Color.Black
        Me.bt_cmd_5.Location = New System.Drawing.Point(356, 5)
        Me.bt_cmd_5.Size = New System.Drawing.Size(96, 25)
        Me.bt_cmd_5.Text = ""
        Me.bt_cmd_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pct_quit
        '
        Me.pct_quit.Location = New System.Drawing.Point(736, 5)
        Me.pct_quit.Size = New System.Drawing.Size(25, 25)
        '
        'bt_cmd_8
        '
        Me.bt_cmd_8.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_cmd_8.FlatAppearance.BorderSize = 0
        Me.bt_cmd_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkBlue
        Me.bt_cmd_8.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.bt_cmd_8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_cmd_8.ForeColor = System.Drawing.Color.Black
        Me.bt_cmd_8.Location = New System.Drawing.Point(604, 5)
        Me.bt_cmd_8.Size = New System.Drawing.Size(96, 25)
        Me.bt_cmd_8.Text = ""
        Me.bt_cmd_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lst_year
        '
        Me.lst_year.BackColor = System.Drawing.Color.DarkOrange
        Me.lst_year.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lst_year.ForeColor = System.Drawing.Color.DarkBlue
        Me.lst_year.Location = New System.Drawing.Point(0, 48)
        Me.lst_year.Size = New System.Drawing.Size(60, 24)
        Me.lst_year.TabStop = False
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_subtitle.ForeColor = System.Drawing.Color.White
        Me.lbl_subtitle.Location = New System.Drawing.Point(0, 48)
        Me.lbl_subtitle.Size = New System.Drawing.Size(0, 24)
        '
        'bt_option
        '
        Me.bt_option.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_option.FlatAppearance.BorderSize = 0
        Me.bt_option.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_option.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_option.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_option.ForeColor = System.Drawing.Color.Black
        Me.bt_option.Location = New System.Drawing.Point(24, 36)
        Me.bt_option.Size = New System.Drawing.Size(96, 25)
        Me.bt_option.Text = ""
        '
        'bt_print
        '
        Me.bt_print.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_print.FlatAppearance.BorderSize = 0
        Me.bt_print.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_print.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_print.ForeColor = System.Drawing.Color.Black
        Me.bt_print.Location = New System.Drawing.Point(24, 150)
        Me.bt_print.Size = New System.Drawing.Size(96, 25)
        Me.bt_print.Text = ""
        '
        'bt_view
        '
        Me.bt_view.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_view.FlatAppearance.BorderSize = 0
        Me.bt_view.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_view.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_view.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_view.ForeColor = System.Drawing.Color.Black
        Me.bt_view.Location = New System.Drawing.Point(24, 186)
        Me.bt_view.Size = New System.Drawing.Size(69, 25)
        Me.bt_view.Text = ""
        '
        'bt_add
        '
        Me.bt_add.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_add.FlatAppearance.BorderSize = 0
        Me.bt_add.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_add.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_add.ForeColor = System.Drawing.Color.Black
        Me.bt_add.Location = New System.Drawing.Point(24, 278)
        Me.bt_add.Size = New System.Drawing.Size(96, 25)
        Me.bt_add.Text = ""
        '
        'bt_modify
        '
        Me.bt_modify.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_modify.FlatAppearance.BorderSize = 0
        Me.bt_modify.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_modify.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_modify.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_modify.ForeColor = System.Drawing.Color.Black
        Me.bt_modify.Location = New System.Drawing.Point(24, 314)
        Me.bt_modify.Size = New System.Drawing.Size(96, 25)
        Me.bt_modify.Text = ""
        '
        'bt_delete
        '
        Me.bt_delete.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_delete.FlatAppearance.BorderSize = 0
        Me.bt_delete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_delete.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_delete.ForeColor = System.Drawing.Color.Black
        Me.bt_delete.Location = New System.Drawing.Point(24, 350)
        Me.bt_delete.Size = New System.Drawing.Size(96, 25)
        Me.bt_delete.Text = ""
        '
        'pnl_c
        '
        Me.pnl_c.BackColor = System.Drawing.Color.White
        Me.pnl_c.Controls.Add(Me.h_pnl)
        Me.pnl_c.Location = New System.Drawing.Point(700, 130)
        Me.pnl_c.MinimumSize = New System.Drawing.Size(96, 375)
        Me.pnl_c.Size = New System.Drawing.Size(96, 375)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_print, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.h_pnl, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_liste, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_option, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_view, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_add, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_modify, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_delete, 0)
        '
        'lbl_counter
        '
        Me.lbl_counter.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lbl_counter.ForeColor = System.Drawing.Color.DarkBlue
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
        Me.tbp_10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_10.Location = New System.Drawing.Point(4, 29)
        Me.tbp_10.Size = New System.Drawing.Size(692, 367)
        Me.tbp_10.UseVisualStyleBackColor = False
        '
        'tbp_09
        '
        Me.tbp_09.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_09.Location = New System.Drawing.Point(4, 29)
        Me.tbp_09.Size = New System.Drawing.Size(692, 367)
        Me.tbp_09.UseVisualStyleBackColor = False
        '
        'tbp_08
        '
        Me.tbp_08.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_08.Location = New System.Drawing.Point(4, 29)
        Me.tbp_08.Size = New System.Drawing.Size(692, 367)
        Me.tbp_08.UseVisualStyleBackColor = False
        '
        'tbp_07
        '
        Me.tbp_07.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_07.Location = New System.Drawing.Point(4, 29)
        Me.tbp_07.Size = New System.Drawing.Size(692, 367)
        Me.tbp_07.UseVisualStyleBackColor = False
        '
        'tbp_06
        '
        Me.tbp_06.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_06.Location = New System.Drawing.Point(4, 29)
        Me.tbp_06.Size = New System.Drawing.Size(692, 367)
        Me.tbp_06.UseVisualStyleBackColor = False
        '
        'tbp_05
        '
        Me.tbp_05.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_05.Location = New System.Drawing.Point(4, 29)
        Me.tbp_05.Size = New System.Drawing.Size(692, 367)
        Me.tbp_05.UseVisualStyleBackColor = False
        '
        'tbp_04
        '
        Me.tbp_04.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_04.Location = New System.Drawing.Point(4, 29)
        Me.tbp_04.Size = New System.Drawing.Size(692, 367)
        Me.tbp_04.UseVisualStyleBackColor = False
        '
        'tbp_03
        '
        Me.tbp_03.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_03.Location = New System.Drawing.Point(4, 29)
        Me.tbp_03.Size = New System.Drawing.Size(692, 367)
        Me.tbp_03.UseVisualStyleBackColor = False
        '
        'tbp_02
        '
        Me.tbp_02.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_02.Location = New System.Drawing.Point(4, 29)
        Me.tbp_02.Size = New System.Drawing.Size(692, 367)
        Me.tbp_02.UseVisualStyleBackColor = False
        '
        'tbp_01
        '
        Me.tbp_01.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_01.Location = New System.Drawing.Point(4, 29)
        Me.tbp_01.Size = New System.Drawing.Size(692, 367)
        '
        'tbc_1
        '
        Me.tbc_1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.tbc_1.ItemSize = New System.Drawing.Size(0, 25)
        Me.tbc_1.Location = New System.Drawing.Point(0, 105)
        Me.tbc_1.MinimumSize = New System.Drawing.Size(700, 400)
        Me.tbc_1.Size = New System.Drawing.Size(700, 400)
        Me.tbc_1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        '
        'lst_listing
        '
        Me.lst_listing.BackColor = System.Drawing.Color.White
        Me.lst_listing.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lst_listing.ItemHeight = 19
        Me.lst_listing.Location = New System.Drawing.Point(0, 130)
        Me.lst_listing.MinimumSize = New System.Drawing.Size(0, 375)
        Me.lst_listing.Size = New System.Drawing.Size(0, 361)
        '
        'bt_liste
        '
        Me.bt_liste.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_liste.FlatAppearance.BorderSize = 0
        Me.bt_liste.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_liste.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_liste.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_liste.ForeColor = System.Drawing.Color.Black
        Me.bt_liste.Location = New System.Drawing.Point(24, 0)
        Me.bt_liste.Size = New System.Drawing.Size(96, 25)
        Me.bt_liste.Text = ""
        '
        'lbl_faddr
        '
        Me.lbl_faddr.Location = New System.Drawing.Point(511, -4)
        Me.lbl_faddr.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_faddr.Name = "lbl_faddr"
        Me.lbl_faddr.Size = New System.Drawing.Size(52, 18)
        Me.lbl_faddr.TabIndex = 19
        Me.lbl_faddr.Text = "lbl_faddr"
        Me.lbl_faddr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_addr
        '
        Me.lbl_addr.Location = New System.Drawing.Point(360, -4)
        Me.lbl_addr.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_addr.Name = "lbl_addr"
        Me.lbl_addr.Size = New System.Drawing.Size(52, 18)
        Me.lbl_addr.TabIndex = 18
        Me.lbl_addr.Text = "lbl_addr"
        Me.lbl_addr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_client
        '
        Me.lbl_client.Location = New System.Drawing.Point(302, -4)
        Me.lbl_client.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_client.Name = "lbl_client"
        Me.lbl_client.Size = New System.Drawing.Size(52, 18)
        Me.lbl_client.TabIndex = 20
        Me.lbl_client.Text = "lbl_client"
        Me.lbl_client.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_addr
        '
        Me.pnl_addr.BackColor = System.Drawing.Color.Transparent
        Me.pnl_addr.Controls.Add(Me.txt_country)
        Me.pnl_addr.Controls.Add(Me.txt_city)
        Me.pnl_addr.Controls.Add(Me.txt_pcode)
        Me.pnl_addr.Controls.Add(Me.txt_addr_2)
        Me.pnl_addr.Controls.Add(Me.txt_addr_1)
        Me.pnl_addr.Location = New System.Drawing.Point(355, 18)
        Me.pnl_addr.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_addr.Name = "pnl_addr"
        Me.pnl_addr.Size = New System.Drawing.Size(140, 42)
        Me.pnl_addr.TabIndex = 21
        '
        'txt_country
        '
        Me.txt_country.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_country.Location = New System.Drawing.Point(84, 3)
        Me.txt_country.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_country.Name = "txt_country"
        Me.txt_country.ReadOnly = True
        Me.txt_country.Size = New System.Drawing.Size(39, 13)
        Me.txt_country.TabIndex = 4
        Me.txt_country.TabStop = False
        Me.txt_country.Text = "txt_country"
        '
        'txt_city
        '
        Me.txt_city.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_city.Location = New System.Drawing.Point(45, 23)
        Me.txt_city.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_city.Name = "txt_city"
        Me.txt_city.ReadOnly = True
        Me.txt_city.Size = New System.Drawing.Size(39, 13)
        Me.txt_city.TabIndex = 3
        Me.txt_city.TabStop = False
        Me.txt_city.Text = "txt_city"
        '
        'txt_pcode
        '
        Me.txt_pcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_pcode.Location = New System.Drawing.Point(45, 3)
        Me.txt_pcode.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_pcode.Name = "txt_pcode"
        Me.txt_pcode.ReadOnly = True
        Me.txt_pcode.Size = New System.Drawing.Size(39, 13)
        Me.txt_pcode.TabIndex = 2
        Me.txt_pcode.TabStop = False
        Me.txt_pcode.Text = "txt_pcode"
        '
        'txt_addr_2
        '
        Me.txt_addr_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_addr_2.Location = New System.Drawing.Point(3, 23)
        Me.txt_addr_2.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_addr_2.Name = "txt_addr_2"
        Me.txt_addr_2.ReadOnly = True
        Me.txt_addr_2.Size = New System.Drawing.Size(39, 13)
        Me.txt_addr_2.TabIndex = 1
        Me.txt_addr_2.TabStop = False
        Me.txt_addr_2.Text = "txt_addr_2"
        '
        'txt_addr_1
        '
        Me.txt_addr_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_addr_1.Location = New System.Drawing.Point(3, 3)
        Me.txt_addr_1.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_addr_1.Name = "txt_addr_1"
        Me.txt_addr_1.ReadOnly = True
        Me.txt_addr_1.Size = New System.Drawing.Size(39, 13)
        Me.txt_addr_1.TabIndex = 0
        Me.txt_addr_1.TabStop = False
        Me.txt_addr_1.Text = "txt_addr_1"
        '
        'pnl_faddr
        '
        Me.pnl_faddr.BackColor = System.Drawing.Color.Transparent
        Me.pnl_faddr.Controls.Add(Me.txt_fpcode)
        Me.pnl_faddr.Controls.Add(Me.txt_fcountry)
        Me.pnl_faddr.Controls.Add(Me.txt_faddr_2)
        Me.pnl_faddr.Controls.Add(Me.txt_fcity)
        Me.pnl_faddr.Controls.Add(Me.txt_faddr_1)
        Me.pnl_faddr.Location = New System.Drawing.Point(511, 18)
        Me.pnl_faddr.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_faddr.Name = "pnl_faddr"
        Me.pnl_faddr.Size = New System.Drawing.Size(140, 42)
        Me.pnl_faddr.TabIndex = 22
        '
        'txt_fpcode
        '
        Me.txt_fpcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_fpcode.Location = New System.Drawing.Point(84, 3)
        Me.txt_fpcode.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_fpcode.Name = "txt_fpcode"
        Me.txt_fpcode.ReadOnly = True
        Me.txt_fpcode.Size = New System.Drawing.Size(39, 13)
        Me.txt_fpcode.TabIndex = 4
        Me.txt_fpcode.TabStop = False
        Me.txt_fpcode.Text = "txt_fpcode"
        '
        'txt_fcountry
        '
        Me.txt_fcountry.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_fcountry.Location = New System.Drawing.Point(45, 23)
        Me.txt_fcountry.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_fcountry.Name = "txt_fcountry"
        Me.txt_fcountry.ReadOnly = True
        Me.txt_fcountry.Size = New System.Drawing.Size(39, 13)
        Me.txt_fcountry.TabIndex = 3
        Me.txt_fcountry.TabStop = False
        Me.txt_fcountry.Text = "txt_fcountry"
        '
        'txt_faddr_2
        '
        Me.txt_faddr_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_faddr_2.Location = New System.Drawing.Point(45, 3)
        Me.txt_faddr_2.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_faddr_2.Name = "txt_faddr_2"
        Me.txt_faddr_2.ReadOnly = True
        Me.txt_faddr_2.Size = New System.Drawing.Size(39, 13)
        Me.txt_faddr_2.TabIndex = 2
        Me.txt_faddr_2.TabStop = False
        Me.txt_faddr_2.Text = "txt_faddr_2"
        '
        'txt_fcity
        '
        Me.txt_fcity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_fcity.Location = New System.Drawing.Point(3, 23)
        Me.txt_fcity.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_fcity.Name = "txt_fcity"
        Me.txt_fcity.ReadOnly = True
        Me.txt_fcity.Size = New System.Drawing.Size(39, 13)
        Me.txt_fcity.TabIndex = 1
        Me.txt_fcity.TabStop = False
        Me.txt_fcity.Text = "txt_fcity"
        '
        'txt_faddr_1
        '
        Me.txt_faddr_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_faddr_1.Location = New System.Drawing.Point(3, 3)
        Me.txt_faddr_1.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_faddr_1.Name = "txt_faddr_1"
        Me.txt_faddr_1.ReadOnly = True
        Me.txt_faddr_1.Size = New System.Drawing.Size(39, 13)
        Me.txt_faddr_1.TabIndex = 0
        Me.txt_faddr_1.TabStop = False
        Me.txt_faddr_1.Text = "txt_faddr_2"
        '
        'txt_client
        '
        Me.txt_client.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_client.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_client.Location = New System.Drawing.Point(305, 18)
        Me.txt_client.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_client.Name = "txt_client"
        Me.txt_client.Size = New System.Drawing.Size(40, 13)
        Me.txt_client.TabIndex = 23
        Me.txt_client.TabStop = False
        Me.txt_client.Text = "txt_client"
        '
        'lbl_date
        '
        Me.lbl_date.Location = New System.Drawing.Point(4, -4)
        Me.lbl_date.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_date.Name = "lbl_date"
        Me.lbl_date.Size = New System.Drawing.Size(46, 18)
        Me.lbl_date.TabIndex = 24
        Me.lbl_date.Text = "lbl_date"
        '
        'lbl_project
        '
        Me.lbl_project.Location = New System.Drawing.Point(4, 13)
        Me.lbl_project.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_project.Name = "lbl_project"
        Me.lbl_project.Size = New System.Drawing.Size(46, 18)
        Me.lbl_project.TabIndex = 25
        Me.lbl_project.Text = "lbl_project"
        '
        'lbl_refcust
        '
        Me.lbl_refcust.Location = New System.Drawing.Point(4, 31)
        Me.lbl_refcust.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_refcust.Name = "lbl_refcust"
        Me.lbl_refcust.Size = New System.Drawing.Size(46, 18)
        Me.lbl_refcust.TabIndex = 26
        Me.lbl_refcust.Text = "lbl_refcust"
        '
        'lbl_object
        '
        Me.lbl_object.Location = New System.Drawing.Point(9, 50)
        Me.lbl_object.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_object.Name = "lbl_object"
        Me.lbl_object.Size = New System.Drawing.Size(46, 18)
        Me.lbl_object.TabIndex = 27
        Me.lbl_object.Text = "lbl_object"
        '
        'lbl_due_date
        '
        Me.lbl_due_date.Location = New System.Drawing.Point(9, 68)
        Me.lbl_due_date.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_due_date.Name = "lbl_due_date"
        Me.lbl_due_date.Size = New System.Drawing.Size(46, 18)
        Me.lbl_due_date.TabIndex = 28
        Me.lbl_due_date.Text = "lbl_due_date"
        '
        'lbl_done_date
        '
        Me.lbl_done_date.Location = New System.Drawing.Point(10, 86)
        Me.lbl_done_date.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_done_date.Name = "lbl_done_date"
        Me.lbl_done_date.Size = New System.Drawing.Size(46, 18)
        Me.lbl_done_date.TabIndex = 29
        Me.lbl_done_date.Text = "lbl_done_date"
        '
        'lbl_id
        '
        Me.lbl_id.Location = New System.Drawing.Point(266, -1)
        Me.lbl_id.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Size = New System.Drawing.Size(32, 13)
        Me.lbl_id.TabIndex = 30
        Me.lbl_id.Text = "lbl_id"
        Me.lbl_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_date
        '
        Me.txt_date.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_date.Location = New System.Drawing.Point(56, 1)
        Me.txt_date.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_date.Name = "txt_date"
        Me.txt_date.ReadOnly = True
        Me.txt_date.Size = New System.Drawing.Size(51, 13)
        Me.txt_date.TabIndex = 31
        Me.txt_date.TabStop = False
        Me.txt_date.Text = "txt_date"
        '
        'txt_project
        '
        Me.txt_project.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_project.Location = New System.Drawing.Point(56, 16)
        Me.txt_project.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_project.Name = "txt_project"
        Me.txt_project.ReadOnly = True
        Me.txt_project.Size = New System.Drawing.Size(51, 13)
        Me.txt_project.TabIndex = 32
        Me.txt_project.TabStop = False
        Me.txt_project.Text = "txt_project"
        '
        'txt_refcust
        '
        Me.txt_refcust.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_refcust.Location = New System.Drawing.Point(56, 36)
        Me.txt_refcust.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_refcust.Name = "txt_refcust"
        Me.txt_refcust.ReadOnly = True
        Me.txt_refcust.Size = New System.Drawing.Size(51, 13)
        Me.txt_refcust.TabIndex = 33
        Me.txt_refcust.TabStop = False
        Me.txt_refcust.Text = "txt_refcust"
        '
        'txt_object
        '
        Me.txt_object.AcceptsReturn = True
        Me.txt_object.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_object.Location = New System.Drawing.Point(56, 52)
        Me.txt_object.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_object.Multiline = True
        Me.txt_object.Name = "txt_object"
        Me.txt_object.ReadOnly = True
        Me.txt_object.Size = New System.Drawing.Size(51, 20)
        Me.txt_object.TabIndex = 34
        Me.txt_object.TabStop = False
        Me.txt_object.Text = "txt_object"
        '
        'txt_due_date
        '
        Me.txt_due_date.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_due_date.Location = New System.Drawing.Point(56, 71)
        Me.txt_due_date.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_due_date.Name = "txt_due_date"
        Me.txt_due_date.ReadOnly = True
        Me.txt_due_date.Size = New System.Drawing.Size(51, 13)
        Me.txt_due_date.TabIndex = 35
        Me.txt_due_date.TabStop = False
        Me.txt_due_date.Text = "txt_due_date"
        '
        'txt_done_date
        '
        Me.txt_done_date.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_done_date.Location = New System.Drawing.Point(56, 86)
        Me.txt_done_date.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_done_date.Name = "txt_done_date"
        Me.txt_done_date.ReadOnly = True
        Me.txt_done_date.Size = New System.Drawing.Size(51, 13)
        Me.txt_done_date.TabIndex = 36
        Me.txt_done_date.TabStop = False
        Me.txt_done_date.Text = "txt_done_date"
        '
        'lbl_totalht
        '
        Me.lbl_totalht.Location = New System.Drawing.Point(121, 1)
        Me.lbl_totalht.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_totalht.Name = "lbl_totalht"
        Me.lbl_totalht.Size = New System.Drawing.Size(46, 18)
        Me.lbl_totalht.TabIndex = 37
        Me.lbl_totalht.Text = "lbl_totalht"
        '
        'lbl_costs
        '
        Me.lbl_costs.Location = New System.Drawing.Point(121, 21)
        Me.lbl_costs.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_costs.Name = "lbl_costs"
        Me.lbl_costs.Size = New System.Drawing.Size(46, 18)
        Me.lbl_costs.TabIndex = 38
        Me.lbl_costs.Text = "lbl_costs"
        '
        'lbl_margin
        '
        Me.lbl_margin.Location = New System.Drawing.Point(121, 42)
        Me.lbl_margin.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_margin.Name = "lbl_margin"
        Me.lbl_margin.Size = New System.Drawing.Size(46, 18)
        Me.lbl_margin.TabIndex = 39
        Me.lbl_margin.Text = "lbl_margin"
        '
        'lbl_invoice_nb
        '
        Me.lbl_invoice_nb.Location = New System.Drawing.Point(121, 58)
        Me.lbl_invoice_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_invoice_nb.Name = "lbl_invoice_nb"
        Me.lbl_invoice_nb.Size = New System.Drawing.Size(46, 18)
        Me.lbl_invoice_nb.TabIndex = 40
        Me.lbl_invoice_nb.Text = "lbl_invoice_nb"
        '
        'txt_totalht
        '
        Me.txt_totalht.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_totalht.Location = New System.Drawing.Point(178, 1)
        Me.txt_totalht.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_totalht.Name = "txt_totalht"
        Me.txt_totalht.ReadOnly = True
        Me.txt_totalht.Size = New System.Drawing.Size(51, 13)
        Me.txt_totalht.TabIndex = 41
        Me.txt_totalht.TabStop = False
        Me.txt_totalht.Text = "txt_totalht"
        '
        'txt_costs
        '
        Me.txt_costs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_costs.Location = New System.Drawing.Point(178, 21)
        Me.txt_costs.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_costs.Name = "txt_costs"
        Me.txt_costs.ReadOnly = True
        Me.txt_costs.Size = New System.Drawing.Size(51, 13)
        Me.txt_costs.TabIndex = 42
        Me.txt_costs.TabStop = False
        Me.txt_costs.Text = "txt_costs"
        '
        'txt_margin
        '
        Me.txt_margin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_margin.Location = New System.Drawing.Point(178, 41)
        Me.txt_margin.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_margin.Name = "txt_margin"
        Me.txt_margin.ReadOnly = True
        Me.txt_margin.Size = New System.Drawing.Size(51, 13)
        Me.txt_margin.TabIndex = 43
        Me.txt_margin.TabStop = False
        Me.txt_margin.Text = "txt_margin"
        '
        'txt_invoice_nb
        '
        Me.txt_invoice_nb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_invoice_nb.Location = New System.Drawing.Point(178, 61)
        Me.txt_invoice_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_invoice_nb.Name = "txt_invoice_nb"
        Me.txt_invoice_nb.ReadOnly = True
        Me.txt_invoice_nb.Size = New System.Drawing.Size(51, 13)
        Me.txt_invoice_nb.TabIndex = 44
        Me.txt_invoice_nb.TabStop = False
        Me.txt_invoice_nb.Text = "txt_invoice_nb"
        '
        'bt_info
        '
        Me.bt_info.Location = New System.Drawing.Point(168, 77)
        Me.bt_info.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_info.Name = "bt_info"
        Me.bt_info.Size = New System.Drawing.Size(75, 23)
        Me.bt_info.TabIndex = 45
        Me.bt_info.TabStop = False
        Me.bt_info.Text = "bt_info"
        Me.bt_info.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_info.UseVisualStyleBackColor = True
        '
        'dgv_contacts
        '
        Me.dgv_contacts.AllowUserToAddRows = False
        Me.dgv_contacts.AllowUserToDeleteRows = False
        Me.dgv_contacts.AllowUserToResizeColumns = False
        Me.dgv_contacts.AllowUserToResizeRows = False
        Me.dgv_contacts.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_contacts.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_contacts.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_contacts.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_contacts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_contacts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_contacts_col_1, Me.dgv_contacts_col_2, Me.dgv_contacts_col_3, Me.dgv_contacts_col_4, Me.dgv_contacts_col_5, Me.dgv_contacts_col_6, Me.dgv_contacts_col_7, Me.dgv_contacts_col_id})
        Me.dgv_contacts.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_contacts.EnableHeadersVisualStyles = False
        Me.dgv_contacts.Location = New System.Drawing.Point(832, 146)
        Me.dgv_contacts.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_contacts.Name = "dgv_contacts"
        Me.dgv_contacts.ReadOnly = True
        Me.dgv_contacts.RowHeadersVisible = False
        Me.dgv_contacts.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_contacts.Size = New System.Drawing.Size(134, 24)
        Me.dgv_contacts.TabIndex = 47
        Me.dgv_contacts.TabStop = False
        '
        'dgv_contacts_col_1
        '
        Me.dgv_contacts_col_1.HeaderText = "dgv_contacts_col_1"
        Me.dgv_contacts_col_1.Name = "dgv_contacts_col_1"
        Me.dgv_contacts_col_1.ReadOnly = True
        '
        'dgv_contacts_col_2
        '
        Me.dgv_contacts_col_2.HeaderText = "dgv_contacts_col_2"
        Me.dgv_contacts_col_2.Name = "dgv_contacts_col_2"
        Me.dgv_contacts_col_2.ReadOnly = True
        '
        'dgv_contacts_col_3
        '
        Me.dgv_contacts_col_3.HeaderText = "dgv_contacts_col_3"
        Me.dgv_contacts_col_3.Name = "dgv_contacts_col_3"
        Me.dgv_contacts_col_3.ReadOnly = True
        '
        'dgv_contacts_col_4
        '
        Me.dgv_contacts_col_4.HeaderText = "dgv_contacts_col_4"
        Me.dgv_contacts_col_4.Name = "dgv_contacts_col_4"
        Me.dgv_contacts_col_4.ReadOnly = True
        '
        'dgv_contacts_col_5
        '
        Me.dgv_contacts_col_5.HeaderText = "dgv_contacts_col_5"
        Me.dgv_contacts_col_5.Name = "dgv_contacts_col_5"
        Me.dgv_contacts_col_5.ReadOnly = True
        '
        'dgv_contacts_col_6
        '
        Me.dgv_contacts_col_6.HeaderText = "dgv_contacts_col_6"
        Me.dgv_contacts_col_6.Name = "dgv_contacts_col_6"
        Me.dgv_contacts_col_6.ReadOnly = True
        '
        'dgv_contacts_col_7
        '
        Me.dgv_contacts_col_7.HeaderText = "dgv_contacts_col_7"
        Me.dgv_contacts_col_7.Name = "dgv_contacts_col_7"
        Me.dgv_contacts_col_7.ReadOnly = True
        '
        'dgv_contacts_col_id
        '
        Me.dgv_contacts_col_id.HeaderText = "dgv_contacts_col_id"
        Me.dgv_contacts_col_id.Name = "dgv_contacts_col_id"
        Me.dgv_contacts_col_id.ReadOnly = True
        '
        'lbl_contacts
        '
        Me.lbl_contacts.Location = New System.Drawing.Point(867, 127)
        Me.lbl_contacts.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_contacts.Name = "lbl_contacts"
        Me.lbl_contacts.Size = New System.Drawing.Size(52, 18)
        Me.lbl_contacts.TabIndex = 46
        Me.lbl_contacts.Text = "lbl_contacts"
        Me.lbl_contacts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_note
        '
        Me.txt_note.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_note.Location = New System.Drawing.Point(832, 199)
        Me.txt_note.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_note.Multiline = True
        Me.txt_note.Name = "txt_note"
        Me.txt_note.ReadOnly = True
        Me.txt_note.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_note.Size = New System.Drawing.Size(100, 20)
        Me.txt_note.TabIndex = 49
        Me.txt_note.TabStop = False
        Me.txt_note.Text = "txt_note"
        '
        'lbl_note
        '
        Me.lbl_note.Location = New System.Drawing.Point(829, 174)
        Me.lbl_note.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_note.Name = "lbl_note"
        Me.lbl_note.Size = New System.Drawing.Size(52, 18)
        Me.lbl_note.TabIndex = 48
        Me.lbl_note.Text = "lbl_note"
        Me.lbl_note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_order_main
        '
        Me.lbl_order_main.Location = New System.Drawing.Point(673, -1)
        Me.lbl_order_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_order_main.Name = "lbl_order_main"
        Me.lbl_order_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_order_main.TabIndex = 50
        Me.lbl_order_main.Text = "lbl_order_main"
        Me.lbl_order_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_costs_main
        '
        Me.lbl_costs_main.Location = New System.Drawing.Point(842, -1)
        Me.lbl_costs_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_costs_main.Name = "lbl_costs_main"
        Me.lbl_costs_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_costs_main.TabIndex = 51
        Me.lbl_costs_main.Text = "lbl_costs_main"
        Me.lbl_costs_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgv_detail
        '
        Me.dgv_detail.AllowUserToAddRows = False
        Me.dgv_detail.AllowUserToDeleteRows = False
        Me.dgv_detail.AllowUserToResizeColumns = False
        Me.dgv_detail.AllowUserToResizeRows = False
        Me.dgv_detail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_detail.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_detail.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_detail.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_detail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_detail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_cat_lst, Me.col_lng_s_lst, Me.col_lng_t_lst, Me.col_rate, Me.col_qty, Me.col_total, Me.col_id_dtl, Me.col_id_ord, Me.col_id_inv, Me.col_id_est, Me.col_id_cat, Me.col_id_lng_s, Me.col_id_lng_t})
        Me.dgv_detail.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_detail.EnableHeadersVisualStyles = False
        Me.dgv_detail.Location = New System.Drawing.Point(662, 18)
        Me.dgv_detail.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_detail.Name = "dgv_detail"
        Me.dgv_detail.ReadOnly = True
        Me.dgv_detail.RowHeadersVisible = False
        Me.dgv_detail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_detail.Size = New System.Drawing.Size(134, 24)
        Me.dgv_detail.TabIndex = 52
        Me.dgv_detail.TabStop = False
        '
        'col_cat_lst
        '
        Me.col_cat_lst.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col_cat_lst.HeaderText = "col_cat_lst"
        Me.col_cat_lst.Name = "col_cat_lst"
        Me.col_cat_lst.ReadOnly = True
        Me.col_cat_lst.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.col_cat_lst.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'col_lng_s_lst
        '
        Me.col_lng_s_lst.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col_lng_s_lst.HeaderText = "col_lng_s_lst"
        Me.col_lng_s_lst.Name = "col_lng_s_lst"
        Me.col_lng_s_lst.ReadOnly = True
        Me.col_lng_s_lst.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.col_lng_s_lst.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'col_lng_t_lst
        '
        Me.col_lng_t_lst.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col_lng_t_lst.HeaderText = "col_lng_t_lst"
        Me.col_lng_t_lst.Name = "col_lng_t_lst"
        Me.col_lng_t_lst.ReadOnly = True
        Me.col_lng_t_lst.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.col_lng_t_lst.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'col_rate
        '
        Me.col_rate.HeaderText = "col_rate"
        Me.col_rate.Name = "col_rate"
        Me.col_rate.ReadOnly = True
        '
        'col_qty
        '
        Me.col_qty.HeaderText = "col_qty"
        Me.col_qty.Name = "col_qty"
        Me.col_qty.ReadOnly = True
        '
        'col_total
        '
        Me.col_total.HeaderText = "col_total"
        Me.col_total.Name = "col_total"
        Me.col_total.ReadOnly = True
        '
        'col_id_dtl
        '
        Me.col_id_dtl.HeaderText = "col_id_dtl"
        Me.col_id_dtl.Name = "col_id_dtl"
        Me.col_id_dtl.ReadOnly = True
        '
        'col_id_ord
        '
        Me.col_id_ord.HeaderText = "col_id_ord"
        Me.col_id_ord.Name = "col_id_ord"
        Me.col_id_ord.ReadOnly = True
        '
        'col_id_inv
        '
        Me.col_id_inv.HeaderText = "col_id_inv"
        Me.col_id_inv.Name = "col_id_inv"
        Me.col_id_inv.ReadOnly = True
        '
        'col_id_est
        '
        Me.col_id_est.HeaderText = "col_id_est"
        Me.col_id_est.Name = "col_id_est"
        Me.col_id_est.ReadOnly = True
        '
        'col_id_cat
        '
        Me.col_id_cat.HeaderText = "col_id_cat"
        Me.col_id_cat.Name = "col_id_cat"
        Me.col_id_cat.ReadOnly = True
        '
        'col_id_lng_s
        '
        Me.col_id_lng_s.HeaderText = "col_id_lng_s"
        Me.col_id_lng_s.Name = "col_id_lng_s"
        Me.col_id_lng_s.ReadOnly = True
        '
        'col_id_lng_t
        '
        Me.col_id_lng_t.HeaderText = "col_id_lng_t"
        Me.col_id_lng_t.Name = "col_id_lng_t"
        Me.col_id_lng_t.ReadOnly = True
        '
        'dgv_detail_costs
        '
        Me.dgv_detail_costs.AllowUserToAddRows = False
        Me.dgv_detail_costs.AllowUserToDeleteRows = False
        Me.dgv_detail_costs.AllowUserToResizeColumns = False
        Me.dgv_detail_costs.AllowUserToResizeRows = False
        Me.dgv_detail_costs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_detail_costs.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_detail_costs.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_detail_costs.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_detail_costs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_detail_costs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_cst_supp_lst, Me.col_cst_cat_lst, Me.col_cst_lng_s_lst, Me.col_cst_lng_t_lst, Me.col_cst_rate, Me.col_cst_qty, Me.col_cst_total, Me.col_cst_id_dtl, Me.col_cst_id_ord, Me.col_cst_id_prch, Me.col_cst_id_supp, Me.col_cst_id_cat, Me.col_cst_id_lng_s, Me.col_cst_id_lng_t})
        Me.dgv_detail_costs.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_detail_costs.EnableHeadersVisualStyles = False
        Me.dgv_detail_costs.Location = New System.Drawing.Point(826, 18)
        Me.dgv_detail_costs.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_detail_costs.Name = "dgv_detail_costs"
        Me.dgv_detail_costs.ReadOnly = True
        Me.dgv_detail_costs.RowHeadersVisible = False
        Me.dgv_detail_costs.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_detail_costs.Size = New System.Drawing.Size(134, 24)
        Me.dgv_detail_costs.TabIndex = 53
        Me.dgv_detail_costs.TabStop = False
        '
        'col_cst_supp_lst
        '
        Me.col_cst_supp_lst.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col_cst_supp_lst.HeaderText = "col_cst_supp_lst"
        Me.col_cst_supp_lst.Name = "col_cst_supp_lst"
        Me.col_cst_supp_lst.ReadOnly = True
        '
        'col_cst_cat_lst
        '
        Me.col_cst_cat_lst.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col_cst_cat_lst.HeaderText = "col_cst_cat_lst"
        Me.col_cst_cat_lst.Name = "col_cst_cat_lst"
        Me.col_cst_cat_lst.ReadOnly = True
        '
        'col_cst_lng_s_lst
        '
        Me.col_cst_lng_s_lst.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col_cst_lng_s_lst.HeaderText = "col_cst_lng_s_lst"
        Me.col_cst_lng_s_lst.Name = "col_cst_lng_s_lst"
        Me.col_cst_lng_s_lst.ReadOnly = True
        '
        'col_cst_lng_t_lst
        '
        Me.col_cst_lng_t_lst.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col_cst_lng_t_lst.HeaderText = "col_cst_lng_t_lst"
        Me.col_cst_lng_t_lst.Name = "col_cst_lng_t_lst"
        Me.col_cst_lng_t_lst.ReadOnly = True
        '
        'col_cst_rate
        '
        Me.col_cst_rate.HeaderText = "col_cst_rate"
        Me.col_cst_rate.Name = "col_cst_rate"
        Me.col_cst_rate.ReadOnly = True
        '
        'col_cst_qty
        '
        Me.col_cst_qty.HeaderText = "col_cst_qty"
        Me.col_cst_qty.Name = "col_cst_qty"
        Me.col_cst_qty.ReadOnly = True
        '
        'col_cst_total
        '
        Me.col_cst_total.HeaderText = "col_cst_total"
        Me.col_cst_total.Name = "col_cst_total"
        Me.col_cst_total.ReadOnly = True
        '
        'col_cst_id_dtl
        '
        Me.col_cst_id_dtl.HeaderText = "col_cst_id_dtl"
        Me.col_cst_id_dtl.Name = "col_cst_id_dtl"
        Me.col_cst_id_dtl.ReadOnly = True
        '
        'col_cst_id_ord
        '
        Me.col_cst_id_ord.HeaderText = "col_cst_id_ord"
        Me.col_cst_id_ord.Name = "col_cst_id_ord"
        Me.col_cst_id_ord.ReadOnly = True
        '
        'col_cst_id_prch
        '
        Me.col_cst_id_prch.HeaderText = "col_cst_id_prch"
        Me.col_cst_id_prch.Name = "col_cst_id_prch"
        Me.col_cst_id_prch.ReadOnly = True
        '
        'col_cst_id_supp
        '
        Me.col_cst_id_supp.HeaderText = "col_cst_id_supp"
        Me.col_cst_id_supp.Name = "col_cst_id_supp"
        Me.col_cst_id_supp.ReadOnly = True
        '
        'col_cst_id_cat
        '
        Me.col_cst_id_cat.HeaderText = "col_cst_id_cat"
        Me.col_cst_id_cat.Name = "col_cst_id_cat"
        Me.col_cst_id_cat.ReadOnly = True
        '
        'col_cst_id_lng_s
        '
        Me.col_cst_id_lng_s.HeaderText = "col_cst_id_lng_s"
        Me.col_cst_id_lng_s.Name = "col_cst_id_lng_s"
        Me.col_cst_id_lng_s.ReadOnly = True
        '
        'col_cst_id_lng_t
        '
        Me.col_cst_id_lng_t.HeaderText = "col_cst_id_lng_t"
        Me.col_cst_id_lng_t.Name = "col_cst_id_lng_t"
        Me.col_cst_id_lng_t.ReadOnly = True
        '
        'lbl_detail_total
        '
        Me.lbl_detail_total.Location = New System.Drawing.Point(662, 48)
        Me.lbl_detail_total.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_detail_total.Name = "lbl_detail_total"
        Me.lbl_detail_total.Size = New System.Drawing.Size(134, 18)
        Me.lbl_detail_total.TabIndex = 54
        Me.lbl_detail_total.Text = "lbl_detail_total"
        Me.lbl_detail_total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_detail_costs_total
        '
        Me.lbl_detail_costs_total.Location = New System.Drawing.Point(826, 50)
        Me.lbl_detail_costs_total.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_detail_costs_total.Name = "lbl_detail_costs_total"
        Me.lbl_detail_costs_total.Size = New System.Drawing.Size(134, 18)
        Me.lbl_detail_costs_total.TabIndex = 55
        Me.lbl_detail_costs_total.Text = "lbl_detail_costs_total"
        Me.lbl_detail_costs_total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'h_pnl
        '
        Me.h_pnl.Controls.Add(Me.h_lbl_id_est)
        Me.h_pnl.Controls.Add(Me.h_lbl_cntm)
        Me.h_pnl.Controls.Add(Me.h_lbl_ord_curr)
        Me.h_pnl.Controls.Add(Me.h_bt_cntm)
        Me.h_pnl.Controls.Add(Me.h_lbl_ord_year)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_inv)
        Me.h_pnl.Controls.Add(Me.h_lbl_ord_faddr)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_faddr)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_addr)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_cont)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_cust)
        Me.h_pnl.Controls.Add(Me.h_lbl_id)
        Me.h_pnl.Location = New System.Drawing.Point(3, 64)
        Me.h_pnl.Name = "h_pnl"
        Me.h_pnl.Size = New System.Drawing.Size(126, 223)
        Me.h_pnl.TabIndex = 111
        '
        'h_lbl_id_est
        '
        Me.h_lbl_id_est.Location = New System.Drawing.Point(18, 196)
        Me.h_lbl_id_est.Margin = New System.Windows.Forms.Padding(0)
        Me.h_lbl_id_est.Name = "h_lbl_id_est"
        Me.h_lbl_id_est.Size = New System.Drawing.Size(66, 18)
        Me.h_lbl_id_est.TabIndex = 58
        Me.h_lbl_id_est.Text = "h_lbl_id_est"
        '
        'h_lbl_cntm
        '
        Me.h_lbl_cntm.Location = New System.Drawing.Point(30, 185)
        Me.h_lbl_cntm.Margin = New System.Windows.Forms.Padding(0)
        Me.h_lbl_cntm.Name = "h_lbl_cntm"
        Me.h_lbl_cntm.Size = New System.Drawing.Size(46, 18)
        Me.h_lbl_cntm.TabIndex = 57
        Me.h_lbl_cntm.Text = "h_lbl_cntm"
        '
        'h_lbl_ord_curr
        '
        Me.h_lbl_ord_curr.AutoSize = True
        Me.h_lbl_ord_curr.Location = New System.Drawing.Point(16, 152)
        Me.h_lbl_ord_curr.Name = "h_lbl_ord_curr"
        Me.h_lbl_ord_curr.Size = New System.Drawing.Size(74, 13)
        Me.h_lbl_ord_curr.TabIndex = 12
        Me.h_lbl_ord_curr.Text = "h_lbl_ord_curr"
        '
        'h_bt_cntm
        '
        Me.h_bt_cntm.Location = New System.Drawing.Point(15, 165)
        Me.h_bt_cntm.Margin = New System.Windows.Forms.Padding(0)
        Me.h_bt_cntm.Name = "h_bt_cntm"
        Me.h_bt_cntm.Size = New System.Drawing.Size(69, 20)
        Me.h_bt_cntm.TabIndex = 56
        Me.h_bt_cntm.TabStop = False
        Me.h_bt_cntm.Text = "h_bt_cntm"
        Me.h_bt_cntm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.h_bt_cntm.UseVisualStyleBackColor = True
        '
        'h_lbl_ord_year
        '
        Me.h_lbl_ord_year.AutoSize = True
        Me.h_lbl_ord_year.Location = New System.Drawing.Point(16, 131)
        Me.h_lbl_ord_year.Name = "h_lbl_ord_year"
        Me.h_lbl_ord_year.Size = New System.Drawing.Size(76, 13)
        Me.h_lbl_ord_year.TabIndex = 11
        Me.h_lbl_ord_year.Text = "h_lbl_ord_year"
        '
        'h_lbl_id_inv
        '
        Me.h_lbl_id_inv.AutoSize = True
        Me.h_lbl_id_inv.Location = New System.Drawing.Point(24, 108)
        Me.h_lbl_id_inv.Name = "h_lbl_id_inv"
        Me.h_lbl_id_inv.Size = New System.Drawing.Size(63, 13)
        Me.h_lbl_id_inv.TabIndex = 10
        Me.h_lbl_id_inv.Text = "h_lbl_id_inv"
        '
        'h_lbl_ord_faddr
        '
        Me.h_lbl_ord_faddr.AutoSize = True
        Me.h_lbl_ord_faddr.Location = New System.Drawing.Point(25, 93)
        Me.h_lbl_ord_faddr.Name = "h_lbl_ord_faddr"
        Me.h_lbl_ord_faddr.Size = New System.Drawing.Size(80, 13)
        Me.h_lbl_ord_faddr.TabIndex = 9
        Me.h_lbl_ord_faddr.Text = "h_lbl_ord_faddr"
        '
        'h_lbl_id_faddr
        '
        Me.h_lbl_id_faddr.AutoSize = True
        Me.h_lbl_id_faddr.Location = New System.Drawing.Point(22, 77)
        Me.h_lbl_id_faddr.Name = "h_lbl_id_faddr"
        Me.h_lbl_id_faddr.Size = New System.Drawing.Size(73, 13)
        Me.h_lbl_id_faddr.TabIndex = 8
        Me.h_lbl_id_faddr.Text = "h_lbl_id_faddr"
        '
        'h_lbl_id_addr
        '
        Me.h_lbl_id_addr.AutoSize = True
        Me.h_lbl_id_addr.Location = New System.Drawing.Point(14, 57)
        Me.h_lbl_id_addr.Name = "h_lbl_id_addr"
        Me.h_lbl_id_addr.Size = New System.Drawing.Size(70, 13)
        Me.h_lbl_id_addr.TabIndex = 7
        Me.h_lbl_id_addr.Text = "h_lbl_id_addr"
        '
        'h_lbl_id_cont
        '
        Me.h_lbl_id_cont.AutoSize = True
        Me.h_lbl_id_cont.Location = New System.Drawing.Point(13, 40)
        Me.h_lbl_id_cont.Name = "h_lbl_id_cont"
        Me.h_lbl_id_cont.Size = New System.Drawing.Size(70, 13)
        Me.h_lbl_id_cont.TabIndex = 6
        Me.h_lbl_id_cont.Text = "h_lbl_id_cont"
        '
        'h_lbl_id_cust
        '
        Me.h_lbl_id_cust.AutoSize = True
        Me.h_lbl_id_cust.Location = New System.Drawing.Point(14, 25)
        Me.h_lbl_id_cust.Name = "h_lbl_id_cust"
        Me.h_lbl_id_cust.Size = New System.Drawing.Size(69, 13)
        Me.h_lbl_id_cust.TabIndex = 5
        Me.h_lbl_id_cust.Text = "h_lbl_id_cust"
        '
        'h_lbl_id
        '
        Me.h_lbl_id.AutoSize = True
        Me.h_lbl_id.Location = New System.Drawing.Point(12, 9)
        Me.h_lbl_id.Name = "h_lbl_id"
        Me.h_lbl_id.Size = New System.Drawing.Size(43, 13)
        Me.h_lbl_id.TabIndex = 4
        Me.h_lbl_id.Text = "h_lbl_id"
        '
        'bt_prch
        '
        Me.bt_prch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_prch.Location = New System.Drawing.Point(270, 76)
        Me.bt_prch.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_prch.Name = "bt_prch"
        Me.bt_prch.Size = New System.Drawing.Size(75, 23)
        Me.bt_prch.TabIndex = 56
        Me.bt_prch.TabStop = False
        Me.bt_prch.Text = "bt_prch"
        Me.bt_prch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_prch.UseVisualStyleBackColor = True
        '
        'rpv
        '
        Me.rpv.Location = New System.Drawing.Point(367, 68)
        Me.rpv.Name = "rpv"
        Me.rpv.Size = New System.Drawing.Size(111, 28)
        Me.rpv.TabIndex = 57
        Me.rpv.Visible = False
        '
        'frm_orders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(969, 514)
        Me.ContextMenuStrip = Me.cntm_frm
        Me.Controls.Add(Me.rpv)
        Me.Controls.Add(Me.bt_prch)
        Me.Controls.Add(Me.lbl_detail_costs_total)
        Me.Controls.Add(Me.lbl_detail_total)
        Me.Controls.Add(Me.dgv_detail_costs)
        Me.Controls.Add(Me.dgv_detail)
        Me.Controls.Add(Me.lbl_costs_main)
        Me.Controls.Add(Me.lbl_order_main)
        Me.Controls.Add(Me.txt_note)
        Me.Controls.Add(Me.lbl_note)
        Me.Controls.Add(Me.dgv_contacts)
        Me.Controls.Add(Me.lbl_contacts)
        Me.Controls.Add(Me.bt_info)
        Me.Controls.Add(Me.txt_invoice_nb)
        Me.Controls.Add(Me.txt_margin)
        Me.Controls.Add(Me.txt_costs)
        Me.Controls.Add(Me.txt_totalht)
        Me.Controls.Add(Me.lbl_invoice_nb)
        Me.Controls.Add(Me.lbl_margin)
        Me.Controls.Add(Me.lbl_costs)
        Me.Controls.Add(Me.lbl_totalht)
        Me.Controls.Add(Me.txt_done_date)
        Me.Controls.Add(Me.txt_due_date)
        Me.Controls.Add(Me.txt_object)
        Me.Controls.Add(Me.txt_refcust)
        Me.Controls.Add(Me.txt_project)
        Me.Controls.Add(Me.txt_date)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.lbl_done_date)
        Me.Controls.Add(Me.lbl_due_date)
        Me.Controls.Add(Me.lbl_object)
        Me.Controls.Add(Me.lbl_refcust)
        Me.Controls.Add(Me.lbl_project)
        Me.Controls.Add(Me.lbl_date)
        Me.Controls.Add(Me.txt_client)
        Me.Controls.Add(Me.pnl_faddr)
        Me.Controls.Add(Me.pnl_addr)
        Me.Controls.Add(Me.lbl_client)
        Me.Controls.Add(Me.lbl_faddr)
        Me.Controls.Add(Me.lbl_addr)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_orders"
        Me.Opacity = 0R
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.tbc_1, 0)
        Me.Controls.SetChildIndex(Me.lst_listing, 0)
        Me.Controls.SetChildIndex(Me.lbl_counter, 0)
        Me.Controls.SetChildIndex(Me.pct_left, 0)
        Me.Controls.SetChildIndex(Me.pct_right, 0)
        Me.Controls.SetChildIndex(Me.lbl_addr, 0)
        Me.Controls.SetChildIndex(Me.lbl_faddr, 0)
        Me.Controls.SetChildIndex(Me.lbl_client, 0)
        Me.Controls.SetChildIndex(Me.pnl_addr, 0)
        Me.Controls.SetChildIndex(Me.pnl_faddr, 0)
        Me.Controls.SetChildIndex(Me.txt_client, 0)
        Me.Controls.SetChildIndex(Me.lbl_date, 0)
        Me.Controls.SetChildIndex(Me.lbl_project, 0)
        Me.Controls.SetChildIndex(Me.lbl_refcust, 0)
        Me.Controls.SetChildIndex(Me.lbl_object, 0)
        Me.Controls.SetChildIndex(Me.lbl_due_date, 0)
        Me.Controls.SetChildIndex(Me.lbl_done_date, 0)
        Me.Controls.SetChildIndex(Me.lbl_id, 0)
        Me.Controls.SetChildIndex(Me.txt_date, 0)
        Me.Controls.SetChildIndex(Me.txt_project, 0)
        Me.Controls.SetChildIndex(Me.txt_refcust, 0)
        Me.Controls.SetChildIndex(Me.txt_object, 0)
        Me.Controls.SetChildIndex(Me.txt_due_date, 0)
        Me.Controls.SetChildIndex(Me.txt_done_date, 0)
        Me.Controls.SetChildIndex(Me.lbl_totalht, 0)
        Me.Controls.SetChildIndex(Me.lbl_costs, 0)
        Me.Controls.SetChildIndex(Me.lbl_margin, 0)
        Me.Controls.SetChildIndex(Me.lbl_invoice_nb, 0)
        Me.Controls.SetChildIndex(Me.txt_totalht, 0)
        Me.Controls.SetChildIndex(Me.txt_costs, 0)
        Me.Controls.SetChildIndex(Me.txt_margin, 0)
        Me.Controls.SetChildIndex(Me.txt_invoice_nb, 0)
        Me.Controls.SetChildIndex(Me.bt_info, 0)
        Me.Controls.SetChildIndex(Me.lbl_contacts, 0)
        Me.Controls.SetChildIndex(Me.dgv_contacts, 0)
        Me.Controls.SetChildIndex(Me.lbl_note, 0)
        Me.Controls.SetChildIndex(Me.txt_note, 0)
        Me.Controls.SetChildIndex(Me.lbl_order_main, 0)
        Me.Controls.SetChildIndex(Me.lbl_costs_main, 0)
        Me.Controls.SetChildIndex(Me.dgv_detail, 0)
        Me.Controls.SetChildIndex(Me.dgv_detail_costs, 0)
        Me.Controls.SetChildIndex(Me.lbl_detail_total, 0)
        Me.Controls.SetChildIndex(Me.lbl_detail_costs_total, 0)
        Me.Controls.SetChildIndex(Me.bt_prch, 0)
        Me.Controls.SetChildIndex(Me.rpv, 0)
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
        Me.pnl_addr.ResumeLayout(False)
        Me.pnl_addr.PerformLayout()
        Me.pnl_faddr.ResumeLayout(False)
        Me.pnl_faddr.PerformLayout()
        CType(Me.dgv_contacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_detail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_detail_costs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.h_pnl.ResumeLayout(False)
        Me.h_pnl.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
