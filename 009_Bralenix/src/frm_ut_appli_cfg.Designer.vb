<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_ut_appli_cfg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_ut_appli_cfg))
        Me.lbl_acount = New System.Windows.Forms.Label()
        Me.lst_vat_ex = New System.Windows.Forms.ComboBox()
        Me.lbl_vat_ex = New System.Windows.Forms.Label()
        Me.lst_term = New System.Windows.Forms.ComboBox()
        Me.lst_vat = New System.Windows.Forms.ComboBox()
        Me.lbl_term = New System.Windows.Forms.Label()
        Me.lbl_vat = New System.Windows.Forms.Label()
        Me.lst_acount = New System.Windows.Forms.ComboBox()
        Me.lst_profil = New System.Windows.Forms.ComboBox()
        Me.lbl_profil = New System.Windows.Forms.Label()
        Me.lst_vatnb = New System.Windows.Forms.ComboBox()
        Me.lbl_vatnb = New System.Windows.Forms.Label()
        Me.lst_corpnb = New System.Windows.Forms.ComboBox()
        Me.lbl_corpnb = New System.Windows.Forms.Label()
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
        Me.lbl_type.Location = New System.Drawing.Point(20, 5)
        Me.lbl_type.Size = New System.Drawing.Size(0, 13)
        Me.lbl_type.Text = ""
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
        Me.lbl_counter.Size = New System.Drawing.Size(325, 0)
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
        'lbl_acount
        '
        Me.lbl_acount.Location = New System.Drawing.Point(519, 267)
        Me.lbl_acount.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_acount.Name = "lbl_acount"
        Me.lbl_acount.Size = New System.Drawing.Size(46, 18)
        Me.lbl_acount.TabIndex = 95
        Me.lbl_acount.Text = "lbl_acount"
        '
        'lst_vat_ex
        '
        Me.lst_vat_ex.BackColor = System.Drawing.SystemColors.Window
        Me.lst_vat_ex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_vat_ex.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_vat_ex.FormattingEnabled = True
        Me.lst_vat_ex.Location = New System.Drawing.Point(587, 137)
        Me.lst_vat_ex.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_vat_ex.Name = "lst_vat_ex"
        Me.lst_vat_ex.Size = New System.Drawing.Size(46, 21)
        Me.lst_vat_ex.TabIndex = 101
        '
        'lbl_vat_ex
        '
        Me.lbl_vat_ex.Location = New System.Drawing.Point(519, 137)
        Me.lbl_vat_ex.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_vat_ex.Name = "lbl_vat_ex"
        Me.lbl_vat_ex.Size = New System.Drawing.Size(46, 18)
        Me.lbl_vat_ex.TabIndex = 100
        Me.lbl_vat_ex.Text = "lbl_vat_ex"
        '
        'lst_term
        '
        Me.lst_term.BackColor = System.Drawing.SystemColors.Window
        Me.lst_term.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_term.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_term.FormattingEnabled = True
        Me.lst_term.Location = New System.Drawing.Point(587, 184)
        Me.lst_term.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_term.Name = "lst_term"
        Me.lst_term.Size = New System.Drawing.Size(46, 21)
        Me.lst_term.TabIndex = 99
        '
        'lst_vat
        '
        Me.lst_vat.BackColor = System.Drawing.SystemColors.Window
        Me.lst_vat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_vat.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_vat.FormattingEnabled = True
        Me.lst_vat.Location = New System.Drawing.Point(587, 111)
        Me.lst_vat.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_vat.Name = "lst_vat"
        Me.lst_vat.Size = New System.Drawing.Size(46, 21)
        Me.lst_vat.TabIndex = 98
        '
        'lbl_term
        '
        Me.lbl_term.Location = New System.Drawing.Point(519, 184)
        Me.lbl_term.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_term.Name = "lbl_term"
        Me.lbl_term.Size = New System.Drawing.Size(46, 18)
        Me.lbl_term.TabIndex = 97
        Me.lbl_term.Text = "lbl_term"
        '
        'lbl_vat
        '
        Me.lbl_vat.Location = New System.Drawing.Point(519, 114)
        Me.lbl_vat.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_vat.Name = "lbl_vat"
        Me.lbl_vat.Size = New System.Drawing.Size(46, 18)
        Me.lbl_vat.TabIndex = 96
        Me.lbl_vat.Text = "lbl_vat"
        '
        'lst_acount
        '
        Me.lst_acount.BackColor = System.Drawing.SystemColors.Window
        Me.lst_acount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_acount.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_acount.FormattingEnabled = True
        Me.lst_acount.Location = New System.Drawing.Point(587, 264)
        Me.lst_acount.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_acount.Name = "lst_acount"
        Me.lst_acount.Size = New System.Drawing.Size(46, 21)
        Me.lst_acount.TabIndex = 102
        '
        'lst_profil
        '
        Me.lst_profil.BackColor = System.Drawing.SystemColors.Window
        Me.lst_profil.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_profil.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_profil.FormattingEnabled = True
        Me.lst_profil.Location = New System.Drawing.Point(587, 233)
        Me.lst_profil.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_profil.Name = "lst_profil"
        Me.lst_profil.Size = New System.Drawing.Size(46, 21)
        Me.lst_profil.TabIndex = 104
        '
        'lbl_profil
        '
        Me.lbl_profil.Location = New System.Drawing.Point(519, 236)
        Me.lbl_profil.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_profil.Name = "lbl_profil"
        Me.lbl_profil.Size = New System.Drawing.Size(46, 18)
        Me.lbl_profil.TabIndex = 103
        Me.lbl_profil.Text = "lbl_profil"
        '
        'lst_vatnb
        '
        Me.lst_vatnb.BackColor = System.Drawing.SystemColors.Window
        Me.lst_vatnb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_vatnb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_vatnb.FormattingEnabled = True
        Me.lst_vatnb.Location = New System.Drawing.Point(587, 60)
        Me.lst_vatnb.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_vatnb.Name = "lst_vatnb"
        Me.lst_vatnb.Size = New System.Drawing.Size(46, 21)
        Me.lst_vatnb.TabIndex = 108
        '
        'lbl_vatnb
        '
        Me.lbl_vatnb.Location = New System.Drawing.Point(519, 60)
        Me.lbl_vatnb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_vatnb.Name = "lbl_vatnb"
        Me.lbl_vatnb.Size = New System.Drawing.Size(46, 18)
        Me.lbl_vatnb.TabIndex = 107
        Me.lbl_vatnb.Text = "lbl_vatnb"
        '
        'lst_corpnb
        '
        Me.lst_corpnb.BackColor = System.Drawing.SystemColors.Window
        Me.lst_corpnb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_corpnb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_corpnb.FormattingEnabled = True
        Me.lst_corpnb.Location = New System.Drawing.Point(587, 34)
        Me.lst_corpnb.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_corpnb.Name = "lst_corpnb"
        Me.lst_corpnb.Size = New System.Drawing.Size(46, 21)
        Me.lst_corpnb.TabIndex = 106
        '
        'lbl_corpnb
        '
        Me.lbl_corpnb.Location = New System.Drawing.Point(519, 37)
        Me.lbl_corpnb.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_corpnb.Name = "lbl_corpnb"
        Me.lbl_corpnb.Size = New System.Drawing.Size(46, 18)
        Me.lbl_corpnb.TabIndex = 105
        Me.lbl_corpnb.Text = "lbl_corpnb"
        '
        'frm_ut_appli_cfg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(694, 571)
        Me.Controls.Add(Me.lst_vatnb)
        Me.Controls.Add(Me.lbl_vatnb)
        Me.Controls.Add(Me.lst_corpnb)
        Me.Controls.Add(Me.lbl_corpnb)
        Me.Controls.Add(Me.lst_profil)
        Me.Controls.Add(Me.lbl_profil)
        Me.Controls.Add(Me.lst_acount)
        Me.Controls.Add(Me.lst_vat_ex)
        Me.Controls.Add(Me.lbl_vat_ex)
        Me.Controls.Add(Me.lst_term)
        Me.Controls.Add(Me.lst_vat)
        Me.Controls.Add(Me.lbl_term)
        Me.Controls.Add(Me.lbl_vat)
        Me.Controls.Add(Me.lbl_acount)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(700, 1200)
        Me.MinimumSize = New System.Drawing.Size(500, 600)
        Me.Name = "frm_ut_appli_cfg"
        Me.Opacity = 0
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.lbl_main, 0)
        Me.Controls.SetChildIndex(Me.lbl_info, 0)
        Me.Controls.SetChildIndex(Me.pct_help, 0)
        Me.Controls.SetChildIndex(Me.lbl_acount, 0)
        Me.Controls.SetChildIndex(Me.lbl_vat, 0)
        Me.Controls.SetChildIndex(Me.lbl_term, 0)
        Me.Controls.SetChildIndex(Me.lst_vat, 0)
        Me.Controls.SetChildIndex(Me.lst_term, 0)
        Me.Controls.SetChildIndex(Me.lbl_vat_ex, 0)
        Me.Controls.SetChildIndex(Me.lst_vat_ex, 0)
        Me.Controls.SetChildIndex(Me.lst_acount, 0)
        Me.Controls.SetChildIndex(Me.lbl_profil, 0)
        Me.Controls.SetChildIndex(Me.lst_profil, 0)
        Me.Controls.SetChildIndex(Me.lbl_corpnb, 0)
        Me.Controls.SetChildIndex(Me.lst_corpnb, 0)
        Me.Controls.SetChildIndex(Me.lbl_vatnb, 0)
        Me.Controls.SetChildIndex(Me.lst_vatnb, 0)
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        Me.pnl_a.ResumeLayout(False)
        Me.lbl_main.ResumeLayout(False)
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_acount As System.Windows.Forms.Label
    Friend WithEvents lst_vat_ex As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_vat_ex As System.Windows.Forms.Label
    Friend WithEvents lst_term As System.Windows.Forms.ComboBox
    Friend WithEvents lst_vat As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_term As System.Windows.Forms.Label
    Friend WithEvents lbl_vat As System.Windows.Forms.Label
    Friend WithEvents lst_acount As System.Windows.Forms.ComboBox
    Friend WithEvents lst_profil As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_profil As System.Windows.Forms.Label
    Friend WithEvents lst_vatnb As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_vatnb As System.Windows.Forms.Label
    Friend WithEvents lst_corpnb As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_corpnb As System.Windows.Forms.Label
End Class
