<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_purchases_add
    Inherits Bralenix.frm_01_add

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_purchases_add))
        Me.lst_orders = New System.Windows.Forms.ComboBox()
        Me.lst_suppliers = New System.Windows.Forms.ComboBox()
        Me.txt_date = New System.Windows.Forms.TextBox()
        Me.txt_object = New System.Windows.Forms.TextBox()
        Me.txt_due_date = New System.Windows.Forms.TextBox()
        Me.txt_instructions = New System.Windows.Forms.TextBox()
        Me.txt_note = New System.Windows.Forms.TextBox()
        Me.lbl_instructions = New System.Windows.Forms.Label()
        Me.lbl_note = New System.Windows.Forms.Label()
        Me.lbl_supplier = New System.Windows.Forms.Label()
        Me.lbl_due_date = New System.Windows.Forms.Label()
        Me.lbl_object = New System.Windows.Forms.Label()
        Me.lbl_date = New System.Windows.Forms.Label()
        Me.lbl_order = New System.Windows.Forms.Label()
        Me.h_pnl = New System.Windows.Forms.Panel()
        Me.h_lbl_id_supp_add = New System.Windows.Forms.Label()
        Me.h_lbl_total = New System.Windows.Forms.Label()
        Me.h_lbl_year = New System.Windows.Forms.Label()
        Me.h_lbl_id_supp = New System.Windows.Forms.Label()
        Me.h_lbl_id_ord = New System.Windows.Forms.Label()
        Me.h_lbl_id = New System.Windows.Forms.Label()
        Me.h_dgv_prch = New System.Windows.Forms.DataGridView()
        Me.col_id_ord = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_id_prch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_id_supp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.h_pnl.SuspendLayout()
        CType(Me.h_dgv_prch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_title
        '
        Me.lbl_title.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_title.ForeColor = System.Drawing.Color.White
        Me.lbl_title.Location = New System.Drawing.Point(0, 20)
        Me.lbl_title.Size = New System.Drawing.Size(480, 20)
        '
        'lbl_type
        '
        Me.lbl_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_type.ForeColor = System.Drawing.Color.White
        Me.lbl_type.Location = New System.Drawing.Point(20, 10)
        Me.lbl_type.Size = New System.Drawing.Size(71, 20)
        '
        'lbl_main
        '
        Me.lbl_main.BackColor = System.Drawing.Color.SlateGray
        Me.lbl_main.ForeColor = System.Drawing.Color.White
        Me.lbl_main.Location = New System.Drawing.Point(20, 100)
        Me.lbl_main.Size = New System.Drawing.Size(480, 17)
        Me.lbl_main.Text = ""
        '
        'txt_1
        '
        Me.txt_1.BackColor = System.Drawing.Color.White
        Me.txt_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.txt_1.ForeColor = System.Drawing.Color.SlateGray
        Me.txt_1.Location = New System.Drawing.Point(20, 70)
        Me.txt_1.Size = New System.Drawing.Size(480, 25)
        '
        'lst_orders
        '
        Me.lst_orders.FormattingEnabled = True
        Me.lst_orders.Location = New System.Drawing.Point(575, 137)
        Me.lst_orders.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_orders.Name = "lst_orders"
        Me.lst_orders.Size = New System.Drawing.Size(121, 21)
        Me.lst_orders.TabIndex = 0
        '
        'lst_suppliers
        '
        Me.lst_suppliers.FormattingEnabled = True
        Me.lst_suppliers.Location = New System.Drawing.Point(575, 174)
        Me.lst_suppliers.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_suppliers.Name = "lst_suppliers"
        Me.lst_suppliers.Size = New System.Drawing.Size(121, 21)
        Me.lst_suppliers.TabIndex = 1
        '
        'txt_date
        '
        Me.txt_date.Location = New System.Drawing.Point(579, 218)
        Me.txt_date.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_date.Name = "txt_date"
        Me.txt_date.Size = New System.Drawing.Size(100, 20)
        Me.txt_date.TabIndex = 2
        Me.txt_date.Text = "txt_date"
        '
        'txt_object
        '
        Me.txt_object.Location = New System.Drawing.Point(579, 250)
        Me.txt_object.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_object.Multiline = True
        Me.txt_object.Name = "txt_object"
        Me.txt_object.Size = New System.Drawing.Size(100, 20)
        Me.txt_object.TabIndex = 3
        Me.txt_object.Text = "txt_object"
        '
        'txt_due_date
        '
        Me.txt_due_date.Location = New System.Drawing.Point(579, 283)
        Me.txt_due_date.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_due_date.Name = "txt_due_date"
        Me.txt_due_date.Size = New System.Drawing.Size(100, 20)
        Me.txt_due_date.TabIndex = 4
        Me.txt_due_date.Text = "txt_due_date"
        '
        'txt_instructions
        '
        Me.txt_instructions.Location = New System.Drawing.Point(579, 319)
        Me.txt_instructions.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_instructions.Multiline = True
        Me.txt_instructions.Name = "txt_instructions"
        Me.txt_instructions.Size = New System.Drawing.Size(100, 20)
        Me.txt_instructions.TabIndex = 5
        Me.txt_instructions.Text = "txt_instructions"
        '
        'txt_note
        '
        Me.txt_note.Location = New System.Drawing.Point(579, 360)
        Me.txt_note.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_note.Multiline = True
        Me.txt_note.Name = "txt_note"
        Me.txt_note.Size = New System.Drawing.Size(100, 20)
        Me.txt_note.TabIndex = 6
        Me.txt_note.Text = "txt_note"
        '
        'lbl_instructions
        '
        Me.lbl_instructions.Location = New System.Drawing.Point(509, 321)
        Me.lbl_instructions.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_instructions.Name = "lbl_instructions"
        Me.lbl_instructions.Size = New System.Drawing.Size(52, 18)
        Me.lbl_instructions.TabIndex = 83
        Me.lbl_instructions.Text = "lbl_instructions"
        Me.lbl_instructions.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_note
        '
        Me.lbl_note.Location = New System.Drawing.Point(509, 362)
        Me.lbl_note.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_note.Name = "lbl_note"
        Me.lbl_note.Size = New System.Drawing.Size(52, 18)
        Me.lbl_note.TabIndex = 82
        Me.lbl_note.Text = "lbl_note"
        Me.lbl_note.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_supplier
        '
        Me.lbl_supplier.Location = New System.Drawing.Point(503, 177)
        Me.lbl_supplier.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_supplier.Name = "lbl_supplier"
        Me.lbl_supplier.Size = New System.Drawing.Size(52, 18)
        Me.lbl_supplier.TabIndex = 81
        Me.lbl_supplier.Text = "lbl_supplier"
        Me.lbl_supplier.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_due_date
        '
        Me.lbl_due_date.Location = New System.Drawing.Point(509, 286)
        Me.lbl_due_date.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_due_date.Name = "lbl_due_date"
        Me.lbl_due_date.Size = New System.Drawing.Size(46, 18)
        Me.lbl_due_date.TabIndex = 80
        Me.lbl_due_date.Text = "lbl_due_date"
        Me.lbl_due_date.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_object
        '
        Me.lbl_object.Location = New System.Drawing.Point(503, 253)
        Me.lbl_object.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_object.Name = "lbl_object"
        Me.lbl_object.Size = New System.Drawing.Size(46, 18)
        Me.lbl_object.TabIndex = 79
        Me.lbl_object.Text = "lbl_object"
        Me.lbl_object.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_date
        '
        Me.lbl_date.Location = New System.Drawing.Point(503, 218)
        Me.lbl_date.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_date.Name = "lbl_date"
        Me.lbl_date.Size = New System.Drawing.Size(46, 18)
        Me.lbl_date.TabIndex = 78
        Me.lbl_date.Text = "lbl_date"
        Me.lbl_date.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_order
        '
        Me.lbl_order.Location = New System.Drawing.Point(503, 140)
        Me.lbl_order.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_order.Name = "lbl_order"
        Me.lbl_order.Size = New System.Drawing.Size(52, 18)
        Me.lbl_order.TabIndex = 84
        Me.lbl_order.Text = "lbl_order"
        Me.lbl_order.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'h_pnl
        '
        Me.h_pnl.Controls.Add(Me.h_lbl_id_supp_add)
        Me.h_pnl.Controls.Add(Me.h_lbl_total)
        Me.h_pnl.Controls.Add(Me.h_lbl_year)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_supp)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_ord)
        Me.h_pnl.Controls.Add(Me.h_lbl_id)
        Me.h_pnl.Location = New System.Drawing.Point(265, 43)
        Me.h_pnl.Name = "h_pnl"
        Me.h_pnl.Size = New System.Drawing.Size(154, 96)
        Me.h_pnl.TabIndex = 116
        '
        'h_lbl_id_supp_add
        '
        Me.h_lbl_id_supp_add.AutoSize = True
        Me.h_lbl_id_supp_add.Location = New System.Drawing.Point(52, 73)
        Me.h_lbl_id_supp_add.Name = "h_lbl_id_supp_add"
        Me.h_lbl_id_supp_add.Size = New System.Drawing.Size(96, 13)
        Me.h_lbl_id_supp_add.TabIndex = 7
        Me.h_lbl_id_supp_add.Text = "h_lbl_id_supp_add"
        '
        'h_lbl_total
        '
        Me.h_lbl_total.AutoSize = True
        Me.h_lbl_total.Location = New System.Drawing.Point(93, 47)
        Me.h_lbl_total.Name = "h_lbl_total"
        Me.h_lbl_total.Size = New System.Drawing.Size(55, 13)
        Me.h_lbl_total.TabIndex = 6
        Me.h_lbl_total.Text = "h_lbl_total"
        '
        'h_lbl_year
        '
        Me.h_lbl_year.AutoSize = True
        Me.h_lbl_year.Location = New System.Drawing.Point(93, 9)
        Me.h_lbl_year.Name = "h_lbl_year"
        Me.h_lbl_year.Size = New System.Drawing.Size(55, 13)
        Me.h_lbl_year.TabIndex = 4
        Me.h_lbl_year.Text = "h_lbl_year"
        '
        'h_lbl_id_supp
        '
        Me.h_lbl_id_supp.AutoSize = True
        Me.h_lbl_id_supp.Location = New System.Drawing.Point(23, 39)
        Me.h_lbl_id_supp.Name = "h_lbl_id_supp"
        Me.h_lbl_id_supp.Size = New System.Drawing.Size(72, 13)
        Me.h_lbl_id_supp.TabIndex = 2
        Me.h_lbl_id_supp.Text = "h_lbl_id_supp"
        '
        'h_lbl_id_ord
        '
        Me.h_lbl_id_ord.AutoSize = True
        Me.h_lbl_id_ord.Location = New System.Drawing.Point(20, 26)
        Me.h_lbl_id_ord.Name = "h_lbl_id_ord"
        Me.h_lbl_id_ord.Size = New System.Drawing.Size(64, 13)
        Me.h_lbl_id_ord.TabIndex = 1
        Me.h_lbl_id_ord.Text = "h_lbl_id_ord"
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
        'h_dgv_prch
        '
        Me.h_dgv_prch.AllowUserToAddRows = False
        Me.h_dgv_prch.AllowUserToDeleteRows = False
        Me.h_dgv_prch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.h_dgv_prch.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_id_ord, Me.col_id_prch, Me.col_id_supp})
        Me.h_dgv_prch.Location = New System.Drawing.Point(291, 134)
        Me.h_dgv_prch.Name = "h_dgv_prch"
        Me.h_dgv_prch.ReadOnly = True
        Me.h_dgv_prch.Size = New System.Drawing.Size(287, 61)
        Me.h_dgv_prch.TabIndex = 117
        '
        'col_id_ord
        '
        Me.col_id_ord.HeaderText = "col_id_ord"
        Me.col_id_ord.Name = "col_id_ord"
        Me.col_id_ord.ReadOnly = True
        Me.col_id_ord.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'col_id_prch
        '
        Me.col_id_prch.HeaderText = "col_id_prch"
        Me.col_id_prch.Name = "col_id_prch"
        Me.col_id_prch.ReadOnly = True
        Me.col_id_prch.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'col_id_supp
        '
        Me.col_id_supp.HeaderText = "col_id_supp"
        Me.col_id_supp.Name = "col_id_supp"
        Me.col_id_supp.ReadOnly = True
        Me.col_id_supp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'frm_purchases_add
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(715, 498)
        Me.Controls.Add(Me.h_dgv_prch)
        Me.Controls.Add(Me.h_pnl)
        Me.Controls.Add(Me.lbl_order)
        Me.Controls.Add(Me.lbl_instructions)
        Me.Controls.Add(Me.lbl_note)
        Me.Controls.Add(Me.lbl_supplier)
        Me.Controls.Add(Me.lbl_due_date)
        Me.Controls.Add(Me.lbl_object)
        Me.Controls.Add(Me.lbl_date)
        Me.Controls.Add(Me.txt_note)
        Me.Controls.Add(Me.txt_instructions)
        Me.Controls.Add(Me.txt_due_date)
        Me.Controls.Add(Me.txt_object)
        Me.Controls.Add(Me.txt_date)
        Me.Controls.Add(Me.lst_suppliers)
        Me.Controls.Add(Me.lst_orders)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(500, 500)
        Me.Name = "frm_purchases_add"
        Me.Opacity = 0.0R
        Me.Controls.SetChildIndex(Me.lst_orders, 0)
        Me.Controls.SetChildIndex(Me.lbl_main, 0)
        Me.Controls.SetChildIndex(Me.txt_1, 0)
        Me.Controls.SetChildIndex(Me.lst_suppliers, 0)
        Me.Controls.SetChildIndex(Me.txt_date, 0)
        Me.Controls.SetChildIndex(Me.txt_object, 0)
        Me.Controls.SetChildIndex(Me.txt_due_date, 0)
        Me.Controls.SetChildIndex(Me.txt_instructions, 0)
        Me.Controls.SetChildIndex(Me.txt_note, 0)
        Me.Controls.SetChildIndex(Me.lbl_date, 0)
        Me.Controls.SetChildIndex(Me.lbl_object, 0)
        Me.Controls.SetChildIndex(Me.lbl_due_date, 0)
        Me.Controls.SetChildIndex(Me.lbl_supplier, 0)
        Me.Controls.SetChildIndex(Me.lbl_note, 0)
        Me.Controls.SetChildIndex(Me.lbl_instructions, 0)
        Me.Controls.SetChildIndex(Me.lbl_order, 0)
        Me.Controls.SetChildIndex(Me.h_pnl, 0)
        Me.Controls.SetChildIndex(Me.h_dgv_prch, 0)
        Me.h_pnl.ResumeLayout(False)
        Me.h_pnl.PerformLayout()
        CType(Me.h_dgv_prch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents lst_orders As System.Windows.Forms.ComboBox
    Public WithEvents lst_suppliers As System.Windows.Forms.ComboBox
    Public WithEvents txt_date As System.Windows.Forms.TextBox
    Public WithEvents txt_object As System.Windows.Forms.TextBox
    Public WithEvents txt_due_date As System.Windows.Forms.TextBox
    Public WithEvents txt_instructions As System.Windows.Forms.TextBox
    Public WithEvents txt_note As System.Windows.Forms.TextBox
    Friend WithEvents lbl_instructions As System.Windows.Forms.Label
    Friend WithEvents lbl_note As System.Windows.Forms.Label
    Friend WithEvents lbl_supplier As System.Windows.Forms.Label
    Friend WithEvents lbl_due_date As System.Windows.Forms.Label
    Friend WithEvents lbl_object As System.Windows.Forms.Label
    Friend WithEvents lbl_date As System.Windows.Forms.Label
    Friend WithEvents lbl_order As System.Windows.Forms.Label
    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_lbl_year As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_supp As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_ord As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Friend WithEvents h_lbl_total As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_supp_add As System.Windows.Forms.Label
    Friend WithEvents h_dgv_prch As System.Windows.Forms.DataGridView
    Friend WithEvents col_id_ord As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_prch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_id_supp As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
