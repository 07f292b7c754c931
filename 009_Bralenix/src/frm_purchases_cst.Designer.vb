<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_purchases_cst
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_purchases_cst))
        Me.txt_paid = New System.Windows.Forms.TextBox
        Me.lbl_paid = New System.Windows.Forms.Label
        Me.txt_done_date = New System.Windows.Forms.TextBox
        Me.txt_due_date = New System.Windows.Forms.TextBox
        Me.lbl_done_date = New System.Windows.Forms.Label
        Me.lbl_due_date = New System.Windows.Forms.Label
        Me.txt_object = New System.Windows.Forms.TextBox
        Me.txt_date = New System.Windows.Forms.TextBox
        Me.lbl_object = New System.Windows.Forms.Label
        Me.lbl_date = New System.Windows.Forms.Label
        Me.lbl_emission = New System.Windows.Forms.Label
        Me.txt_totalht_cur = New System.Windows.Forms.TextBox
        Me.txt_totalht = New System.Windows.Forms.TextBox
        Me.lbl_totalht = New System.Windows.Forms.Label
        Me.lbx_mail = New System.Windows.Forms.ListBox
        Me.lbl_mail_main = New System.Windows.Forms.Label
        Me.txt_supplier = New System.Windows.Forms.TextBox
        Me.lbl_supplier_main = New System.Windows.Forms.Label
        Me.lbl_id = New System.Windows.Forms.Label
        Me.txt_instructions = New System.Windows.Forms.TextBox
        Me.lbl_instructions_main = New System.Windows.Forms.Label
        Me.dgv_detail = New System.Windows.Forms.DataGridView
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
        Me.lbl_detail_main = New System.Windows.Forms.Label
        Me.txt_note = New System.Windows.Forms.TextBox
        Me.lbl_note_main = New System.Windows.Forms.Label
        Me.gbx_language = New System.Windows.Forms.GroupBox
        Me.rb_language_2 = New System.Windows.Forms.RadioButton
        Me.rb_language_1 = New System.Windows.Forms.RadioButton
        Me.lbl_detail_total = New System.Windows.Forms.Label
        Me.lbl_cur_issued = New System.Windows.Forms.Label
        Me.h_pnl = New System.Windows.Forms.Panel
        Me.h_lbl_year = New System.Windows.Forms.Label
        Me.h_lbl_id_prs = New System.Windows.Forms.Label
        Me.h_lbl_id_supp = New System.Windows.Forms.Label
        Me.h_lbl_id_ord = New System.Windows.Forms.Label
        Me.h_lbl_id = New System.Windows.Forms.Label
        Me.rpv = New Microsoft.Reporting.WinForms.ReportViewer
        Me.lbl_lng_print = New System.Windows.Forms.Label
        Me.lst_lng_print = New System.Windows.Forms.ComboBox
        Me.lbl_profil = New System.Windows.Forms.Label
        Me.txt_profil = New System.Windows.Forms.TextBox
        Me.tbc_1.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        Me.pnl_b.SuspendLayout()
        Me.pnl_c.SuspendLayout()
        Me.tbp_01.SuspendLayout()
        Me.gbx_list.SuspendLayout()
        Me.lbl_main.SuspendLayout()
        CType(Me.dgv_detail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_language.SuspendLayout()
        Me.h_pnl.SuspendLayout()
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
        Me.pnl_a.Location = New System.Drawing.Point(0, 0)
        Me.pnl_a.Size = New System.Drawing.Size(1093, 80)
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
        'txt_paid
        '
        Me.txt_paid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_paid.Location = New System.Drawing.Point(1155, 92)
        Me.txt_paid.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_paid.Name = "txt_paid"
        Me.txt_paid.ReadOnly = True
        Me.txt_paid.Size = New System.Drawing.Size(51, 13)
        Me.txt_paid.TabIndex = 64
        Me.txt_paid.TabStop = False
        Me.txt_paid.Text = "txt_paid"
        '
        'lbl_paid
        '
        Me.lbl_paid.Location = New System.Drawing.Point(1109, 92)
        Me.lbl_paid.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_paid.Name = "lbl_paid"
        Me.lbl_paid.Size = New System.Drawing.Size(46, 18)
        Me.lbl_paid.TabIndex = 63
        Me.lbl_paid.Text = "lbl_paid"
        '
        'txt_done_date
        '
        Me.txt_done_date.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_done_date.Location = New System.Drawing.Point(1155, 74)
        Me.txt_done_date.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_done_date.Name = "txt_done_date"
        Me.txt_done_date.ReadOnly = True
        Me.txt_done_date.Size = New System.Drawing.Size(51, 13)
        Me.txt_done_date.TabIndex = 62
        Me.txt_done_date.TabStop = False
        Me.txt_done_date.Text = "txt_done_date"
        '
        'txt_due_date
        '
        Me.txt_due_date.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_due_date.Location = New System.Drawing.Point(1155, 59)
        Me.txt_due_date.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_due_date.Name = "txt_due_date"
        Me.txt_due_date.ReadOnly = True
        Me.txt_due_date.Size = New System.Drawing.Size(51, 13)
        Me.txt_due_date.TabIndex = 61
        Me.txt_due_date.TabStop = False
        Me.txt_due_date.Text = "txt_due_date"
        '
        'lbl_done_date
        '
        Me.lbl_done_date.Location = New System.Drawing.Point(1109, 74)
        Me.lbl_done_date.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_done_date.Name = "lbl_done_date"
        Me.lbl_done_date.Size = New System.Drawing.Size(46, 18)
        Me.lbl_done_date.TabIndex = 60
        Me.lbl_done_date.Text = "lbl_done_date"
        '
        'lbl_due_date
        '
        Me.lbl_due_date.Location = New System.Drawing.Point(1108, 56)
        Me.lbl_due_date.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_due_date.Name = "lbl_due_date"
        Me.lbl_due_date.Size = New System.Drawing.Size(46, 18)
        Me.lbl_due_date.TabIndex = 59
        Me.lbl_due_date.Text = "lbl_due_date"
        '
        'txt_object
        '
        Me.txt_object.AcceptsReturn = True
        Me.txt_object.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_object.Location = New System.Drawing.Point(1160, 34)
        Me.txt_object.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_object.Multiline = True
        Me.txt_object.Name = "txt_object"
        Me.txt_object.ReadOnly = True
        Me.txt_object.Size = New System.Drawing.Size(51, 20)
        Me.txt_object.TabIndex = 58
        Me.txt_object.TabStop = False
        Me.txt_object.Text = "txt_object"
        '
        'txt_date
        '
        Me.txt_date.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_date.Location = New System.Drawing.Point(1160, 14)
        Me.txt_date.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_date.Name = "txt_date"
        Me.txt_date.ReadOnly = True
        Me.txt_date.Size = New System.Drawing.Size(51, 13)
        Me.txt_date.TabIndex = 57
        Me.txt_date.TabStop = False
        Me.txt_date.Text = "txt_date"
        '
        'lbl_object
        '
        Me.lbl_object.Location = New System.Drawing.Point(1113, 32)
        Me.lbl_object.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_object.Name = "lbl_object"
        Me.lbl_object.Size = New System.Drawing.Size(46, 18)
        Me.lbl_object.TabIndex = 56
        Me.lbl_object.Text = "lbl_object"
        '
        'lbl_date
        '
        Me.lbl_date.Location = New System.Drawing.Point(1108, 9)
        Me.lbl_date.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_date.Name = "lbl_date"
        Me.lbl_date.Size = New System.Drawing.Size(46, 18)
        Me.lbl_date.TabIndex = 55
        Me.lbl_date.Text = "lbl_date"
        '
        'lbl_emission
        '
        Me.lbl_emission.Location = New System.Drawing.Point(1208, 36)
        Me.lbl_emission.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_emission.Name = "lbl_emission"
        Me.lbl_emission.Size = New System.Drawing.Size(46, 18)
        Me.lbl_emission.TabIndex = 68
        Me.lbl_emission.Text = "lbl_emission"
        '
        'txt_totalht_cur
        '
        Me.txt_totalht_cur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_totalht_cur.Location = New System.Drawing.Point(1286, 37)
        Me.txt_totalht_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_totalht_cur.Name = "txt_totalht_cur"
        Me.txt_totalht_cur.ReadOnly = True
        Me.txt_totalht_cur.Size = New System.Drawing.Size(51, 13)
        Me.txt_totalht_cur.TabIndex = 67
        Me.txt_totalht_cur.TabStop = False
        Me.txt_totalht_cur.Text = "txt_totalht_cur"
        Me.txt_totalht_cur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_totalht
        '
        Me.txt_totalht.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_totalht.Location = New System.Drawing.Point(1277, 14)
        Me.txt_totalht.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_totalht.Name = "txt_totalht"
        Me.txt_totalht.ReadOnly = True
        Me.txt_totalht.Size = New System.Drawing.Size(51, 13)
        Me.txt_totalht.TabIndex = 66
        Me.txt_totalht.TabStop = False
        Me.txt_totalht.Text = "txt_totalht"
        Me.txt_totalht.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_totalht
        '
        Me.lbl_totalht.Location = New System.Drawing.Point(1220, 14)
        Me.lbl_totalht.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_totalht.Name = "lbl_totalht"
        Me.lbl_totalht.Size = New System.Drawing.Size(46, 18)
        Me.lbl_totalht.TabIndex = 65
        Me.lbl_totalht.Text = "lbl_totalht"
        '
        'lbx_mail
        '
        Me.lbx_mail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbx_mail.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lbx_mail.FormattingEnabled = True
        Me.lbx_mail.Location = New System.Drawing.Point(1198, 148)
        Me.lbx_mail.Margin = New System.Windows.Forms.Padding(0)
        Me.lbx_mail.Name = "lbx_mail"
        ' One, not None: Mono's ListBox throws when its bound list moves with SelectionMode.None.
        Me.lbx_mail.SelectionMode = System.Windows.Forms.SelectionMode.One
        Me.lbx_mail.Size = New System.Drawing.Size(120, 26)
        Me.lbx_mail.TabIndex = 74
        '
        'lbl_mail_main
        '
        Me.lbl_mail_main.Location = New System.Drawing.Point(1197, 117)
        Me.lbl_mail_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_mail_main.Name = "lbl_mail_main"
        Me.lbl_mail_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_mail_main.TabIndex = 73
        Me.lbl_mail_main.Text = "lbl_mail_main"
        Me.lbl_mail_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_supplier
        '
        Me.txt_supplier.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_supplier.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_supplier.Location = New System.Drawing.Point(1128, 165)
        Me.txt_supplier.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_supplier.Name = "txt_supplier"
        Me.txt_supplier.Size = New System.Drawing.Size(40, 13)
        Me.txt_supplier.TabIndex = 72
        Me.txt_supplier.Text = "txt_supplier"
        '
        'lbl_supplier_main
        '
        Me.lbl_supplier_main.Location = New System.Drawing.Point(1125, 143)
        Me.lbl_supplier_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_supplier_main.Name = "lbl_supplier_main"
        Me.lbl_supplier_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_supplier_main.TabIndex = 71
        Me.lbl_supplier_main.Text = "lbl_supplier_main"
        Me.lbl_supplier_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_id
        '
        Me.lbl_id.Location = New System.Drawing.Point(1125, 120)
        Me.lbl_id.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Size = New System.Drawing.Size(32, 13)
        Me.lbl_id.TabIndex = 70
        Me.lbl_id.Text = "lbl_id"
        Me.lbl_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_instructions
        '
        Me.txt_instructions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_instructions.Location = New System.Drawing.Point(1196, 263)
        Me.txt_instructions.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_instructions.Multiline = True
        Me.txt_instructions.Name = "txt_instructions"
        Me.txt_instructions.ReadOnly = True
        Me.txt_instructions.Size = New System.Drawing.Size(50, 20)
        Me.txt_instructions.TabIndex = 84
        Me.txt_instructions.TabStop = False
        Me.txt_instructions.Text = "txt_instructions"
        '
        'lbl_instructions_main
        '
        Me.lbl_instructions_main.Location = New System.Drawing.Point(1193, 238)
        Me.lbl_instructions_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_instructions_main.Name = "lbl_instructions_main"
        Me.lbl_instructions_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_instructions_main.TabIndex = 83
        Me.lbl_instructions_main.Text = "lbl_instructions_main"
        Me.lbl_instructions_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_detail.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgv_detail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_detail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_cst_cat_lst, Me.col_cst_lng_s_lst, Me.col_cst_lng_t_lst, Me.col_cst_rate, Me.col_cst_qty, Me.col_cst_total, Me.col_cst_id_dtl, Me.col_cst_id_ord, Me.col_cst_id_prch, Me.col_cst_id_supp, Me.col_cst_id_cat, Me.col_cst_id_lng_s, Me.col_cst_id_lng_t})
        Me.dgv_detail.EnableHeadersVisualStyles = False
        Me.dgv_detail.Location = New System.Drawing.Point(1124, 209)
        Me.dgv_detail.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_detail.Name = "dgv_detail"
        Me.dgv_detail.ReadOnly = True
        Me.dgv_detail.RowHeadersVisible = False
        Me.dgv_detail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_detail.Size = New System.Drawing.Size(134, 24)
        Me.dgv_detail.TabIndex = 82
        Me.dgv_detail.TabStop = False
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
        'lbl_detail_main
        '
        Me.lbl_detail_main.Location = New System.Drawing.Point(1135, 190)
        Me.lbl_detail_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_detail_main.Name = "lbl_detail_main"
        Me.lbl_detail_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_detail_main.TabIndex = 81
        Me.lbl_detail_main.Text = "lbl_detail_main"
        Me.lbl_detail_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_note
        '
        Me.txt_note.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_note.Location = New System.Drawing.Point(1127, 264)
        Me.txt_note.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_note.Multiline = True
        Me.txt_note.Name = "txt_note"
        Me.txt_note.ReadOnly = True
        Me.txt_note.Size = New System.Drawing.Size(48, 20)
        Me.txt_note.TabIndex = 80
        Me.txt_note.TabStop = False
        Me.txt_note.Text = "txt_note"
        '
        'lbl_note_main
        '
        Me.lbl_note_main.Location = New System.Drawing.Point(1124, 239)
        Me.lbl_note_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_note_main.Name = "lbl_note_main"
        Me.lbl_note_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_note_main.TabIndex = 79
        Me.lbl_note_main.Text = "lbl_note_main"
        Me.lbl_note_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbx_language
        '
        Me.gbx_language.Controls.Add(Me.rb_language_2)
        Me.gbx_language.Controls.Add(Me.rb_language_1)
        Me.gbx_language.Location = New System.Drawing.Point(1139, 317)
        Me.gbx_language.Margin = New System.Windows.Forms.Padding(0)
        Me.gbx_language.Name = "gbx_language"
        Me.gbx_language.Padding = New System.Windows.Forms.Padding(0)
        Me.gbx_language.Size = New System.Drawing.Size(120, 56)
        Me.gbx_language.TabIndex = 86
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
        'lbl_detail_total
        '
        Me.lbl_detail_total.Location = New System.Drawing.Point(1124, 294)
        Me.lbl_detail_total.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_detail_total.Name = "lbl_detail_total"
        Me.lbl_detail_total.Size = New System.Drawing.Size(82, 18)
        Me.lbl_detail_total.TabIndex = 85
        Me.lbl_detail_total.Text = "lbl_detail_total"
        Me.lbl_detail_total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_cur_issued
        '
        Me.lbl_cur_issued.Location = New System.Drawing.Point(1246, 37)
        Me.lbl_cur_issued.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cur_issued.Name = "lbl_cur_issued"
        Me.lbl_cur_issued.Size = New System.Drawing.Size(40, 18)
        Me.lbl_cur_issued.TabIndex = 87
        Me.lbl_cur_issued.Text = "lbl_cur_issued"
        '
        'h_pnl
        '
        Me.h_pnl.Controls.Add(Me.h_lbl_year)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_prs)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_supp)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_ord)
        Me.h_pnl.Controls.Add(Me.h_lbl_id)
        Me.h_pnl.Location = New System.Drawing.Point(1155, 376)
        Me.h_pnl.Name = "h_pnl"
        Me.h_pnl.Size = New System.Drawing.Size(107, 116)
        Me.h_pnl.TabIndex = 107
        '
        'h_lbl_year
        '
        Me.h_lbl_year.AutoSize = True
        Me.h_lbl_year.Location = New System.Drawing.Point(24, 79)
        Me.h_lbl_year.Name = "h_lbl_year"
        Me.h_lbl_year.Size = New System.Drawing.Size(55, 13)
        Me.h_lbl_year.TabIndex = 8
        Me.h_lbl_year.Text = "h_lbl_year"
        '
        'h_lbl_id_prs
        '
        Me.h_lbl_id_prs.AutoSize = True
        Me.h_lbl_id_prs.Location = New System.Drawing.Point(21, 56)
        Me.h_lbl_id_prs.Name = "h_lbl_id_prs"
        Me.h_lbl_id_prs.Size = New System.Drawing.Size(63, 13)
        Me.h_lbl_id_prs.TabIndex = 7
        Me.h_lbl_id_prs.Text = "h_lbl_id_prs"
        '
        'h_lbl_id_supp
        '
        Me.h_lbl_id_supp.AutoSize = True
        Me.h_lbl_id_supp.Location = New System.Drawing.Point(21, 43)
        Me.h_lbl_id_supp.Name = "h_lbl_id_supp"
        Me.h_lbl_id_supp.Size = New System.Drawing.Size(72, 13)
        Me.h_lbl_id_supp.TabIndex = 6
        Me.h_lbl_id_supp.Text = "h_lbl_id_supp"
        '
        'h_lbl_id_ord
        '
        Me.h_lbl_id_ord.AutoSize = True
        Me.h_lbl_id_ord.Location = New System.Drawing.Point(18, 30)
        Me.h_lbl_id_ord.Name = "h_lbl_id_ord"
        Me.h_lbl_id_ord.Size = New System.Drawing.Size(64, 13)
        Me.h_lbl_id_ord.TabIndex = 5
        Me.h_lbl_id_ord.Text = "h_lbl_id_ord"
        '
        'h_lbl_id
        '
        Me.h_lbl_id.AutoSize = True
        Me.h_lbl_id.Location = New System.Drawing.Point(24, 11)
        Me.h_lbl_id.Name = "h_lbl_id"
        Me.h_lbl_id.Size = New System.Drawing.Size(43, 13)
        Me.h_lbl_id.TabIndex = 1
        Me.h_lbl_id.Text = "h_lbl_id"
        '
        'rpv
        '
        Me.rpv.Location = New System.Drawing.Point(1148, 507)
        Me.rpv.Name = "rpv"
        Me.rpv.Size = New System.Drawing.Size(114, 36)
        Me.rpv.TabIndex = 108
        '
        'lbl_lng_print
        '
        Me.lbl_lng_print.Location = New System.Drawing.Point(1155, 550)
        Me.lbl_lng_print.Name = "lbl_lng_print"
        Me.lbl_lng_print.Size = New System.Drawing.Size(100, 23)
        Me.lbl_lng_print.TabIndex = 109
        Me.lbl_lng_print.Text = "lbl_lng_print"
        Me.lbl_lng_print.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lst_lng_print
        '
        Me.lst_lng_print.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_lng_print.FormattingEnabled = True
        Me.lst_lng_print.Location = New System.Drawing.Point(1160, 570)
        Me.lst_lng_print.Name = "lst_lng_print"
        Me.lst_lng_print.Size = New System.Drawing.Size(121, 21)
        Me.lst_lng_print.TabIndex = 110
        '
        'lbl_profil
        '
        Me.lbl_profil.Location = New System.Drawing.Point(1181, 594)
        Me.lbl_profil.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_profil.Name = "lbl_profil"
        Me.lbl_profil.Size = New System.Drawing.Size(64, 17)
        Me.lbl_profil.TabIndex = 122
        Me.lbl_profil.Text = "lbl_profil"
        Me.lbl_profil.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txt_profil
        '
        Me.txt_profil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_profil.Location = New System.Drawing.Point(1161, 628)
        Me.txt_profil.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_profil.Name = "txt_profil"
        Me.txt_profil.ReadOnly = True
        Me.txt_profil.Size = New System.Drawing.Size(100, 13)
        Me.txt_profil.TabIndex = 121
        Me.txt_profil.TabStop = False
        Me.txt_profil.Text = "txt_profil"
        Me.txt_profil.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frm_purchases_cst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(1339, 663)
        Me.Controls.Add(Me.lbl_profil)
        Me.Controls.Add(Me.txt_profil)
        Me.Controls.Add(Me.lst_lng_print)
        Me.Controls.Add(Me.lbl_lng_print)
        Me.Controls.Add(Me.h_pnl)
        Me.Controls.Add(Me.lbl_cur_issued)
        Me.Controls.Add(Me.gbx_language)
        Me.Controls.Add(Me.rpv)
        Me.Controls.Add(Me.lbl_detail_total)
        Me.Controls.Add(Me.txt_instructions)
        Me.Controls.Add(Me.lbl_instructions_main)
        Me.Controls.Add(Me.dgv_detail)
        Me.Controls.Add(Me.lbl_detail_main)
        Me.Controls.Add(Me.txt_note)
        Me.Controls.Add(Me.lbl_note_main)
        Me.Controls.Add(Me.lbx_mail)
        Me.Controls.Add(Me.lbl_mail_main)
        Me.Controls.Add(Me.txt_supplier)
        Me.Controls.Add(Me.lbl_supplier_main)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.lbl_emission)
        Me.Controls.Add(Me.txt_totalht_cur)
        Me.Controls.Add(Me.txt_totalht)
        Me.Controls.Add(Me.lbl_totalht)
        Me.Controls.Add(Me.txt_paid)
        Me.Controls.Add(Me.lbl_paid)
        Me.Controls.Add(Me.txt_done_date)
        Me.Controls.Add(Me.txt_due_date)
        Me.Controls.Add(Me.lbl_done_date)
        Me.Controls.Add(Me.lbl_due_date)
        Me.Controls.Add(Me.txt_object)
        Me.Controls.Add(Me.txt_date)
        Me.Controls.Add(Me.lbl_object)
        Me.Controls.Add(Me.lbl_date)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1093, 692)
        Me.Name = "frm_purchases_cst"
        Me.Opacity = 0
        Me.Text = "Bralenix"
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.tbc_1, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.lbl_date, 0)
        Me.Controls.SetChildIndex(Me.lbl_object, 0)
        Me.Controls.SetChildIndex(Me.txt_date, 0)
        Me.Controls.SetChildIndex(Me.txt_object, 0)
        Me.Controls.SetChildIndex(Me.lbl_due_date, 0)
        Me.Controls.SetChildIndex(Me.lbl_done_date, 0)
        Me.Controls.SetChildIndex(Me.txt_due_date, 0)
        Me.Controls.SetChildIndex(Me.txt_done_date, 0)
        Me.Controls.SetChildIndex(Me.lbl_paid, 0)
        Me.Controls.SetChildIndex(Me.txt_paid, 0)
        Me.Controls.SetChildIndex(Me.lbl_totalht, 0)
        Me.Controls.SetChildIndex(Me.txt_totalht, 0)
        Me.Controls.SetChildIndex(Me.txt_totalht_cur, 0)
        Me.Controls.SetChildIndex(Me.lbl_emission, 0)
        Me.Controls.SetChildIndex(Me.lbl_id, 0)
        Me.Controls.SetChildIndex(Me.lbl_supplier_main, 0)
        Me.Controls.SetChildIndex(Me.txt_supplier, 0)
        Me.Controls.SetChildIndex(Me.lbl_mail_main, 0)
        Me.Controls.SetChildIndex(Me.lbx_mail, 0)
        Me.Controls.SetChildIndex(Me.lbl_note_main, 0)
        Me.Controls.SetChildIndex(Me.txt_note, 0)
        Me.Controls.SetChildIndex(Me.lbl_detail_main, 0)
        Me.Controls.SetChildIndex(Me.dgv_detail, 0)
        Me.Controls.SetChildIndex(Me.lbl_instructions_main, 0)
        Me.Controls.SetChildIndex(Me.txt_instructions, 0)
        Me.Controls.SetChildIndex(Me.lbl_detail_total, 0)
        Me.Controls.SetChildIndex(Me.rpv, 0)
        Me.Controls.SetChildIndex(Me.gbx_language, 0)
        Me.Controls.SetChildIndex(Me.lbl_cur_issued, 0)
        Me.Controls.SetChildIndex(Me.h_pnl, 0)
        Me.Controls.SetChildIndex(Me.lbl_lng_print, 0)
        Me.Controls.SetChildIndex(Me.lst_lng_print, 0)
        Me.Controls.SetChildIndex(Me.txt_profil, 0)
        Me.Controls.SetChildIndex(Me.lbl_profil, 0)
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
        CType(Me.dgv_detail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_language.ResumeLayout(False)
        Me.gbx_language.PerformLayout()
        Me.h_pnl.ResumeLayout(False)
        Me.h_pnl.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_paid As System.Windows.Forms.TextBox
    Friend WithEvents lbl_paid As System.Windows.Forms.Label
    Friend WithEvents txt_done_date As System.Windows.Forms.TextBox
    Friend WithEvents txt_due_date As System.Windows.Forms.TextBox
    Friend WithEvents lbl_done_date As System.Windows.Forms.Label
    Friend WithEvents lbl_due_date As System.Windows.Forms.Label
    Friend WithEvents txt_object As System.Windows.Forms.TextBox
    Friend WithEvents txt_date As System.Windows.Forms.TextBox
    Friend WithEvents lbl_object As System.Windows.Forms.Label
    Friend WithEvents lbl_date As System.Windows.Forms.Label
    Friend WithEvents lbl_emission As System.Windows.Forms.Label
    Friend WithEvents txt_totalht_cur As System.Windows.Forms.TextBox
    Friend WithEvents txt_totalht As System.Windows.Forms.TextBox
    Friend WithEvents lbl_totalht As System.Windows.Forms.Label
    Friend WithEvents lbx_mail As System.Windows.Forms.ListBox
    Friend WithEvents lbl_mail_main As System.Windows.Forms.Label
    Friend WithEvents txt_supplier As System.Windows.Forms.TextBox
    Friend WithEvents lbl_supplier_main As System.Windows.Forms.Label
    Friend WithEvents lbl_id As System.Windows.Forms.Label
    Friend WithEvents txt_instructions As System.Windows.Forms.TextBox
    Friend WithEvents lbl_instructions_main As System.Windows.Forms.Label
    Friend WithEvents dgv_detail As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_detail_main As System.Windows.Forms.Label
    Friend WithEvents txt_note As System.Windows.Forms.TextBox
    Friend WithEvents lbl_note_main As System.Windows.Forms.Label
    Friend WithEvents gbx_language As System.Windows.Forms.GroupBox
    Friend WithEvents rb_language_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_language_1 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_detail_total As System.Windows.Forms.Label
    Friend WithEvents lbl_cur_issued As System.Windows.Forms.Label
    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Friend WithEvents h_lbl_year As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_prs As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_supp As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_ord As System.Windows.Forms.Label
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
    Friend WithEvents rpv As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents lbl_lng_print As System.Windows.Forms.Label
    Friend WithEvents lst_lng_print As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_profil As System.Windows.Forms.Label
    Friend WithEvents txt_profil As System.Windows.Forms.TextBox
End Class
