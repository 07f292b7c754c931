<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_01_cfg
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_01_cfg))
        Me.pnl_b = New System.Windows.Forms.Panel()
        Me.lbl_type = New System.Windows.Forms.Label()
        Me.pnl_a = New System.Windows.Forms.Panel()
        Me.lbl_subtitle = New System.Windows.Forms.Label()
        Me.lbl_title = New System.Windows.Forms.Label()
        Me.pnl_c = New System.Windows.Forms.Panel()
        Me.bt_validate = New System.Windows.Forms.Button()
        Me.bt_cancel = New System.Windows.Forms.Button()
        Me.bt_close = New System.Windows.Forms.Button()
        Me.bt_delete = New System.Windows.Forms.Button()
        Me.bt_modify = New System.Windows.Forms.Button()
        Me.bt_add = New System.Windows.Forms.Button()
        Me.lbl_counter = New System.Windows.Forms.Label()
        Me.lbl_main = New System.Windows.Forms.Label()
        Me.lbl_info = New System.Windows.Forms.Label()
        Me.dgv_list = New System.Windows.Forms.DataGridView()
        Me.dgv_list_col_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_list_col_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_list_col_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_list_col_4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_list_col_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pct_help = New System.Windows.Forms.PictureBox()
        Me.cntm_cfg = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cntm_cfg_add = New System.Windows.Forms.ToolStripMenuItem()
        Me.cntm_cfg_modify = New System.Windows.Forms.ToolStripMenuItem()
        Me.cntm_cfg_delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cntm_cfg_cancel = New System.Windows.Forms.ToolStripMenuItem()
        Me.cntm_cfg_validate = New System.Windows.Forms.ToolStripMenuItem()
        Me.cntm_cfg_close = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnl_b.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        Me.pnl_c.SuspendLayout()
        CType(Me.dgv_list, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cntm_cfg.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_b
        '
        Me.pnl_b.Controls.Add(Me.lbl_type)
        Me.pnl_b.Location = New System.Drawing.Point(196, 12)
        Me.pnl_b.Name = "pnl_b"
        Me.pnl_b.Size = New System.Drawing.Size(77, 40)
        Me.pnl_b.TabIndex = 7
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
        Me.pnl_a.Location = New System.Drawing.Point(12, 12)
        Me.pnl_a.Name = "pnl_a"
        Me.pnl_a.Size = New System.Drawing.Size(178, 54)
        Me.pnl_a.TabIndex = 6
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.BackColor = System.Drawing.SystemColors.Control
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
        Me.lbl_title.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_title.Location = New System.Drawing.Point(122, 5)
        Me.lbl_title.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_title.Name = "lbl_title"
        Me.lbl_title.Size = New System.Drawing.Size(39, 13)
        Me.lbl_title.TabIndex = 0
        Me.lbl_title.Text = "lbl_title"
        Me.lbl_title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnl_c
        '
        Me.pnl_c.Controls.Add(Me.bt_validate)
        Me.pnl_c.Controls.Add(Me.bt_cancel)
        Me.pnl_c.Controls.Add(Me.bt_close)
        Me.pnl_c.Controls.Add(Me.bt_delete)
        Me.pnl_c.Controls.Add(Me.bt_modify)
        Me.pnl_c.Controls.Add(Me.bt_add)
        Me.pnl_c.Location = New System.Drawing.Point(279, 12)
        Me.pnl_c.Name = "pnl_c"
        Me.pnl_c.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.pnl_c.Size = New System.Drawing.Size(107, 51)
        Me.pnl_c.TabIndex = 8
        '
        'bt_validate
        '
        Me.bt_validate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_validate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_validate.Location = New System.Drawing.Point(47, 33)
        Me.bt_validate.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_validate.Name = "bt_validate"
        Me.bt_validate.Size = New System.Drawing.Size(47, 15)
        Me.bt_validate.TabIndex = 6
        Me.bt_validate.Text = "bt_validate"
        Me.bt_validate.UseVisualStyleBackColor = True
        '
        'bt_cancel
        '
        Me.bt_cancel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_cancel.Location = New System.Drawing.Point(47, 19)
        Me.bt_cancel.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cancel.Name = "bt_cancel"
        Me.bt_cancel.Size = New System.Drawing.Size(47, 15)
        Me.bt_cancel.TabIndex = 5
        Me.bt_cancel.Text = "bt_cancel"
        Me.bt_cancel.UseVisualStyleBackColor = True
        '
        'bt_close
        '
        Me.bt_close.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.Location = New System.Drawing.Point(47, 5)
        Me.bt_close.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(47, 15)
        Me.bt_close.TabIndex = 4
        Me.bt_close.Text = "bt_close"
        Me.bt_close.UseVisualStyleBackColor = True
        '
        'bt_delete
        '
        Me.bt_delete.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_delete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_delete.Location = New System.Drawing.Point(0, 34)
        Me.bt_delete.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_delete.Name = "bt_delete"
        Me.bt_delete.Size = New System.Drawing.Size(47, 15)
        Me.bt_delete.TabIndex = 3
        Me.bt_delete.Text = "bt_delete"
        Me.bt_delete.UseVisualStyleBackColor = True
        '
        'bt_modify
        '
        Me.bt_modify.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_modify.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_modify.Location = New System.Drawing.Point(0, 19)
        Me.bt_modify.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_modify.Name = "bt_modify"
        Me.bt_modify.Size = New System.Drawing.Size(47, 15)
        Me.bt_modify.TabIndex = 2
        Me.bt_modify.Text = "bt_modify"
        Me.bt_modify.UseVisualStyleBackColor = True
        '
        'bt_add
        '
        Me.bt_add.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_add.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_add.Location = New System.Drawing.Point(0, 3)
        Me.bt_add.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_add.Name = "bt_add"
        Me.bt_add.Size = New System.Drawing.Size(47, 15)
        Me.bt_add.TabIndex = 1
        Me.bt_add.Text = "bt_add"
        Me.bt_add.UseVisualStyleBackColor = True
        '
        'lbl_counter
        '
        Me.lbl_counter.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_counter.Location = New System.Drawing.Point(389, 31)
        Me.lbl_counter.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_counter.Name = "lbl_counter"
        Me.lbl_counter.Size = New System.Drawing.Size(59, 17)
        Me.lbl_counter.TabIndex = 44
        Me.lbl_counter.Text = "lbl_counter"
        Me.lbl_counter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_main
        '
        Me.lbl_main.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_main.Location = New System.Drawing.Point(389, 12)
        Me.lbl_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_main.Name = "lbl_main"
        Me.lbl_main.Size = New System.Drawing.Size(77, 18)
        Me.lbl_main.TabIndex = 43
        Me.lbl_main.Text = "lbl_main"
        Me.lbl_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_info
        '
        Me.lbl_info.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_info.Location = New System.Drawing.Point(389, 49)
        Me.lbl_info.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_info.Name = "lbl_info"
        Me.lbl_info.Size = New System.Drawing.Size(59, 17)
        Me.lbl_info.TabIndex = 45
        Me.lbl_info.Text = "lbl_info"
        '
        'dgv_list
        '
        Me.dgv_list.AllowUserToAddRows = False ' the forms allow it in their add mode; Mono fails on an unbound grid's new row at its first show
        Me.dgv_list.AllowUserToResizeColumns = False
        Me.dgv_list.AllowUserToResizeRows = False
        Me.dgv_list.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgv_list.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_list.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_list.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_list_col_1, Me.dgv_list_col_2, Me.dgv_list_col_3, Me.dgv_list_col_4, Me.dgv_list_col_id})
        Me.dgv_list.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_list.EnableHeadersVisualStyles = False
        Me.dgv_list.Location = New System.Drawing.Point(23, 82)
        Me.dgv_list.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_list.MultiSelect = False
        Me.dgv_list.Name = "dgv_list"
        Me.dgv_list.RowHeadersVisible = False
        Me.dgv_list.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_list.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_list.Size = New System.Drawing.Size(134, 24)
        Me.dgv_list.TabIndex = 46
        Me.dgv_list.TabStop = False
        '
        'dgv_list_col_1
        '
        DataGridViewCellStyle4.NullValue = Nothing
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.dgv_list_col_1.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgv_list_col_1.HeaderText = "dgv_list_col_1"
        Me.dgv_list_col_1.Name = "dgv_list_col_1"
        '
        'dgv_list_col_2
        '
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.dgv_list_col_2.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgv_list_col_2.HeaderText = "dgv_list_col_2"
        Me.dgv_list_col_2.Name = "dgv_list_col_2"
        '
        'dgv_list_col_3
        '
        Me.dgv_list_col_3.HeaderText = "dgv_list_col_3"
        Me.dgv_list_col_3.Name = "dgv_list_col_3"
        Me.dgv_list_col_3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_list_col_4
        '
        Me.dgv_list_col_4.HeaderText = "dgv_list_col_4"
        Me.dgv_list_col_4.Name = "dgv_list_col_4"
        Me.dgv_list_col_4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgv_list_col_id
        '
        Me.dgv_list_col_id.HeaderText = "dgv_list_col_id"
        Me.dgv_list_col_id.Name = "dgv_list_col_id"
        Me.dgv_list_col_id.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'pct_help
        '
        Me.pct_help.Image = My.Resources.Resources.help
        Me.pct_help.Location = New System.Drawing.Point(466, 16)
        Me.pct_help.Margin = New System.Windows.Forms.Padding(0)
        Me.pct_help.Name = "pct_help"
        Me.pct_help.Size = New System.Drawing.Size(16, 16)
        Me.pct_help.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_help.TabIndex = 63
        Me.pct_help.TabStop = False
        '
        'cntm_cfg
        '
        Me.cntm_cfg.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cntm_cfg_add, Me.cntm_cfg_modify, Me.cntm_cfg_delete, Me.ToolStripSeparator1, Me.cntm_cfg_cancel, Me.cntm_cfg_validate, Me.cntm_cfg_close})
        Me.cntm_cfg.Name = "cntm_cfg"
        Me.cntm_cfg.Size = New System.Drawing.Size(171, 142)
        '
        'cntm_cfg_add
        '
        Me.cntm_cfg_add.Name = "cntm_cfg_add"
        Me.cntm_cfg_add.Size = New System.Drawing.Size(170, 22)
        Me.cntm_cfg_add.Text = "cntm_cfg_add"
        '
        'cntm_cfg_modify
        '
        Me.cntm_cfg_modify.Name = "cntm_cfg_modify"
        Me.cntm_cfg_modify.Size = New System.Drawing.Size(170, 22)
        Me.cntm_cfg_modify.Text = "cntm_cfg_modify"
        '
        'cntm_cfg_delete
        '
        Me.cntm_cfg_delete.Name = "cntm_cfg_delete"
        Me.cntm_cfg_delete.Size = New System.Drawing.Size(170, 22)
        Me.cntm_cfg_delete.Text = "cntm_cfg_delete"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleName = "separator_1"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(167, 6)
        '
        'cntm_cfg_cancel
        '
        Me.cntm_cfg_cancel.Name = "cntm_cfg_cancel"
        Me.cntm_cfg_cancel.Size = New System.Drawing.Size(170, 22)
        Me.cntm_cfg_cancel.Text = "cntm_cfg_cancel"
        '
        'cntm_cfg_validate
        '
        Me.cntm_cfg_validate.Name = "cntm_cfg_validate"
        Me.cntm_cfg_validate.Size = New System.Drawing.Size(170, 22)
        Me.cntm_cfg_validate.Text = "cntm_cfg_validate"
        '
        'cntm_cfg_close
        '
        Me.cntm_cfg_close.Name = "cntm_cfg_close"
        Me.cntm_cfg_close.Size = New System.Drawing.Size(170, 22)
        Me.cntm_cfg_close.Text = "cntm_cfg_close"
        '
        'frm_01_cfg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(604, 246)
        Me.Controls.Add(Me.pct_help)
        Me.Controls.Add(Me.lbl_info)
        Me.Controls.Add(Me.dgv_list)
        Me.Controls.Add(Me.lbl_counter)
        Me.Controls.Add(Me.lbl_main)
        Me.Controls.Add(Me.pnl_c)
        Me.Controls.Add(Me.pnl_b)
        Me.Controls.Add(Me.pnl_a)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_01_cfg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_01_cfg"
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        Me.pnl_a.ResumeLayout(False)
        Me.pnl_c.ResumeLayout(False)
        CType(Me.dgv_list, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cntm_cfg.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents bt_delete As System.Windows.Forms.Button
    Friend WithEvents bt_modify As System.Windows.Forms.Button
    Friend WithEvents bt_add As System.Windows.Forms.Button
    Friend WithEvents bt_validate As System.Windows.Forms.Button
    Friend WithEvents bt_cancel As System.Windows.Forms.Button
    Public WithEvents pnl_b As System.Windows.Forms.Panel
    Public WithEvents lbl_type As System.Windows.Forms.Label
    Public WithEvents pnl_a As System.Windows.Forms.Panel
    Public WithEvents lbl_subtitle As System.Windows.Forms.Label
    Public WithEvents lbl_title As System.Windows.Forms.Label
    Public WithEvents pnl_c As System.Windows.Forms.Panel
    Public WithEvents lbl_counter As System.Windows.Forms.Label
    Public WithEvents lbl_main As System.Windows.Forms.Label
    Public WithEvents lbl_info As System.Windows.Forms.Label
    Public WithEvents dgv_list As System.Windows.Forms.DataGridView
    Public WithEvents pct_help As System.Windows.Forms.PictureBox
    Friend WithEvents cntm_cfg As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cntm_cfg_add As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_cfg_modify As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_cfg_delete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_cfg_cancel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_cfg_validate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cntm_cfg_close As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dgv_list_col_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_list_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_list_col_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_list_col_4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_list_col_id As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
