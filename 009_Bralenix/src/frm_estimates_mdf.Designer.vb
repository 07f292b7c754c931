<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_estimates_mdf
    Inherits Bralenix.frm_01_mod

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_estimates_mdf))
        Me.txt_comment = New System.Windows.Forms.TextBox
        Me.lbl_comment = New System.Windows.Forms.Label
        Me.txt_due_date = New System.Windows.Forms.TextBox
        Me.lbl_due_date = New System.Windows.Forms.Label
        Me.txt_object = New System.Windows.Forms.TextBox
        Me.txt_date = New System.Windows.Forms.TextBox
        Me.lbl_object = New System.Windows.Forms.Label
        Me.lbl_date = New System.Windows.Forms.Label
        Me.txt_order_nb = New System.Windows.Forms.TextBox
        Me.lbl_order_nb = New System.Windows.Forms.Label
        Me.lbl_emission = New System.Windows.Forms.Label
        Me.txt_totalht_cur = New System.Windows.Forms.TextBox
        Me.txt_totalht = New System.Windows.Forms.TextBox
        Me.lbl_totalht = New System.Windows.Forms.Label
        Me.txt_contact = New System.Windows.Forms.TextBox
        Me.lbl_contact_main = New System.Windows.Forms.Label
        Me.txt_customer = New System.Windows.Forms.TextBox
        Me.lbl_customer_main = New System.Windows.Forms.Label
        Me.lbl_id = New System.Windows.Forms.Label
        Me.lbl_detail_main = New System.Windows.Forms.Label
        Me.txt_note = New System.Windows.Forms.TextBox
        Me.lbl_note_main = New System.Windows.Forms.Label
        Me.gbx_language = New System.Windows.Forms.GroupBox
        Me.rb_language_2 = New System.Windows.Forms.RadioButton
        Me.rb_language_1 = New System.Windows.Forms.RadioButton
        Me.lbl_detail_total = New System.Windows.Forms.Label
        Me.bt_validate = New System.Windows.Forms.Button
        Me.bt_cancel = New System.Windows.Forms.Button
        Me.lbl_cur = New System.Windows.Forms.Label
        Me.bt_cur = New System.Windows.Forms.Button
        Me.h_pnl = New System.Windows.Forms.Panel
        Me.h_lbl_rate = New System.Windows.Forms.Label
        Me.h_est_cont = New System.Windows.Forms.Label
        Me.h_est_cust = New System.Windows.Forms.Label
        Me.h_est_cust_type = New System.Windows.Forms.Label
        Me.h_est_flt = New System.Windows.Forms.Label
        Me.h_est_year = New System.Windows.Forms.Label
        Me.h_lbl_id_prs = New System.Windows.Forms.Label
        Me.h_lbl_id_ord = New System.Windows.Forms.Label
        Me.h_lbl_id_cont = New System.Windows.Forms.Label
        Me.h_lbl_id_cust = New System.Windows.Forms.Label
        Me.h_lbl_id = New System.Windows.Forms.Label
        Me.dgv_detail = New System.Windows.Forms.DataGridView
        Me.col_est_sel = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.col_cat_lst = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col_lng_s_lst = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col_lng_t_lst = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col_rate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_qty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_total = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_dtl = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_est = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_ord = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_cat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_lng_s = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_id_lng_t = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lbl_profil = New System.Windows.Forms.Label
        Me.lst_profil = New System.Windows.Forms.ComboBox
        Me.bt_dlt = New System.Windows.Forms.Button
        Me.lst_customers = New System.Windows.Forms.ComboBox
        Me.tbc_1.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        Me.pnl_b.SuspendLayout()
        Me.pnl_c.SuspendLayout()
        Me.tbp_01.SuspendLayout()
        Me.gbx_list.SuspendLayout()
        Me.lbl_main.SuspendLayout()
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
        Me.pnl_c.Controls.Add(Me.h_pnl)
        Me.pnl_c.Controls.Add(Me.bt_validate)
        Me.pnl_c.Controls.Add(Me.bt_cancel)
        Me.pnl_c.Location = New System.Drawing.Point(904, 130)
        Me.pnl_c.MinimumSize = New System.Drawing.Size(96, 375)
        Me.pnl_c.Size = New System.Drawing.Size(189, 462)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_option, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_print, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_view, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_close, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_cancel, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.bt_validate, 0)
        Me.pnl_c.Controls.SetChildIndex(Me.h_pnl, 0)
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
        Me.bt_close.TabStop = False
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
        Me.bt_view.TabStop = False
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
        Me.bt_print.TabStop = False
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
        Me.bt_option.TabStop = False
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
        Me.txt_2.TabStop = False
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
        'txt_comment
        '
        Me.txt_comment.AcceptsReturn = True
        Me.txt_comment.Location = New System.Drawing.Point(1143, 92)
        Me.txt_comment.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_comment.Multiline = True
        Me.txt_comment.Name = "txt_comment"
        Me.txt_comment.Size = New System.Drawing.Size(51, 20)
        Me.txt_comment.TabIndex = 4
        Me.txt_comment.Text = "txt_comment"
        '
        'lbl_comment
        '
        Me.lbl_comment.Location = New System.Drawing.Point(1097, 92)
        Me.lbl_comment.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_comment.Name = "lbl_comment"
        Me.lbl_comment.Size = New System.Drawing.Size(46, 18)
        Me.lbl_comment.TabIndex = 61
        Me.lbl_comment.Text = "lbl_comment"
        '
        'txt_due_date
        '
        Me.txt_due_date.Location = New System.Drawing.Point(1143, 59)
        Me.txt_due_date.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_due_date.Name = "txt_due_date"
        Me.txt_due_date.Size = New System.Drawing.Size(51, 20)
        Me.txt_due_date.TabIndex = 3
        Me.txt_due_date.Text = "txt_due_date"
        '
        'lbl_due_date
        '
        Me.lbl_due_date.Location = New System.Drawing.Point(1096, 56)
        Me.lbl_due_date.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_due_date.Name = "lbl_due_date"
        Me.lbl_due_date.Size = New System.Drawing.Size(46, 18)
        Me.lbl_due_date.TabIndex = 59
        Me.lbl_due_date.Text = "lbl_due_date"
        '
        'txt_object
        '
        Me.txt_object.AcceptsReturn = True
        Me.txt_object.Location = New System.Drawing.Point(1148, 34)
        Me.txt_object.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_object.Multiline = True
        Me.txt_object.Name = "txt_object"
        Me.txt_object.Size = New System.Drawing.Size(51, 20)
        Me.txt_object.TabIndex = 2
        Me.txt_object.Text = "txt_object"
        '
        'txt_date
        '
        Me.txt_date.Location = New System.Drawing.Point(1148, 14)
        Me.txt_date.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_date.Name = "txt_date"
        Me.txt_date.Size = New System.Drawing.Size(51, 20)
        Me.txt_date.TabIndex = 1
        Me.txt_date.Text = "txt_date"
        '
        'lbl_object
        '
        Me.lbl_object.Location = New System.Drawing.Point(1101, 32)
        Me.lbl_object.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_object.Name = "lbl_object"
        Me.lbl_object.Size = New System.Drawing.Size(46, 18)
        Me.lbl_object.TabIndex = 56
        Me.lbl_object.Text = "lbl_object"
        '
        'lbl_date
        '
        Me.lbl_date.Location = New System.Drawing.Point(1096, 9)
        Me.lbl_date.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_date.Name = "lbl_date"
        Me.lbl_date.Size = New System.Drawing.Size(46, 18)
        Me.lbl_date.TabIndex = 55
        Me.lbl_date.Text = "lbl_date"
        '
        'txt_order_nb
        '
        Me.txt_order_nb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_order_nb.Location = New System.Drawing.Point(1270, 59)
        Me.txt_order_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_order_nb.Name = "txt_order_nb"
        Me.txt_order_nb.ReadOnly = True
        Me.txt_order_nb.Size = New System.Drawing.Size(51, 13)
        Me.txt_order_nb.TabIndex = 88
        Me.txt_order_nb.TabStop = False
        Me.txt_order_nb.Text = "txt_order_nb"
        '
        'lbl_order_nb
        '
        Me.lbl_order_nb.Location = New System.Drawing.Point(1218, 54)
        Me.lbl_order_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_order_nb.Name = "lbl_order_nb"
        Me.lbl_order_nb.Size = New System.Drawing.Size(46, 18)
        Me.lbl_order_nb.TabIndex = 87
        Me.lbl_order_nb.Text = "lbl_order_nb"
        '
        'lbl_emission
        '
        Me.lbl_emission.Location = New System.Drawing.Point(1198, 36)
        Me.lbl_emission.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_emission.Name = "lbl_emission"
        Me.lbl_emission.Size = New System.Drawing.Size(46, 18)
        Me.lbl_emission.TabIndex = 85
        Me.lbl_emission.Text = "lbl_emission"
        '
        'txt_totalht_cur
        '
        Me.txt_totalht_cur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_totalht_cur.Location = New System.Drawing.Point(1273, 37)
        Me.txt_totalht_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_totalht_cur.Name = "txt_totalht_cur"
        Me.txt_totalht_cur.ReadOnly = True
        Me.txt_totalht_cur.Size = New System.Drawing.Size(51, 13)
        Me.txt_totalht_cur.TabIndex = 84
        Me.txt_totalht_cur.TabStop = False
        Me.txt_totalht_cur.Text = "txt_totalht_cur"
        Me.txt_totalht_cur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_totalht
        '
        Me.txt_totalht.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_totalht.Location = New System.Drawing.Point(1266, 14)
        Me.txt_totalht.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_totalht.Name = "txt_totalht"
        Me.txt_totalht.ReadOnly = True
        Me.txt_totalht.Size = New System.Drawing.Size(51, 13)
        Me.txt_totalht.TabIndex = 83
        Me.txt_totalht.TabStop = False
        Me.txt_totalht.Text = "txt_totalht"
        Me.txt_totalht.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_totalht
        '
        Me.lbl_totalht.Location = New System.Drawing.Point(1209, 14)
        Me.lbl_totalht.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_totalht.Name = "lbl_totalht"
        Me.lbl_totalht.Size = New System.Drawing.Size(46, 18)
        Me.lbl_totalht.TabIndex = 82
        Me.lbl_totalht.Text = "lbl_totalht"
        '
        'txt_contact
        '
        Me.txt_contact.Location = New System.Drawing.Point(1202, 140)
        Me.txt_contact.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_contact.Name = "txt_contact"
        Me.txt_contact.Size = New System.Drawing.Size(51, 20)
        Me.txt_contact.TabIndex = 6
        Me.txt_contact.Text = "txt_contact"
        '
        'lbl_contact_main
        '
        Me.lbl_contact_main.Location = New System.Drawing.Point(1199, 118)
        Me.lbl_contact_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_contact_main.Name = "lbl_contact_main"
        Me.lbl_contact_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_contact_main.TabIndex = 92
        Me.lbl_contact_main.Text = "lbl_contact_main"
        Me.lbl_contact_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_customer
        '
        Me.txt_customer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_customer.Location = New System.Drawing.Point(1130, 166)
        Me.txt_customer.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_customer.Name = "txt_customer"
        Me.txt_customer.Size = New System.Drawing.Size(40, 20)
        Me.txt_customer.TabIndex = 5
        Me.txt_customer.Text = "txt_customer"
        '
        'lbl_customer_main
        '
        Me.lbl_customer_main.Location = New System.Drawing.Point(1127, 144)
        Me.lbl_customer_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_customer_main.Name = "lbl_customer_main"
        Me.lbl_customer_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_customer_main.TabIndex = 90
        Me.lbl_customer_main.Text = "lbl_customer_main"
        Me.lbl_customer_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_id
        '
        Me.lbl_id.Location = New System.Drawing.Point(1127, 121)
        Me.lbl_id.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Size = New System.Drawing.Size(32, 13)
        Me.lbl_id.TabIndex = 89
        Me.lbl_id.Text = "lbl_id"
        Me.lbl_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_detail_main
        '
        Me.lbl_detail_main.Location = New System.Drawing.Point(1127, 190)
        Me.lbl_detail_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_detail_main.Name = "lbl_detail_main"
        Me.lbl_detail_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_detail_main.TabIndex = 96
        Me.lbl_detail_main.Text = "lbl_detail_main"
        Me.lbl_detail_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_note
        '
        Me.txt_note.Location = New System.Drawing.Point(1119, 264)
        Me.txt_note.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_note.Multiline = True
        Me.txt_note.Name = "txt_note"
        Me.txt_note.ReadOnly = True
        Me.txt_note.Size = New System.Drawing.Size(48, 20)
        Me.txt_note.TabIndex = 95
        Me.txt_note.Text = "txt_note"
        '
        'lbl_note_main
        '
        Me.lbl_note_main.Location = New System.Drawing.Point(1116, 239)
        Me.lbl_note_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_note_main.Name = "lbl_note_main"
        Me.lbl_note_main.Size = New System.Drawing.Size(52, 18)
        Me.lbl_note_main.TabIndex = 94
        Me.lbl_note_main.Text = "lbl_note_main"
        Me.lbl_note_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbx_language
        '
        Me.gbx_language.Controls.Add(Me.rb_language_2)
        Me.gbx_language.Controls.Add(Me.rb_language_1)
        Me.gbx_language.Location = New System.Drawing.Point(1143, 293)
        Me.gbx_language.Margin = New System.Windows.Forms.Padding(0)
        Me.gbx_language.Name = "gbx_language"
        Me.gbx_language.Padding = New System.Windows.Forms.Padding(0)
        Me.gbx_language.Size = New System.Drawing.Size(120, 56)
        Me.gbx_language.TabIndex = 99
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
        Me.lbl_detail_total.Location = New System.Drawing.Point(1209, 239)
        Me.lbl_detail_total.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_detail_total.Name = "lbl_detail_total"
        Me.lbl_detail_total.Size = New System.Drawing.Size(82, 18)
        Me.lbl_detail_total.TabIndex = 98
        Me.lbl_detail_total.Text = "lbl_detail_total"
        Me.lbl_detail_total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'bt_validate
        '
        Me.bt_validate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_validate.Location = New System.Drawing.Point(69, 331)
        Me.bt_validate.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_validate.Name = "bt_validate"
        Me.bt_validate.Size = New System.Drawing.Size(47, 15)
        Me.bt_validate.TabIndex = 8
        Me.bt_validate.Text = "bt_validate"
        Me.bt_validate.UseVisualStyleBackColor = True
        '
        'bt_cancel
        '
        Me.bt_cancel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cancel.Location = New System.Drawing.Point(69, 299)
        Me.bt_cancel.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cancel.Name = "bt_cancel"
        Me.bt_cancel.Size = New System.Drawing.Size(47, 15)
        Me.bt_cancel.TabIndex = 7
        Me.bt_cancel.Text = "bt_cancel"
        Me.bt_cancel.UseVisualStyleBackColor = True
        '
        'lbl_cur
        '
        Me.lbl_cur.Location = New System.Drawing.Point(1238, 36)
        Me.lbl_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cur.Name = "lbl_cur"
        Me.lbl_cur.Size = New System.Drawing.Size(35, 18)
        Me.lbl_cur.TabIndex = 103
        Me.lbl_cur.Text = "lbl_cur"
        '
        'bt_cur
        '
        Me.bt_cur.Location = New System.Drawing.Point(1231, 86)
        Me.bt_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cur.Name = "bt_cur"
        Me.bt_cur.Size = New System.Drawing.Size(60, 20)
        Me.bt_cur.TabIndex = 104
        Me.bt_cur.TabStop = False
        Me.bt_cur.Text = "bt_cur"
        Me.bt_cur.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_cur.UseVisualStyleBackColor = True
        '
        'h_pnl
        '
        Me.h_pnl.Controls.Add(Me.h_lbl_rate)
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
        Me.h_pnl.Location = New System.Drawing.Point(46, 28)
        Me.h_pnl.Name = "h_pnl"
        Me.h_pnl.Size = New System.Drawing.Size(107, 154)
        Me.h_pnl.TabIndex = 111
        '
        'h_lbl_rate
        '
        Me.h_lbl_rate.AutoSize = True
        Me.h_lbl_rate.Location = New System.Drawing.Point(4, 70)
        Me.h_lbl_rate.Name = "h_lbl_rate"
        Me.h_lbl_rate.Size = New System.Drawing.Size(53, 13)
        Me.h_lbl_rate.TabIndex = 10
        Me.h_lbl_rate.Text = "h_lbl_rate"
        '
        'h_est_cont
        '
        Me.h_est_cont.AutoSize = True
        Me.h_est_cont.Location = New System.Drawing.Point(3, 138)
        Me.h_est_cont.Name = "h_est_cont"
        Me.h_est_cont.Size = New System.Drawing.Size(60, 13)
        Me.h_est_cont.TabIndex = 9
        Me.h_est_cont.Text = "h_est_cont"
        '
        'h_est_cust
        '
        Me.h_est_cust.AutoSize = True
        Me.h_est_cust.Location = New System.Drawing.Point(4, 124)
        Me.h_est_cust.Name = "h_est_cust"
        Me.h_est_cust.Size = New System.Drawing.Size(59, 13)
        Me.h_est_cust.TabIndex = 8
        Me.h_est_cust.Text = "h_est_cust"
        '
        'h_est_cust_type
        '
        Me.h_est_cust_type.AutoSize = True
        Me.h_est_cust_type.Location = New System.Drawing.Point(4, 111)
        Me.h_est_cust_type.Name = "h_est_cust_type"
        Me.h_est_cust_type.Size = New System.Drawing.Size(85, 13)
        Me.h_est_cust_type.TabIndex = 7
        Me.h_est_cust_type.Text = "h_est_cust_type"
        '
        'h_est_flt
        '
        Me.h_est_flt.AutoSize = True
        Me.h_est_flt.Location = New System.Drawing.Point(4, 99)
        Me.h_est_flt.Name = "h_est_flt"
        Me.h_est_flt.Size = New System.Drawing.Size(47, 13)
        Me.h_est_flt.TabIndex = 6
        Me.h_est_flt.Text = "h_est_flt"
        '
        'h_est_year
        '
        Me.h_est_year.AutoSize = True
        Me.h_est_year.Location = New System.Drawing.Point(4, 85)
        Me.h_est_year.Name = "h_est_year"
        Me.h_est_year.Size = New System.Drawing.Size(59, 13)
        Me.h_est_year.TabIndex = 5
        Me.h_est_year.Text = "h_est_year"
        '
        'h_lbl_id_prs
        '
        Me.h_lbl_id_prs.AutoSize = True
        Me.h_lbl_id_prs.Location = New System.Drawing.Point(4, 58)
        Me.h_lbl_id_prs.Name = "h_lbl_id_prs"
        Me.h_lbl_id_prs.Size = New System.Drawing.Size(63, 13)
        Me.h_lbl_id_prs.TabIndex = 4
        Me.h_lbl_id_prs.Text = "h_lbl_id_prs"
        '
        'h_lbl_id_ord
        '
        Me.h_lbl_id_ord.AutoSize = True
        Me.h_lbl_id_ord.Location = New System.Drawing.Point(4, 43)
        Me.h_lbl_id_ord.Name = "h_lbl_id_ord"
        Me.h_lbl_id_ord.Size = New System.Drawing.Size(64, 13)
        Me.h_lbl_id_ord.TabIndex = 3
        Me.h_lbl_id_ord.Text = "h_lbl_id_ord"
        '
        'h_lbl_id_cont
        '
        Me.h_lbl_id_cont.AutoSize = True
        Me.h_lbl_id_cont.Location = New System.Drawing.Point(3, 29)
        Me.h_lbl_id_cont.Name = "h_lbl_id_cont"
        Me.h_lbl_id_cont.Size = New System.Drawing.Size(70, 13)
        Me.h_lbl_id_cont.TabIndex = 2
        Me.h_lbl_id_cont.Text = "h_lbl_id_cont"
        '
        'h_lbl_id_cust
        '
        Me.h_lbl_id_cust.AutoSize = True
        Me.h_lbl_id_cust.Location = New System.Drawing.Point(3, 17)
        Me.h_lbl_id_cust.Name = "h_lbl_id_cust"
        Me.h_lbl_id_cust.Size = New System.Drawing.Size(69, 13)
        Me.h_lbl_id_cust.TabIndex = 1
        Me.h_lbl_id_cust.Text = "h_lbl_id_cust"
        '
        'h_lbl_id
        '
        Me.h_lbl_id.AutoSize = True
        Me.h_lbl_id.Location = New System.Drawing.Point(4, 4)
        Me.h_lbl_id.Name = "h_lbl_id"
        Me.h_lbl_id.Size = New System.Drawing.Size(43, 13)
        Me.h_lbl_id.TabIndex = 0
        Me.h_lbl_id.Text = "h_lbl_id"
        '
        'dgv_detail
        '
        Me.dgv_detail.AllowUserToResizeColumns = False
        Me.dgv_detail.AllowUserToResizeRows = False
        Me.dgv_detail.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_detail.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_detail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_detail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_est_sel, Me.col_cat_lst, Me.col_lng_s_lst, Me.col_lng_t_lst, Me.col_rate, Me.col_qty, Me.col_total, Me.col_id_dtl, Me.col_id_est, Me.col_id_ord, Me.col_id_cat, Me.col_id_lng_s, Me.col_id_lng_t})
        Me.dgv_detail.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_detail.EnableHeadersVisualStyles = False
        Me.dgv_detail.Location = New System.Drawing.Point(1129, 208)
        Me.dgv_detail.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_detail.Name = "dgv_detail"
        Me.dgv_detail.RowHeadersVisible = False
        Me.dgv_detail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_detail.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_detail.Size = New System.Drawing.Size(134, 24)
        Me.dgv_detail.TabIndex = 105
        '
        'col_est_sel
        '
        Me.col_est_sel.FalseValue = "0"
        Me.col_est_sel.HeaderText = "col_est_sel"
        Me.col_est_sel.Name = "col_est_sel"
        Me.col_est_sel.TrueValue = "1"
        '
        'col_cat_lst
        '
        Me.col_cat_lst.HeaderText = "col_cat_lst"
        Me.col_cat_lst.Name = "col_cat_lst"
        Me.col_cat_lst.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'col_lng_s_lst
        '
        Me.col_lng_s_lst.HeaderText = "col_lng_s_lst"
        Me.col_lng_s_lst.Name = "col_lng_s_lst"
        '
        'col_lng_t_lst
        '
        Me.col_lng_t_lst.HeaderText = "col_lng_t_lst"
        Me.col_lng_t_lst.Name = "col_lng_t_lst"
        '
        'col_rate
        '
        Me.col_rate.HeaderText = "col_rate"
        Me.col_rate.Name = "col_rate"
        Me.col_rate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'col_qty
        '
        Me.col_qty.HeaderText = "col_qty"
        Me.col_qty.Name = "col_qty"
        Me.col_qty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'col_total
        '
        Me.col_total.HeaderText = "col_total"
        Me.col_total.Name = "col_total"
        Me.col_total.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'col_id_dtl
        '
        Me.col_id_dtl.HeaderText = "col_id_dtl"
        Me.col_id_dtl.Name = "col_id_dtl"
        Me.col_id_dtl.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'col_id_est
        '
        Me.col_id_est.HeaderText = "col_id_est"
        Me.col_id_est.Name = "col_id_est"
        Me.col_id_est.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'col_id_ord
        '
        Me.col_id_ord.HeaderText = "col_id_ord"
        Me.col_id_ord.Name = "col_id_ord"
        Me.col_id_ord.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'col_id_cat
        '
        Me.col_id_cat.HeaderText = "col_id_cat"
        Me.col_id_cat.Name = "col_id_cat"
        Me.col_id_cat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'col_id_lng_s
        '
        Me.col_id_lng_s.HeaderText = "col_id_lng_s"
        Me.col_id_lng_s.Name = "col_id_lng_s"
        Me.col_id_lng_s.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'col_id_lng_t
        '
        Me.col_id_lng_t.HeaderText = "col_id_lng_t"
        Me.col_id_lng_t.Name = "col_id_lng_t"
        Me.col_id_lng_t.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'lbl_profil
        '
        Me.lbl_profil.Location = New System.Drawing.Point(1145, 361)
        Me.lbl_profil.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_profil.Name = "lbl_profil"
        Me.lbl_profil.Size = New System.Drawing.Size(46, 18)
        Me.lbl_profil.TabIndex = 120
        Me.lbl_profil.Text = "lbl_profil"
        Me.lbl_profil.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lst_profil
        '
        Me.lst_profil.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_profil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lst_profil.FormattingEnabled = True
        Me.lst_profil.Location = New System.Drawing.Point(1148, 379)
        Me.lst_profil.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_profil.MaxDropDownItems = 5
        Me.lst_profil.Name = "lst_profil"
        Me.lst_profil.Size = New System.Drawing.Size(121, 21)
        Me.lst_profil.TabIndex = 119
        Me.lst_profil.TabStop = False
        '
        'bt_dlt
        '
        Me.bt_dlt.BackColor = System.Drawing.Color.Transparent
        Me.bt_dlt.BackgroundImage = My.Resources.Resources.delete
        Me.bt_dlt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt_dlt.Cursor = System.Windows.Forms.Cursors.Default
        Me.bt_dlt.FlatAppearance.BorderSize = 0
        Me.bt_dlt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_dlt.Location = New System.Drawing.Point(1212, 178)
        Me.bt_dlt.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_dlt.Name = "bt_dlt"
        Me.bt_dlt.Size = New System.Drawing.Size(23, 23)
        Me.bt_dlt.TabIndex = 121
        Me.bt_dlt.TabStop = False
        Me.bt_dlt.Text = "bt_dlt"
        Me.bt_dlt.UseVisualStyleBackColor = False
        '
        'lst_customers
        '
        Me.lst_customers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_customers.FormattingEnabled = True
        Me.lst_customers.Location = New System.Drawing.Point(1152, 423)
        Me.lst_customers.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_customers.Name = "lst_customers"
        Me.lst_customers.Size = New System.Drawing.Size(121, 21)
        Me.lst_customers.TabIndex = 122
        '
        'frm_estimates_mdf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(1327, 663)
        Me.Controls.Add(Me.lst_customers)
        Me.Controls.Add(Me.bt_dlt)
        Me.Controls.Add(Me.lbl_profil)
        Me.Controls.Add(Me.lst_profil)
        Me.Controls.Add(Me.dgv_detail)
        Me.Controls.Add(Me.bt_cur)
        Me.Controls.Add(Me.lbl_cur)
        Me.Controls.Add(Me.gbx_language)
        Me.Controls.Add(Me.lbl_detail_total)
        Me.Controls.Add(Me.lbl_detail_main)
        Me.Controls.Add(Me.txt_note)
        Me.Controls.Add(Me.lbl_note_main)
        Me.Controls.Add(Me.txt_contact)
        Me.Controls.Add(Me.lbl_contact_main)
        Me.Controls.Add(Me.txt_customer)
        Me.Controls.Add(Me.lbl_customer_main)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.txt_order_nb)
        Me.Controls.Add(Me.lbl_order_nb)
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
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1093, 692)
        Me.Name = "frm_estimates_mdf"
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
        Me.Controls.SetChildIndex(Me.txt_due_date, 0)
        Me.Controls.SetChildIndex(Me.lbl_comment, 0)
        Me.Controls.SetChildIndex(Me.txt_comment, 0)
        Me.Controls.SetChildIndex(Me.lbl_totalht, 0)
        Me.Controls.SetChildIndex(Me.txt_totalht, 0)
        Me.Controls.SetChildIndex(Me.txt_totalht_cur, 0)
        Me.Controls.SetChildIndex(Me.lbl_emission, 0)
        Me.Controls.SetChildIndex(Me.lbl_order_nb, 0)
        Me.Controls.SetChildIndex(Me.txt_order_nb, 0)
        Me.Controls.SetChildIndex(Me.lbl_id, 0)
        Me.Controls.SetChildIndex(Me.lbl_customer_main, 0)
        Me.Controls.SetChildIndex(Me.txt_customer, 0)
        Me.Controls.SetChildIndex(Me.lbl_contact_main, 0)
        Me.Controls.SetChildIndex(Me.txt_contact, 0)
        Me.Controls.SetChildIndex(Me.lbl_note_main, 0)
        Me.Controls.SetChildIndex(Me.txt_note, 0)
        Me.Controls.SetChildIndex(Me.lbl_detail_main, 0)
        Me.Controls.SetChildIndex(Me.lbl_detail_total, 0)
        Me.Controls.SetChildIndex(Me.gbx_language, 0)
        Me.Controls.SetChildIndex(Me.lbl_cur, 0)
        Me.Controls.SetChildIndex(Me.bt_cur, 0)
        Me.Controls.SetChildIndex(Me.dgv_detail, 0)
        Me.Controls.SetChildIndex(Me.lst_profil, 0)
        Me.Controls.SetChildIndex(Me.lbl_profil, 0)
        Me.Controls.SetChildIndex(Me.bt_dlt, 0)
        Me.Controls.SetChildIndex(Me.lst_customers, 0)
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
        Me.gbx_language.ResumeLayout(False)
        Me.gbx_language.PerformLayout()
        Me.h_pnl.ResumeLayout(False)
        Me.h_pnl.PerformLayout()
        CType(Me.dgv_detail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_comment As System.Windows.Forms.TextBox
    Friend WithEvents lbl_comment As System.Windows.Forms.Label
    Friend WithEvents txt_due_date As System.Windows.Forms.TextBox
    Friend WithEvents lbl_due_date As System.Windows.Forms.Label
    Friend WithEvents txt_object As System.Windows.Forms.TextBox
    Friend WithEvents txt_date As System.Windows.Forms.TextBox
    Friend WithEvents lbl_object As System.Windows.Forms.Label
    Friend WithEvents lbl_date As System.Windows.Forms.Label
    Friend WithEvents txt_order_nb As System.Windows.Forms.TextBox
    Friend WithEvents lbl_order_nb As System.Windows.Forms.Label
    Friend WithEvents lbl_emission As System.Windows.Forms.Label
    Friend WithEvents txt_totalht_cur As System.Windows.Forms.TextBox
    Friend WithEvents txt_totalht As System.Windows.Forms.TextBox
    Friend WithEvents lbl_totalht As System.Windows.Forms.Label
    Friend WithEvents txt_contact As System.Windows.Forms.TextBox
    Friend WithEvents lbl_contact_main As System.Windows.Forms.Label
    Friend WithEvents txt_customer As System.Windows.Forms.TextBox
    Friend WithEvents lbl_customer_main As System.Windows.Forms.Label
    Friend WithEvents lbl_id As System.Windows.Forms.Label
    Friend WithEvents lbl_detail_main As System.Windows.Forms.Label
    Friend WithEvents txt_note As System.Windows.Forms.TextBox
    Friend WithEvents lbl_note_main As System.Windows.Forms.Label
    Friend WithEvents gbx_language As System.Windows.Forms.GroupBox
    Friend WithEvents rb_language_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_language_1 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_detail_total As System.Windows.Forms.Label
    Friend WithEvents bt_validate As System.Windows.Forms.Button
    Friend WithEvents bt_cancel As System.Windows.Forms.Button
    Friend WithEvents lbl_cur As System.Windows.Forms.Label
    Public WithEvents bt_cur As System.Windows.Forms.Button
    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_lbl_rate As System.Windows.Forms.Label
    Friend WithEvents h_est_cont As System.Windows.Forms.Label
    Friend WithEvents h_est_cust As System.Windows.Forms.Label
    Friend WithEvents h_est_cust_type As System.Windows.Forms.Label
    Friend WithEvents h_est_flt As System.Windows.Forms.Label
    Friend WithEvents h_est_year As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_prs As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_ord As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_cont As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_cust As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Public WithEvents dgv_detail As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_profil As System.Windows.Forms.Label
    Friend WithEvents lst_profil As System.Windows.Forms.ComboBox
    Friend WithEvents bt_dlt As System.Windows.Forms.Button
    Friend WithEvents col_est_sel As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents col_cat_lst As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_lng_s_lst As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_lng_t_lst As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_dtl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_est As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_ord As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_cat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_lng_s As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_lng_t As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents lst_customers As System.Windows.Forms.ComboBox
End Class
