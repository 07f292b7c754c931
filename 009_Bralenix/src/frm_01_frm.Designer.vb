<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_01_frm
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_01_frm))
        Me.pnl_a = New System.Windows.Forms.Panel
        Me.bt_account = New System.Windows.Forms.Button
        Me.pnl_pub = New System.Windows.Forms.Panel
        Me.pct_pub = New System.Windows.Forms.PictureBox
        Me.lbl_pub = New System.Windows.Forms.Label
        Me.lst_year = New System.Windows.Forms.ComboBox
        Me.lbl_subtitle = New System.Windows.Forms.Label
        Me.lbl_title = New System.Windows.Forms.Label
        Me.pnl_b = New System.Windows.Forms.Panel
        Me.bt_cmd_8 = New System.Windows.Forms.Button
        Me.pct_quit = New System.Windows.Forms.PictureBox
        Me.bt_cmd_4 = New System.Windows.Forms.Button
        Me.bt_cmd_7 = New System.Windows.Forms.Button
        Me.bt_cmd_3 = New System.Windows.Forms.Button
        Me.bt_cmd_6 = New System.Windows.Forms.Button
        Me.bt_cmd_2 = New System.Windows.Forms.Button
        Me.bt_cmd_5 = New System.Windows.Forms.Button
        Me.bt_cmd_1 = New System.Windows.Forms.Button
        Me.lbl_type = New System.Windows.Forms.Label
        Me.bt_liste = New System.Windows.Forms.Button
        Me.bt_option = New System.Windows.Forms.Button
        Me.bt_print = New System.Windows.Forms.Button
        Me.bt_view = New System.Windows.Forms.Button
        Me.bt_add = New System.Windows.Forms.Button
        Me.bt_modify = New System.Windows.Forms.Button
        Me.bt_delete = New System.Windows.Forms.Button
        Me.pnl_c = New System.Windows.Forms.Panel
        Me.lst_listing = New System.Windows.Forms.ListBox
        Me.cntm_frm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cntm_frm_list = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_frm_option = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_frm_print = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_frm_preview = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_frm_add = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_frm_modify = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_frm_delete = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_frm_separator_1 = New System.Windows.Forms.ToolStripSeparator
        Me.cntm_frm_exit = New System.Windows.Forms.ToolStripMenuItem
        Me.lbl_counter = New System.Windows.Forms.Label
        Me.pct_left = New System.Windows.Forms.PictureBox
        Me.pct_right = New System.Windows.Forms.PictureBox
        Me.tbp_10 = New System.Windows.Forms.TabPage
        Me.tbp_09 = New System.Windows.Forms.TabPage
        Me.tbp_08 = New System.Windows.Forms.TabPage
        Me.tbp_07 = New System.Windows.Forms.TabPage
        Me.tbp_06 = New System.Windows.Forms.TabPage
        Me.tbp_05 = New System.Windows.Forms.TabPage
        Me.tbp_04 = New System.Windows.Forms.TabPage
        Me.tbp_03 = New System.Windows.Forms.TabPage
        Me.tbp_02 = New System.Windows.Forms.TabPage
        Me.tbp_01 = New System.Windows.Forms.TabPage
        Me.txt_1 = New System.Windows.Forms.TextBox
        Me.tbc_1 = New System.Windows.Forms.TabControl
        Me.pnl_a.SuspendLayout()
        Me.pnl_pub.SuspendLayout()
        CType(Me.pct_pub, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_b.SuspendLayout()
        CType(Me.pct_quit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_c.SuspendLayout()
        Me.cntm_frm.SuspendLayout()
        CType(Me.pct_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_right, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbp_01.SuspendLayout()
        Me.tbc_1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_a
        '
        Me.pnl_a.Controls.Add(Me.bt_account)
        Me.pnl_a.Controls.Add(Me.pnl_pub)
        Me.pnl_a.Controls.Add(Me.lst_year)
        Me.pnl_a.Controls.Add(Me.lbl_subtitle)
        Me.pnl_a.Controls.Add(Me.lbl_title)
        Me.pnl_a.Location = New System.Drawing.Point(12, 12)
        Me.pnl_a.Name = "pnl_a"
        Me.pnl_a.Size = New System.Drawing.Size(178, 81)
        Me.pnl_a.TabIndex = 0
        '
        'bt_account
        '
        Me.bt_account.AutoSize = True
        Me.bt_account.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_account.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_account.Location = New System.Drawing.Point(59, 47)
        Me.bt_account.Name = "bt_account"
        Me.bt_account.Size = New System.Drawing.Size(73, 25)
        Me.bt_account.TabIndex = 9
        Me.bt_account.Text = "bt_account"
        Me.bt_account.UseVisualStyleBackColor = False
        '
        'pnl_pub
        '
        Me.pnl_pub.Controls.Add(Me.pct_pub)
        Me.pnl_pub.Controls.Add(Me.lbl_pub)
        Me.pnl_pub.Location = New System.Drawing.Point(52, 2)
        Me.pnl_pub.Name = "pnl_pub"
        Me.pnl_pub.Size = New System.Drawing.Size(68, 40)
        Me.pnl_pub.TabIndex = 8
        '
        'pct_pub
        '
        Me.pct_pub.ErrorImage = Nothing
        Me.pct_pub.InitialImage = Nothing
        Me.pct_pub.Location = New System.Drawing.Point(7, 4)
        Me.pct_pub.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_pub.Name = "pct_pub"
        Me.pct_pub.Size = New System.Drawing.Size(49, 14)
        Me.pct_pub.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pct_pub.TabIndex = 2
        Me.pct_pub.TabStop = False
        '
        'lbl_pub
        '
        Me.lbl_pub.Location = New System.Drawing.Point(8, 21)
        Me.lbl_pub.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_pub.Name = "lbl_pub"
        Me.lbl_pub.Size = New System.Drawing.Size(48, 15)
        Me.lbl_pub.TabIndex = 1
        Me.lbl_pub.Text = "lbl_pub"
        Me.lbl_pub.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lst_year
        '
        Me.lst_year.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lst_year.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_year.FormattingEnabled = True
        Me.lst_year.Location = New System.Drawing.Point(0, 27)
        Me.lst_year.Name = "lst_year"
        Me.lst_year.Size = New System.Drawing.Size(46, 21)
        Me.lst_year.TabIndex = 2
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.Location = New System.Drawing.Point(122, 27)
        Me.lbl_subtitle.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_subtitle.Name = "lbl_subtitle"
        Me.lbl_subtitle.Size = New System.Drawing.Size(56, 13)
        Me.lbl_subtitle.TabIndex = 1
        Me.lbl_subtitle.Text = "lbl_subtitle"
        Me.lbl_subtitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_title
        '
        Me.lbl_title.Location = New System.Drawing.Point(122, 5)
        Me.lbl_title.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_title.Name = "lbl_title"
        Me.lbl_title.Size = New System.Drawing.Size(39, 13)
        Me.lbl_title.TabIndex = 0
        Me.lbl_title.Text = "lbl_title"
        Me.lbl_title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnl_b
        '
        Me.pnl_b.Controls.Add(Me.bt_cmd_8)
        Me.pnl_b.Controls.Add(Me.pct_quit)
        Me.pnl_b.Controls.Add(Me.bt_cmd_4)
        Me.pnl_b.Controls.Add(Me.bt_cmd_7)
        Me.pnl_b.Controls.Add(Me.bt_cmd_3)
        Me.pnl_b.Controls.Add(Me.bt_cmd_6)
        Me.pnl_b.Controls.Add(Me.bt_cmd_2)
        Me.pnl_b.Controls.Add(Me.bt_cmd_5)
        Me.pnl_b.Controls.Add(Me.bt_cmd_1)
        Me.pnl_b.Controls.Add(Me.lbl_type)
        Me.pnl_b.Location = New System.Drawing.Point(204, 12)
        Me.pnl_b.Name = "pnl_b"
        Me.pnl_b.Size = New System.Drawing.Size(335, 51)
        Me.pnl_b.TabIndex = 0
        '
        'bt_cmd_8
        '
        Me.bt_cmd_8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cmd_8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_cmd_8.Location = New System.Drawing.Point(232, 30)
        Me.bt_cmd_8.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cmd_8.Name = "bt_cmd_8"
        Me.bt_cmd_8.Size = New System.Drawing.Size(47, 15)
        Me.bt_cmd_8.TabIndex = 7
        Me.bt_cmd_8.Text = "bt_cmd_8"
        Me.bt_cmd_8.UseVisualStyleBackColor = True
        '
        'pct_quit
        '
        Me.pct_quit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pct_quit.Image = My.Resources.Resources.shutdown_img
        Me.pct_quit.InitialImage = CType(resources.GetObject("pct_quit.InitialImage"), System.Drawing.Image)
        Me.pct_quit.Location = New System.Drawing.Point(279, 11)
        Me.pct_quit.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_quit.Name = "pct_quit"
        Me.pct_quit.Size = New System.Drawing.Size(18, 18)
        Me.pct_quit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_quit.TabIndex = 8
        Me.pct_quit.TabStop = False
        '
        'bt_cmd_4
        '
        Me.bt_cmd_4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cmd_4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_cmd_4.Location = New System.Drawing.Point(222, 11)
        Me.bt_cmd_4.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cmd_4.Name = "bt_cmd_4"
        Me.bt_cmd_4.Size = New System.Drawing.Size(47, 15)
        Me.bt_cmd_4.TabIndex = 3
        Me.bt_cmd_4.Text = "bt_cmd_4"
        Me.bt_cmd_4.UseVisualStyleBackColor = True
        '
        'bt_cmd_7
        '
        Me.bt_cmd_7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cmd_7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_cmd_7.Location = New System.Drawing.Point(175, 30)
        Me.bt_cmd_7.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cmd_7.Name = "bt_cmd_7"
        Me.bt_cmd_7.Size = New System.Drawing.Size(47, 15)
        Me.bt_cmd_7.TabIndex = 6
        Me.bt_cmd_7.Text = "bt_cmd_7"
        Me.bt_cmd_7.UseVisualStyleBackColor = True
        '
        'bt_cmd_3
        '
        Me.bt_cmd_3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cmd_3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_cmd_3.Location = New System.Drawing.Point(175, 11)
        Me.bt_cmd_3.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cmd_3.Name = "bt_cmd_3"
        Me.bt_cmd_3.Size = New System.Drawing.Size(47, 15)
        Me.bt_cmd_3.TabIndex = 2
        Me.bt_cmd_3.Text = "bt_cmd_3"
        Me.bt_cmd_3.UseVisualStyleBackColor = True
        '
        'bt_cmd_6
        '
        Me.bt_cmd_6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cmd_6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_cmd_6.Location = New System.Drawing.Point(119, 27)
        Me.bt_cmd_6.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cmd_6.Name = "bt_cmd_6"
        Me.bt_cmd_6.Size = New System.Drawing.Size(47, 15)
        Me.bt_cmd_6.TabIndex = 5
        Me.bt_cmd_6.Text = "bt_cmd_6"
        Me.bt_cmd_6.UseVisualStyleBackColor = True
        '
        'bt_cmd_2
        '
        Me.bt_cmd_2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cmd_2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_cmd_2.Location = New System.Drawing.Point(119, 9)
        Me.bt_cmd_2.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cmd_2.Name = "bt_cmd_2"
        Me.bt_cmd_2.Size = New System.Drawing.Size(47, 15)
        Me.bt_cmd_2.TabIndex = 1
        Me.bt_cmd_2.Text = "bt_cmd_2"
        Me.bt_cmd_2.UseVisualStyleBackColor = True
        '
        'bt_cmd_5
        '
        Me.bt_cmd_5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cmd_5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_cmd_5.Location = New System.Drawing.Point(62, 30)
        Me.bt_cmd_5.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cmd_5.Name = "bt_cmd_5"
        Me.bt_cmd_5.Size = New System.Drawing.Size(47, 15)
        Me.bt_cmd_5.TabIndex = 4
        Me.bt_cmd_5.Text = "bt_cmd_5"
        Me.bt_cmd_5.UseVisualStyleBackColor = True
        '
        'bt_cmd_1
        '
        Me.bt_cmd_1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cmd_1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_cmd_1.Location = New System.Drawing.Point(62, 9)
        Me.bt_cmd_1.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cmd_1.Name = "bt_cmd_1"
        Me.bt_cmd_1.Size = New System.Drawing.Size(47, 15)
        Me.bt_cmd_1.TabIndex = 0
        Me.bt_cmd_1.Text = "bt_cmd_1"
        Me.bt_cmd_1.UseVisualStyleBackColor = True
        '
        'lbl_type
        '
        Me.lbl_type.AutoSize = True
        Me.lbl_type.Location = New System.Drawing.Point(12, 11)
        Me.lbl_type.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_type.Name = "lbl_type"
        Me.lbl_type.Size = New System.Drawing.Size(43, 13)
        Me.lbl_type.TabIndex = 0
        Me.lbl_type.Text = "lbl_type"
        Me.lbl_type.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bt_liste
        '
        Me.bt_liste.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_liste.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_liste.Location = New System.Drawing.Point(0, 5)
        Me.bt_liste.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_liste.Name = "bt_liste"
        Me.bt_liste.Size = New System.Drawing.Size(47, 15)
        Me.bt_liste.TabIndex = 0
        Me.bt_liste.Text = "bt_liste"
        Me.bt_liste.UseVisualStyleBackColor = True
        '
        'bt_option
        '
        Me.bt_option.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_option.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_option.Location = New System.Drawing.Point(0, 20)
        Me.bt_option.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_option.Name = "bt_option"
        Me.bt_option.Size = New System.Drawing.Size(47, 15)
        Me.bt_option.TabIndex = 1
        Me.bt_option.Text = "bt_option"
        Me.bt_option.UseVisualStyleBackColor = True
        '
        'bt_print
        '
        Me.bt_print.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_print.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_print.Location = New System.Drawing.Point(0, 36)
        Me.bt_print.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_print.Name = "bt_print"
        Me.bt_print.Size = New System.Drawing.Size(47, 15)
        Me.bt_print.TabIndex = 2
        Me.bt_print.Text = "bt_print"
        Me.bt_print.UseVisualStyleBackColor = True
        '
        'bt_view
        '
        Me.bt_view.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_view.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_view.Location = New System.Drawing.Point(0, 51)
        Me.bt_view.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_view.Name = "bt_view"
        Me.bt_view.Size = New System.Drawing.Size(47, 15)
        Me.bt_view.TabIndex = 3
        Me.bt_view.Text = "bt_view"
        Me.bt_view.UseVisualStyleBackColor = True
        '
        'bt_add
        '
        Me.bt_add.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_add.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_add.Location = New System.Drawing.Point(0, 66)
        Me.bt_add.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_add.Name = "bt_add"
        Me.bt_add.Size = New System.Drawing.Size(47, 15)
        Me.bt_add.TabIndex = 4
        Me.bt_add.Text = "bt_add"
        Me.bt_add.UseVisualStyleBackColor = True
        '
        'bt_modify
        '
        Me.bt_modify.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_modify.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_modify.Location = New System.Drawing.Point(0, 82)
        Me.bt_modify.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_modify.Name = "bt_modify"
        Me.bt_modify.Size = New System.Drawing.Size(47, 15)
        Me.bt_modify.TabIndex = 5
        Me.bt_modify.Text = "bt_modify"
        Me.bt_modify.UseVisualStyleBackColor = True
        '
        'bt_delete
        '
        Me.bt_delete.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_delete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_delete.Location = New System.Drawing.Point(47, 9)
        Me.bt_delete.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_delete.Name = "bt_delete"
        Me.bt_delete.Size = New System.Drawing.Size(47, 15)
        Me.bt_delete.TabIndex = 6
        Me.bt_delete.Text = "bt_delete"
        Me.bt_delete.UseVisualStyleBackColor = True
        '
        'pnl_c
        '
        Me.pnl_c.Controls.Add(Me.bt_delete)
        Me.pnl_c.Controls.Add(Me.bt_modify)
        Me.pnl_c.Controls.Add(Me.bt_add)
        Me.pnl_c.Controls.Add(Me.bt_view)
        Me.pnl_c.Controls.Add(Me.bt_print)
        Me.pnl_c.Controls.Add(Me.bt_option)
        Me.pnl_c.Controls.Add(Me.bt_liste)
        Me.pnl_c.Location = New System.Drawing.Point(542, 12)
        Me.pnl_c.Name = "pnl_c"
        Me.pnl_c.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.pnl_c.Size = New System.Drawing.Size(107, 100)
        Me.pnl_c.TabIndex = 1
        '
        'lst_listing
        '
        Me.lst_listing.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lst_listing.ContextMenuStrip = Me.cntm_frm
        Me.lst_listing.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lst_listing.Location = New System.Drawing.Point(555, 122)
        Me.lst_listing.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_listing.Name = "lst_listing"
        Me.lst_listing.Size = New System.Drawing.Size(61, 52)
        Me.lst_listing.TabIndex = 4
        Me.lst_listing.TabStop = False
        '
        'cntm_frm
        '
        Me.cntm_frm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cntm_frm_list, Me.cntm_frm_option, Me.cntm_frm_print, Me.cntm_frm_preview, Me.cntm_frm_add, Me.cntm_frm_modify, Me.cntm_frm_delete, Me.cntm_frm_separator_1, Me.cntm_frm_exit})
        Me.cntm_frm.Name = "cntmenu_frm_01"
        Me.cntm_frm.Size = New System.Drawing.Size(173, 186)
        '
        'cntm_frm_list
        '
        Me.cntm_frm_list.Name = "cntm_frm_list"
        Me.cntm_frm_list.Size = New System.Drawing.Size(172, 22)
        Me.cntm_frm_list.Text = "cntm_frm_list"
        '
        'cntm_frm_option
        '
        Me.cntm_frm_option.Name = "cntm_frm_option"
        Me.cntm_frm_option.Size = New System.Drawing.Size(172, 22)
        Me.cntm_frm_option.Text = "cntm_frm_option"
        '
        'cntm_frm_print
        '
        Me.cntm_frm_print.Name = "cntm_frm_print"
        Me.cntm_frm_print.Size = New System.Drawing.Size(172, 22)
        Me.cntm_frm_print.Text = "cntm_frm_print"
        '
        'cntm_frm_preview
        '
        Me.cntm_frm_preview.Name = "cntm_frm_preview"
        Me.cntm_frm_preview.Size = New System.Drawing.Size(172, 22)
        Me.cntm_frm_preview.Text = "cntm_frm_preview"
        '
        'cntm_frm_add
        '
        Me.cntm_frm_add.Name = "cntm_frm_add"
        Me.cntm_frm_add.Size = New System.Drawing.Size(172, 22)
        Me.cntm_frm_add.Text = "cntm_frm_add"
        '
        'cntm_frm_modify
        '
        Me.cntm_frm_modify.Name = "cntm_frm_modify"
        Me.cntm_frm_modify.Size = New System.Drawing.Size(172, 22)
        Me.cntm_frm_modify.Text = "cntm_frm_modify"
        '
        'cntm_frm_delete
        '
        Me.cntm_frm_delete.Name = "cntm_frm_delete"
        Me.cntm_frm_delete.Size = New System.Drawing.Size(172, 22)
        Me.cntm_frm_delete.Text = "cntm_frm_delete"
        '
        'cntm_frm_separator_1
        '
        Me.cntm_frm_separator_1.Name = "cntm_frm_separator_1"
        Me.cntm_frm_separator_1.Size = New System.Drawing.Size(169, 6)
        '
        'cntm_frm_exit
        '
        Me.cntm_frm_exit.Name = "cntm_frm_exit"
        Me.cntm_frm_exit.Size = New System.Drawing.Size(172, 22)
        Me.cntm_frm_exit.Text = "cntm_frm_exit"
        '
        'lbl_counter
        '
        Me.lbl_counter.Location = New System.Drawing.Point(646, 126)
        Me.lbl_counter.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_counter.Name = "lbl_counter"
        Me.lbl_counter.Size = New System.Drawing.Size(59, 13)
        Me.lbl_counter.TabIndex = 5
        Me.lbl_counter.Text = "0"
        Me.lbl_counter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pct_left
        '
        Me.pct_left.Image = My.Resources.Resources.Left_blue
        Me.pct_left.InitialImage = CType(resources.GetObject("pct_left.InitialImage"), System.Drawing.Image)
        Me.pct_left.Location = New System.Drawing.Point(639, 142)
        Me.pct_left.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_left.Name = "pct_left"
        Me.pct_left.Size = New System.Drawing.Size(16, 16)
        Me.pct_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pct_left.TabIndex = 6
        Me.pct_left.TabStop = False
        '
        'pct_right
        '
        Me.pct_right.Image = My.Resources.Resources.Right_blue
        Me.pct_right.InitialImage = CType(resources.GetObject("pct_right.InitialImage"), System.Drawing.Image)
        Me.pct_right.Location = New System.Drawing.Point(699, 142)
        Me.pct_right.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_right.Name = "pct_right"
        Me.pct_right.Size = New System.Drawing.Size(16, 16)
        Me.pct_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pct_right.TabIndex = 7
        Me.pct_right.TabStop = False
        '
        'tbp_10
        '
        Me.tbp_10.Location = New System.Drawing.Point(4, 34)
        Me.tbp_10.Name = "tbp_10"
        Me.tbp_10.Size = New System.Drawing.Size(508, 75)
        Me.tbp_10.TabIndex = 9
        Me.tbp_10.Text = "tbp_10"
        Me.tbp_10.UseVisualStyleBackColor = True
        '
        'tbp_09
        '
        Me.tbp_09.Location = New System.Drawing.Point(4, 34)
        Me.tbp_09.Name = "tbp_09"
        Me.tbp_09.Size = New System.Drawing.Size(508, 75)
        Me.tbp_09.TabIndex = 8
        Me.tbp_09.Text = "tbp_09"
        Me.tbp_09.UseVisualStyleBackColor = True
        '
        'tbp_08
        '
        Me.tbp_08.Location = New System.Drawing.Point(4, 34)
        Me.tbp_08.Name = "tbp_08"
        Me.tbp_08.Size = New System.Drawing.Size(508, 75)
        Me.tbp_08.TabIndex = 7
        Me.tbp_08.Text = "tbp_08"
        Me.tbp_08.UseVisualStyleBackColor = True
        '
        'tbp_07
        '
        Me.tbp_07.Location = New System.Drawing.Point(4, 34)
        Me.tbp_07.Name = "tbp_07"
        Me.tbp_07.Size = New System.Drawing.Size(508, 75)
        Me.tbp_07.TabIndex = 6
        Me.tbp_07.Text = "tbp_07"
        Me.tbp_07.UseVisualStyleBackColor = True
        '
        'tbp_06
        '
        Me.tbp_06.Location = New System.Drawing.Point(4, 34)
        Me.tbp_06.Name = "tbp_06"
        Me.tbp_06.Size = New System.Drawing.Size(508, 75)
        Me.tbp_06.TabIndex = 5
        Me.tbp_06.Text = "tbp_06"
        Me.tbp_06.UseVisualStyleBackColor = True
        '
        'tbp_05
        '
        Me.tbp_05.Location = New System.Drawing.Point(4, 34)
        Me.tbp_05.Name = "tbp_05"
        Me.tbp_05.Size = New System.Drawing.Size(508, 75)
        Me.tbp_05.TabIndex = 4
        Me.tbp_05.Text = "tbp_05"
        Me.tbp_05.UseVisualStyleBackColor = True
        '
        'tbp_04
        '
        Me.tbp_04.Location = New System.Drawing.Point(4, 34)
        Me.tbp_04.Name = "tbp_04"
        Me.tbp_04.Size = New System.Drawing.Size(508, 75)
        Me.tbp_04.TabIndex = 3
        Me.tbp_04.Text = "tbp_04"
        Me.tbp_04.UseVisualStyleBackColor = True
        '
        'tbp_03
        '
        Me.tbp_03.Location = New System.Drawing.Point(4, 34)
        Me.tbp_03.Name = "tbp_03"
        Me.tbp_03.Size = New System.Drawing.Size(508, 75)
        Me.tbp_03.TabIndex = 2
        Me.tbp_03.Text = "tbp_03"
        Me.tbp_03.UseVisualStyleBackColor = True
        '
        'tbp_02
        '
        Me.tbp_02.Location = New System.Drawing.Point(4, 34)
        Me.tbp_02.Name = "tbp_02"
        Me.tbp_02.Size = New System.Drawing.Size(508, 75)
        Me.tbp_02.TabIndex = 1
        Me.tbp_02.Text = "tbp_02"
        Me.tbp_02.UseVisualStyleBackColor = True
        '
        'tbp_01
        '
        Me.tbp_01.BackColor = System.Drawing.SystemColors.Control
        Me.tbp_01.Controls.Add(Me.txt_1)
        Me.tbp_01.Location = New System.Drawing.Point(4, 34)
        Me.tbp_01.Margin = New System.Windows.Forms.Padding(0)
        Me.tbp_01.Name = "tbp_01"
        Me.tbp_01.Size = New System.Drawing.Size(508, 75)
        Me.tbp_01.TabIndex = 0
        Me.tbp_01.Text = "tbp_01"
        '
        'txt_1
        '
        Me.txt_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_1.ContextMenuStrip = Me.cntm_frm
        Me.txt_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_1.ForeColor = System.Drawing.Color.Red
        Me.txt_1.Location = New System.Drawing.Point(22, 16)
        Me.txt_1.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_1.Name = "txt_1"
        Me.txt_1.Size = New System.Drawing.Size(100, 25)
        Me.txt_1.TabIndex = 0
        Me.txt_1.Text = "TXT_1"
        '
        'tbc_1
        '
        Me.tbc_1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tbc_1.Controls.Add(Me.tbp_01)
        Me.tbc_1.Controls.Add(Me.tbp_02)
        Me.tbc_1.Controls.Add(Me.tbp_03)
        Me.tbc_1.Controls.Add(Me.tbp_04)
        Me.tbc_1.Controls.Add(Me.tbp_05)
        Me.tbc_1.Controls.Add(Me.tbp_06)
        Me.tbc_1.Controls.Add(Me.tbp_07)
        Me.tbc_1.Controls.Add(Me.tbp_08)
        Me.tbc_1.Controls.Add(Me.tbp_09)
        Me.tbc_1.Controls.Add(Me.tbp_10)
        Me.tbc_1.HotTrack = True
        Me.tbc_1.ItemSize = New System.Drawing.Size(45, 30)
        Me.tbc_1.Location = New System.Drawing.Point(12, 99)
        Me.tbc_1.Margin = New System.Windows.Forms.Padding(0)
        Me.tbc_1.Multiline = True
        Me.tbc_1.Name = "tbc_1"
        Me.tbc_1.Padding = New System.Drawing.Point(0, 0)
        Me.tbc_1.SelectedIndex = 0
        Me.tbc_1.Size = New System.Drawing.Size(516, 113)
        Me.tbc_1.TabIndex = 2
        '
        'frm_01_frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 279)
        Me.ControlBox = False
        Me.Controls.Add(Me.pct_right)
        Me.Controls.Add(Me.pct_left)
        Me.Controls.Add(Me.lbl_counter)
        Me.Controls.Add(Me.lst_listing)
        Me.Controls.Add(Me.tbc_1)
        Me.Controls.Add(Me.pnl_c)
        Me.Controls.Add(Me.pnl_b)
        Me.Controls.Add(Me.pnl_a)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frm_01_frm"
        Me.Opacity = 0
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "frm_01_frm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.pnl_a.ResumeLayout(False)
        Me.pnl_a.PerformLayout()
        Me.pnl_pub.ResumeLayout(False)
        CType(Me.pct_pub, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        CType(Me.pct_quit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_c.ResumeLayout(False)
        Me.cntm_frm.ResumeLayout(False)
        CType(Me.pct_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_right, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbp_01.ResumeLayout(False)
        Me.tbp_01.PerformLayout()
        Me.tbc_1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents txt_1 As System.Windows.Forms.TextBox
    Public WithEvents pnl_a As System.Windows.Forms.Panel
    Public WithEvents pnl_b As System.Windows.Forms.Panel
    Public WithEvents lbl_title As System.Windows.Forms.Label
    Public WithEvents lbl_type As System.Windows.Forms.Label
    Public WithEvents bt_cmd_1 As System.Windows.Forms.Button
    Public WithEvents bt_cmd_4 As System.Windows.Forms.Button
    Public WithEvents bt_cmd_7 As System.Windows.Forms.Button
    Public WithEvents bt_cmd_3 As System.Windows.Forms.Button
    Public WithEvents bt_cmd_6 As System.Windows.Forms.Button
    Public WithEvents bt_cmd_2 As System.Windows.Forms.Button
    Public WithEvents bt_cmd_5 As System.Windows.Forms.Button
    Public WithEvents pct_quit As System.Windows.Forms.PictureBox
    Public WithEvents bt_cmd_8 As System.Windows.Forms.Button
    Public WithEvents lst_year As System.Windows.Forms.ComboBox
    Public WithEvents lbl_subtitle As System.Windows.Forms.Label
    Public WithEvents bt_option As System.Windows.Forms.Button
    Public WithEvents bt_print As System.Windows.Forms.Button
    Public WithEvents bt_view As System.Windows.Forms.Button
    Public WithEvents bt_add As System.Windows.Forms.Button
    Public WithEvents bt_modify As System.Windows.Forms.Button
    Public WithEvents bt_delete As System.Windows.Forms.Button
    Public WithEvents pnl_c As System.Windows.Forms.Panel
    Public WithEvents lbl_counter As System.Windows.Forms.Label
    Public WithEvents pct_left As System.Windows.Forms.PictureBox
    Public WithEvents pct_right As System.Windows.Forms.PictureBox
    Public WithEvents tbp_10 As System.Windows.Forms.TabPage
    Public WithEvents tbp_09 As System.Windows.Forms.TabPage
    Public WithEvents tbp_08 As System.Windows.Forms.TabPage
    Public WithEvents tbp_07 As System.Windows.Forms.TabPage
    Public WithEvents tbp_06 As System.Windows.Forms.TabPage
    Public WithEvents tbp_05 As System.Windows.Forms.TabPage
    Public WithEvents tbp_04 As System.Windows.Forms.TabPage
    Public WithEvents tbp_03 As System.Windows.Forms.TabPage
    Public WithEvents tbp_02 As System.Windows.Forms.TabPage
    Public WithEvents tbp_01 As System.Windows.Forms.TabPage
    Public WithEvents tbc_1 As System.Windows.Forms.TabControl
    Public WithEvents lst_listing As System.Windows.Forms.ListBox
    Public WithEvents bt_liste As System.Windows.Forms.Button
    Friend WithEvents cntm_frm_list As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_frm_print As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_frm_preview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_frm_add As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_frm_modify As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_frm_delete As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cntm_frm As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cntm_frm_option As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_frm_separator_1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cntm_frm_exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnl_pub As System.Windows.Forms.Panel
    Friend WithEvents lbl_pub As System.Windows.Forms.Label
    Friend WithEvents pct_pub As System.Windows.Forms.PictureBox
    Friend WithEvents bt_account As System.Windows.Forms.Button
End Class
