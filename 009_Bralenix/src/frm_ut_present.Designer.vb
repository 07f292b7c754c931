<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_ut_present
    Inherits Bralenix.frm_01_cfg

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_ut_present))
        Me.lbl_font = New System.Windows.Forms.Label
        Me.lbl_color = New System.Windows.Forms.Label
        Me.lst_font = New System.Windows.Forms.ComboBox
        Me.lst_clr_fond = New System.Windows.Forms.ComboBox
        Me.lbl_main_2 = New System.Windows.Forms.Label
        Me.lbl_clr_fond = New System.Windows.Forms.Label
        Me.lbl_clr_pnl = New System.Windows.Forms.Label
        Me.lst_clr_pnl = New System.Windows.Forms.ComboBox
        Me.bt_df_font = New System.Windows.Forms.Button
        Me.bt_df_fond = New System.Windows.Forms.Button
        Me.bt_df_pnl = New System.Windows.Forms.Button
        Me.lst_clr_tbp = New System.Windows.Forms.ComboBox
        Me.lst_clr_bt_fr = New System.Windows.Forms.ComboBox
        Me.lst_clr_bt_bg = New System.Windows.Forms.ComboBox
        Me.lbl_clr_tbp = New System.Windows.Forms.Label
        Me.lbl_clr_bt_fr = New System.Windows.Forms.Label
        Me.lbl_clr_bt_bg = New System.Windows.Forms.Label
        Me.bt_df_tbp = New System.Windows.Forms.Button
        Me.bt_df_bt_fr = New System.Windows.Forms.Button
        Me.bt_df_bt_bg = New System.Windows.Forms.Button
        Me.lbl_buttons = New System.Windows.Forms.Label
        Me.bt_df_nb = New System.Windows.Forms.Button
        Me.lbl_clr_nb = New System.Windows.Forms.Label
        Me.lst_clr_nb = New System.Windows.Forms.ComboBox
        Me.lbl_ex_fond = New System.Windows.Forms.Label
        Me.lbl_ex_pnl = New System.Windows.Forms.Label
        Me.lbl_ex_tbp = New System.Windows.Forms.Label
        Me.lbl_ex_nb = New System.Windows.Forms.Label
        Me.lbl_ex_bt_fr = New System.Windows.Forms.Label
        Me.lbl_ex_bt_bg = New System.Windows.Forms.Label
        Me.tbp = New System.Windows.Forms.TabControl
        Me.tbp_1 = New System.Windows.Forms.TabPage
        Me.pnl_b.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        Me.lbl_main.SuspendLayout()
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbp.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_b
        '
        Me.pnl_b.Location = New System.Drawing.Point(0, 515)
        Me.pnl_b.Size = New System.Drawing.Size(500, 0)
        '
        'lbl_type
        '
        Me.lbl_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_type.Location = New System.Drawing.Point(20, 7)
        Me.lbl_type.Size = New System.Drawing.Size(117, 20)
        Me.lbl_type.Text = "Configuration"
        '
        'pnl_a
        '
        Me.pnl_a.Location = New System.Drawing.Point(0, 0)
        Me.pnl_a.Size = New System.Drawing.Size(500, 0)
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_subtitle.Location = New System.Drawing.Point(250, 48)
        Me.lbl_subtitle.Size = New System.Drawing.Size(230, 20)
        Me.lbl_subtitle.Text = ""
        '
        'lbl_title
        '
        Me.lbl_title.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_title.Location = New System.Drawing.Point(250, 20)
        Me.lbl_title.Size = New System.Drawing.Size(230, 25)
        '
        'pnl_c
        '
        Me.pnl_c.Location = New System.Drawing.Point(345, 130)
        Me.pnl_c.MinimumSize = New System.Drawing.Size(0, 375)
        Me.pnl_c.Size = New System.Drawing.Size(155, 375)
        '
        'lbl_counter
        '
        Me.lbl_counter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.lbl_counter.Location = New System.Drawing.Point(0, 0)
        Me.lbl_counter.Size = New System.Drawing.Size(325, 0)
        '
        'lbl_main
        '
        Me.lbl_main.Controls.Add(Me.lbl_counter)
        Me.lbl_main.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.lbl_main.Location = New System.Drawing.Point(20, 120)
        Me.lbl_main.Size = New System.Drawing.Size(325, 0)
        Me.lbl_main.Text = ""
        '
        'lbl_info
        '
        Me.lbl_info.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Italic)
        Me.lbl_info.Location = New System.Drawing.Point(20, 5)
        Me.lbl_info.Size = New System.Drawing.Size(200, 17)
        '
        'pct_help
        '
        Me.pct_help.Image = My.Resources.Resources.help
        Me.pct_help.Location = New System.Drawing.Point(462, 5)
        '
        'lbl_font
        '
        Me.lbl_font.Location = New System.Drawing.Point(529, 20)
        Me.lbl_font.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_font.Name = "lbl_font"
        Me.lbl_font.Size = New System.Drawing.Size(46, 18)
        Me.lbl_font.TabIndex = 59
        Me.lbl_font.Text = "lbl_font"
        Me.lbl_font.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_color
        '
        Me.lbl_color.Location = New System.Drawing.Point(529, 87)
        Me.lbl_color.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_color.Name = "lbl_color"
        Me.lbl_color.Size = New System.Drawing.Size(46, 18)
        Me.lbl_color.TabIndex = 62
        Me.lbl_color.Text = "lbl_color"
        Me.lbl_color.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lst_font
        '
        Me.lst_font.BackColor = System.Drawing.SystemColors.Window
        Me.lst_font.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_font.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_font.FormattingEnabled = True
        Me.lst_font.Location = New System.Drawing.Point(613, 20)
        Me.lst_font.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_font.Name = "lst_font"
        Me.lst_font.Size = New System.Drawing.Size(46, 21)
        Me.lst_font.TabIndex = 1
        '
        'lst_clr_fond
        '
        Me.lst_clr_fond.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.lst_clr_fond.BackColor = System.Drawing.SystemColors.Window
        Me.lst_clr_fond.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_clr_fond.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_clr_fond.FormattingEnabled = True
        Me.lst_clr_fond.Location = New System.Drawing.Point(558, 127)
        Me.lst_clr_fond.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_clr_fond.Name = "lst_clr_fond"
        Me.lst_clr_fond.Size = New System.Drawing.Size(46, 21)
        Me.lst_clr_fond.TabIndex = 2
        '
        'lbl_main_2
        '
        Me.lbl_main_2.Location = New System.Drawing.Point(529, 48)
        Me.lbl_main_2.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_main_2.Name = "lbl_main_2"
        Me.lbl_main_2.Size = New System.Drawing.Size(77, 18)
        Me.lbl_main_2.TabIndex = 64
        Me.lbl_main_2.Text = "lbl_main_2"
        Me.lbl_main_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_clr_fond
        '
        Me.lbl_clr_fond.Location = New System.Drawing.Point(484, 130)
        Me.lbl_clr_fond.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_clr_fond.Name = "lbl_clr_fond"
        Me.lbl_clr_fond.Size = New System.Drawing.Size(59, 18)
        Me.lbl_clr_fond.TabIndex = 65
        Me.lbl_clr_fond.Text = "lbl_clr_fond"
        Me.lbl_clr_fond.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_clr_pnl
        '
        Me.lbl_clr_pnl.Location = New System.Drawing.Point(484, 162)
        Me.lbl_clr_pnl.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_clr_pnl.Name = "lbl_clr_pnl"
        Me.lbl_clr_pnl.Size = New System.Drawing.Size(67, 18)
        Me.lbl_clr_pnl.TabIndex = 66
        Me.lbl_clr_pnl.Text = "lbl_clr_pnl"
        Me.lbl_clr_pnl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lst_clr_pnl
        '
        Me.lst_clr_pnl.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.lst_clr_pnl.BackColor = System.Drawing.SystemColors.Window
        Me.lst_clr_pnl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_clr_pnl.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_clr_pnl.FormattingEnabled = True
        Me.lst_clr_pnl.Location = New System.Drawing.Point(558, 159)
        Me.lst_clr_pnl.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_clr_pnl.Name = "lst_clr_pnl"
        Me.lst_clr_pnl.Size = New System.Drawing.Size(46, 21)
        Me.lst_clr_pnl.TabIndex = 67
        '
        'bt_df_font
        '
        Me.bt_df_font.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.bt_df_font.FlatAppearance.BorderSize = 0
        Me.bt_df_font.Location = New System.Drawing.Point(672, 20)
        Me.bt_df_font.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_df_font.Name = "bt_df_font"
        Me.bt_df_font.Size = New System.Drawing.Size(75, 23)
        Me.bt_df_font.TabIndex = 68
        Me.bt_df_font.TabStop = False
        Me.bt_df_font.Text = "bt_df_font"
        Me.bt_df_font.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_df_font.UseVisualStyleBackColor = True
        '
        'bt_df_fond
        '
        Me.bt_df_fond.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.bt_df_fond.FlatAppearance.BorderSize = 0
        Me.bt_df_fond.Location = New System.Drawing.Point(631, 125)
        Me.bt_df_fond.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_df_fond.Name = "bt_df_fond"
        Me.bt_df_fond.Size = New System.Drawing.Size(75, 23)
        Me.bt_df_fond.TabIndex = 69
        Me.bt_df_fond.TabStop = False
        Me.bt_df_fond.Text = "bt_df_fond"
        Me.bt_df_fond.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_df_fond.UseVisualStyleBackColor = True
        '
        'bt_df_pnl
        '
        Me.bt_df_pnl.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.bt_df_pnl.FlatAppearance.BorderSize = 0
        Me.bt_df_pnl.Location = New System.Drawing.Point(631, 157)
        Me.bt_df_pnl.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_df_pnl.Name = "bt_df_pnl"
        Me.bt_df_pnl.Size = New System.Drawing.Size(75, 23)
        Me.bt_df_pnl.TabIndex = 70
        Me.bt_df_pnl.TabStop = False
        Me.bt_df_pnl.Text = "bt_df_pnl"
        Me.bt_df_pnl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_df_pnl.UseVisualStyleBackColor = True
        '
        'lst_clr_tbp
        '
        Me.lst_clr_tbp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.lst_clr_tbp.BackColor = System.Drawing.SystemColors.Window
        Me.lst_clr_tbp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_clr_tbp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_clr_tbp.FormattingEnabled = True
        Me.lst_clr_tbp.Location = New System.Drawing.Point(558, 198)
        Me.lst_clr_tbp.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_clr_tbp.Name = "lst_clr_tbp"
        Me.lst_clr_tbp.Size = New System.Drawing.Size(46, 21)
        Me.lst_clr_tbp.TabIndex = 71
        '
        'lst_clr_bt_fr
        '
        Me.lst_clr_bt_fr.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.lst_clr_bt_fr.BackColor = System.Drawing.SystemColors.Window
        Me.lst_clr_bt_fr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_clr_bt_fr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_clr_bt_fr.FormattingEnabled = True
        Me.lst_clr_bt_fr.Location = New System.Drawing.Point(546, 285)
        Me.lst_clr_bt_fr.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_clr_bt_fr.Name = "lst_clr_bt_fr"
        Me.lst_clr_bt_fr.Size = New System.Drawing.Size(46, 21)
        Me.lst_clr_bt_fr.TabIndex = 72
        '
        'lst_clr_bt_bg
        '
        Me.lst_clr_bt_bg.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.lst_clr_bt_bg.BackColor = System.Drawing.SystemColors.Window
        Me.lst_clr_bt_bg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_clr_bt_bg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_clr_bt_bg.FormattingEnabled = True
        Me.lst_clr_bt_bg.Location = New System.Drawing.Point(546, 319)
        Me.lst_clr_bt_bg.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_clr_bt_bg.Name = "lst_clr_bt_bg"
        Me.lst_clr_bt_bg.Size = New System.Drawing.Size(46, 21)
        Me.lst_clr_bt_bg.TabIndex = 73
        '
        'lbl_clr_tbp
        '
        Me.lbl_clr_tbp.Location = New System.Drawing.Point(494, 198)
        Me.lbl_clr_tbp.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_clr_tbp.Name = "lbl_clr_tbp"
        Me.lbl_clr_tbp.Size = New System.Drawing.Size(57, 18)
        Me.lbl_clr_tbp.TabIndex = 74
        Me.lbl_clr_tbp.Text = "lbl_clr_tbp"
        Me.lbl_clr_tbp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_clr_bt_fr
        '
        Me.lbl_clr_bt_fr.Location = New System.Drawing.Point(482, 285)
        Me.lbl_clr_bt_fr.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_clr_bt_fr.Name = "lbl_clr_bt_fr"
        Me.lbl_clr_bt_fr.Size = New System.Drawing.Size(62, 18)
        Me.lbl_clr_bt_fr.TabIndex = 75
        Me.lbl_clr_bt_fr.Text = "lbl_clr_bt_fr"
        Me.lbl_clr_bt_fr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_clr_bt_bg
        '
        Me.lbl_clr_bt_bg.Location = New System.Drawing.Point(482, 322)
        Me.lbl_clr_bt_bg.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_clr_bt_bg.Name = "lbl_clr_bt_bg"
        Me.lbl_clr_bt_bg.Size = New System.Drawing.Size(67, 18)
        Me.lbl_clr_bt_bg.TabIndex = 76
        Me.lbl_clr_bt_bg.Text = "lbl_clr_bt_bg"
        Me.lbl_clr_bt_bg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bt_df_tbp
        '
        Me.bt_df_tbp.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.bt_df_tbp.FlatAppearance.BorderSize = 0
        Me.bt_df_tbp.Location = New System.Drawing.Point(631, 193)
        Me.bt_df_tbp.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_df_tbp.Name = "bt_df_tbp"
        Me.bt_df_tbp.Size = New System.Drawing.Size(75, 23)
        Me.bt_df_tbp.TabIndex = 77
        Me.bt_df_tbp.TabStop = False
        Me.bt_df_tbp.Text = "bt_df_tbp"
        Me.bt_df_tbp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_df_tbp.UseVisualStyleBackColor = True
        '
        'bt_df_bt_fr
        '
        Me.bt_df_bt_fr.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.bt_df_bt_fr.FlatAppearance.BorderSize = 0
        Me.bt_df_bt_fr.Location = New System.Drawing.Point(619, 280)
        Me.bt_df_bt_fr.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_df_bt_fr.Name = "bt_df_bt_fr"
        Me.bt_df_bt_fr.Size = New System.Drawing.Size(75, 23)
        Me.bt_df_bt_fr.TabIndex = 78
        Me.bt_df_bt_fr.TabStop = False
        Me.bt_df_bt_fr.Text = "bt_df_bt_fr"
        Me.bt_df_bt_fr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_df_bt_fr.UseVisualStyleBackColor = True
        '
        'bt_df_bt_bg
        '
        Me.bt_df_bt_bg.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.bt_df_bt_bg.FlatAppearance.BorderSize = 0
        Me.bt_df_bt_bg.Location = New System.Drawing.Point(619, 317)
        Me.bt_df_bt_bg.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_df_bt_bg.Name = "bt_df_bt_bg"
        Me.bt_df_bt_bg.Size = New System.Drawing.Size(75, 23)
        Me.bt_df_bt_bg.TabIndex = 79
        Me.bt_df_bt_bg.TabStop = False
        Me.bt_df_bt_bg.Text = "bt_df_bt_bg"
        Me.bt_df_bt_bg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_df_bt_bg.UseVisualStyleBackColor = True
        '
        'lbl_buttons
        '
        Me.lbl_buttons.Location = New System.Drawing.Point(462, 260)
        Me.lbl_buttons.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_buttons.Name = "lbl_buttons"
        Me.lbl_buttons.Size = New System.Drawing.Size(60, 18)
        Me.lbl_buttons.TabIndex = 80
        Me.lbl_buttons.Text = "lbl_buttons"
        Me.lbl_buttons.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bt_df_nb
        '
        Me.bt_df_nb.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.bt_df_nb.FlatAppearance.BorderSize = 0
        Me.bt_df_nb.Location = New System.Drawing.Point(619, 227)
        Me.bt_df_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_df_nb.Name = "bt_df_nb"
        Me.bt_df_nb.Size = New System.Drawing.Size(75, 23)
        Me.bt_df_nb.TabIndex = 83
        Me.bt_df_nb.TabStop = False
        Me.bt_df_nb.Text = "bt_df_nb"
        Me.bt_df_nb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_df_nb.UseVisualStyleBackColor = True
        '
        'lbl_clr_nb
        '
        Me.lbl_clr_nb.Location = New System.Drawing.Point(482, 232)
        Me.lbl_clr_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_clr_nb.Name = "lbl_clr_nb"
        Me.lbl_clr_nb.Size = New System.Drawing.Size(57, 18)
        Me.lbl_clr_nb.TabIndex = 82
        Me.lbl_clr_nb.Text = "lbl_clr_nb"
        Me.lbl_clr_nb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lst_clr_nb
        '
        Me.lst_clr_nb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.lst_clr_nb.BackColor = System.Drawing.SystemColors.Window
        Me.lst_clr_nb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_clr_nb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_clr_nb.FormattingEnabled = True
        Me.lst_clr_nb.Location = New System.Drawing.Point(546, 232)
        Me.lst_clr_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_clr_nb.Name = "lst_clr_nb"
        Me.lst_clr_nb.Size = New System.Drawing.Size(46, 21)
        Me.lst_clr_nb.TabIndex = 81
        '
        'lbl_ex_fond
        '
        Me.lbl_ex_fond.Location = New System.Drawing.Point(258, 48)
        Me.lbl_ex_fond.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ex_fond.Name = "lbl_ex_fond"
        Me.lbl_ex_fond.Size = New System.Drawing.Size(72, 18)
        Me.lbl_ex_fond.TabIndex = 84
        Me.lbl_ex_fond.Text = "lbl_ex_fond"
        Me.lbl_ex_fond.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ex_pnl
        '
        Me.lbl_ex_pnl.Location = New System.Drawing.Point(258, 78)
        Me.lbl_ex_pnl.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ex_pnl.Name = "lbl_ex_pnl"
        Me.lbl_ex_pnl.Size = New System.Drawing.Size(72, 18)
        Me.lbl_ex_pnl.TabIndex = 86
        Me.lbl_ex_pnl.Text = "lbl_ex_pnl"
        Me.lbl_ex_pnl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ex_tbp
        '
        Me.lbl_ex_tbp.Location = New System.Drawing.Point(258, 102)
        Me.lbl_ex_tbp.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ex_tbp.Name = "lbl_ex_tbp"
        Me.lbl_ex_tbp.Size = New System.Drawing.Size(72, 18)
        Me.lbl_ex_tbp.TabIndex = 87
        Me.lbl_ex_tbp.Text = "lbl_ex_tbp"
        Me.lbl_ex_tbp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ex_nb
        '
        Me.lbl_ex_nb.Location = New System.Drawing.Point(258, 130)
        Me.lbl_ex_nb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ex_nb.Name = "lbl_ex_nb"
        Me.lbl_ex_nb.Size = New System.Drawing.Size(57, 18)
        Me.lbl_ex_nb.TabIndex = 88
        Me.lbl_ex_nb.Text = "lbl_ex_nb"
        Me.lbl_ex_nb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ex_bt_fr
        '
        Me.lbl_ex_bt_fr.Location = New System.Drawing.Point(258, 193)
        Me.lbl_ex_bt_fr.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ex_bt_fr.Name = "lbl_ex_bt_fr"
        Me.lbl_ex_bt_fr.Size = New System.Drawing.Size(72, 18)
        Me.lbl_ex_bt_fr.TabIndex = 89
        Me.lbl_ex_bt_fr.Text = "lbl_ex_bt_fr"
        Me.lbl_ex_bt_fr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ex_bt_bg
        '
        Me.lbl_ex_bt_bg.Location = New System.Drawing.Point(258, 227)
        Me.lbl_ex_bt_bg.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ex_bt_bg.Name = "lbl_ex_bt_bg"
        Me.lbl_ex_bt_bg.Size = New System.Drawing.Size(72, 18)
        Me.lbl_ex_bt_bg.TabIndex = 90
        Me.lbl_ex_bt_bg.Text = "lbl_ex_bt_bg"
        Me.lbl_ex_bt_bg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbp
        '
        Me.tbp.Controls.Add(Me.tbp_1)
        Me.tbp.Location = New System.Drawing.Point(69, 237)
        Me.tbp.Name = "tbp"
        Me.tbp.SelectedIndex = 0
        Me.tbp.Size = New System.Drawing.Size(131, 40)
        Me.tbp.TabIndex = 91
        '
        'tbp_1
        '
        Me.tbp_1.Location = New System.Drawing.Point(4, 22)
        Me.tbp_1.Name = "tbp_1"
        Me.tbp_1.Padding = New System.Windows.Forms.Padding(3)
        Me.tbp_1.Size = New System.Drawing.Size(123, 14)
        Me.tbp_1.TabIndex = 0
        Me.tbp_1.Text = "tbp_1"
        Me.tbp_1.UseVisualStyleBackColor = True
        '
        'frm_ut_present
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(694, 571)
        Me.Controls.Add(Me.tbp)
        Me.Controls.Add(Me.lbl_ex_bt_bg)
        Me.Controls.Add(Me.lbl_ex_bt_fr)
        Me.Controls.Add(Me.lbl_ex_nb)
        Me.Controls.Add(Me.lbl_ex_tbp)
        Me.Controls.Add(Me.lbl_ex_pnl)
        Me.Controls.Add(Me.lbl_ex_fond)
        Me.Controls.Add(Me.bt_df_nb)
        Me.Controls.Add(Me.lbl_clr_nb)
        Me.Controls.Add(Me.lst_clr_nb)
        Me.Controls.Add(Me.lbl_buttons)
        Me.Controls.Add(Me.bt_df_bt_bg)
        Me.Controls.Add(Me.bt_df_bt_fr)
        Me.Controls.Add(Me.bt_df_tbp)
        Me.Controls.Add(Me.lbl_clr_bt_bg)
        Me.Controls.Add(Me.lbl_clr_bt_fr)
        Me.Controls.Add(Me.lbl_clr_tbp)
        Me.Controls.Add(Me.lst_clr_bt_bg)
        Me.Controls.Add(Me.lst_clr_bt_fr)
        Me.Controls.Add(Me.lst_clr_tbp)
        Me.Controls.Add(Me.bt_df_pnl)
        Me.Controls.Add(Me.bt_df_fond)
        Me.Controls.Add(Me.bt_df_font)
        Me.Controls.Add(Me.lst_clr_pnl)
        Me.Controls.Add(Me.lbl_clr_pnl)
        Me.Controls.Add(Me.lbl_clr_fond)
        Me.Controls.Add(Me.lbl_main_2)
        Me.Controls.Add(Me.lst_clr_fond)
        Me.Controls.Add(Me.lst_font)
        Me.Controls.Add(Me.lbl_color)
        Me.Controls.Add(Me.lbl_font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(700, 1200)
        Me.MinimumSize = New System.Drawing.Size(500, 600)
        Me.Name = "frm_ut_present"
        Me.Opacity = 0
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.lbl_main, 0)
        Me.Controls.SetChildIndex(Me.lbl_info, 0)
        Me.Controls.SetChildIndex(Me.pct_help, 0)
        Me.Controls.SetChildIndex(Me.lbl_font, 0)
        Me.Controls.SetChildIndex(Me.lbl_color, 0)
        Me.Controls.SetChildIndex(Me.lst_font, 0)
        Me.Controls.SetChildIndex(Me.lst_clr_fond, 0)
        Me.Controls.SetChildIndex(Me.lbl_main_2, 0)
        Me.Controls.SetChildIndex(Me.lbl_clr_fond, 0)
        Me.Controls.SetChildIndex(Me.lbl_clr_pnl, 0)
        Me.Controls.SetChildIndex(Me.lst_clr_pnl, 0)
        Me.Controls.SetChildIndex(Me.bt_df_font, 0)
        Me.Controls.SetChildIndex(Me.bt_df_fond, 0)
        Me.Controls.SetChildIndex(Me.bt_df_pnl, 0)
        Me.Controls.SetChildIndex(Me.lst_clr_tbp, 0)
        Me.Controls.SetChildIndex(Me.lst_clr_bt_fr, 0)
        Me.Controls.SetChildIndex(Me.lst_clr_bt_bg, 0)
        Me.Controls.SetChildIndex(Me.lbl_clr_tbp, 0)
        Me.Controls.SetChildIndex(Me.lbl_clr_bt_fr, 0)
        Me.Controls.SetChildIndex(Me.lbl_clr_bt_bg, 0)
        Me.Controls.SetChildIndex(Me.bt_df_tbp, 0)
        Me.Controls.SetChildIndex(Me.bt_df_bt_fr, 0)
        Me.Controls.SetChildIndex(Me.bt_df_bt_bg, 0)
        Me.Controls.SetChildIndex(Me.lbl_buttons, 0)
        Me.Controls.SetChildIndex(Me.lst_clr_nb, 0)
        Me.Controls.SetChildIndex(Me.lbl_clr_nb, 0)
        Me.Controls.SetChildIndex(Me.bt_df_nb, 0)
        Me.Controls.SetChildIndex(Me.lbl_ex_fond, 0)
        Me.Controls.SetChildIndex(Me.lbl_ex_pnl, 0)
        Me.Controls.SetChildIndex(Me.lbl_ex_tbp, 0)
        Me.Controls.SetChildIndex(Me.lbl_ex_nb, 0)
        Me.Controls.SetChildIndex(Me.lbl_ex_bt_fr, 0)
        Me.Controls.SetChildIndex(Me.lbl_ex_bt_bg, 0)
        Me.Controls.SetChildIndex(Me.tbp, 0)
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        Me.pnl_a.ResumeLayout(False)
        Me.lbl_main.ResumeLayout(False)
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbp.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents lbl_font As System.Windows.Forms.Label
    Public WithEvents lbl_color As System.Windows.Forms.Label
    Public WithEvents lst_font As System.Windows.Forms.ComboBox
    Public WithEvents lst_clr_fond As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_main_2 As System.Windows.Forms.Label
    Public WithEvents lbl_clr_fond As System.Windows.Forms.Label
    Public WithEvents lbl_clr_pnl As System.Windows.Forms.Label
    Public WithEvents lst_clr_pnl As System.Windows.Forms.ComboBox
    Public WithEvents bt_df_font As System.Windows.Forms.Button
    Public WithEvents bt_df_fond As System.Windows.Forms.Button
    Public WithEvents bt_df_pnl As System.Windows.Forms.Button
    Public WithEvents lst_clr_tbp As System.Windows.Forms.ComboBox
    Public WithEvents lst_clr_bt_fr As System.Windows.Forms.ComboBox
    Public WithEvents lst_clr_bt_bg As System.Windows.Forms.ComboBox
    Public WithEvents lbl_clr_tbp As System.Windows.Forms.Label
    Public WithEvents lbl_clr_bt_fr As System.Windows.Forms.Label
    Public WithEvents lbl_clr_bt_bg As System.Windows.Forms.Label
    Public WithEvents bt_df_tbp As System.Windows.Forms.Button
    Public WithEvents bt_df_bt_fr As System.Windows.Forms.Button
    Public WithEvents bt_df_bt_bg As System.Windows.Forms.Button
    Public WithEvents lbl_buttons As System.Windows.Forms.Label
    Public WithEvents bt_df_nb As System.Windows.Forms.Button
    Public WithEvents lbl_clr_nb As System.Windows.Forms.Label
    Public WithEvents lst_clr_nb As System.Windows.Forms.ComboBox
    Public WithEvents lbl_ex_fond As System.Windows.Forms.Label
    Public WithEvents lbl_ex_pnl As System.Windows.Forms.Label
    Public WithEvents lbl_ex_tbp As System.Windows.Forms.Label
    Public WithEvents lbl_ex_nb As System.Windows.Forms.Label
    Public WithEvents lbl_ex_bt_fr As System.Windows.Forms.Label
    Public WithEvents lbl_ex_bt_bg As System.Windows.Forms.Label
    Friend WithEvents tbp As System.Windows.Forms.TabControl
    Friend WithEvents tbp_1 As System.Windows.Forms.TabPage
End Class
