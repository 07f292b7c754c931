<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_orders_cst
    Inherits Bralenix.frm_01_mod

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_orders_cst))
        Me.txt_invoice_nb = New System.Windows.Forms.TextBox
        Me.txt_margin = New System.Windows.Forms.TextBox
        Me.txt_costs = New System.Windows.Forms.TextBox
        Me.txt_totalht = New System.Windows.Forms.TextBox
        Me.lbl_invoice_nb = New System.Windows.Forms.Label
        Me.lbl_margin = New System.Windows.Forms.Label
        Me.lbl_costs = New System.Windows.Forms.Label
        Me.lbl_totalht = New System.Windows.Forms.Label
        Me.txt_done_date = New System.Windows.Forms.TextBox
        Me.txt_due_date = New System.Windows.Forms.TextBox
        Me.txt_object = New System.Windows.Forms.TextBox
        Me.txt_refcust = New System.Windows.Forms.TextBox
        Me.txt_project = New System.Windows.Forms.TextBox
        Me.txt_date = New System.Windows.Forms.TextBox
        Me.lbl_done_date = New System.Windows.Forms.Label
        Me.lbl_due_date = New System.Windows.Forms.Label
        Me.lbl_object = New System.Windows.Forms.Label
        Me.lbl_refcust = New System.Windows.Forms.Label
        Me.lbl_project = New System.Windows.Forms.Label
        Me.lbl_date = New System.Windows.Forms.Label
        Me.lbl_id = New System.Windows.Forms.Label
        Me.txt_client = New System.Windows.Forms.TextBox
        Me.lbl_client = New System.Windows.Forms.Label
        Me.pnl_addr = New System.Windows.Forms.Panel
        Me.txt_country = New System.Windows.Forms.TextBox
        Me.txt_city = New System.Windows.Forms.TextBox
        Me.txt_pcode = New System.Windows.Forms.TextBox
        Me.txt_addr_2 = New System.Windows.Forms.TextBox
        Me.txt_addr_1 = New System.Windows.Forms.TextBox
        Me.lbl_addr = New System.Windows.Forms.Label
        Me.pnl_faddr = New System.Windows.Forms.Panel
        Me.txt_fpcode = New System.Windows.Forms.TextBox
        Me.txt_fcountry = New System.Windows.Forms.TextBox
        Me.txt_faddr_2 = New System.Windows.Forms.TextBox
        Me.txt_fcity = New System.Windows.Forms.TextBox
        Me.txt_faddr_1 = New System.Windows.Forms.TextBox
        Me.lbl_faddr = New System.Windows.Forms.Label
        Me.lbl_detail_total = New System.Windows.Forms.Label
        Me.lbl_order_main = New System.Windows.Forms.Label
        Me.lbl_detail_costs_total = New System.Windows.Forms.Label
        Me.dgv_detail_costs = New System.Windows.Forms.DataGridView
        Me.col_cst_supp_lst = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col_cst_cat_lst = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col_cst_lng_s_lst = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col_cst_lng_t_lst = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col_cst_rate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_cst_qty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_cst_total = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_cst_id_dtl = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_cst_id_ord = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_cst_id_prch = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_cst_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_cst_id_cat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_cst_id_lng_s = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_cst_id_lng_t = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lbl_costs_main = New System.Windows.Forms.Label
        Me.txt_note = New System.Windows.Forms.TextBox
        Me.lbl_note = New System.Windows.Forms.Label
        Me.dgv_contacts = New System.Windows.Forms.DataGridView
        Me.dgv_contacts_col_1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_contacts_col_2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_contacts_col_3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_contacts_col_4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_contacts_col_5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_contacts_col_6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_contacts_col_7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_contacts_col_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lbl_contacts = New System.Windows.Forms.Label
        Me.h_pnl = New System.Windows.Forms.Panel
        Me.h_lbl_ord_curr = New System.Windows.Forms.Label
        Me.h_lbl_ord_year = New System.Windows.Forms.Label
        Me.h_lbl_id_inv = New System.Windows.Forms.Label
        Me.h_lbl_ord_faddr = New System.Windows.Forms.Label
        Me.h_lbl_id_faddr = New System.Windows.Forms.Label
        Me.h_lbl_id_addr = New System.Windows.Forms.Label
        Me.h_lbl_id_cont = New System.Windows.Forms.Label
        Me.h_lbl_id_cust = New System.Windows.Forms.Label
        Me.h_lbl_id = New System.Windows.Forms.Label
        Me.rpv = New Microsoft.Reporting.WinForms.ReportViewer
        Me.dgv_detail = New System.Windows.Forms.DataGridView
        Me.col_cat_lst = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col_lng_s_lst = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col_lng_t_lst = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col_rate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_qty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_total = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_dtl = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_ord = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_inv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_est = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_cat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_lng_s = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_lng_t = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tbc_1.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        Me.pnl_b.SuspendLayout()
        Me.pnl_c.SuspendLayout()
        Me.tbp_01.SuspendLayout()
        Me.gbx_list.SuspendLayout()
        Me.lbl_main.SuspendLayout()
        Me.pnl_addr.SuspendLayout()
        Me.pnl_faddr.SuspendLayout()
        CType(Me.dgv_detail_costs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_contacts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.h_pnl.SuspendLayout()
        CType(Me.dgv_detail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_1
        '
        Me.txt_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.txt_1.ForeColor = System.Drawing.Color.DarkBlue
        Me.txt_1.Location = New System.Drawing.Point(44, 49)
        Me.txt_1.Size = New System.Drawing.Size(350, 25)
        Me.txt_1.TabStop = False
        '
        'tbc_1
        '
        Me.tbc_1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.tbc_1.ItemSize = New System.Drawing.Size(166, 25)
        Me.tbc_1.Location = New System.Drawing.Point(30, 105)
        Me.tbc_1.MinimumSize = New System.Drawing.Size(700, 300)
        Me.tbc_1.Size = New System.Drawing.Size(874, 487)
        Me.tbc_1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        '
        'tbp_02
        '
        Me.tbp_02.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_02.Location = New System.Drawing.Point(4, 29)
        Me.tbp_02.Size = New System.Drawing.Size(866, 454)
        Me.tbp_02.UseVisualStyleBackColor = False
        '
        'tbp_03
        '
        Me.tbp_03.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_03.Location = New System.Drawing.Point(4, 29)
        Me.tbp_03.Size = New System.Drawing.Size(866, 454)
        Me.tbp_03.UseVisualStyleBackColor = False
        '
        'tbp_04
        '
        Me.tbp_04.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_04.Location = New System.Drawing.Point(4, 29)
        Me.tbp_04.Size = New System.Drawing.Size(866, 454)
        Me.tbp_04.UseVisualStyleBackColor = False
        '
        'tbp_05
        '
        Me.tbp_05.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_05.Location = New System.Drawing.Point(4, 29)
        Me.tbp_05.Size = New System.Drawing.Size(866, 454)
        Me.tbp_05.UseVisualStyleBackColor = False
        '
        'pnl_a
        '
        Me.pnl_a.BackColor = System.Drawing.Color.DarkBlue
        Me.pnl_a.Controls.Add(Me.rpv)
        Me.pnl_a.Location = New System.Drawing.Point(0, 0)
        Me.pnl_a.Size = New System.Drawing.Size(1093, 80)
        Me.pnl_a.Controls.SetChildIndex(Me.rpv, 0)
        Me.pnl_a.Controls.SetChildIndex(Me.lbl_title, 0)
        Me.pnl_a.Controls.SetChildIndex(Me.lbl_subtitle, 0)
        Me.pnl_a.Controls.SetChildIndex(Me.lst_selection, 0)
        '
        'lst_selection
        '
        Me.lst_selection.BackColor = System.Drawing.Color.SlateGray
        Me.lst_selection.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lst_selection.ForeColor = System.Drawing.Color.White
        Me.lst_selection.Location = New System.Drawing.Point(30, 48)
        Me.lst_selection.Size = New System.Drawing.Size(180, 22)
        Me.lst_selection.TabStop = False
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_subtitle.ForeColor = System.Drawing.Color.White
        Me.lbl_subtitle.Location = New System.Drawing.Point(546, 48)
        Me.lbl_subtitle.Size = New System.Drawing.Size(526, 22)
        '
        'lbl_title
        '
        Me.lbl_title.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_title.ForeColor = System.Drawing.Color.White
        Me.lbl_title.Location = New System.Drawing.Point(546, 20)
        Me.lbl_title.Size = New System.Drawing.Size(526, 25)
        '
        'pnl_b
        '
        Me.pnl_b.BackColor = System.Drawing.Color.DarkBlue
        Me.pnl_b.Location = New System.Drawing.Point(0, 612)
        Me.pnl_b.Size = New System.Drawing.Size(1093, 35)
        '
        'lbl_type
        '
        Me.lbl_type.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_type.ForeColor = System.Drawing.Color.White
        Me.lbl_type.Location = New System.Drawing.Point(30, 7)
        Me.lbl_type.Size = New System.Drawing.Size(69, 19)
        '
        'pnl_c
        '
        Me.pnl_c.BackColor = System.Drawing.Color.White
        Me.pnl_c.Controls.Add(Me.h_pnl)
        Me.pnl_c.Location = New System.Drawing.Point(904, 130)
        Me.pnl_c.MinimumSize = New System.Drawing.Size(96, 375)
        Me.pnl_c.Size = New System.Drawing.Size(189, 462)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_option, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_print, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_view, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_close, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.h_pnl, 0)
        '
        'bt_close
        '
        Me.bt_close.BackColor = System.Drawing.Color.LightGray
        Me.bt_close.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_close.FlatAppearance.BorderSize = 0
        Me.bt_close.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_close.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_close.ForeColor = System.Drawing.Color.Black
        Me.bt_close.Location = New System.Drawing.Point(46, 437)
        Me.bt_close.Size = New System.Drawing.Size(96, 25)
        Me.bt_close.Text = ""
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'bt_view
        '
        Me.bt_view.BackColor = System.Drawing.Color.LightGray
        Me.bt_view.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_view.FlatAppearance.BorderSize = 0
        Me.bt_view.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_view.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_view.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_view.ForeColor = System.Drawing.Color.Black
        Me.bt_view.Location = New System.Drawing.Point(46, 224)
        Me.bt_view.Size = New System.Drawing.Size(96, 25)
        Me.bt_view.Text = ""
        Me.bt_view.UseVisualStyleBackColor = False
        '
        'bt_print
        '
        Me.bt_print.BackColor = System.Drawing.Color.LightGray
        Me.bt_print.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_print.FlatAppearance.BorderSize = 0
        Me.bt_print.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_print.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_print.ForeColor = System.Drawing.Color.Black
        Me.bt_print.Location = New System.Drawing.Point(46, 185)
        Me.bt_print.Size = New System.Drawing.Size(96, 25)
        Me.bt_print.Text = ""
        Me.bt_print.UseVisualStyleBackColor = False
        '
        'bt_option
        '
        Me.bt_option.BackColor = System.Drawing.Color.LightGray
        Me.bt_option.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_option.FlatAppearance.BorderSize = 0
        Me.bt_option.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_option.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_option.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_option.ForeColor = System.Drawing.Color.Black
        Me.bt_option.Location = New System.Drawing.Point(46, 0)
        Me.bt_option.Size = New System.Drawing.Size(96, 25)
        Me.bt_option.Text = ""
        Me.bt_option.UseVisualStyleBackColor = False
        '
        'tbp_01
        '
        Me.tbp_01.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_01.Controls.Add(Me.lbl_main)
        Me.tbp_01.Controls.Add(Me.gbx_list)
        Me.tbp_01.Location = New System.Drawing.Point(4, 29)
        Me.tbp_01.Size = New System.Drawing.Size(866, 454)
        '
        'txt_2
        '
        Me.txt_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txt_2.ForeColor = System.Drawing.Color.DarkBlue
        Me.txt_2.Location = New System.Drawing.Point(44, 79)
        Me.txt_2.Size = New System.Drawing.Size(350, 14)
        Me.txt_2.TabStop = False
        '
        'gbx_list
        '
        Me.gbx_list.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.gbx_list.ForeColor = System.Drawing.Color.Gray
        Me.gbx_list.Location = New System.Drawing.Point(44, 3)
        Me.gbx_list.Size = New System.Drawing.Size(600, 40)
        '
        'rb_list_6
        '
        Me.rb_list_6.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.rb_list_6.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_6.Location = New System.Drawing.Point(500, 16)
        Me.rb_list_6.Size = New System.Drawing.Size(66, 18)
        '
        'rb_list_5
        '
        Me.rb_list_5.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.rb_list_5.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_5.Location = New System.Drawing.Point(400, 16)
        Me.rb_list_5.Size = New System.Drawing.Size(66, 18)
        '
        'rb_list_4
        '
        Me.rb_list_4.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.rb_list_4.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_4.Location = New System.Drawing.Point(300, 16)
        Me.rb_list_4.Size = New System.Drawing.Size(66, 18)
        '
        'rb_list_3
        '
        Me.rb_list_3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.rb_list_3.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_3.Location = New System.Drawing.Point(200, 16)
        Me.rb_list_3.Size = New System.Drawing.Size(66, 18)
        '
        'rb_list_2
        '
        Me.rb_list_2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.rb_list_2.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_2.Location = New System.Drawing.Point(100, 16)
        Me.rb_list_2.Size = New System.Drawing.Size(66, 18)
        '
        'rb_list_1
        '
        Me.rb_list_1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.rb_list_1.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_1.Location = New System.Drawing.Point(8, 16)
        Me.rb_list_1.Size = New System.Drawing.Size(66, 18)
        '
        'lbl_main
        '
        Me.lbl_main.BackColor = System.Drawing.Color.SlateGray
        Me.lbl_main.Controls.Add(Me.lbl_counter)
        Me.lbl_main.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lbl_main.ForeColor = System.Drawing.Color.White
        Me.lbl_main.Location = New System.Drawing.Point(44, 50)
        Me.lbl_main.Size = New System.Drawing.Size(787, 17)
        Me.lbl_main.Text = ""
        '
        'lbl_counter
        '
        Me.lbl_counter.BackColor = System.Drawing.Color.SlateGray
        Me.lbl_counter.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lbl_counter.ForeColor = System.Drawing.Color.White
        Me.lbl_counter.Location = New System.Drawing.Point(752, 0)
        Me.lbl_counter.Size = New System.Drawing.Size(35, 0)
        '
        'txt_invoice_nb
        '
        Me.txt_invoice_nb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_invoice_nb.Location = New System.Drawing.Point(1247, 76)
        Me.txt_invoice_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_invoice_nb.Name = "txt_invoice_nb"
        Me.txt_invoice_nb.ReadOnly = True
        Me.txt_invoice_nb.Size = New System.Drawing.Size(51, 13)
        Me.txt_invoice_nb.TabIndex = 65
        Me.txt_invoice_nb.TabStop = False
        Me.txt_invoice_nb.Text = "txt_invoice_nb"
        '
        'txt_margin
        '
        Me.txt_margin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_margin.Location = New System.Drawing.Point(1247, 56)
        Me.txt_margin.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_margin.Name = "txt_margin"
        Me.txt_margin.ReadOnly = True
        Me.txt_margin.Size = New System.Drawing.Size(51, 13)
        Me.txt_margin.TabIndex = 64
        Me.txt_margin.TabStop = False
        Me.txt_margin.Text = "txt_margin"
        '
        'txt_costs
        '
        Me.txt_costs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_costs.Location = New System.Drawing.Point(1247, 36)
        Me.txt_costs.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_costs.Name = "txt_costs"
        Me.txt_costs.ReadOnly = True
        Me.txt_costs.Size = New System.Drawing.Size(51, 13)
        Me.txt_costs.TabIndex = 63
        Me.txt_costs.TabStop = False
        Me.txt_costs.Text = "txt_costs"
        '
        'txt_totalht
        '
        Me.txt_totalht.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_totalht.Location = New System.Drawing.Point(1247, 16)
        Me.txt_totalht.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_totalht.Name = "txt_totalht"
        Me.txt_totalht.ReadOnly = True
        Me.txt_totalht.Size = New System.Drawing.Size(51, 13)
        Me.txt_totalht.TabIndex = 62
        Me.txt_totalht.TabStop = False
        Me.txt_totalht.Text = "txt_totalht"
        '
        'lbl_invoice_nb
        '
        Me.lbl_invoice_nb.Location = New System.Drawing.Point(1190, 73)
        Me.lbl_invoice_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_invoice_nb.Name = "lbl_invoice_nb"
        Me.lbl_invoice_nb.Size = New System.Drawing.Size(46, 18)
        Me.lbl_invoice_nb.TabIndex = 61
        Me.lbl_invoice_nb.Text = "lbl_invoice_nb"
        '
        'lbl_margin
        '
        Me.lbl_margin.Location = New System.Drawing.Point(1190, 57)
        Me.lbl_margin.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_margin.Name = "lbl_margin"
        Me.lbl_margin.Size = New System.Drawing.Size(46, 18)
        Me.lbl_margin.TabIndex = 60
        Me.lbl_margin.Text = "lbl_margin"
        '
        'lbl_costs
        '
        Me.lbl_costs.Location = New System.Drawing.Point(1190, 36)
        Me.lbl_costs.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_costs.Name = "lbl_costs"
        Me.lbl_costs.Size = New System.Drawing.Size(46, 18)
        Me.lbl_costs.TabIndex = 59
        Me.lbl_costs.Text = "lbl_costs"
        '
        'lbl_totalht
        '
        Me.lbl_totalht.Location = New System.Drawing.Point(1190, 16)
        Me.lbl_totalht.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_totalht.Name = "lbl_totalht"
        Me.lbl_totalht.Size = New System.Drawing.Size(46, 18)
        Me.lbl_totalht.TabIndex = 58
        Me.lbl_totalht.Text = "lbl_totalht"
        '
        'txt_done_date
        '
        Me.txt_done_date.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_done_date.Location = New System.Drawing.Point(1125, 101)
        Me.txt_done_date.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_done_date.Name = "txt_done_date"
        Me.txt_done_date.ReadOnly = True
        Me.txt_done_date.Size = New System.Drawing.Size(51, 13)
        Me.txt_done_date.TabIndex = 57
        Me.txt_done_date.TabStop = False
        Me.txt_done_date.Text = "txt_done_date"
        '
        'txt_due_date
        '
        Me.txt_due_date.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_due_date.Location = New System.Drawing.Point(1125, 86)
        Me.txt_due_date.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_due_date.Name = "txt_due_date"
        Me.txt_due_date.ReadOnly = True
        Me.txt_due_date.Size = New System.Drawing.Size(51, 13)
        Me.txt_due_date.TabIndex = 56
        Me.txt_due_date.TabStop = False
        Me.txt_due_date.Text = "txt_due_date"
        '
        'txt_object
        '
        Me.txt_object.AcceptsReturn = True
        Me.txt_object.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_object.Location = New System.Drawing.Point(1125, 67)
        Me.txt_object.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_object.Multiline = True
        Me.txt_object.Name = "txt_object"
        Me.txt_object.ReadOnly = True
        Me.txt_object.Size = New System.Drawing.Size(51, 20)
        Me.txt_object.TabIndex = 55
        Me.txt_object.TabStop = False
        Me.txt_object.Text = "txt_object"
        '
        'txt_refcust
        '
        Me.txt_refcust.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_refcust.Location = New System.Drawing.Point(1125, 51)
        Me.txt_refcust.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_refcust.Name = "txt_refcust"
        Me.txt_refcust.ReadOnly = True
        Me.txt_refcust.Size = New System.Drawing.Size(51, 13)
        Me.txt_refcust.TabIndex = 54
        Me.txt_refcust.TabStop = False
        Me.txt_refcust.Text = "txt_refcust"
        '
        'txt_project
        '
        Me.txt_project.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_project.Location = New System.Drawing.Point(1125, 31)
        Me.txt_project.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_project.Name = "txt_project"
        Me.txt_project.ReadOnly = True
        Me.txt_project.Size = New System.Drawing.Size(51, 13)
        Me.txt_project.TabIndex = 53
        Me.txt_project.TabStop = False
        Me.txt_project.Text = "txt_project"
        '
        'txt_date
        '
        Me.txt_date.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_date.Location = New System.Drawing.Point(1125, 16)
        Me.txt_date.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_date.Name = "txt_date"
        Me.txt_date.ReadOnly = True
        Me.txt_date.Size = New System.Drawing.Size(51, 13)
        Me.txt_date.TabIndex = 52
        Me.txt_date.TabStop = False
        Me.txt_date.Text = "txt_date"
        '
        'lbl_done_date
        '
        Me.lbl_done_date.Location = New System.Drawing.Point(1079, 101)
        Me.lbl_done_date.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_done_date.Name = "lbl_done_date"
        Me.lbl_done_date.Size = New System.Drawing.Size(46, 18)
        Me.lbl_done_date.TabIndex = 51
        Me.lbl_done_date.Text = "lbl_done_date"
        '
        'lbl_due_date
        '
        Me.lbl_due_date.Location = New System.Drawing.Point(1078, 83)
        Me.lbl_due_date.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_due_date.Name = "lbl_due_date"
        Me.lbl_due_date.Size = New System.Drawing.Size(46, 18)
        Me.lbl_due_date.TabIndex = 50
        Me.lbl_due_date.Text = "lbl_due_date"
        '
        'lbl_object
        '
        Me.lbl_object.Location = New System.Drawing.Point(1078, 65)
        Me.lbl_object.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_object.Name = "lbl_object"
        Me.lbl_object.Size = New System.Drawing.Size(46, 18)
        Me.lbl_object.TabIndex = 49
        Me.lbl_object.Text = "lbl_object"
        '
        'lbl_refcust
        '
        Me.lbl_refcust.Location = New System.Drawing.Point(1073, 46)
        Me.lbl_refcust.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_refcust.Name = "lbl_refcust"
        Me.lbl_refcust.Size = New System.Drawing.Size(46, 18)
        Me.lbl_refcust.TabIndex = 48
        Me.lbl_refcust.Text = "lbl_refcust"
        '
        'lbl_project
        '
        Me.lbl_project.Location = New System.Drawing.Point(1073, 28)
        Me.lbl_project.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_project.Name = "lbl_project"
        Me.lbl_project.Size = New System.Drawing.Size(46, 18)
        Me.lbl_project.TabIndex = 47
        Me.lbl_project.Text = "lbl_project"
        '
        'lbl_date
        '
        Me.lbl_date.Location = New System.Drawing.Point(1073, 11)
        Me.lbl_date.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_date.Name = "lbl_date"
        Me.lbl_date.Size = New System.Drawing.Size(46, 18)
        Me.lbl_date.TabIndex = 46
        Me.lbl_date.Text = "lbl_date"
        '
        'lbl_id
        '
        Me.lbl_id.Location = New System.Drawing.Point(1208, 108)
        Me.lbl_id.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Size = New System.Drawing.Size(32, 13)
        Me.lbl_id.TabIndex = 68
        Me.lbl_id.Text = "lbl_id"
        Me.lbl_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_client
        '
        Me.txt_client.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_client.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_client.Location = New System.Drawing.Point(1247, 127)
        Me.txt_client.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_client.Name = "txt_client"
        Me.txt_client.Size = New System.Drawing.Size(40, 13)
        Me.txt_client.TabIndex = 67
        Me.txt_client.Text = "txt_client"
        '
        'lbl_client
        '
        Me.lbl_client.Location = New System.Drawing.Point(1244, 105)
        Me.lbl_client.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_client.Name = "lbl_client"
        Me.lbl_client.Size = New System.Drawing.Size(52, 18)
        Me.lbl_client.TabIndex = 66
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
        Me.pnl_addr.Location = New System.Drawing.Point(1117, 152)
        Me.pnl_addr.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_addr.Name = "pnl_addr"
        Me.pnl_addr.Size = New System.Drawing.Size(140, 42)
        Me.pnl_addr.TabIndex = 70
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
        'lbl_addr
        '
        Me.lbl_addr.Location = New System.Drawing.Point(1122, 130)
        Me.lbl_addr.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_addr.Name = "lbl_addr"
        Me.lbl_addr.Size = New System.Drawing.Size(52, 18)
        Me.lbl_addr.TabIndex = 69
        Me.lbl_addr.Text = "lbl_addr"
        Me.lbl_addr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_faddr
        '
        Me.pnl_faddr.BackColor = System.Drawing.Color.Transparent
        Me.pnl_faddr.Controls.Add(Me.txt_fpcode)
        Me.pnl_faddr.Controls.Add(Me.txt_fcountry)
        Me.pnl_faddr.Controls.Add(Me.txt_faddr_2)
        Me.pnl_faddr.Controls.Add(Me.txt_fcity)
        Me.pnl_faddr.Controls.Add(Me.txt_faddr_1)
        Me.pnl_faddr.Location = New System.Drawing.Point(1117, 222)
        Me.pnl_faddr.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_faddr.Name = "pnl_faddr"
        Me.pnl_faddr.Size = New System.Drawing.Size(140, 42)
        Me.pnl_faddr.TabIndex = 72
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
        'lbl_faddr
        '
        Me.lbl_faddr.Location = New System.Drawing.Point(1117, 200)
        Me.lbl_faddr.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_faddr.Name = "lbl_faddr"
        Me.lbl_faddr.Size = New System.Drawing.Size(52, 18)
        Me.lbl_faddr.TabIndex = 71
        Me.lbl_faddr.Text = "lbl_faddr"
        Me.lbl_faddr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_detail_total
        '
        Me.lbl_detail_total.Location = New System.Drawing.Point(1111, 325)
        Me.lbl_detail_total.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_detail_total.Name = "lbl_detail_total"
        Me.lbl_detail_total.Size = New System.Drawing.Size(134, 18)
        Me.lbl_detail_total.TabIndex = 75
        Me.lbl_detail_total.Text = "lbl_detail_total"
        Me.lbl_detail_total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_order_main
        '
        Me.lbl_order_main.Location = New System.Drawing.Point(1122, 276)
        Me.lbl_order_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_order_main.Name = "lbl_order_main"
        Me.lbl_order_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_order_main.TabIndex = 73
        Me.lbl_order_main.Text = "lbl_order_main"
        Me.lbl_order_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_detail_costs_total
        '
        Me.lbl_detail_costs_total.Location = New System.Drawing.Point(1108, 394)
        Me.lbl_detail_costs_total.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_detail_costs_total.Name = "lbl_detail_costs_total"
        Me.lbl_detail_costs_total.Size = New System.Drawing.Size(134, 18)
        Me.lbl_detail_costs_total.TabIndex = 78
        Me.lbl_detail_costs_total.Text = "lbl_detail_costs_total"
        Me.lbl_detail_costs_total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_detail_costs.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.dgv_detail_costs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_detail_costs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_cst_supp_lst, Me.col_cst_cat_lst, Me.col_cst_lng_s_lst, Me.col_cst_lng_t_lst, Me.col_cst_rate, Me.col_cst_qty, Me.col_cst_total, Me.col_cst_id_dtl, Me.col_cst_id_ord, Me.col_cst_id_prch, Me.col_cst_id_supp, Me.col_cst_id_cat, Me.col_cst_id_lng_s, Me.col_cst_id_lng_t})
        Me.dgv_detail_costs.EnableHeadersVisualStyles = False
        Me.dgv_detail_costs.Location = New System.Drawing.Point(1108, 362)
        Me.dgv_detail_costs.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_detail_costs.Name = "dgv_detail_costs"
        Me.dgv_detail_costs.ReadOnly = True
        Me.dgv_detail_costs.RowHeadersVisible = False
        Me.dgv_detail_costs.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_detail_costs.Size = New System.Drawing.Size(134, 24)
        Me.dgv_detail_costs.TabIndex = 77
        Me.dgv_detail_costs.TabStop = False
        '
        'col_cst_supp_lst
        '
        Me.col_cst_supp_lst.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col_cst_supp_lst.HeaderText = "col_cst_supp_lst"
        Me.col_cst_supp_lst.Name = "col_cst_supp_lst"
        Me.col_cst_supp_lst.ReadOnly = True
        Me.col_cst_supp_lst.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.col_cst_supp_lst.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'col_cst_cat_lst
        '
        Me.col_cst_cat_lst.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col_cst_cat_lst.HeaderText = "col_cst_cat_lst"
        Me.col_cst_cat_lst.Name = "col_cst_cat_lst"
        Me.col_cst_cat_lst.ReadOnly = True
        Me.col_cst_cat_lst.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.col_cst_cat_lst.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'col_cst_lng_s_lst
        '
        Me.col_cst_lng_s_lst.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col_cst_lng_s_lst.HeaderText = "col_cst_lng_s_lst"
        Me.col_cst_lng_s_lst.Name = "col_cst_lng_s_lst"
        Me.col_cst_lng_s_lst.ReadOnly = True
        Me.col_cst_lng_s_lst.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.col_cst_lng_s_lst.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'col_cst_lng_t_lst
        '
        Me.col_cst_lng_t_lst.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col_cst_lng_t_lst.HeaderText = "col_cst_lng_t_lst"
        Me.col_cst_lng_t_lst.Name = "col_cst_lng_t_lst"
        Me.col_cst_lng_t_lst.ReadOnly = True
        Me.col_cst_lng_t_lst.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.col_cst_lng_t_lst.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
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
        'lbl_costs_main
        '
        Me.lbl_costs_main.Location = New System.Drawing.Point(1124, 343)
        Me.lbl_costs_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_costs_main.Name = "lbl_costs_main"
        Me.lbl_costs_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_costs_main.TabIndex = 76
        Me.lbl_costs_main.Text = "lbl_costs_main"
        Me.lbl_costs_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_note
        '
        Me.txt_note.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_note.Location = New System.Drawing.Point(1114, 497)
        Me.txt_note.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_note.Multiline = True
        Me.txt_note.Name = "txt_note"
        Me.txt_note.ReadOnly = True
        Me.txt_note.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_note.Size = New System.Drawing.Size(100, 20)
        Me.txt_note.TabIndex = 82
        Me.txt_note.TabStop = False
        Me.txt_note.Text = "txt_note"
        '
        'lbl_note
        '
        Me.lbl_note.Location = New System.Drawing.Point(1111, 472)
        Me.lbl_note.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_note.Name = "lbl_note"
        Me.lbl_note.Size = New System.Drawing.Size(52, 18)
        Me.lbl_note.TabIndex = 81
        Me.lbl_note.Text = "lbl_note"
        Me.lbl_note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_contacts.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgv_contacts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_contacts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_contacts_col_1, Me.dgv_contacts_col_2, Me.dgv_contacts_col_3, Me.dgv_contacts_col_4, Me.dgv_contacts_col_5, Me.dgv_contacts_col_6, Me.dgv_contacts_col_7, Me.dgv_contacts_col_id})
        Me.dgv_contacts.EnableHeadersVisualStyles = False
        Me.dgv_contacts.Location = New System.Drawing.Point(1114, 444)
        Me.dgv_contacts.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_contacts.Name = "dgv_contacts"
        Me.dgv_contacts.ReadOnly = True
        Me.dgv_contacts.RowHeadersVisible = False
        Me.dgv_contacts.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_contacts.Size = New System.Drawing.Size(134, 24)
        Me.dgv_contacts.TabIndex = 80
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
        Me.lbl_contacts.Location = New System.Drawing.Point(1149, 425)
        Me.lbl_contacts.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_contacts.Name = "lbl_contacts"
        Me.lbl_contacts.Size = New System.Drawing.Size(52, 18)
        Me.lbl_contacts.TabIndex = 79
        Me.lbl_contacts.Text = "lbl_contacts"
        Me.lbl_contacts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'h_pnl
        '
        Me.h_pnl.Controls.Add(Me.h_lbl_ord_curr)
        Me.h_pnl.Controls.Add(Me.h_lbl_ord_year)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_inv)
        Me.h_pnl.Controls.Add(Me.h_lbl_ord_faddr)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_faddr)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_addr)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_cont)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_cust)
        Me.h_pnl.Controls.Add(Me.h_lbl_id)
        Me.h_pnl.Location = New System.Drawing.Point(42, 25)
        Me.h_pnl.Name = "h_pnl"
        Me.h_pnl.Size = New System.Drawing.Size(126, 157)
        Me.h_pnl.TabIndex = 112
        '
        'h_lbl_ord_curr
        '
        Me.h_lbl_ord_curr.AutoSize = True
        Me.h_lbl_ord_curr.Location = New System.Drawing.Point(16, 133)
        Me.h_lbl_ord_curr.Name = "h_lbl_ord_curr"
        Me.h_lbl_ord_curr.Size = New System.Drawing.Size(74, 13)
        Me.h_lbl_ord_curr.TabIndex = 12
        Me.h_lbl_ord_curr.Text = "h_lbl_ord_curr"
        '
        'h_lbl_ord_year
        '
        Me.h_lbl_ord_year.AutoSize = True
        Me.h_lbl_ord_year.Location = New System.Drawing.Point(16, 115)
        Me.h_lbl_ord_year.Name = "h_lbl_ord_year"
        Me.h_lbl_ord_year.Size = New System.Drawing.Size(76, 13)
        Me.h_lbl_ord_year.TabIndex = 11
        Me.h_lbl_ord_year.Text = "h_lbl_ord_year"
        '
        'h_lbl_id_inv
        '
        Me.h_lbl_id_inv.AutoSize = True
        Me.h_lbl_id_inv.Location = New System.Drawing.Point(24, 99)
        Me.h_lbl_id_inv.Name = "h_lbl_id_inv"
        Me.h_lbl_id_inv.Size = New System.Drawing.Size(63, 13)
        Me.h_lbl_id_inv.TabIndex = 10
        Me.h_lbl_id_inv.Text = "h_lbl_id_inv"
        '
        'h_lbl_ord_faddr
        '
        Me.h_lbl_ord_faddr.AutoSize = True
        Me.h_lbl_ord_faddr.Location = New System.Drawing.Point(25, 84)
        Me.h_lbl_ord_faddr.Name = "h_lbl_ord_faddr"
        Me.h_lbl_ord_faddr.Size = New System.Drawing.Size(80, 13)
        Me.h_lbl_ord_faddr.TabIndex = 9
        Me.h_lbl_ord_faddr.Text = "h_lbl_ord_faddr"
        '
        'h_lbl_id_faddr
        '
        Me.h_lbl_id_faddr.AutoSize = True
        Me.h_lbl_id_faddr.Location = New System.Drawing.Point(22, 68)
        Me.h_lbl_id_faddr.Name = "h_lbl_id_faddr"
        Me.h_lbl_id_faddr.Size = New System.Drawing.Size(73, 13)
        Me.h_lbl_id_faddr.TabIndex = 8
        Me.h_lbl_id_faddr.Text = "h_lbl_id_faddr"
        '
        'h_lbl_id_addr
        '
        Me.h_lbl_id_addr.AutoSize = True
        Me.h_lbl_id_addr.Location = New System.Drawing.Point(14, 53)
        Me.h_lbl_id_addr.Name = "h_lbl_id_addr"
        Me.h_lbl_id_addr.Size = New System.Drawing.Size(70, 13)
        Me.h_lbl_id_addr.TabIndex = 7
        Me.h_lbl_id_addr.Text = "h_lbl_id_addr"
        '
        'h_lbl_id_cont
        '
        Me.h_lbl_id_cont.AutoSize = True
        Me.h_lbl_id_cont.Location = New System.Drawing.Point(13, 36)
        Me.h_lbl_id_cont.Name = "h_lbl_id_cont"
        Me.h_lbl_id_cont.Size = New System.Drawing.Size(70, 13)
        Me.h_lbl_id_cont.TabIndex = 6
        Me.h_lbl_id_cont.Text = "h_lbl_id_cont"
        '
        'h_lbl_id_cust
        '
        Me.h_lbl_id_cust.AutoSize = True
        Me.h_lbl_id_cust.Location = New System.Drawing.Point(14, 21)
        Me.h_lbl_id_cust.Name = "h_lbl_id_cust"
        Me.h_lbl_id_cust.Size = New System.Drawing.Size(69, 13)
        Me.h_lbl_id_cust.TabIndex = 5
        Me.h_lbl_id_cust.Text = "h_lbl_id_cust"
        '
        'h_lbl_id
        '
        Me.h_lbl_id.AutoSize = True
        Me.h_lbl_id.Location = New System.Drawing.Point(12, 5)
        Me.h_lbl_id.Name = "h_lbl_id"
        Me.h_lbl_id.Size = New System.Drawing.Size(43, 13)
        Me.h_lbl_id.TabIndex = 4
        Me.h_lbl_id.Text = "h_lbl_id"
        '
        'rpv
        '
        Me.rpv.Location = New System.Drawing.Point(34, 12)
        Me.rpv.Name = "rpv"
        Me.rpv.Size = New System.Drawing.Size(111, 28)
        Me.rpv.TabIndex = 42
        Me.rpv.Visible = False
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
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_detail.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgv_detail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_detail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_cat_lst, Me.col_lng_s_lst, Me.col_lng_t_lst, Me.col_rate, Me.col_qty, Me.col_total, Me.col_id_dtl, Me.col_id_ord, Me.col_id_inv, Me.col_id_est, Me.col_id_cat, Me.col_id_lng_s, Me.col_id_lng_t})
        Me.dgv_detail.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_detail.EnableHeadersVisualStyles = False
        Me.dgv_detail.Location = New System.Drawing.Point(1117, 294)
        Me.dgv_detail.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_detail.Name = "dgv_detail"
        Me.dgv_detail.ReadOnly = True
        Me.dgv_detail.RowHeadersVisible = False
        Me.dgv_detail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_detail.Size = New System.Drawing.Size(134, 24)
        Me.dgv_detail.TabIndex = 83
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
        'frm_orders_cst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(1307, 663)
        Me.Controls.Add(Me.dgv_detail)
        Me.Controls.Add(Me.txt_note)
        Me.Controls.Add(Me.lbl_note)
        Me.Controls.Add(Me.dgv_contacts)
        Me.Controls.Add(Me.lbl_contacts)
        Me.Controls.Add(Me.lbl_detail_costs_total)
        Me.Controls.Add(Me.dgv_detail_costs)
        Me.Controls.Add(Me.lbl_costs_main)
        Me.Controls.Add(Me.lbl_detail_total)
        Me.Controls.Add(Me.lbl_order_main)
        Me.Controls.Add(Me.pnl_faddr)
        Me.Controls.Add(Me.lbl_faddr)
        Me.Controls.Add(Me.pnl_addr)
        Me.Controls.Add(Me.lbl_addr)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.txt_client)
        Me.Controls.Add(Me.lbl_client)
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
        Me.Controls.Add(Me.lbl_done_date)
        Me.Controls.Add(Me.lbl_due_date)
        Me.Controls.Add(Me.lbl_object)
        Me.Controls.Add(Me.lbl_refcust)
        Me.Controls.Add(Me.lbl_project)
        Me.Controls.Add(Me.lbl_date)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1093, 692)
        Me.Name = "frm_orders_cst"
        Me.Opacity = 0
        Me.Text = "IC-gestion"
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.tbc_1, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.lbl_date, 0)
        Me.Controls.SetChildIndex(Me.lbl_project, 0)
        Me.Controls.SetChildIndex(Me.lbl_refcust, 0)
        Me.Controls.SetChildIndex(Me.lbl_object, 0)
        Me.Controls.SetChildIndex(Me.lbl_due_date, 0)
        Me.Controls.SetChildIndex(Me.lbl_done_date, 0)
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
        Me.Controls.SetChildIndex(Me.lbl_client, 0)
        Me.Controls.SetChildIndex(Me.txt_client, 0)
        Me.Controls.SetChildIndex(Me.lbl_id, 0)
        Me.Controls.SetChildIndex(Me.lbl_addr, 0)
        Me.Controls.SetChildIndex(Me.pnl_addr, 0)
        Me.Controls.SetChildIndex(Me.lbl_faddr, 0)
        Me.Controls.SetChildIndex(Me.pnl_faddr, 0)
        Me.Controls.SetChildIndex(Me.lbl_order_main, 0)
        Me.Controls.SetChildIndex(Me.lbl_detail_total, 0)
        Me.Controls.SetChildIndex(Me.lbl_costs_main, 0)
        Me.Controls.SetChildIndex(Me.dgv_detail_costs, 0)
        Me.Controls.SetChildIndex(Me.lbl_detail_costs_total, 0)
        Me.Controls.SetChildIndex(Me.lbl_contacts, 0)
        Me.Controls.SetChildIndex(Me.dgv_contacts, 0)
        Me.Controls.SetChildIndex(Me.lbl_note, 0)
        Me.Controls.SetChildIndex(Me.txt_note, 0)
        Me.Controls.SetChildIndex(Me.dgv_detail, 0)
        Me.tbc_1.ResumeLayout(False)
        Me.pnl_a.ResumeLayout(False)
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        Me.pnl_c.ResumeLayout(False)
        Me.tbp_01.ResumeLayout(False)
        Me.tbp_01.PerformLayout()
        Me.gbx_list.ResumeLayout(False)
        Me.gbx_list.PerformLayout()
        Me.lbl_main.ResumeLayout(False)
        Me.pnl_addr.ResumeLayout(False)
        Me.pnl_addr.PerformLayout()
        Me.pnl_faddr.ResumeLayout(False)
        Me.pnl_faddr.PerformLayout()
        CType(Me.dgv_detail_costs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_contacts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.h_pnl.ResumeLayout(False)
        Me.h_pnl.PerformLayout()
        CType(Me.dgv_detail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_invoice_nb As System.Windows.Forms.TextBox
    Friend WithEvents txt_margin As System.Windows.Forms.TextBox
    Friend WithEvents txt_costs As System.Windows.Forms.TextBox
    Friend WithEvents txt_totalht As System.Windows.Forms.TextBox
    Friend WithEvents lbl_invoice_nb As System.Windows.Forms.Label
    Friend WithEvents lbl_margin As System.Windows.Forms.Label
    Friend WithEvents lbl_costs As System.Windows.Forms.Label
    Friend WithEvents lbl_totalht As System.Windows.Forms.Label
    Friend WithEvents txt_done_date As System.Windows.Forms.TextBox
    Friend WithEvents txt_due_date As System.Windows.Forms.TextBox
    Friend WithEvents txt_object As System.Windows.Forms.TextBox
    Friend WithEvents txt_refcust As System.Windows.Forms.TextBox
    Friend WithEvents txt_project As System.Windows.Forms.TextBox
    Friend WithEvents txt_date As System.Windows.Forms.TextBox
    Friend WithEvents lbl_done_date As System.Windows.Forms.Label
    Friend WithEvents lbl_due_date As System.Windows.Forms.Label
    Friend WithEvents lbl_object As System.Windows.Forms.Label
    Friend WithEvents lbl_refcust As System.Windows.Forms.Label
    Friend WithEvents lbl_project As System.Windows.Forms.Label
    Friend WithEvents lbl_date As System.Windows.Forms.Label
    Friend WithEvents lbl_id As System.Windows.Forms.Label
    Friend WithEvents txt_client As System.Windows.Forms.TextBox
    Friend WithEvents lbl_client As System.Windows.Forms.Label
    Friend WithEvents pnl_addr As System.Windows.Forms.Panel
    Friend WithEvents txt_country As System.Windows.Forms.TextBox
    Friend WithEvents txt_city As System.Windows.Forms.TextBox
    Friend WithEvents txt_pcode As System.Windows.Forms.TextBox
    Friend WithEvents txt_addr_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_addr_1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_addr As System.Windows.Forms.Label
    Friend WithEvents pnl_faddr As System.Windows.Forms.Panel
    Friend WithEvents txt_fpcode As System.Windows.Forms.TextBox
    Friend WithEvents txt_fcountry As System.Windows.Forms.TextBox
    Friend WithEvents txt_faddr_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_fcity As System.Windows.Forms.TextBox
    Friend WithEvents txt_faddr_1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_faddr As System.Windows.Forms.Label
    Friend WithEvents lbl_detail_total As System.Windows.Forms.Label
    Friend WithEvents lbl_order_main As System.Windows.Forms.Label
    Friend WithEvents lbl_detail_costs_total As System.Windows.Forms.Label
    Friend WithEvents dgv_detail_costs As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_costs_main As System.Windows.Forms.Label
    Friend WithEvents txt_note As System.Windows.Forms.TextBox
    Friend WithEvents lbl_note As System.Windows.Forms.Label
    Friend WithEvents dgv_contacts As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_contacts_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lbl_contacts As System.Windows.Forms.Label
    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_lbl_ord_curr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_ord_year As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_inv As System.Windows.Forms.Label
    Friend WithEvents h_lbl_ord_faddr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_faddr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_addr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_cont As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_cust As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Friend WithEvents rpv As Microsoft.Reporting.WinForms.ReportViewer
    Public WithEvents dgv_detail As System.Windows.Forms.DataGridView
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
