<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cur
    Inherits Bralenix.frm_01_cfg

    'Form es reemplazado para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cur))
        Me.lbl_ttl_orig = New System.Windows.Forms.Label
        Me.lbl_cur_dft = New System.Windows.Forms.Label
        Me.lst_cur = New System.Windows.Forms.ComboBox
        Me.lbl_main_2 = New System.Windows.Forms.Label
        Me.lbl_cur_new = New System.Windows.Forms.Label
        Me.lbl_rate = New System.Windows.Forms.Label
        Me.lbl_ttl_new = New System.Windows.Forms.Label
        Me.lbl_txt_cur_dft = New System.Windows.Forms.Label
        Me.txt_rate = New System.Windows.Forms.TextBox
        Me.lbl_txt_ttl_orig = New System.Windows.Forms.Label
        Me.lbl_txt_ttl_new = New System.Windows.Forms.Label
        Me.lbl_main_3 = New System.Windows.Forms.Label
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
        Me.pct_help.Location = New System.Drawing.Point(462, 5)
        '
        'lbl_ttl_orig
        '
        Me.lbl_ttl_orig.Location = New System.Drawing.Point(529, 20)
        Me.lbl_ttl_orig.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ttl_orig.Name = "lbl_ttl_orig"
        Me.lbl_ttl_orig.Size = New System.Drawing.Size(46, 18)
        Me.lbl_ttl_orig.TabIndex = 59
        Me.lbl_ttl_orig.Text = "lbl_ttl_orig"
        Me.lbl_ttl_orig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_cur_dft
        '
        Me.lbl_cur_dft.Location = New System.Drawing.Point(529, 87)
        Me.lbl_cur_dft.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cur_dft.Name = "lbl_cur_dft"
        Me.lbl_cur_dft.Size = New System.Drawing.Size(70, 18)
        Me.lbl_cur_dft.TabIndex = 62
        Me.lbl_cur_dft.Text = "lbl_cur_dft"
        Me.lbl_cur_dft.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lst_cur
        '
        Me.lst_cur.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.lst_cur.BackColor = System.Drawing.SystemColors.Window
        Me.lst_cur.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_cur.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lst_cur.FormattingEnabled = True
        Me.lst_cur.Location = New System.Drawing.Point(613, 127)
        Me.lst_cur.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_cur.Name = "lst_cur"
        Me.lst_cur.Size = New System.Drawing.Size(46, 21)
        Me.lst_cur.TabIndex = 1
        '
        'lbl_main_2
        '
        Me.lbl_main_2.Location = New System.Drawing.Point(529, 48)
        Me.lbl_main_2.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_main_2.Name = "lbl_main_2"
        Me.lbl_main_2.Size = New System.Drawing.Size(77, 18)
        Me.lbl_main_2.TabIndex = 64
        Me.lbl_main_2.Text = "lbl_main_2"
        Me.lbl_main_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_cur_new
        '
        Me.lbl_cur_new.Location = New System.Drawing.Point(539, 130)
        Me.lbl_cur_new.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_cur_new.Name = "lbl_cur_new"
        Me.lbl_cur_new.Size = New System.Drawing.Size(74, 18)
        Me.lbl_cur_new.TabIndex = 65
        Me.lbl_cur_new.Text = "lbl_cur_new"
        Me.lbl_cur_new.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_rate
        '
        Me.lbl_rate.Location = New System.Drawing.Point(539, 162)
        Me.lbl_rate.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_rate.Name = "lbl_rate"
        Me.lbl_rate.Size = New System.Drawing.Size(46, 18)
        Me.lbl_rate.TabIndex = 66
        Me.lbl_rate.Text = "lbl_rate"
        Me.lbl_rate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ttl_new
        '
        Me.lbl_ttl_new.Location = New System.Drawing.Point(539, 230)
        Me.lbl_ttl_new.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ttl_new.Name = "lbl_ttl_new"
        Me.lbl_ttl_new.Size = New System.Drawing.Size(74, 18)
        Me.lbl_ttl_new.TabIndex = 71
        Me.lbl_ttl_new.Text = "lbl_ttl_new"
        Me.lbl_ttl_new.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_txt_cur_dft
        '
        Me.lbl_txt_cur_dft.Location = New System.Drawing.Point(610, 87)
        Me.lbl_txt_cur_dft.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_txt_cur_dft.Name = "lbl_txt_cur_dft"
        Me.lbl_txt_cur_dft.Size = New System.Drawing.Size(70, 18)
        Me.lbl_txt_cur_dft.TabIndex = 74
        Me.lbl_txt_cur_dft.Text = "lbl_txt_cur_dft"
        Me.lbl_txt_cur_dft.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_rate
        '
        Me.txt_rate.Location = New System.Drawing.Point(613, 162)
        Me.txt_rate.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_rate.Name = "txt_rate"
        Me.txt_rate.Size = New System.Drawing.Size(100, 20)
        Me.txt_rate.TabIndex = 2
        Me.txt_rate.Text = "txt_rate"
        Me.txt_rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_txt_ttl_orig
        '
        Me.lbl_txt_ttl_orig.Location = New System.Drawing.Point(600, 20)
        Me.lbl_txt_ttl_orig.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_txt_ttl_orig.Name = "lbl_txt_ttl_orig"
        Me.lbl_txt_ttl_orig.Size = New System.Drawing.Size(90, 18)
        Me.lbl_txt_ttl_orig.TabIndex = 75
        Me.lbl_txt_ttl_orig.Text = "lbl_txt_ttl_orig"
        Me.lbl_txt_ttl_orig.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_txt_ttl_new
        '
        Me.lbl_txt_ttl_new.Location = New System.Drawing.Point(613, 230)
        Me.lbl_txt_ttl_new.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_txt_ttl_new.Name = "lbl_txt_ttl_new"
        Me.lbl_txt_ttl_new.Size = New System.Drawing.Size(90, 18)
        Me.lbl_txt_ttl_new.TabIndex = 76
        Me.lbl_txt_ttl_new.Text = "lbl_txt_ttl_new"
        Me.lbl_txt_ttl_new.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_main_3
        '
        Me.lbl_main_3.Location = New System.Drawing.Point(539, 195)
        Me.lbl_main_3.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_main_3.Name = "lbl_main_3"
        Me.lbl_main_3.Size = New System.Drawing.Size(77, 18)
        Me.lbl_main_3.TabIndex = 77
        Me.lbl_main_3.Text = "lbl_main_3"
        Me.lbl_main_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bt_ok
        '
        Me.bt_ok.Location = New System.Drawing.Point(650, 288)
        Me.bt_ok.Name = "bt_ok"
        Me.bt_ok.Size = New System.Drawing.Size(75, 23)
        Me.bt_ok.TabIndex = 3
        Me.bt_ok.Text = "bt_ok"
        Me.bt_ok.UseVisualStyleBackColor = True
        '
        'frm_cur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(825, 571)
        Me.Controls.Add(Me.bt_ok)
        Me.Controls.Add(Me.lbl_main_3)
        Me.Controls.Add(Me.lbl_txt_ttl_new)
        Me.Controls.Add(Me.lbl_txt_ttl_orig)
        Me.Controls.Add(Me.txt_rate)
        Me.Controls.Add(Me.lbl_txt_cur_dft)
        Me.Controls.Add(Me.lbl_ttl_new)
        Me.Controls.Add(Me.lbl_rate)
        Me.Controls.Add(Me.lbl_cur_new)
        Me.Controls.Add(Me.lbl_main_2)
        Me.Controls.Add(Me.lst_cur)
        Me.Controls.Add(Me.lbl_cur_dft)
        Me.Controls.Add(Me.lbl_ttl_orig)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(500, 600)
        Me.Name = "frm_cur"
        Me.Opacity = 0
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.lbl_main, 0)
        Me.Controls.SetChildIndex(Me.lbl_info, 0)
        Me.Controls.SetChildIndex(Me.pct_help, 0)
        Me.Controls.SetChildIndex(Me.lbl_ttl_orig, 0)
        Me.Controls.SetChildIndex(Me.lbl_cur_dft, 0)
        Me.Controls.SetChildIndex(Me.lst_cur, 0)
        Me.Controls.SetChildIndex(Me.lbl_main_2, 0)
        Me.Controls.SetChildIndex(Me.lbl_cur_new, 0)
        Me.Controls.SetChildIndex(Me.lbl_rate, 0)
        Me.Controls.SetChildIndex(Me.lbl_ttl_new, 0)
        Me.Controls.SetChildIndex(Me.lbl_txt_cur_dft, 0)
        Me.Controls.SetChildIndex(Me.txt_rate, 0)
        Me.Controls.SetChildIndex(Me.lbl_txt_ttl_orig, 0)
        Me.Controls.SetChildIndex(Me.lbl_txt_ttl_new, 0)
        Me.Controls.SetChildIndex(Me.lbl_main_3, 0)
        Me.Controls.SetChildIndex(Me.bt_ok, 0)
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        Me.pnl_a.ResumeLayout(False)
        Me.lbl_main.ResumeLayout(False)
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents lbl_ttl_orig As System.Windows.Forms.Label
    Public WithEvents lbl_cur_dft As System.Windows.Forms.Label
    Public WithEvents lst_cur As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_main_2 As System.Windows.Forms.Label
    Public WithEvents lbl_cur_new As System.Windows.Forms.Label
    Public WithEvents lbl_rate As System.Windows.Forms.Label
    Public WithEvents lbl_ttl_new As System.Windows.Forms.Label
    Public WithEvents lbl_txt_cur_dft As System.Windows.Forms.Label
    Public WithEvents txt_rate As System.Windows.Forms.TextBox
    Public WithEvents lbl_txt_ttl_orig As System.Windows.Forms.Label
    Public WithEvents lbl_txt_ttl_new As System.Windows.Forms.Label
    Friend WithEvents lbl_main_3 As System.Windows.Forms.Label
    Friend WithEvents bt_ok As System.Windows.Forms.Button

End Class
