<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_about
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_about))
        Me.bt_close = New System.Windows.Forms.Button()
        Me.lbl_version = New System.Windows.Forms.Label()
        Me.pct_icon = New System.Windows.Forms.PictureBox()
        Me.lbl_application = New System.Windows.Forms.Label()
        Me.lbl_subtitle = New System.Windows.Forms.Label()
        Me.lbl_copyright = New System.Windows.Forms.Label()
        Me.lbl_contact = New System.Windows.Forms.Label()
        Me.lbl_mail = New System.Windows.Forms.Label()
        Me.lbl_web = New System.Windows.Forms.Label()
        Me.lbl_info = New System.Windows.Forms.Label()
        CType(Me.pct_icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bt_close
        '
        Me.bt_close.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.Location = New System.Drawing.Point(266, 326)
        Me.bt_close.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(63, 27)
        Me.bt_close.TabIndex = 1
        Me.bt_close.Text = "bt_close"
        Me.bt_close.UseVisualStyleBackColor = True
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
        Me.pct_icon.Location = New System.Drawing.Point(157, 39)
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
        'lbl_contact
        '
        Me.lbl_contact.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_contact.BackColor = System.Drawing.Color.Transparent
        Me.lbl_contact.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_contact.ForeColor = System.Drawing.Color.Black
        Me.lbl_contact.Location = New System.Drawing.Point(170, 184)
        Me.lbl_contact.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_contact.Name = "lbl_contact"
        Me.lbl_contact.Size = New System.Drawing.Size(73, 20)
        Me.lbl_contact.TabIndex = 12
        Me.lbl_contact.Text = "lbl_contact"
        '
        'lbl_mail
        '
        Me.lbl_mail.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_mail.AutoSize = True
        Me.lbl_mail.BackColor = System.Drawing.Color.Transparent
        Me.lbl_mail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_mail.ForeColor = System.Drawing.Color.Black
        Me.lbl_mail.Location = New System.Drawing.Point(249, 184)
        Me.lbl_mail.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_mail.Name = "lbl_mail"
        Me.lbl_mail.Size = New System.Drawing.Size(41, 13)
        Me.lbl_mail.TabIndex = 13
        Me.lbl_mail.Text = "lbl_mail"
        '
        'lbl_web
        '
        Me.lbl_web.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_web.AutoSize = True
        Me.lbl_web.BackColor = System.Drawing.Color.Transparent
        Me.lbl_web.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_web.ForeColor = System.Drawing.Color.Black
        Me.lbl_web.Location = New System.Drawing.Point(249, 212)
        Me.lbl_web.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_web.Name = "lbl_web"
        Me.lbl_web.Size = New System.Drawing.Size(43, 13)
        Me.lbl_web.TabIndex = 14
        Me.lbl_web.Text = "lbl_web"
        '
        'lbl_info
        '
        Me.lbl_info.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_info.AutoSize = True
        Me.lbl_info.BackColor = System.Drawing.Color.Transparent
        Me.lbl_info.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_info.ForeColor = System.Drawing.Color.Black
        Me.lbl_info.Location = New System.Drawing.Point(9, 340)
        Me.lbl_info.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_info.Name = "lbl_info"
        Me.lbl_info.Size = New System.Drawing.Size(40, 13)
        Me.lbl_info.TabIndex = 15
        Me.lbl_info.Text = "lbl_info"
        Me.lbl_info.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'frm_about
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(594, 371)
        Me.Controls.Add(Me.lbl_info)
        Me.Controls.Add(Me.lbl_web)
        Me.Controls.Add(Me.lbl_mail)
        Me.Controls.Add(Me.lbl_contact)
        Me.Controls.Add(Me.lbl_copyright)
        Me.Controls.Add(Me.lbl_subtitle)
        Me.Controls.Add(Me.lbl_version)
        Me.Controls.Add(Me.pct_icon)
        Me.Controls.Add(Me.lbl_application)
        Me.Controls.Add(Me.bt_close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_about"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_about"
        CType(Me.pct_icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents lbl_version As System.Windows.Forms.Label
    Friend WithEvents pct_icon As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_application As System.Windows.Forms.Label
    Friend WithEvents lbl_subtitle As System.Windows.Forms.Label
    Friend WithEvents lbl_copyright As System.Windows.Forms.Label
    Friend WithEvents lbl_contact As System.Windows.Forms.Label
    Friend WithEvents lbl_mail As System.Windows.Forms.Label
    Friend WithEvents lbl_web As System.Windows.Forms.Label
    Friend WithEvents lbl_info As System.Windows.Forms.Label

End Class
