<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_mail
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_mail))
        Me.dgv_list = New System.Windows.Forms.DataGridView
        Me.dgv_list_col_1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_list_col_2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lbl_main = New System.Windows.Forms.Label
        Me.pnl_b = New System.Windows.Forms.Panel
        Me.lbl_type = New System.Windows.Forms.Label
        Me.pnl_a = New System.Windows.Forms.Panel
        Me.lbl_subtitle = New System.Windows.Forms.Label
        Me.lbl_title = New System.Windows.Forms.Label
        Me.bt_close = New System.Windows.Forms.Button
        Me.bt_ok = New System.Windows.Forms.Button
        Me.pct_help = New System.Windows.Forms.PictureBox
        Me.lbl_info = New System.Windows.Forms.Label
        Me.lbl_addrbook = New System.Windows.Forms.Label
        Me.txt_addr = New System.Windows.Forms.TextBox
        Me.gbx = New System.Windows.Forms.GroupBox
        Me.rb_supp = New System.Windows.Forms.RadioButton
        Me.rb_cust = New System.Windows.Forms.RadioButton
        Me.txt_subject = New System.Windows.Forms.TextBox
        Me.lbl_addr = New System.Windows.Forms.Label
        Me.lbl_subject = New System.Windows.Forms.Label
        Me.lbl_main_1 = New System.Windows.Forms.Label
        Me.pct_delete = New System.Windows.Forms.PictureBox
        CType(Me.dgv_list, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_b.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbx.SuspendLayout()
        CType(Me.pct_delete, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgv_list
        '
        Me.dgv_list.AllowUserToAddRows = False
        Me.dgv_list.AllowUserToDeleteRows = False
        Me.dgv_list.AllowUserToResizeColumns = False
        Me.dgv_list.AllowUserToResizeRows = False
        Me.dgv_list.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgv_list.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_list.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_list.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_list_col_1, Me.dgv_list_col_2})
        Me.dgv_list.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_list.EnableHeadersVisualStyles = False
        Me.dgv_list.Location = New System.Drawing.Point(205, 89)
        Me.dgv_list.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_list.Name = "dgv_list"
        Me.dgv_list.ReadOnly = True
        Me.dgv_list.RowHeadersVisible = False
        Me.dgv_list.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_list.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_list.Size = New System.Drawing.Size(134, 24)
        Me.dgv_list.TabIndex = 50
        Me.dgv_list.TabStop = False
        '
        'dgv_list_col_1
        '
        DataGridViewCellStyle1.NullValue = Nothing
        DataGridViewCellStyle1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.dgv_list_col_1.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_list_col_1.HeaderText = "dgv_list_col_1"
        Me.dgv_list_col_1.Name = "dgv_list_col_1"
        Me.dgv_list_col_1.ReadOnly = True
        '
        'dgv_list_col_2
        '
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.dgv_list_col_2.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_list_col_2.HeaderText = "dgv_list_col_2"
        Me.dgv_list_col_2.Name = "dgv_list_col_2"
        Me.dgv_list_col_2.ReadOnly = True
        Me.dgv_list_col_2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'lbl_main
        '
        Me.lbl_main.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_main.Location = New System.Drawing.Point(398, 26)
        Me.lbl_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_main.Name = "lbl_main"
        Me.lbl_main.Size = New System.Drawing.Size(77, 18)
        Me.lbl_main.TabIndex = 49
        Me.lbl_main.Text = "lbl_main"
        Me.lbl_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_b
        '
        Me.pnl_b.Controls.Add(Me.lbl_type)
        Me.pnl_b.Location = New System.Drawing.Point(205, 26)
        Me.pnl_b.Name = "pnl_b"
        Me.pnl_b.Size = New System.Drawing.Size(77, 40)
        Me.pnl_b.TabIndex = 48
        '
        'lbl_type
        '
        Me.lbl_type.AutoSize = True
        Me.lbl_type.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_type.Location = New System.Drawing.Point(12, 11)
        Me.lbl_type.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_type.Name = "lbl_type"
        Me.lbl_type.Size = New System.Drawing.Size(43, 13)
        Me.lbl_type.TabIndex = 0
        Me.lbl_type.Text = "lbl_type"
        Me.lbl_type.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_a
        '
        Me.pnl_a.Controls.Add(Me.lbl_subtitle)
        Me.pnl_a.Controls.Add(Me.lbl_title)
        Me.pnl_a.Location = New System.Drawing.Point(21, 26)
        Me.pnl_a.Name = "pnl_a"
        Me.pnl_a.Size = New System.Drawing.Size(178, 54)
        Me.pnl_a.TabIndex = 47
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_subtitle.Location = New System.Drawing.Point(105, 27)
        Me.lbl_subtitle.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_subtitle.Name = "lbl_subtitle"
        Me.lbl_subtitle.Size = New System.Drawing.Size(56, 13)
        Me.lbl_subtitle.TabIndex = 1
        Me.lbl_subtitle.Text = "lbl_subtitle"
        Me.lbl_subtitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_title
        '
        Me.lbl_title.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_title.Location = New System.Drawing.Point(122, 5)
        Me.lbl_title.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_title.Name = "lbl_title"
        Me.lbl_title.Size = New System.Drawing.Size(39, 13)
        Me.lbl_title.TabIndex = 0
        Me.lbl_title.Text = "lbl_title"
        Me.lbl_title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'bt_close
        '
        Me.bt_close.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.Location = New System.Drawing.Point(401, 127)
        Me.bt_close.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(62, 27)
        Me.bt_close.TabIndex = 3
        Me.bt_close.Text = "bt_close"
        Me.bt_close.UseVisualStyleBackColor = True
        '
        'bt_ok
        '
        Me.bt_ok.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_ok.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_ok.Location = New System.Drawing.Point(401, 89)
        Me.bt_ok.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_ok.Name = "bt_ok"
        Me.bt_ok.Size = New System.Drawing.Size(62, 27)
        Me.bt_ok.TabIndex = 2
        Me.bt_ok.Text = "bt_ok"
        Me.bt_ok.UseVisualStyleBackColor = True
        '
        'pct_help
        '
        Me.pct_help.Image = Global.Bralenix.My.Resources.Resources.help
        Me.pct_help.Location = New System.Drawing.Point(509, 26)
        Me.pct_help.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_help.Name = "pct_help"
        Me.pct_help.Size = New System.Drawing.Size(16, 16)
        Me.pct_help.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_help.TabIndex = 64
        Me.pct_help.TabStop = False
        '
        'lbl_info
        '
        Me.lbl_info.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_info.Location = New System.Drawing.Point(398, 72)
        Me.lbl_info.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_info.Name = "lbl_info"
        Me.lbl_info.Size = New System.Drawing.Size(59, 17)
        Me.lbl_info.TabIndex = 65
        Me.lbl_info.Text = "lbl_info"
        '
        'lbl_addrbook
        '
        Me.lbl_addrbook.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_addrbook.Location = New System.Drawing.Point(398, 49)
        Me.lbl_addrbook.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_addrbook.Name = "lbl_addrbook"
        Me.lbl_addrbook.Size = New System.Drawing.Size(77, 17)
        Me.lbl_addrbook.TabIndex = 66
        Me.lbl_addrbook.Text = "lbl_addrbook"
        Me.lbl_addrbook.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_addr
        '
        Me.txt_addr.Location = New System.Drawing.Point(205, 127)
        Me.txt_addr.Name = "txt_addr"
        Me.txt_addr.Size = New System.Drawing.Size(100, 20)
        Me.txt_addr.TabIndex = 0
        Me.txt_addr.Text = "txt_addr"
        '
        'gbx
        '
        Me.gbx.Controls.Add(Me.rb_supp)
        Me.gbx.Controls.Add(Me.rb_cust)
        Me.gbx.Location = New System.Drawing.Point(392, 198)
        Me.gbx.Name = "gbx"
        Me.gbx.Size = New System.Drawing.Size(132, 100)
        Me.gbx.TabIndex = 100
        Me.gbx.TabStop = False
        '
        'rb_supp
        '
        Me.rb_supp.AutoSize = True
        Me.rb_supp.Location = New System.Drawing.Point(19, 48)
        Me.rb_supp.Name = "rb_supp"
        Me.rb_supp.Size = New System.Drawing.Size(63, 17)
        Me.rb_supp.TabIndex = 102
        Me.rb_supp.Text = "rb_supp"
        Me.rb_supp.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rb_supp.UseVisualStyleBackColor = True
        '
        'rb_cust
        '
        Me.rb_cust.AutoSize = True
        Me.rb_cust.Location = New System.Drawing.Point(19, 25)
        Me.rb_cust.Name = "rb_cust"
        Me.rb_cust.Size = New System.Drawing.Size(60, 17)
        Me.rb_cust.TabIndex = 101
        Me.rb_cust.Text = "rb_cust"
        Me.rb_cust.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rb_cust.UseVisualStyleBackColor = True
        '
        'txt_subject
        '
        Me.txt_subject.Location = New System.Drawing.Point(205, 167)
        Me.txt_subject.Name = "txt_subject"
        Me.txt_subject.Size = New System.Drawing.Size(100, 20)
        Me.txt_subject.TabIndex = 1
        Me.txt_subject.Text = "txt_subject"
        '
        'lbl_addr
        '
        Me.lbl_addr.AutoSize = True
        Me.lbl_addr.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_addr.Location = New System.Drawing.Point(126, 127)
        Me.lbl_addr.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_addr.Name = "lbl_addr"
        Me.lbl_addr.Size = New System.Drawing.Size(44, 13)
        Me.lbl_addr.TabIndex = 102
        Me.lbl_addr.Text = "lbl_addr"
        Me.lbl_addr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_subject
        '
        Me.lbl_subject.AutoSize = True
        Me.lbl_subject.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_subject.Location = New System.Drawing.Point(126, 167)
        Me.lbl_subject.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_subject.Name = "lbl_subject"
        Me.lbl_subject.Size = New System.Drawing.Size(57, 13)
        Me.lbl_subject.TabIndex = 103
        Me.lbl_subject.Text = "lbl_subject"
        Me.lbl_subject.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_main_1
        '
        Me.lbl_main_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_main_1.Location = New System.Drawing.Point(312, 28)
        Me.lbl_main_1.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_main_1.Name = "lbl_main_1"
        Me.lbl_main_1.Size = New System.Drawing.Size(77, 18)
        Me.lbl_main_1.TabIndex = 104
        Me.lbl_main_1.Text = "lbl_main_1"
        Me.lbl_main_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pct_delete
        '
        Me.pct_delete.BackColor = System.Drawing.Color.Transparent
        Me.pct_delete.Image = Global.Bralenix.My.Resources.Resources.delete
        Me.pct_delete.Location = New System.Drawing.Point(502, 73)
        Me.pct_delete.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_delete.Name = "pct_delete"
        Me.pct_delete.Size = New System.Drawing.Size(16, 16)
        Me.pct_delete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_delete.TabIndex = 105
        Me.pct_delete.TabStop = False
        '
        'frm_mail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 349)
        Me.Controls.Add(Me.pct_delete)
        Me.Controls.Add(Me.txt_addr)
        Me.Controls.Add(Me.lbl_main_1)
        Me.Controls.Add(Me.lbl_subject)
        Me.Controls.Add(Me.lbl_addr)
        Me.Controls.Add(Me.txt_subject)
        Me.Controls.Add(Me.gbx)
        Me.Controls.Add(Me.lbl_addrbook)
        Me.Controls.Add(Me.lbl_info)
        Me.Controls.Add(Me.pct_help)
        Me.Controls.Add(Me.bt_ok)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.dgv_list)
        Me.Controls.Add(Me.lbl_main)
        Me.Controls.Add(Me.pnl_b)
        Me.Controls.Add(Me.pnl_a)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_mail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_mail"
        CType(Me.dgv_list, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        Me.pnl_a.ResumeLayout(False)
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbx.ResumeLayout(False)
        Me.gbx.PerformLayout()
        CType(Me.pct_delete, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents dgv_list As System.Windows.Forms.DataGridView
    Public WithEvents lbl_main As System.Windows.Forms.Label
    Public WithEvents pnl_b As System.Windows.Forms.Panel
    Public WithEvents lbl_type As System.Windows.Forms.Label
    Public WithEvents pnl_a As System.Windows.Forms.Panel
    Public WithEvents lbl_subtitle As System.Windows.Forms.Label
    Public WithEvents lbl_title As System.Windows.Forms.Label
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents bt_ok As System.Windows.Forms.Button
    Public WithEvents pct_help As System.Windows.Forms.PictureBox
    Public WithEvents lbl_info As System.Windows.Forms.Label
    Public WithEvents lbl_addrbook As System.Windows.Forms.Label
    Friend WithEvents txt_addr As System.Windows.Forms.TextBox
    Friend WithEvents gbx As System.Windows.Forms.GroupBox
    Friend WithEvents rb_supp As System.Windows.Forms.RadioButton
    Friend WithEvents rb_cust As System.Windows.Forms.RadioButton
    Friend WithEvents dgv_list_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_list_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt_subject As System.Windows.Forms.TextBox
    Public WithEvents lbl_addr As System.Windows.Forms.Label
    Public WithEvents lbl_subject As System.Windows.Forms.Label
    Public WithEvents lbl_main_1 As System.Windows.Forms.Label
    Friend WithEvents pct_delete As System.Windows.Forms.PictureBox
End Class
