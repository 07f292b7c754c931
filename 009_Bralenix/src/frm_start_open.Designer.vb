<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_start_open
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_start_open))
    Me.lbl_application = New System.Windows.Forms.Label
    Me.pct_icon = New System.Windows.Forms.PictureBox
    Me.lbl_version = New System.Windows.Forms.Label
    Me.lbl_progress = New System.Windows.Forms.Label
    Me.pbar = New System.Windows.Forms.ProgressBar
    Me.lbl_copyright = New System.Windows.Forms.Label
    Me.pnl_pbar = New System.Windows.Forms.Panel
    CType(Me.pct_icon, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.pnl_pbar.SuspendLayout()
    Me.SuspendLayout()
    '
    'lbl_application
    '
    Me.lbl_application.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.lbl_application.BackColor = System.Drawing.Color.Transparent
    Me.lbl_application.Font = New System.Drawing.Font("Microsoft Sans Serif", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_application.ForeColor = System.Drawing.Color.White
    Me.lbl_application.Location = New System.Drawing.Point(174, 49)
    Me.lbl_application.Margin = New System.Windows.Forms.Padding(0)
    Me.lbl_application.Name = "lbl_application"
    Me.lbl_application.Size = New System.Drawing.Size(247, 61)
    Me.lbl_application.TabIndex = 1
    Me.lbl_application.Text = "Application Title"
    Me.lbl_application.TextAlign = System.Drawing.ContentAlignment.BottomLeft
    '
    'pct_icon
    '
    Me.pct_icon.ErrorImage = My.Resources.Resources.Application_img
    Me.pct_icon.Image = My.Resources.Resources.bralenix_img
    Me.pct_icon.InitialImage = My.Resources.Resources.Application_img
    Me.pct_icon.Location = New System.Drawing.Point(111, 63)
    Me.pct_icon.Name = "pct_icon"
    Me.pct_icon.Size = New System.Drawing.Size(70, 70)
    Me.pct_icon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    Me.pct_icon.TabIndex = 5
    Me.pct_icon.TabStop = False
    '
    'lbl_version
    '
    Me.lbl_version.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.lbl_version.BackColor = System.Drawing.Color.Transparent
    Me.lbl_version.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_version.ForeColor = System.Drawing.Color.White
    Me.lbl_version.Location = New System.Drawing.Point(184, 110)
    Me.lbl_version.Margin = New System.Windows.Forms.Padding(0)
    Me.lbl_version.Name = "lbl_version"
    Me.lbl_version.Size = New System.Drawing.Size(241, 20)
    Me.lbl_version.TabIndex = 6
    Me.lbl_version.Text = "Version {0}.{1:00}"
    '
    'lbl_progress
    '
    Me.lbl_progress.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.lbl_progress.BackColor = System.Drawing.Color.Transparent
    Me.lbl_progress.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_progress.ForeColor = System.Drawing.Color.White
    Me.lbl_progress.Location = New System.Drawing.Point(0, 159)
    Me.lbl_progress.Margin = New System.Windows.Forms.Padding(0)
    Me.lbl_progress.Name = "lbl_progress"
    Me.lbl_progress.Size = New System.Drawing.Size(439, 21)
    Me.lbl_progress.TabIndex = 9
    Me.lbl_progress.Text = "lbl_progress"
    Me.lbl_progress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'pbar
    '
    Me.pbar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.pbar.BackColor = System.Drawing.Color.SteelBlue
    Me.pbar.ForeColor = System.Drawing.Color.LightSteelBlue
    Me.pbar.Location = New System.Drawing.Point(0, -2)
    Me.pbar.Margin = New System.Windows.Forms.Padding(0)
    Me.pbar.Name = "pbar"
    Me.pbar.Size = New System.Drawing.Size(334, 16)
    Me.pbar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
    Me.pbar.TabIndex = 8
    '
    'lbl_copyright
    '
    Me.lbl_copyright.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.lbl_copyright.BackColor = System.Drawing.Color.Transparent
    Me.lbl_copyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_copyright.ForeColor = System.Drawing.Color.White
    Me.lbl_copyright.Location = New System.Drawing.Point(0, 240)
    Me.lbl_copyright.Margin = New System.Windows.Forms.Padding(0)
    Me.lbl_copyright.Name = "lbl_copyright"
    Me.lbl_copyright.Size = New System.Drawing.Size(437, 21)
    Me.lbl_copyright.TabIndex = 7
    Me.lbl_copyright.Text = "Copyright"
    Me.lbl_copyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'pnl_pbar
    '
    Me.pnl_pbar.BackColor = System.Drawing.Color.Transparent
    Me.pnl_pbar.Controls.Add(Me.pbar)
    Me.pnl_pbar.Location = New System.Drawing.Point(55, 186)
    Me.pnl_pbar.Margin = New System.Windows.Forms.Padding(0)
    Me.pnl_pbar.Name = "pnl_pbar"
    Me.pnl_pbar.Size = New System.Drawing.Size(330, 12)
    Me.pnl_pbar.TabIndex = 10
    '
    'frm_start_open
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.SteelBlue
    Me.ClientSize = New System.Drawing.Size(440, 270)
    Me.ControlBox = False
    Me.Controls.Add(Me.pnl_pbar)
    Me.Controls.Add(Me.lbl_progress)
    Me.Controls.Add(Me.lbl_copyright)
    Me.Controls.Add(Me.lbl_version)
    Me.Controls.Add(Me.pct_icon)
    Me.Controls.Add(Me.lbl_application)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "frm_start_open"
    Me.Opacity = 0
    Me.ShowIcon = False
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    CType(Me.pct_icon, System.ComponentModel.ISupportInitialize).EndInit()
    Me.pnl_pbar.ResumeLayout(False)
    Me.ResumeLayout(False)

End Sub
    Friend WithEvents lbl_application As System.Windows.Forms.Label
    Friend WithEvents pct_icon As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_version As System.Windows.Forms.Label
    Friend WithEvents lbl_progress As System.Windows.Forms.Label
    Friend WithEvents pbar As System.Windows.Forms.ProgressBar
    Friend WithEvents lbl_copyright As System.Windows.Forms.Label
    Friend WithEvents pnl_pbar As System.Windows.Forms.Panel
End Class
