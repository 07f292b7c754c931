<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_estimates
    Inherits Bralenix.frm_01_frm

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
        Dim dgv_detail_DefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_estimates))
        Me.txt_object = New System.Windows.Forms.TextBox()
        Me.txt_date = New System.Windows.Forms.TextBox()
        Me.lbl_object = New System.Windows.Forms.Label()
        Me.lbl_date = New System.Windows.Forms.Label()
        Me.txt_due_date = New System.Windows.Forms.TextBox()
        Me.lbl_due_date = New System.Windows.Forms.Label()
        Me.txt_comment = New System.Windows.Forms.TextBox()
        Me.lbl_comment = New System.Windows.Forms.Label()
        Me.txt_totalht_cur = New System.Windows.Forms.TextBox()
        Me.txt_totalht = New System.Windows.Forms.TextBox()
        Me.lbl_totalht = New System.Windows.Forms.Label()
        Me.lbl_emission = New System.Windows.Forms.Label()
        Me.lbl_id = New System.Windows.Forms.Label()
        Me.txt_customer = New System.Windows.Forms.TextBox()
        Me.lbl_customer_main = New System.Windows.Forms.Label()
        Me.lbl_contact_main = New System.Windows.Forms.Label()
        Me.bt_info = New System.Windows.Forms.Button()
        Me.lbl_detail_total = New System.Windows.Forms.Label()
        Me.lbl_detail_main = New System.Windows.Forms.Label()
        Me.txt_note = New System.Windows.Forms.TextBox()
        Me.lbl_note_main = New System.Windows.Forms.Label()
        Me.gbx_language = New System.Windows.Forms.GroupBox()
        Me.rb_language_2 = New System.Windows.Forms.RadioButton()
        Me.rb_language_1 = New System.Windows.Forms.RadioButton()
        Me.txt_contact = New System.Windows.Forms.TextBox()
        Me.txt_order_nb = New System.Windows.Forms.TextBox()
        Me.lbl_order_nb = New System.Windows.Forms.Label()
        Me.lbl_cur = New System.Windows.Forms.Label()
        Me.h_pnl = New System.Windows.Forms.Panel()
        Me.h_est_cont = New System.Windows.Forms.Label()
        Me.h_est_cust = New System.Windows.Forms.Label()
        Me.h_est_cust_type = New System.Windows.Forms.Label()
        Me.h_est_flt = New System.Windows.Forms.Label()
        Me.h_est_year = New System.Windows.Forms.Label()
        Me.h_lbl_id_prs = New System.Windows.Forms.Label()
        Me.h_lbl_id_ord = New System.Windows.Forms.Label()
        Me.h_lbl_id_cont = New System.Windows.Forms.Label()
        Me.h_lbl_id_cust = New System.Windows.Forms.Label()
        Me.h_lbl_id = New System.Windows.Forms.Label()
        Me.dgv_detail = New System.Windows.Forms.DataGridView()
        Me.col_cat_lst = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.col_lng_s_lst = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.col_lng_t_lst = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.col_rate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_id_dtl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_id_ord = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_id_est = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_id_cat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_id_lng_s = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_id_lng_t = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_profil = New System.Windows.Forms.Label()
        Me.lst_profil = New System.Windows.Forms.ComboBox()
        Me.rpv = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.lbl_lng_print = New System.Windows.Forms.Label()
        Me.lst_lng_print = New System.Windows.Forms.ComboBox()
        Me.pnl_a.SuspendLayout
        Me.pnl_b.SuspendLayout
        CType(Me.pct_quit,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnl_c.SuspendLayout
        CType(Me.pct_left,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pct_right,System.ComponentModel.ISupportInitialize).BeginInit
        Me.tbp_01.SuspendLayout
        Me.tbc_1.SuspendLayout
        Me.gbx_language.SuspendLayout
        Me.h_pnl.SuspendLayout
        CType(Me.dgv_detail,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'txt_1
        '
        Me.txt_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16!, System.Drawing.FontStyle.Bold)
        Me.txt_1.ForeColor = System.Drawing.Color.DarkBlue
        Me.txt_1.Location = New System.Drawing.Point(35, 40)
        Me.txt_1.Size = New System.Drawing.Size(280, 25)
        Me.txt_1.TabStop = false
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
        Me.lbl_title.Font = New System.Drawing.Font("Arial", 14!, System.Drawing.FontStyle.Bold)
        Me.lbl_title.ForeColor = System.Drawing.Color.White
        Me.lbl_title.Location = New System.Drawing.Point(0, 20)
        Me.lbl_title.Size = New System.Drawing.Size(0, 25)
        '
        'lbl_type
        '
        Me.lbl_type.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold)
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
        Me.bt_cmd_1.Font = New System.Drawing.Font("Arial", 8!)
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
        Me.bt_cmd_4.Font = New System.Drawing.Font("Arial", 8!)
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
        Me.bt_cmd_7.Font = New System.Drawing.Font("Arial", 8!)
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
        Me.bt_cmd_3.Font = New System.Drawing.Font("Arial", 8!)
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
        Me.bt_cmd_6.Font = New System.Drawing.Font("Arial", 8!)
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
        Me.bt_cmd_2.Font = New System.Drawing.Font("Arial", 8!)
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
        Me.bt_cmd_5.Font = New System.Drawing.Font("Arial", 8!)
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
        Me.bt_cmd_8.Font = New System.Drawing.Font("Arial", 8!)
        Me.bt_cmd_8.ForeColor = System.Drawing.Color.Black
        Me.bt_cmd_8.Location = New System.Drawing.Point(604, 5)
        Me.bt_cmd_8.Size = New System.Drawing.Size(96, 25)
        Me.bt_cmd_8.Text = ""
        Me.bt_cmd_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lst_year
        '
        Me.lst_year.BackColor = System.Drawing.Color.DarkOrange
        Me.lst_year.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.lst_year.ForeColor = System.Drawing.Color.DarkBlue
        Me.lst_year.Location = New System.Drawing.Point(0, 48)
        Me.lst_year.Size = New System.Drawing.Size(60, 24)
        Me.lst_year.TabStop = false
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold)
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
        Me.bt_option.Font = New System.Drawing.Font("Arial", 8!)
        Me.bt_option.ForeColor = System.Drawing.Color.Black
        Me.bt_option.Location = New System.Drawing.Point(24, 36)
        Me.bt_option.Size = New System.Drawing.Size(61, 25)
        Me.bt_option.Text = ""
        '
        'bt_print
        '
        Me.bt_print.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_print.FlatAppearance.BorderSize = 0
        Me.bt_print.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_print.Font = New System.Drawing.Font("Arial", 8!)
        Me.bt_print.ForeColor = System.Drawing.Color.Black
        Me.bt_print.Location = New System.Drawing.Point(24, 150)
        Me.bt_print.Size = New System.Drawing.Size(61, 25)
        Me.bt_print.Text = ""
        '
        'bt_view
        '
        Me.bt_view.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_view.FlatAppearance.BorderSize = 0
        Me.bt_view.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_view.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_view.Font = New System.Drawing.Font("Arial", 8!)
        Me.bt_view.ForeColor = System.Drawing.Color.Black
        Me.bt_view.Location = New System.Drawing.Point(24, 186)
        Me.bt_view.Size = New System.Drawing.Size(61, 25)
        Me.bt_view.Text = ""
        '
        'bt_add
        '
        Me.bt_add.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_add.FlatAppearance.BorderSize = 0
        Me.bt_add.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_add.Font = New System.Drawing.Font("Arial", 8!)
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
        Me.bt_modify.Font = New System.Drawing.Font("Arial", 8!)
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
        Me.bt_delete.Font = New System.Drawing.Font("Arial", 8!)
        Me.bt_delete.ForeColor = System.Drawing.Color.Black
        Me.bt_delete.Location = New System.Drawing.Point(24, 350)
        Me.bt_delete.Size = New System.Drawing.Size(96, 25)
        Me.bt_delete.Text = ""
        '
        'pnl_c
        '
        Me.pnl_c.BackColor = System.Drawing.Color.White
        Me.pnl_c.Location = New System.Drawing.Point(700, 130)
        Me.pnl_c.MinimumSize = New System.Drawing.Size(96, 375)
        Me.pnl_c.Size = New System.Drawing.Size(96, 375)
        '
        'lbl_counter
        '
        Me.lbl_counter.Font = New System.Drawing.Font("Arial", 7!)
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
        Me.tbp_10.UseVisualStyleBackColor = false
        '
        'tbp_09
        '
        Me.tbp_09.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_09.Location = New System.Drawing.Point(4, 29)
        Me.tbp_09.Size = New System.Drawing.Size(692, 367)
        Me.tbp_09.UseVisualStyleBackColor = false
        '
        'tbp_08
        '
        Me.tbp_08.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_08.Location = New System.Drawing.Point(4, 29)
        Me.tbp_08.Size = New System.Drawing.Size(692, 367)
        Me.tbp_08.UseVisualStyleBackColor = false
        '
        'tbp_07
        '
        Me.tbp_07.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_07.Location = New System.Drawing.Point(4, 29)
        Me.tbp_07.Size = New System.Drawing.Size(692, 367)
        Me.tbp_07.UseVisualStyleBackColor = false
        '
        'tbp_06
        '
        Me.tbp_06.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_06.Location = New System.Drawing.Point(4, 29)
        Me.tbp_06.Size = New System.Drawing.Size(692, 367)
        Me.tbp_06.UseVisualStyleBackColor = false
        '
        'tbp_05
        '
        Me.tbp_05.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_05.Location = New System.Drawing.Point(4, 29)
        Me.tbp_05.Size = New System.Drawing.Size(692, 367)
        Me.tbp_05.UseVisualStyleBackColor = false
        '
        'tbp_04
        '
        Me.tbp_04.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_04.Location = New System.Drawing.Point(4, 29)
        Me.tbp_04.Size = New System.Drawing.Size(692, 367)
        Me.tbp_04.UseVisualStyleBackColor = false
        '
        'tbp_03
        '
        Me.tbp_03.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_03.Location = New System.Drawing.Point(4, 29)
        Me.tbp_03.Size = New System.Drawing.Size(692, 367)
        Me.tbp_03.UseVisualStyleBackColor = false
        '
        'tbp_02
        '
        Me.tbp_02.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_02.Location = New System.Drawing.Point(4, 29)
        Me.tbp_02.Size = New System.Drawing.Size(692, 367)
        Me.tbp_02.UseVisualStyleBackColor = false
        '
        'tbp_01
        '
        Me.tbp_01.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_01.Location = New System.Drawing.Point(4, 29)
        Me.tbp_01.Size = New System.Drawing.Size(692, 367)
        '
        'tbc_1
        '
        Me.tbc_1.Font = New System.Drawing.Font("Arial", 8!)
        Me.tbc_1.ItemSize = New System.Drawing.Size(0, 25)
        Me.tbc_1.Location = New System.Drawing.Point(0, 105)
        Me.tbc_1.MinimumSize = New System.Drawing.Size(700, 400)
        Me.tbc_1.Size = New System.Drawing.Size(700, 400)
        Me.tbc_1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        '
        'lst_listing
        '
        Me.lst_listing.BackColor = System.Drawing.Color.White
        Me.lst_listing.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold)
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
        Me.bt_liste.Font = New System.Drawing.Font("Arial", 8!)
        Me.bt_liste.ForeColor = System.Drawing.Color.Black
        Me.bt_liste.Location = New System.Drawing.Point(24, 0)
        Me.bt_liste.Size = New System.Drawing.Size(61, 25)
        Me.bt_liste.Text = ""
        '
        'txt_object
        '
        Me.txt_object.AcceptsReturn = true
        Me.txt_object.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_object.Location = New System.Drawing.Point(78, 22)
        Me.txt_object.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_object.Multiline = true
        Me.txt_object.Name = "txt_object"
        Me.txt_object.ReadOnly = true
        Me.txt_object.Size = New System.Drawing.Size(51, 20)
        Me.txt_object.TabIndex = 46
        Me.txt_object.TabStop = false
        Me.txt_object.Text = "txt_object"
        '
        'txt_date
        '
        Me.txt_date.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_date.Location = New System.Drawing.Point(78, 2)
        Me.txt_date.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_date.Name = "txt_date"
        Me.txt_date.ReadOnly = true
        Me.txt_date.Size = New System.Drawing.Size(51, 13)
        Me.txt_date.TabIndex = 43
        Me.txt_date.TabStop = false
        Me.txt_date.Text = "txt_date"
        '
        'lbl_object
        '
        Me.lbl_object.Location = New System.Drawing.Point(31, 20)
        Me.lbl_object.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_object.Name = "lbl_object"
        Me.lbl_object.Size = New System.Drawing.Size(46, 18)
        Me.lbl_object.TabIndex = 40
        Me.lbl_object.Text = "lbl_object"
        '
        'lbl_date
        '
        Me.lbl_date.Location = New System.Drawing.Point(26, -3)
        Me.lbl_date.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_date.Name = "lbl_date"
        Me.lbl_date.Size = New System.Drawing.Size(46, 18)
        Me.lbl_date.TabIndex = 37
        Me.lbl_date.Text = "lbl_date"
        '
        'txt_due_date
        '
        Me.txt_due_date.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_due_date.Location = New System.Drawing.Point(73, 47)
        Me.txt_due_date.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_due_date.Name = "txt_due_date"
        Me.txt_due_date.ReadOnly = true
        Me.txt_due_date.Size = New System.Drawing.Size(51, 13)
        Me.txt_due_date.TabIndex = 51
        Me.txt_due_date.TabStop = false
        Me.txt_due_date.Text = "txt_due_date"
        '
        'lbl_due_date
        '
        Me.lbl_due_date.Location = New System.Drawing.Point(26, 44)
        Me.lbl_due_date.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_due_date.Name = "lbl_due_date"
        Me.lbl_due_date.Size = New System.Drawing.Size(46, 18)
        Me.lbl_due_date.TabIndex = 49
        Me.lbl_due_date.Text = "lbl_due_date"
        '
        'txt_comment
        '
        Me.txt_comment.AcceptsReturn = true
        Me.txt_comment.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_comment.Location = New System.Drawing.Point(73, 80)
        Me.txt_comment.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_comment.Multiline = true
        Me.txt_comment.Name = "txt_comment"
        Me.txt_comment.ReadOnly = true
        Me.txt_comment.Size = New System.Drawing.Size(51, 20)
        Me.txt_comment.TabIndex = 54
        Me.txt_comment.TabStop = false
        Me.txt_comment.Text = "txt_comment"
        '
        'lbl_comment
        '
        Me.lbl_comment.Location = New System.Drawing.Point(27, 80)
        Me.lbl_comment.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_comment.Name = "lbl_comment"
        Me.lbl_comment.Size = New System.Drawing.Size(46, 18)
        Me.lbl_comment.TabIndex = 53
        Me.lbl_comment.Text = "lbl_comment"
        '
        'txt_totalht_cur
        '
        Me.txt_totalht_cur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_totalht_cur.Location = New System.Drawing.Point(230, 25)
        Me.txt_totalht_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_totalht_cur.Name = "txt_totalht_cur"
        Me.txt_totalht_cur.ReadOnly = true
        Me.txt_totalht_cur.Size = New System.Drawing.Size(51, 13)
        Me.txt_totalht_cur.TabIndex = 62
        Me.txt_totalht_cur.TabStop = false
        Me.txt_totalht_cur.Text = "txt_totalht_cur"
        Me.txt_totalht_cur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_totalht
        '
        Me.txt_totalht.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_totalht.Location = New System.Drawing.Point(196, 2)
        Me.txt_totalht.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_totalht.Name = "txt_totalht"
        Me.txt_totalht.ReadOnly = true
        Me.txt_totalht.Size = New System.Drawing.Size(51, 13)
        Me.txt_totalht.TabIndex = 61
        Me.txt_totalht.TabStop = false
        Me.txt_totalht.Text = "txt_totalht"
        Me.txt_totalht.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_totalht
        '
        Me.lbl_totalht.Location = New System.Drawing.Point(139, 2)
        Me.lbl_totalht.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_totalht.Name = "lbl_totalht"
        Me.lbl_totalht.Size = New System.Drawing.Size(46, 18)
        Me.lbl_totalht.TabIndex = 60
        Me.lbl_totalht.Text = "lbl_totalht"
        '
        'lbl_emission
        '
        Me.lbl_emission.Location = New System.Drawing.Point(129, 24)
        Me.lbl_emission.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_emission.Name = "lbl_emission"
        Me.lbl_emission.Size = New System.Drawing.Size(46, 18)
        Me.lbl_emission.TabIndex = 64
        Me.lbl_emission.Text = "lbl_emission"
        '
        'lbl_id
        '
        Me.lbl_id.Location = New System.Drawing.Point(287, 2)
        Me.lbl_id.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Size = New System.Drawing.Size(32, 13)
        Me.lbl_id.TabIndex = 65
        Me.lbl_id.Text = "lbl_id"
        Me.lbl_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_customer
        '
        Me.txt_customer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_customer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_customer.Location = New System.Drawing.Point(290, 47)
        Me.txt_customer.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_customer.Name = "txt_customer"
        Me.txt_customer.Size = New System.Drawing.Size(40, 13)
        Me.txt_customer.TabIndex = 67
        Me.txt_customer.TabStop = false
        Me.txt_customer.Text = "txt_customer"
        '
        'lbl_customer_main
        '
        Me.lbl_customer_main.Location = New System.Drawing.Point(287, 25)
        Me.lbl_customer_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_customer_main.Name = "lbl_customer_main"
        Me.lbl_customer_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_customer_main.TabIndex = 66
        Me.lbl_customer_main.Text = "lbl_customer_main"
        Me.lbl_customer_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_contact_main
        '
        Me.lbl_contact_main.Location = New System.Drawing.Point(359, -1)
        Me.lbl_contact_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_contact_main.Name = "lbl_contact_main"
        Me.lbl_contact_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_contact_main.TabIndex = 68
        Me.lbl_contact_main.Text = "lbl_contact_main"
        Me.lbl_contact_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bt_info
        '
        Me.bt_info.Location = New System.Drawing.Point(151, 70)
        Me.bt_info.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_info.Name = "bt_info"
        Me.bt_info.Size = New System.Drawing.Size(75, 23)
        Me.bt_info.TabIndex = 70
        Me.bt_info.TabStop = false
        Me.bt_info.Text = "bt_info"
        Me.bt_info.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_info.UseVisualStyleBackColor = true
        '
        'lbl_detail_total
        '
        Me.lbl_detail_total.Location = New System.Drawing.Point(565, 24)
        Me.lbl_detail_total.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_detail_total.Name = "lbl_detail_total"
        Me.lbl_detail_total.Size = New System.Drawing.Size(82, 18)
        Me.lbl_detail_total.TabIndex = 75
        Me.lbl_detail_total.Text = "lbl_detail_total"
        Me.lbl_detail_total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_detail_main
        '
        Me.lbl_detail_main.Location = New System.Drawing.Point(435, 2)
        Me.lbl_detail_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_detail_main.Name = "lbl_detail_main"
        Me.lbl_detail_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_detail_main.TabIndex = 73
        Me.lbl_detail_main.Text = "lbl_detail_main"
        Me.lbl_detail_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_note
        '
        Me.txt_note.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_note.Location = New System.Drawing.Point(427, 76)
        Me.txt_note.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_note.Multiline = true
        Me.txt_note.Name = "txt_note"
        Me.txt_note.ReadOnly = true
        Me.txt_note.Size = New System.Drawing.Size(48, 20)
        Me.txt_note.TabIndex = 72
        Me.txt_note.TabStop = false
        Me.txt_note.Text = "txt_note"
        '
        'lbl_note_main
        '
        Me.lbl_note_main.Location = New System.Drawing.Point(424, 51)
        Me.lbl_note_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_note_main.Name = "lbl_note_main"
        Me.lbl_note_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_note_main.TabIndex = 71
        Me.lbl_note_main.Text = "lbl_note_main"
        Me.lbl_note_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbx_language
        '
        Me.gbx_language.Controls.Add(Me.rb_language_2)
        Me.gbx_language.Controls.Add(Me.rb_language_1)
        Me.gbx_language.Location = New System.Drawing.Point(580, 43)
        Me.gbx_language.Margin = New System.Windows.Forms.Padding(0)
        Me.gbx_language.Name = "gbx_language"
        Me.gbx_language.Padding = New System.Windows.Forms.Padding(0)
        Me.gbx_language.Size = New System.Drawing.Size(120, 56)
        Me.gbx_language.TabIndex = 76
        Me.gbx_language.TabStop = false
        '
        'rb_language_2
        '
        Me.rb_language_2.AutoSize = true
        Me.rb_language_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.rb_language_2.Location = New System.Drawing.Point(5, 29)
        Me.rb_language_2.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_language_2.Name = "rb_language_2"
        Me.rb_language_2.Size = New System.Drawing.Size(96, 17)
        Me.rb_language_2.TabIndex = 1
        Me.rb_language_2.Text = "rb_language_2"
        Me.rb_language_2.UseVisualStyleBackColor = true
        '
        'rb_language_1
        '
        Me.rb_language_1.AutoSize = true
        Me.rb_language_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.rb_language_1.Location = New System.Drawing.Point(2, 10)
        Me.rb_language_1.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_language_1.Name = "rb_language_1"
        Me.rb_language_1.Size = New System.Drawing.Size(96, 17)
        Me.rb_language_1.TabIndex = 0
        Me.rb_language_1.Text = "rb_language_1"
        Me.rb_language_1.UseVisualStyleBackColor = true
        '
        'txt_contact
        '
        Me.txt_contact.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_contact.Location = New System.Drawing.Point(362, 21)
        Me.txt_contact.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_contact.Name = "txt_contact"
        Me.txt_contact.ReadOnly = true
        Me.txt_contact.Size = New System.Drawing.Size(51, 13)
        Me.txt_contact.TabIndex = 79
        Me.txt_contact.TabStop = false
        Me.txt_contact.Text = "txt_contact"
        '
        'txt_order_nb
        '
        Me.txt_order_nb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_order_nb.Location = New System.Drawing.Point(200, 47)
        Me.txt_order_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_order_nb.Name = "txt_order_nb"
        Me.txt_order_nb.ReadOnly = true
        Me.txt_order_nb.Size = New System.Drawing.Size(51, 13)
        Me.txt_order_nb.TabIndex = 81
        Me.txt_order_nb.TabStop = false
        Me.txt_order_nb.Text = "txt_order_nb"
        '
        'lbl_order_nb
        '
        Me.lbl_order_nb.Location = New System.Drawing.Point(148, 42)
        Me.lbl_order_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_order_nb.Name = "lbl_order_nb"
        Me.lbl_order_nb.Size = New System.Drawing.Size(46, 18)
        Me.lbl_order_nb.TabIndex = 80
        Me.lbl_order_nb.Text = "lbl_order_nb"
        '
        'lbl_cur
        '
        Me.lbl_cur.Location = New System.Drawing.Point(184, 25)
        Me.lbl_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cur.Name = "lbl_cur"
        Me.lbl_cur.Size = New System.Drawing.Size(46, 18)
        Me.lbl_cur.TabIndex = 82
        Me.lbl_cur.Text = "lbl_cur"
        '
        'h_pnl
        '
        Me.h_pnl.Controls.Add(Me.h_est_cont)
        Me.h_pnl.Controls.Add(Me.h_est_cust)
        Me.h_pnl.Controls.Add(Me.h_est_cust_type)
        Me.h_pnl.Controls.Add(Me.h_est_flt)
        Me.h_pnl.Controls.Add(Me.h_est_year)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_prs)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_ord)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_cont)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_cust)
        Me.h_pnl.Controls.Add(Me.h_lbl_id)
        Me.h_pnl.Location = New System.Drawing.Point(290, 63)
        Me.h_pnl.Name = "h_pnl"
        Me.h_pnl.Size = New System.Drawing.Size(107, 143)
        Me.h_pnl.TabIndex = 109
        '
        'h_est_cont
        '
        Me.h_est_cont.AutoSize = true
        Me.h_est_cont.Location = New System.Drawing.Point(3, 125)
        Me.h_est_cont.Name = "h_est_cont"
        Me.h_est_cont.Size = New System.Drawing.Size(60, 13)
        Me.h_est_cont.TabIndex = 9
        Me.h_est_cont.Text = "h_est_cont"
        '
        'h_est_cust
        '
        Me.h_est_cust.AutoSize = true
        Me.h_est_cust.Location = New System.Drawing.Point(4, 111)
        Me.h_est_cust.Name = "h_est_cust"
        Me.h_est_cust.Size = New System.Drawing.Size(59, 13)
        Me.h_est_cust.TabIndex = 8
        Me.h_est_cust.Text = "h_est_cust"
        '
        'h_est_cust_type
        '
        Me.h_est_cust_type.AutoSize = true
        Me.h_est_cust_type.Location = New System.Drawing.Point(4, 98)
        Me.h_est_cust_type.Name = "h_est_cust_type"
        Me.h_est_cust_type.Size = New System.Drawing.Size(85, 13)
        Me.h_est_cust_type.TabIndex = 7
        Me.h_est_cust_type.Text = "h_est_cust_type"
        '
        'h_est_flt
        '
        Me.h_est_flt.AutoSize = true
        Me.h_est_flt.Location = New System.Drawing.Point(4, 86)
        Me.h_est_flt.Name = "h_est_flt"
        Me.h_est_flt.Size = New System.Drawing.Size(47, 13)
        Me.h_est_flt.TabIndex = 6
        Me.h_est_flt.Text = "h_est_flt"
        '
        'h_est_year
        '
        Me.h_est_year.AutoSize = true
        Me.h_est_year.Location = New System.Drawing.Point(4, 72)
        Me.h_est_year.Name = "h_est_year"
        Me.h_est_year.Size = New System.Drawing.Size(59, 13)
        Me.h_est_year.TabIndex = 5
        Me.h_est_year.Text = "h_est_year"
        '
        'h_lbl_id_prs
        '
        Me.h_lbl_id_prs.AutoSize = true
        Me.h_lbl_id_prs.Location = New System.Drawing.Point(4, 58)
        Me.h_lbl_id_prs.Name = "h_lbl_id_prs"
        Me.h_lbl_id_prs.Size = New System.Drawing.Size(63, 13)
        Me.h_lbl_id_prs.TabIndex = 4
        Me.h_lbl_id_prs.Text = "h_lbl_id_prs"
        '
        'h_lbl_id_ord
        '
        Me.h_lbl_id_ord.AutoSize = true
        Me.h_lbl_id_ord.Location = New System.Drawing.Point(4, 43)
        Me.h_lbl_id_ord.Name = "h_lbl_id_ord"
        Me.h_lbl_id_ord.Size = New System.Drawing.Size(64, 13)
        Me.h_lbl_id_ord.TabIndex = 3
        Me.h_lbl_id_ord.Text = "h_lbl_id_ord"
        '
        'h_lbl_id_cont
        '
        Me.h_lbl_id_cont.AutoSize = true
        Me.h_lbl_id_cont.Location = New System.Drawing.Point(3, 29)
        Me.h_lbl_id_cont.Name = "h_lbl_id_cont"
        Me.h_lbl_id_cont.Size = New System.Drawing.Size(70, 13)
        Me.h_lbl_id_cont.TabIndex = 2
        Me.h_lbl_id_cont.Text = "h_lbl_id_cont"
        '
        'h_lbl_id_cust
        '
        Me.h_lbl_id_cust.AutoSize = true
        Me.h_lbl_id_cust.Location = New System.Drawing.Point(3, 17)
        Me.h_lbl_id_cust.Name = "h_lbl_id_cust"
        Me.h_lbl_id_cust.Size = New System.Drawing.Size(69, 13)
        Me.h_lbl_id_cust.TabIndex = 1
        Me.h_lbl_id_cust.Text = "h_lbl_id_cust"
        '
        'h_lbl_id
        '
        Me.h_lbl_id.AutoSize = true
        Me.h_lbl_id.Location = New System.Drawing.Point(4, 4)
        Me.h_lbl_id.Name = "h_lbl_id"
        Me.h_lbl_id.Size = New System.Drawing.Size(43, 13)
        Me.h_lbl_id.TabIndex = 0
        Me.h_lbl_id.Text = "h_lbl_id"
        '
        'dgv_detail
        '
        Me.dgv_detail.AllowUserToAddRows = false
        Me.dgv_detail.AllowUserToDeleteRows = false
        Me.dgv_detail.AllowUserToResizeColumns = false
        Me.dgv_detail.AllowUserToResizeRows = false
        Me.dgv_detail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_detail.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_detail.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        dgv_detail_DefaultCellStyle.BackColor = System.Drawing.SystemColors.MenuHighlight
        dgv_detail_DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        dgv_detail_DefaultCellStyle.ForeColor = System.Drawing.SystemColors.WindowText
        dgv_detail_DefaultCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
        dgv_detail_DefaultCellStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        dgv_detail_DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_detail.ColumnHeadersDefaultCellStyle = dgv_detail_DefaultCellStyle
        Me.dgv_detail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_detail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_cat_lst, Me.col_lng_s_lst, Me.col_lng_t_lst, Me.col_rate, Me.col_qty, Me.col_total, Me.col_id_dtl, Me.col_id_ord, Me.col_id_est, Me.col_id_cat, Me.col_id_lng_s, Me.col_id_lng_t})
        Me.dgv_detail.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgv_detail.EnableHeadersVisualStyles = false
        Me.dgv_detail.Location = New System.Drawing.Point(438, 19)
        Me.dgv_detail.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_detail.Name = "dgv_detail"
        Me.dgv_detail.ReadOnly = true
        Me.dgv_detail.RowHeadersVisible = false
        Me.dgv_detail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_detail.Size = New System.Drawing.Size(134, 24)
        Me.dgv_detail.TabIndex = 110
        Me.dgv_detail.TabStop = false
        '
        'col_cat_lst
        '
        Me.col_cat_lst.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col_cat_lst.HeaderText = "col_cat_lst"
        Me.col_cat_lst.Name = "col_cat_lst"
        Me.col_cat_lst.ReadOnly = true
        Me.col_cat_lst.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.col_cat_lst.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'col_lng_s_lst
        '
        Me.col_lng_s_lst.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col_lng_s_lst.HeaderText = "col_lng_s_lst"
        Me.col_lng_s_lst.Name = "col_lng_s_lst"
        Me.col_lng_s_lst.ReadOnly = true
        Me.col_lng_s_lst.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.col_lng_s_lst.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'col_lng_t_lst
        '
        Me.col_lng_t_lst.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.col_lng_t_lst.HeaderText = "col_lng_t_lst"
        Me.col_lng_t_lst.Name = "col_lng_t_lst"
        Me.col_lng_t_lst.ReadOnly = true
        Me.col_lng_t_lst.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.col_lng_t_lst.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'col_rate
        '
        Me.col_rate.HeaderText = "col_rate"
        Me.col_rate.Name = "col_rate"
        Me.col_rate.ReadOnly = true
        '
        'col_qty
        '
        Me.col_qty.HeaderText = "col_qty"
        Me.col_qty.Name = "col_qty"
        Me.col_qty.ReadOnly = true
        '
        'col_total
        '
        Me.col_total.HeaderText = "col_total"
        Me.col_total.Name = "col_total"
        Me.col_total.ReadOnly = true
        '
        'col_id_dtl
        '
        Me.col_id_dtl.HeaderText = "col_id_dtl"
        Me.col_id_dtl.Name = "col_id_dtl"
        Me.col_id_dtl.ReadOnly = true
        '
        'col_id_ord
        '
        Me.col_id_ord.HeaderText = "col_id_ord"
        Me.col_id_ord.Name = "col_id_ord"
        Me.col_id_ord.ReadOnly = true
        '
        'col_id_est
        '
        Me.col_id_est.HeaderText = "col_id_est"
        Me.col_id_est.Name = "col_id_est"
        Me.col_id_est.ReadOnly = true
        '
        'col_id_cat
        '
        Me.col_id_cat.HeaderText = "col_id_cat"
        Me.col_id_cat.Name = "col_id_cat"
        Me.col_id_cat.ReadOnly = true
        '
        'col_id_lng_s
        '
        Me.col_id_lng_s.HeaderText = "col_id_lng_s"
        Me.col_id_lng_s.Name = "col_id_lng_s"
        Me.col_id_lng_s.ReadOnly = true
        '
        'col_id_lng_t
        '
        Me.col_id_lng_t.HeaderText = "col_id_lng_t"
        Me.col_id_lng_t.Name = "col_id_lng_t"
        Me.col_id_lng_t.ReadOnly = true
        '
        'lbl_profil
        '
        Me.lbl_profil.Location = New System.Drawing.Point(700, 25)
        Me.lbl_profil.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_profil.Name = "lbl_profil"
        Me.lbl_profil.Size = New System.Drawing.Size(46, 18)
        Me.lbl_profil.TabIndex = 118
        Me.lbl_profil.Text = "lbl_profil"
        Me.lbl_profil.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lst_profil
        '
        Me.lst_profil.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_profil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lst_profil.FormattingEnabled = true
        Me.lst_profil.Location = New System.Drawing.Point(703, 43)
        Me.lst_profil.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_profil.MaxDropDownItems = 5
        Me.lst_profil.Name = "lst_profil"
        Me.lst_profil.Size = New System.Drawing.Size(121, 21)
        Me.lst_profil.TabIndex = 117
        Me.lst_profil.TabStop = false
        '
        'rpv
        '
        Me.rpv.Location = New System.Drawing.Point(684, 69)
        Me.rpv.Name = "rpv"
        Me.rpv.Size = New System.Drawing.Size(155, 30)
        Me.rpv.TabIndex = 119
        '
        'lbl_lng_print
        '
        Me.lbl_lng_print.Location = New System.Drawing.Point(0, 0)
        Me.lbl_lng_print.Name = "lbl_lng_print"
        Me.lbl_lng_print.Size = New System.Drawing.Size(100, 23)
        Me.lbl_lng_print.TabIndex = 120
        Me.lbl_lng_print.Text = "lbl_lng_print"
        Me.lbl_lng_print.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lst_lng_print
        '
        Me.lst_lng_print.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_lng_print.FormattingEnabled = true
        Me.lst_lng_print.Location = New System.Drawing.Point(8, 8)
        Me.lst_lng_print.Name = "lst_lng_print"
        Me.lst_lng_print.Size = New System.Drawing.Size(121, 21)
        Me.lst_lng_print.TabIndex = 121
        '
        'frm_estimates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.ClientSize = New System.Drawing.Size(842, 388)
        Me.ContextMenuStrip = Me.cntm_frm
        Me.Controls.Add(Me.lst_lng_print)
        Me.Controls.Add(Me.lbl_lng_print)
        Me.Controls.Add(Me.rpv)
        Me.Controls.Add(Me.lbl_profil)
        Me.Controls.Add(Me.lst_profil)
        Me.Controls.Add(Me.dgv_detail)
        Me.Controls.Add(Me.h_pnl)
        Me.Controls.Add(Me.lbl_cur)
        Me.Controls.Add(Me.txt_order_nb)
        Me.Controls.Add(Me.lbl_order_nb)
        Me.Controls.Add(Me.txt_contact)
        Me.Controls.Add(Me.gbx_language)
        Me.Controls.Add(Me.lbl_detail_total)
        Me.Controls.Add(Me.lbl_detail_main)
        Me.Controls.Add(Me.txt_note)
        Me.Controls.Add(Me.lbl_note_main)
        Me.Controls.Add(Me.bt_info)
        Me.Controls.Add(Me.lbl_contact_main)
        Me.Controls.Add(Me.txt_customer)
        Me.Controls.Add(Me.lbl_customer_main)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.lbl_emission)
        Me.Controls.Add(Me.txt_totalht_cur)
        Me.Controls.Add(Me.txt_totalht)
        Me.Controls.Add(Me.lbl_totalht)
        Me.Controls.Add(Me.txt_comment)
        Me.Controls.Add(Me.lbl_comment)
        Me.Controls.Add(Me.txt_due_date)
        Me.Controls.Add(Me.lbl_due_date)
        Me.Controls.Add(Me.txt_object)
        Me.Controls.Add(Me.txt_date)
        Me.Controls.Add(Me.lbl_object)
        Me.Controls.Add(Me.lbl_date)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "frm_estimates"
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.tbc_1, 0)
        Me.Controls.SetChildIndex(Me.lst_listing, 0)
        Me.Controls.SetChildIndex(Me.lbl_counter, 0)
        Me.Controls.SetChildIndex(Me.pct_left, 0)
        Me.Controls.SetChildIndex(Me.pct_right, 0)
        Me.Controls.SetChildIndex(Me.lbl_date, 0)
        Me.Controls.SetChildIndex(Me.lbl_object, 0)
        Me.Controls.SetChildIndex(Me.txt_date, 0)
        Me.Controls.SetChildIndex(Me.txt_object, 0)
        Me.Controls.SetChildIndex(Me.lbl_due_date, 0)
        Me.Controls.SetChildIndex(Me.txt_due_date, 0)
        Me.Controls.SetChildIndex(Me.lbl_comment, 0)
        Me.Controls.SetChildIndex(Me.txt_comment, 0)
        Me.Controls.SetChildIndex(Me.lbl_totalht, 0)
        Me.Controls.SetChildIndex(Me.txt_totalht, 0)
        Me.Controls.SetChildIndex(Me.txt_totalht_cur, 0)
        Me.Controls.SetChildIndex(Me.lbl_emission, 0)
        Me.Controls.SetChildIndex(Me.lbl_id, 0)
        Me.Controls.SetChildIndex(Me.lbl_customer_main, 0)
        Me.Controls.SetChildIndex(Me.txt_customer, 0)
        Me.Controls.SetChildIndex(Me.lbl_contact_main, 0)
        Me.Controls.SetChildIndex(Me.bt_info, 0)
        Me.Controls.SetChildIndex(Me.lbl_note_main, 0)
        Me.Controls.SetChildIndex(Me.txt_note, 0)
        Me.Controls.SetChildIndex(Me.lbl_detail_main, 0)
        Me.Controls.SetChildIndex(Me.lbl_detail_total, 0)
        Me.Controls.SetChildIndex(Me.gbx_language, 0)
        Me.Controls.SetChildIndex(Me.txt_contact, 0)
        Me.Controls.SetChildIndex(Me.lbl_order_nb, 0)
        Me.Controls.SetChildIndex(Me.txt_order_nb, 0)
        Me.Controls.SetChildIndex(Me.lbl_cur, 0)
        Me.Controls.SetChildIndex(Me.h_pnl, 0)
        Me.Controls.SetChildIndex(Me.dgv_detail, 0)
        Me.Controls.SetChildIndex(Me.lst_profil, 0)
        Me.Controls.SetChildIndex(Me.lbl_profil, 0)
        Me.Controls.SetChildIndex(Me.rpv, 0)
        Me.Controls.SetChildIndex(Me.lbl_lng_print, 0)
        Me.Controls.SetChildIndex(Me.lst_lng_print, 0)
        Me.pnl_a.ResumeLayout(false)
        Me.pnl_a.PerformLayout
        Me.pnl_b.ResumeLayout(false)
        Me.pnl_b.PerformLayout
        CType(Me.pct_quit,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnl_c.ResumeLayout(false)
        CType(Me.pct_left,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.pct_right,System.ComponentModel.ISupportInitialize).EndInit
        Me.tbp_01.ResumeLayout(false)
        Me.tbp_01.PerformLayout
        Me.tbc_1.ResumeLayout(false)
        Me.gbx_language.ResumeLayout(false)
        Me.gbx_language.PerformLayout
        Me.h_pnl.ResumeLayout(false)
        Me.h_pnl.PerformLayout
        CType(Me.dgv_detail,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents txt_object As System.Windows.Forms.TextBox
    Friend WithEvents txt_date As System.Windows.Forms.TextBox
    Friend WithEvents lbl_object As System.Windows.Forms.Label
    Friend WithEvents lbl_date As System.Windows.Forms.Label
    Friend WithEvents txt_due_date As System.Windows.Forms.TextBox
    Friend WithEvents lbl_due_date As System.Windows.Forms.Label
    Friend WithEvents txt_comment As System.Windows.Forms.TextBox
    Friend WithEvents lbl_comment As System.Windows.Forms.Label
    Friend WithEvents txt_totalht_cur As System.Windows.Forms.TextBox
    Friend WithEvents txt_totalht As System.Windows.Forms.TextBox
    Friend WithEvents lbl_totalht As System.Windows.Forms.Label
    Friend WithEvents lbl_emission As System.Windows.Forms.Label
    Friend WithEvents lbl_id As System.Windows.Forms.Label
    Friend WithEvents txt_customer As System.Windows.Forms.TextBox
    Friend WithEvents lbl_customer_main As System.Windows.Forms.Label
    Friend WithEvents lbl_contact_main As System.Windows.Forms.Label
    Friend WithEvents bt_info As System.Windows.Forms.Button
    Friend WithEvents lbl_detail_total As System.Windows.Forms.Label
    Friend WithEvents lbl_detail_main As System.Windows.Forms.Label
    Friend WithEvents txt_note As System.Windows.Forms.TextBox
    Friend WithEvents lbl_note_main As System.Windows.Forms.Label
    Friend WithEvents gbx_language As System.Windows.Forms.GroupBox
    Friend WithEvents rb_language_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_language_1 As System.Windows.Forms.RadioButton
    Friend WithEvents txt_contact As System.Windows.Forms.TextBox
    Friend WithEvents txt_order_nb As System.Windows.Forms.TextBox
    Friend WithEvents lbl_order_nb As System.Windows.Forms.Label
    Friend WithEvents lbl_cur As System.Windows.Forms.Label
    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_prs As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_ord As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_cont As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_cust As System.Windows.Forms.Label
    Friend WithEvents h_est_cont As System.Windows.Forms.Label
    Friend WithEvents h_est_cust As System.Windows.Forms.Label
    Friend WithEvents h_est_cust_type As System.Windows.Forms.Label
    Friend WithEvents h_est_flt As System.Windows.Forms.Label
    Friend WithEvents h_est_year As System.Windows.Forms.Label
    Public WithEvents dgv_detail As System.Windows.Forms.DataGridView
    Friend WithEvents col_cat_lst As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_lng_s_lst As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_lng_t_lst As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_dtl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_ord As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_est As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_cat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_lng_s As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_lng_t As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lbl_profil As System.Windows.Forms.Label
    Friend WithEvents lst_profil As System.Windows.Forms.ComboBox
    Friend WithEvents rpv As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents lbl_lng_print As System.Windows.Forms.Label
    Friend WithEvents lst_lng_print As System.Windows.Forms.ComboBox
End Class
