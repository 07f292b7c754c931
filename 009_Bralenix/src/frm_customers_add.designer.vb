<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_customers_add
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lbl_link_web = New System.Windows.Forms.LinkLabel()
        Me.lbl_web = New System.Windows.Forms.Label()
        Me.lbl_faddr = New System.Windows.Forms.Label()
        Me.lbl_addr = New System.Windows.Forms.Label()
        Me.lbl_txt_status = New System.Windows.Forms.Label()
        Me.lbl_status = New System.Windows.Forms.Label()
        Me.lbl_rdate = New System.Windows.Forms.Label()
        Me.cbx_logo = New System.Windows.Forms.CheckBox()
        Me.cbx_direct = New System.Windows.Forms.CheckBox()
        Me.lbl_id = New System.Windows.Forms.Label()
        Me.lbl_bank = New System.Windows.Forms.Label()
        Me.lbl_legal = New System.Windows.Forms.Label()
        Me.lbl_note = New System.Windows.Forms.Label()
        Me.lbl_contacts = New System.Windows.Forms.Label()
        Me.txt_note = New System.Windows.Forms.TextBox()
        Me.lbl_cbx_logo = New System.Windows.Forms.Label()
        Me.lbl_cbx_direct = New System.Windows.Forms.Label()
        Me.bt_validate = New System.Windows.Forms.Button()
        Me.bt_cancel = New System.Windows.Forms.Button()
        Me.txt_rdate = New System.Windows.Forms.TextBox()
        Me.txt_link_web = New System.Windows.Forms.TextBox()
        Me.gb_customers = New System.Windows.Forms.GroupBox()
        Me.rb_occas = New System.Windows.Forms.RadioButton()
        Me.rb_regular = New System.Windows.Forms.RadioButton()
        Me.txt_status = New System.Windows.Forms.TextBox()
        Me.h_pnl = New System.Windows.Forms.Panel()
        Me.h_lbl_logo = New System.Windows.Forms.Label()
        Me.h_lbl_direct = New System.Windows.Forms.Label()
        Me.h_lbl_reg = New System.Windows.Forms.Label()
        Me.h_lbl_id = New System.Windows.Forms.Label()
        Me.dgv_contacts = New System.Windows.Forms.DataGridView()
        Me.dgv_contacts_col_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_contacts_col_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_contacts_col_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_contacts_col_4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_contacts_col_5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_contacts_col_6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_contacts_col_7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_contacts_col_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_contacts_col_id_cust = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_contacts_col_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_leg = New System.Windows.Forms.DataGridView()
        Me.leg_corpnb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.leg_vatnb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.leg_regnb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.leg_note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.leg_id_leg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.leg_id_cust = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.leg_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_bnk = New System.Windows.Forms.DataGridView()
        Me.bnk_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bnk_account = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bnk_iban = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bnk_bic = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bnk_note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bnk_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bnk_id_cust = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bnk_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_addr = New System.Windows.Forms.DataGridView()
        Me.addr_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.addr_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.addr_pcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.addr_city = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.addr_country = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.addr_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.addr_id_cust = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.addr_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_faddr = New System.Windows.Forms.DataGridView()
        Me.faddr_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.faddr_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.faddr_pcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.faddr_city = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.faddr_country = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.faddr_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.faddr_id_cust = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.faddr_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_mail = New System.Windows.Forms.Label()
        Me.dgv_mail = New System.Windows.Forms.DataGridView()
        Me.dgv_mail_col_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_mail_col_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_mail_col_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_mail_col_id_cust = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_mail_col_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_fax = New System.Windows.Forms.Label()
        Me.lbl_mobil = New System.Windows.Forms.Label()
        Me.dgv_fax = New System.Windows.Forms.DataGridView()
        Me.dgv_fax_col_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_fax_col_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_fax_col_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_fax_col_id_cust = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_fax_col_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_phone = New System.Windows.Forms.Label()
        Me.dgv_mobil = New System.Windows.Forms.DataGridView()
        Me.dgv_mobil_col_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_mobil_col_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_mobil_col_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_mobil_col_id_cust = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_mobil_col_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_phone = New System.Windows.Forms.DataGridView()
        Me.dgv_phone_col_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_phone_col_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_phone_col_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_phone_col_id_cust = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_phone_col_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbc_1.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        Me.pnl_b.SuspendLayout()
        Me.pnl_c.SuspendLayout()
        Me.tbp_01.SuspendLayout()
        Me.gbx_list.SuspendLayout()
        Me.lbl_main.SuspendLayout()
        Me.gb_customers.SuspendLayout()
        Me.h_pnl.SuspendLayout()
        CType(Me.dgv_contacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_leg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_bnk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_addr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_faddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_mail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_fax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_mobil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_phone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_1
        '
        Me.txt_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txt_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.txt_1.ForeColor = System.Drawing.Color.DarkBlue
        Me.txt_1.Location = New System.Drawing.Point(28, 72)
        Me.txt_1.Size = New System.Drawing.Size(280, 32)
        Me.txt_1.TabIndex = 1
        '
        'tbc_1
        '
        Me.tbc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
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
        Me.pnl_a.Controls.Add(Me.h_pnl)
        Me.pnl_a.Location = New System.Drawing.Point(0, 0)
        Me.pnl_a.Size = New System.Drawing.Size(1093, 73)
        Me.pnl_a.Controls.SetChildIndex(Me.h_pnl, 0)
        Me.pnl_a.Controls.SetChildIndex(Me.lbl_title, 0)
        Me.pnl_a.Controls.SetChildIndex(Me.lbl_subtitle, 0)
        Me.pnl_a.Controls.SetChildIndex(Me.lst_selection, 0)
        '
        'lst_selection
        '
        Me.lst_selection.BackColor = System.Drawing.Color.SlateGray
        Me.lst_selection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lst_selection.ForeColor = System.Drawing.Color.White
        Me.lst_selection.Location = New System.Drawing.Point(30, 48)
        Me.lst_selection.Size = New System.Drawing.Size(180, 21)
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_subtitle.ForeColor = System.Drawing.Color.White
        Me.lbl_subtitle.Location = New System.Drawing.Point(954, 48)
        Me.lbl_subtitle.Size = New System.Drawing.Size(118, 21)
        '
        'lbl_title
        '
        Me.lbl_title.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_title.ForeColor = System.Drawing.Color.White
        Me.lbl_title.Location = New System.Drawing.Point(950, 20)
        Me.lbl_title.Size = New System.Drawing.Size(122, 25)
        '
        'pnl_b
        '
        Me.pnl_b.BackColor = System.Drawing.Color.DarkBlue
        Me.pnl_b.Location = New System.Drawing.Point(0, 607)
        Me.pnl_b.Size = New System.Drawing.Size(1093, 35)
        '
        'lbl_type
        '
        Me.lbl_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_type.ForeColor = System.Drawing.Color.White
        Me.lbl_type.Location = New System.Drawing.Point(30, 7)
        Me.lbl_type.Size = New System.Drawing.Size(71, 20)
        '
        'pnl_c
        '
        Me.pnl_c.BackColor = System.Drawing.Color.White
        Me.pnl_c.Controls.Add(Me.dgv_addr)
        Me.pnl_c.Controls.Add(Me.dgv_faddr)
        Me.pnl_c.Controls.Add(Me.dgv_bnk)
        Me.pnl_c.Controls.Add(Me.dgv_contacts)
        Me.pnl_c.Controls.Add(Me.lbl_faddr)
        Me.pnl_c.Controls.Add(Me.txt_note)
        Me.pnl_c.Controls.Add(Me.dgv_leg)
        Me.pnl_c.Controls.Add(Me.gb_customers)
        Me.pnl_c.Controls.Add(Me.bt_validate)
        Me.pnl_c.Controls.Add(Me.bt_cancel)
        Me.pnl_c.Controls.Add(Me.lbl_bank)
        Me.pnl_c.Controls.Add(Me.lbl_legal)
        Me.pnl_c.Controls.Add(Me.lbl_note)
        Me.pnl_c.Controls.Add(Me.lbl_contacts)
        Me.pnl_c.Location = New System.Drawing.Point(904, 130)
        Me.pnl_c.MinimumSize = New System.Drawing.Size(96, 375)
        Me.pnl_c.Size = New System.Drawing.Size(189, 462)
        Me.pnl_c.Controls.SetChildIndex(Me.lbl_contacts, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.lbl_note, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_option, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.lbl_legal, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_print, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.lbl_bank, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_view, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_close, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_cancel, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_validate, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.gb_customers, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.dgv_leg, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.txt_note, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.lbl_faddr, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.dgv_contacts, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.dgv_bnk, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.dgv_faddr, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.dgv_addr, 0)
        '
        'bt_close
        '
        Me.bt_close.BackColor = System.Drawing.Color.LightGray
        Me.bt_close.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_close.FlatAppearance.BorderSize = 0
        Me.bt_close.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_close.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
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
        Me.bt_view.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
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
        Me.bt_print.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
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
        Me.bt_option.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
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
        Me.tbp_01.Controls.Add(Me.lbl_mail)
        Me.tbp_01.Controls.Add(Me.gbx_list)
        Me.tbp_01.Controls.Add(Me.dgv_mail)
        Me.tbp_01.Controls.Add(Me.dgv_phone)
        Me.tbp_01.Controls.Add(Me.lbl_fax)
        Me.tbp_01.Controls.Add(Me.dgv_mobil)
        Me.tbp_01.Controls.Add(Me.lbl_mobil)
        Me.tbp_01.Controls.Add(Me.lbl_phone)
        Me.tbp_01.Controls.Add(Me.dgv_fax)
        Me.tbp_01.Location = New System.Drawing.Point(4, 29)
        Me.tbp_01.Size = New System.Drawing.Size(866, 454)
        Me.tbp_01.Controls.SetChildIndex(Me.dgv_fax, 0)
        Me.tbp_01.Controls.SetChildIndex(Me.lbl_phone, 0)
        Me.tbp_01.Controls.SetChildIndex(Me.lbl_mobil, 0)
        Me.tbp_01.Controls.SetChildIndex(Me.dgv_mobil, 0)
        Me.tbp_01.Controls.SetChildIndex(Me.lbl_fax, 0)
        Me.tbp_01.Controls.SetChildIndex(Me.dgv_phone, 0)
        Me.tbp_01.Controls.SetChildIndex(Me.dgv_mail, 0)
        Me.tbp_01.Controls.SetChildIndex(Me.gbx_list, 0)
        Me.tbp_01.Controls.SetChildIndex(Me.lbl_mail, 0)
        Me.tbp_01.Controls.SetChildIndex(Me.lbl_main, 0)
        Me.tbp_01.Controls.SetChildIndex(Me.txt_2, 0)
        Me.tbp_01.Controls.SetChildIndex(Me.txt_1, 0)
        '
        'txt_2
        '
        Me.txt_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txt_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txt_2.ForeColor = System.Drawing.Color.DarkBlue
        Me.txt_2.Location = New System.Drawing.Point(44, 121)
        Me.txt_2.Size = New System.Drawing.Size(350, 21)
        Me.txt_2.TabIndex = 2
        '
        'gbx_list
        '
        Me.gbx_list.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.gbx_list.ForeColor = System.Drawing.Color.Gray
        Me.gbx_list.Location = New System.Drawing.Point(44, 3)
        Me.gbx_list.Size = New System.Drawing.Size(600, 40)
        '
        'rb_list_6
        '
        Me.rb_list_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_6.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_6.Location = New System.Drawing.Point(500, 16)
        '
        'rb_list_5
        '
        Me.rb_list_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_5.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_5.Location = New System.Drawing.Point(400, 16)
        '
        'rb_list_4
        '
        Me.rb_list_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_4.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_4.Location = New System.Drawing.Point(300, 16)
        '
        'rb_list_3
        '
        Me.rb_list_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_3.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_3.Location = New System.Drawing.Point(200, 16)
        '
        'rb_list_2
        '
        Me.rb_list_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_2.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_2.Location = New System.Drawing.Point(100, 16)
        '
        'rb_list_1
        '
        Me.rb_list_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_1.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_1.Location = New System.Drawing.Point(8, 16)
        '
        'lbl_main
        '
        Me.lbl_main.BackColor = System.Drawing.Color.SlateGray
        Me.lbl_main.Controls.Add(Me.lbl_counter)
        Me.lbl_main.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.lbl_main.ForeColor = System.Drawing.Color.White
        Me.lbl_main.Location = New System.Drawing.Point(44, 50)
        Me.lbl_main.Size = New System.Drawing.Size(787, 17)
        Me.lbl_main.Text = ""
        '
        'lbl_counter
        '
        Me.lbl_counter.BackColor = System.Drawing.Color.SlateGray
        Me.lbl_counter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.lbl_counter.ForeColor = System.Drawing.Color.White
        Me.lbl_counter.Location = New System.Drawing.Point(752, 0)
        Me.lbl_counter.Size = New System.Drawing.Size(35, 0)
        '
        'lbl_link_web
        '
        Me.lbl_link_web.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lbl_link_web.LinkColor = System.Drawing.Color.Black
        Me.lbl_link_web.Location = New System.Drawing.Point(798, 87)
        Me.lbl_link_web.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_link_web.Name = "lbl_link_web"
        Me.lbl_link_web.Size = New System.Drawing.Size(46, 18)
        Me.lbl_link_web.TabIndex = 41
        Me.lbl_link_web.TabStop = True
        Me.lbl_link_web.Text = "lbl_link_web"
        Me.lbl_link_web.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_link_web.VisitedLinkColor = System.Drawing.Color.Navy
        '
        'lbl_web
        '
        Me.lbl_web.Location = New System.Drawing.Point(942, 87)
        Me.lbl_web.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_web.Name = "lbl_web"
        Me.lbl_web.Size = New System.Drawing.Size(52, 18)
        Me.lbl_web.TabIndex = 40
        Me.lbl_web.Text = "lbl_web"
        Me.lbl_web.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_faddr
        '
        Me.lbl_faddr.Location = New System.Drawing.Point(11, 29)
        Me.lbl_faddr.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_faddr.Name = "lbl_faddr"
        Me.lbl_faddr.Size = New System.Drawing.Size(52, 18)
        Me.lbl_faddr.TabIndex = 39
        Me.lbl_faddr.Text = "lbl_faddr"
        Me.lbl_faddr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_addr
        '
        Me.lbl_addr.Location = New System.Drawing.Point(912, 105)
        Me.lbl_addr.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_addr.Name = "lbl_addr"
        Me.lbl_addr.Size = New System.Drawing.Size(52, 18)
        Me.lbl_addr.TabIndex = 38
        Me.lbl_addr.Text = "lbl_addr"
        Me.lbl_addr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_txt_status
        '
        Me.lbl_txt_status.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_txt_status.Location = New System.Drawing.Point(901, 92)
        Me.lbl_txt_status.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_txt_status.Name = "lbl_txt_status"
        Me.lbl_txt_status.Size = New System.Drawing.Size(32, 13)
        Me.lbl_txt_status.TabIndex = 37
        Me.lbl_txt_status.Text = "lbl_txt_status"
        Me.lbl_txt_status.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_status
        '
        Me.lbl_status.Location = New System.Drawing.Point(854, 90)
        Me.lbl_status.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_status.Name = "lbl_status"
        Me.lbl_status.Size = New System.Drawing.Size(32, 13)
        Me.lbl_status.TabIndex = 36
        Me.lbl_status.Text = "lbl_status"
        Me.lbl_status.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_rdate
        '
        Me.lbl_rdate.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_rdate.Location = New System.Drawing.Point(472, 81)
        Me.lbl_rdate.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_rdate.Name = "lbl_rdate"
        Me.lbl_rdate.Size = New System.Drawing.Size(32, 13)
        Me.lbl_rdate.TabIndex = 35
        Me.lbl_rdate.Text = "lbl_rdate"
        Me.lbl_rdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbx_logo
        '
        Me.cbx_logo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbx_logo.Location = New System.Drawing.Point(732, 79)
        Me.cbx_logo.Name = "cbx_logo"
        Me.cbx_logo.Size = New System.Drawing.Size(63, 24)
        Me.cbx_logo.TabIndex = 6
        Me.cbx_logo.Text = "cbx_logo"
        Me.cbx_logo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbx_logo.UseVisualStyleBackColor = True
        '
        'cbx_direct
        '
        Me.cbx_direct.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbx_direct.Location = New System.Drawing.Point(277, 77)
        Me.cbx_direct.Name = "cbx_direct"
        Me.cbx_direct.Size = New System.Drawing.Size(74, 24)
        Me.cbx_direct.TabIndex = 4
        Me.cbx_direct.Text = "cbx_direct"
        Me.cbx_direct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbx_direct.UseVisualStyleBackColor = True
        '
        'lbl_id
        '
        Me.lbl_id.Location = New System.Drawing.Point(354, 79)
        Me.lbl_id.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Size = New System.Drawing.Size(32, 13)
        Me.lbl_id.TabIndex = 32
        Me.lbl_id.Text = "lbl_id"
        Me.lbl_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_bank
        '
        Me.lbl_bank.Location = New System.Drawing.Point(7, 285)
        Me.lbl_bank.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_bank.Name = "lbl_bank"
        Me.lbl_bank.Size = New System.Drawing.Size(52, 18)
        Me.lbl_bank.TabIndex = 49
        Me.lbl_bank.Text = "lbl_bank"
        Me.lbl_bank.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_legal
        '
        Me.lbl_legal.Location = New System.Drawing.Point(8, 241)
        Me.lbl_legal.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_legal.Name = "lbl_legal"
        Me.lbl_legal.Size = New System.Drawing.Size(52, 18)
        Me.lbl_legal.TabIndex = 48
        Me.lbl_legal.Text = "lbl_legal"
        Me.lbl_legal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_note
        '
        Me.lbl_note.Location = New System.Drawing.Point(11, 154)
        Me.lbl_note.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_note.Name = "lbl_note"
        Me.lbl_note.Size = New System.Drawing.Size(52, 18)
        Me.lbl_note.TabIndex = 47
        Me.lbl_note.Text = "lbl_note"
        Me.lbl_note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_contacts
        '
        Me.lbl_contacts.Location = New System.Drawing.Point(11, 110)
        Me.lbl_contacts.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_contacts.Name = "lbl_contacts"
        Me.lbl_contacts.Size = New System.Drawing.Size(79, 18)
        Me.lbl_contacts.TabIndex = 46
        Me.lbl_contacts.Text = "lbl_contacts"
        Me.lbl_contacts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_note
        '
        Me.txt_note.Location = New System.Drawing.Point(10, 172)
        Me.txt_note.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_note.Multiline = True
        Me.txt_note.Name = "txt_note"
        Me.txt_note.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_note.Size = New System.Drawing.Size(100, 20)
        Me.txt_note.TabIndex = 63
        Me.txt_note.Text = "txt_note"
        '
        'lbl_cbx_logo
        '
        Me.lbl_cbx_logo.Location = New System.Drawing.Point(1040, 86)
        Me.lbl_cbx_logo.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cbx_logo.Name = "lbl_cbx_logo"
        Me.lbl_cbx_logo.Size = New System.Drawing.Size(32, 13)
        Me.lbl_cbx_logo.TabIndex = 73
        Me.lbl_cbx_logo.Text = "lbl_cbx_logo"
        Me.lbl_cbx_logo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_cbx_direct
        '
        Me.lbl_cbx_direct.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_cbx_direct.Location = New System.Drawing.Point(1002, 86)
        Me.lbl_cbx_direct.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cbx_direct.Name = "lbl_cbx_direct"
        Me.lbl_cbx_direct.Size = New System.Drawing.Size(32, 13)
        Me.lbl_cbx_direct.TabIndex = 72
        Me.lbl_cbx_direct.Text = "lbl_cbx_direct"
        Me.lbl_cbx_direct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'bt_validate
        '
        Me.bt_validate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_validate.Location = New System.Drawing.Point(71, 360)
        Me.bt_validate.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_validate.Name = "bt_validate"
        Me.bt_validate.Size = New System.Drawing.Size(47, 15)
        Me.bt_validate.TabIndex = 7
        Me.bt_validate.Text = "bt_validate"
        Me.bt_validate.UseVisualStyleBackColor = True
        '
        'bt_cancel
        '
        Me.bt_cancel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cancel.Location = New System.Drawing.Point(71, 328)
        Me.bt_cancel.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cancel.Name = "bt_cancel"
        Me.bt_cancel.Size = New System.Drawing.Size(47, 15)
        Me.bt_cancel.TabIndex = 6
        Me.bt_cancel.Text = "bt_cancel"
        Me.bt_cancel.UseVisualStyleBackColor = True
        '
        'txt_rdate
        '
        Me.txt_rdate.Location = New System.Drawing.Point(512, 76)
        Me.txt_rdate.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_rdate.Name = "txt_rdate"
        Me.txt_rdate.Size = New System.Drawing.Size(100, 20)
        Me.txt_rdate.TabIndex = 3
        Me.txt_rdate.Text = "txt_rdate"
        Me.txt_rdate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_link_web
        '
        Me.txt_link_web.Location = New System.Drawing.Point(395, 79)
        Me.txt_link_web.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_link_web.Name = "txt_link_web"
        Me.txt_link_web.Size = New System.Drawing.Size(63, 20)
        Me.txt_link_web.TabIndex = 9
        Me.txt_link_web.Text = "txt_link_web"
        '
        'gb_customers
        '
        Me.gb_customers.Controls.Add(Me.rb_occas)
        Me.gb_customers.Controls.Add(Me.rb_regular)
        Me.gb_customers.Location = New System.Drawing.Point(11, 378)
        Me.gb_customers.Margin = New System.Windows.Forms.Padding(0)
        Me.gb_customers.Name = "gb_customers"
        Me.gb_customers.Padding = New System.Windows.Forms.Padding(0)
        Me.gb_customers.Size = New System.Drawing.Size(158, 42)
        Me.gb_customers.TabIndex = 52
        Me.gb_customers.TabStop = False
        '
        'rb_occas
        '
        Me.rb_occas.Location = New System.Drawing.Point(90, 11)
        Me.rb_occas.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_occas.Name = "rb_occas"
        Me.rb_occas.Size = New System.Drawing.Size(69, 17)
        Me.rb_occas.TabIndex = 1
        Me.rb_occas.Text = "rb_occas"
        Me.rb_occas.UseVisualStyleBackColor = True
        '
        'rb_regular
        '
        Me.rb_regular.Checked = True
        Me.rb_regular.Location = New System.Drawing.Point(3, 11)
        Me.rb_regular.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_regular.Name = "rb_regular"
        Me.rb_regular.Size = New System.Drawing.Size(72, 17)
        Me.rb_regular.TabIndex = 0
        Me.rb_regular.TabStop = True
        Me.rb_regular.Text = "rb_regular"
        Me.rb_regular.UseVisualStyleBackColor = True
        '
        'txt_status
        '
        Me.txt_status.Location = New System.Drawing.Point(617, 79)
        Me.txt_status.Name = "txt_status"
        Me.txt_status.Size = New System.Drawing.Size(100, 20)
        Me.txt_status.TabIndex = 5
        Me.txt_status.Text = "txt_status"
        Me.txt_status.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'h_pnl
        '
        Me.h_pnl.BackColor = System.Drawing.Color.White
        Me.h_pnl.Controls.Add(Me.h_lbl_logo)
        Me.h_pnl.Controls.Add(Me.h_lbl_direct)
        Me.h_pnl.Controls.Add(Me.h_lbl_reg)
        Me.h_pnl.Controls.Add(Me.h_lbl_id)
        Me.h_pnl.Location = New System.Drawing.Point(335, 4)
        Me.h_pnl.Name = "h_pnl"
        Me.h_pnl.Size = New System.Drawing.Size(134, 65)
        Me.h_pnl.TabIndex = 109
        '
        'h_lbl_logo
        '
        Me.h_lbl_logo.AutoSize = True
        Me.h_lbl_logo.Location = New System.Drawing.Point(23, 69)
        Me.h_lbl_logo.Name = "h_lbl_logo"
        Me.h_lbl_logo.Size = New System.Drawing.Size(55, 13)
        Me.h_lbl_logo.TabIndex = 3
        Me.h_lbl_logo.Text = "h_lbl_logo"
        '
        'h_lbl_direct
        '
        Me.h_lbl_direct.AutoSize = True
        Me.h_lbl_direct.Location = New System.Drawing.Point(19, 43)
        Me.h_lbl_direct.Name = "h_lbl_direct"
        Me.h_lbl_direct.Size = New System.Drawing.Size(61, 13)
        Me.h_lbl_direct.TabIndex = 2
        Me.h_lbl_direct.Text = "h_lbl_direct"
        '
        'h_lbl_reg
        '
        Me.h_lbl_reg.AutoSize = True
        Me.h_lbl_reg.Location = New System.Drawing.Point(19, 28)
        Me.h_lbl_reg.Name = "h_lbl_reg"
        Me.h_lbl_reg.Size = New System.Drawing.Size(50, 13)
        Me.h_lbl_reg.TabIndex = 1
        Me.h_lbl_reg.Text = "h_lbl_reg"
        '
        'h_lbl_id
        '
        Me.h_lbl_id.AutoSize = True
        Me.h_lbl_id.Location = New System.Drawing.Point(19, 9)
        Me.h_lbl_id.Name = "h_lbl_id"
        Me.h_lbl_id.Size = New System.Drawing.Size(43, 13)
        Me.h_lbl_id.TabIndex = 0
        Me.h_lbl_id.Text = "h_lbl_id"
        '
        'dgv_contacts
        '
        Me.dgv_contacts.AllowUserToDeleteRows = False
        Me.dgv_contacts.AllowUserToResizeColumns = False
        Me.dgv_contacts.AllowUserToResizeRows = False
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
        Me.dgv_contacts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_contacts_col_1, Me.dgv_contacts_col_2, Me.dgv_contacts_col_3, Me.dgv_contacts_col_4, Me.dgv_contacts_col_5, Me.dgv_contacts_col_6, Me.dgv_contacts_col_7, Me.dgv_contacts_col_id, Me.dgv_contacts_col_id_cust, Me.dgv_contacts_col_id_supp})
        Me.dgv_contacts.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_contacts.EnableHeadersVisualStyles = False
        Me.dgv_contacts.Location = New System.Drawing.Point(11, 131)
        Me.dgv_contacts.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_contacts.Name = "dgv_contacts"
        Me.dgv_contacts.RowHeadersVisible = False
        Me.dgv_contacts.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_contacts.Size = New System.Drawing.Size(134, 24)
        Me.dgv_contacts.TabIndex = 78
        Me.dgv_contacts.TabStop = False
        '
        'dgv_contacts_col_1
        '
        Me.dgv_contacts_col_1.HeaderText = "dgv_contacts_col_1"
        Me.dgv_contacts_col_1.Name = "dgv_contacts_col_1"
        '
        'dgv_contacts_col_2
        '
        Me.dgv_contacts_col_2.HeaderText = "dgv_contacts_col_2"
        Me.dgv_contacts_col_2.Name = "dgv_contacts_col_2"
        '
        'dgv_contacts_col_3
        '
        Me.dgv_contacts_col_3.HeaderText = "dgv_contacts_col_3"
        Me.dgv_contacts_col_3.Name = "dgv_contacts_col_3"
        '
        'dgv_contacts_col_4
        '
        Me.dgv_contacts_col_4.HeaderText = "dgv_contacts_col_4"
        Me.dgv_contacts_col_4.Name = "dgv_contacts_col_4"
        '
        'dgv_contacts_col_5
        '
        Me.dgv_contacts_col_5.HeaderText = "dgv_contacts_col_5"
        Me.dgv_contacts_col_5.Name = "dgv_contacts_col_5"
        '
        'dgv_contacts_col_6
        '
        Me.dgv_contacts_col_6.HeaderText = "dgv_contacts_col_6"
        Me.dgv_contacts_col_6.Name = "dgv_contacts_col_6"
        '
        'dgv_contacts_col_7
        '
        Me.dgv_contacts_col_7.HeaderText = "dgv_contacts_col_7"
        Me.dgv_contacts_col_7.Name = "dgv_contacts_col_7"
        '
        'dgv_contacts_col_id
        '
        Me.dgv_contacts_col_id.HeaderText = "dgv_contacts_col_id"
        Me.dgv_contacts_col_id.Name = "dgv_contacts_col_id"
        Me.dgv_contacts_col_id.Visible = False
        '
        'dgv_contacts_col_id_cust
        '
        Me.dgv_contacts_col_id_cust.HeaderText = "dgv_contacts_col_id_cust"
        Me.dgv_contacts_col_id_cust.Name = "dgv_contacts_col_id_cust"
        Me.dgv_contacts_col_id_cust.Visible = False
        '
        'dgv_contacts_col_id_supp
        '
        Me.dgv_contacts_col_id_supp.HeaderText = "dgv_contacts_col_id_supp"
        Me.dgv_contacts_col_id_supp.Name = "dgv_contacts_col_id_supp"
        Me.dgv_contacts_col_id_supp.Visible = False
        '
        'dgv_leg
        '
        Me.dgv_leg.AllowUserToDeleteRows = False
        Me.dgv_leg.AllowUserToResizeColumns = False
        Me.dgv_leg.AllowUserToResizeRows = False
        Me.dgv_leg.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_leg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_leg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.leg_corpnb, Me.leg_vatnb, Me.leg_regnb, Me.leg_note, Me.leg_id_leg, Me.leg_id_cust, Me.leg_id_supp})
        Me.dgv_leg.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_leg.EnableHeadersVisualStyles = False
        Me.dgv_leg.Location = New System.Drawing.Point(4, 261)
        Me.dgv_leg.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_leg.Name = "dgv_leg"
        Me.dgv_leg.RowHeadersVisible = False
        Me.dgv_leg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_leg.Size = New System.Drawing.Size(176, 24)
        Me.dgv_leg.TabIndex = 79
        Me.dgv_leg.TabStop = False
        '
        'leg_corpnb
        '
        Me.leg_corpnb.HeaderText = "leg_corpnb"
        Me.leg_corpnb.Name = "leg_corpnb"
        '
        'leg_vatnb
        '
        Me.leg_vatnb.HeaderText = "leg_vatnb"
        Me.leg_vatnb.Name = "leg_vatnb"
        '
        'leg_regnb
        '
        Me.leg_regnb.HeaderText = "leg_regnb"
        Me.leg_regnb.Name = "leg_regnb"
        '
        'leg_note
        '
        Me.leg_note.HeaderText = "leg_note"
        Me.leg_note.Name = "leg_note"
        '
        'leg_id_leg
        '
        Me.leg_id_leg.HeaderText = "leg_id_leg"
        Me.leg_id_leg.Name = "leg_id_leg"
        Me.leg_id_leg.Visible = False
        '
        'leg_id_cust
        '
        Me.leg_id_cust.HeaderText = "leg_id_cust"
        Me.leg_id_cust.Name = "leg_id_cust"
        Me.leg_id_cust.Visible = False
        '
        'leg_id_supp
        '
        Me.leg_id_supp.HeaderText = "leg_id_supp"
        Me.leg_id_supp.Name = "leg_id_supp"
        Me.leg_id_supp.Visible = False
        '
        'dgv_bnk
        '
        Me.dgv_bnk.AllowUserToDeleteRows = False
        Me.dgv_bnk.AllowUserToResizeColumns = False
        Me.dgv_bnk.AllowUserToResizeRows = False
        Me.dgv_bnk.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_bnk.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_bnk.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.bnk_name, Me.bnk_account, Me.bnk_iban, Me.bnk_bic, Me.bnk_note, Me.bnk_id, Me.bnk_id_cust, Me.bnk_id_supp})
        Me.dgv_bnk.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_bnk.EnableHeadersVisualStyles = False
        Me.dgv_bnk.Location = New System.Drawing.Point(6, 304)
        Me.dgv_bnk.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_bnk.Name = "dgv_bnk"
        Me.dgv_bnk.RowHeadersVisible = False
        Me.dgv_bnk.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_bnk.Size = New System.Drawing.Size(174, 24)
        Me.dgv_bnk.TabIndex = 80
        Me.dgv_bnk.TabStop = False
        '
        'bnk_name
        '
        Me.bnk_name.HeaderText = "bnk_name"
        Me.bnk_name.Name = "bnk_name"
        '
        'bnk_account
        '
        Me.bnk_account.HeaderText = "bnk_account"
        Me.bnk_account.Name = "bnk_account"
        '
        'bnk_iban
        '
        Me.bnk_iban.HeaderText = "bnk_iban"
        Me.bnk_iban.Name = "bnk_iban"
        '
        'bnk_bic
        '
        Me.bnk_bic.HeaderText = "bnk_bic"
        Me.bnk_bic.Name = "bnk_bic"
        '
        'bnk_note
        '
        Me.bnk_note.HeaderText = "bnk_note"
        Me.bnk_note.Name = "bnk_note"
        '
        'bnk_id
        '
        Me.bnk_id.HeaderText = "bnk_id"
        Me.bnk_id.Name = "bnk_id"
        Me.bnk_id.Visible = False
        '
        'bnk_id_cust
        '
        Me.bnk_id_cust.HeaderText = "bnk_id_cust"
        Me.bnk_id_cust.Name = "bnk_id_cust"
        Me.bnk_id_cust.Visible = False
        '
        'bnk_id_supp
        '
        Me.bnk_id_supp.HeaderText = "bnk_id_supp"
        Me.bnk_id_supp.Name = "bnk_id_supp"
        Me.bnk_id_supp.Visible = False
        '
        'dgv_addr
        '
        Me.dgv_addr.AllowUserToResizeColumns = False
        Me.dgv_addr.AllowUserToResizeRows = False
        Me.dgv_addr.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_addr.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_addr.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.addr_1, Me.addr_2, Me.addr_pcode, Me.addr_city, Me.addr_country, Me.addr_id, Me.addr_id_cust, Me.addr_id_supp})
        Me.dgv_addr.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_addr.EnableHeadersVisualStyles = False
        Me.dgv_addr.Location = New System.Drawing.Point(10, 3)
        Me.dgv_addr.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_addr.Name = "dgv_addr"
        Me.dgv_addr.RowHeadersVisible = False
        Me.dgv_addr.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_addr.Size = New System.Drawing.Size(134, 24)
        Me.dgv_addr.TabIndex = 7
        '
        'addr_1
        '
        Me.addr_1.HeaderText = "addr_1"
        Me.addr_1.Name = "addr_1"
        '
        'addr_2
        '
        Me.addr_2.HeaderText = "addr_2"
        Me.addr_2.Name = "addr_2"
        '
        'addr_pcode
        '
        Me.addr_pcode.HeaderText = "addr_pcode"
        Me.addr_pcode.Name = "addr_pcode"
        '
        'addr_city
        '
        DataGridViewCellStyle4.NullValue = Nothing
        Me.addr_city.DefaultCellStyle = DataGridViewCellStyle4
        Me.addr_city.HeaderText = "addr_city"
        Me.addr_city.Name = "addr_city"
        '
        'addr_country
        '
        Me.addr_country.HeaderText = "addr_country"
        Me.addr_country.Name = "addr_country"
        '
        'addr_id
        '
        Me.addr_id.HeaderText = "addr_id"
        Me.addr_id.Name = "addr_id"
        Me.addr_id.Visible = False
        '
        'addr_id_cust
        '
        Me.addr_id_cust.HeaderText = "addr_id_cust"
        Me.addr_id_cust.Name = "addr_id_cust"
        Me.addr_id_cust.Visible = False
        '
        'addr_id_supp
        '
        Me.addr_id_supp.HeaderText = "addr_id_supp"
        Me.addr_id_supp.Name = "addr_id_supp"
        Me.addr_id_supp.Visible = False
        '
        'dgv_faddr
        '
        Me.dgv_faddr.AllowUserToResizeColumns = False
        Me.dgv_faddr.AllowUserToResizeRows = False
        Me.dgv_faddr.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_faddr.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_faddr.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.faddr_1, Me.faddr_2, Me.faddr_pcode, Me.faddr_city, Me.faddr_country, Me.faddr_id, Me.faddr_id_cust, Me.faddr_id_supp})
        Me.dgv_faddr.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_faddr.EnableHeadersVisualStyles = False
        Me.dgv_faddr.Location = New System.Drawing.Point(11, 54)
        Me.dgv_faddr.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_faddr.Name = "dgv_faddr"
        Me.dgv_faddr.RowHeadersVisible = False
        Me.dgv_faddr.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_faddr.Size = New System.Drawing.Size(134, 24)
        Me.dgv_faddr.TabIndex = 8
        '
        'faddr_1
        '
        Me.faddr_1.HeaderText = "faddr_1"
        Me.faddr_1.Name = "faddr_1"
        '
        'faddr_2
        '
        Me.faddr_2.HeaderText = "faddr_2"
        Me.faddr_2.Name = "faddr_2"
        '
        'faddr_pcode
        '
        Me.faddr_pcode.HeaderText = "faddr_pcode"
        Me.faddr_pcode.Name = "faddr_pcode"
        '
        'faddr_city
        '
        DataGridViewCellStyle5.NullValue = Nothing
        Me.faddr_city.DefaultCellStyle = DataGridViewCellStyle5
        Me.faddr_city.HeaderText = "faddr_city"
        Me.faddr_city.Name = "faddr_city"
        '
        'faddr_country
        '
        Me.faddr_country.HeaderText = "faddr_country"
        Me.faddr_country.Name = "faddr_country"
        '
        'faddr_id
        '
        Me.faddr_id.HeaderText = "faddr_id"
        Me.faddr_id.Name = "faddr_id"
        Me.faddr_id.Visible = False
        '
        'faddr_id_cust
        '
        Me.faddr_id_cust.HeaderText = "faddr_id_cust"
        Me.faddr_id_cust.Name = "faddr_id_cust"
        Me.faddr_id_cust.Visible = False
        '
        'faddr_id_supp
        '
        Me.faddr_id_supp.HeaderText = "faddr_id_supp"
        Me.faddr_id_supp.Name = "faddr_id_supp"
        Me.faddr_id_supp.Visible = False
        '
        'lbl_mail
        '
        Me.lbl_mail.Location = New System.Drawing.Point(636, 158)
        Me.lbl_mail.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_mail.Name = "lbl_mail"
        Me.lbl_mail.Size = New System.Drawing.Size(52, 18)
        Me.lbl_mail.TabIndex = 84
        Me.lbl_mail.Text = "lbl_mail"
        Me.lbl_mail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgv_mail
        '
        Me.dgv_mail.AllowUserToResizeColumns = False
        Me.dgv_mail.AllowUserToResizeRows = False
        Me.dgv_mail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_mail.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_mail.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_mail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_mail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_mail_col_1, Me.dgv_mail_col_2, Me.dgv_mail_col_id, Me.dgv_mail_col_id_cust, Me.dgv_mail_col_id_supp})
        Me.dgv_mail.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_mail.EnableHeadersVisualStyles = False
        Me.dgv_mail.Location = New System.Drawing.Point(697, 158)
        Me.dgv_mail.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_mail.Name = "dgv_mail"
        Me.dgv_mail.RowHeadersVisible = False
        Me.dgv_mail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_mail.Size = New System.Drawing.Size(134, 24)
        Me.dgv_mail.TabIndex = 85
        Me.dgv_mail.TabStop = False
        '
        'dgv_mail_col_1
        '
        Me.dgv_mail_col_1.HeaderText = "dgv_mail_col_1"
        Me.dgv_mail_col_1.Name = "dgv_mail_col_1"
        '
        'dgv_mail_col_2
        '
        Me.dgv_mail_col_2.HeaderText = "dgv_mail_col_2"
        Me.dgv_mail_col_2.Name = "dgv_mail_col_2"
        '
        'dgv_mail_col_id
        '
        Me.dgv_mail_col_id.HeaderText = "dgv_mail_col_id"
        Me.dgv_mail_col_id.Name = "dgv_mail_col_id"
        Me.dgv_mail_col_id.Visible = False
        '
        'dgv_mail_col_id_cust
        '
        Me.dgv_mail_col_id_cust.HeaderText = "dgv_mail_col_id_cust"
        Me.dgv_mail_col_id_cust.Name = "dgv_mail_col_id_cust"
        Me.dgv_mail_col_id_cust.Visible = False
        '
        'dgv_mail_col_id_supp
        '
        Me.dgv_mail_col_id_supp.HeaderText = "dgv_mail_col_id_supp"
        Me.dgv_mail_col_id_supp.Name = "dgv_mail_col_id_supp"
        Me.dgv_mail_col_id_supp.Visible = False
        '
        'lbl_fax
        '
        Me.lbl_fax.Location = New System.Drawing.Point(636, 133)
        Me.lbl_fax.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_fax.Name = "lbl_fax"
        Me.lbl_fax.Size = New System.Drawing.Size(52, 18)
        Me.lbl_fax.TabIndex = 82
        Me.lbl_fax.Text = "lbl_fax"
        Me.lbl_fax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_mobil
        '
        Me.lbl_mobil.Location = New System.Drawing.Point(636, 106)
        Me.lbl_mobil.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_mobil.Name = "lbl_mobil"
        Me.lbl_mobil.Size = New System.Drawing.Size(52, 18)
        Me.lbl_mobil.TabIndex = 81
        Me.lbl_mobil.Text = "lbl_mobil"
        Me.lbl_mobil.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgv_fax
        '
        Me.dgv_fax.AllowUserToResizeColumns = False
        Me.dgv_fax.AllowUserToResizeRows = False
        Me.dgv_fax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_fax.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_fax.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_fax.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_fax.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_fax_col_1, Me.dgv_fax_col_2, Me.dgv_fax_col_id, Me.dgv_fax_col_id_cust, Me.dgv_fax_col_id_supp})
        Me.dgv_fax.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_fax.EnableHeadersVisualStyles = False
        Me.dgv_fax.Location = New System.Drawing.Point(697, 133)
        Me.dgv_fax.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_fax.Name = "dgv_fax"
        Me.dgv_fax.RowHeadersVisible = False
        Me.dgv_fax.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_fax.Size = New System.Drawing.Size(134, 24)
        Me.dgv_fax.TabIndex = 83
        Me.dgv_fax.TabStop = False
        '
        'dgv_fax_col_1
        '
        Me.dgv_fax_col_1.HeaderText = "dgv_fax_col_1"
        Me.dgv_fax_col_1.Name = "dgv_fax_col_1"
        '
        'dgv_fax_col_2
        '
        Me.dgv_fax_col_2.HeaderText = "dgv_fax_col_2"
        Me.dgv_fax_col_2.Name = "dgv_fax_col_2"
        '
        'dgv_fax_col_id
        '
        Me.dgv_fax_col_id.HeaderText = "dgv_fax_col_id"
        Me.dgv_fax_col_id.Name = "dgv_fax_col_id"
        Me.dgv_fax_col_id.Visible = False
        '
        'dgv_fax_col_id_cust
        '
        Me.dgv_fax_col_id_cust.HeaderText = "dgv_fax_col_id_cust"
        Me.dgv_fax_col_id_cust.Name = "dgv_fax_col_id_cust"
        Me.dgv_fax_col_id_cust.Visible = False
        '
        'dgv_fax_col_id_supp
        '
        Me.dgv_fax_col_id_supp.HeaderText = "dgv_fax_col_id_supp"
        Me.dgv_fax_col_id_supp.Name = "dgv_fax_col_id_supp"
        Me.dgv_fax_col_id_supp.Visible = False
        '
        'lbl_phone
        '
        Me.lbl_phone.Location = New System.Drawing.Point(636, 83)
        Me.lbl_phone.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_phone.Name = "lbl_phone"
        Me.lbl_phone.Size = New System.Drawing.Size(52, 18)
        Me.lbl_phone.TabIndex = 78
        Me.lbl_phone.Text = "lbl_phone"
        Me.lbl_phone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgv_mobil
        '
        Me.dgv_mobil.AllowUserToResizeColumns = False
        Me.dgv_mobil.AllowUserToResizeRows = False
        Me.dgv_mobil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_mobil.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_mobil.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_mobil.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_mobil.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_mobil_col_1, Me.dgv_mobil_col_2, Me.dgv_mobil_col_id, Me.dgv_mobil_col_id_cust, Me.dgv_mobil_col_id_supp})
        Me.dgv_mobil.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_mobil.EnableHeadersVisualStyles = False
        Me.dgv_mobil.Location = New System.Drawing.Point(697, 106)
        Me.dgv_mobil.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_mobil.Name = "dgv_mobil"
        Me.dgv_mobil.RowHeadersVisible = False
        Me.dgv_mobil.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_mobil.Size = New System.Drawing.Size(134, 24)
        Me.dgv_mobil.TabIndex = 80
        Me.dgv_mobil.TabStop = False
        '
        'dgv_mobil_col_1
        '
        Me.dgv_mobil_col_1.HeaderText = "dgv_mobil_col_1"
        Me.dgv_mobil_col_1.Name = "dgv_mobil_col_1"
        '
        'dgv_mobil_col_2
        '
        Me.dgv_mobil_col_2.HeaderText = "dgv_mobil_col_2"
        Me.dgv_mobil_col_2.Name = "dgv_mobil_col_2"
        '
        'dgv_mobil_col_id
        '
        Me.dgv_mobil_col_id.HeaderText = "dgv_mobil_col_id"
        Me.dgv_mobil_col_id.Name = "dgv_mobil_col_id"
        Me.dgv_mobil_col_id.Visible = False
        '
        'dgv_mobil_col_id_cust
        '
        Me.dgv_mobil_col_id_cust.HeaderText = "dgv_mobil_col_id_cust"
        Me.dgv_mobil_col_id_cust.Name = "dgv_mobil_col_id_cust"
        Me.dgv_mobil_col_id_cust.Visible = False
        '
        'dgv_mobil_col_id_supp
        '
        Me.dgv_mobil_col_id_supp.HeaderText = "dgv_mobil_col_id_supp"
        Me.dgv_mobil_col_id_supp.Name = "dgv_mobil_col_id_supp"
        Me.dgv_mobil_col_id_supp.Visible = False
        '
        'dgv_phone
        '
        Me.dgv_phone.AllowUserToResizeColumns = False
        Me.dgv_phone.AllowUserToResizeRows = False
        Me.dgv_phone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_phone.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_phone.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_phone.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_phone.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_phone_col_1, Me.dgv_phone_col_2, Me.dgv_phone_col_id, Me.dgv_phone_col_id_cust, Me.dgv_phone_col_id_supp})
        Me.dgv_phone.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_phone.EnableHeadersVisualStyles = False
        Me.dgv_phone.Location = New System.Drawing.Point(697, 80)
        Me.dgv_phone.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_phone.Name = "dgv_phone"
        Me.dgv_phone.RowHeadersVisible = False
        Me.dgv_phone.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_phone.Size = New System.Drawing.Size(134, 24)
        Me.dgv_phone.TabIndex = 79
        Me.dgv_phone.TabStop = False
        '
        'dgv_phone_col_1
        '
        Me.dgv_phone_col_1.HeaderText = "dgv_phone_col_1"
        Me.dgv_phone_col_1.Name = "dgv_phone_col_1"
        '
        'dgv_phone_col_2
        '
        Me.dgv_phone_col_2.HeaderText = "dgv_phone_col_2"
        Me.dgv_phone_col_2.Name = "dgv_phone_col_2"
        '
        'dgv_phone_col_id
        '
        Me.dgv_phone_col_id.HeaderText = "dgv_phone_col_id"
        Me.dgv_phone_col_id.Name = "dgv_phone_col_id"
        Me.dgv_phone_col_id.Visible = False
        '
        'dgv_phone_col_id_cust
        '
        Me.dgv_phone_col_id_cust.HeaderText = "dgv_phone_col_id_cust"
        Me.dgv_phone_col_id_cust.Name = "dgv_phone_col_id_cust"
        Me.dgv_phone_col_id_cust.Visible = False
        '
        'dgv_phone_col_id_supp
        '
        Me.dgv_phone_col_id_supp.HeaderText = "dgv_phone_col_id_supp"
        Me.dgv_phone_col_id_supp.Name = "dgv_phone_col_id_supp"
        Me.dgv_phone_col_id_supp.Visible = False
        '
        'frm_customers_add
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(1087, 663)
        Me.Controls.Add(Me.lbl_addr)
        Me.Controls.Add(Me.lbl_cbx_logo)
        Me.Controls.Add(Me.lbl_cbx_direct)
        Me.Controls.Add(Me.lbl_web)
        Me.Controls.Add(Me.txt_link_web)
        Me.Controls.Add(Me.txt_status)
        Me.Controls.Add(Me.lbl_rdate)
        Me.Controls.Add(Me.txt_rdate)
        Me.Controls.Add(Me.lbl_link_web)
        Me.Controls.Add(Me.lbl_txt_status)
        Me.Controls.Add(Me.lbl_status)
        Me.Controls.Add(Me.cbx_logo)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.cbx_direct)
        Me.MinimumSize = New System.Drawing.Size(1093, 692)
        Me.Name = "frm_customers_add"
        Me.Text = "IC-gestion"
        Me.Controls.SetChildIndex(Me.cbx_direct, 0)
        Me.Controls.SetChildIndex(Me.lbl_id, 0)
        Me.Controls.SetChildIndex(Me.cbx_logo, 0)
        Me.Controls.SetChildIndex(Me.lbl_status, 0)
        Me.Controls.SetChildIndex(Me.lbl_txt_status, 0)
        Me.Controls.SetChildIndex(Me.lbl_link_web, 0)
        Me.Controls.SetChildIndex(Me.txt_rdate, 0)
        Me.Controls.SetChildIndex(Me.lbl_rdate, 0)
        Me.Controls.SetChildIndex(Me.txt_status, 0)
        Me.Controls.SetChildIndex(Me.txt_link_web, 0)
        Me.Controls.SetChildIndex(Me.lbl_web, 0)
        Me.Controls.SetChildIndex(Me.lbl_cbx_direct, 0)
        Me.Controls.SetChildIndex(Me.lbl_cbx_logo, 0)
        Me.Controls.SetChildIndex(Me.lbl_addr, 0)
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.tbc_1, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.tbc_1.ResumeLayout(False)
        Me.pnl_a.ResumeLayout(False)
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        Me.pnl_c.ResumeLayout(False)
        Me.pnl_c.PerformLayout()
        Me.tbp_01.ResumeLayout(False)
        Me.tbp_01.PerformLayout()
        Me.gbx_list.ResumeLayout(False)
        Me.gbx_list.PerformLayout()
        Me.lbl_main.ResumeLayout(False)
        Me.gb_customers.ResumeLayout(False)
        Me.h_pnl.ResumeLayout(False)
        Me.h_pnl.PerformLayout()
        CType(Me.dgv_contacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_leg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_bnk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_addr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_faddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_mail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_fax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_mobil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_phone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents lbl_web As System.Windows.Forms.Label
    Public WithEvents lbl_faddr As System.Windows.Forms.Label
    Public WithEvents lbl_addr As System.Windows.Forms.Label
    Public WithEvents lbl_txt_status As System.Windows.Forms.Label
    Public WithEvents lbl_status As System.Windows.Forms.Label
    Public WithEvents lbl_rdate As System.Windows.Forms.Label
    Public WithEvents cbx_logo As System.Windows.Forms.CheckBox
    Public WithEvents cbx_direct As System.Windows.Forms.CheckBox
    Public WithEvents lbl_id As System.Windows.Forms.Label
    Public WithEvents lbl_bank As System.Windows.Forms.Label
    Public WithEvents lbl_legal As System.Windows.Forms.Label
    Public WithEvents lbl_note As System.Windows.Forms.Label
    Public WithEvents lbl_contacts As System.Windows.Forms.Label
    Public WithEvents lbl_cbx_logo As System.Windows.Forms.Label
    Public WithEvents lbl_cbx_direct As System.Windows.Forms.Label
    Public WithEvents txt_note As System.Windows.Forms.TextBox
    Friend WithEvents bt_validate As System.Windows.Forms.Button
    Friend WithEvents bt_cancel As System.Windows.Forms.Button
    Public WithEvents lbl_link_web As System.Windows.Forms.LinkLabel
    Public WithEvents txt_rdate As System.Windows.Forms.TextBox
    Public WithEvents txt_link_web As System.Windows.Forms.TextBox
    Public WithEvents gb_customers As System.Windows.Forms.GroupBox
    Public WithEvents rb_occas As System.Windows.Forms.RadioButton
    Public WithEvents rb_regular As System.Windows.Forms.RadioButton
    Friend WithEvents txt_status As System.Windows.Forms.TextBox
    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_lbl_logo As System.Windows.Forms.Label
    Friend WithEvents h_lbl_direct As System.Windows.Forms.Label
    Friend WithEvents h_lbl_reg As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Public WithEvents dgv_contacts As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_contacts_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_contacts_col_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents dgv_leg As System.Windows.Forms.DataGridView
    Friend WithEvents leg_corpnb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents leg_vatnb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents leg_regnb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents leg_note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents leg_id_leg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents leg_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents leg_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents dgv_bnk As System.Windows.Forms.DataGridView
    Friend WithEvents bnk_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bnk_account As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bnk_iban As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bnk_bic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bnk_note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bnk_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bnk_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bnk_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents dgv_addr As System.Windows.Forms.DataGridView
    Public WithEvents dgv_faddr As System.Windows.Forms.DataGridView
    Friend WithEvents faddr_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents faddr_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents faddr_pcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents faddr_city As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents faddr_country As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents faddr_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents faddr_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents faddr_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents addr_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents addr_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents addr_pcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents addr_city As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents addr_country As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents addr_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents addr_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents addr_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents lbl_mail As System.Windows.Forms.Label
    Public WithEvents dgv_mail As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_mail_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mail_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mail_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mail_col_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mail_col_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents dgv_phone As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_phone_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_phone_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_phone_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_phone_col_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_phone_col_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents lbl_fax As System.Windows.Forms.Label
    Public WithEvents dgv_mobil As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_mobil_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mobil_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mobil_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mobil_col_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_mobil_col_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents lbl_mobil As System.Windows.Forms.Label
    Public WithEvents lbl_phone As System.Windows.Forms.Label
    Public WithEvents dgv_fax As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_fax_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_fax_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_fax_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_fax_col_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_fax_col_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
