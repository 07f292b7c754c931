<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_invoices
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_invoices))
        Me.lbl_faddr = New System.Windows.Forms.Label
        Me.lbl_addr = New System.Windows.Forms.Label
        Me.lbl_client = New System.Windows.Forms.Label
        Me.pnl_addr = New System.Windows.Forms.Panel
        Me.txt_country = New System.Windows.Forms.TextBox
        Me.txt_city = New System.Windows.Forms.TextBox
        Me.txt_pcode = New System.Windows.Forms.TextBox
        Me.txt_addr_2 = New System.Windows.Forms.TextBox
        Me.txt_addr_1 = New System.Windows.Forms.TextBox
        Me.pnl_faddr = New System.Windows.Forms.Panel
        Me.txt_fpcode = New System.Windows.Forms.TextBox
        Me.txt_fcountry = New System.Windows.Forms.TextBox
        Me.txt_faddr_2 = New System.Windows.Forms.TextBox
        Me.txt_fcity = New System.Windows.Forms.TextBox
        Me.txt_faddr_1 = New System.Windows.Forms.TextBox
        Me.txt_client = New System.Windows.Forms.TextBox
        Me.lbl_date = New System.Windows.Forms.Label
        Me.lbl_project = New System.Windows.Forms.Label
        Me.lbl_refcust = New System.Windows.Forms.Label
        Me.lbl_object = New System.Windows.Forms.Label
        Me.lbl_term = New System.Windows.Forms.Label
        Me.lbl_paid = New System.Windows.Forms.Label
        Me.lbl_id = New System.Windows.Forms.Label
        Me.txt_date = New System.Windows.Forms.TextBox
        Me.txt_project = New System.Windows.Forms.TextBox
        Me.txt_refcust = New System.Windows.Forms.TextBox
        Me.txt_object = New System.Windows.Forms.TextBox
        Me.txt_term = New System.Windows.Forms.TextBox
        Me.txt_paid = New System.Windows.Forms.TextBox
        Me.lbl_totalht = New System.Windows.Forms.Label
        Me.lbl_vat = New System.Windows.Forms.Label
        Me.lbl_deposit = New System.Windows.Forms.Label
        Me.lbl_order_nb = New System.Windows.Forms.Label
        Me.txt_totalht = New System.Windows.Forms.TextBox
        Me.txt_vat = New System.Windows.Forms.TextBox
        Me.txt_deposit = New System.Windows.Forms.TextBox
        Me.txt_totalttc = New System.Windows.Forms.TextBox
        Me.bt_info = New System.Windows.Forms.Button
        Me.txt_note = New System.Windows.Forms.TextBox
        Me.lbl_note = New System.Windows.Forms.Label
        Me.lbl_invoice_main = New System.Windows.Forms.Label
        Me.lbl_detail_total = New System.Windows.Forms.Label
        Me.lbl_totalttc = New System.Windows.Forms.Label
        Me.lbx_order_nb = New System.Windows.Forms.ListBox
        Me.txt_totalttc_cur = New System.Windows.Forms.TextBox
        Me.txt_deposit_cur = New System.Windows.Forms.TextBox
        Me.txt_vat_cur = New System.Windows.Forms.TextBox
        Me.txt_totalht_cur = New System.Windows.Forms.TextBox
        Me.lbl_emission = New System.Windows.Forms.Label
        Me.cbx_vat = New System.Windows.Forms.ComboBox
        Me.gbx_language = New System.Windows.Forms.GroupBox
        Me.rb_language_2 = New System.Windows.Forms.RadioButton
        Me.rb_language_1 = New System.Windows.Forms.RadioButton
        Me.lbl_cur_issued = New System.Windows.Forms.Label
        Me.h_pnl = New System.Windows.Forms.Panel
        Me.h_lbl_id_terms = New System.Windows.Forms.Label
        Me.h_lbl_id_acc = New System.Windows.Forms.Label
        Me.h_lbl_vat = New System.Windows.Forms.Label
        Me.h_lbl_rate = New System.Windows.Forms.Label
        Me.h_lbl_cntm = New System.Windows.Forms.Label
        Me.bt_cntm = New System.Windows.Forms.Button
        Me.h_lbl_cur = New System.Windows.Forms.Label
        Me.h_lbl_year = New System.Windows.Forms.Label
        Me.h_lbl_id_prs = New System.Windows.Forms.Label
        Me.h_lbl_id_faddr = New System.Windows.Forms.Label
        Me.h_lbl_id_addr = New System.Windows.Forms.Label
        Me.h_lbl_id_cust = New System.Windows.Forms.Label
        Me.h_lbl_id = New System.Windows.Forms.Label
        Me.lbl_vat_rate = New System.Windows.Forms.Label
        Me.rpv = New Microsoft.Reporting.WinForms.ReportViewer
        Me.lbl_account = New System.Windows.Forms.Label
        Me.lst_acount = New System.Windows.Forms.ComboBox
        Me.lbl_profil = New System.Windows.Forms.Label
        Me.lst_profil = New System.Windows.Forms.ComboBox
        Me.dgv_detail = New System.Windows.Forms.DataGridView
        Me.col_cat_lst = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col_lng_s_lst = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col_lng_t_lst = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col_rate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_qty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_total = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_dtl = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_inv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_cat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_lng_s = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_lng_t = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lbl_lng_print = New System.Windows.Forms.Label
        Me.lst_lng_print = New System.Windows.Forms.ComboBox
        Me.lbl_profil_txt = New System.Windows.Forms.Label
        Me.lbl_account_txt = New System.Windows.Forms.Label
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
        Me.gbx_language.SuspendLayout()
        Me.h_pnl.SuspendLayout()
        CType(Me.dgv_detail, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.bt_view.Size = New System.Drawing.Size(96, 25)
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
        Me.pnl_c.Location = New System.Drawing.Point(700, 130)
        Me.pnl_c.MinimumSize = New System.Drawing.Size(96, 375)
        Me.pnl_c.Size = New System.Drawing.Size(96, 375)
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
        Me.lbl_faddr.Location = New System.Drawing.Point(650, -4)
        Me.lbl_faddr.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_faddr.Name = "lbl_faddr"
        Me.lbl_faddr.Size = New System.Drawing.Size(52, 18)
        Me.lbl_faddr.TabIndex = 19
        Me.lbl_faddr.Text = "lbl_faddr"
        Me.lbl_faddr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_addr
        '
        Me.lbl_addr.Location = New System.Drawing.Point(499, -4)
        Me.lbl_addr.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_addr.Name = "lbl_addr"
        Me.lbl_addr.Size = New System.Drawing.Size(52, 18)
        Me.lbl_addr.TabIndex = 18
        Me.lbl_addr.Text = "lbl_addr"
        Me.lbl_addr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_client
        '
        Me.lbl_client.Location = New System.Drawing.Point(441, -4)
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
        Me.pnl_addr.Location = New System.Drawing.Point(494, 18)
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
        Me.pnl_faddr.Location = New System.Drawing.Point(650, 18)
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
        Me.txt_client.Location = New System.Drawing.Point(444, 18)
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
        'lbl_term
        '
        Me.lbl_term.Location = New System.Drawing.Point(9, 68)
        Me.lbl_term.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_term.Name = "lbl_term"
        Me.lbl_term.Size = New System.Drawing.Size(46, 18)
        Me.lbl_term.TabIndex = 28
        Me.lbl_term.Text = "lbl_term"
        '
        'lbl_paid
        '
        Me.lbl_paid.Location = New System.Drawing.Point(10, 86)
        Me.lbl_paid.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_paid.Name = "lbl_paid"
        Me.lbl_paid.Size = New System.Drawing.Size(46, 18)
        Me.lbl_paid.TabIndex = 29
        Me.lbl_paid.Text = "lbl_paid"
        '
        'lbl_id
        '
        Me.lbl_id.Location = New System.Drawing.Point(405, -1)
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
        'txt_term
        '
        Me.txt_term.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_term.Location = New System.Drawing.Point(56, 71)
        Me.txt_term.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_term.Name = "txt_term"
        Me.txt_term.ReadOnly = True
        Me.txt_term.Size = New System.Drawing.Size(51, 13)
        Me.txt_term.TabIndex = 35
        Me.txt_term.TabStop = False
        Me.txt_term.Text = "txt_term"
        '
        'txt_paid
        '
        Me.txt_paid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_paid.Location = New System.Drawing.Point(56, 86)
        Me.txt_paid.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_paid.Name = "txt_paid"
        Me.txt_paid.ReadOnly = True
        Me.txt_paid.Size = New System.Drawing.Size(51, 13)
        Me.txt_paid.TabIndex = 36
        Me.txt_paid.TabStop = False
        Me.txt_paid.Text = "txt_paid"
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
        'lbl_vat
        '
        Me.lbl_vat.Location = New System.Drawing.Point(112, 21)
        Me.lbl_vat.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_vat.Name = "lbl_vat"
        Me.lbl_vat.Size = New System.Drawing.Size(37, 18)
        Me.lbl_vat.TabIndex = 38
        Me.lbl_vat.Text = "lbl_vat"
        '
        'lbl_deposit
        '
        Me.lbl_deposit.Location = New System.Drawing.Point(121, 42)
        Me.lbl_deposit.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_deposit.Name = "lbl_deposit"
        Me.lbl_deposit.Size = New System.Drawing.Size(46, 18)
        Me.lbl_deposit.TabIndex = 39
        Me.lbl_deposit.Text = "lbl_deposit"
        '
        'lbl_order_nb
        '
        Me.lbl_order_nb.Location = New System.Drawing.Point(121, 78)
        Me.lbl_order_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_order_nb.Name = "lbl_order_nb"
        Me.lbl_order_nb.Size = New System.Drawing.Size(46, 18)
        Me.lbl_order_nb.TabIndex = 40
        Me.lbl_order_nb.Text = "lbl_order_nb"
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
        Me.txt_totalht.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_vat
        '
        Me.txt_vat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_vat.Location = New System.Drawing.Point(189, 21)
        Me.txt_vat.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_vat.Name = "txt_vat"
        Me.txt_vat.ReadOnly = True
        Me.txt_vat.Size = New System.Drawing.Size(51, 13)
        Me.txt_vat.TabIndex = 42
        Me.txt_vat.TabStop = False
        Me.txt_vat.Text = "txt_vat"
        Me.txt_vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_deposit
        '
        Me.txt_deposit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_deposit.Location = New System.Drawing.Point(178, 41)
        Me.txt_deposit.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_deposit.Name = "txt_deposit"
        Me.txt_deposit.ReadOnly = True
        Me.txt_deposit.Size = New System.Drawing.Size(51, 13)
        Me.txt_deposit.TabIndex = 43
        Me.txt_deposit.TabStop = False
        Me.txt_deposit.Text = "txt_deposit"
        Me.txt_deposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_totalttc
        '
        Me.txt_totalttc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_totalttc.Location = New System.Drawing.Point(178, 59)
        Me.txt_totalttc.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_totalttc.Name = "txt_totalttc"
        Me.txt_totalttc.ReadOnly = True
        Me.txt_totalttc.Size = New System.Drawing.Size(51, 13)
        Me.txt_totalttc.TabIndex = 44
        Me.txt_totalttc.TabStop = False
        Me.txt_totalttc.Text = "txt_totalttc"
        Me.txt_totalttc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'bt_info
        '
        Me.bt_info.Location = New System.Drawing.Point(494, 71)
        Me.bt_info.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_info.Name = "bt_info"
        Me.bt_info.Size = New System.Drawing.Size(75, 23)
        Me.bt_info.TabIndex = 45
        Me.bt_info.TabStop = False
        Me.bt_info.Text = "bt_info"
        Me.bt_info.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_info.UseVisualStyleBackColor = True
        '
        'txt_note
        '
        Me.txt_note.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_note.Location = New System.Drawing.Point(832, 105)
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
        Me.lbl_note.Location = New System.Drawing.Point(829, 80)
        Me.lbl_note.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_note.Name = "lbl_note"
        Me.lbl_note.Size = New System.Drawing.Size(52, 18)
        Me.lbl_note.TabIndex = 48
        Me.lbl_note.Text = "lbl_note"
        Me.lbl_note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_invoice_main
        '
        Me.lbl_invoice_main.Location = New System.Drawing.Point(812, -1)
        Me.lbl_invoice_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_invoice_main.Name = "lbl_invoice_main"
        Me.lbl_invoice_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_invoice_main.TabIndex = 50
        Me.lbl_invoice_main.Text = "lbl_invoice_main"
        Me.lbl_invoice_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_detail_total
        '
        Me.lbl_detail_total.Location = New System.Drawing.Point(801, 48)
        Me.lbl_detail_total.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_detail_total.Name = "lbl_detail_total"
        Me.lbl_detail_total.Size = New System.Drawing.Size(134, 18)
        Me.lbl_detail_total.TabIndex = 54
        Me.lbl_detail_total.Text = "lbl_detail_total"
        Me.lbl_detail_total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_totalttc
        '
        Me.lbl_totalttc.Location = New System.Drawing.Point(121, 60)
        Me.lbl_totalttc.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_totalttc.Name = "lbl_totalttc"
        Me.lbl_totalttc.Size = New System.Drawing.Size(46, 18)
        Me.lbl_totalttc.TabIndex = 56
        Me.lbl_totalttc.Text = "lbl_totalttc"
        '
        'lbx_order_nb
        '
        Me.lbx_order_nb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbx_order_nb.FormattingEnabled = True
        Me.lbx_order_nb.Location = New System.Drawing.Point(178, 77)
        Me.lbx_order_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbx_order_nb.Name = "lbx_order_nb"
        ' One, not None: Mono's ListBox throws when its bound list moves with SelectionMode.None.
        Me.lbx_order_nb.SelectionMode = System.Windows.Forms.SelectionMode.One
        Me.lbx_order_nb.Size = New System.Drawing.Size(77, 13)
        Me.lbx_order_nb.TabIndex = 58
        Me.lbx_order_nb.TabStop = False
        '
        'txt_totalttc_cur
        '
        Me.txt_totalttc_cur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_totalttc_cur.Location = New System.Drawing.Point(252, 60)
        Me.txt_totalttc_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_totalttc_cur.Name = "txt_totalttc_cur"
        Me.txt_totalttc_cur.ReadOnly = True
        Me.txt_totalttc_cur.Size = New System.Drawing.Size(51, 13)
        Me.txt_totalttc_cur.TabIndex = 62
        Me.txt_totalttc_cur.TabStop = False
        Me.txt_totalttc_cur.Text = "txt_totalttc_cur"
        Me.txt_totalttc_cur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_deposit_cur
        '
        Me.txt_deposit_cur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_deposit_cur.Location = New System.Drawing.Point(252, 42)
        Me.txt_deposit_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_deposit_cur.Name = "txt_deposit_cur"
        Me.txt_deposit_cur.ReadOnly = True
        Me.txt_deposit_cur.Size = New System.Drawing.Size(51, 13)
        Me.txt_deposit_cur.TabIndex = 61
        Me.txt_deposit_cur.TabStop = False
        Me.txt_deposit_cur.Text = "txt_deposit_cur"
        Me.txt_deposit_cur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_vat_cur
        '
        Me.txt_vat_cur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_vat_cur.Location = New System.Drawing.Point(252, 22)
        Me.txt_vat_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_vat_cur.Name = "txt_vat_cur"
        Me.txt_vat_cur.ReadOnly = True
        Me.txt_vat_cur.Size = New System.Drawing.Size(51, 13)
        Me.txt_vat_cur.TabIndex = 60
        Me.txt_vat_cur.TabStop = False
        Me.txt_vat_cur.Text = "txt_vat_cur"
        Me.txt_vat_cur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_totalht_cur
        '
        Me.txt_totalht_cur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_totalht_cur.Location = New System.Drawing.Point(252, 2)
        Me.txt_totalht_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_totalht_cur.Name = "txt_totalht_cur"
        Me.txt_totalht_cur.ReadOnly = True
        Me.txt_totalht_cur.Size = New System.Drawing.Size(51, 13)
        Me.txt_totalht_cur.TabIndex = 59
        Me.txt_totalht_cur.TabStop = False
        Me.txt_totalht_cur.Text = "txt_totalht_cur"
        Me.txt_totalht_cur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_emission
        '
        Me.lbl_emission.Location = New System.Drawing.Point(260, 78)
        Me.lbl_emission.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_emission.Name = "lbl_emission"
        Me.lbl_emission.Size = New System.Drawing.Size(46, 18)
        Me.lbl_emission.TabIndex = 63
        Me.lbl_emission.Text = "lbl_emission"
        '
        'cbx_vat
        '
        Me.cbx_vat.FormattingEnabled = True
        Me.cbx_vat.Location = New System.Drawing.Point(363, 19)
        Me.cbx_vat.Margin = New System.Windows.Forms.Padding(0)
        Me.cbx_vat.Name = "cbx_vat"
        Me.cbx_vat.Size = New System.Drawing.Size(49, 21)
        Me.cbx_vat.TabIndex = 65
        Me.cbx_vat.TabStop = False
        '
        'gbx_language
        '
        Me.gbx_language.Controls.Add(Me.rb_language_2)
        Me.gbx_language.Controls.Add(Me.rb_language_1)
        Me.gbx_language.Location = New System.Drawing.Point(815, 133)
        Me.gbx_language.Margin = New System.Windows.Forms.Padding(0)
        Me.gbx_language.Name = "gbx_language"
        Me.gbx_language.Padding = New System.Windows.Forms.Padding(0)
        Me.gbx_language.Size = New System.Drawing.Size(120, 56)
        Me.gbx_language.TabIndex = 66
        Me.gbx_language.TabStop = False
        '
        'rb_language_2
        '
        Me.rb_language_2.AutoSize = True
        Me.rb_language_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_language_2.Location = New System.Drawing.Point(5, 29)
        Me.rb_language_2.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_language_2.Name = "rb_language_2"
        Me.rb_language_2.Size = New System.Drawing.Size(96, 17)
        Me.rb_language_2.TabIndex = 1
        Me.rb_language_2.Text = "rb_language_2"
        Me.rb_language_2.UseVisualStyleBackColor = True
        '
        'rb_language_1
        '
        Me.rb_language_1.AutoSize = True
        Me.rb_language_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_language_1.Location = New System.Drawing.Point(2, 10)
        Me.rb_language_1.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_language_1.Name = "rb_language_1"
        Me.rb_language_1.Size = New System.Drawing.Size(96, 17)
        Me.rb_language_1.TabIndex = 0
        Me.rb_language_1.Text = "rb_language_1"
        Me.rb_language_1.UseVisualStyleBackColor = True
        '
        'lbl_cur_issued
        '
        Me.lbl_cur_issued.Location = New System.Drawing.Point(310, 77)
        Me.lbl_cur_issued.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cur_issued.Name = "lbl_cur_issued"
        Me.lbl_cur_issued.Size = New System.Drawing.Size(74, 18)
        Me.lbl_cur_issued.TabIndex = 88
        Me.lbl_cur_issued.Text = "lbl_cur_issued"
        '
        'h_pnl
        '
        Me.h_pnl.Controls.Add(Me.h_lbl_id_terms)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_acc)
        Me.h_pnl.Controls.Add(Me.h_lbl_vat)
        Me.h_pnl.Controls.Add(Me.h_lbl_rate)
        Me.h_pnl.Controls.Add(Me.h_lbl_cntm)
        Me.h_pnl.Controls.Add(Me.bt_cntm)
        Me.h_pnl.Controls.Add(Me.h_lbl_cur)
        Me.h_pnl.Controls.Add(Me.h_lbl_year)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_prs)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_faddr)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_addr)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_cust)
        Me.h_pnl.Controls.Add(Me.h_lbl_id)
        Me.h_pnl.Location = New System.Drawing.Point(383, 42)
        Me.h_pnl.Name = "h_pnl"
        Me.h_pnl.Size = New System.Drawing.Size(111, 172)
        Me.h_pnl.TabIndex = 110
        '
        'h_lbl_id_terms
        '
        Me.h_lbl_id_terms.Location = New System.Drawing.Point(20, 123)
        Me.h_lbl_id_terms.Name = "h_lbl_id_terms"
        Me.h_lbl_id_terms.Size = New System.Drawing.Size(85, 13)
        Me.h_lbl_id_terms.TabIndex = 12
        Me.h_lbl_id_terms.Text = "h_lbl_id_terms"
        Me.h_lbl_id_terms.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'h_lbl_id_acc
        '
        Me.h_lbl_id_acc.AutoSize = True
        Me.h_lbl_id_acc.Location = New System.Drawing.Point(38, 110)
        Me.h_lbl_id_acc.Name = "h_lbl_id_acc"
        Me.h_lbl_id_acc.Size = New System.Drawing.Size(67, 13)
        Me.h_lbl_id_acc.TabIndex = 11
        Me.h_lbl_id_acc.Text = "h_lbl_id_acc"
        Me.h_lbl_id_acc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'h_lbl_vat
        '
        Me.h_lbl_vat.AutoSize = True
        Me.h_lbl_vat.Location = New System.Drawing.Point(7, 77)
        Me.h_lbl_vat.Name = "h_lbl_vat"
        Me.h_lbl_vat.Size = New System.Drawing.Size(50, 13)
        Me.h_lbl_vat.TabIndex = 10
        Me.h_lbl_vat.Text = "h_lbl_vat"
        '
        'h_lbl_rate
        '
        Me.h_lbl_rate.AutoSize = True
        Me.h_lbl_rate.Location = New System.Drawing.Point(6, 88)
        Me.h_lbl_rate.Name = "h_lbl_rate"
        Me.h_lbl_rate.Size = New System.Drawing.Size(53, 13)
        Me.h_lbl_rate.TabIndex = 9
        Me.h_lbl_rate.Text = "h_lbl_rate"
        '
        'h_lbl_cntm
        '
        Me.h_lbl_cntm.AutoSize = True
        Me.h_lbl_cntm.Location = New System.Drawing.Point(6, 136)
        Me.h_lbl_cntm.Name = "h_lbl_cntm"
        Me.h_lbl_cntm.Size = New System.Drawing.Size(58, 13)
        Me.h_lbl_cntm.TabIndex = 8
        Me.h_lbl_cntm.Text = "h_lbl_cntm"
        '
        'bt_cntm
        '
        Me.bt_cntm.Location = New System.Drawing.Point(9, 150)
        Me.bt_cntm.Name = "bt_cntm"
        Me.bt_cntm.Size = New System.Drawing.Size(44, 19)
        Me.bt_cntm.TabIndex = 7
        Me.bt_cntm.Text = "bt_cntm"
        Me.bt_cntm.UseVisualStyleBackColor = True
        '
        'h_lbl_cur
        '
        Me.h_lbl_cur.AutoSize = True
        Me.h_lbl_cur.Location = New System.Drawing.Point(6, 65)
        Me.h_lbl_cur.Name = "h_lbl_cur"
        Me.h_lbl_cur.Size = New System.Drawing.Size(50, 13)
        Me.h_lbl_cur.TabIndex = 6
        Me.h_lbl_cur.Text = "h_lbl_cur"
        '
        'h_lbl_year
        '
        Me.h_lbl_year.AutoSize = True
        Me.h_lbl_year.Location = New System.Drawing.Point(6, 53)
        Me.h_lbl_year.Name = "h_lbl_year"
        Me.h_lbl_year.Size = New System.Drawing.Size(55, 13)
        Me.h_lbl_year.TabIndex = 5
        Me.h_lbl_year.Text = "h_lbl_year"
        '
        'h_lbl_id_prs
        '
        Me.h_lbl_id_prs.AutoSize = True
        Me.h_lbl_id_prs.Location = New System.Drawing.Point(43, 99)
        Me.h_lbl_id_prs.Name = "h_lbl_id_prs"
        Me.h_lbl_id_prs.Size = New System.Drawing.Size(63, 13)
        Me.h_lbl_id_prs.TabIndex = 4
        Me.h_lbl_id_prs.Text = "h_lbl_id_prs"
        Me.h_lbl_id_prs.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'h_lbl_id_faddr
        '
        Me.h_lbl_id_faddr.AutoSize = True
        Me.h_lbl_id_faddr.Location = New System.Drawing.Point(5, 43)
        Me.h_lbl_id_faddr.Name = "h_lbl_id_faddr"
        Me.h_lbl_id_faddr.Size = New System.Drawing.Size(73, 13)
        Me.h_lbl_id_faddr.TabIndex = 3
        Me.h_lbl_id_faddr.Text = "h_lbl_id_faddr"
        '
        'h_lbl_id_addr
        '
        Me.h_lbl_id_addr.AutoSize = True
        Me.h_lbl_id_addr.Location = New System.Drawing.Point(4, 31)
        Me.h_lbl_id_addr.Name = "h_lbl_id_addr"
        Me.h_lbl_id_addr.Size = New System.Drawing.Size(70, 13)
        Me.h_lbl_id_addr.TabIndex = 2
        Me.h_lbl_id_addr.Text = "h_lbl_id_addr"
        '
        'h_lbl_id_cust
        '
        Me.h_lbl_id_cust.AutoSize = True
        Me.h_lbl_id_cust.Location = New System.Drawing.Point(3, 18)
        Me.h_lbl_id_cust.Name = "h_lbl_id_cust"
        Me.h_lbl_id_cust.Size = New System.Drawing.Size(69, 13)
        Me.h_lbl_id_cust.TabIndex = 1
        Me.h_lbl_id_cust.Text = "h_lbl_id_cust"
        '
        'h_lbl_id
        '
        Me.h_lbl_id.AutoSize = True
        Me.h_lbl_id.Location = New System.Drawing.Point(2, 4)
        Me.h_lbl_id.Name = "h_lbl_id"
        Me.h_lbl_id.Size = New System.Drawing.Size(43, 13)
        Me.h_lbl_id.TabIndex = 0
        Me.h_lbl_id.Text = "h_lbl_id"
        '
        'lbl_vat_rate
        '
        Me.lbl_vat_rate.Location = New System.Drawing.Point(151, 22)
        Me.lbl_vat_rate.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_vat_rate.Name = "lbl_vat_rate"
        Me.lbl_vat_rate.Size = New System.Drawing.Size(53, 18)
        Me.lbl_vat_rate.TabIndex = 112
        Me.lbl_vat_rate.Text = "lbl_vat_rate"
        '
        'rpv
        '
        Me.rpv.Location = New System.Drawing.Point(590, 69)
        Me.rpv.Name = "rpv"
        Me.rpv.Size = New System.Drawing.Size(155, 30)
        Me.rpv.TabIndex = 1
        '
        'lbl_account
        '
        Me.lbl_account.Location = New System.Drawing.Point(817, 193)
        Me.lbl_account.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_account.Name = "lbl_account"
        Me.lbl_account.Size = New System.Drawing.Size(46, 18)
        Me.lbl_account.TabIndex = 114
        Me.lbl_account.Text = "lbl_account"
        Me.lbl_account.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lst_acount
        '
        Me.lst_acount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_acount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lst_acount.FormattingEnabled = True
        Me.lst_acount.Location = New System.Drawing.Point(820, 211)
        Me.lst_acount.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_acount.MaxDropDownItems = 5
        Me.lst_acount.Name = "lst_acount"
        Me.lst_acount.Size = New System.Drawing.Size(121, 21)
        Me.lst_acount.TabIndex = 113
        Me.lst_acount.TabStop = False
        '
        'lbl_profil
        '
        Me.lbl_profil.Location = New System.Drawing.Point(817, 238)
        Me.lbl_profil.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_profil.Name = "lbl_profil"
        Me.lbl_profil.Size = New System.Drawing.Size(46, 18)
        Me.lbl_profil.TabIndex = 116
        Me.lbl_profil.Text = "lbl_profil"
        Me.lbl_profil.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lst_profil
        '
        Me.lst_profil.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_profil.Enabled = False
        Me.lst_profil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lst_profil.FormattingEnabled = True
        Me.lst_profil.IntegralHeight = False
        Me.lst_profil.Location = New System.Drawing.Point(820, 256)
        Me.lst_profil.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_profil.MaxDropDownItems = 5
        Me.lst_profil.Name = "lst_profil"
        Me.lst_profil.Size = New System.Drawing.Size(121, 21)
        Me.lst_profil.TabIndex = 115
        Me.lst_profil.TabStop = False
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
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_detail.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_detail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_detail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_cat_lst, Me.col_lng_s_lst, Me.col_lng_t_lst, Me.col_rate, Me.col_qty, Me.col_total, Me.col_id_dtl, Me.col_id_inv, Me.col_id_cat, Me.col_id_lng_s, Me.col_id_lng_t})
        Me.dgv_detail.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgv_detail.EnableHeadersVisualStyles = False
        Me.dgv_detail.Location = New System.Drawing.Point(815, 16)
        Me.dgv_detail.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_detail.Name = "dgv_detail"
        Me.dgv_detail.ReadOnly = True
        Me.dgv_detail.RowHeadersVisible = False
        Me.dgv_detail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_detail.Size = New System.Drawing.Size(134, 24)
        Me.dgv_detail.TabIndex = 117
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
        Me.col_lng_t_lst.HeaderText = "col_lng_t"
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
        'col_id_inv
        '
        Me.col_id_inv.HeaderText = "col_id_inv"
        Me.col_id_inv.Name = "col_id_inv"
        Me.col_id_inv.ReadOnly = True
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
        'lbl_lng_print
        '
        Me.lbl_lng_print.Location = New System.Drawing.Point(0, 0)
        Me.lbl_lng_print.Name = "lbl_lng_print"
        Me.lbl_lng_print.Size = New System.Drawing.Size(100, 23)
        Me.lbl_lng_print.TabIndex = 118
        Me.lbl_lng_print.Text = "lbl_lng_print"
        Me.lbl_lng_print.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lst_lng_print
        '
        Me.lst_lng_print.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_lng_print.FormattingEnabled = True
        Me.lst_lng_print.Location = New System.Drawing.Point(8, 8)
        Me.lst_lng_print.Name = "lst_lng_print"
        Me.lst_lng_print.Size = New System.Drawing.Size(121, 21)
        Me.lst_lng_print.TabIndex = 119
        '
        'lbl_profil_txt
        '
        Me.lbl_profil_txt.Location = New System.Drawing.Point(0, 0)
        Me.lbl_profil_txt.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_profil_txt.Name = "lbl_profil_txt"
        Me.lbl_profil_txt.Size = New System.Drawing.Size(100, 23)
        Me.lbl_profil_txt.TabIndex = 120
        Me.lbl_profil_txt.Text = "lbl_profil_txt"
        Me.lbl_profil_txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_account_txt
        '
        Me.lbl_account_txt.Location = New System.Drawing.Point(8, 8)
        Me.lbl_account_txt.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_account_txt.Name = "lbl_account_txt"
        Me.lbl_account_txt.Size = New System.Drawing.Size(100, 23)
        Me.lbl_account_txt.TabIndex = 121
        Me.lbl_account_txt.Text = "lbl_account_txt"
        Me.lbl_account_txt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frm_invoices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(969, 514)
        Me.ContextMenuStrip = Me.cntm_frm
        Me.Controls.Add(Me.lbl_account_txt)
        Me.Controls.Add(Me.lbl_profil_txt)
        Me.Controls.Add(Me.lst_lng_print)
        Me.Controls.Add(Me.lbl_lng_print)
        Me.Controls.Add(Me.dgv_detail)
        Me.Controls.Add(Me.lbl_profil)
        Me.Controls.Add(Me.lst_profil)
        Me.Controls.Add(Me.lbl_account)
        Me.Controls.Add(Me.lst_acount)
        Me.Controls.Add(Me.lbl_vat_rate)
        Me.Controls.Add(Me.rpv)
        Me.Controls.Add(Me.h_pnl)
        Me.Controls.Add(Me.lbl_cur_issued)
        Me.Controls.Add(Me.gbx_language)
        Me.Controls.Add(Me.cbx_vat)
        Me.Controls.Add(Me.lbl_emission)
        Me.Controls.Add(Me.txt_totalttc_cur)
        Me.Controls.Add(Me.txt_deposit_cur)
        Me.Controls.Add(Me.txt_vat_cur)
        Me.Controls.Add(Me.txt_totalht_cur)
        Me.Controls.Add(Me.lbx_order_nb)
        Me.Controls.Add(Me.lbl_totalttc)
        Me.Controls.Add(Me.lbl_detail_total)
        Me.Controls.Add(Me.lbl_invoice_main)
        Me.Controls.Add(Me.txt_note)
        Me.Controls.Add(Me.lbl_note)
        Me.Controls.Add(Me.bt_info)
        Me.Controls.Add(Me.txt_totalttc)
        Me.Controls.Add(Me.txt_deposit)
        Me.Controls.Add(Me.txt_vat)
        Me.Controls.Add(Me.txt_totalht)
        Me.Controls.Add(Me.lbl_order_nb)
        Me.Controls.Add(Me.lbl_deposit)
        Me.Controls.Add(Me.lbl_vat)
        Me.Controls.Add(Me.lbl_totalht)
        Me.Controls.Add(Me.txt_paid)
        Me.Controls.Add(Me.txt_term)
        Me.Controls.Add(Me.txt_object)
        Me.Controls.Add(Me.txt_refcust)
        Me.Controls.Add(Me.txt_project)
        Me.Controls.Add(Me.txt_date)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.lbl_paid)
        Me.Controls.Add(Me.lbl_term)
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
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "frm_invoices"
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
        Me.Controls.SetChildIndex(Me.lbl_term, 0)
        Me.Controls.SetChildIndex(Me.lbl_paid, 0)
        Me.Controls.SetChildIndex(Me.lbl_id, 0)
        Me.Controls.SetChildIndex(Me.txt_date, 0)
        Me.Controls.SetChildIndex(Me.txt_project, 0)
        Me.Controls.SetChildIndex(Me.txt_refcust, 0)
        Me.Controls.SetChildIndex(Me.txt_object, 0)
        Me.Controls.SetChildIndex(Me.txt_term, 0)
        Me.Controls.SetChildIndex(Me.txt_paid, 0)
        Me.Controls.SetChildIndex(Me.lbl_totalht, 0)
        Me.Controls.SetChildIndex(Me.lbl_vat, 0)
        Me.Controls.SetChildIndex(Me.lbl_deposit, 0)
        Me.Controls.SetChildIndex(Me.lbl_order_nb, 0)
        Me.Controls.SetChildIndex(Me.txt_totalht, 0)
        Me.Controls.SetChildIndex(Me.txt_vat, 0)
        Me.Controls.SetChildIndex(Me.txt_deposit, 0)
        Me.Controls.SetChildIndex(Me.txt_totalttc, 0)
        Me.Controls.SetChildIndex(Me.bt_info, 0)
        Me.Controls.SetChildIndex(Me.lbl_note, 0)
        Me.Controls.SetChildIndex(Me.txt_note, 0)
        Me.Controls.SetChildIndex(Me.lbl_invoice_main, 0)
        Me.Controls.SetChildIndex(Me.lbl_detail_total, 0)
        Me.Controls.SetChildIndex(Me.lbl_totalttc, 0)
        Me.Controls.SetChildIndex(Me.lbx_order_nb, 0)
        Me.Controls.SetChildIndex(Me.txt_totalht_cur, 0)
        Me.Controls.SetChildIndex(Me.txt_vat_cur, 0)
        Me.Controls.SetChildIndex(Me.txt_deposit_cur, 0)
        Me.Controls.SetChildIndex(Me.txt_totalttc_cur, 0)
        Me.Controls.SetChildIndex(Me.lbl_emission, 0)
        Me.Controls.SetChildIndex(Me.cbx_vat, 0)
        Me.Controls.SetChildIndex(Me.gbx_language, 0)
        Me.Controls.SetChildIndex(Me.lbl_cur_issued, 0)
        Me.Controls.SetChildIndex(Me.h_pnl, 0)
        Me.Controls.SetChildIndex(Me.rpv, 0)
        Me.Controls.SetChildIndex(Me.lbl_vat_rate, 0)
        Me.Controls.SetChildIndex(Me.lst_acount, 0)
        Me.Controls.SetChildIndex(Me.lbl_account, 0)
        Me.Controls.SetChildIndex(Me.lst_profil, 0)
        Me.Controls.SetChildIndex(Me.lbl_profil, 0)
        Me.Controls.SetChildIndex(Me.dgv_detail, 0)
        Me.Controls.SetChildIndex(Me.lbl_lng_print, 0)
        Me.Controls.SetChildIndex(Me.lst_lng_print, 0)
        Me.Controls.SetChildIndex(Me.lbl_profil_txt, 0)
        Me.Controls.SetChildIndex(Me.lbl_account_txt, 0)
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.tbc_1, 0)
        Me.Controls.SetChildIndex(Me.lst_listing, 0)
        Me.Controls.SetChildIndex(Me.lbl_counter, 0)
        Me.Controls.SetChildIndex(Me.pct_left, 0)
        Me.Controls.SetChildIndex(Me.pct_right, 0)
        Me.pnl_a.ResumeLayout(False)
        Me.pnl_a.PerformLayout()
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
        Me.gbx_language.ResumeLayout(False)
        Me.gbx_language.PerformLayout()
        Me.h_pnl.ResumeLayout(False)
        Me.h_pnl.PerformLayout()
        CType(Me.dgv_detail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_faddr As System.Windows.Forms.Label
    Friend WithEvents lbl_addr As System.Windows.Forms.Label
    Friend WithEvents lbl_client As System.Windows.Forms.Label
    Friend WithEvents pnl_addr As System.Windows.Forms.Panel
    Friend WithEvents txt_country As System.Windows.Forms.TextBox
    Friend WithEvents txt_city As System.Windows.Forms.TextBox
    Friend WithEvents txt_pcode As System.Windows.Forms.TextBox
    Friend WithEvents txt_addr_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_addr_1 As System.Windows.Forms.TextBox
    Friend WithEvents pnl_faddr As System.Windows.Forms.Panel
    Friend WithEvents txt_fpcode As System.Windows.Forms.TextBox
    Friend WithEvents txt_fcountry As System.Windows.Forms.TextBox
    Friend WithEvents txt_faddr_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_fcity As System.Windows.Forms.TextBox
    Friend WithEvents txt_faddr_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_client As System.Windows.Forms.TextBox
    Friend WithEvents lbl_date As System.Windows.Forms.Label
    Friend WithEvents lbl_project As System.Windows.Forms.Label
    Friend WithEvents lbl_refcust As System.Windows.Forms.Label
    Friend WithEvents lbl_object As System.Windows.Forms.Label
    Friend WithEvents lbl_term As System.Windows.Forms.Label
    Friend WithEvents lbl_paid As System.Windows.Forms.Label
    Friend WithEvents lbl_id As System.Windows.Forms.Label
    Friend WithEvents txt_date As System.Windows.Forms.TextBox
    Friend WithEvents txt_project As System.Windows.Forms.TextBox
    Friend WithEvents txt_refcust As System.Windows.Forms.TextBox
    Friend WithEvents txt_object As System.Windows.Forms.TextBox
    Friend WithEvents txt_term As System.Windows.Forms.TextBox
    Friend WithEvents txt_paid As System.Windows.Forms.TextBox
    Friend WithEvents lbl_totalht As System.Windows.Forms.Label
    Friend WithEvents lbl_vat As System.Windows.Forms.Label
    Friend WithEvents lbl_deposit As System.Windows.Forms.Label
    Friend WithEvents lbl_order_nb As System.Windows.Forms.Label
    Friend WithEvents txt_totalht As System.Windows.Forms.TextBox
    Friend WithEvents txt_vat As System.Windows.Forms.TextBox
    Friend WithEvents txt_deposit As System.Windows.Forms.TextBox
    Friend WithEvents txt_totalttc As System.Windows.Forms.TextBox
    Friend WithEvents bt_info As System.Windows.Forms.Button
    Friend WithEvents txt_note As System.Windows.Forms.TextBox
    Friend WithEvents lbl_note As System.Windows.Forms.Label
    Friend WithEvents lbl_invoice_main As System.Windows.Forms.Label
    Friend WithEvents lbl_detail_total As System.Windows.Forms.Label
    Friend WithEvents lbl_totalttc As System.Windows.Forms.Label
    Friend WithEvents lbx_order_nb As System.Windows.Forms.ListBox
    Friend WithEvents txt_totalttc_cur As System.Windows.Forms.TextBox
    Friend WithEvents txt_deposit_cur As System.Windows.Forms.TextBox
    Friend WithEvents txt_vat_cur As System.Windows.Forms.TextBox
    Friend WithEvents txt_totalht_cur As System.Windows.Forms.TextBox
    Friend WithEvents lbl_emission As System.Windows.Forms.Label
    Friend WithEvents cbx_vat As System.Windows.Forms.ComboBox
    Friend WithEvents gbx_language As System.Windows.Forms.GroupBox
    Friend WithEvents rb_language_1 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_language_2 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_cur_issued As System.Windows.Forms.Label
    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_addr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_cust As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_prs As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_faddr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_year As System.Windows.Forms.Label
    Friend WithEvents h_lbl_cur As System.Windows.Forms.Label
    Friend WithEvents bt_cntm As System.Windows.Forms.Button
    Friend WithEvents h_lbl_cntm As System.Windows.Forms.Label
    Friend WithEvents lbl_vat_rate As System.Windows.Forms.Label
    Friend WithEvents h_lbl_rate As System.Windows.Forms.Label
    Friend WithEvents h_lbl_vat As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_acc As System.Windows.Forms.Label
    Friend WithEvents rpv As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents lbl_account As System.Windows.Forms.Label
    Friend WithEvents lst_acount As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_profil As System.Windows.Forms.Label
    Friend WithEvents lst_profil As System.Windows.Forms.ComboBox
    Public WithEvents dgv_detail As System.Windows.Forms.DataGridView
    Friend WithEvents col_cat_lst As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_lng_s_lst As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_lng_t_lst As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_dtl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_inv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_cat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_lng_s As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_lng_t As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_lbl_id_terms As System.Windows.Forms.Label
    Friend WithEvents lbl_lng_print As System.Windows.Forms.Label
    Friend WithEvents lst_lng_print As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_profil_txt As System.Windows.Forms.Label
    Friend WithEvents lbl_account_txt As System.Windows.Forms.Label

End Class
