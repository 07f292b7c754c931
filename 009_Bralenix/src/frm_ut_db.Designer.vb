<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_ut_db
    Inherits Bralenix.frm_01_cfg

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_ut_db))
        Me.bt_db_save = New System.Windows.Forms.Button()
        Me.bt_db_restore = New System.Windows.Forms.Button()
        Me.bt_db_empty = New System.Windows.Forms.Button()
        Me.bt_db_folder_save = New System.Windows.Forms.Button()
        Me.lbl_db_save = New System.Windows.Forms.Label()
        Me.lbl_db_restore = New System.Windows.Forms.Label()
        Me.lbl_db_empty = New System.Windows.Forms.Label()
        Me.lbl_db_save_auto = New System.Windows.Forms.Label()
        Me.lbl_db_activated_pc = New System.Windows.Forms.Label()
        Me.cbx_db_activated_pc = New System.Windows.Forms.CheckBox()
        Me.lbl_db_save_auto_info = New System.Windows.Forms.Label()
        Me.lbl_main_2 = New System.Windows.Forms.Label()
        Me.bt_db_folder_path = New System.Windows.Forms.Button()
        Me.lbl_folder_path = New System.Windows.Forms.Label()
        Me.bt_db_cloud = New System.Windows.Forms.Button()
        Me.lbl_db_title = New System.Windows.Forms.Label()
        Me.lbl_db_activated_cloud = New System.Windows.Forms.Label()
        Me.cbx_db_activated_cloud = New System.Windows.Forms.CheckBox()
        Me.pnl_b.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        Me.lbl_main.SuspendLayout()
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl_b
        '
        Me.pnl_b.BackColor = System.Drawing.Color.DarkBlue
        Me.pnl_b.Location = New System.Drawing.Point(0, 515)
        Me.pnl_b.Size = New System.Drawing.Size(500, 35)
        '
        'lbl_type
        '
        Me.lbl_type.BackColor = System.Drawing.Color.DarkBlue
        Me.lbl_type.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_type.ForeColor = System.Drawing.Color.White
        Me.lbl_type.Location = New System.Drawing.Point(20, 7)
        Me.lbl_type.Size = New System.Drawing.Size(0, 19)
        Me.lbl_type.Text = ""
        '
        'pnl_a
        '
        Me.pnl_a.BackColor = System.Drawing.Color.DarkBlue
        Me.pnl_a.Location = New System.Drawing.Point(0, 0)
        Me.pnl_a.Size = New System.Drawing.Size(500, 80)
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.BackColor = System.Drawing.Color.DarkBlue
        Me.lbl_subtitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_subtitle.ForeColor = System.Drawing.Color.White
        Me.lbl_subtitle.Location = New System.Drawing.Point(250, 48)
        Me.lbl_subtitle.Size = New System.Drawing.Size(230, 20)
        Me.lbl_subtitle.Text = ""
        '
        'lbl_title
        '
        Me.lbl_title.BackColor = System.Drawing.Color.DarkBlue
        Me.lbl_title.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_title.ForeColor = System.Drawing.Color.White
        Me.lbl_title.Location = New System.Drawing.Point(250, 20)
        Me.lbl_title.Size = New System.Drawing.Size(230, 25)
        '
        'pnl_c
        '
        Me.pnl_c.BackColor = System.Drawing.Color.White
        Me.pnl_c.Location = New System.Drawing.Point(345, 130)
        Me.pnl_c.MinimumSize = New System.Drawing.Size(96, 375)
        Me.pnl_c.Size = New System.Drawing.Size(155, 375)
        '
        'lbl_counter
        '
        Me.lbl_counter.BackColor = System.Drawing.Color.SlateGray
        Me.lbl_counter.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lbl_counter.ForeColor = System.Drawing.Color.White
        Me.lbl_counter.Location = New System.Drawing.Point(0, 0)
        Me.lbl_counter.Size = New System.Drawing.Size(325, 17)
        '
        'lbl_main
        '
        Me.lbl_main.BackColor = System.Drawing.Color.SlateGray
        Me.lbl_main.Controls.Add(Me.lbl_counter)
        Me.lbl_main.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lbl_main.ForeColor = System.Drawing.Color.White
        Me.lbl_main.Location = New System.Drawing.Point(20, 103)
        Me.lbl_main.Size = New System.Drawing.Size(325, 17)
        Me.lbl_main.Text = ""
        '
        'lbl_info
        '
        Me.lbl_info.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Italic)
        Me.lbl_info.ForeColor = System.Drawing.Color.Black
        Me.lbl_info.Location = New System.Drawing.Point(20, 85)
        Me.lbl_info.Size = New System.Drawing.Size(200, 17)
        '
        'pct_help
        '
        Me.pct_help.Image = My.Resources.Resources.help
        Me.pct_help.Location = New System.Drawing.Point(462, 85)
        '
        'bt_db_save
        '
        Me.bt_db_save.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_db_save.Location = New System.Drawing.Point(525, 64)
        Me.bt_db_save.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_db_save.Name = "bt_db_save"
        Me.bt_db_save.Size = New System.Drawing.Size(77, 23)
        Me.bt_db_save.TabIndex = 48
        Me.bt_db_save.Text = "bt_db_save"
        Me.bt_db_save.UseVisualStyleBackColor = True
        '
        'bt_db_restore
        '
        Me.bt_db_restore.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_db_restore.Location = New System.Drawing.Point(525, 100)
        Me.bt_db_restore.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_db_restore.Name = "bt_db_restore"
        Me.bt_db_restore.Size = New System.Drawing.Size(77, 23)
        Me.bt_db_restore.TabIndex = 49
        Me.bt_db_restore.Text = "bt_db_restore"
        Me.bt_db_restore.UseVisualStyleBackColor = True
        '
        'bt_db_empty
        '
        Me.bt_db_empty.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_db_empty.Location = New System.Drawing.Point(525, 140)
        Me.bt_db_empty.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_db_empty.Name = "bt_db_empty"
        Me.bt_db_empty.Size = New System.Drawing.Size(77, 23)
        Me.bt_db_empty.TabIndex = 50
        Me.bt_db_empty.Text = "bt_db_empty"
        Me.bt_db_empty.UseVisualStyleBackColor = True
        '
        'bt_db_folder_save
        '
        Me.bt_db_folder_save.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_db_folder_save.Location = New System.Drawing.Point(542, 244)
        Me.bt_db_folder_save.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_db_folder_save.Name = "bt_db_folder_save"
        Me.bt_db_folder_save.Size = New System.Drawing.Size(105, 23)
        Me.bt_db_folder_save.TabIndex = 51
        Me.bt_db_folder_save.Text = "bt_db_folder_save"
        Me.bt_db_folder_save.UseVisualStyleBackColor = True
        '
        'lbl_db_save
        '
        Me.lbl_db_save.Location = New System.Drawing.Point(625, 71)
        Me.lbl_db_save.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_db_save.Name = "lbl_db_save"
        Me.lbl_db_save.Size = New System.Drawing.Size(100, 23)
        Me.lbl_db_save.TabIndex = 51
        Me.lbl_db_save.Text = "lbl_db_save"
        '
        'lbl_db_restore
        '
        Me.lbl_db_restore.Location = New System.Drawing.Point(634, 94)
        Me.lbl_db_restore.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_db_restore.Name = "lbl_db_restore"
        Me.lbl_db_restore.Size = New System.Drawing.Size(100, 23)
        Me.lbl_db_restore.TabIndex = 52
        Me.lbl_db_restore.Text = "lbl_db_restore"
        '
        'lbl_db_empty
        '
        Me.lbl_db_empty.Location = New System.Drawing.Point(634, 140)
        Me.lbl_db_empty.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_db_empty.Name = "lbl_db_empty"
        Me.lbl_db_empty.Size = New System.Drawing.Size(100, 23)
        Me.lbl_db_empty.TabIndex = 53
        Me.lbl_db_empty.Text = "lbl_db_empty"
        '
        'lbl_db_save_auto
        '
        Me.lbl_db_save_auto.Location = New System.Drawing.Point(539, 183)
        Me.lbl_db_save_auto.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_db_save_auto.Name = "lbl_db_save_auto"
        Me.lbl_db_save_auto.Size = New System.Drawing.Size(100, 18)
        Me.lbl_db_save_auto.TabIndex = 54
        Me.lbl_db_save_auto.Text = "lbl_db_save_auto"
        Me.lbl_db_save_auto.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_db_activated_pc
        '
        Me.lbl_db_activated_pc.Location = New System.Drawing.Point(539, 201)
        Me.lbl_db_activated_pc.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_db_activated_pc.Name = "lbl_db_activated_pc"
        Me.lbl_db_activated_pc.Size = New System.Drawing.Size(100, 18)
        Me.lbl_db_activated_pc.TabIndex = 55
        Me.lbl_db_activated_pc.Text = "lbl_db_activated_pc"
        Me.lbl_db_activated_pc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cbx_db_activated_pc
        '
        Me.cbx_db_activated_pc.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbx_db_activated_pc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbx_db_activated_pc.Location = New System.Drawing.Point(581, 224)
        Me.cbx_db_activated_pc.Margin = New System.Windows.Forms.Padding(0)
        Me.cbx_db_activated_pc.Name = "cbx_db_activated_pc"
        Me.cbx_db_activated_pc.Size = New System.Drawing.Size(13, 12)
        Me.cbx_db_activated_pc.TabIndex = 56
        Me.cbx_db_activated_pc.TabStop = False
        Me.cbx_db_activated_pc.UseVisualStyleBackColor = True
        '
        'lbl_db_save_auto_info
        '
        Me.lbl_db_save_auto_info.Location = New System.Drawing.Point(675, 178)
        Me.lbl_db_save_auto_info.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_db_save_auto_info.Name = "lbl_db_save_auto_info"
        Me.lbl_db_save_auto_info.Size = New System.Drawing.Size(100, 23)
        Me.lbl_db_save_auto_info.TabIndex = 57
        Me.lbl_db_save_auto_info.Text = "lbl_db_save_auto_info"
        '
        'lbl_main_2
        '
        Me.lbl_main_2.Location = New System.Drawing.Point(547, 39)
        Me.lbl_main_2.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_main_2.Name = "lbl_main_2"
        Me.lbl_main_2.Size = New System.Drawing.Size(77, 18)
        Me.lbl_main_2.TabIndex = 58
        Me.lbl_main_2.Text = "lbl_main_2"
        Me.lbl_main_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bt_db_folder_path
        '
        Me.bt_db_folder_path.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_db_folder_path.Location = New System.Drawing.Point(525, 9)
        Me.bt_db_folder_path.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_db_folder_path.Name = "bt_db_folder_path"
        Me.bt_db_folder_path.Size = New System.Drawing.Size(105, 23)
        Me.bt_db_folder_path.TabIndex = 47
        Me.bt_db_folder_path.Text = "bt_db_folder_path"
        Me.bt_db_folder_path.UseVisualStyleBackColor = True
        '
        'lbl_folder_path
        '
        Me.lbl_folder_path.Location = New System.Drawing.Point(655, 14)
        Me.lbl_folder_path.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_folder_path.Name = "lbl_folder_path"
        Me.lbl_folder_path.Size = New System.Drawing.Size(100, 23)
        Me.lbl_folder_path.TabIndex = 60
        Me.lbl_folder_path.Text = "lbl_folder_path"
        '
        'bt_db_cloud
        '
        Me.bt_db_cloud.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_db_cloud.Location = New System.Drawing.Point(534, 330)
        Me.bt_db_cloud.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_db_cloud.Name = "bt_db_cloud"
        Me.bt_db_cloud.Size = New System.Drawing.Size(105, 23)
        Me.bt_db_cloud.TabIndex = 64
        Me.bt_db_cloud.Text = "bt_db_cloud"
        Me.bt_db_cloud.UseVisualStyleBackColor = True
        '
        'lbl_db_title
        '
        Me.lbl_db_title.Location = New System.Drawing.Point(655, 34)
        Me.lbl_db_title.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_db_title.Name = "lbl_db_title"
        Me.lbl_db_title.Size = New System.Drawing.Size(100, 23)
        Me.lbl_db_title.TabIndex = 65
        Me.lbl_db_title.Text = "lbl_db_title"
        Me.lbl_db_title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_db_activated_cloud
        '
        Me.lbl_db_activated_cloud.Location = New System.Drawing.Point(547, 286)
        Me.lbl_db_activated_cloud.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_db_activated_cloud.Name = "lbl_db_activated_cloud"
        Me.lbl_db_activated_cloud.Size = New System.Drawing.Size(100, 18)
        Me.lbl_db_activated_cloud.TabIndex = 66
        Me.lbl_db_activated_cloud.Text = "lbl_db_activated_cloud"
        Me.lbl_db_activated_cloud.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_db_activated_cloud.UseMnemonic = False
        '
        'cbx_db_activated_cloud
        '
        Me.cbx_db_activated_cloud.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbx_db_activated_cloud.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbx_db_activated_cloud.Location = New System.Drawing.Point(581, 316)
        Me.cbx_db_activated_cloud.Margin = New System.Windows.Forms.Padding(0)
        Me.cbx_db_activated_cloud.Name = "cbx_db_activated_cloud"
        Me.cbx_db_activated_cloud.Size = New System.Drawing.Size(13, 12)
        Me.cbx_db_activated_cloud.TabIndex = 67
        Me.cbx_db_activated_cloud.TabStop = False
        Me.cbx_db_activated_cloud.UseVisualStyleBackColor = True
        '
        'frm_ut_db
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(694, 571)
        Me.Controls.Add(Me.cbx_db_activated_cloud)
        Me.Controls.Add(Me.lbl_db_activated_cloud)
        Me.Controls.Add(Me.lbl_db_title)
        Me.Controls.Add(Me.bt_db_cloud)
        Me.Controls.Add(Me.lbl_folder_path)
        Me.Controls.Add(Me.bt_db_folder_path)
        Me.Controls.Add(Me.lbl_main_2)
        Me.Controls.Add(Me.lbl_db_save_auto_info)
        Me.Controls.Add(Me.cbx_db_activated_pc)
        Me.Controls.Add(Me.lbl_db_activated_pc)
        Me.Controls.Add(Me.lbl_db_save_auto)
        Me.Controls.Add(Me.lbl_db_empty)
        Me.Controls.Add(Me.lbl_db_restore)
        Me.Controls.Add(Me.lbl_db_save)
        Me.Controls.Add(Me.bt_db_folder_save)
        Me.Controls.Add(Me.bt_db_empty)
        Me.Controls.Add(Me.bt_db_restore)
        Me.Controls.Add(Me.bt_db_save)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(700, 1200)
        Me.MinimumSize = New System.Drawing.Size(500, 600)
        Me.Name = "frm_ut_db"
        Me.Opacity = 0
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.lbl_main, 0)
        Me.Controls.SetChildIndex(Me.lbl_info, 0)
        Me.Controls.SetChildIndex(Me.pct_help, 0)
        Me.Controls.SetChildIndex(Me.bt_db_save, 0)
        Me.Controls.SetChildIndex(Me.bt_db_restore, 0)
        Me.Controls.SetChildIndex(Me.bt_db_empty, 0)
        Me.Controls.SetChildIndex(Me.bt_db_folder_save, 0)
        Me.Controls.SetChildIndex(Me.lbl_db_save, 0)
        Me.Controls.SetChildIndex(Me.lbl_db_restore, 0)
        Me.Controls.SetChildIndex(Me.lbl_db_empty, 0)
        Me.Controls.SetChildIndex(Me.lbl_db_save_auto, 0)
        Me.Controls.SetChildIndex(Me.lbl_db_activated_pc, 0)
        Me.Controls.SetChildIndex(Me.cbx_db_activated_pc, 0)
        Me.Controls.SetChildIndex(Me.lbl_db_save_auto_info, 0)
        Me.Controls.SetChildIndex(Me.lbl_main_2, 0)
        Me.Controls.SetChildIndex(Me.bt_db_folder_path, 0)
        Me.Controls.SetChildIndex(Me.lbl_folder_path, 0)
        Me.Controls.SetChildIndex(Me.bt_db_cloud, 0)
        Me.Controls.SetChildIndex(Me.lbl_db_title, 0)
        Me.Controls.SetChildIndex(Me.lbl_db_activated_cloud, 0)
        Me.Controls.SetChildIndex(Me.cbx_db_activated_cloud, 0)
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        Me.pnl_a.ResumeLayout(False)
        Me.lbl_main.ResumeLayout(False)
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bt_db_save As System.Windows.Forms.Button
    Friend WithEvents bt_db_restore As System.Windows.Forms.Button
    Friend WithEvents bt_db_empty As System.Windows.Forms.Button
    Friend WithEvents bt_db_folder_save As System.Windows.Forms.Button
    Friend WithEvents lbl_db_save As System.Windows.Forms.Label
    Friend WithEvents lbl_db_restore As System.Windows.Forms.Label
    Friend WithEvents lbl_db_empty As System.Windows.Forms.Label
    Friend WithEvents lbl_db_save_auto As System.Windows.Forms.Label
    Friend WithEvents lbl_db_activated_pc As System.Windows.Forms.Label
    Friend WithEvents cbx_db_activated_pc As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_db_save_auto_info As System.Windows.Forms.Label
    Friend WithEvents lbl_main_2 As System.Windows.Forms.Label
    Friend WithEvents bt_db_folder_path As System.Windows.Forms.Button
    Friend WithEvents lbl_folder_path As System.Windows.Forms.Label
    Friend WithEvents bt_db_cloud As System.Windows.Forms.Button
    Friend WithEvents lbl_db_title As System.Windows.Forms.Label
    Friend WithEvents lbl_db_activated_cloud As System.Windows.Forms.Label
    Friend WithEvents cbx_db_activated_cloud As System.Windows.Forms.CheckBox
End Class
