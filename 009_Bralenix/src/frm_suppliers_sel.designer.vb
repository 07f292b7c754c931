<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_suppliers_sel
    Inherits Bralenix.frm_01_mod

    'Form reprend la méthode Dispose pour nettoyer la liste des composants.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_suppliers_sel))
        Me.dgv_services = New System.Windows.Forms.DataGridView()
        Me.dgv_services_col_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_services_col_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_services_col_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_services_col_4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_services_col_5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_services_col_6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_services_col_7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_services_col_8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_services_col_9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_services_col_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gbx_selection = New System.Windows.Forms.GroupBox()
        Me.chb_sim = New System.Windows.Forms.CheckBox()
        Me.chb_con = New System.Windows.Forms.CheckBox()
        Me.chb_judge = New System.Windows.Forms.CheckBox()
        Me.chb_cat = New System.Windows.Forms.CheckBox()
        Me.lbl_sim = New System.Windows.Forms.Label()
        Me.lbl_con = New System.Windows.Forms.Label()
        Me.lbl_judge = New System.Windows.Forms.Label()
        Me.lbl_cat = New System.Windows.Forms.Label()
        Me.lbl_l_target = New System.Windows.Forms.Label()
        Me.lbl_l_source = New System.Windows.Forms.Label()
        Me.lst_l_target = New System.Windows.Forms.ComboBox()
        Me.lst_l_source = New System.Windows.Forms.ComboBox()
        Me.bt_research = New System.Windows.Forms.Button()
        Me.bt_all = New System.Windows.Forms.Button()
        Me.h_pnl = New System.Windows.Forms.Panel()
        Me.h_lbl_id = New System.Windows.Forms.Label()
        Me.rpv = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.tbc_1.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        Me.pnl_b.SuspendLayout()
        Me.pnl_c.SuspendLayout()
        Me.tbp_01.SuspendLayout()
        Me.gbx_list.SuspendLayout()
        Me.lbl_main.SuspendLayout()
        CType(Me.dgv_services, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_selection.SuspendLayout()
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
        Me.tbp_02.Location = New System.Drawing.Point(4, 29)
        Me.tbp_02.Size = New System.Drawing.Size(866, 454)
        '
        'tbp_03
        '
        Me.tbp_03.Location = New System.Drawing.Point(4, 29)
        Me.tbp_03.Size = New System.Drawing.Size(866, 454)
        '
        'tbp_04
        '
        Me.tbp_04.Location = New System.Drawing.Point(4, 29)
        Me.tbp_04.Size = New System.Drawing.Size(866, 454)
        '
        'tbp_05
        '
        Me.tbp_05.Location = New System.Drawing.Point(4, 29)
        Me.tbp_05.Size = New System.Drawing.Size(866, 454)
        '
        'pnl_a
        '
        Me.pnl_a.Location = New System.Drawing.Point(0, 0)
        Me.pnl_a.Size = New System.Drawing.Size(1093, 0)
        '
        'lst_selection
        '
        Me.lst_selection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lst_selection.Location = New System.Drawing.Point(30, 48)
        Me.lst_selection.Size = New System.Drawing.Size(180, 21)
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_subtitle.Location = New System.Drawing.Point(546, 48)
        Me.lbl_subtitle.Size = New System.Drawing.Size(526, 21)
        '
        'lbl_title
        '
        Me.lbl_title.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_title.Location = New System.Drawing.Point(546, 20)
        Me.lbl_title.Size = New System.Drawing.Size(526, 25)
        '
        'pnl_b
        '
        Me.pnl_b.Location = New System.Drawing.Point(0, 612)
        Me.pnl_b.Size = New System.Drawing.Size(1093, 0)
        '
        'lbl_type
        '
        Me.lbl_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_type.Location = New System.Drawing.Point(30, 7)
        Me.lbl_type.Size = New System.Drawing.Size(71, 20)
        '
        'pnl_c
        '
        Me.pnl_c.Location = New System.Drawing.Point(904, 130)
        Me.pnl_c.MinimumSize = New System.Drawing.Size(0, 375)
        Me.pnl_c.Size = New System.Drawing.Size(189, 462)
        '
        'bt_close
        '
        Me.bt_close.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_close.FlatAppearance.BorderSize = 0
        Me.bt_close.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_close.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_close.Location = New System.Drawing.Point(94, 462)
        Me.bt_close.Size = New System.Drawing.Size(0, 0)
        Me.bt_close.Text = "&Fermer"
        '
        'bt_view
        '
        Me.bt_view.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_view.FlatAppearance.BorderSize = 0
        Me.bt_view.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_view.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_view.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_view.Location = New System.Drawing.Point(94, 199)
        Me.bt_view.Size = New System.Drawing.Size(0, 0)
        Me.bt_view.Text = "&Apperçu"
        '
        'bt_print
        '
        Me.bt_print.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_print.FlatAppearance.BorderSize = 0
        Me.bt_print.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_print.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_print.Location = New System.Drawing.Point(94, 185)
        Me.bt_print.Size = New System.Drawing.Size(0, 0)
        Me.bt_print.Text = "Im&primer"
        '
        'bt_option
        '
        Me.bt_option.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_option.FlatAppearance.BorderSize = 0
        Me.bt_option.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_option.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_option.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_option.Location = New System.Drawing.Point(94, 0)
        Me.bt_option.Size = New System.Drawing.Size(0, 0)
        Me.bt_option.Text = "Option"
        '
        'tbp_01
        '
        Me.tbp_01.Controls.Add(Me.lbl_main)
        Me.tbp_01.Controls.Add(Me.gbx_list)
        Me.tbp_01.Location = New System.Drawing.Point(4, 29)
        Me.tbp_01.Size = New System.Drawing.Size(866, 454)
        '
        'txt_2
        '
        Me.txt_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txt_2.Location = New System.Drawing.Point(44, 79)
        Me.txt_2.Size = New System.Drawing.Size(350, 14)
        '
        'gbx_list
        '
        Me.gbx_list.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.gbx_list.Location = New System.Drawing.Point(44, 3)
        Me.gbx_list.Size = New System.Drawing.Size(600, 40)
        '
        'rb_list_6
        '
        Me.rb_list_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_6.Location = New System.Drawing.Point(500, 16)
        '
        'rb_list_5
        '
        Me.rb_list_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_5.Location = New System.Drawing.Point(400, 16)
        '
        'rb_list_4
        '
        Me.rb_list_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_4.Location = New System.Drawing.Point(300, 16)
        '
        'rb_list_3
        '
        Me.rb_list_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_3.Location = New System.Drawing.Point(200, 16)
        '
        'rb_list_2
        '
        Me.rb_list_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_2.Location = New System.Drawing.Point(100, 16)
        '
        'rb_list_1
        '
        Me.rb_list_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.rb_list_1.Location = New System.Drawing.Point(8, 16)
        '
        'lbl_main
        '
        Me.lbl_main.Controls.Add(Me.lbl_counter)
        Me.lbl_main.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.lbl_main.Location = New System.Drawing.Point(44, 50)
        Me.lbl_main.Size = New System.Drawing.Size(787, 0)
        Me.lbl_main.Text = ""
        '
        'lbl_counter
        '
        Me.lbl_counter.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_counter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.lbl_counter.Location = New System.Drawing.Point(752, 0)
        Me.lbl_counter.Size = New System.Drawing.Size(35, 0)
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
        Me.dgv_services.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_services_col_1, Me.dgv_services_col_2, Me.dgv_services_col_3, Me.dgv_services_col_4, Me.dgv_services_col_5, Me.dgv_services_col_6, Me.dgv_services_col_7, Me.dgv_services_col_8, Me.dgv_services_col_9, Me.dgv_services_col_id})
        Me.dgv_services.EnableHeadersVisualStyles = False
        Me.dgv_services.Location = New System.Drawing.Point(1115, 20)
        Me.dgv_services.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_services.Name = "dgv_services"
        Me.dgv_services.ReadOnly = True
        Me.dgv_services.RowHeadersVisible = False
        Me.dgv_services.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_services.Size = New System.Drawing.Size(134, 24)
        Me.dgv_services.TabIndex = 52
        Me.dgv_services.TabStop = False
        '
        'dgv_services_col_1
        '
        Me.dgv_services_col_1.HeaderText = "dgv_services_col_1"
        Me.dgv_services_col_1.Name = "dgv_services_col_1"
        Me.dgv_services_col_1.ReadOnly = True
        '
        'dgv_services_col_2
        '
        Me.dgv_services_col_2.HeaderText = "dgv_services_col_2"
        Me.dgv_services_col_2.Name = "dgv_services_col_2"
        Me.dgv_services_col_2.ReadOnly = True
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
        Me.dgv_services_col_9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_services_col_9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_services_col_id
        '
        Me.dgv_services_col_id.HeaderText = "dgv_services_col_id"
        Me.dgv_services_col_id.Name = "dgv_services_col_id"
        Me.dgv_services_col_id.ReadOnly = True
        '
        'gbx_selection
        '
        Me.gbx_selection.Controls.Add(Me.chb_sim)
        Me.gbx_selection.Controls.Add(Me.chb_con)
        Me.gbx_selection.Controls.Add(Me.chb_judge)
        Me.gbx_selection.Controls.Add(Me.chb_cat)
        Me.gbx_selection.Controls.Add(Me.lbl_sim)
        Me.gbx_selection.Controls.Add(Me.lbl_con)
        Me.gbx_selection.Controls.Add(Me.lbl_judge)
        Me.gbx_selection.Controls.Add(Me.lbl_cat)
        Me.gbx_selection.Controls.Add(Me.lbl_l_target)
        Me.gbx_selection.Controls.Add(Me.lbl_l_source)
        Me.gbx_selection.Controls.Add(Me.lst_l_target)
        Me.gbx_selection.Controls.Add(Me.lst_l_source)
        Me.gbx_selection.Location = New System.Drawing.Point(1118, 60)
        Me.gbx_selection.Margin = New System.Windows.Forms.Padding(0)
        Me.gbx_selection.Name = "gbx_selection"
        Me.gbx_selection.Padding = New System.Windows.Forms.Padding(0)
        Me.gbx_selection.Size = New System.Drawing.Size(130, 182)
        Me.gbx_selection.TabIndex = 53
        Me.gbx_selection.TabStop = False
        Me.gbx_selection.Text = "gbx_selection"
        '
        'chb_sim
        '
        Me.chb_sim.Location = New System.Drawing.Point(65, 140)
        Me.chb_sim.Margin = New System.Windows.Forms.Padding(0)
        Me.chb_sim.Name = "chb_sim"
        Me.chb_sim.Size = New System.Drawing.Size(15, 15)
        Me.chb_sim.TabIndex = 67
        Me.chb_sim.TabStop = False
        Me.chb_sim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chb_sim.UseVisualStyleBackColor = True
        '
        'chb_con
        '
        Me.chb_con.Location = New System.Drawing.Point(65, 125)
        Me.chb_con.Margin = New System.Windows.Forms.Padding(0)
        Me.chb_con.Name = "chb_con"
        Me.chb_con.Size = New System.Drawing.Size(15, 15)
        Me.chb_con.TabIndex = 66
        Me.chb_con.TabStop = False
        Me.chb_con.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chb_con.UseVisualStyleBackColor = True
        '
        'chb_judge
        '
        Me.chb_judge.Location = New System.Drawing.Point(65, 110)
        Me.chb_judge.Margin = New System.Windows.Forms.Padding(0)
        Me.chb_judge.Name = "chb_judge"
        Me.chb_judge.Size = New System.Drawing.Size(15, 15)
        Me.chb_judge.TabIndex = 65
        Me.chb_judge.TabStop = False
        Me.chb_judge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chb_judge.UseVisualStyleBackColor = True
        '
        'chb_cat
        '
        Me.chb_cat.Location = New System.Drawing.Point(65, 92)
        Me.chb_cat.Margin = New System.Windows.Forms.Padding(0)
        Me.chb_cat.Name = "chb_cat"
        Me.chb_cat.Size = New System.Drawing.Size(15, 15)
        Me.chb_cat.TabIndex = 64
        Me.chb_cat.TabStop = False
        Me.chb_cat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chb_cat.UseVisualStyleBackColor = True
        '
        'lbl_sim
        '
        Me.lbl_sim.Location = New System.Drawing.Point(0, 139)
        Me.lbl_sim.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_sim.Name = "lbl_sim"
        Me.lbl_sim.Size = New System.Drawing.Size(65, 13)
        Me.lbl_sim.TabIndex = 63
        Me.lbl_sim.Text = "lbl_sim"
        Me.lbl_sim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_con
        '
        Me.lbl_con.Location = New System.Drawing.Point(0, 125)
        Me.lbl_con.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_con.Name = "lbl_con"
        Me.lbl_con.Size = New System.Drawing.Size(65, 13)
        Me.lbl_con.TabIndex = 62
        Me.lbl_con.Text = "lbl_con"
        Me.lbl_con.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_judge
        '
        Me.lbl_judge.Location = New System.Drawing.Point(0, 109)
        Me.lbl_judge.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_judge.Name = "lbl_judge"
        Me.lbl_judge.Size = New System.Drawing.Size(65, 13)
        Me.lbl_judge.TabIndex = 61
        Me.lbl_judge.Text = "lbl_judge"
        Me.lbl_judge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_cat
        '
        Me.lbl_cat.Location = New System.Drawing.Point(0, 93)
        Me.lbl_cat.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cat.Name = "lbl_cat"
        Me.lbl_cat.Size = New System.Drawing.Size(65, 13)
        Me.lbl_cat.TabIndex = 60
        Me.lbl_cat.Text = "lbl_cat"
        Me.lbl_cat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_l_target
        '
        Me.lbl_l_target.Location = New System.Drawing.Point(15, 52)
        Me.lbl_l_target.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_l_target.Name = "lbl_l_target"
        Me.lbl_l_target.Size = New System.Drawing.Size(65, 13)
        Me.lbl_l_target.TabIndex = 59
        Me.lbl_l_target.Text = "lbl_l_target"
        Me.lbl_l_target.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_l_source
        '
        Me.lbl_l_source.Location = New System.Drawing.Point(15, 13)
        Me.lbl_l_source.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_l_source.Name = "lbl_l_source"
        Me.lbl_l_source.Size = New System.Drawing.Size(65, 13)
        Me.lbl_l_source.TabIndex = 55
        Me.lbl_l_source.Text = "lbl_l_source"
        Me.lbl_l_source.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lst_l_target
        '
        Me.lst_l_target.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_l_target.FormattingEnabled = True
        Me.lst_l_target.Location = New System.Drawing.Point(18, 67)
        Me.lst_l_target.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_l_target.Name = "lst_l_target"
        Me.lst_l_target.Size = New System.Drawing.Size(97, 21)
        Me.lst_l_target.TabIndex = 58
        '
        'lst_l_source
        '
        Me.lst_l_source.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_l_source.FormattingEnabled = True
        Me.lst_l_source.Location = New System.Drawing.Point(13, 28)
        Me.lst_l_source.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_l_source.Name = "lst_l_source"
        Me.lst_l_source.Size = New System.Drawing.Size(97, 21)
        Me.lst_l_source.TabIndex = 56
        '
        'bt_research
        '
        Me.bt_research.Location = New System.Drawing.Point(1140, 252)
        Me.bt_research.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_research.Name = "bt_research"
        Me.bt_research.Size = New System.Drawing.Size(75, 23)
        Me.bt_research.TabIndex = 54
        Me.bt_research.Text = "bt_research"
        Me.bt_research.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_research.UseVisualStyleBackColor = True
        '
        'bt_all
        '
        Me.bt_all.Location = New System.Drawing.Point(1140, 287)
        Me.bt_all.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_all.Name = "bt_all"
        Me.bt_all.Size = New System.Drawing.Size(75, 23)
        Me.bt_all.TabIndex = 55
        Me.bt_all.Text = "bt_all"
        Me.bt_all.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_all.UseVisualStyleBackColor = True
        '
        'h_pnl
        '
        Me.h_pnl.Controls.Add(Me.h_lbl_id)
        Me.h_pnl.Location = New System.Drawing.Point(1142, 329)
        Me.h_pnl.Name = "h_pnl"
        Me.h_pnl.Size = New System.Drawing.Size(107, 122)
        Me.h_pnl.TabIndex = 113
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
        'rpv
        '
        Me.rpv.Location = New System.Drawing.Point(353, 23)
        Me.rpv.Name = "rpv"
        Me.rpv.Size = New System.Drawing.Size(299, 63)
        Me.rpv.TabIndex = 114
        '
        'frm_suppliers_sel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(1281, 663)
        Me.Controls.Add(Me.rpv)
        Me.Controls.Add(Me.h_pnl)
        Me.Controls.Add(Me.bt_all)
        Me.Controls.Add(Me.bt_research)
        Me.Controls.Add(Me.gbx_selection)
        Me.Controls.Add(Me.dgv_services)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1093, 692)
        Me.Name = "frm_suppliers_sel"
        Me.Opacity = 0.0R
        Me.Text = "IC-gestion"
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.tbc_1, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.dgv_services, 0)
        Me.Controls.SetChildIndex(Me.gbx_selection, 0)
        Me.Controls.SetChildIndex(Me.bt_research, 0)
        Me.Controls.SetChildIndex(Me.bt_all, 0)
        Me.Controls.SetChildIndex(Me.h_pnl, 0)
        Me.Controls.SetChildIndex(Me.rpv, 0)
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
        CType(Me.dgv_services, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_selection.ResumeLayout(False)
        Me.h_pnl.ResumeLayout(False)
        Me.h_pnl.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgv_services As System.Windows.Forms.DataGridView
    Friend WithEvents gbx_selection As System.Windows.Forms.GroupBox
    Friend WithEvents bt_research As System.Windows.Forms.Button
    Friend WithEvents lst_l_source As System.Windows.Forms.ComboBox
    Friend WithEvents lst_l_target As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_l_target As System.Windows.Forms.Label
    Friend WithEvents lbl_l_source As System.Windows.Forms.Label
    Friend WithEvents lbl_sim As System.Windows.Forms.Label
    Friend WithEvents lbl_con As System.Windows.Forms.Label
    Friend WithEvents lbl_judge As System.Windows.Forms.Label
    Friend WithEvents lbl_cat As System.Windows.Forms.Label
    Friend WithEvents chb_cat As System.Windows.Forms.CheckBox
    Friend WithEvents chb_sim As System.Windows.Forms.CheckBox
    Friend WithEvents chb_con As System.Windows.Forms.CheckBox
    Friend WithEvents chb_judge As System.Windows.Forms.CheckBox
    Friend WithEvents bt_all As System.Windows.Forms.Button
    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Friend WithEvents dgv_services_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_services_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rpv As Microsoft.Reporting.WinForms.ReportViewer
End Class
