<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_ut_vat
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_ut_vat))
        Me.bt_print = New System.Windows.Forms.Button()
        Me.gbx_periode = New System.Windows.Forms.GroupBox()
        Me.rb_quartly = New System.Windows.Forms.RadioButton()
        Me.rb_month = New System.Windows.Forms.RadioButton()
        Me.lst_year = New System.Windows.Forms.ComboBox()
        Me.bt_preview = New System.Windows.Forms.Button()
        Me.rpv = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.pnl_b.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        Me.lbl_main.SuspendLayout()
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx_periode.SuspendLayout()
        Me.SuspendLayout()
        'pnl_b
        Me.pnl_b.Location = New System.Drawing.Point(0, 515)
        Me.pnl_b.Size = New System.Drawing.Size(500, 0)
        'lbl_type
        Me.lbl_type.Location = New System.Drawing.Point(20, 5)
        Me.lbl_type.Size = New System.Drawing.Size(0, 13)
        Me.lbl_type.Text = ""
        'pnl_a
        Me.pnl_a.Location = New System.Drawing.Point(0, 0)
        Me.pnl_a.Size = New System.Drawing.Size(500, 0)
        'lbl_subtitle
        Me.lbl_subtitle.Location = New System.Drawing.Point(250, 48)
        Me.lbl_subtitle.Size = New System.Drawing.Size(230, 20)
        Me.lbl_subtitle.Text = ""
        'lbl_title
        Me.lbl_title.Location = New System.Drawing.Point(250, 20)
        Me.lbl_title.Size = New System.Drawing.Size(230, 25)
        'pnl_c
        Me.pnl_c.Location = New System.Drawing.Point(345, 130)
        Me.pnl_c.MinimumSize = New System.Drawing.Size(0, 375)
        Me.pnl_c.Size = New System.Drawing.Size(155, 375)
        'lbl_counter
        Me.lbl_counter.Location = New System.Drawing.Point(0, 0)
        Me.lbl_counter.Size = New System.Drawing.Size(325, 0)
        'lbl_main
        Me.lbl_main.Controls.Add(Me.lbl_counter)
        Me.lbl_main.Location = New System.Drawing.Point(20, 120)
        Me.lbl_main.Size = New System.Drawing.Size(325, 0)
        Me.lbl_main.Text = ""
        'lbl_info
        Me.lbl_info.Location = New System.Drawing.Point(20, 5)
        Me.lbl_info.Size = New System.Drawing.Size(325, 17)
        'pct_help
        Me.pct_help.Image = Global.Bralenix.My.Resources.Resources.help
        Me.pct_help.Location = New System.Drawing.Point(462, 5)
        'bt_print
        Me.bt_print.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_print.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_print.Location = New System.Drawing.Point(534, 205)
        Me.bt_print.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_print.Name = "bt_print"
        Me.bt_print.Size = New System.Drawing.Size(47, 15)
        Me.bt_print.TabIndex = 47
        Me.bt_print.Text = "bt_print"
        Me.bt_print.UseVisualStyleBackColor = True
        'gbx_periode
        Me.gbx_periode.Controls.Add(Me.rb_quartly)
        Me.gbx_periode.Controls.Add(Me.rb_month)
        Me.gbx_periode.Location = New System.Drawing.Point(576, 105)
        Me.gbx_periode.Margin = New System.Windows.Forms.Padding(0)
        Me.gbx_periode.Name = "gbx_periode"
        Me.gbx_periode.Padding = New System.Windows.Forms.Padding(0)
        Me.gbx_periode.Size = New System.Drawing.Size(165, 77)
        Me.gbx_periode.TabIndex = 48
        Me.gbx_periode.TabStop = False
        Me.gbx_periode.Text = "gbx_periode"
        'rb_quartly
        Me.rb_quartly.AutoSize = True
        Me.rb_quartly.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_quartly.Location = New System.Drawing.Point(18, 44)
        Me.rb_quartly.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_quartly.Name = "rb_quartly"
        Me.rb_quartly.Size = New System.Drawing.Size(71, 17)
        Me.rb_quartly.TabIndex = 1
        Me.rb_quartly.Text = "rb_quartly"
        Me.rb_quartly.UseVisualStyleBackColor = True
        'rb_month
        Me.rb_month.AutoSize = True
        Me.rb_month.Location = New System.Drawing.Point(18, 20)
        Me.rb_month.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_month.Name = "rb_month"
        Me.rb_month.Size = New System.Drawing.Size(69, 17)
        Me.rb_month.TabIndex = 0
        Me.rb_month.Text = "rb_month"
        Me.rb_month.UseVisualStyleBackColor = True
        'lst_year
        Me.lst_year.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_year.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lst_year.FormattingEnabled = True
        Me.lst_year.Location = New System.Drawing.Point(544, 270)
        Me.lst_year.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_year.Name = "lst_year"
        Me.lst_year.Size = New System.Drawing.Size(121, 21)
        Me.lst_year.TabIndex = 49
        Me.lst_year.TabStop = False
        'bt_preview
        Me.bt_preview.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_preview.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_preview.Location = New System.Drawing.Point(534, 231)
        Me.bt_preview.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_preview.Name = "bt_preview"
        Me.bt_preview.Size = New System.Drawing.Size(47, 15)
        Me.bt_preview.TabIndex = 50
        Me.bt_preview.Text = "bt_preview"
        Me.bt_preview.UseVisualStyleBackColor = True
        'rpv
        Me.rpv.Location = New System.Drawing.Point(23, 28)
        Me.rpv.Name = "rpv"
        Me.rpv.Size = New System.Drawing.Size(238, 92)
        Me.rpv.TabIndex = 64
        'frm_ut_vat
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(694, 571)
        Me.Controls.Add(Me.rpv)
        Me.Controls.Add(Me.bt_preview)
        Me.Controls.Add(Me.lst_year)
        Me.Controls.Add(Me.gbx_periode)
        Me.Controls.Add(Me.bt_print)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(700, 1200)
        Me.MinimumSize = New System.Drawing.Size(500, 600)
        Me.Name = "frm_ut_vat"
        Me.Opacity = 0
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.lbl_main, 0)
        Me.Controls.SetChildIndex(Me.lbl_info, 0)
        Me.Controls.SetChildIndex(Me.pct_help, 0)
        Me.Controls.SetChildIndex(Me.bt_print, 0)
        Me.Controls.SetChildIndex(Me.gbx_periode, 0)
        Me.Controls.SetChildIndex(Me.lst_year, 0)
        Me.Controls.SetChildIndex(Me.bt_preview, 0)
        Me.Controls.SetChildIndex(Me.rpv, 0)
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        Me.pnl_a.ResumeLayout(False)
        Me.lbl_main.ResumeLayout(False)
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx_periode.ResumeLayout(False)
        Me.gbx_periode.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bt_print As System.Windows.Forms.Button
    Friend WithEvents gbx_periode As System.Windows.Forms.GroupBox
    Friend WithEvents rb_quartly As System.Windows.Forms.RadioButton
    Friend WithEvents rb_month As System.Windows.Forms.RadioButton
    Friend WithEvents lst_year As System.Windows.Forms.ComboBox
    Friend WithEvents bt_preview As System.Windows.Forms.Button
    Friend WithEvents rpv As Microsoft.Reporting.WinForms.ReportViewer
End Class
