<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_rgst_msg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_rgst_msg))
        Me.bt_ok = New System.Windows.Forms.Button
        Me.lbl_version = New System.Windows.Forms.Label
        Me.pct_icon = New System.Windows.Forms.PictureBox
        Me.lbl_application = New System.Windows.Forms.Label
        Me.lbl_subtitle = New System.Windows.Forms.Label
        Me.lbl_copyright = New System.Windows.Forms.Label
        Me.lbl_info = New System.Windows.Forms.Label
        Me.bt_later = New System.Windows.Forms.Button
        CType(Me.pct_icon, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lbl_version.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(7, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_version.ForeColor = System.Drawing.Color.Black
        Me.lbl_version.Location = New System.Drawing.Point(238, 106)
        Me.lbl_version.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_version.Name = "lbl_version"
        Me.lbl_version.Size = New System.Drawing.Size(241, 14)
        Me.lbl_version.TabIndex = 9
        Me.lbl_version.Text = "{0}.{1:00}"
        '
        'pct_icon
        '
        Me.pct_icon.ErrorImage = Global.Bralenix.My.Resources.Resources.Application_img
        Me.pct_icon.Image = Global.Bralenix.My.Resources.Resources.bralenix_img
        Me.pct_icon.InitialImage = Global.Bralenix.My.Resources.Resources.Application_img
        Me.pct_icon.Location = New System.Drawing.Point(140, 36)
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
        Me.lbl_application.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(32, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_application.ForeColor = System.Drawing.Color.Black
        Me.lbl_application.Location = New System.Drawing.Point(228, 26)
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
        Me.lbl_subtitle.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_subtitle.ForeColor = System.Drawing.Color.Black
        Me.lbl_subtitle.Location = New System.Drawing.Point(238, 84)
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
        Me.lbl_copyright.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(7, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_copyright.ForeColor = System.Drawing.Color.Black
        Me.lbl_copyright.Location = New System.Drawing.Point(238, 120)
        Me.lbl_copyright.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_copyright.Name = "lbl_copyright"
        Me.lbl_copyright.Size = New System.Drawing.Size(241, 14)
        Me.lbl_copyright.TabIndex = 11
        Me.lbl_copyright.Text = "Copyright"
        '
        'lbl_info
        '
        Me.lbl_info.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_info.AutoSize = True
        Me.lbl_info.BackColor = System.Drawing.Color.Transparent
        Me.lbl_info.Font = New System.Drawing.Font("Microsoft Sans Serif", CType(8, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_info.ForeColor = System.Drawing.Color.Black
        Me.lbl_info.Location = New System.Drawing.Point(150, 157)
        Me.lbl_info.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_info.Name = "lbl_info"
        Me.lbl_info.Size = New System.Drawing.Size(40, 13)
        Me.lbl_info.TabIndex = 15
        Me.lbl_info.Text = "lbl_info"
        Me.lbl_info.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'bt_later
        '
        Me.bt_later.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_later.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_later.Location = New System.Drawing.Point(311, 326)
        Me.bt_later.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_later.Name = "bt_later"
        Me.bt_later.Size = New System.Drawing.Size(63, 27)
        Me.bt_later.TabIndex = 1
        Me.bt_later.Text = "bt_later"
        Me.bt_later.UseVisualStyleBackColor = True
        '
        'frm_rgst_msg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(594, 371)
        Me.Controls.Add(Me.bt_later)
        Me.Controls.Add(Me.lbl_info)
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
        Me.Name = "frm_rgst_msg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_rgst_msg"
        CType(Me.pct_icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bt_ok As System.Windows.Forms.Button
    Friend WithEvents lbl_version As System.Windows.Forms.Label
    Friend WithEvents pct_icon As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_application As System.Windows.Forms.Label
    Friend WithEvents lbl_subtitle As System.Windows.Forms.Label
    Friend WithEvents lbl_copyright As System.Windows.Forms.Label
    Friend WithEvents lbl_info As System.Windows.Forms.Label
    Friend WithEvents bt_later As System.Windows.Forms.Button
End Class
