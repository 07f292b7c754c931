<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_invoicing
    Inherits frm_01_mod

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_invoicing))
        Me.bt_separate = New System.Windows.Forms.Button()
        Me.bt_global = New System.Windows.Forms.Button()
        Me.dgv_list = New System.Windows.Forms.DataGridView()
        Me.dgv_col_1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dgv_col_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_col_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_col_4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_col_5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_col_6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_col_id_ord = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_col_id_cust = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_col_id_addr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_col_id_faddr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.h_pnl = New System.Windows.Forms.Panel()
        Me.h_lbl_id = New System.Windows.Forms.Label()
        Me.tbc_1.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        Me.pnl_b.SuspendLayout()
        Me.pnl_c.SuspendLayout()
        Me.tbp_01.SuspendLayout()
        Me.gbx_list.SuspendLayout()
        Me.lbl_main.SuspendLayout()
        CType(Me.dgv_list, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.h_pnl.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_1
        '
        Me.txt_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.txt_1.ForeColor = System.Drawing.Color.DarkBlue
        Me.txt_1.Location = New System.Drawing.Point(44, 49)
        Me.txt_1.Size = New System.Drawing.Size(350, 25)
        Me.txt_1.TabStop = False
        '
        'tbc_1
        '
        Me.tbc_1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.tbc_1.ItemSize = New System.Drawing.Size(166, 25)
        Me.tbc_1.Location = New System.Drawing.Point(30, 105)
        Me.tbc_1.MinimumSize = New System.Drawing.Size(700, 300)
        Me.tbc_1.Size = New System.Drawing.Size(874, 487)
        Me.tbc_1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        '
        'tbp_02
        '
        Me.tbp_02.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_02.Location = New System.Drawing.Point(4, 29)
        Me.tbp_02.Size = New System.Drawing.Size(866, 454)
        Me.tbp_02.UseVisualStyleBackColor = False
        '
        'tbp_03
        '
        Me.tbp_03.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_03.Location = New System.Drawing.Point(4, 29)
        Me.tbp_03.Size = New System.Drawing.Size(866, 454)
        Me.tbp_03.UseVisualStyleBackColor = False
        '
        'tbp_04
        '
        Me.tbp_04.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_04.Location = New System.Drawing.Point(4, 29)
        Me.tbp_04.Size = New System.Drawing.Size(866, 454)
        Me.tbp_04.UseVisualStyleBackColor = False
        '
        'tbp_05
        '
        Me.tbp_05.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_05.Location = New System.Drawing.Point(4, 29)
        Me.tbp_05.Size = New System.Drawing.Size(866, 454)
        Me.tbp_05.UseVisualStyleBackColor = False
        '
        'pnl_a
        '
        Me.pnl_a.BackColor = System.Drawing.Color.DarkBlue
        Me.pnl_a.Location = New System.Drawing.Point(0, 0)
        Me.pnl_a.Size = New System.Drawing.Size(1093, 80)
        '
        'lst_selection
        '
        Me.lst_selection.BackColor = System.Drawing.Color.SlateGray
        Me.lst_selection.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lst_selection.ForeColor = System.Drawing.Color.White
        Me.lst_selection.Location = New System.Drawing.Point(30, 48)
        Me.lst_selection.Size = New System.Drawing.Size(180, 22)
        Me.lst_selection.TabStop = False
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_subtitle.ForeColor = System.Drawing.Color.White
        Me.lbl_subtitle.Location = New System.Drawing.Point(546, 48)
        Me.lbl_subtitle.Size = New System.Drawing.Size(526, 22)
        '
        'lbl_title
        '
        Me.lbl_title.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_title.ForeColor = System.Drawing.Color.White
        Me.lbl_title.Location = New System.Drawing.Point(546, 20)
        Me.lbl_title.Size = New System.Drawing.Size(526, 25)
        '
        'pnl_b
        '
        Me.pnl_b.BackColor = System.Drawing.Color.DarkBlue
        Me.pnl_b.Location = New System.Drawing.Point(0, 612)
        Me.pnl_b.Size = New System.Drawing.Size(1093, 35)
        '
        'lbl_type
        '
        Me.lbl_type.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_type.ForeColor = System.Drawing.Color.White
        Me.lbl_type.Location = New System.Drawing.Point(30, 7)
        Me.lbl_type.Size = New System.Drawing.Size(69, 19)
        '
        'pnl_c
        '
        Me.pnl_c.BackColor = System.Drawing.Color.White
        Me.pnl_c.Location = New System.Drawing.Point(904, 130)
        Me.pnl_c.MinimumSize = New System.Drawing.Size(96, 375)
        Me.pnl_c.Size = New System.Drawing.Size(189, 462)
        '
        'bt_close
        '
        Me.bt_close.BackColor = System.Drawing.Color.LightGray
        Me.bt_close.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_close.FlatAppearance.BorderSize = 0
        Me.bt_close.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_close.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_close.ForeColor = System.Drawing.Color.Black
        Me.bt_close.Location = New System.Drawing.Point(46, 437)
        Me.bt_close.Size = New System.Drawing.Size(96, 25)
        Me.bt_close.TabIndex = 2
        Me.bt_close.Text = ""
        Me.bt_close.UseVisualStyleBackColor = False
        '
        'bt_view
        '
        Me.bt_view.BackColor = System.Drawing.Color.LightGray
        Me.bt_view.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_view.FlatAppearance.BorderSize = 0
        Me.bt_view.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_view.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_view.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_view.ForeColor = System.Drawing.Color.Black
        Me.bt_view.Location = New System.Drawing.Point(46, 224)
        Me.bt_view.Size = New System.Drawing.Size(96, 25)
        Me.bt_view.Text = ""
        Me.bt_view.UseVisualStyleBackColor = False
        '
        'bt_print
        '
        Me.bt_print.BackColor = System.Drawing.Color.LightGray
        Me.bt_print.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_print.FlatAppearance.BorderSize = 0
        Me.bt_print.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_print.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_print.ForeColor = System.Drawing.Color.Black
        Me.bt_print.Location = New System.Drawing.Point(46, 185)
        Me.bt_print.Size = New System.Drawing.Size(96, 25)
        Me.bt_print.Text = ""
        Me.bt_print.UseVisualStyleBackColor = False
        '
        'bt_option
        '
        Me.bt_option.BackColor = System.Drawing.Color.LightGray
        Me.bt_option.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_option.FlatAppearance.BorderSize = 0
        Me.bt_option.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.bt_option.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_option.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.bt_option.ForeColor = System.Drawing.Color.Black
        Me.bt_option.Location = New System.Drawing.Point(46, 0)
        Me.bt_option.Size = New System.Drawing.Size(96, 25)
        Me.bt_option.Text = ""
        Me.bt_option.UseVisualStyleBackColor = False
        '
        'tbp_01
        '
        Me.tbp_01.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbp_01.Controls.Add(Me.lbl_main)
        Me.tbp_01.Controls.Add(Me.gbx_list)
        Me.tbp_01.Location = New System.Drawing.Point(4, 29)
        Me.tbp_01.Size = New System.Drawing.Size(866, 454)
        '
        'txt_2
        '
        Me.txt_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txt_2.ForeColor = System.Drawing.Color.DarkBlue
        Me.txt_2.Location = New System.Drawing.Point(44, 79)
        Me.txt_2.Size = New System.Drawing.Size(350, 14)
        Me.txt_2.TabStop = False
        '
        'gbx_list
        '
        Me.gbx_list.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.gbx_list.ForeColor = System.Drawing.Color.Gray
        Me.gbx_list.Location = New System.Drawing.Point(44, 3)
        Me.gbx_list.Size = New System.Drawing.Size(600, 40)
        '
        'rb_list_6
        '
        Me.rb_list_6.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.rb_list_6.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_6.Location = New System.Drawing.Point(500, 16)
        Me.rb_list_6.Size = New System.Drawing.Size(66, 18)
        '
        'rb_list_5
        '
        Me.rb_list_5.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.rb_list_5.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_5.Location = New System.Drawing.Point(400, 16)
        Me.rb_list_5.Size = New System.Drawing.Size(66, 18)
        '
        'rb_list_4
        '
        Me.rb_list_4.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.rb_list_4.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_4.Location = New System.Drawing.Point(300, 16)
        Me.rb_list_4.Size = New System.Drawing.Size(66, 18)
        '
        'rb_list_3
        '
        Me.rb_list_3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.rb_list_3.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_3.Location = New System.Drawing.Point(200, 16)
        Me.rb_list_3.Size = New System.Drawing.Size(66, 18)
        '
        'rb_list_2
        '
        Me.rb_list_2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.rb_list_2.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_2.Location = New System.Drawing.Point(100, 16)
        Me.rb_list_2.Size = New System.Drawing.Size(66, 18)
        '
        'rb_list_1
        '
        Me.rb_list_1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.rb_list_1.ForeColor = System.Drawing.Color.Gray
        Me.rb_list_1.Location = New System.Drawing.Point(8, 16)
        Me.rb_list_1.Size = New System.Drawing.Size(66, 18)
        '
        'lbl_main
        '
        Me.lbl_main.BackColor = System.Drawing.Color.SlateGray
        Me.lbl_main.Controls.Add(Me.lbl_counter)
        Me.lbl_main.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lbl_main.ForeColor = System.Drawing.Color.White
        Me.lbl_main.Location = New System.Drawing.Point(44, 50)
        Me.lbl_main.Size = New System.Drawing.Size(787, 17)
        Me.lbl_main.Text = ""
        '
        'lbl_counter
        '
        Me.lbl_counter.BackColor = System.Drawing.Color.SlateGray
        Me.lbl_counter.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lbl_counter.ForeColor = System.Drawing.Color.White
        Me.lbl_counter.Location = New System.Drawing.Point(752, 0)
        Me.lbl_counter.Size = New System.Drawing.Size(35, 0)
        '
        'bt_separate
        '
        Me.bt_separate.Location = New System.Drawing.Point(1141, 14)
        Me.bt_separate.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_separate.Name = "bt_separate"
        Me.bt_separate.Size = New System.Drawing.Size(75, 23)
        Me.bt_separate.TabIndex = 0
        Me.bt_separate.Text = "bt_separate"
        Me.bt_separate.UseVisualStyleBackColor = True
        '
        'bt_global
        '
        Me.bt_global.Location = New System.Drawing.Point(1141, 47)
        Me.bt_global.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_global.Name = "bt_global"
        Me.bt_global.Size = New System.Drawing.Size(75, 23)
        Me.bt_global.TabIndex = 1
        Me.bt_global.Text = "bt_global"
        Me.bt_global.UseVisualStyleBackColor = True
        '
        'dgv_list
        '
        Me.dgv_list.AllowUserToAddRows = False
        Me.dgv_list.AllowUserToDeleteRows = False
        Me.dgv_list.AllowUserToResizeColumns = False
        Me.dgv_list.AllowUserToResizeRows = False
        Me.dgv_list.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenHorizontal
        Me.dgv_list.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgv_list.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_list.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_col_1, Me.dgv_col_2, Me.dgv_col_3, Me.dgv_col_4, Me.dgv_col_5, Me.dgv_col_6, Me.dgv_col_id_ord, Me.dgv_col_id_cust, Me.dgv_col_id_addr, Me.dgv_col_id_faddr})
        Me.dgv_list.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgv_list.EnableHeadersVisualStyles = False
        Me.dgv_list.Location = New System.Drawing.Point(1127, 91)
        Me.dgv_list.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_list.Name = "dgv_list"
        Me.dgv_list.RowHeadersVisible = False
        Me.dgv_list.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv_list.Size = New System.Drawing.Size(134, 24)
        Me.dgv_list.TabIndex = 58
        Me.dgv_list.TabStop = False
        '
        'dgv_col_1
        '
        Me.dgv_col_1.HeaderText = "dgv_col_1"
        Me.dgv_col_1.Name = "dgv_col_1"
        '
        'dgv_col_2
        '
        Me.dgv_col_2.HeaderText = "dgv_col_2"
        Me.dgv_col_2.Name = "dgv_col_2"
        '
        'dgv_col_3
        '
        Me.dgv_col_3.HeaderText = "dgv_col_3"
        Me.dgv_col_3.Name = "dgv_col_3"
        '
        'dgv_col_4
        '
        Me.dgv_col_4.HeaderText = "dgv_col_4"
        Me.dgv_col_4.Name = "dgv_col_4"
        '
        'dgv_col_5
        '
        Me.dgv_col_5.HeaderText = "dgv_col_5"
        Me.dgv_col_5.Name = "dgv_col_5"
        '
        'dgv_col_6
        '
        Me.dgv_col_6.HeaderText = "dgv_col_6"
        Me.dgv_col_6.Name = "dgv_col_6"
        '
        'dgv_col_id_ord
        '
        Me.dgv_col_id_ord.HeaderText = "dgv_col_id_ord"
        Me.dgv_col_id_ord.Name = "dgv_col_id_ord"
        '
        'dgv_col_id_cust
        '
        Me.dgv_col_id_cust.HeaderText = "dgv_col_id_cust"
        Me.dgv_col_id_cust.Name = "dgv_col_id_cust"
        '
        'dgv_col_id_addr
        '
        Me.dgv_col_id_addr.HeaderText = "dgv_col_id_addr"
        Me.dgv_col_id_addr.Name = "dgv_col_id_addr"
        '
        'dgv_col_id_faddr
        '
        Me.dgv_col_id_faddr.HeaderText = "dgv_col_id_faddr"
        Me.dgv_col_id_faddr.Name = "dgv_col_id_faddr"
        '
        'h_pnl
        '
        Me.h_pnl.Controls.Add(Me.h_lbl_id)
        Me.h_pnl.Location = New System.Drawing.Point(1141, 153)
        Me.h_pnl.Name = "h_pnl"
        Me.h_pnl.Size = New System.Drawing.Size(107, 132)
        Me.h_pnl.TabIndex = 111
        '
        'h_lbl_id
        '
        Me.h_lbl_id.AutoSize = True
        Me.h_lbl_id.Location = New System.Drawing.Point(19, 9)
        Me.h_lbl_id.Name = "h_lbl_id"
        Me.h_lbl_id.Size = New System.Drawing.Size(43, 13)
        Me.h_lbl_id.TabIndex = 0
        Me.h_lbl_id.Text = "h_lbl_id"
        '
        'frm_invoicing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(1301, 663)
        Me.Controls.Add(Me.h_pnl)
        Me.Controls.Add(Me.dgv_list)
        Me.Controls.Add(Me.bt_separate)
        Me.Controls.Add(Me.bt_global)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1093, 692)
        Me.Name = "frm_invoicing"
        Me.Opacity = 0R
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.tbc_1, 0)
        Me.Controls.SetChildIndex(Me.pnl_b, 0)
        Me.Controls.SetChildIndex(Me.pnl_c, 0)
        Me.Controls.SetChildIndex(Me.bt_global, 0)
        Me.Controls.SetChildIndex(Me.bt_separate, 0)
        Me.Controls.SetChildIndex(Me.dgv_list, 0)
        Me.Controls.SetChildIndex(Me.h_pnl, 0)
        Me.tbc_1.ResumeLayout(False)
        Me.pnl_a.ResumeLayout(False)
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        Me.pnl_c.ResumeLayout(False)
        Me.tbp_01.ResumeLayout(False)
        Me.tbp_01.PerformLayout()
        Me.gbx_list.ResumeLayout(False)
        Me.gbx_list.PerformLayout()
        Me.lbl_main.ResumeLayout(False)
        CType(Me.dgv_list, System.ComponentModel.ISupportInitialize).EndInit()
        Me.h_pnl.ResumeLayout(False)
        Me.h_pnl.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bt_separate As System.Windows.Forms.Button
    Friend WithEvents bt_global As System.Windows.Forms.Button
    Friend WithEvents dgv_list As System.Windows.Forms.DataGridView
    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Friend WithEvents dgv_col_1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents dgv_col_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_col_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_col_4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_col_5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_col_6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_col_id_ord As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_col_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_col_id_addr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_col_id_faddr As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
