<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_ut_pwd
    Inherits Bralenix.frm_01_cfg

    'Form écrase la méthode Dispose pour nettoyer la liste des composants.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_ut_pwd))
        Me.lbl_pwd = New System.Windows.Forms.Label
        Me.lbl_pwd_new = New System.Windows.Forms.Label
        Me.lbl_pwd_conf = New System.Windows.Forms.Label
        Me.txt_pwd = New System.Windows.Forms.TextBox
        Me.txt_pwd_new = New System.Windows.Forms.TextBox
        Me.txt_pwd_conf = New System.Windows.Forms.TextBox
        Me.h_txt_pwd = New System.Windows.Forms.TextBox
        Me.bt_ok = New System.Windows.Forms.Button
        Me.pnl_b.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        Me.lbl_main.SuspendLayout()
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'lbl_pwd
        '
        Me.lbl_pwd.Location = New System.Drawing.Point(515, 9)
        Me.lbl_pwd.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_pwd.Name = "lbl_pwd"
        Me.lbl_pwd.Size = New System.Drawing.Size(46, 18)
        Me.lbl_pwd.TabIndex = 47
        Me.lbl_pwd.Text = "lbl_pwd"
        '
        'lbl_pwd_new
        '
        Me.lbl_pwd_new.Location = New System.Drawing.Point(515, 29)
        Me.lbl_pwd_new.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_pwd_new.Name = "lbl_pwd_new"
        Me.lbl_pwd_new.Size = New System.Drawing.Size(46, 18)
        Me.lbl_pwd_new.TabIndex = 48
        Me.lbl_pwd_new.Text = "lbl_pwd_new"
        '
        'lbl_pwd_conf
        '
        Me.lbl_pwd_conf.Location = New System.Drawing.Point(515, 51)
        Me.lbl_pwd_conf.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_pwd_conf.Name = "lbl_pwd_conf"
        Me.lbl_pwd_conf.Size = New System.Drawing.Size(46, 18)
        Me.lbl_pwd_conf.TabIndex = 49
        Me.lbl_pwd_conf.Text = "lbl_pwd_conf"
        '
        'txt_pwd
        '
        Me.txt_pwd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_pwd.Location = New System.Drawing.Point(583, 9)
        Me.txt_pwd.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_pwd.MaxLength = 8
        Me.txt_pwd.Name = "txt_pwd"
        Me.txt_pwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_pwd.Size = New System.Drawing.Size(51, 13)
        Me.txt_pwd.TabIndex = 1
        Me.txt_pwd.Text = "txt_pwd"
        Me.txt_pwd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_pwd_new
        '
        Me.txt_pwd_new.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_pwd_new.Location = New System.Drawing.Point(574, 28)
        Me.txt_pwd_new.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_pwd_new.MaxLength = 8
        Me.txt_pwd_new.Name = "txt_pwd_new"
        Me.txt_pwd_new.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_pwd_new.Size = New System.Drawing.Size(51, 13)
        Me.txt_pwd_new.TabIndex = 3
        Me.txt_pwd_new.Text = "txt_pwd_new"
        Me.txt_pwd_new.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_pwd_conf
        '
        Me.txt_pwd_conf.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_pwd_conf.Location = New System.Drawing.Point(574, 56)
        Me.txt_pwd_conf.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_pwd_conf.MaxLength = 8
        Me.txt_pwd_conf.Name = "txt_pwd_conf"
        Me.txt_pwd_conf.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_pwd_conf.Size = New System.Drawing.Size(51, 13)
        Me.txt_pwd_conf.TabIndex = 4
        Me.txt_pwd_conf.Text = "txt_pwd_conf"
        Me.txt_pwd_conf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h_txt_pwd
        '
        Me.h_txt_pwd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.h_txt_pwd.Location = New System.Drawing.Point(634, 9)
        Me.h_txt_pwd.Margin = New System.Windows.Forms.Padding(0)
        Me.h_txt_pwd.Name = "h_txt_pwd"
        Me.h_txt_pwd.ReadOnly = True
        Me.h_txt_pwd.Size = New System.Drawing.Size(51, 13)
        Me.h_txt_pwd.TabIndex = 71
        Me.h_txt_pwd.Text = "h_txt_pwd"
        '
        'bt_ok
        '
        Me.bt_ok.Location = New System.Drawing.Point(634, 29)
        Me.bt_ok.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_ok.Name = "bt_ok"
        Me.bt_ok.Size = New System.Drawing.Size(75, 23)
        Me.bt_ok.TabIndex = 2
        Me.bt_ok.Text = "bt_ok"
        Me.bt_ok.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_ok.UseVisualStyleBackColor = True
        '
        'frm_ut_pwd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(694, 571)
        Me.Controls.Add(Me.bt_ok)
        Me.Controls.Add(Me.h_txt_pwd)
        Me.Controls.Add(Me.txt_pwd_conf)
        Me.Controls.Add(Me.txt_pwd_new)
        Me.Controls.Add(Me.txt_pwd)
        Me.Controls.Add(Me.lbl_pwd_conf)
        Me.Controls.Add(Me.lbl_pwd_new)
        Me.Controls.Add(Me.lbl_pwd)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(700, 1200)
        Me.MinimumSize = New System.Drawing.Size(500, 600)
        Me.Name = "frm_ut_pwd"
        Me.Opacity = 0
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.lbl_main, 0)
        Me.Controls.SetChildIndex(Me.lbl_info, 0)
        Me.Controls.SetChildIndex(Me.pct_help, 0)
        Me.Controls.SetChildIndex(Me.lbl_pwd, 0)
        Me.Controls.SetChildIndex(Me.lbl_pwd_new, 0)
        Me.Controls.SetChildIndex(Me.lbl_pwd_conf, 0)
        Me.Controls.SetChildIndex(Me.txt_pwd, 0)
        Me.Controls.SetChildIndex(Me.txt_pwd_new, 0)
        Me.Controls.SetChildIndex(Me.txt_pwd_conf, 0)
        Me.Controls.SetChildIndex(Me.h_txt_pwd, 0)
        Me.Controls.SetChildIndex(Me.bt_ok, 0)
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        Me.pnl_a.ResumeLayout(False)
        Me.lbl_main.ResumeLayout(False)
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_pwd As System.Windows.Forms.Label
    Friend WithEvents lbl_pwd_new As System.Windows.Forms.Label
    Friend WithEvents lbl_pwd_conf As System.Windows.Forms.Label
    Friend WithEvents txt_pwd As System.Windows.Forms.TextBox
    Friend WithEvents txt_pwd_new As System.Windows.Forms.TextBox
    Friend WithEvents txt_pwd_conf As System.Windows.Forms.TextBox
    Friend WithEvents h_txt_pwd As System.Windows.Forms.TextBox
    Friend WithEvents bt_ok As System.Windows.Forms.Button
End Class
