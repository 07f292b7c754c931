<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_ut_appli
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_ut_appli))
        Me.lbl_appli = New System.Windows.Forms.Label()
        Me.lbl_version = New System.Windows.Forms.Label()
        Me.lbl_password = New System.Windows.Forms.Label()
        Me.lbl_cur = New System.Windows.Forms.Label()
        Me.lbl_logo = New System.Windows.Forms.Label()
        Me.lbl_open_pw = New System.Windows.Forms.Label()
        Me.lbl_sign = New System.Windows.Forms.Label()
        Me.bt_reset = New System.Windows.Forms.Button()
        Me.txt_appli = New System.Windows.Forms.TextBox()
        Me.lst_version = New System.Windows.Forms.ComboBox()
        Me.lst_cur = New System.Windows.Forms.ComboBox()
        Me.cbx_open_pw = New System.Windows.Forms.CheckBox()
        Me.cbx_logo = New System.Windows.Forms.CheckBox()
        Me.cbx_sign = New System.Windows.Forms.CheckBox()
        Me.bt_pw = New System.Windows.Forms.Button()
        Me.bt_logo = New System.Windows.Forms.Button()
        Me.bt_sign = New System.Windows.Forms.Button()
        Me.bt_default = New System.Windows.Forms.Button()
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
        Me.lbl_type.Location = New System.Drawing.Point(20, 7)
        Me.lbl_type.Size = New System.Drawing.Size(69, 13)
        Me.lbl_type.Text = "Configuration"
        '
        'pnl_a
        '
        Me.pnl_a.Location = New System.Drawing.Point(0, 0)
        Me.pnl_a.Size = New System.Drawing.Size(500, 0)
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.Location = New System.Drawing.Point(250, 48)
        Me.lbl_subtitle.Size = New System.Drawing.Size(230, 20)
        Me.lbl_subtitle.Text = ""
        '
        'lbl_title
        '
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
        Me.lbl_counter.Location = New System.Drawing.Point(0, 0)
        Me.lbl_counter.Size = New System.Drawing.Size(325, 31)
        '
        'lbl_main
        '
        Me.lbl_main.Controls.Add(Me.lbl_counter)
        Me.lbl_main.Location = New System.Drawing.Point(20, 120)
        Me.lbl_main.Size = New System.Drawing.Size(325, 0)
        Me.lbl_main.Text = ""
        '
        'lbl_info
        '
        Me.lbl_info.Location = New System.Drawing.Point(20, 5)
        Me.lbl_info.Size = New System.Drawing.Size(325, 17)
        '
        'pct_help
        '
        Me.pct_help.Image = My.Resources.Resources.help
        Me.pct_help.Location = New System.Drawing.Point(462, 5)
        '
        'lbl_appli
        '
        Me.lbl_appli.Location = New System.Drawing.Point(515, 9)
        Me.lbl_appli.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_appli.Name = "lbl_appli"
        Me.lbl_appli.Size = New System.Drawing.Size(46, 18)
        Me.lbl_appli.TabIndex = 47
        Me.lbl_appli.Text = "lbl_appli"
        '
        'lbl_version
        '
        Me.lbl_version.Location = New System.Drawing.Point(515, 29)
        Me.lbl_version.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_version.Name = "lbl_version"
        Me.lbl_version.Size = New System.Drawing.Size(46, 18)
        Me.lbl_version.TabIndex = 48
        Me.lbl_version.Text = "lbl_version"
        '
        'lbl_password
        '
        Me.lbl_password.Location = New System.Drawing.Point(515, 101)
        Me.lbl_password.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_password.Name = "lbl_password"
        Me.lbl_password.Size = New System.Drawing.Size(46, 18)
        Me.lbl_password.TabIndex = 50
        Me.lbl_password.Text = "lbl_password"
        '
        'lbl_cur
        '
        Me.lbl_cur.Location = New System.Drawing.Point(515, 51)
        Me.lbl_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cur.Name = "lbl_cur"
        Me.lbl_cur.Size = New System.Drawing.Size(46, 18)
        Me.lbl_cur.TabIndex = 49
        Me.lbl_cur.Text = "lbl_cur"
        '
        'lbl_logo
        '
        Me.lbl_logo.Location = New System.Drawing.Point(515, 133)
        Me.lbl_logo.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_logo.Name = "lbl_logo"
        Me.lbl_logo.Size = New System.Drawing.Size(46, 18)
        Me.lbl_logo.TabIndex = 52
        Me.lbl_logo.Text = "lbl_logo"
        '
        'lbl_open_pw
        '
        Me.lbl_open_pw.Location = New System.Drawing.Point(515, 82)
        Me.lbl_open_pw.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_open_pw.Name = "lbl_open_pw"
        Me.lbl_open_pw.Size = New System.Drawing.Size(46, 18)
        Me.lbl_open_pw.TabIndex = 51
        Me.lbl_open_pw.Text = "lbl_open_pw"
        '
        'lbl_sign
        '
        Me.lbl_sign.Location = New System.Drawing.Point(515, 153)
        Me.lbl_sign.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_sign.Name = "lbl_sign"
        Me.lbl_sign.Size = New System.Drawing.Size(46, 18)
        Me.lbl_sign.TabIndex = 53
        Me.lbl_sign.Text = "lbl_sign"
        '
        'bt_reset
        '
        Me.bt_reset.Location = New System.Drawing.Point(718, 9)
        Me.bt_reset.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_reset.Name = "bt_reset"
        Me.bt_reset.Size = New System.Drawing.Size(75, 23)
        Me.bt_reset.TabIndex = 56
        Me.bt_reset.Text = "bt_reset"
        Me.bt_reset.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_reset.UseVisualStyleBackColor = True
        '
        'txt_appli
        '
        Me.txt_appli.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_appli.Location = New System.Drawing.Point(583, 9)
        Me.txt_appli.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_appli.Name = "txt_appli"
        Me.txt_appli.ReadOnly = True
        Me.txt_appli.Size = New System.Drawing.Size(51, 13)
        Me.txt_appli.TabIndex = 58
        Me.txt_appli.Text = "txt_appli"
        '
        'lst_version
        '
        Me.lst_version.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_version.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_version.FormattingEnabled = True
        Me.lst_version.Location = New System.Drawing.Point(583, 25)
        Me.lst_version.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_version.Name = "lst_version"
        Me.lst_version.Size = New System.Drawing.Size(46, 21)
        Me.lst_version.TabIndex = 59
        '
        'lst_cur
        '
        Me.lst_cur.BackColor = System.Drawing.SystemColors.Window
        Me.lst_cur.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_cur.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_cur.FormattingEnabled = True
        Me.lst_cur.Location = New System.Drawing.Point(583, 47)
        Me.lst_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_cur.Name = "lst_cur"
        Me.lst_cur.Size = New System.Drawing.Size(46, 21)
        Me.lst_cur.TabIndex = 60
        '
        'cbx_open_pw
        '
        Me.cbx_open_pw.Location = New System.Drawing.Point(583, 81)
        Me.cbx_open_pw.Margin = New System.Windows.Forms.Padding(0)
        Me.cbx_open_pw.Name = "cbx_open_pw"
        Me.cbx_open_pw.Size = New System.Drawing.Size(16, 16)
        Me.cbx_open_pw.TabIndex = 61
        Me.cbx_open_pw.UseVisualStyleBackColor = True
        '
        'cbx_logo
        '
        Me.cbx_logo.Location = New System.Drawing.Point(583, 135)
        Me.cbx_logo.Margin = New System.Windows.Forms.Padding(0)
        Me.cbx_logo.Name = "cbx_logo"
        Me.cbx_logo.Size = New System.Drawing.Size(16, 16)
        Me.cbx_logo.TabIndex = 62
        Me.cbx_logo.UseVisualStyleBackColor = True
        '
        'cbx_sign
        '
        Me.cbx_sign.Location = New System.Drawing.Point(583, 151)
        Me.cbx_sign.Margin = New System.Windows.Forms.Padding(0)
        Me.cbx_sign.Name = "cbx_sign"
        Me.cbx_sign.Size = New System.Drawing.Size(16, 16)
        Me.cbx_sign.TabIndex = 63
        Me.cbx_sign.UseVisualStyleBackColor = True
        '
        'bt_pw
        '
        Me.bt_pw.Location = New System.Drawing.Point(644, 96)
        Me.bt_pw.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_pw.Name = "bt_pw"
        Me.bt_pw.Size = New System.Drawing.Size(75, 23)
        Me.bt_pw.TabIndex = 66
        Me.bt_pw.Text = "bt_pw"
        Me.bt_pw.UseVisualStyleBackColor = True
        '
        'bt_logo
        '
        Me.bt_logo.Location = New System.Drawing.Point(644, 131)
        Me.bt_logo.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_logo.Name = "bt_logo"
        Me.bt_logo.Size = New System.Drawing.Size(75, 23)
        Me.bt_logo.TabIndex = 67
        Me.bt_logo.Text = "bt_logo"
        Me.bt_logo.UseVisualStyleBackColor = True
        '
        'bt_sign
        '
        Me.bt_sign.Location = New System.Drawing.Point(644, 165)
        Me.bt_sign.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_sign.Name = "bt_sign"
        Me.bt_sign.Size = New System.Drawing.Size(75, 23)
        Me.bt_sign.TabIndex = 68
        Me.bt_sign.Text = "bt_sign"
        Me.bt_sign.UseVisualStyleBackColor = True
        '
        'bt_default
        '
        Me.bt_default.Location = New System.Drawing.Point(718, 45)
        Me.bt_default.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_default.Name = "bt_default"
        Me.bt_default.Size = New System.Drawing.Size(75, 23)
        Me.bt_default.TabIndex = 69
        Me.bt_default.Text = "bt_default"
        Me.bt_default.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_default.UseVisualStyleBackColor = True
        '
        'frm_ut_appli
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(694, 571)
        Me.Controls.Add(Me.bt_default)
        Me.Controls.Add(Me.bt_sign)
        Me.Controls.Add(Me.bt_logo)
        Me.Controls.Add(Me.bt_pw)
        Me.Controls.Add(Me.cbx_sign)
        Me.Controls.Add(Me.cbx_logo)
        Me.Controls.Add(Me.cbx_open_pw)
        Me.Controls.Add(Me.lst_cur)
        Me.Controls.Add(Me.lst_version)
        Me.Controls.Add(Me.txt_appli)
        Me.Controls.Add(Me.bt_reset)
        Me.Controls.Add(Me.lbl_sign)
        Me.Controls.Add(Me.lbl_logo)
        Me.Controls.Add(Me.lbl_open_pw)
        Me.Controls.Add(Me.lbl_password)
        Me.Controls.Add(Me.lbl_cur)
        Me.Controls.Add(Me.lbl_version)
        Me.Controls.Add(Me.lbl_appli)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(700, 1200)
        Me.MinimumSize = New System.Drawing.Size(500, 600)
        Me.Name = "frm_ut_appli"
        Me.Opacity = 0
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.lbl_main, 0)
        Me.Controls.SetChildIndex(Me.lbl_info, 0)
        Me.Controls.SetChildIndex(Me.pct_help, 0)
        Me.Controls.SetChildIndex(Me.lbl_appli, 0)
        Me.Controls.SetChildIndex(Me.lbl_version, 0)
        Me.Controls.SetChildIndex(Me.lbl_cur, 0)
        Me.Controls.SetChildIndex(Me.lbl_password, 0)
        Me.Controls.SetChildIndex(Me.lbl_open_pw, 0)
        Me.Controls.SetChildIndex(Me.lbl_logo, 0)
        Me.Controls.SetChildIndex(Me.lbl_sign, 0)
        Me.Controls.SetChildIndex(Me.bt_reset, 0)
        Me.Controls.SetChildIndex(Me.txt_appli, 0)
        Me.Controls.SetChildIndex(Me.lst_version, 0)
        Me.Controls.SetChildIndex(Me.lst_cur, 0)
        Me.Controls.SetChildIndex(Me.cbx_open_pw, 0)
        Me.Controls.SetChildIndex(Me.cbx_logo, 0)
        Me.Controls.SetChildIndex(Me.cbx_sign, 0)
        Me.Controls.SetChildIndex(Me.bt_pw, 0)
        Me.Controls.SetChildIndex(Me.bt_logo, 0)
        Me.Controls.SetChildIndex(Me.bt_sign, 0)
        Me.Controls.SetChildIndex(Me.bt_default, 0)
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        Me.pnl_a.ResumeLayout(False)
        Me.lbl_main.ResumeLayout(False)
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_appli As System.Windows.Forms.Label
    Friend WithEvents lbl_version As System.Windows.Forms.Label
    Friend WithEvents lbl_password As System.Windows.Forms.Label
    Friend WithEvents lbl_cur As System.Windows.Forms.Label
    Friend WithEvents lbl_logo As System.Windows.Forms.Label
    Friend WithEvents lbl_open_pw As System.Windows.Forms.Label
    Friend WithEvents lbl_sign As System.Windows.Forms.Label
    Friend WithEvents bt_reset As System.Windows.Forms.Button
    Friend WithEvents txt_appli As System.Windows.Forms.TextBox
    Friend WithEvents lst_version As System.Windows.Forms.ComboBox
    Friend WithEvents lst_cur As System.Windows.Forms.ComboBox
    Friend WithEvents cbx_open_pw As System.Windows.Forms.CheckBox
    Friend WithEvents cbx_logo As System.Windows.Forms.CheckBox
    Friend WithEvents cbx_sign As System.Windows.Forms.CheckBox
    Friend WithEvents bt_pw As System.Windows.Forms.Button
    Friend WithEvents bt_logo As System.Windows.Forms.Button
    Friend WithEvents bt_sign As System.Windows.Forms.Button
    Friend WithEvents bt_default As System.Windows.Forms.Button
End Class
