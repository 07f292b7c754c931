<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_rgst
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_rgst))
        Me.bt_ok = New System.Windows.Forms.Button
        Me.pct_icon = New System.Windows.Forms.PictureBox
        Me.lbl_application = New System.Windows.Forms.Label
        Me.lbl_subtitle = New System.Windows.Forms.Label
        Me.lbl_rgst = New System.Windows.Forms.Label
        Me.bt_cancel = New System.Windows.Forms.Button
        Me.txt_licence = New System.Windows.Forms.TextBox
        Me.lbl_licence = New System.Windows.Forms.Label
        Me.lbl_user = New System.Windows.Forms.Label
        Me.txt_user = New System.Windows.Forms.TextBox
        Me.lbl_status = New System.Windows.Forms.Label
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
        Me.bt_ok.TabIndex = 4
        Me.bt_ok.Text = "bt_ok"
        Me.bt_ok.UseVisualStyleBackColor = True
        '
        'pct_icon
        '
        Me.pct_icon.ErrorImage = My.Resources.Resources.Application_img
        Me.pct_icon.Image = My.Resources.Resources.bralenix_img
        Me.pct_icon.InitialImage = My.Resources.Resources.Application_img
        Me.pct_icon.Location = New System.Drawing.Point(159, 37)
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
        'lbl_rgst
        '
        Me.lbl_rgst.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_rgst.AutoSize = True
        Me.lbl_rgst.BackColor = System.Drawing.Color.Transparent
        Me.lbl_rgst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_rgst.ForeColor = System.Drawing.Color.Black
        Me.lbl_rgst.Location = New System.Drawing.Point(253, 109)
        Me.lbl_rgst.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_rgst.Name = "lbl_rgst"
        Me.lbl_rgst.Size = New System.Drawing.Size(40, 13)
        Me.lbl_rgst.TabIndex = 15
        Me.lbl_rgst.Text = "lbl_rgst"
        Me.lbl_rgst.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'bt_cancel
        '
        Me.bt_cancel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_cancel.Location = New System.Drawing.Point(311, 326)
        Me.bt_cancel.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cancel.Name = "bt_cancel"
        Me.bt_cancel.Size = New System.Drawing.Size(63, 27)
        Me.bt_cancel.TabIndex = 5
        Me.bt_cancel.Text = "bt_cancel"
        Me.bt_cancel.UseVisualStyleBackColor = True
        '
        'txt_licence
        '
        Me.txt_licence.Location = New System.Drawing.Point(263, 233)
        Me.txt_licence.Name = "txt_licence"
        Me.txt_licence.Size = New System.Drawing.Size(100, 20)
        Me.txt_licence.TabIndex = 1
        '
        'lbl_licence
        '
        Me.lbl_licence.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_licence.BackColor = System.Drawing.Color.Transparent
        Me.lbl_licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_licence.ForeColor = System.Drawing.Color.Black
        Me.lbl_licence.Location = New System.Drawing.Point(167, 233)
        Me.lbl_licence.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_licence.Name = "lbl_licence"
        Me.lbl_licence.Size = New System.Drawing.Size(93, 20)
        Me.lbl_licence.TabIndex = 17
        Me.lbl_licence.Text = "lbl_licence"
        Me.lbl_licence.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_user
        '
        Me.lbl_user.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_user.BackColor = System.Drawing.Color.Transparent
        Me.lbl_user.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_user.ForeColor = System.Drawing.Color.Black
        Me.lbl_user.Location = New System.Drawing.Point(167, 207)
        Me.lbl_user.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_user.Name = "lbl_user"
        Me.lbl_user.Size = New System.Drawing.Size(93, 20)
        Me.lbl_user.TabIndex = 20
        Me.lbl_user.Text = "lbl_user"
        Me.lbl_user.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_user
        '
        Me.txt_user.Location = New System.Drawing.Point(263, 207)
        Me.txt_user.Name = "txt_user"
        Me.txt_user.Size = New System.Drawing.Size(100, 20)
        Me.txt_user.TabIndex = 0
        '
        'lbl_status
        '
        Me.lbl_status.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_status.BackColor = System.Drawing.Color.Transparent
        Me.lbl_status.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_status.ForeColor = System.Drawing.Color.Black
        Me.lbl_status.Location = New System.Drawing.Point(167, 161)
        Me.lbl_status.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_status.Name = "lbl_status"
        Me.lbl_status.Size = New System.Drawing.Size(93, 20)
        Me.lbl_status.TabIndex = 21
        Me.lbl_status.Text = "lbl_status"
        Me.lbl_status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frm_rgst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(594, 371)
        Me.Controls.Add(Me.lbl_status)
        Me.Controls.Add(Me.lbl_user)
        Me.Controls.Add(Me.txt_user)
        Me.Controls.Add(Me.lbl_licence)
        Me.Controls.Add(Me.txt_licence)
        Me.Controls.Add(Me.bt_cancel)
        Me.Controls.Add(Me.lbl_rgst)
        Me.Controls.Add(Me.lbl_subtitle)
        Me.Controls.Add(Me.pct_icon)
        Me.Controls.Add(Me.lbl_application)
        Me.Controls.Add(Me.bt_ok)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_rgst"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_rgst_msg"
        CType(Me.pct_icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bt_ok As System.Windows.Forms.Button
    Friend WithEvents pct_icon As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_application As System.Windows.Forms.Label
    Friend WithEvents lbl_subtitle As System.Windows.Forms.Label
    Friend WithEvents lbl_rgst As System.Windows.Forms.Label
    Friend WithEvents bt_cancel As System.Windows.Forms.Button
    Friend WithEvents txt_licence As System.Windows.Forms.TextBox
    Friend WithEvents lbl_licence As System.Windows.Forms.Label
    Friend WithEvents lbl_user As System.Windows.Forms.Label
    Friend WithEvents txt_user As System.Windows.Forms.TextBox
    Friend WithEvents lbl_status As System.Windows.Forms.Label
End Class
