<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_01_mod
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_01_mod))
        Me.tbc_1 = New System.Windows.Forms.TabControl
        Me.tbp_01 = New System.Windows.Forms.TabPage
        Me.txt_1 = New System.Windows.Forms.TextBox
        Me.txt_2 = New System.Windows.Forms.TextBox
        Me.tbp_02 = New System.Windows.Forms.TabPage
        Me.tbp_03 = New System.Windows.Forms.TabPage
        Me.tbp_04 = New System.Windows.Forms.TabPage
        Me.tbp_05 = New System.Windows.Forms.TabPage
        Me.pnl_a = New System.Windows.Forms.Panel
        Me.lst_selection = New System.Windows.Forms.ComboBox
        Me.lbl_subtitle = New System.Windows.Forms.Label
        Me.lbl_title = New System.Windows.Forms.Label
        Me.pnl_b = New System.Windows.Forms.Panel
        Me.lbl_type = New System.Windows.Forms.Label
        Me.pnl_c = New System.Windows.Forms.Panel
        Me.bt_close = New System.Windows.Forms.Button
        Me.bt_view = New System.Windows.Forms.Button
        Me.bt_print = New System.Windows.Forms.Button
        Me.bt_option = New System.Windows.Forms.Button
        Me.gbx_list = New System.Windows.Forms.GroupBox
        Me.rb_list_6 = New System.Windows.Forms.RadioButton
        Me.rb_list_5 = New System.Windows.Forms.RadioButton
        Me.rb_list_4 = New System.Windows.Forms.RadioButton
        Me.rb_list_3 = New System.Windows.Forms.RadioButton
        Me.rb_list_2 = New System.Windows.Forms.RadioButton
        Me.rb_list_1 = New System.Windows.Forms.RadioButton
        Me.lbl_main = New System.Windows.Forms.Label
        Me.lbl_counter = New System.Windows.Forms.Label
        Me.cntm_mod = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cntm_mod_option = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_mod_print = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_mod_preview = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_mod_cancel = New System.Windows.Forms.ToolStripMenuItem
        Me.cntm_mod_validate = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.cntm_mod_close = New System.Windows.Forms.ToolStripMenuItem
        Me.bt_dlt_tooltip = New System.Windows.Forms.ToolTip(Me.components)
        Me.tbc_1.SuspendLayout()
        Me.tbp_01.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        Me.pnl_b.SuspendLayout()
        Me.pnl_c.SuspendLayout()
        Me.gbx_list.SuspendLayout()
        Me.cntm_mod.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbc_1
        '
        Me.tbc_1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tbc_1.Controls.Add(Me.tbp_01)
        Me.tbc_1.Controls.Add(Me.tbp_02)
        Me.tbc_1.Controls.Add(Me.tbp_03)
        Me.tbc_1.Controls.Add(Me.tbp_04)
        Me.tbc_1.Controls.Add(Me.tbp_05)
        Me.tbc_1.HotTrack = True
        Me.tbc_1.ItemSize = New System.Drawing.Size(45, 30)
        Me.tbc_1.Location = New System.Drawing.Point(19, 61)
        Me.tbc_1.Margin = New System.Windows.Forms.Padding(0)
        Me.tbc_1.Multiline = True
        Me.tbc_1.Name = "tbc_1"
        Me.tbc_1.Padding = New System.Drawing.Point(0, 0)
        Me.tbc_1.SelectedIndex = 0
        Me.tbc_1.Size = New System.Drawing.Size(516, 91)
        Me.tbc_1.TabIndex = 2
        '
        'tbp_01
        '
        Me.tbp_01.BackColor = System.Drawing.SystemColors.Control
        Me.tbp_01.Controls.Add(Me.txt_1)
        Me.tbp_01.Controls.Add(Me.txt_2)
        Me.tbp_01.Location = New System.Drawing.Point(4, 34)
        Me.tbp_01.Margin = New System.Windows.Forms.Padding(0)
        Me.tbp_01.Name = "tbp_01"
        Me.tbp_01.Size = New System.Drawing.Size(508, 53)
        Me.tbp_01.TabIndex = 0
        Me.tbp_01.Text = "tbp_01"
        '
        'txt_1
        '
        Me.txt_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_1.ForeColor = System.Drawing.Color.Red
        Me.txt_1.Location = New System.Drawing.Point(15, 9)
        Me.txt_1.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_1.Name = "txt_1"
        Me.txt_1.Size = New System.Drawing.Size(100, 25)
        Me.txt_1.TabIndex = 9
        Me.txt_1.Text = "TXT_1"
        '
        'txt_2
        '
        Me.txt_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_2.Location = New System.Drawing.Point(15, 37)
        Me.txt_2.Name = "txt_2"
        Me.txt_2.Size = New System.Drawing.Size(40, 13)
        Me.txt_2.TabIndex = 10
        Me.txt_2.Text = "txt_2"
        '
        'tbp_02
        '
        Me.tbp_02.Location = New System.Drawing.Point(4, 34)
        Me.tbp_02.Name = "tbp_02"
        Me.tbp_02.Size = New System.Drawing.Size(508, 53)
        Me.tbp_02.TabIndex = 1
        Me.tbp_02.Text = "tbp_02"
        Me.tbp_02.UseVisualStyleBackColor = True
        '
        'tbp_03
        '
        Me.tbp_03.Location = New System.Drawing.Point(4, 34)
        Me.tbp_03.Name = "tbp_03"
        Me.tbp_03.Size = New System.Drawing.Size(508, 53)
        Me.tbp_03.TabIndex = 2
        Me.tbp_03.Text = "tbp_03"
        Me.tbp_03.UseVisualStyleBackColor = True
        '
        'tbp_04
        '
        Me.tbp_04.Location = New System.Drawing.Point(4, 34)
        Me.tbp_04.Name = "tbp_04"
        Me.tbp_04.Size = New System.Drawing.Size(508, 53)
        Me.tbp_04.TabIndex = 3
        Me.tbp_04.Text = "tbp_04"
        Me.tbp_04.UseVisualStyleBackColor = True
        '
        'tbp_05
        '
        Me.tbp_05.Location = New System.Drawing.Point(4, 34)
        Me.tbp_05.Name = "tbp_05"
        Me.tbp_05.Size = New System.Drawing.Size(508, 53)
        Me.tbp_05.TabIndex = 4
        Me.tbp_05.Text = "tbp_05"
        Me.tbp_05.UseVisualStyleBackColor = True
        '
        'pnl_a
        '
        Me.pnl_a.Controls.Add(Me.lst_selection)
        Me.pnl_a.Controls.Add(Me.lbl_subtitle)
        Me.pnl_a.Controls.Add(Me.lbl_title)
        Me.pnl_a.Location = New System.Drawing.Point(19, 5)
        Me.pnl_a.Name = "pnl_a"
        Me.pnl_a.Size = New System.Drawing.Size(178, 54)
        Me.pnl_a.TabIndex = 1
        '
        'lst_selection
        '
        Me.lst_selection.FormattingEnabled = True
        Me.lst_selection.Location = New System.Drawing.Point(19, 28)
        Me.lst_selection.Name = "lst_selection"
        Me.lst_selection.Size = New System.Drawing.Size(46, 21)
        Me.lst_selection.TabIndex = 0
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.Location = New System.Drawing.Point(112, 27)
        Me.lbl_subtitle.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_subtitle.Name = "lbl_subtitle"
        Me.lbl_subtitle.Size = New System.Drawing.Size(56, 13)
        Me.lbl_subtitle.TabIndex = 1
        Me.lbl_subtitle.Text = "lbl_subtitle"
        Me.lbl_subtitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_title
        '
        Me.lbl_title.Location = New System.Drawing.Point(122, 5)
        Me.lbl_title.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_title.Name = "lbl_title"
        Me.lbl_title.Size = New System.Drawing.Size(39, 13)
        Me.lbl_title.TabIndex = 0
        Me.lbl_title.Text = "lbl_title"
        Me.lbl_title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnl_b
        '
        Me.pnl_b.Controls.Add(Me.lbl_type)
        Me.pnl_b.Location = New System.Drawing.Point(203, 5)
        Me.pnl_b.Name = "pnl_b"
        Me.pnl_b.Size = New System.Drawing.Size(77, 40)
        Me.pnl_b.TabIndex = 5
        '
        'lbl_type
        '
        Me.lbl_type.AutoSize = True
        Me.lbl_type.Location = New System.Drawing.Point(12, 11)
        Me.lbl_type.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_type.Name = "lbl_type"
        Me.lbl_type.Size = New System.Drawing.Size(43, 13)
        Me.lbl_type.TabIndex = 0
        Me.lbl_type.Text = "lbl_type"
        Me.lbl_type.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_c
        '
        Me.pnl_c.Controls.Add(Me.bt_close)
        Me.pnl_c.Controls.Add(Me.bt_view)
        Me.pnl_c.Controls.Add(Me.bt_print)
        Me.pnl_c.Controls.Add(Me.bt_option)
        Me.pnl_c.Location = New System.Drawing.Point(286, 5)
        Me.pnl_c.Name = "pnl_c"
        Me.pnl_c.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.pnl_c.Size = New System.Drawing.Size(107, 51)
        Me.pnl_c.TabIndex = 0
        '
        'bt_close
        '
        Me.bt_close.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.Location = New System.Drawing.Point(52, 33)
        Me.bt_close.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(47, 15)
        Me.bt_close.TabIndex = 3
        Me.bt_close.Text = "bt_close"
        Me.bt_close.UseVisualStyleBackColor = True
        '
        'bt_view
        '
        Me.bt_view.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_view.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_view.Location = New System.Drawing.Point(0, 34)
        Me.bt_view.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_view.Name = "bt_view"
        Me.bt_view.Size = New System.Drawing.Size(47, 15)
        Me.bt_view.TabIndex = 2
        Me.bt_view.Text = "bt_view"
        Me.bt_view.UseVisualStyleBackColor = True
        '
        'bt_print
        '
        Me.bt_print.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_print.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_print.Location = New System.Drawing.Point(0, 19)
        Me.bt_print.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_print.Name = "bt_print"
        Me.bt_print.Size = New System.Drawing.Size(47, 15)
        Me.bt_print.TabIndex = 1
        Me.bt_print.Text = "bt_print"
        Me.bt_print.UseVisualStyleBackColor = True
        '
        'bt_option
        '
        Me.bt_option.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_option.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_option.Location = New System.Drawing.Point(0, 5)
        Me.bt_option.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_option.Name = "bt_option"
        Me.bt_option.Size = New System.Drawing.Size(47, 15)
        Me.bt_option.TabIndex = 0
        Me.bt_option.Text = "bt_option"
        Me.bt_option.UseVisualStyleBackColor = True
        '
        'gbx_list
        '
        Me.gbx_list.Controls.Add(Me.rb_list_6)
        Me.gbx_list.Controls.Add(Me.rb_list_5)
        Me.gbx_list.Controls.Add(Me.rb_list_4)
        Me.gbx_list.Controls.Add(Me.rb_list_3)
        Me.gbx_list.Controls.Add(Me.rb_list_2)
        Me.gbx_list.Controls.Add(Me.rb_list_1)
        Me.gbx_list.Location = New System.Drawing.Point(535, 10)
        Me.gbx_list.Margin = New System.Windows.Forms.Padding(0)
        Me.gbx_list.Name = "gbx_list"
        Me.gbx_list.Padding = New System.Windows.Forms.Padding(0)
        Me.gbx_list.Size = New System.Drawing.Size(101, 150)
        Me.gbx_list.TabIndex = 40
        Me.gbx_list.TabStop = False
        Me.gbx_list.Text = "gbx_list"
        '
        'rb_list_6
        '
        Me.rb_list_6.AutoSize = True
        Me.rb_list_6.Location = New System.Drawing.Point(22, 117)
        Me.rb_list_6.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_list_6.Name = "rb_list_6"
        Me.rb_list_6.Size = New System.Drawing.Size(64, 17)
        Me.rb_list_6.TabIndex = 5
        Me.rb_list_6.TabStop = True
        Me.rb_list_6.Text = "rb_list_6"
        Me.rb_list_6.UseVisualStyleBackColor = True
        '
        'rb_list_5
        '
        Me.rb_list_5.AutoSize = True
        Me.rb_list_5.Location = New System.Drawing.Point(22, 100)
        Me.rb_list_5.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_list_5.Name = "rb_list_5"
        Me.rb_list_5.Size = New System.Drawing.Size(64, 17)
        Me.rb_list_5.TabIndex = 4
        Me.rb_list_5.TabStop = True
        Me.rb_list_5.Text = "rb_list_5"
        Me.rb_list_5.UseVisualStyleBackColor = True
        '
        'rb_list_4
        '
        Me.rb_list_4.AutoSize = True
        Me.rb_list_4.Location = New System.Drawing.Point(22, 83)
        Me.rb_list_4.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_list_4.Name = "rb_list_4"
        Me.rb_list_4.Size = New System.Drawing.Size(64, 17)
        Me.rb_list_4.TabIndex = 3
        Me.rb_list_4.TabStop = True
        Me.rb_list_4.Text = "rb_list_4"
        Me.rb_list_4.UseVisualStyleBackColor = True
        '
        'rb_list_3
        '
        Me.rb_list_3.AutoSize = True
        Me.rb_list_3.Location = New System.Drawing.Point(22, 66)
        Me.rb_list_3.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_list_3.Name = "rb_list_3"
        Me.rb_list_3.Size = New System.Drawing.Size(64, 17)
        Me.rb_list_3.TabIndex = 2
        Me.rb_list_3.TabStop = True
        Me.rb_list_3.Text = "rb_list_3"
        Me.rb_list_3.UseVisualStyleBackColor = True
        '
        'rb_list_2
        '
        Me.rb_list_2.AutoSize = True
        Me.rb_list_2.Location = New System.Drawing.Point(22, 44)
        Me.rb_list_2.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_list_2.Name = "rb_list_2"
        Me.rb_list_2.Size = New System.Drawing.Size(64, 17)
        Me.rb_list_2.TabIndex = 1
        Me.rb_list_2.TabStop = True
        Me.rb_list_2.Text = "rb_list_2"
        Me.rb_list_2.UseVisualStyleBackColor = True
        '
        'rb_list_1
        '
        Me.rb_list_1.AutoSize = True
        Me.rb_list_1.Location = New System.Drawing.Point(22, 27)
        Me.rb_list_1.Margin = New System.Windows.Forms.Padding(0)
        Me.rb_list_1.Name = "rb_list_1"
        Me.rb_list_1.Size = New System.Drawing.Size(64, 17)
        Me.rb_list_1.TabIndex = 0
        Me.rb_list_1.TabStop = True
        Me.rb_list_1.Text = "rb_list_1"
        Me.rb_list_1.UseVisualStyleBackColor = True
        '
        'lbl_main
        '
        Me.lbl_main.Location = New System.Drawing.Point(431, 21)
        Me.lbl_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_main.Name = "lbl_main"
        Me.lbl_main.Size = New System.Drawing.Size(77, 18)
        Me.lbl_main.TabIndex = 41
        Me.lbl_main.Text = "lbl_main"
        Me.lbl_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_counter
        '
        Me.lbl_counter.BackColor = System.Drawing.Color.Transparent
        Me.lbl_counter.Location = New System.Drawing.Point(431, 44)
        Me.lbl_counter.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_counter.Name = "lbl_counter"
        Me.lbl_counter.Size = New System.Drawing.Size(35, 17)
        Me.lbl_counter.TabIndex = 42
        Me.lbl_counter.Text = "lbl_counter"
        Me.lbl_counter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cntm_mod
        '
        Me.cntm_mod.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cntm_mod_option, Me.cntm_mod_print, Me.cntm_mod_preview, Me.cntm_mod_cancel, Me.cntm_mod_validate, Me.ToolStripSeparator1, Me.cntm_mod_close})
        Me.cntm_mod.Name = "cntm_mod"
        Me.cntm_mod.Size = New System.Drawing.Size(179, 142)
        '
        'cntm_mod_option
        '
        Me.cntm_mod_option.Name = "cntm_mod_option"
        Me.cntm_mod_option.Size = New System.Drawing.Size(178, 22)
        Me.cntm_mod_option.Text = "cntm_mod_option"
        '
        'cntm_mod_print
        '
        Me.cntm_mod_print.Name = "cntm_mod_print"
        Me.cntm_mod_print.Size = New System.Drawing.Size(178, 22)
        Me.cntm_mod_print.Text = "cntm_mod_print"
        '
        'cntm_mod_preview
        '
        Me.cntm_mod_preview.Name = "cntm_mod_preview"
        Me.cntm_mod_preview.Size = New System.Drawing.Size(178, 22)
        Me.cntm_mod_preview.Text = "cntm_mod_preview"
        '
        'cntm_mod_cancel
        '
        Me.cntm_mod_cancel.Name = "cntm_mod_cancel"
        Me.cntm_mod_cancel.Size = New System.Drawing.Size(178, 22)
        Me.cntm_mod_cancel.Text = "cntm_mod_cancel"
        '
        'cntm_mod_validate
        '
        Me.cntm_mod_validate.Name = "cntm_mod_validate"
        Me.cntm_mod_validate.Size = New System.Drawing.Size(178, 22)
        Me.cntm_mod_validate.Text = "cntm_mod_validate"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(175, 6)
        '
        'cntm_mod_close
        '
        Me.cntm_mod_close.Name = "cntm_mod_close"
        Me.cntm_mod_close.Size = New System.Drawing.Size(178, 22)
        Me.cntm_mod_close.Text = "cntm_mod_close"
        '
        'bt_dlt_tooltip
        '
        Me.bt_dlt_tooltip.AutoPopDelay = 5000
        Me.bt_dlt_tooltip.InitialDelay = 100
        Me.bt_dlt_tooltip.ReshowDelay = 100
        '
        'frm_01_mod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(643, 169)
        Me.Controls.Add(Me.lbl_counter)
        Me.Controls.Add(Me.lbl_main)
        Me.Controls.Add(Me.gbx_list)
        Me.Controls.Add(Me.pnl_c)
        Me.Controls.Add(Me.pnl_b)
        Me.Controls.Add(Me.tbc_1)
        Me.Controls.Add(Me.pnl_a)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_01_mod"
        Me.Text = "frm_01_mod"
        Me.tbc_1.ResumeLayout(False)
        Me.tbp_01.ResumeLayout(False)
        Me.tbp_01.PerformLayout()
        Me.pnl_a.ResumeLayout(False)
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        Me.pnl_c.ResumeLayout(False)
        Me.gbx_list.ResumeLayout(False)
        Me.gbx_list.PerformLayout()
        Me.cntm_mod.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents txt_1 As System.Windows.Forms.TextBox
    Public WithEvents tbc_1 As System.Windows.Forms.TabControl
    Public WithEvents tbp_02 As System.Windows.Forms.TabPage
    Public WithEvents tbp_03 As System.Windows.Forms.TabPage
    Public WithEvents tbp_04 As System.Windows.Forms.TabPage
    Public WithEvents tbp_05 As System.Windows.Forms.TabPage
    Public WithEvents pnl_a As System.Windows.Forms.Panel
    Public WithEvents lst_selection As System.Windows.Forms.ComboBox
    Public WithEvents lbl_subtitle As System.Windows.Forms.Label
    Public WithEvents lbl_title As System.Windows.Forms.Label
    Public WithEvents pnl_b As System.Windows.Forms.Panel
    Public WithEvents lbl_type As System.Windows.Forms.Label
    Public WithEvents pnl_c As System.Windows.Forms.Panel
    Public WithEvents bt_close As System.Windows.Forms.Button
    Public WithEvents bt_view As System.Windows.Forms.Button
    Public WithEvents bt_print As System.Windows.Forms.Button
    Public WithEvents bt_option As System.Windows.Forms.Button
    Public WithEvents tbp_01 As System.Windows.Forms.TabPage
    Public WithEvents txt_2 As System.Windows.Forms.TextBox
    Public WithEvents gbx_list As System.Windows.Forms.GroupBox
    Public WithEvents rb_list_6 As System.Windows.Forms.RadioButton
    Public WithEvents rb_list_5 As System.Windows.Forms.RadioButton
    Public WithEvents rb_list_4 As System.Windows.Forms.RadioButton
    Public WithEvents rb_list_3 As System.Windows.Forms.RadioButton
    Public WithEvents rb_list_2 As System.Windows.Forms.RadioButton
    Public WithEvents rb_list_1 As System.Windows.Forms.RadioButton
    Public WithEvents lbl_main As System.Windows.Forms.Label
    Public WithEvents lbl_counter As System.Windows.Forms.Label
    Friend WithEvents cntm_mod As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cntm_mod_option As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_mod_print As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_mod_preview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_mod_close As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_mod_cancel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_mod_validate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bt_dlt_tooltip As System.Windows.Forms.ToolTip

End Class
