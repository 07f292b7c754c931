<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_invoices_mdf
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_invoices_mdf))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.txt_paid = New System.Windows.Forms.TextBox
        Me.txt_object = New System.Windows.Forms.TextBox
        Me.txt_refcust = New System.Windows.Forms.TextBox
        Me.txt_project = New System.Windows.Forms.TextBox
        Me.txt_date = New System.Windows.Forms.TextBox
        Me.lbl_paid = New System.Windows.Forms.Label
        Me.lbl_term = New System.Windows.Forms.Label
        Me.lbl_object = New System.Windows.Forms.Label
        Me.lbl_refcust = New System.Windows.Forms.Label
        Me.lbl_project = New System.Windows.Forms.Label
        Me.lbl_date = New System.Windows.Forms.Label
        Me.lbx_order_nb = New System.Windows.Forms.ListBox
        Me.lbl_totalttc = New System.Windows.Forms.Label
        Me.txt_totalttc = New System.Windows.Forms.TextBox
        Me.txt_deposit = New System.Windows.Forms.TextBox
        Me.txt_vat = New System.Windows.Forms.TextBox
        Me.txt_totalht = New System.Windows.Forms.TextBox
        Me.lbl_order_nb = New System.Windows.Forms.Label
        Me.lbl_deposit = New System.Windows.Forms.Label
        Me.lbl_vat = New System.Windows.Forms.Label
        Me.lbl_totalht = New System.Windows.Forms.Label
        Me.lbl_vat_data = New System.Windows.Forms.Label
        Me.lbl_emission = New System.Windows.Forms.Label
        Me.txt_totalttc_cur = New System.Windows.Forms.TextBox
        Me.txt_deposit_cur = New System.Windows.Forms.TextBox
        Me.txt_vat_cur = New System.Windows.Forms.TextBox
        Me.txt_totalht_cur = New System.Windows.Forms.TextBox
        Me.lbl_id = New System.Windows.Forms.Label
        Me.txt_client = New System.Windows.Forms.TextBox
        Me.pnl_addr = New System.Windows.Forms.Panel
        Me.txt_country = New System.Windows.Forms.TextBox
        Me.txt_city = New System.Windows.Forms.TextBox
        Me.txt_pcode = New System.Windows.Forms.TextBox
        Me.txt_addr_2 = New System.Windows.Forms.TextBox
        Me.txt_addr_1 = New System.Windows.Forms.TextBox
        Me.lbl_client = New System.Windows.Forms.Label
        Me.lbl_addr = New System.Windows.Forms.Label
        Me.pnl_faddr = New System.Windows.Forms.Panel
        Me.txt_fpcode = New System.Windows.Forms.TextBox
        Me.txt_fcountry = New System.Windows.Forms.TextBox
        Me.txt_faddr_2 = New System.Windows.Forms.TextBox
        Me.txt_fcity = New System.Windows.Forms.TextBox
        Me.txt_faddr_1 = New System.Windows.Forms.TextBox
        Me.lbl_faddr = New System.Windows.Forms.Label
        Me.lbl_detail_total = New System.Windows.Forms.Label
        Me.lbl_invoice_main = New System.Windows.Forms.Label
        Me.txt_note = New System.Windows.Forms.TextBox
        Me.lbl_note = New System.Windows.Forms.Label
        Me.lst_acount = New System.Windows.Forms.ComboBox
        Me.gbx_language = New System.Windows.Forms.GroupBox
        Me.rb_language_2 = New System.Windows.Forms.RadioButton
        Me.rb_language_1 = New System.Windows.Forms.RadioButton
        Me.bt_validate = New System.Windows.Forms.Button
        Me.bt_cancel = New System.Windows.Forms.Button
        Me.lst_term = New System.Windows.Forms.ComboBox
        Me.lst_vat = New System.Windows.Forms.ComboBox
        Me.lbl_info = New System.Windows.Forms.Label
        Me.lbl_cur = New System.Windows.Forms.Label
        Me.bt_cur = New System.Windows.Forms.Button
        Me.h_pnl = New System.Windows.Forms.Panel
        Me.h_lbl_flt = New System.Windows.Forms.Label
        Me.h_terms = New System.Windows.Forms.Label
        Me.h_lbl_id_terms = New System.Windows.Forms.Label
        Me.h_lbl_id_acc = New System.Windows.Forms.Label
        Me.h_id_faddr = New System.Windows.Forms.Label
        Me.h_id_addr = New System.Windows.Forms.Label
        Me.h_lbl_vat = New System.Windows.Forms.Label
        Me.h_lbl_cur = New System.Windows.Forms.Label
        Me.h_lbl_year = New System.Windows.Forms.Label
        Me.h_lbl_id_prs = New System.Windows.Forms.Label
        Me.h_lbl_id_faddr = New System.Windows.Forms.Label
        Me.h_lbl_id_addr = New System.Windows.Forms.Label
        Me.h_lbl_id_cust = New System.Windows.Forms.Label
        Me.h_lbl_id = New System.Windows.Forms.Label
        Me.h_lbl_rate = New System.Windows.Forms.Label
        Me.lbl_account = New System.Windows.Forms.Label
        Me.lbl_addr_nb = New System.Windows.Forms.Label
        Me.pct_addr_right = New System.Windows.Forms.PictureBox
        Me.pct_addr_left = New System.Windows.Forms.PictureBox
        Me.lbl_faddr_nb = New System.Windows.Forms.Label
        Me.pct_faddr_right = New System.Windows.Forms.PictureBox
        Me.pct_faddr_left = New System.Windows.Forms.PictureBox
        Me.lbl_profil = New System.Windows.Forms.Label
        Me.lst_profil = New System.Windows.Forms.ComboBox
        Me.txt_term = New System.Windows.Forms.TextBox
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
        Me.lbl_free_txt = New System.Windows.Forms.Label
        Me.chk_faddr = New System.Windows.Forms.CheckBox
        Me.tbc_1.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        Me.pnl_b.SuspendLayout()
        Me.pnl_c.SuspendLayout()
        Me.tbp_01.SuspendLayout()
        Me.gbx_list.SuspendLayout()
        Me.lbl_main.SuspendLayout()
        Me.pnl_addr.SuspendLayout()
        Me.pnl_faddr.SuspendLayout()
        Me.gbx_language.SuspendLayout()
        Me.h_pnl.SuspendLayout()
        CType(Me.pct_addr_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_addr_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_faddr_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_faddr_left, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.pnl_a.Location = New System.Drawing.Point(0, 0)
        Me.pnl_a.Size = New System.Drawing.Size(1093, 80)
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
        Me.lbl_subtitle.Location = New System.Drawing.Point(546, 48)
        Me.lbl_subtitle.Size = New System.Drawing.Size(526, 21)
        '
        'lbl_title
        '
        Me.lbl_title.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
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
        Me.lbl_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_type.ForeColor = System.Drawing.Color.White
        Me.lbl_type.Location = New System.Drawing.Point(30, 7)
        Me.lbl_type.Size = New System.Drawing.Size(71, 20)
        '
        'pnl_c
        '
        Me.pnl_c.BackColor = System.Drawing.Color.White
        Me.pnl_c.Controls.Add(Me.bt_validate)
        Me.pnl_c.Controls.Add(Me.bt_cancel)
        Me.pnl_c.Controls.Add(Me.h_pnl)
        Me.pnl_c.Location = New System.Drawing.Point(904, 130)
        Me.pnl_c.MinimumSize = New System.Drawing.Size(96, 375)
        Me.pnl_c.Size = New System.Drawing.Size(189, 462)
        Me.pnl_c.Controls.SetChildIndex(Me.h_pnl, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_cancel, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_option, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_validate, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_print, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_view, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_close, 0)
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
        Me.bt_close.TabIndex = 8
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
        Me.tbp_01.Controls.Add(Me.gbx_list)
        Me.tbp_01.Location = New System.Drawing.Point(4, 29)
        Me.tbp_01.Size = New System.Drawing.Size(866, 454)
        '
        'txt_2
        '
        Me.txt_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txt_2.ForeColor = System.Drawing.Color.DarkBlue
        Me.txt_2.Location = New System.Drawing.Point(44, 79)
        Me.txt_2.Size = New System.Drawing.Size(350, 14)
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
        'txt_paid
        '
        Me.txt_paid.Location = New System.Drawing.Point(1158, 106)
        Me.txt_paid.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_paid.Name = "txt_paid"
        Me.txt_paid.Size = New System.Drawing.Size(51, 20)
        Me.txt_paid.TabIndex = 7
        Me.txt_paid.Text = "txt_paid"
        '
        'txt_object
        '
        Me.txt_object.AcceptsReturn = True
        Me.txt_object.Location = New System.Drawing.Point(1158, 65)
        Me.txt_object.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_object.Multiline = True
        Me.txt_object.Name = "txt_object"
        Me.txt_object.Size = New System.Drawing.Size(51, 20)
        Me.txt_object.TabIndex = 3
        Me.txt_object.Text = "txt_object"
        '
        'txt_refcust
        '
        Me.txt_refcust.Location = New System.Drawing.Point(1158, 49)
        Me.txt_refcust.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_refcust.Name = "txt_refcust"
        Me.txt_refcust.Size = New System.Drawing.Size(51, 20)
        Me.txt_refcust.TabIndex = 2
        Me.txt_refcust.Text = "txt_refcust"
        '
        'txt_project
        '
        Me.txt_project.Location = New System.Drawing.Point(1158, 29)
        Me.txt_project.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_project.Name = "txt_project"
        Me.txt_project.Size = New System.Drawing.Size(51, 20)
        Me.txt_project.TabIndex = 1
        Me.txt_project.Text = "txt_project"
        '
        'txt_date
        '
        Me.txt_date.Location = New System.Drawing.Point(1158, 14)
        Me.txt_date.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_date.Name = "txt_date"
        Me.txt_date.Size = New System.Drawing.Size(51, 20)
        Me.txt_date.TabIndex = 0
        Me.txt_date.Text = "txt_date"
        '
        'lbl_paid
        '
        Me.lbl_paid.Location = New System.Drawing.Point(1112, 106)
        Me.lbl_paid.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_paid.Name = "lbl_paid"
        Me.lbl_paid.Size = New System.Drawing.Size(46, 18)
        Me.lbl_paid.TabIndex = 42
        Me.lbl_paid.Text = "lbl_paid"
        '
        'lbl_term
        '
        Me.lbl_term.Location = New System.Drawing.Point(1111, 81)
        Me.lbl_term.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_term.Name = "lbl_term"
        Me.lbl_term.Size = New System.Drawing.Size(46, 18)
        Me.lbl_term.TabIndex = 41
        Me.lbl_term.Text = "lbl_term"
        '
        'lbl_object
        '
        Me.lbl_object.Location = New System.Drawing.Point(1111, 63)
        Me.lbl_object.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_object.Name = "lbl_object"
        Me.lbl_object.Size = New System.Drawing.Size(46, 18)
        Me.lbl_object.TabIndex = 40
        Me.lbl_object.Text = "lbl_object"
        '
        'lbl_refcust
        '
        Me.lbl_refcust.Location = New System.Drawing.Point(1106, 44)
        Me.lbl_refcust.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_refcust.Name = "lbl_refcust"
        Me.lbl_refcust.Size = New System.Drawing.Size(46, 18)
        Me.lbl_refcust.TabIndex = 39
        Me.lbl_refcust.Text = "lbl_refcust"
        '
        'lbl_project
        '
        Me.lbl_project.Location = New System.Drawing.Point(1106, 26)
        Me.lbl_project.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_project.Name = "lbl_project"
        Me.lbl_project.Size = New System.Drawing.Size(46, 18)
        Me.lbl_project.TabIndex = 38
        Me.lbl_project.Text = "lbl_project"
        '
        'lbl_date
        '
        Me.lbl_date.Location = New System.Drawing.Point(1106, 9)
        Me.lbl_date.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_date.Name = "lbl_date"
        Me.lbl_date.Size = New System.Drawing.Size(46, 18)
        Me.lbl_date.TabIndex = 37
        Me.lbl_date.Text = "lbl_date"
        '
        'lbx_order_nb
        '
        Me.lbx_order_nb.FormattingEnabled = True
        Me.lbx_order_nb.Location = New System.Drawing.Point(1276, 84)
        Me.lbx_order_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbx_order_nb.Name = "lbx_order_nb"
        ' One, not None: Mono's ListBox throws when its bound list moves with SelectionMode.None.
        Me.lbx_order_nb.SelectionMode = System.Windows.Forms.SelectionMode.One
        Me.lbx_order_nb.Size = New System.Drawing.Size(77, 17)
        Me.lbx_order_nb.TabIndex = 68
        '
        'lbl_totalttc
        '
        Me.lbl_totalttc.Location = New System.Drawing.Point(1219, 73)
        Me.lbl_totalttc.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_totalttc.Name = "lbl_totalttc"
        Me.lbl_totalttc.Size = New System.Drawing.Size(46, 18)
        Me.lbl_totalttc.TabIndex = 67
        Me.lbl_totalttc.Text = "lbl_totalttc"
        '
        'txt_totalttc
        '
        Me.txt_totalttc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_totalttc.Location = New System.Drawing.Point(1276, 72)
        Me.txt_totalttc.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_totalttc.Name = "txt_totalttc"
        Me.txt_totalttc.ReadOnly = True
        Me.txt_totalttc.Size = New System.Drawing.Size(51, 13)
        Me.txt_totalttc.TabIndex = 66
        Me.txt_totalttc.TabStop = False
        Me.txt_totalttc.Text = "txt_totalttc"
        Me.txt_totalttc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_deposit
        '
        Me.txt_deposit.Location = New System.Drawing.Point(1276, 54)
        Me.txt_deposit.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_deposit.Name = "txt_deposit"
        Me.txt_deposit.Size = New System.Drawing.Size(51, 20)
        Me.txt_deposit.TabIndex = 5
        Me.txt_deposit.Text = "txt_deposit"
        Me.txt_deposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_vat
        '
        Me.txt_vat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_vat.Location = New System.Drawing.Point(1276, 34)
        Me.txt_vat.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_vat.Name = "txt_vat"
        Me.txt_vat.ReadOnly = True
        Me.txt_vat.Size = New System.Drawing.Size(51, 13)
        Me.txt_vat.TabIndex = 64
        Me.txt_vat.TabStop = False
        Me.txt_vat.Text = "txt_vat"
        Me.txt_vat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_totalht
        '
        Me.txt_totalht.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_totalht.Location = New System.Drawing.Point(1276, 14)
        Me.txt_totalht.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_totalht.Name = "txt_totalht"
        Me.txt_totalht.ReadOnly = True
        Me.txt_totalht.Size = New System.Drawing.Size(51, 13)
        Me.txt_totalht.TabIndex = 63
        Me.txt_totalht.TabStop = False
        Me.txt_totalht.Text = "txt_totalht"
        Me.txt_totalht.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_order_nb
        '
        Me.lbl_order_nb.Location = New System.Drawing.Point(1219, 91)
        Me.lbl_order_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_order_nb.Name = "lbl_order_nb"
        Me.lbl_order_nb.Size = New System.Drawing.Size(46, 18)
        Me.lbl_order_nb.TabIndex = 62
        Me.lbl_order_nb.Text = "lbl_order_nb"
        '
        'lbl_deposit
        '
        Me.lbl_deposit.Location = New System.Drawing.Point(1219, 55)
        Me.lbl_deposit.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_deposit.Name = "lbl_deposit"
        Me.lbl_deposit.Size = New System.Drawing.Size(46, 18)
        Me.lbl_deposit.TabIndex = 61
        Me.lbl_deposit.Text = "lbl_deposit"
        '
        'lbl_vat
        '
        Me.lbl_vat.Location = New System.Drawing.Point(1219, 34)
        Me.lbl_vat.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_vat.Name = "lbl_vat"
        Me.lbl_vat.Size = New System.Drawing.Size(46, 18)
        Me.lbl_vat.TabIndex = 60
        Me.lbl_vat.Text = "lbl_vat"
        '
        'lbl_totalht
        '
        Me.lbl_totalht.Location = New System.Drawing.Point(1219, 14)
        Me.lbl_totalht.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_totalht.Name = "lbl_totalht"
        Me.lbl_totalht.Size = New System.Drawing.Size(46, 18)
        Me.lbl_totalht.TabIndex = 59
        Me.lbl_totalht.Text = "lbl_totalht"
        '
        'lbl_vat_data
        '
        Me.lbl_vat_data.Location = New System.Drawing.Point(1222, 108)
        Me.lbl_vat_data.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_vat_data.Name = "lbl_vat_data"
        Me.lbl_vat_data.Size = New System.Drawing.Size(46, 18)
        Me.lbl_vat_data.TabIndex = 74
        Me.lbl_vat_data.Text = "lbl_vat_data"
        '
        'lbl_emission
        '
        Me.lbl_emission.Location = New System.Drawing.Point(1136, 206)
        Me.lbl_emission.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_emission.Name = "lbl_emission"
        Me.lbl_emission.Size = New System.Drawing.Size(46, 18)
        Me.lbl_emission.TabIndex = 73
        Me.lbl_emission.Text = "lbl_emission"
        '
        'txt_totalttc_cur
        '
        Me.txt_totalttc_cur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_totalttc_cur.Location = New System.Drawing.Point(1115, 188)
        Me.txt_totalttc_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_totalttc_cur.Name = "txt_totalttc_cur"
        Me.txt_totalttc_cur.ReadOnly = True
        Me.txt_totalttc_cur.Size = New System.Drawing.Size(51, 13)
        Me.txt_totalttc_cur.TabIndex = 72
        Me.txt_totalttc_cur.TabStop = False
        Me.txt_totalttc_cur.Text = "txt_totalttc_cur"
        Me.txt_totalttc_cur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_deposit_cur
        '
        Me.txt_deposit_cur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_deposit_cur.Location = New System.Drawing.Point(1115, 170)
        Me.txt_deposit_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_deposit_cur.Name = "txt_deposit_cur"
        Me.txt_deposit_cur.ReadOnly = True
        Me.txt_deposit_cur.Size = New System.Drawing.Size(51, 13)
        Me.txt_deposit_cur.TabIndex = 71
        Me.txt_deposit_cur.TabStop = False
        Me.txt_deposit_cur.Text = "txt_deposit_cur"
        Me.txt_deposit_cur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_vat_cur
        '
        Me.txt_vat_cur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_vat_cur.Location = New System.Drawing.Point(1115, 150)
        Me.txt_vat_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_vat_cur.Name = "txt_vat_cur"
        Me.txt_vat_cur.ReadOnly = True
        Me.txt_vat_cur.Size = New System.Drawing.Size(51, 13)
        Me.txt_vat_cur.TabIndex = 70
        Me.txt_vat_cur.TabStop = False
        Me.txt_vat_cur.Text = "txt_vat_cur"
        Me.txt_vat_cur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_totalht_cur
        '
        Me.txt_totalht_cur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_totalht_cur.Location = New System.Drawing.Point(1115, 130)
        Me.txt_totalht_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_totalht_cur.Name = "txt_totalht_cur"
        Me.txt_totalht_cur.ReadOnly = True
        Me.txt_totalht_cur.Size = New System.Drawing.Size(51, 13)
        Me.txt_totalht_cur.TabIndex = 69
        Me.txt_totalht_cur.TabStop = False
        Me.txt_totalht_cur.Text = "txt_totalht_cur"
        Me.txt_totalht_cur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_id
        '
        Me.lbl_id.Location = New System.Drawing.Point(1109, 228)
        Me.lbl_id.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Size = New System.Drawing.Size(32, 13)
        Me.lbl_id.TabIndex = 79
        Me.lbl_id.Text = "lbl_id"
        Me.lbl_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_client
        '
        Me.txt_client.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_client.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_client.Location = New System.Drawing.Point(1148, 247)
        Me.txt_client.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_client.Name = "txt_client"
        Me.txt_client.ReadOnly = True
        Me.txt_client.Size = New System.Drawing.Size(40, 13)
        Me.txt_client.TabIndex = 78
        Me.txt_client.TabStop = False
        Me.txt_client.Text = "txt_client"
        '
        'pnl_addr
        '
        Me.pnl_addr.BackColor = System.Drawing.Color.Transparent
        Me.pnl_addr.Controls.Add(Me.txt_country)
        Me.pnl_addr.Controls.Add(Me.txt_city)
        Me.pnl_addr.Controls.Add(Me.txt_pcode)
        Me.pnl_addr.Controls.Add(Me.txt_addr_2)
        Me.pnl_addr.Controls.Add(Me.txt_addr_1)
        Me.pnl_addr.Location = New System.Drawing.Point(1198, 247)
        Me.pnl_addr.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_addr.Name = "pnl_addr"
        Me.pnl_addr.Size = New System.Drawing.Size(140, 42)
        Me.pnl_addr.TabIndex = 77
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
        'lbl_client
        '
        Me.lbl_client.Location = New System.Drawing.Point(1145, 225)
        Me.lbl_client.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_client.Name = "lbl_client"
        Me.lbl_client.Size = New System.Drawing.Size(52, 18)
        Me.lbl_client.TabIndex = 76
        Me.lbl_client.Text = "lbl_client"
        Me.lbl_client.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_addr
        '
        Me.lbl_addr.Location = New System.Drawing.Point(1203, 225)
        Me.lbl_addr.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_addr.Name = "lbl_addr"
        Me.lbl_addr.Size = New System.Drawing.Size(52, 18)
        Me.lbl_addr.TabIndex = 75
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
        Me.pnl_faddr.Location = New System.Drawing.Point(1145, 304)
        Me.pnl_faddr.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_faddr.Name = "pnl_faddr"
        Me.pnl_faddr.Size = New System.Drawing.Size(172, 42)
        Me.pnl_faddr.TabIndex = 81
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
        Me.lbl_faddr.Location = New System.Drawing.Point(1145, 282)
        Me.lbl_faddr.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_faddr.Name = "lbl_faddr"
        Me.lbl_faddr.Size = New System.Drawing.Size(52, 18)
        Me.lbl_faddr.TabIndex = 80
        Me.lbl_faddr.Text = "lbl_faddr"
        Me.lbl_faddr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_detail_total
        '
        Me.lbl_detail_total.Location = New System.Drawing.Point(1144, 400)
        Me.lbl_detail_total.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_detail_total.Name = "lbl_detail_total"
        Me.lbl_detail_total.Size = New System.Drawing.Size(134, 18)
        Me.lbl_detail_total.TabIndex = 86
        Me.lbl_detail_total.Text = "lbl_detail_total"
        Me.lbl_detail_total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_invoice_main
        '
        Me.lbl_invoice_main.Location = New System.Drawing.Point(1155, 351)
        Me.lbl_invoice_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_invoice_main.Name = "lbl_invoice_main"
        Me.lbl_invoice_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_invoice_main.TabIndex = 84
        Me.lbl_invoice_main.Text = "lbl_invoice_main"
        Me.lbl_invoice_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_note
        '
        Me.txt_note.Location = New System.Drawing.Point(1197, 421)
        Me.txt_note.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_note.Multiline = True
        Me.txt_note.Name = "txt_note"
        Me.txt_note.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_note.Size = New System.Drawing.Size(100, 20)
        Me.txt_note.TabIndex = 83
        Me.txt_note.TabStop = False
        Me.txt_note.Text = "txt_note"
        '
        'lbl_note
        '
        Me.lbl_note.Location = New System.Drawing.Point(1110, 421)
        Me.lbl_note.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_note.Name = "lbl_note"
        Me.lbl_note.Size = New System.Drawing.Size(52, 18)
        Me.lbl_note.TabIndex = 82
        Me.lbl_note.Text = "lbl_note"
        Me.lbl_note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lst_acount
        '
        Me.lst_acount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_acount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lst_acount.FormattingEnabled = True
        Me.lst_acount.Location = New System.Drawing.Point(1158, 503)
        Me.lst_acount.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_acount.MaxDropDownItems = 5
        Me.lst_acount.Name = "lst_acount"
        Me.lst_acount.Size = New System.Drawing.Size(121, 21)
        Me.lst_acount.TabIndex = 88
        Me.lst_acount.TabStop = False
        '
        'gbx_language
        '
        Me.gbx_language.Controls.Add(Me.rb_language_2)
        Me.gbx_language.Controls.Add(Me.rb_language_1)
        Me.gbx_language.Location = New System.Drawing.Point(1165, 447)
        Me.gbx_language.Margin = New System.Windows.Forms.Padding(0)
        Me.gbx_language.Name = "gbx_language"
        Me.gbx_language.Padding = New System.Windows.Forms.Padding(0)
        Me.gbx_language.Size = New System.Drawing.Size(120, 56)
        Me.gbx_language.TabIndex = 87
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
        'bt_validate
        '
        Me.bt_validate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_validate.Location = New System.Drawing.Point(73, 311)
        Me.bt_validate.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_validate.Name = "bt_validate"
        Me.bt_validate.Size = New System.Drawing.Size(47, 15)
        Me.bt_validate.TabIndex = 9
        Me.bt_validate.Text = "bt_validate"
        Me.bt_validate.UseVisualStyleBackColor = True
        '
        'bt_cancel
        '
        Me.bt_cancel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cancel.Location = New System.Drawing.Point(73, 279)
        Me.bt_cancel.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cancel.Name = "bt_cancel"
        Me.bt_cancel.Size = New System.Drawing.Size(47, 15)
        Me.bt_cancel.TabIndex = 8
        Me.bt_cancel.Text = "bt_cancel"
        Me.bt_cancel.UseVisualStyleBackColor = True
        '
        'lst_term
        '
        Me.lst_term.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_term.FormattingEnabled = True
        Me.lst_term.Location = New System.Drawing.Point(950, 91)
        Me.lst_term.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_term.Name = "lst_term"
        Me.lst_term.Size = New System.Drawing.Size(121, 21)
        Me.lst_term.TabIndex = 6
        '
        'lst_vat
        '
        Me.lst_vat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lst_vat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_vat.FormattingEnabled = True
        Me.lst_vat.Location = New System.Drawing.Point(1274, 105)
        Me.lst_vat.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_vat.Name = "lst_vat"
        Me.lst_vat.Size = New System.Drawing.Size(64, 21)
        Me.lst_vat.TabIndex = 4
        '
        'lbl_info
        '
        Me.lbl_info.Location = New System.Drawing.Point(1271, 153)
        Me.lbl_info.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_info.Name = "lbl_info"
        Me.lbl_info.Size = New System.Drawing.Size(46, 18)
        Me.lbl_info.TabIndex = 89
        Me.lbl_info.Text = "lbl_info"
        '
        'lbl_cur
        '
        Me.lbl_cur.Location = New System.Drawing.Point(1198, 206)
        Me.lbl_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cur.Name = "lbl_cur"
        Me.lbl_cur.Size = New System.Drawing.Size(40, 18)
        Me.lbl_cur.TabIndex = 90
        Me.lbl_cur.Text = "lbl_cur"
        '
        'bt_cur
        '
        Me.bt_cur.Location = New System.Drawing.Point(1274, 204)
        Me.bt_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cur.Name = "bt_cur"
        Me.bt_cur.Size = New System.Drawing.Size(60, 20)
        Me.bt_cur.TabIndex = 105
        Me.bt_cur.TabStop = False
        Me.bt_cur.Text = "bt_cur"
        Me.bt_cur.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_cur.UseVisualStyleBackColor = True
        '
        'h_pnl
        '
        Me.h_pnl.Controls.Add(Me.h_lbl_flt)
        Me.h_pnl.Controls.Add(Me.h_terms)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_terms)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_acc)
        Me.h_pnl.Controls.Add(Me.h_id_faddr)
        Me.h_pnl.Controls.Add(Me.h_id_addr)
        Me.h_pnl.Controls.Add(Me.h_lbl_vat)
        Me.h_pnl.Controls.Add(Me.h_lbl_cur)
        Me.h_pnl.Controls.Add(Me.h_lbl_year)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_prs)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_faddr)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_addr)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_cust)
        Me.h_pnl.Controls.Add(Me.h_lbl_id)
        Me.h_pnl.Controls.Add(Me.h_lbl_rate)
        Me.h_pnl.Location = New System.Drawing.Point(46, 27)
        Me.h_pnl.Name = "h_pnl"
        Me.h_pnl.Size = New System.Drawing.Size(140, 180)
        Me.h_pnl.TabIndex = 107
        '
        'h_lbl_flt
        '
        Me.h_lbl_flt.AutoSize = True
        Me.h_lbl_flt.Location = New System.Drawing.Point(84, 7)
        Me.h_lbl_flt.Name = "h_lbl_flt"
        Me.h_lbl_flt.Size = New System.Drawing.Size(43, 13)
        Me.h_lbl_flt.TabIndex = 17
        Me.h_lbl_flt.Text = "h_lbl_flt"
        '
        'h_terms
        '
        Me.h_terms.AutoSize = True
        Me.h_terms.Location = New System.Drawing.Point(11, 143)
        Me.h_terms.Name = "h_terms"
        Me.h_terms.Size = New System.Drawing.Size(44, 13)
        Me.h_terms.TabIndex = 16
        Me.h_terms.Text = "h_terms"
        '
        'h_lbl_id_terms
        '
        Me.h_lbl_id_terms.Location = New System.Drawing.Point(50, 138)
        Me.h_lbl_id_terms.Name = "h_lbl_id_terms"
        Me.h_lbl_id_terms.Size = New System.Drawing.Size(85, 13)
        Me.h_lbl_id_terms.TabIndex = 15
        Me.h_lbl_id_terms.Text = "h_lbl_id_terms"
        Me.h_lbl_id_terms.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'h_lbl_id_acc
        '
        Me.h_lbl_id_acc.AutoSize = True
        Me.h_lbl_id_acc.Location = New System.Drawing.Point(68, 122)
        Me.h_lbl_id_acc.Name = "h_lbl_id_acc"
        Me.h_lbl_id_acc.Size = New System.Drawing.Size(67, 13)
        Me.h_lbl_id_acc.TabIndex = 14
        Me.h_lbl_id_acc.Text = "h_lbl_id_acc"
        Me.h_lbl_id_acc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'h_id_faddr
        '
        Me.h_id_faddr.AutoSize = True
        Me.h_id_faddr.Location = New System.Drawing.Point(83, 50)
        Me.h_id_faddr.Name = "h_id_faddr"
        Me.h_id_faddr.Size = New System.Drawing.Size(57, 13)
        Me.h_id_faddr.TabIndex = 13
        Me.h_id_faddr.Text = "h_id_faddr"
        '
        'h_id_addr
        '
        Me.h_id_addr.AutoSize = True
        Me.h_id_addr.Location = New System.Drawing.Point(83, 34)
        Me.h_id_addr.Name = "h_id_addr"
        Me.h_id_addr.Size = New System.Drawing.Size(54, 13)
        Me.h_id_addr.TabIndex = 12
        Me.h_id_addr.Text = "h_id_addr"
        '
        'h_lbl_vat
        '
        Me.h_lbl_vat.AutoSize = True
        Me.h_lbl_vat.Location = New System.Drawing.Point(14, 77)
        Me.h_lbl_vat.Name = "h_lbl_vat"
        Me.h_lbl_vat.Size = New System.Drawing.Size(50, 13)
        Me.h_lbl_vat.TabIndex = 11
        Me.h_lbl_vat.Text = "h_lbl_vat"
        '
        'h_lbl_cur
        '
        Me.h_lbl_cur.AutoSize = True
        Me.h_lbl_cur.Location = New System.Drawing.Point(14, 90)
        Me.h_lbl_cur.Name = "h_lbl_cur"
        Me.h_lbl_cur.Size = New System.Drawing.Size(50, 13)
        Me.h_lbl_cur.TabIndex = 7
        Me.h_lbl_cur.Text = "h_lbl_cur"
        '
        'h_lbl_year
        '
        Me.h_lbl_year.AutoSize = True
        Me.h_lbl_year.Location = New System.Drawing.Point(13, 62)
        Me.h_lbl_year.Name = "h_lbl_year"
        Me.h_lbl_year.Size = New System.Drawing.Size(55, 13)
        Me.h_lbl_year.TabIndex = 6
        Me.h_lbl_year.Text = "h_lbl_year"
        '
        'h_lbl_id_prs
        '
        Me.h_lbl_id_prs.AutoSize = True
        Me.h_lbl_id_prs.Location = New System.Drawing.Point(73, 108)
        Me.h_lbl_id_prs.Name = "h_lbl_id_prs"
        Me.h_lbl_id_prs.Size = New System.Drawing.Size(63, 13)
        Me.h_lbl_id_prs.TabIndex = 5
        Me.h_lbl_id_prs.Text = "h_lbl_id_prs"
        Me.h_lbl_id_prs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'h_lbl_id_faddr
        '
        Me.h_lbl_id_faddr.AutoSize = True
        Me.h_lbl_id_faddr.Location = New System.Drawing.Point(11, 48)
        Me.h_lbl_id_faddr.Name = "h_lbl_id_faddr"
        Me.h_lbl_id_faddr.Size = New System.Drawing.Size(73, 13)
        Me.h_lbl_id_faddr.TabIndex = 4
        Me.h_lbl_id_faddr.Text = "h_lbl_id_faddr"
        '
        'h_lbl_id_addr
        '
        Me.h_lbl_id_addr.AutoSize = True
        Me.h_lbl_id_addr.Location = New System.Drawing.Point(11, 33)
        Me.h_lbl_id_addr.Name = "h_lbl_id_addr"
        Me.h_lbl_id_addr.Size = New System.Drawing.Size(70, 13)
        Me.h_lbl_id_addr.TabIndex = 3
        Me.h_lbl_id_addr.Text = "h_lbl_id_addr"
        '
        'h_lbl_id_cust
        '
        Me.h_lbl_id_cust.AutoSize = True
        Me.h_lbl_id_cust.Location = New System.Drawing.Point(9, 20)
        Me.h_lbl_id_cust.Name = "h_lbl_id_cust"
        Me.h_lbl_id_cust.Size = New System.Drawing.Size(69, 13)
        Me.h_lbl_id_cust.TabIndex = 2
        Me.h_lbl_id_cust.Text = "h_lbl_id_cust"
        '
        'h_lbl_id
        '
        Me.h_lbl_id.AutoSize = True
        Me.h_lbl_id.Location = New System.Drawing.Point(9, 7)
        Me.h_lbl_id.Name = "h_lbl_id"
        Me.h_lbl_id.Size = New System.Drawing.Size(43, 13)
        Me.h_lbl_id.TabIndex = 1
        Me.h_lbl_id.Text = "h_lbl_id"
        '
        'h_lbl_rate
        '
        Me.h_lbl_rate.AutoSize = True
        Me.h_lbl_rate.ForeColor = System.Drawing.Color.Black
        Me.h_lbl_rate.Location = New System.Drawing.Point(15, 104)
        Me.h_lbl_rate.Name = "h_lbl_rate"
        Me.h_lbl_rate.Size = New System.Drawing.Size(53, 13)
        Me.h_lbl_rate.TabIndex = 0
        Me.h_lbl_rate.Text = "h_lbl_rate"
        '
        'lbl_account
        '
        Me.lbl_account.Location = New System.Drawing.Point(1106, 503)
        Me.lbl_account.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_account.Name = "lbl_account"
        Me.lbl_account.Size = New System.Drawing.Size(46, 18)
        Me.lbl_account.TabIndex = 108
        Me.lbl_account.Text = "lbl_account"
        Me.lbl_account.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_addr_nb
        '
        Me.lbl_addr_nb.Location = New System.Drawing.Point(1101, 279)
        Me.lbl_addr_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_addr_nb.Name = "lbl_addr_nb"
        Me.lbl_addr_nb.Size = New System.Drawing.Size(40, 10)
        Me.lbl_addr_nb.TabIndex = 111
        Me.lbl_addr_nb.Text = "lbl_addr_nb"
        Me.lbl_addr_nb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pct_addr_right
        '
        Me.pct_addr_right.Image = CType(resources.GetObject("pct_addr_right.Image"), System.Drawing.Image)
        Me.pct_addr_right.Location = New System.Drawing.Point(1127, 259)
        Me.pct_addr_right.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_addr_right.Name = "pct_addr_right"
        Me.pct_addr_right.Size = New System.Drawing.Size(10, 10)
        Me.pct_addr_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_addr_right.TabIndex = 110
        Me.pct_addr_right.TabStop = False
        '
        'pct_addr_left
        '
        Me.pct_addr_left.Image = CType(resources.GetObject("pct_addr_left.Image"), System.Drawing.Image)
        Me.pct_addr_left.Location = New System.Drawing.Point(1104, 259)
        Me.pct_addr_left.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_addr_left.Name = "pct_addr_left"
        Me.pct_addr_left.Size = New System.Drawing.Size(10, 10)
        Me.pct_addr_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_addr_left.TabIndex = 109
        Me.pct_addr_left.TabStop = False
        '
        'lbl_faddr_nb
        '
        Me.lbl_faddr_nb.Location = New System.Drawing.Point(1097, 327)
        Me.lbl_faddr_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_faddr_nb.Name = "lbl_faddr_nb"
        Me.lbl_faddr_nb.Size = New System.Drawing.Size(40, 10)
        Me.lbl_faddr_nb.TabIndex = 114
        Me.lbl_faddr_nb.Text = "lbl_faddr_nb"
        Me.lbl_faddr_nb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pct_faddr_right
        '
        Me.pct_faddr_right.Image = CType(resources.GetObject("pct_faddr_right.Image"), System.Drawing.Image)
        Me.pct_faddr_right.Location = New System.Drawing.Point(1126, 307)
        Me.pct_faddr_right.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_faddr_right.Name = "pct_faddr_right"
        Me.pct_faddr_right.Size = New System.Drawing.Size(10, 10)
        Me.pct_faddr_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_faddr_right.TabIndex = 113
        Me.pct_faddr_right.TabStop = False
        '
        'pct_faddr_left
        '
        Me.pct_faddr_left.Image = CType(resources.GetObject("pct_faddr_left.Image"), System.Drawing.Image)
        Me.pct_faddr_left.Location = New System.Drawing.Point(1103, 307)
        Me.pct_faddr_left.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_faddr_left.Name = "pct_faddr_left"
        Me.pct_faddr_left.Size = New System.Drawing.Size(10, 10)
        Me.pct_faddr_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_faddr_left.TabIndex = 112
        Me.pct_faddr_left.TabStop = False
        '
        'lbl_profil
        '
        Me.lbl_profil.Location = New System.Drawing.Point(1145, 534)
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
        Me.lst_profil.FormattingEnabled = True
        Me.lst_profil.Location = New System.Drawing.Point(1148, 552)
        Me.lst_profil.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_profil.MaxDropDownItems = 5
        Me.lst_profil.Name = "lst_profil"
        Me.lst_profil.Size = New System.Drawing.Size(121, 21)
        Me.lst_profil.TabIndex = 117
        Me.lst_profil.TabStop = False
        '
        'txt_term
        '
        Me.txt_term.Location = New System.Drawing.Point(1158, 85)
        Me.txt_term.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_term.Name = "txt_term"
        Me.txt_term.Size = New System.Drawing.Size(51, 20)
        Me.txt_term.TabIndex = 119
        Me.txt_term.Text = "txt_term"
        '
        'dgv_detail
        '
        Me.dgv_detail.AllowUserToAddRows = False
        Me.dgv_detail.AllowUserToResizeColumns = False
        Me.dgv_detail.AllowUserToResizeRows = False
        Me.dgv_detail.BorderStyle = System.Windows.Forms.BorderStyle.None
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
        Me.dgv_detail.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_detail.EnableHeadersVisualStyles = False
        Me.dgv_detail.Location = New System.Drawing.Point(1151, 369)
        Me.dgv_detail.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_detail.Name = "dgv_detail"
        Me.dgv_detail.ReadOnly = True
        Me.dgv_detail.RowHeadersVisible = False
        Me.dgv_detail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_detail.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_detail.Size = New System.Drawing.Size(134, 24)
        Me.dgv_detail.TabIndex = 120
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
        'lbl_free_txt
        '
        Me.lbl_free_txt.Location = New System.Drawing.Point(881, 91)
        Me.lbl_free_txt.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_free_txt.Name = "lbl_free_txt"
        Me.lbl_free_txt.Size = New System.Drawing.Size(52, 18)
        Me.lbl_free_txt.TabIndex = 121
        Me.lbl_free_txt.Text = "lbl_free_txt"
        Me.lbl_free_txt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chk_faddr
        '
        Me.chk_faddr.AutoSize = True
        Me.chk_faddr.Location = New System.Drawing.Point(1100, 351)
        Me.chk_faddr.Margin = New System.Windows.Forms.Padding(0)
        Me.chk_faddr.Name = "chk_faddr"
        Me.chk_faddr.Size = New System.Drawing.Size(15, 14)
        Me.chk_faddr.TabIndex = 122
        Me.chk_faddr.UseVisualStyleBackColor = True
        '
        'frm_invoices_mdf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(1357, 663)
        Me.Controls.Add(Me.chk_faddr)
        Me.Controls.Add(Me.lbl_free_txt)
        Me.Controls.Add(Me.dgv_detail)
        Me.Controls.Add(Me.txt_term)
        Me.Controls.Add(Me.lbl_profil)
        Me.Controls.Add(Me.lst_profil)
        Me.Controls.Add(Me.lbl_faddr_nb)
        Me.Controls.Add(Me.pct_faddr_right)
        Me.Controls.Add(Me.pct_faddr_left)
        Me.Controls.Add(Me.lbl_addr_nb)
        Me.Controls.Add(Me.pct_addr_right)
        Me.Controls.Add(Me.pct_addr_left)
        Me.Controls.Add(Me.lbl_account)
        Me.Controls.Add(Me.bt_cur)
        Me.Controls.Add(Me.lbl_cur)
        Me.Controls.Add(Me.lbl_info)
        Me.Controls.Add(Me.lst_vat)
        Me.Controls.Add(Me.lst_term)
        Me.Controls.Add(Me.lst_acount)
        Me.Controls.Add(Me.gbx_language)
        Me.Controls.Add(Me.lbl_detail_total)
        Me.Controls.Add(Me.lbl_invoice_main)
        Me.Controls.Add(Me.txt_note)
        Me.Controls.Add(Me.lbl_note)
        Me.Controls.Add(Me.pnl_faddr)
        Me.Controls.Add(Me.lbl_faddr)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.txt_client)
        Me.Controls.Add(Me.pnl_addr)
        Me.Controls.Add(Me.lbl_client)
        Me.Controls.Add(Me.lbl_addr)
        Me.Controls.Add(Me.lbl_vat_data)
        Me.Controls.Add(Me.lbl_emission)
        Me.Controls.Add(Me.txt_totalttc_cur)
        Me.Controls.Add(Me.txt_deposit_cur)
        Me.Controls.Add(Me.txt_vat_cur)
        Me.Controls.Add(Me.txt_totalht_cur)
        Me.Controls.Add(Me.lbx_order_nb)
        Me.Controls.Add(Me.lbl_totalttc)
        Me.Controls.Add(Me.txt_totalttc)
        Me.Controls.Add(Me.txt_deposit)
        Me.Controls.Add(Me.txt_vat)
        Me.Controls.Add(Me.txt_totalht)
        Me.Controls.Add(Me.lbl_order_nb)
        Me.Controls.Add(Me.lbl_deposit)
        Me.Controls.Add(Me.lbl_vat)
        Me.Controls.Add(Me.lbl_totalht)
        Me.Controls.Add(Me.txt_paid)
        Me.Controls.Add(Me.txt_object)
        Me.Controls.Add(Me.txt_refcust)
        Me.Controls.Add(Me.txt_project)
        Me.Controls.Add(Me.txt_date)
        Me.Controls.Add(Me.lbl_paid)
        Me.Controls.Add(Me.lbl_term)
        Me.Controls.Add(Me.lbl_object)
        Me.Controls.Add(Me.lbl_refcust)
        Me.Controls.Add(Me.lbl_project)
        Me.Controls.Add(Me.lbl_date)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1093, 692)
        Me.Name = "frm_invoices_mdf"
        Me.Opacity = 0
        Me.Text = "Bralenix"
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.tbc_1, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.lbl_date, 0)
        Me.Controls.SetChildIndex(Me.lbl_project, 0)
        Me.Controls.SetChildIndex(Me.lbl_refcust, 0)
        Me.Controls.SetChildIndex(Me.lbl_object, 0)
        Me.Controls.SetChildIndex(Me.lbl_term, 0)
        Me.Controls.SetChildIndex(Me.lbl_paid, 0)
        Me.Controls.SetChildIndex(Me.txt_date, 0)
        Me.Controls.SetChildIndex(Me.txt_project, 0)
        Me.Controls.SetChildIndex(Me.txt_refcust, 0)
        Me.Controls.SetChildIndex(Me.txt_object, 0)
        Me.Controls.SetChildIndex(Me.txt_paid, 0)
        Me.Controls.SetChildIndex(Me.lbl_totalht, 0)
        Me.Controls.SetChildIndex(Me.lbl_vat, 0)
        Me.Controls.SetChildIndex(Me.lbl_deposit, 0)
        Me.Controls.SetChildIndex(Me.lbl_order_nb, 0)
        Me.Controls.SetChildIndex(Me.txt_totalht, 0)
        Me.Controls.SetChildIndex(Me.txt_vat, 0)
        Me.Controls.SetChildIndex(Me.txt_deposit, 0)
        Me.Controls.SetChildIndex(Me.txt_totalttc, 0)
        Me.Controls.SetChildIndex(Me.lbl_totalttc, 0)
        Me.Controls.SetChildIndex(Me.lbx_order_nb, 0)
        Me.Controls.SetChildIndex(Me.txt_totalht_cur, 0)
        Me.Controls.SetChildIndex(Me.txt_vat_cur, 0)
        Me.Controls.SetChildIndex(Me.txt_deposit_cur, 0)
        Me.Controls.SetChildIndex(Me.txt_totalttc_cur, 0)
        Me.Controls.SetChildIndex(Me.lbl_emission, 0)
        Me.Controls.SetChildIndex(Me.lbl_vat_data, 0)
        Me.Controls.SetChildIndex(Me.lbl_addr, 0)
        Me.Controls.SetChildIndex(Me.lbl_client, 0)
        Me.Controls.SetChildIndex(Me.pnl_addr, 0)
        Me.Controls.SetChildIndex(Me.txt_client, 0)
        Me.Controls.SetChildIndex(Me.lbl_id, 0)
        Me.Controls.SetChildIndex(Me.lbl_faddr, 0)
        Me.Controls.SetChildIndex(Me.pnl_faddr, 0)
        Me.Controls.SetChildIndex(Me.lbl_note, 0)
        Me.Controls.SetChildIndex(Me.txt_note, 0)
        Me.Controls.SetChildIndex(Me.lbl_invoice_main, 0)
        Me.Controls.SetChildIndex(Me.lbl_detail_total, 0)
        Me.Controls.SetChildIndex(Me.gbx_language, 0)
        Me.Controls.SetChildIndex(Me.lst_acount, 0)
        Me.Controls.SetChildIndex(Me.lst_term, 0)
        Me.Controls.SetChildIndex(Me.lst_vat, 0)
        Me.Controls.SetChildIndex(Me.lbl_info, 0)
        Me.Controls.SetChildIndex(Me.lbl_cur, 0)
        Me.Controls.SetChildIndex(Me.bt_cur, 0)
        Me.Controls.SetChildIndex(Me.lbl_account, 0)
        Me.Controls.SetChildIndex(Me.pct_addr_left, 0)
        Me.Controls.SetChildIndex(Me.pct_addr_right, 0)
        Me.Controls.SetChildIndex(Me.lbl_addr_nb, 0)
        Me.Controls.SetChildIndex(Me.pct_faddr_left, 0)
        Me.Controls.SetChildIndex(Me.pct_faddr_right, 0)
        Me.Controls.SetChildIndex(Me.lbl_faddr_nb, 0)
        Me.Controls.SetChildIndex(Me.lst_profil, 0)
        Me.Controls.SetChildIndex(Me.lbl_profil, 0)
        Me.Controls.SetChildIndex(Me.txt_term, 0)
        Me.Controls.SetChildIndex(Me.dgv_detail, 0)
        Me.Controls.SetChildIndex(Me.lbl_free_txt, 0)
        Me.Controls.SetChildIndex(Me.chk_faddr, 0)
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
        Me.gbx_language.ResumeLayout(False)
        Me.gbx_language.PerformLayout()
        Me.h_pnl.ResumeLayout(False)
        Me.h_pnl.PerformLayout()
        CType(Me.pct_addr_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_addr_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_faddr_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_faddr_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_detail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_paid As System.Windows.Forms.Label
    Friend WithEvents lbl_term As System.Windows.Forms.Label
    Friend WithEvents lbl_object As System.Windows.Forms.Label
    Friend WithEvents lbl_refcust As System.Windows.Forms.Label
    Friend WithEvents lbl_project As System.Windows.Forms.Label
    Friend WithEvents lbl_date As System.Windows.Forms.Label
    Friend WithEvents lbx_order_nb As System.Windows.Forms.ListBox
    Friend WithEvents lbl_totalttc As System.Windows.Forms.Label
    Friend WithEvents txt_totalttc As System.Windows.Forms.TextBox
    Friend WithEvents txt_deposit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vat As System.Windows.Forms.TextBox
    Friend WithEvents txt_totalht As System.Windows.Forms.TextBox
    Friend WithEvents lbl_order_nb As System.Windows.Forms.Label
    Friend WithEvents lbl_deposit As System.Windows.Forms.Label
    Friend WithEvents lbl_vat As System.Windows.Forms.Label
    Friend WithEvents lbl_totalht As System.Windows.Forms.Label
    Friend WithEvents lbl_vat_data As System.Windows.Forms.Label
    Friend WithEvents lbl_emission As System.Windows.Forms.Label
    Friend WithEvents txt_totalttc_cur As System.Windows.Forms.TextBox
    Friend WithEvents txt_deposit_cur As System.Windows.Forms.TextBox
    Friend WithEvents txt_vat_cur As System.Windows.Forms.TextBox
    Friend WithEvents txt_totalht_cur As System.Windows.Forms.TextBox
    Friend WithEvents lbl_id As System.Windows.Forms.Label
    Friend WithEvents txt_client As System.Windows.Forms.TextBox
    Friend WithEvents pnl_addr As System.Windows.Forms.Panel
    Friend WithEvents txt_country As System.Windows.Forms.TextBox
    Friend WithEvents txt_city As System.Windows.Forms.TextBox
    Friend WithEvents txt_pcode As System.Windows.Forms.TextBox
    Friend WithEvents txt_addr_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_addr_1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_client As System.Windows.Forms.Label
    Friend WithEvents lbl_addr As System.Windows.Forms.Label
    Friend WithEvents pnl_faddr As System.Windows.Forms.Panel
    Friend WithEvents txt_fpcode As System.Windows.Forms.TextBox
    Friend WithEvents txt_fcountry As System.Windows.Forms.TextBox
    Friend WithEvents txt_faddr_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_fcity As System.Windows.Forms.TextBox
    Friend WithEvents txt_faddr_1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_faddr As System.Windows.Forms.Label
    Friend WithEvents lbl_detail_total As System.Windows.Forms.Label
    Friend WithEvents lbl_invoice_main As System.Windows.Forms.Label
    Friend WithEvents lbl_note As System.Windows.Forms.Label
    Friend WithEvents lst_acount As System.Windows.Forms.ComboBox
    Friend WithEvents gbx_language As System.Windows.Forms.GroupBox
    Friend WithEvents rb_language_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_language_1 As System.Windows.Forms.RadioButton
    Friend WithEvents bt_validate As System.Windows.Forms.Button
    Friend WithEvents bt_cancel As System.Windows.Forms.Button
    Public WithEvents lst_term As System.Windows.Forms.ComboBox
    Public WithEvents lst_vat As System.Windows.Forms.ComboBox
    Public WithEvents txt_paid As System.Windows.Forms.TextBox
    Public WithEvents txt_object As System.Windows.Forms.TextBox
    Public WithEvents txt_refcust As System.Windows.Forms.TextBox
    Public WithEvents txt_project As System.Windows.Forms.TextBox
    Public WithEvents txt_date As System.Windows.Forms.TextBox
    Public WithEvents txt_note As System.Windows.Forms.TextBox
    Friend WithEvents lbl_info As System.Windows.Forms.Label
    Friend WithEvents lbl_cur As System.Windows.Forms.Label
    Public WithEvents bt_cur As System.Windows.Forms.Button
    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_lbl_rate As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Friend WithEvents lbl_account As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_cust As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_addr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_faddr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_prs As System.Windows.Forms.Label
    Friend WithEvents h_lbl_year As System.Windows.Forms.Label
    Friend WithEvents h_lbl_cur As System.Windows.Forms.Label
    Friend WithEvents h_lbl_vat As System.Windows.Forms.Label
    Public WithEvents lbl_addr_nb As System.Windows.Forms.Label
    Public WithEvents pct_addr_right As System.Windows.Forms.PictureBox
    Public WithEvents pct_addr_left As System.Windows.Forms.PictureBox
    Public WithEvents lbl_faddr_nb As System.Windows.Forms.Label
    Public WithEvents pct_faddr_right As System.Windows.Forms.PictureBox
    Public WithEvents pct_faddr_left As System.Windows.Forms.PictureBox
    Friend WithEvents h_id_faddr As System.Windows.Forms.Label
    Friend WithEvents h_id_addr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_acc As System.Windows.Forms.Label
    Friend WithEvents lbl_profil As System.Windows.Forms.Label
    Friend WithEvents lst_profil As System.Windows.Forms.ComboBox
    Public WithEvents txt_term As System.Windows.Forms.TextBox
    Public WithEvents dgv_detail As System.Windows.Forms.DataGridView
    Friend WithEvents h_lbl_id_terms As System.Windows.Forms.Label
    Friend WithEvents lbl_free_txt As System.Windows.Forms.Label
    Friend WithEvents h_terms As System.Windows.Forms.Label
    Friend WithEvents chk_faddr As System.Windows.Forms.CheckBox
    Friend WithEvents h_lbl_flt As System.Windows.Forms.Label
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

End Class
