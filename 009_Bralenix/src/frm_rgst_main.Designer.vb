<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_rgst_main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_rgst_main))
        Me.bt_ok = New System.Windows.Forms.Button()
        Me.lbl_version = New System.Windows.Forms.Label()
        Me.pct_icon = New System.Windows.Forms.PictureBox()
        Me.lbl_application = New System.Windows.Forms.Label()
        Me.lbl_subtitle = New System.Windows.Forms.Label()
        Me.lbl_copyright = New System.Windows.Forms.Label()
        Me.bt_cancel = New System.Windows.Forms.Button()
        Me.gbx_lcn = New System.Windows.Forms.GroupBox()
        Me.rb_activate = New System.Windows.Forms.RadioButton()
        Me.rb_lcnc = New System.Windows.Forms.RadioButton()
        Me.rb_buy = New System.Windows.Forms.RadioButton()
        Me.pct_help = New System.Windows.Forms.PictureBox()
        Me.gbx_buy = New System.Windows.Forms.GroupBox()
        Me.lbl_pc = New System.Windows.Forms.Label()
        Me.lbl_status = New System.Windows.Forms.Label()
        CType(Me.pct_icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_lcn.SuspendLayout()
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_buy.SuspendLayout()
        Me.SuspendLayout()
        '
        'bt_ok
        '
        Me.bt_ok.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_ok.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_ok.Location = New System.Drawing.Point(203, 326)
        Me.bt_ok.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_ok.Name = "bt_ok"
        Me.bt_ok.Size = New System.Drawing.Size(63, 27)
        Me.bt_ok.TabIndex = 0
        Me.bt_ok.Text = "bt_ok"
        Me.bt_ok.UseVisualStyleBackColor = True
        '
        'lbl_version
        '
        Me.lbl_version.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_version.BackColor = System.Drawing.Color.Transparent
        Me.lbl_version.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_version.ForeColor = System.Drawing.Color.Black
        Me.lbl_version.Location = New System.Drawing.Point(253, 106)
        Me.lbl_version.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_version.Name = "lbl_version"
        Me.lbl_version.Size = New System.Drawing.Size(241, 14)
        Me.lbl_version.TabIndex = 9
        Me.lbl_version.Text = "{0}.{1:00}"
        '
        'pct_icon
        '
        Me.pct_icon.ErrorImage = My.Resources.Resources.Application_img
        Me.pct_icon.Image = My.Resources.Resources.bralenix_img
        Me.pct_icon.InitialImage = My.Resources.Resources.Application_img
        Me.pct_icon.Location = New System.Drawing.Point(159, 38)
        Me.pct_icon.Name = "pct_icon"
        Me.pct_icon.Size = New System.Drawing.Size(85, 85)
        Me.pct_icon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_icon.TabIndex = 8
        Me.pct_icon.TabStop = False
        '
        'lbl_application
        '
        Me.lbl_application.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_application.BackColor = System.Drawing.Color.Transparent
        Me.lbl_application.Font = New System.Drawing.Font("Microsoft Sans Serif", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_application.ForeColor = System.Drawing.Color.Black
        Me.lbl_application.Location = New System.Drawing.Point(243, 26)
        Me.lbl_application.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_application.Name = "lbl_application"
        Me.lbl_application.Size = New System.Drawing.Size(247, 55)
        Me.lbl_application.TabIndex = 7
        Me.lbl_application.Text = "Application Title"
        Me.lbl_application.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_subtitle.BackColor = System.Drawing.Color.Transparent
        Me.lbl_subtitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_subtitle.ForeColor = System.Drawing.Color.Black
        Me.lbl_subtitle.Location = New System.Drawing.Point(253, 84)
        Me.lbl_subtitle.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_subtitle.Name = "lbl_subtitle"
        Me.lbl_subtitle.Size = New System.Drawing.Size(241, 20)
        Me.lbl_subtitle.TabIndex = 10
        Me.lbl_subtitle.Text = "lbl_subtitle"
        '
        'lbl_copyright
        '
        Me.lbl_copyright.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_copyright.BackColor = System.Drawing.Color.Transparent
        Me.lbl_copyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_copyright.ForeColor = System.Drawing.Color.Black
        Me.lbl_copyright.Location = New System.Drawing.Point(253, 120)
        Me.lbl_copyright.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_copyright.Name = "lbl_copyright"
        Me.lbl_copyright.Size = New System.Drawing.Size(241, 14)
        Me.lbl_copyright.TabIndex = 11
        Me.lbl_copyright.Text = "Copyright"
        '
        'bt_cancel
        '
        Me.bt_cancel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_cancel.Location = New System.Drawing.Point(311, 326)
        Me.bt_cancel.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cancel.Name = "bt_cancel"
        Me.bt_cancel.Size = New System.Drawing.Size(63, 27)
        Me.bt_cancel.TabIndex = 1
        Me.bt_cancel.Text = "bt_cancel"
        Me.bt_cancel.UseVisualStyleBackColor = True
        '
        'gbx_lcn
        '
        Me.gbx_lcn.Controls.Add(Me.rb_activate)
        Me.gbx_lcn.Controls.Add(Me.rb_lcnc)
        Me.gbx_lcn.Location = New System.Drawing.Point(71, 237)
        Me.gbx_lcn.Margin = New System.Windows.Forms.Padding(0)
        Me.gbx_lcn.Name = "gbx_lcn"
        Me.gbx_lcn.Size = New System.Drawing.Size(452, 70)
        Me.gbx_lcn.TabIndex = 3
        Me.gbx_lcn.TabStop = False
        '
        'rb_activate
        '
        Me.rb_activate.AutoSize = True
        Me.rb_activate.Location = New System.Drawing.Point(32, 19)
        Me.rb_activate.Name = "rb_activate"
        Me.rb_activate.Size = New System.Drawing.Size(78, 17)
        Me.rb_activate.TabIndex = 3
        Me.rb_activate.TabStop = True
        Me.rb_activate.Text = "rb_activate"
        Me.rb_activate.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rb_activate.UseVisualStyleBackColor = True
        '
        'rb_lcnc
        '
        Me.rb_lcnc.AutoSize = True
        Me.rb_lcnc.Location = New System.Drawing.Point(32, 42)
        Me.rb_lcnc.Name = "rb_lcnc"
        Me.rb_lcnc.Size = New System.Drawing.Size(60, 17)
        Me.rb_lcnc.TabIndex = 1
        Me.rb_lcnc.TabStop = True
        Me.rb_lcnc.Text = "rb_lcnc"
        Me.rb_lcnc.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rb_lcnc.UseVisualStyleBackColor = True
        '
        'rb_buy
        '
        Me.rb_buy.AutoSize = True
        Me.rb_buy.Location = New System.Drawing.Point(23, 19)
        Me.rb_buy.Name = "rb_buy"
        Me.rb_buy.Size = New System.Drawing.Size(57, 17)
        Me.rb_buy.TabIndex = 0
        Me.rb_buy.TabStop = True
        Me.rb_buy.Text = "rb_buy"
        Me.rb_buy.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rb_buy.UseVisualStyleBackColor = True
        '
        'pct_help
        '
        Me.pct_help.Image = My.Resources.Resources.help
        Me.pct_help.Location = New System.Drawing.Point(552, 9)
        Me.pct_help.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_help.Name = "pct_help"
        Me.pct_help.Size = New System.Drawing.Size(16, 16)
        Me.pct_help.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_help.TabIndex = 65
        Me.pct_help.TabStop = False
        '
        'gbx_buy
        '
        Me.gbx_buy.Controls.Add(Me.rb_buy)
        Me.gbx_buy.Location = New System.Drawing.Point(71, 186)
        Me.gbx_buy.Margin = New System.Windows.Forms.Padding(0)
        Me.gbx_buy.Name = "gbx_buy"
        Me.gbx_buy.Size = New System.Drawing.Size(452, 51)
        Me.gbx_buy.TabIndex = 66
        Me.gbx_buy.TabStop = False
        '
        'lbl_pc
        '
        Me.lbl_pc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_pc.BackColor = System.Drawing.Color.Transparent
        Me.lbl_pc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_pc.ForeColor = System.Drawing.Color.Black
        Me.lbl_pc.Location = New System.Drawing.Point(79, 145)
        Me.lbl_pc.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_pc.Name = "lbl_pc"
        Me.lbl_pc.Size = New System.Drawing.Size(241, 20)
        Me.lbl_pc.TabIndex = 67
        Me.lbl_pc.Text = "lbl_pc"
        Me.lbl_pc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_status
        '
        Me.lbl_status.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_status.BackColor = System.Drawing.Color.Transparent
        Me.lbl_status.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_status.ForeColor = System.Drawing.Color.Black
        Me.lbl_status.Location = New System.Drawing.Point(79, 165)
        Me.lbl_status.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_status.Name = "lbl_status"
        Me.lbl_status.Size = New System.Drawing.Size(241, 20)
        Me.lbl_status.TabIndex = 68
        Me.lbl_status.Text = "lbl_status"
        Me.lbl_status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frm_rgst_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(594, 371)
        Me.Controls.Add(Me.lbl_status)
        Me.Controls.Add(Me.lbl_pc)
        Me.Controls.Add(Me.gbx_buy)
        Me.Controls.Add(Me.pct_help)
        Me.Controls.Add(Me.gbx_lcn)
        Me.Controls.Add(Me.bt_cancel)
        Me.Controls.Add(Me.lbl_copyright)
        Me.Controls.Add(Me.lbl_subtitle)
        Me.Controls.Add(Me.lbl_version)
        Me.Controls.Add(Me.pct_icon)
        Me.Controls.Add(Me.lbl_application)
        Me.Controls.Add(Me.bt_ok)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_rgst_main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_rgst_main"
        CType(Me.pct_icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_lcn.ResumeLayout(False)
        Me.gbx_lcn.PerformLayout()
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_buy.ResumeLayout(False)
        Me.gbx_buy.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bt_ok As System.Windows.Forms.Button
    Friend WithEvents lbl_version As System.Windows.Forms.Label
    Friend WithEvents pct_icon As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_application As System.Windows.Forms.Label
    Friend WithEvents lbl_subtitle As System.Windows.Forms.Label
    Friend WithEvents lbl_copyright As System.Windows.Forms.Label
    Friend WithEvents bt_cancel As System.Windows.Forms.Button
    Friend WithEvents gbx_lcn As System.Windows.Forms.GroupBox
    Friend WithEvents rb_lcnc As System.Windows.Forms.RadioButton
    Friend WithEvents rb_buy As System.Windows.Forms.RadioButton
    Friend WithEvents rb_activate As System.Windows.Forms.RadioButton
    Public WithEvents pct_help As System.Windows.Forms.PictureBox
    Friend WithEvents gbx_buy As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_pc As System.Windows.Forms.Label
    Friend WithEvents lbl_status As System.Windows.Forms.Label
End Class
