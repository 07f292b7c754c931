Partial Class frm_suppliers_cst
    Inherits Bralenix.frm_01_mod

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_suppliers_cst))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.lbl_bank = New System.Windows.Forms.Label
        Me.lbl_legal = New System.Windows.Forms.Label
        Me.lbl_note = New System.Windows.Forms.Label
        Me.lbl_contacts = New System.Windows.Forms.Label
        Me.lbl_mail = New System.Windows.Forms.Label
        Me.lbl_fax = New System.Windows.Forms.Label
        Me.lbl_mobil = New System.Windows.Forms.Label
        Me.lbl_phone = New System.Windows.Forms.Label
        Me.lbl_addr_nb = New System.Windows.Forms.Label
        Me.pct_addr_right = New System.Windows.Forms.PictureBox
        Me.pct_addr_left = New System.Windows.Forms.PictureBox
        Me.lbl_link_web = New System.Windows.Forms.LinkLabel
        Me.pnl_addr = New System.Windows.Forms.Panel
        Me.txt_country = New System.Windows.Forms.TextBox
        Me.txt_city = New System.Windows.Forms.TextBox
        Me.txt_pcode = New System.Windows.Forms.TextBox
        Me.txt_addr_2 = New System.Windows.Forms.TextBox
        Me.txt_addr_1 = New System.Windows.Forms.TextBox
        Me.lbl_web = New System.Windows.Forms.Label
        Me.lbl_addr = New System.Windows.Forms.Label
        Me.lbl_txt_status = New System.Windows.Forms.Label
        Me.lbl_status = New System.Windows.Forms.Label
        Me.lbl_rdate = New System.Windows.Forms.Label
        Me.cbx_direct = New System.Windows.Forms.CheckBox
        Me.lbl_id = New System.Windows.Forms.Label
        Me.txt_note = New System.Windows.Forms.TextBox
        Me.lbl_services = New System.Windows.Forms.Label
        Me.lbl_bank_nb = New System.Windows.Forms.Label
        Me.pct_bank_right = New System.Windows.Forms.PictureBox
        Me.pnl_bank = New System.Windows.Forms.Panel
        Me.lbl_bank_note = New System.Windows.Forms.Label
        Me.txt_bank_note = New System.Windows.Forms.TextBox
        Me.lbl_bank_bic = New System.Windows.Forms.Label
        Me.lbl_bank_iban = New System.Windows.Forms.Label
        Me.lbl_bank_acount = New System.Windows.Forms.Label
        Me.lbl_bank_bank = New System.Windows.Forms.Label
        Me.txt_bank_iban = New System.Windows.Forms.TextBox
        Me.txt_bank_acount = New System.Windows.Forms.TextBox
        Me.txt_bank_bic = New System.Windows.Forms.TextBox
        Me.txt_bank_bank = New System.Windows.Forms.TextBox
        Me.lbl_legal_nb = New System.Windows.Forms.Label
        Me.pct_legal_right = New System.Windows.Forms.PictureBox
        Me.pct_legal_left = New System.Windows.Forms.PictureBox
        Me.pnl_legal = New System.Windows.Forms.Panel
        Me.lbl_legal_note = New System.Windows.Forms.Label
        Me.lbl_urssaf = New System.Windows.Forms.Label
        Me.lbl_vat = New System.Windows.Forms.Label
        Me.lbl_siret = New System.Windows.Forms.Label
        Me.txt_urssaf = New System.Windows.Forms.TextBox
        Me.txt_vat = New System.Windows.Forms.TextBox
        Me.txt_legal_note = New System.Windows.Forms.TextBox
        Me.txt_siret = New System.Windows.Forms.TextBox
        Me.pct_bank_left = New System.Windows.Forms.PictureBox
        Me.lbl_cbx_direct = New System.Windows.Forms.Label
        Me.h_pnl = New System.Windows.Forms.Panel
        Me.h_lbl_id_bnk = New System.Windows.Forms.Label
        Me.h_lbl_id_leg = New System.Windows.Forms.Label
        Me.h_lbl_id_addr = New System.Windows.Forms.Label
        Me.h_lbl_direct = New System.Windows.Forms.Label
        Me.h_lbl_id = New System.Windows.Forms.Label
        Me.dgv_contacts = New System.Windows.Forms.DataGridView
        Me.dgv_contacts_col_1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_contacts_col_2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_contacts_col_3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_contacts_col_4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_contacts_col_5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_contacts_col_6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_contacts_col_7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_contacts_col_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_contacts_col_id_cust = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_contacts_col_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_mail = New System.Windows.Forms.DataGridView
        Me.dgv_mail_col_1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_mail_col_2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_mail_col_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_mail_col_id_cust = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_mail_col_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_phone = New System.Windows.Forms.DataGridView
        Me.dgv_phone_col_1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_phone_col_2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_phone_col_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_phone_col_id_cust = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_phone_col_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_fax = New System.Windows.Forms.DataGridView
        Me.dgv_fax_col_1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_fax_col_2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_fax_col_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_fax_col_id_cust = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_fax_col_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_mobil = New System.Windows.Forms.DataGridView
        Me.dgv_mobil_col_1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_mobil_col_2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_mobil_col_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_mobil_col_id_cust = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_mobil_col_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_services = New System.Windows.Forms.DataGridView
        Me.rpv = New Microsoft.Reporting.WinForms.ReportViewer
        Me.dgv_services_col_1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.dgv_services_col_2 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.dgv_services_col_3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_services_col_4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_services_col_5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_services_col_6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_services_col_7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_services_col_8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_services_col_9 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.dgv_services_col_10 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.dgv_services_col_11 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.dgv_services_col_12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_services_col_13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_services_col_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_services_col_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_services_col_id_slng = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_services_col_id_tlng = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_services_col_cons = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_services_col_sim = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_services_col_judge = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tbc_1.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        Me.pnl_b.SuspendLayout()
        Me.pnl_c.SuspendLayout()
        Me.tbp_01.SuspendLayout()
        Me.gbx_list.SuspendLayout()
        Me.lbl_main.SuspendLayout()
        CType(Me.pct_addr_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_addr_left, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_addr.SuspendLayout()
        CType(Me.pct_bank_right, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_bank.SuspendLayout()
        CType(Me.pct_legal_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_legal_left, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_legal.SuspendLayout()
        CType(Me.pct_bank_left, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.h_pnl.SuspendLayout()
        CType(Me.dgv_contacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_mail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_phone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_fax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_mobil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_services, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_1
        '
        Me.txt_1.BackColor = System.Drawing.SystemColors.Control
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
        Me.pnl_c.Location = New System.Drawing.Point(904, 130)
        Me.pnl_c.MinimumSize = New System.Drawing.Size(96, 375)
        Me.pnl_c.Size = New System.Drawing.Size(189, 462)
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
        'lbl_bank
        '
        Me.lbl_bank.Location = New System.Drawing.Point(1209, 91)
        Me.lbl_bank.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_bank.Name = "lbl_bank"
        Me.lbl_bank.Size = New System.Drawing.Size(52, 18)
        Me.lbl_bank.TabIndex = 57
        Me.lbl_bank.Text = "lbl_bank"
        Me.lbl_bank.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_legal
        '
        Me.lbl_legal.Location = New System.Drawing.Point(1157, 91)
        Me.lbl_legal.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_legal.Name = "lbl_legal"
        Me.lbl_legal.Size = New System.Drawing.Size(52, 18)
        Me.lbl_legal.TabIndex = 56
        Me.lbl_legal.Text = "lbl_legal"
        Me.lbl_legal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_note
        '
        Me.lbl_note.Location = New System.Drawing.Point(1215, 70)
        Me.lbl_note.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_note.Name = "lbl_note"
        Me.lbl_note.Size = New System.Drawing.Size(52, 18)
        Me.lbl_note.TabIndex = 55
        Me.lbl_note.Text = "lbl_note"
        Me.lbl_note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_contacts
        '
        Me.lbl_contacts.Location = New System.Drawing.Point(1149, 70)
        Me.lbl_contacts.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_contacts.Name = "lbl_contacts"
        Me.lbl_contacts.Size = New System.Drawing.Size(52, 18)
        Me.lbl_contacts.TabIndex = 54
        Me.lbl_contacts.Text = "lbl_contacts"
        Me.lbl_contacts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_mail
        '
        Me.lbl_mail.Location = New System.Drawing.Point(1108, 70)
        Me.lbl_mail.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_mail.Name = "lbl_mail"
        Me.lbl_mail.Size = New System.Drawing.Size(52, 18)
        Me.lbl_mail.TabIndex = 53
        Me.lbl_mail.Text = "lbl_mail"
        Me.lbl_mail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_fax
        '
        Me.lbl_fax.Location = New System.Drawing.Point(1264, 48)
        Me.lbl_fax.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_fax.Name = "lbl_fax"
        Me.lbl_fax.Size = New System.Drawing.Size(52, 18)
        Me.lbl_fax.TabIndex = 52
        Me.lbl_fax.Text = "lbl_fax"
        Me.lbl_fax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_mobil
        '
        Me.lbl_mobil.Location = New System.Drawing.Point(1209, 48)
        Me.lbl_mobil.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_mobil.Name = "lbl_mobil"
        Me.lbl_mobil.Size = New System.Drawing.Size(52, 18)
        Me.lbl_mobil.TabIndex = 51
        Me.lbl_mobil.Text = "lbl_mobil"
        Me.lbl_mobil.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_phone
        '
        Me.lbl_phone.Location = New System.Drawing.Point(1157, 48)
        Me.lbl_phone.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_phone.Name = "lbl_phone"
        Me.lbl_phone.Size = New System.Drawing.Size(52, 18)
        Me.lbl_phone.TabIndex = 50
        Me.lbl_phone.Text = "lbl_phone"
        Me.lbl_phone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_addr_nb
        '
        Me.lbl_addr_nb.Location = New System.Drawing.Point(1096, 134)
        Me.lbl_addr_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_addr_nb.Name = "lbl_addr_nb"
        Me.lbl_addr_nb.Size = New System.Drawing.Size(40, 10)
        Me.lbl_addr_nb.TabIndex = 49
        Me.lbl_addr_nb.Text = "lbl_addr_nb"
        Me.lbl_addr_nb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pct_addr_right
        '
        Me.pct_addr_right.Image = CType(resources.GetObject("pct_addr_right.Image"), System.Drawing.Image)
        Me.pct_addr_right.Location = New System.Drawing.Point(1122, 114)
        Me.pct_addr_right.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_addr_right.Name = "pct_addr_right"
        Me.pct_addr_right.Size = New System.Drawing.Size(10, 10)
        Me.pct_addr_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_addr_right.TabIndex = 48
        Me.pct_addr_right.TabStop = False
        '
        'pct_addr_left
        '
        Me.pct_addr_left.Image = CType(resources.GetObject("pct_addr_left.Image"), System.Drawing.Image)
        Me.pct_addr_left.Location = New System.Drawing.Point(1099, 114)
        Me.pct_addr_left.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_addr_left.Name = "pct_addr_left"
        Me.pct_addr_left.Size = New System.Drawing.Size(10, 10)
        Me.pct_addr_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_addr_left.TabIndex = 47
        Me.pct_addr_left.TabStop = False
        '
        'lbl_link_web
        '
        Me.lbl_link_web.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lbl_link_web.LinkColor = System.Drawing.Color.Black
        Me.lbl_link_web.Location = New System.Drawing.Point(1101, 23)
        Me.lbl_link_web.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_link_web.Name = "lbl_link_web"
        Me.lbl_link_web.Size = New System.Drawing.Size(46, 18)
        Me.lbl_link_web.TabIndex = 46
        Me.lbl_link_web.TabStop = True
        Me.lbl_link_web.Text = "lbl_link_web"
        Me.lbl_link_web.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_link_web.VisitedLinkColor = System.Drawing.Color.Navy
        '
        'pnl_addr
        '
        Me.pnl_addr.BackColor = System.Drawing.Color.Transparent
        Me.pnl_addr.Controls.Add(Me.txt_country)
        Me.pnl_addr.Controls.Add(Me.txt_city)
        Me.pnl_addr.Controls.Add(Me.txt_pcode)
        Me.pnl_addr.Controls.Add(Me.txt_addr_2)
        Me.pnl_addr.Controls.Add(Me.txt_addr_1)
        Me.pnl_addr.Location = New System.Drawing.Point(1138, 111)
        Me.pnl_addr.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_addr.Name = "pnl_addr"
        Me.pnl_addr.Size = New System.Drawing.Size(140, 42)
        Me.pnl_addr.TabIndex = 45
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
        'lbl_web
        '
        Me.lbl_web.Location = New System.Drawing.Point(1100, 46)
        Me.lbl_web.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_web.Name = "lbl_web"
        Me.lbl_web.Size = New System.Drawing.Size(52, 18)
        Me.lbl_web.TabIndex = 44
        Me.lbl_web.Text = "lbl_web"
        Me.lbl_web.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_addr
        '
        Me.lbl_addr.Location = New System.Drawing.Point(1098, 90)
        Me.lbl_addr.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_addr.Name = "lbl_addr"
        Me.lbl_addr.Size = New System.Drawing.Size(52, 18)
        Me.lbl_addr.TabIndex = 43
        Me.lbl_addr.Text = "lbl_addr"
        Me.lbl_addr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_txt_status
        '
        Me.lbl_txt_status.Location = New System.Drawing.Point(1227, 25)
        Me.lbl_txt_status.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_txt_status.Name = "lbl_txt_status"
        Me.lbl_txt_status.Size = New System.Drawing.Size(32, 13)
        Me.lbl_txt_status.TabIndex = 42
        Me.lbl_txt_status.Text = "lbl_txt_status"
        Me.lbl_txt_status.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_status
        '
        Me.lbl_status.Location = New System.Drawing.Point(1192, 25)
        Me.lbl_status.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_status.Name = "lbl_status"
        Me.lbl_status.Size = New System.Drawing.Size(32, 13)
        Me.lbl_status.TabIndex = 41
        Me.lbl_status.Text = "lbl_status"
        Me.lbl_status.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_rdate
        '
        Me.lbl_rdate.Location = New System.Drawing.Point(1147, 23)
        Me.lbl_rdate.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_rdate.Name = "lbl_rdate"
        Me.lbl_rdate.Size = New System.Drawing.Size(32, 13)
        Me.lbl_rdate.TabIndex = 40
        Me.lbl_rdate.Text = "lbl_rdate"
        Me.lbl_rdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbx_direct
        '
        Me.cbx_direct.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbx_direct.Enabled = False
        Me.cbx_direct.Location = New System.Drawing.Point(1186, 6)
        Me.cbx_direct.Name = "cbx_direct"
        Me.cbx_direct.Size = New System.Drawing.Size(74, 24)
        Me.cbx_direct.TabIndex = 39
        Me.cbx_direct.TabStop = False
        Me.cbx_direct.Text = "cbx_direct"
        Me.cbx_direct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbx_direct.UseVisualStyleBackColor = True
        '
        'lbl_id
        '
        Me.lbl_id.Location = New System.Drawing.Point(1151, 11)
        Me.lbl_id.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Size = New System.Drawing.Size(32, 13)
        Me.lbl_id.TabIndex = 38
        Me.lbl_id.Text = "lbl_id"
        Me.lbl_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_note
        '
        Me.txt_note.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_note.Location = New System.Drawing.Point(1146, 294)
        Me.txt_note.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_note.Multiline = True
        Me.txt_note.Name = "txt_note"
        Me.txt_note.ReadOnly = True
        Me.txt_note.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_note.Size = New System.Drawing.Size(100, 20)
        Me.txt_note.TabIndex = 63
        Me.txt_note.TabStop = False
        Me.txt_note.Text = "txt_note"
        '
        'lbl_services
        '
        Me.lbl_services.Location = New System.Drawing.Point(1096, 469)
        Me.lbl_services.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_services.Name = "lbl_services"
        Me.lbl_services.Size = New System.Drawing.Size(52, 18)
        Me.lbl_services.TabIndex = 72
        Me.lbl_services.Text = "lbl_services"
        Me.lbl_services.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_bank_nb
        '
        Me.lbl_bank_nb.Location = New System.Drawing.Point(1104, 407)
        Me.lbl_bank_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_bank_nb.Name = "lbl_bank_nb"
        Me.lbl_bank_nb.Size = New System.Drawing.Size(40, 10)
        Me.lbl_bank_nb.TabIndex = 70
        Me.lbl_bank_nb.Text = "lbl_bank_nb"
        Me.lbl_bank_nb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pct_bank_right
        '
        Me.pct_bank_right.Image = CType(resources.GetObject("pct_bank_right.Image"), System.Drawing.Image)
        Me.pct_bank_right.Location = New System.Drawing.Point(1130, 387)
        Me.pct_bank_right.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_bank_right.Name = "pct_bank_right"
        Me.pct_bank_right.Size = New System.Drawing.Size(10, 10)
        Me.pct_bank_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_bank_right.TabIndex = 69
        Me.pct_bank_right.TabStop = False
        '
        'pnl_bank
        '
        Me.pnl_bank.BackColor = System.Drawing.Color.Transparent
        Me.pnl_bank.Controls.Add(Me.lbl_bank_note)
        Me.pnl_bank.Controls.Add(Me.txt_bank_note)
        Me.pnl_bank.Controls.Add(Me.lbl_bank_bic)
        Me.pnl_bank.Controls.Add(Me.lbl_bank_iban)
        Me.pnl_bank.Controls.Add(Me.lbl_bank_acount)
        Me.pnl_bank.Controls.Add(Me.lbl_bank_bank)
        Me.pnl_bank.Controls.Add(Me.txt_bank_iban)
        Me.pnl_bank.Controls.Add(Me.txt_bank_acount)
        Me.pnl_bank.Controls.Add(Me.txt_bank_bic)
        Me.pnl_bank.Controls.Add(Me.txt_bank_bank)
        Me.pnl_bank.Location = New System.Drawing.Point(1150, 384)
        Me.pnl_bank.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_bank.Name = "pnl_bank"
        Me.pnl_bank.Size = New System.Drawing.Size(140, 76)
        Me.pnl_bank.TabIndex = 68
        '
        'lbl_bank_note
        '
        Me.lbl_bank_note.Location = New System.Drawing.Point(42, 56)
        Me.lbl_bank_note.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_bank_note.Name = "lbl_bank_note"
        Me.lbl_bank_note.Size = New System.Drawing.Size(38, 13)
        Me.lbl_bank_note.TabIndex = 10
        Me.lbl_bank_note.Text = "lbl_bank_note"
        Me.lbl_bank_note.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_bank_note
        '
        Me.txt_bank_note.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_bank_note.Location = New System.Drawing.Point(51, 22)
        Me.txt_bank_note.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_bank_note.Name = "txt_bank_note"
        Me.txt_bank_note.ReadOnly = True
        Me.txt_bank_note.Size = New System.Drawing.Size(39, 13)
        Me.txt_bank_note.TabIndex = 9
        Me.txt_bank_note.TabStop = False
        Me.txt_bank_note.Text = "txt_bank_note"
        '
        'lbl_bank_bic
        '
        Me.lbl_bank_bic.Location = New System.Drawing.Point(83, 38)
        Me.lbl_bank_bic.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_bank_bic.Name = "lbl_bank_bic"
        Me.lbl_bank_bic.Size = New System.Drawing.Size(38, 13)
        Me.lbl_bank_bic.TabIndex = 8
        Me.lbl_bank_bic.Text = "lbl_bank_bic"
        Me.lbl_bank_bic.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_bank_iban
        '
        Me.lbl_bank_iban.Location = New System.Drawing.Point(36, 38)
        Me.lbl_bank_iban.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_bank_iban.Name = "lbl_bank_iban"
        Me.lbl_bank_iban.Size = New System.Drawing.Size(38, 13)
        Me.lbl_bank_iban.TabIndex = 7
        Me.lbl_bank_iban.Text = "lbl_bank_iban"
        Me.lbl_bank_iban.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_bank_acount
        '
        Me.lbl_bank_acount.Location = New System.Drawing.Point(5, 38)
        Me.lbl_bank_acount.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_bank_acount.Name = "lbl_bank_acount"
        Me.lbl_bank_acount.Size = New System.Drawing.Size(28, 13)
        Me.lbl_bank_acount.TabIndex = 6
        Me.lbl_bank_acount.Text = "lbl_bank_acount"
        Me.lbl_bank_acount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_bank_bank
        '
        Me.lbl_bank_bank.Location = New System.Drawing.Point(88, 23)
        Me.lbl_bank_bank.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_bank_bank.Name = "lbl_bank_bank"
        Me.lbl_bank_bank.Size = New System.Drawing.Size(38, 13)
        Me.lbl_bank_bank.TabIndex = 5
        Me.lbl_bank_bank.Text = "lbl_bank_bank"
        Me.lbl_bank_bank.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_bank_iban
        '
        Me.txt_bank_iban.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_bank_iban.Location = New System.Drawing.Point(84, 3)
        Me.txt_bank_iban.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_bank_iban.Name = "txt_bank_iban"
        Me.txt_bank_iban.ReadOnly = True
        Me.txt_bank_iban.Size = New System.Drawing.Size(39, 13)
        Me.txt_bank_iban.TabIndex = 4
        Me.txt_bank_iban.TabStop = False
        Me.txt_bank_iban.Text = "txt_bank_iban"
        '
        'txt_bank_acount
        '
        Me.txt_bank_acount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_bank_acount.Location = New System.Drawing.Point(45, 3)
        Me.txt_bank_acount.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_bank_acount.Name = "txt_bank_acount"
        Me.txt_bank_acount.ReadOnly = True
        Me.txt_bank_acount.Size = New System.Drawing.Size(39, 13)
        Me.txt_bank_acount.TabIndex = 2
        Me.txt_bank_acount.TabStop = False
        Me.txt_bank_acount.Text = "txt_bank_acount"
        '
        'txt_bank_bic
        '
        Me.txt_bank_bic.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_bank_bic.Location = New System.Drawing.Point(3, 23)
        Me.txt_bank_bic.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_bank_bic.Name = "txt_bank_bic"
        Me.txt_bank_bic.ReadOnly = True
        Me.txt_bank_bic.Size = New System.Drawing.Size(39, 13)
        Me.txt_bank_bic.TabIndex = 1
        Me.txt_bank_bic.TabStop = False
        Me.txt_bank_bic.Text = "txt_bank_bic"
        '
        'txt_bank_bank
        '
        Me.txt_bank_bank.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_bank_bank.Location = New System.Drawing.Point(3, 3)
        Me.txt_bank_bank.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_bank_bank.Name = "txt_bank_bank"
        Me.txt_bank_bank.ReadOnly = True
        Me.txt_bank_bank.Size = New System.Drawing.Size(39, 13)
        Me.txt_bank_bank.TabIndex = 0
        Me.txt_bank_bank.TabStop = False
        Me.txt_bank_bank.Text = "txt_bank_bank"
        '
        'lbl_legal_nb
        '
        Me.lbl_legal_nb.Location = New System.Drawing.Point(1108, 347)
        Me.lbl_legal_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_legal_nb.Name = "lbl_legal_nb"
        Me.lbl_legal_nb.Size = New System.Drawing.Size(40, 10)
        Me.lbl_legal_nb.TabIndex = 67
        Me.lbl_legal_nb.Text = "lbl_legal_nb"
        Me.lbl_legal_nb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pct_legal_right
        '
        Me.pct_legal_right.Image = CType(resources.GetObject("pct_legal_right.Image"), System.Drawing.Image)
        Me.pct_legal_right.Location = New System.Drawing.Point(1134, 327)
        Me.pct_legal_right.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_legal_right.Name = "pct_legal_right"
        Me.pct_legal_right.Size = New System.Drawing.Size(10, 10)
        Me.pct_legal_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_legal_right.TabIndex = 66
        Me.pct_legal_right.TabStop = False
        '
        'pct_legal_left
        '
        Me.pct_legal_left.Image = CType(resources.GetObject("pct_legal_left.Image"), System.Drawing.Image)
        Me.pct_legal_left.Location = New System.Drawing.Point(1111, 327)
        Me.pct_legal_left.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_legal_left.Name = "pct_legal_left"
        Me.pct_legal_left.Size = New System.Drawing.Size(10, 10)
        Me.pct_legal_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_legal_left.TabIndex = 65
        Me.pct_legal_left.TabStop = False
        '
        'pnl_legal
        '
        Me.pnl_legal.BackColor = System.Drawing.Color.Transparent
        Me.pnl_legal.Controls.Add(Me.lbl_legal_note)
        Me.pnl_legal.Controls.Add(Me.lbl_urssaf)
        Me.pnl_legal.Controls.Add(Me.lbl_vat)
        Me.pnl_legal.Controls.Add(Me.lbl_siret)
        Me.pnl_legal.Controls.Add(Me.txt_urssaf)
        Me.pnl_legal.Controls.Add(Me.txt_vat)
        Me.pnl_legal.Controls.Add(Me.txt_legal_note)
        Me.pnl_legal.Controls.Add(Me.txt_siret)
        Me.pnl_legal.Location = New System.Drawing.Point(1150, 324)
        Me.pnl_legal.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_legal.Name = "pnl_legal"
        Me.pnl_legal.Size = New System.Drawing.Size(140, 57)
        Me.pnl_legal.TabIndex = 64
        '
        'lbl_legal_note
        '
        Me.lbl_legal_note.Location = New System.Drawing.Point(48, 38)
        Me.lbl_legal_note.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_legal_note.Name = "lbl_legal_note"
        Me.lbl_legal_note.Size = New System.Drawing.Size(38, 13)
        Me.lbl_legal_note.TabIndex = 8
        Me.lbl_legal_note.Text = "lbl_legal_note"
        Me.lbl_legal_note.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_urssaf
        '
        Me.lbl_urssaf.Location = New System.Drawing.Point(4, 38)
        Me.lbl_urssaf.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_urssaf.Name = "lbl_urssaf"
        Me.lbl_urssaf.Size = New System.Drawing.Size(38, 13)
        Me.lbl_urssaf.TabIndex = 7
        Me.lbl_urssaf.Text = "lbl_urssaf"
        Me.lbl_urssaf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_vat
        '
        Me.lbl_vat.Location = New System.Drawing.Point(88, 23)
        Me.lbl_vat.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_vat.Name = "lbl_vat"
        Me.lbl_vat.Size = New System.Drawing.Size(38, 13)
        Me.lbl_vat.TabIndex = 6
        Me.lbl_vat.Text = "lbl_vat"
        Me.lbl_vat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_siret
        '
        Me.lbl_siret.Location = New System.Drawing.Point(47, 23)
        Me.lbl_siret.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_siret.Name = "lbl_siret"
        Me.lbl_siret.Size = New System.Drawing.Size(38, 13)
        Me.lbl_siret.TabIndex = 5
        Me.lbl_siret.Text = "lbl_siret"
        Me.lbl_siret.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_urssaf
        '
        Me.txt_urssaf.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_urssaf.Location = New System.Drawing.Point(84, 3)
        Me.txt_urssaf.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_urssaf.Name = "txt_urssaf"
        Me.txt_urssaf.ReadOnly = True
        Me.txt_urssaf.Size = New System.Drawing.Size(39, 13)
        Me.txt_urssaf.TabIndex = 4
        Me.txt_urssaf.TabStop = False
        Me.txt_urssaf.Text = "txt_urssaf"
        '
        'txt_vat
        '
        Me.txt_vat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_vat.Location = New System.Drawing.Point(45, 3)
        Me.txt_vat.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_vat.Name = "txt_vat"
        Me.txt_vat.ReadOnly = True
        Me.txt_vat.Size = New System.Drawing.Size(39, 13)
        Me.txt_vat.TabIndex = 2
        Me.txt_vat.TabStop = False
        Me.txt_vat.Text = "txt_vat"
        '
        'txt_legal_note
        '
        Me.txt_legal_note.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_legal_note.Location = New System.Drawing.Point(3, 23)
        Me.txt_legal_note.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_legal_note.Name = "txt_legal_note"
        Me.txt_legal_note.ReadOnly = True
        Me.txt_legal_note.Size = New System.Drawing.Size(39, 13)
        Me.txt_legal_note.TabIndex = 1
        Me.txt_legal_note.TabStop = False
        Me.txt_legal_note.Text = "txt_legal_note"
        '
        'txt_siret
        '
        Me.txt_siret.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_siret.Location = New System.Drawing.Point(3, 3)
        Me.txt_siret.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_siret.Name = "txt_siret"
        Me.txt_siret.ReadOnly = True
        Me.txt_siret.Size = New System.Drawing.Size(39, 13)
        Me.txt_siret.TabIndex = 0
        Me.txt_siret.TabStop = False
        Me.txt_siret.Text = "txt_siret"
        '
        'pct_bank_left
        '
        Me.pct_bank_left.Image = CType(resources.GetObject("pct_bank_left.Image"), System.Drawing.Image)
        Me.pct_bank_left.Location = New System.Drawing.Point(1107, 387)
        Me.pct_bank_left.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_bank_left.Name = "pct_bank_left"
        Me.pct_bank_left.Size = New System.Drawing.Size(10, 10)
        Me.pct_bank_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_bank_left.TabIndex = 73
        Me.pct_bank_left.TabStop = False
        '
        'lbl_cbx_direct
        '
        Me.lbl_cbx_direct.Location = New System.Drawing.Point(1293, 11)
        Me.lbl_cbx_direct.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cbx_direct.Name = "lbl_cbx_direct"
        Me.lbl_cbx_direct.Size = New System.Drawing.Size(32, 13)
        Me.lbl_cbx_direct.TabIndex = 74
        Me.lbl_cbx_direct.Text = "lbl_cbx_direct"
        Me.lbl_cbx_direct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'h_pnl
        '
        Me.h_pnl.Controls.Add(Me.h_lbl_id_bnk)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_leg)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_addr)
        Me.h_pnl.Controls.Add(Me.h_lbl_direct)
        Me.h_pnl.Controls.Add(Me.h_lbl_id)
        Me.h_pnl.Location = New System.Drawing.Point(1171, 516)
        Me.h_pnl.Name = "h_pnl"
        Me.h_pnl.Size = New System.Drawing.Size(145, 122)
        Me.h_pnl.TabIndex = 112
        '
        'h_lbl_id_bnk
        '
        Me.h_lbl_id_bnk.AutoSize = True
        Me.h_lbl_id_bnk.Location = New System.Drawing.Point(71, 46)
        Me.h_lbl_id_bnk.Name = "h_lbl_id_bnk"
        Me.h_lbl_id_bnk.Size = New System.Drawing.Size(67, 13)
        Me.h_lbl_id_bnk.TabIndex = 16
        Me.h_lbl_id_bnk.Text = "h_lbl_id_bnk"
        '
        'h_lbl_id_leg
        '
        Me.h_lbl_id_leg.AutoSize = True
        Me.h_lbl_id_leg.Location = New System.Drawing.Point(68, 28)
        Me.h_lbl_id_leg.Name = "h_lbl_id_leg"
        Me.h_lbl_id_leg.Size = New System.Drawing.Size(63, 13)
        Me.h_lbl_id_leg.TabIndex = 15
        Me.h_lbl_id_leg.Text = "h_lbl_id_leg"
        '
        'h_lbl_id_addr
        '
        Me.h_lbl_id_addr.AutoSize = True
        Me.h_lbl_id_addr.Location = New System.Drawing.Point(68, 9)
        Me.h_lbl_id_addr.Name = "h_lbl_id_addr"
        Me.h_lbl_id_addr.Size = New System.Drawing.Size(70, 13)
        Me.h_lbl_id_addr.TabIndex = 14
        Me.h_lbl_id_addr.Text = "h_lbl_id_addr"
        '
        'h_lbl_direct
        '
        Me.h_lbl_direct.AutoSize = True
        Me.h_lbl_direct.Location = New System.Drawing.Point(4, 28)
        Me.h_lbl_direct.Name = "h_lbl_direct"
        Me.h_lbl_direct.Size = New System.Drawing.Size(61, 13)
        Me.h_lbl_direct.TabIndex = 6
        Me.h_lbl_direct.Text = "h_lbl_direct"
        '
        'h_lbl_id
        '
        Me.h_lbl_id.AutoSize = True
        Me.h_lbl_id.Location = New System.Drawing.Point(8, 9)
        Me.h_lbl_id.Name = "h_lbl_id"
        Me.h_lbl_id.Size = New System.Drawing.Size(43, 13)
        Me.h_lbl_id.TabIndex = 0
        Me.h_lbl_id.Text = "h_lbl_id"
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
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_contacts.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgv_contacts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_contacts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_contacts_col_1, Me.dgv_contacts_col_2, Me.dgv_contacts_col_3, Me.dgv_contacts_col_4, Me.dgv_contacts_col_5, Me.dgv_contacts_col_6, Me.dgv_contacts_col_7, Me.dgv_contacts_col_id, Me.dgv_contacts_col_id_cust, Me.dgv_contacts_col_id_supp})
        Me.dgv_contacts.Enabled = False
        Me.dgv_contacts.EnableHeadersVisualStyles = False
        Me.dgv_contacts.Location = New System.Drawing.Point(1125, 267)
        Me.dgv_contacts.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_contacts.Name = "dgv_contacts"
        Me.dgv_contacts.ReadOnly = True
        Me.dgv_contacts.RowHeadersVisible = False
        Me.dgv_contacts.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_contacts.Size = New System.Drawing.Size(134, 24)
        Me.dgv_contacts.TabIndex = 51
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
        'dgv_contacts_col_id_cust
        '
        Me.dgv_contacts_col_id_cust.HeaderText = "dgv_contacts_col_id_cust"
        Me.dgv_contacts_col_id_cust.Name = "dgv_contacts_col_id_cust"
        Me.dgv_contacts_col_id_cust.ReadOnly = True
        '
        'dgv_contacts_col_id_supp
        '
        Me.dgv_contacts_col_id_supp.HeaderText = "dgv_contacts_col_id_supp"
        Me.dgv_contacts_col_id_supp.Name = "dgv_contacts_col_id_supp"
        Me.dgv_contacts_col_id_supp.ReadOnly = True
        '
        'dgv_mail
        '
        Me.dgv_mail.AllowUserToAddRows = False
        Me.dgv_mail.AllowUserToDeleteRows = False
        Me.dgv_mail.AllowUserToResizeColumns = False
        Me.dgv_mail.AllowUserToResizeRows = False
        Me.dgv_mail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_mail.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_mail.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_mail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_mail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_mail_col_1, Me.dgv_mail_col_2, Me.dgv_mail_col_id, Me.dgv_mail_col_id_cust, Me.dgv_mail_col_id_supp})
        Me.dgv_mail.Enabled = False
        Me.dgv_mail.EnableHeadersVisualStyles = False
        Me.dgv_mail.Location = New System.Drawing.Point(1125, 243)
        Me.dgv_mail.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_mail.Name = "dgv_mail"
        Me.dgv_mail.ReadOnly = True
        Me.dgv_mail.RowHeadersVisible = False
        Me.dgv_mail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_mail.Size = New System.Drawing.Size(134, 24)
        Me.dgv_mail.TabIndex = 50
        Me.dgv_mail.TabStop = False
        '
        'dgv_mail_col_1
        '
        Me.dgv_mail_col_1.HeaderText = "dgv_mail_col_1"
        Me.dgv_mail_col_1.Name = "dgv_mail_col_1"
        Me.dgv_mail_col_1.ReadOnly = True
        '
        'dgv_mail_col_2
        '
        Me.dgv_mail_col_2.HeaderText = "dgv_mail_col_2"
        Me.dgv_mail_col_2.Name = "dgv_mail_col_2"
        Me.dgv_mail_col_2.ReadOnly = True
        '
        'dgv_mail_col_id
        '
        Me.dgv_mail_col_id.HeaderText = "dgv_mail_col_id"
        Me.dgv_mail_col_id.Name = "dgv_mail_col_id"
        Me.dgv_mail_col_id.ReadOnly = True
        '
        'dgv_mail_col_id_cust
        '
        Me.dgv_mail_col_id_cust.HeaderText = "dgv_mail_col_id_cust"
        Me.dgv_mail_col_id_cust.Name = "dgv_mail_col_id_cust"
        Me.dgv_mail_col_id_cust.ReadOnly = True
        '
        'dgv_mail_col_id_supp
        '
        Me.dgv_mail_col_id_supp.HeaderText = "dgv_mail_col_id_supp"
        Me.dgv_mail_col_id_supp.Name = "dgv_mail_col_id_supp"
        Me.dgv_mail_col_id_supp.ReadOnly = True
        '
        'dgv_phone
        '
        Me.dgv_phone.AllowUserToAddRows = False
        Me.dgv_phone.AllowUserToDeleteRows = False
        Me.dgv_phone.AllowUserToResizeColumns = False
        Me.dgv_phone.AllowUserToResizeRows = False
        Me.dgv_phone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_phone.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_phone.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_phone.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_phone.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_phone_col_1, Me.dgv_phone_col_2, Me.dgv_phone_col_id, Me.dgv_phone_col_id_cust, Me.dgv_phone_col_id_supp})
        Me.dgv_phone.Enabled = False
        Me.dgv_phone.EnableHeadersVisualStyles = False
        Me.dgv_phone.Location = New System.Drawing.Point(1125, 165)
        Me.dgv_phone.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_phone.Name = "dgv_phone"
        Me.dgv_phone.ReadOnly = True
        Me.dgv_phone.RowHeadersVisible = False
        Me.dgv_phone.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_phone.Size = New System.Drawing.Size(134, 24)
        Me.dgv_phone.TabIndex = 47
        Me.dgv_phone.TabStop = False
        '
        'dgv_phone_col_1
        '
        Me.dgv_phone_col_1.HeaderText = "dgv_phone_col_1"
        Me.dgv_phone_col_1.Name = "dgv_phone_col_1"
        Me.dgv_phone_col_1.ReadOnly = True
        '
        'dgv_phone_col_2
        '
        Me.dgv_phone_col_2.HeaderText = "dgv_phone_col_2"
        Me.dgv_phone_col_2.Name = "dgv_phone_col_2"
        Me.dgv_phone_col_2.ReadOnly = True
        '
        'dgv_phone_col_id
        '
        Me.dgv_phone_col_id.HeaderText = "dgv_phone_col_id"
        Me.dgv_phone_col_id.Name = "dgv_phone_col_id"
        Me.dgv_phone_col_id.ReadOnly = True
        '
        'dgv_phone_col_id_cust
        '
        Me.dgv_phone_col_id_cust.HeaderText = "dgv_phone_col_id_cust"
        Me.dgv_phone_col_id_cust.Name = "dgv_phone_col_id_cust"
        Me.dgv_phone_col_id_cust.ReadOnly = True
        '
        'dgv_phone_col_id_supp
        '
        Me.dgv_phone_col_id_supp.HeaderText = "dgv_phone_col_id_supp"
        Me.dgv_phone_col_id_supp.Name = "dgv_phone_col_id_supp"
        Me.dgv_phone_col_id_supp.ReadOnly = True
        '
        'dgv_fax
        '
        Me.dgv_fax.AllowUserToAddRows = False
        Me.dgv_fax.AllowUserToDeleteRows = False
        Me.dgv_fax.AllowUserToResizeColumns = False
        Me.dgv_fax.AllowUserToResizeRows = False
        Me.dgv_fax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_fax.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_fax.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_fax.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_fax.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_fax_col_1, Me.dgv_fax_col_2, Me.dgv_fax_col_id, Me.dgv_fax_col_id_cust, Me.dgv_fax_col_id_supp})
        Me.dgv_fax.Enabled = False
        Me.dgv_fax.EnableHeadersVisualStyles = False
        Me.dgv_fax.Location = New System.Drawing.Point(1125, 218)
        Me.dgv_fax.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_fax.Name = "dgv_fax"
        Me.dgv_fax.ReadOnly = True
        Me.dgv_fax.RowHeadersVisible = False
        Me.dgv_fax.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_fax.Size = New System.Drawing.Size(134, 24)
        Me.dgv_fax.TabIndex = 49
        Me.dgv_fax.TabStop = False
        '
        'dgv_fax_col_1
        '
        Me.dgv_fax_col_1.HeaderText = "dgv_fax_col_1"
        Me.dgv_fax_col_1.Name = "dgv_fax_col_1"
        Me.dgv_fax_col_1.ReadOnly = True
        '
        'dgv_fax_col_2
        '
        Me.dgv_fax_col_2.HeaderText = "dgv_fax_col_2"
        Me.dgv_fax_col_2.Name = "dgv_fax_col_2"
        Me.dgv_fax_col_2.ReadOnly = True
        '
        'dgv_fax_col_id
        '
        Me.dgv_fax_col_id.HeaderText = "dgv_fax_col_id"
        Me.dgv_fax_col_id.Name = "dgv_fax_col_id"
        Me.dgv_fax_col_id.ReadOnly = True
        '
        'dgv_fax_col_id_cust
        '
        Me.dgv_fax_col_id_cust.HeaderText = "dgv_fax_col_id_cust"
        Me.dgv_fax_col_id_cust.Name = "dgv_fax_col_id_cust"
        Me.dgv_fax_col_id_cust.ReadOnly = True
        '
        'dgv_fax_col_id_supp
        '
        Me.dgv_fax_col_id_supp.HeaderText = "dgv_fax_col_id_supp"
        Me.dgv_fax_col_id_supp.Name = "dgv_fax_col_id_supp"
        Me.dgv_fax_col_id_supp.ReadOnly = True
        '
        'dgv_mobil
        '
        Me.dgv_mobil.AllowUserToAddRows = False
        Me.dgv_mobil.AllowUserToDeleteRows = False
        Me.dgv_mobil.AllowUserToResizeColumns = False
        Me.dgv_mobil.AllowUserToResizeRows = False
        Me.dgv_mobil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_mobil.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_mobil.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_mobil.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_mobil.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_mobil_col_1, Me.dgv_mobil_col_2, Me.dgv_mobil_col_id, Me.dgv_mobil_col_id_cust, Me.dgv_mobil_col_id_supp})
        Me.dgv_mobil.Enabled = False
        Me.dgv_mobil.EnableHeadersVisualStyles = False
        Me.dgv_mobil.Location = New System.Drawing.Point(1125, 191)
        Me.dgv_mobil.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_mobil.Name = "dgv_mobil"
        Me.dgv_mobil.ReadOnly = True
        Me.dgv_mobil.RowHeadersVisible = False
        Me.dgv_mobil.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_mobil.Size = New System.Drawing.Size(134, 24)
        Me.dgv_mobil.TabIndex = 48
        Me.dgv_mobil.TabStop = False
        '
        'dgv_mobil_col_1
        '
        Me.dgv_mobil_col_1.HeaderText = "dgv_mobil_col_1"
        Me.dgv_mobil_col_1.Name = "dgv_mobil_col_1"
        Me.dgv_mobil_col_1.ReadOnly = True
        '
        'dgv_mobil_col_2
        '
        Me.dgv_mobil_col_2.HeaderText = "dgv_mobil_col_2"
        Me.dgv_mobil_col_2.Name = "dgv_mobil_col_2"
        Me.dgv_mobil_col_2.ReadOnly = True
        '
        'dgv_mobil_col_id
        '
        Me.dgv_mobil_col_id.HeaderText = "dgv_mobil_col_id"
        Me.dgv_mobil_col_id.Name = "dgv_mobil_col_id"
        Me.dgv_mobil_col_id.ReadOnly = True
        '
        'dgv_mobil_col_id_cust
        '
        Me.dgv_mobil_col_id_cust.HeaderText = "dgv_mobil_col_id_cust"
        Me.dgv_mobil_col_id_cust.Name = "dgv_mobil_col_id_cust"
        Me.dgv_mobil_col_id_cust.ReadOnly = True
        '
        'dgv_mobil_col_id_supp
        '
        Me.dgv_mobil_col_id_supp.HeaderText = "dgv_mobil_col_id_supp"
        Me.dgv_mobil_col_id_supp.Name = "dgv_mobil_col_id_supp"
        Me.dgv_mobil_col_id_supp.ReadOnly = True
        '
        'dgv_services
        '
        Me.dgv_services.AllowUserToAddRows = False
        Me.dgv_services.AllowUserToDeleteRows = False
        Me.dgv_services.AllowUserToResizeColumns = False
        Me.dgv_services.AllowUserToResizeRows = False
        Me.dgv_services.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_services.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_services.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_services.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_services.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_services_col_1, Me.dgv_services_col_2, Me.dgv_services_col_3, Me.dgv_services_col_4, Me.dgv_services_col_5, Me.dgv_services_col_6, Me.dgv_services_col_7, Me.dgv_services_col_8, Me.dgv_services_col_9, Me.dgv_services_col_10, Me.dgv_services_col_11, Me.dgv_services_col_12, Me.dgv_services_col_13, Me.dgv_services_col_id, Me.dgv_services_col_id_supp, Me.dgv_services_col_id_slng, Me.dgv_services_col_id_tlng, Me.dgv_services_col_cons, Me.dgv_services_col_sim, Me.dgv_services_col_judge})
        Me.dgv_services.EnableHeadersVisualStyles = False
        Me.dgv_services.Location = New System.Drawing.Point(1160, 469)
        Me.dgv_services.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_services.Name = "dgv_services"
        Me.dgv_services.ReadOnly = True
        Me.dgv_services.RowHeadersVisible = False
        Me.dgv_services.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_services.Size = New System.Drawing.Size(134, 24)
        Me.dgv_services.TabIndex = 52
        Me.dgv_services.TabStop = False
        '
        'rpv
        '
        Me.rpv.Location = New System.Drawing.Point(36, 6)
        Me.rpv.Name = "rpv"
        Me.rpv.Size = New System.Drawing.Size(116, 31)
        Me.rpv.TabIndex = 2
        Me.rpv.Visible = False
        '
        'dgv_services_col_1
        '
        Me.dgv_services_col_1.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.dgv_services_col_1.HeaderText = "dgv_services_col_1"
        Me.dgv_services_col_1.Name = "dgv_services_col_1"
        Me.dgv_services_col_1.ReadOnly = True
        Me.dgv_services_col_1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_services_col_1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'dgv_services_col_2
        '
        Me.dgv_services_col_2.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.dgv_services_col_2.HeaderText = "dgv_services_col_2"
        Me.dgv_services_col_2.Name = "dgv_services_col_2"
        Me.dgv_services_col_2.ReadOnly = True
        Me.dgv_services_col_2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_services_col_2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'dgv_services_col_3
        '
        Me.dgv_services_col_3.HeaderText = "dgv_services_col_3"
        Me.dgv_services_col_3.Name = "dgv_services_col_3"
        Me.dgv_services_col_3.ReadOnly = True
        '
        'dgv_services_col_4
        '
        Me.dgv_services_col_4.HeaderText = "dgv_services_col_4"
        Me.dgv_services_col_4.Name = "dgv_services_col_4"
        Me.dgv_services_col_4.ReadOnly = True
        '
        'dgv_services_col_5
        '
        Me.dgv_services_col_5.HeaderText = "dgv_services_col_5"
        Me.dgv_services_col_5.Name = "dgv_services_col_5"
        Me.dgv_services_col_5.ReadOnly = True
        '
        'dgv_services_col_6
        '
        Me.dgv_services_col_6.HeaderText = "dgv_services_col_6"
        Me.dgv_services_col_6.Name = "dgv_services_col_6"
        Me.dgv_services_col_6.ReadOnly = True
        '
        'dgv_services_col_7
        '
        Me.dgv_services_col_7.HeaderText = "dgv_services_col_7"
        Me.dgv_services_col_7.Name = "dgv_services_col_7"
        Me.dgv_services_col_7.ReadOnly = True
        '
        'dgv_services_col_8
        '
        Me.dgv_services_col_8.HeaderText = "dgv_services_col_8"
        Me.dgv_services_col_8.Name = "dgv_services_col_8"
        Me.dgv_services_col_8.ReadOnly = True
        '
        'dgv_services_col_9
        '
        Me.dgv_services_col_9.HeaderText = "dgv_services_col_9"
        Me.dgv_services_col_9.Name = "dgv_services_col_9"
        Me.dgv_services_col_9.ReadOnly = True
        '
        'dgv_services_col_10
        '
        Me.dgv_services_col_10.HeaderText = "dgv_services_col_10"
        Me.dgv_services_col_10.Name = "dgv_services_col_10"
        Me.dgv_services_col_10.ReadOnly = True
        '
        'dgv_services_col_11
        '
        Me.dgv_services_col_11.HeaderText = "dgv_services_col_11"
        Me.dgv_services_col_11.Name = "dgv_services_col_11"
        Me.dgv_services_col_11.ReadOnly = True
        '
        'dgv_services_col_12
        '
        Me.dgv_services_col_12.HeaderText = "dgv_services_col_12"
        Me.dgv_services_col_12.Name = "dgv_services_col_12"
        Me.dgv_services_col_12.ReadOnly = True
        '
        'dgv_services_col_13
        '
        Me.dgv_services_col_13.HeaderText = "dgv_services_col_13"
        Me.dgv_services_col_13.Name = "dgv_services_col_13"
        Me.dgv_services_col_13.ReadOnly = True
        '
        'dgv_services_col_id
        '
        Me.dgv_services_col_id.HeaderText = "dgv_services_col_id"
        Me.dgv_services_col_id.Name = "dgv_services_col_id"
        Me.dgv_services_col_id.ReadOnly = True
        '
        'dgv_services_col_id_supp
        '
        Me.dgv_services_col_id_supp.HeaderText = "dgv_services_col_id_supp"
        Me.dgv_services_col_id_supp.Name = "dgv_services_col_id_supp"
        Me.dgv_services_col_id_supp.ReadOnly = True
        '
        'dgv_services_col_id_slng
        '
        Me.dgv_services_col_id_slng.HeaderText = "dgv_services_col_id_slng"
        Me.dgv_services_col_id_slng.Name = "dgv_services_col_id_slng"
        Me.dgv_services_col_id_slng.ReadOnly = True
        '
        'dgv_services_col_id_tlng
        '
        Me.dgv_services_col_id_tlng.HeaderText = "dgv_services_col_id_tlng"
        Me.dgv_services_col_id_tlng.Name = "dgv_services_col_id_tlng"
        Me.dgv_services_col_id_tlng.ReadOnly = True
        '
        'dgv_services_col_cons
        '
        Me.dgv_services_col_cons.HeaderText = "dgv_services_col_cons"
        Me.dgv_services_col_cons.Name = "dgv_services_col_cons"
        Me.dgv_services_col_cons.ReadOnly = True
        '
        'dgv_services_col_sim
        '
        Me.dgv_services_col_sim.HeaderText = "dgv_services_col_sim"
        Me.dgv_services_col_sim.Name = "dgv_services_col_sim"
        Me.dgv_services_col_sim.ReadOnly = True
        '
        'dgv_services_col_judge
        '
        Me.dgv_services_col_judge.HeaderText = "dgv_services_col_judge"
        Me.dgv_services_col_judge.Name = "dgv_services_col_judge"
        Me.dgv_services_col_judge.ReadOnly = True
        '
        'frm_suppliers_cst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(1366, 663)
        Me.Controls.Add(Me.dgv_services)
        Me.Controls.Add(Me.dgv_contacts)
        Me.Controls.Add(Me.h_pnl)
        Me.Controls.Add(Me.dgv_mail)
        Me.Controls.Add(Me.lbl_cbx_direct)
        Me.Controls.Add(Me.dgv_phone)
        Me.Controls.Add(Me.dgv_fax)
        Me.Controls.Add(Me.pct_bank_left)
        Me.Controls.Add(Me.dgv_mobil)
        Me.Controls.Add(Me.lbl_services)
        Me.Controls.Add(Me.lbl_bank_nb)
        Me.Controls.Add(Me.pct_bank_right)
        Me.Controls.Add(Me.pnl_bank)
        Me.Controls.Add(Me.lbl_legal_nb)
        Me.Controls.Add(Me.pct_legal_right)
        Me.Controls.Add(Me.pct_legal_left)
        Me.Controls.Add(Me.pnl_legal)
        Me.Controls.Add(Me.txt_note)
        Me.Controls.Add(Me.lbl_bank)
        Me.Controls.Add(Me.lbl_legal)
        Me.Controls.Add(Me.lbl_note)
        Me.Controls.Add(Me.lbl_contacts)
        Me.Controls.Add(Me.lbl_mail)
        Me.Controls.Add(Me.lbl_fax)
        Me.Controls.Add(Me.lbl_mobil)
        Me.Controls.Add(Me.lbl_phone)
        Me.Controls.Add(Me.lbl_addr_nb)
        Me.Controls.Add(Me.pct_addr_right)
        Me.Controls.Add(Me.pct_addr_left)
        Me.Controls.Add(Me.lbl_link_web)
        Me.Controls.Add(Me.pnl_addr)
        Me.Controls.Add(Me.lbl_web)
        Me.Controls.Add(Me.lbl_addr)
        Me.Controls.Add(Me.lbl_txt_status)
        Me.Controls.Add(Me.lbl_status)
        Me.Controls.Add(Me.lbl_rdate)
        Me.Controls.Add(Me.cbx_direct)
        Me.Controls.Add(Me.lbl_id)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1093, 692)
        Me.Name = "frm_suppliers_cst"
        Me.Opacity = 0
        Me.Text = "IC-gestion"
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.tbc_1, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.lbl_id, 0)
        Me.Controls.SetChildIndex(Me.cbx_direct, 0)
        Me.Controls.SetChildIndex(Me.lbl_rdate, 0)
        Me.Controls.SetChildIndex(Me.lbl_status, 0)
        Me.Controls.SetChildIndex(Me.lbl_txt_status, 0)
        Me.Controls.SetChildIndex(Me.lbl_addr, 0)
        Me.Controls.SetChildIndex(Me.lbl_web, 0)
        Me.Controls.SetChildIndex(Me.pnl_addr, 0)
        Me.Controls.SetChildIndex(Me.lbl_link_web, 0)
        Me.Controls.SetChildIndex(Me.pct_addr_left, 0)
        Me.Controls.SetChildIndex(Me.pct_addr_right, 0)
        Me.Controls.SetChildIndex(Me.lbl_addr_nb, 0)
        Me.Controls.SetChildIndex(Me.lbl_phone, 0)
        Me.Controls.SetChildIndex(Me.lbl_mobil, 0)
        Me.Controls.SetChildIndex(Me.lbl_fax, 0)
        Me.Controls.SetChildIndex(Me.lbl_mail, 0)
        Me.Controls.SetChildIndex(Me.lbl_contacts, 0)
        Me.Controls.SetChildIndex(Me.lbl_note, 0)
        Me.Controls.SetChildIndex(Me.lbl_legal, 0)
        Me.Controls.SetChildIndex(Me.lbl_bank, 0)
        Me.Controls.SetChildIndex(Me.txt_note, 0)
        Me.Controls.SetChildIndex(Me.pnl_legal, 0)
        Me.Controls.SetChildIndex(Me.pct_legal_left, 0)
        Me.Controls.SetChildIndex(Me.pct_legal_right, 0)
        Me.Controls.SetChildIndex(Me.lbl_legal_nb, 0)
        Me.Controls.SetChildIndex(Me.pnl_bank, 0)
        Me.Controls.SetChildIndex(Me.pct_bank_right, 0)
        Me.Controls.SetChildIndex(Me.lbl_bank_nb, 0)
        Me.Controls.SetChildIndex(Me.lbl_services, 0)
        Me.Controls.SetChildIndex(Me.dgv_mobil, 0)
        Me.Controls.SetChildIndex(Me.pct_bank_left, 0)
        Me.Controls.SetChildIndex(Me.dgv_fax, 0)
        Me.Controls.SetChildIndex(Me.dgv_phone, 0)
        Me.Controls.SetChildIndex(Me.lbl_cbx_direct, 0)
        Me.Controls.SetChildIndex(Me.dgv_mail, 0)
        Me.Controls.SetChildIndex(Me.h_pnl, 0)
        Me.Controls.SetChildIndex(Me.dgv_contacts, 0)
        Me.Controls.SetChildIndex(Me.dgv_services, 0)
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
        CType(Me.pct_addr_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_addr_left, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_addr.ResumeLayout(False)
        Me.pnl_addr.PerformLayout()
        CType(Me.pct_bank_right, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_bank.ResumeLayout(False)
        Me.pnl_bank.PerformLayout()
        CType(Me.pct_legal_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_legal_left, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_legal.ResumeLayout(False)
        Me.pnl_legal.PerformLayout()
        CType(Me.pct_bank_left, System.ComponentModel.ISupportInitialize).EndInit()
        Me.h_pnl.ResumeLayout(False)
        Me.h_pnl.PerformLayout()
        CType(Me.dgv_contacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_mail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_phone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_fax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_mobil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_services, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
