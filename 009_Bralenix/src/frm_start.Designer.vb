<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_start
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_start))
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
        Me.pct_bralenix = New System.Windows.Forms.PictureBox
        Me.lbl_appl = New System.Windows.Forms.Label
        Me.lbl_text = New System.Windows.Forms.Label
        Me.lbl_version = New System.Windows.Forms.Label
        Me.cntm_start = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cntm_start_est = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_start_ord = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_start_prch = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_start_inv = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_start_cust = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_start_supp = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_start_sts = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_start_invoicing = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.cntm_start_exit = New System.Windows.Forms.ToolStripMenuItem
        Me.lbl_hieronymus = New System.Windows.Forms.Label
        Me.lbl_patron = New System.Windows.Forms.Label
        Me.img_flag = New System.Windows.Forms.PictureBox
        Me.pnl_b.SuspendLayout()
        CType(Me.pct_quit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_bralenix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cntm_start.SuspendLayout()
        CType(Me.img_flag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.pnl_b.Location = New System.Drawing.Point(27, 12)
        Me.pnl_b.Name = "pnl_b"
        Me.pnl_b.Size = New System.Drawing.Size(335, 51)
        Me.pnl_b.TabIndex = 2
        '
        'bt_cmd_8
        '
        Me.bt_cmd_8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cmd_8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_cmd_8.Location = New System.Drawing.Point(222, 30)
        Me.bt_cmd_8.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cmd_8.Name = "bt_cmd_8"
        Me.bt_cmd_8.Size = New System.Drawing.Size(47, 15)
        Me.bt_cmd_8.TabIndex = 9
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
        Me.bt_cmd_4.TabIndex = 4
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
        Me.bt_cmd_7.TabIndex = 7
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
        Me.bt_cmd_3.TabIndex = 3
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
        Me.bt_cmd_6.TabIndex = 6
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
        Me.bt_cmd_2.TabIndex = 2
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
        Me.bt_cmd_5.TabIndex = 5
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
        Me.bt_cmd_1.TabIndex = 1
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
        'pct_bralenix
        '
        Me.pct_bralenix.Image = My.Resources.Resources.Jerome_7
        Me.pct_bralenix.Location = New System.Drawing.Point(27, 112)
        Me.pct_bralenix.Name = "pct_bralenix"
        Me.pct_bralenix.Size = New System.Drawing.Size(100, 98)
        Me.pct_bralenix.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_bralenix.TabIndex = 9
        Me.pct_bralenix.TabStop = False
        '
        'lbl_appl
        '
        Me.lbl_appl.AutoSize = True
        Me.lbl_appl.Font = New System.Drawing.Font("Arial", 50.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_appl.Location = New System.Drawing.Point(247, 112)
        Me.lbl_appl.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_appl.Name = "lbl_appl"
        Me.lbl_appl.Size = New System.Drawing.Size(264, 78)
        Me.lbl_appl.TabIndex = 10
        Me.lbl_appl.Text = "Bralenix"
        '
        'lbl_text
        '
        Me.lbl_text.AutoSize = True
        Me.lbl_text.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_text.Location = New System.Drawing.Point(275, 205)
        Me.lbl_text.Name = "lbl_text"
        Me.lbl_text.Size = New System.Drawing.Size(60, 18)
        Me.lbl_text.TabIndex = 11
        Me.lbl_text.Text = "lbl_text"
        '
        'lbl_version
        '
        Me.lbl_version.AutoSize = True
        Me.lbl_version.Location = New System.Drawing.Point(428, 260)
        Me.lbl_version.Name = "lbl_version"
        Me.lbl_version.Size = New System.Drawing.Size(53, 13)
        Me.lbl_version.TabIndex = 12
        Me.lbl_version.Text = "{0}.{1:00}"
        '
        'cntm_start
        '
        Me.cntm_start.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cntm_start_est, Me.cntm_start_ord, Me.cntm_start_prch, Me.cntm_start_inv, Me.cntm_start_cust, Me.cntm_start_supp, Me.cntm_start_sts, Me.cntm_start_invoicing, Me.ToolStripSeparator1, Me.cntm_start_exit})
        Me.cntm_start.Name = "cntm_start"
        Me.cntm_start.Size = New System.Drawing.Size(185, 208)
        '
        'cntm_start_est
        '
        Me.cntm_start_est.Name = "cntm_start_est"
        Me.cntm_start_est.Size = New System.Drawing.Size(184, 22)
        Me.cntm_start_est.Text = "cntm_start_est"
        '
        'cntm_start_ord
        '
        Me.cntm_start_ord.Name = "cntm_start_ord"
        Me.cntm_start_ord.Size = New System.Drawing.Size(184, 22)
        Me.cntm_start_ord.Text = "cntm_start_ord"
        '
        'cntm_start_prch
        '
        Me.cntm_start_prch.Name = "cntm_start_prch"
        Me.cntm_start_prch.Size = New System.Drawing.Size(184, 22)
        Me.cntm_start_prch.Text = "cntm_start_prch"
        '
        'cntm_start_inv
        '
        Me.cntm_start_inv.Name = "cntm_start_inv"
        Me.cntm_start_inv.Size = New System.Drawing.Size(184, 22)
        Me.cntm_start_inv.Text = "cntm_start_inv"
        '
        'cntm_start_cust
        '
        Me.cntm_start_cust.Name = "cntm_start_cust"
        Me.cntm_start_cust.Size = New System.Drawing.Size(184, 22)
        Me.cntm_start_cust.Text = "cntm_start_cust"
        '
        'cntm_start_supp
        '
        Me.cntm_start_supp.Name = "cntm_start_supp"
        Me.cntm_start_supp.Size = New System.Drawing.Size(184, 22)
        Me.cntm_start_supp.Text = "cntm_start_supp"
        '
        'cntm_start_sts
        '
        Me.cntm_start_sts.Name = "cntm_start_sts"
        Me.cntm_start_sts.Size = New System.Drawing.Size(184, 22)
        Me.cntm_start_sts.Text = "cntm_start_sts"
        '
        'cntm_start_invoicing
        '
        Me.cntm_start_invoicing.Name = "cntm_start_invoicing"
        Me.cntm_start_invoicing.Size = New System.Drawing.Size(184, 22)
        Me.cntm_start_invoicing.Text = "cntm_start_invoicing"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(181, 6)
        '
        'cntm_start_exit
        '
        Me.cntm_start_exit.Name = "cntm_start_exit"
        Me.cntm_start_exit.Size = New System.Drawing.Size(184, 22)
        Me.cntm_start_exit.Text = "cntm_start_exit"
        '
        'lbl_hieronymus
        '
        Me.lbl_hieronymus.Location = New System.Drawing.Point(52, 232)
        Me.lbl_hieronymus.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_hieronymus.Name = "lbl_hieronymus"
        Me.lbl_hieronymus.Size = New System.Drawing.Size(100, 15)
        Me.lbl_hieronymus.TabIndex = 13
        Me.lbl_hieronymus.Text = "St. Hieronymus"
        Me.lbl_hieronymus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_patron
        '
        Me.lbl_patron.Location = New System.Drawing.Point(52, 250)
        Me.lbl_patron.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_patron.Name = "lbl_patron"
        Me.lbl_patron.Size = New System.Drawing.Size(100, 15)
        Me.lbl_patron.TabIndex = 14
        Me.lbl_patron.Text = "patron"
        Me.lbl_patron.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'img_flag
        '
        Me.img_flag.Location = New System.Drawing.Point(514, 129)
        Me.img_flag.Name = "img_flag"
        Me.img_flag.Size = New System.Drawing.Size(100, 50)
        Me.img_flag.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img_flag.TabIndex = 15
        Me.img_flag.TabStop = False
        '
        'frm_start
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(705, 315)
        Me.ControlBox = False
        Me.Controls.Add(Me.img_flag)
        Me.Controls.Add(Me.lbl_patron)
        Me.Controls.Add(Me.lbl_hieronymus)
        Me.Controls.Add(Me.lbl_version)
        Me.Controls.Add(Me.lbl_text)
        Me.Controls.Add(Me.lbl_appl)
        Me.Controls.Add(Me.pct_bralenix)
        Me.Controls.Add(Me.pnl_b)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frm_start"
        Me.Opacity = 0
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "frm_start"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        CType(Me.pct_quit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_bralenix, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cntm_start.ResumeLayout(False)
        CType(Me.img_flag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnl_b As System.Windows.Forms.Panel
    Friend WithEvents pct_quit As System.Windows.Forms.PictureBox
    Friend WithEvents bt_cmd_4 As System.Windows.Forms.Button
    Friend WithEvents bt_cmd_7 As System.Windows.Forms.Button
    Friend WithEvents bt_cmd_3 As System.Windows.Forms.Button
    Friend WithEvents bt_cmd_6 As System.Windows.Forms.Button
    Friend WithEvents bt_cmd_2 As System.Windows.Forms.Button
    Friend WithEvents bt_cmd_5 As System.Windows.Forms.Button
    Friend WithEvents bt_cmd_1 As System.Windows.Forms.Button
    Friend WithEvents lbl_type As System.Windows.Forms.Label
    Friend WithEvents pct_bralenix As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_appl As System.Windows.Forms.Label
    Friend WithEvents lbl_text As System.Windows.Forms.Label
    Friend WithEvents lbl_version As System.Windows.Forms.Label
    Friend WithEvents bt_cmd_8 As System.Windows.Forms.Button
    Friend WithEvents cntm_start As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cntm_start_est As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_start_ord As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_start_prch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_start_inv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_start_cust As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_start_supp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_start_sts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_start_invoicing As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cntm_start_exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_hieronymus As System.Windows.Forms.Label
    Friend WithEvents lbl_patron As System.Windows.Forms.Label
    Friend WithEvents img_flag As System.Windows.Forms.PictureBox
End Class
