<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_invoices_add
    Inherits Bralenix.frm_01_add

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_invoices_add))
        Me.txt_note = New System.Windows.Forms.TextBox()
        Me.txt_refcust = New System.Windows.Forms.TextBox()
        Me.txt_project = New System.Windows.Forms.TextBox()
        Me.txt_object = New System.Windows.Forms.TextBox()
        Me.txt_date = New System.Windows.Forms.TextBox()
        Me.lst_term = New System.Windows.Forms.ComboBox()
        Me.lst_vat = New System.Windows.Forms.ComboBox()
        Me.txt_deposit = New System.Windows.Forms.TextBox()
        Me.lbl_project = New System.Windows.Forms.Label()
        Me.lbl_deposit = New System.Windows.Forms.Label()
        Me.lbl_note = New System.Windows.Forms.Label()
        Me.lbl_refcust = New System.Windows.Forms.Label()
        Me.lbl_vat = New System.Windows.Forms.Label()
        Me.lbl_object = New System.Windows.Forms.Label()
        Me.lbl_date = New System.Windows.Forms.Label()
        Me.lbl_term = New System.Windows.Forms.Label()
        Me.h_pnl = New System.Windows.Forms.Panel()
        Me.h_lbl_id_terms = New System.Windows.Forms.Label()
        Me.h_lbl_id_prs = New System.Windows.Forms.Label()
        Me.h_lbl_id_acc = New System.Windows.Forms.Label()
        Me.h_lbl_total_ttc = New System.Windows.Forms.Label()
        Me.h_lbl_total = New System.Windows.Forms.Label()
        Me.h_lbl_id_ord = New System.Windows.Forms.Label()
        Me.h_lbl_id_faddr = New System.Windows.Forms.Label()
        Me.h_lbl_id_addr = New System.Windows.Forms.Label()
        Me.h_lbl_id_cust = New System.Windows.Forms.Label()
        Me.h_lbl_id = New System.Windows.Forms.Label()
        Me.h_txt_nb = New System.Windows.Forms.TextBox()
        Me.h_dgv_ord = New System.Windows.Forms.DataGridView()
        Me.h_dgv_col_id_ord = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.h_dgv_col_ord_project = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.h_dgv_col_ord_refcust = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.h_dgv_col_ord_object = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.h_dgv_col_ord_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.h_dgv_col_id_cust = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.h_dgv_col_id_addr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.h_dgv_col_id_faddr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.h_dgv_col_id_inv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt_term = New System.Windows.Forms.TextBox()
        Me.lbl_free_txt = New System.Windows.Forms.Label()
        Me.h_pnl.SuspendLayout()
        CType(Me.h_dgv_ord, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'txt_note
        '
        Me.txt_note.Location = New System.Drawing.Point(625, 258)
        Me.txt_note.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_note.Multiline = True
        Me.txt_note.Name = "txt_note"
        Me.txt_note.Size = New System.Drawing.Size(100, 20)
        Me.txt_note.TabIndex = 7
        Me.txt_note.Text = "txt_note"
        '
        'txt_refcust
        '
        Me.txt_refcust.Location = New System.Drawing.Point(625, 80)
        Me.txt_refcust.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_refcust.Name = "txt_refcust"
        Me.txt_refcust.Size = New System.Drawing.Size(100, 20)
        Me.txt_refcust.TabIndex = 2
        Me.txt_refcust.Text = "txt_refcust"
        '
        'txt_project
        '
        Me.txt_project.Location = New System.Drawing.Point(625, 49)
        Me.txt_project.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_project.Name = "txt_project"
        Me.txt_project.Size = New System.Drawing.Size(100, 20)
        Me.txt_project.TabIndex = 1
        Me.txt_project.Text = "txt_project"
        '
        'txt_object
        '
        Me.txt_object.Location = New System.Drawing.Point(625, 113)
        Me.txt_object.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_object.Multiline = True
        Me.txt_object.Name = "txt_object"
        Me.txt_object.Size = New System.Drawing.Size(100, 20)
        Me.txt_object.TabIndex = 3
        Me.txt_object.Text = "txt_object"
        '
        'txt_date
        '
        Me.txt_date.Location = New System.Drawing.Point(625, 20)
        Me.txt_date.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_date.Name = "txt_date"
        Me.txt_date.Size = New System.Drawing.Size(100, 20)
        Me.txt_date.TabIndex = 0
        Me.txt_date.Text = "txt_date"
        '
        'lst_term
        '
        Me.lst_term.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_term.FormattingEnabled = True
        Me.lst_term.Location = New System.Drawing.Point(604, 202)
        Me.lst_term.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_term.Name = "lst_term"
        Me.lst_term.Size = New System.Drawing.Size(121, 21)
        Me.lst_term.TabIndex = 6
        '
        'lst_vat
        '
        Me.lst_vat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_vat.FormattingEnabled = True
        Me.lst_vat.Location = New System.Drawing.Point(604, 137)
        Me.lst_vat.Margin = New System.Windows.Forms.Padding(0)
        Me.lst_vat.Name = "lst_vat"
        Me.lst_vat.Size = New System.Drawing.Size(121, 21)
        Me.lst_vat.TabIndex = 4
        '
        'txt_deposit
        '
        Me.txt_deposit.Location = New System.Drawing.Point(625, 171)
        Me.txt_deposit.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_deposit.Name = "txt_deposit"
        Me.txt_deposit.Size = New System.Drawing.Size(100, 20)
        Me.txt_deposit.TabIndex = 5
        Me.txt_deposit.Text = "txt_deposit"
        Me.txt_deposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_project
        '
        Me.lbl_project.Location = New System.Drawing.Point(552, 51)
        Me.lbl_project.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_project.Name = "lbl_project"
        Me.lbl_project.Size = New System.Drawing.Size(52, 18)
        Me.lbl_project.TabIndex = 91
        Me.lbl_project.Text = "lbl_project"
        Me.lbl_project.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_deposit
        '
        Me.lbl_deposit.Location = New System.Drawing.Point(540, 174)
        Me.lbl_deposit.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_deposit.Name = "lbl_deposit"
        Me.lbl_deposit.Size = New System.Drawing.Size(52, 18)
        Me.lbl_deposit.TabIndex = 90
        Me.lbl_deposit.Text = "lbl_deposit"
        Me.lbl_deposit.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_note
        '
        Me.lbl_note.Location = New System.Drawing.Point(546, 258)
        Me.lbl_note.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_note.Name = "lbl_note"
        Me.lbl_note.Size = New System.Drawing.Size(52, 18)
        Me.lbl_note.TabIndex = 89
        Me.lbl_note.Text = "lbl_note"
        Me.lbl_note.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_refcust
        '
        Me.lbl_refcust.Location = New System.Drawing.Point(552, 82)
        Me.lbl_refcust.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_refcust.Name = "lbl_refcust"
        Me.lbl_refcust.Size = New System.Drawing.Size(52, 18)
        Me.lbl_refcust.TabIndex = 88
        Me.lbl_refcust.Text = "lbl_refcust"
        Me.lbl_refcust.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_vat
        '
        Me.lbl_vat.Location = New System.Drawing.Point(546, 140)
        Me.lbl_vat.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_vat.Name = "lbl_vat"
        Me.lbl_vat.Size = New System.Drawing.Size(46, 18)
        Me.lbl_vat.TabIndex = 87
        Me.lbl_vat.Text = "lbl_vat"
        Me.lbl_vat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_object
        '
        Me.lbl_object.Location = New System.Drawing.Point(552, 113)
        Me.lbl_object.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_object.Name = "lbl_object"
        Me.lbl_object.Size = New System.Drawing.Size(46, 18)
        Me.lbl_object.TabIndex = 86
        Me.lbl_object.Text = "lbl_object"
        Me.lbl_object.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_date
        '
        Me.lbl_date.Location = New System.Drawing.Point(552, 23)
        Me.lbl_date.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_date.Name = "lbl_date"
        Me.lbl_date.Size = New System.Drawing.Size(46, 18)
        Me.lbl_date.TabIndex = 85
        Me.lbl_date.Text = "lbl_date"
        Me.lbl_date.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_term
        '
        Me.lbl_term.Location = New System.Drawing.Point(540, 205)
        Me.lbl_term.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_term.Name = "lbl_term"
        Me.lbl_term.Size = New System.Drawing.Size(52, 18)
        Me.lbl_term.TabIndex = 92
        Me.lbl_term.Text = "lbl_term"
        Me.lbl_term.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'h_pnl
        '
        Me.h_pnl.Controls.Add(Me.h_lbl_id_terms)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_prs)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_acc)
        Me.h_pnl.Controls.Add(Me.h_lbl_total_ttc)
        Me.h_pnl.Controls.Add(Me.h_lbl_total)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_ord)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_faddr)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_addr)
        Me.h_pnl.Controls.Add(Me.h_lbl_id_cust)
        Me.h_pnl.Controls.Add(Me.h_lbl_id)
        Me.h_pnl.Controls.Add(Me.h_txt_nb)
        Me.h_pnl.Location = New System.Drawing.Point(390, 120)
        Me.h_pnl.Name = "h_pnl"
        Me.h_pnl.Size = New System.Drawing.Size(95, 159)
        Me.h_pnl.TabIndex = 93
        '
        'h_lbl_id_terms
        '
        Me.h_lbl_id_terms.Location = New System.Drawing.Point(5, 141)
        Me.h_lbl_id_terms.Name = "h_lbl_id_terms"
        Me.h_lbl_id_terms.Size = New System.Drawing.Size(85, 13)
        Me.h_lbl_id_terms.TabIndex = 11
        Me.h_lbl_id_terms.Text = "h_lbl_id_terms"
        Me.h_lbl_id_terms.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'h_lbl_id_prs
        '
        Me.h_lbl_id_prs.Location = New System.Drawing.Point(5, 115)
        Me.h_lbl_id_prs.Name = "h_lbl_id_prs"
        Me.h_lbl_id_prs.Size = New System.Drawing.Size(85, 13)
        Me.h_lbl_id_prs.TabIndex = 10
        Me.h_lbl_id_prs.Text = "h_lbl_id_prs"
        Me.h_lbl_id_prs.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'h_lbl_id_acc
        '
        Me.h_lbl_id_acc.Location = New System.Drawing.Point(5, 127)
        Me.h_lbl_id_acc.Name = "h_lbl_id_acc"
        Me.h_lbl_id_acc.Size = New System.Drawing.Size(85, 13)
        Me.h_lbl_id_acc.TabIndex = 9
        Me.h_lbl_id_acc.Text = "h_lbl_id_acc"
        Me.h_lbl_id_acc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'h_lbl_total_ttc
        '
        Me.h_lbl_total_ttc.Location = New System.Drawing.Point(5, 101)
        Me.h_lbl_total_ttc.Name = "h_lbl_total_ttc"
        Me.h_lbl_total_ttc.Size = New System.Drawing.Size(61, 13)
        Me.h_lbl_total_ttc.TabIndex = 8
        Me.h_lbl_total_ttc.Text = "h_lbl_total_ttc"
        '
        'h_lbl_total
        '
        Me.h_lbl_total.Location = New System.Drawing.Point(5, 88)
        Me.h_lbl_total.Name = "h_lbl_total"
        Me.h_lbl_total.Size = New System.Drawing.Size(60, 13)
        Me.h_lbl_total.TabIndex = 7
        Me.h_lbl_total.Text = "h_lbl_total"
        '
        'h_lbl_id_ord
        '
        Me.h_lbl_id_ord.Location = New System.Drawing.Point(5, 75)
        Me.h_lbl_id_ord.Name = "h_lbl_id_ord"
        Me.h_lbl_id_ord.Size = New System.Drawing.Size(84, 13)
        Me.h_lbl_id_ord.TabIndex = 6
        Me.h_lbl_id_ord.Text = "h_lbl_id_ord"
        '
        'h_lbl_id_faddr
        '
        Me.h_lbl_id_faddr.Location = New System.Drawing.Point(5, 62)
        Me.h_lbl_id_faddr.Name = "h_lbl_id_faddr"
        Me.h_lbl_id_faddr.Size = New System.Drawing.Size(83, 13)
        Me.h_lbl_id_faddr.TabIndex = 5
        Me.h_lbl_id_faddr.Text = "h_lbl_id_faddr"
        '
        'h_lbl_id_addr
        '
        Me.h_lbl_id_addr.Location = New System.Drawing.Point(4, 49)
        Me.h_lbl_id_addr.Name = "h_lbl_id_addr"
        Me.h_lbl_id_addr.Size = New System.Drawing.Size(86, 13)
        Me.h_lbl_id_addr.TabIndex = 4
        Me.h_lbl_id_addr.Text = "h_lbl_id_addr"
        '
        'h_lbl_id_cust
        '
        Me.h_lbl_id_cust.Location = New System.Drawing.Point(4, 36)
        Me.h_lbl_id_cust.Name = "h_lbl_id_cust"
        Me.h_lbl_id_cust.Size = New System.Drawing.Size(84, 13)
        Me.h_lbl_id_cust.TabIndex = 2
        Me.h_lbl_id_cust.Text = "h_lbl_id_cust"
        '
        'h_lbl_id
        '
        Me.h_lbl_id.Location = New System.Drawing.Point(4, 23)
        Me.h_lbl_id.Name = "h_lbl_id"
        Me.h_lbl_id.Size = New System.Drawing.Size(84, 13)
        Me.h_lbl_id.TabIndex = 1
        Me.h_lbl_id.Text = "h_lbl_id"
        '
        'h_txt_nb
        '
        Me.h_txt_nb.Location = New System.Drawing.Point(12, 3)
        Me.h_txt_nb.Name = "h_txt_nb"
        Me.h_txt_nb.Size = New System.Drawing.Size(51, 20)
        Me.h_txt_nb.TabIndex = 0
        '
        'h_dgv_ord
        '
        Me.h_dgv_ord.AllowUserToAddRows = False
        Me.h_dgv_ord.AllowUserToDeleteRows = False
        Me.h_dgv_ord.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.h_dgv_ord.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.h_dgv_col_id_ord, Me.h_dgv_col_ord_project, Me.h_dgv_col_ord_refcust, Me.h_dgv_col_ord_object, Me.h_dgv_col_ord_total, Me.h_dgv_col_id_cust, Me.h_dgv_col_id_addr, Me.h_dgv_col_id_faddr, Me.h_dgv_col_id_inv})
        Me.h_dgv_ord.Location = New System.Drawing.Point(390, 314)
        Me.h_dgv_ord.Name = "h_dgv_ord"
        Me.h_dgv_ord.ReadOnly = True
        Me.h_dgv_ord.Size = New System.Drawing.Size(146, 67)
        Me.h_dgv_ord.TabIndex = 94
        '
        'h_dgv_col_id_ord
        '
        Me.h_dgv_col_id_ord.HeaderText = "h_dgv_col_id_ord"
        Me.h_dgv_col_id_ord.Name = "h_dgv_col_id_ord"
        Me.h_dgv_col_id_ord.ReadOnly = True
        '
        'h_dgv_col_ord_project
        '
        Me.h_dgv_col_ord_project.HeaderText = "h_dgv_col_ord_project"
        Me.h_dgv_col_ord_project.Name = "h_dgv_col_ord_project"
        Me.h_dgv_col_ord_project.ReadOnly = True
        '
        'h_dgv_col_ord_refcust
        '
        Me.h_dgv_col_ord_refcust.HeaderText = "h_dgv_col_ord_refcust"
        Me.h_dgv_col_ord_refcust.Name = "h_dgv_col_ord_refcust"
        Me.h_dgv_col_ord_refcust.ReadOnly = True
        '
        'h_dgv_col_ord_object
        '
        Me.h_dgv_col_ord_object.HeaderText = "h_dgv_col_ord_object"
        Me.h_dgv_col_ord_object.Name = "h_dgv_col_ord_object"
        Me.h_dgv_col_ord_object.ReadOnly = True
        '
        'h_dgv_col_ord_total
        '
        Me.h_dgv_col_ord_total.HeaderText = "h_dgv_col_ord_total"
        Me.h_dgv_col_ord_total.Name = "h_dgv_col_ord_total"
        Me.h_dgv_col_ord_total.ReadOnly = True
        '
        'h_dgv_col_id_cust
        '
        Me.h_dgv_col_id_cust.HeaderText = "h_dgv_col_id_cust"
        Me.h_dgv_col_id_cust.Name = "h_dgv_col_id_cust"
        Me.h_dgv_col_id_cust.ReadOnly = True
        '
        'h_dgv_col_id_addr
        '
        Me.h_dgv_col_id_addr.HeaderText = "h_dgv_col_id_addr"
        Me.h_dgv_col_id_addr.Name = "h_dgv_col_id_addr"
        Me.h_dgv_col_id_addr.ReadOnly = True
        '
        'h_dgv_col_id_faddr
        '
        Me.h_dgv_col_id_faddr.HeaderText = "h_dgv_col_id_faddr"
        Me.h_dgv_col_id_faddr.Name = "h_dgv_col_id_faddr"
        Me.h_dgv_col_id_faddr.ReadOnly = True
        '
        'h_dgv_col_id_inv
        '
        Me.h_dgv_col_id_inv.HeaderText = "h_dgv_col_id_inv"
        Me.h_dgv_col_id_inv.Name = "h_dgv_col_id_inv"
        Me.h_dgv_col_id_inv.ReadOnly = True
        '
        'txt_term
        '
        Me.txt_term.Location = New System.Drawing.Point(604, 228)
        Me.txt_term.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_term.Multiline = True
        Me.txt_term.Name = "txt_term"
        Me.txt_term.Size = New System.Drawing.Size(100, 20)
        Me.txt_term.TabIndex = 95
        Me.txt_term.Text = "txt_term"
        '
        'lbl_free_txt
        '
        Me.lbl_free_txt.Location = New System.Drawing.Point(540, 230)
        Me.lbl_free_txt.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_free_txt.Name = "lbl_free_txt"
        Me.lbl_free_txt.Size = New System.Drawing.Size(52, 18)
        Me.lbl_free_txt.TabIndex = 96
        Me.lbl_free_txt.Text = "lbl_free_txt"
        Me.lbl_free_txt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frm_invoices_add
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(749, 498)
        Me.Controls.Add(Me.lbl_free_txt)
        Me.Controls.Add(Me.txt_term)
        Me.Controls.Add(Me.h_dgv_ord)
        Me.Controls.Add(Me.h_pnl)
        Me.Controls.Add(Me.lbl_term)
        Me.Controls.Add(Me.lbl_project)
        Me.Controls.Add(Me.lbl_deposit)
        Me.Controls.Add(Me.lbl_note)
        Me.Controls.Add(Me.lbl_refcust)
        Me.Controls.Add(Me.lbl_vat)
        Me.Controls.Add(Me.lbl_object)
        Me.Controls.Add(Me.lbl_date)
        Me.Controls.Add(Me.txt_deposit)
        Me.Controls.Add(Me.lst_term)
        Me.Controls.Add(Me.lst_vat)
        Me.Controls.Add(Me.txt_note)
        Me.Controls.Add(Me.txt_refcust)
        Me.Controls.Add(Me.txt_project)
        Me.Controls.Add(Me.txt_object)
        Me.Controls.Add(Me.txt_date)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(500, 500)
        Me.Name = "frm_invoices_add"
        Me.Opacity = 0
        Me.Controls.SetChildIndex(Me.lbl_main, 0)
        Me.Controls.SetChildIndex(Me.txt_1, 0)
        Me.Controls.SetChildIndex(Me.txt_date, 0)
        Me.Controls.SetChildIndex(Me.txt_object, 0)
        Me.Controls.SetChildIndex(Me.txt_project, 0)
        Me.Controls.SetChildIndex(Me.txt_refcust, 0)
        Me.Controls.SetChildIndex(Me.txt_note, 0)
        Me.Controls.SetChildIndex(Me.lst_vat, 0)
        Me.Controls.SetChildIndex(Me.lst_term, 0)
        Me.Controls.SetChildIndex(Me.txt_deposit, 0)
        Me.Controls.SetChildIndex(Me.lbl_date, 0)
        Me.Controls.SetChildIndex(Me.lbl_object, 0)
        Me.Controls.SetChildIndex(Me.lbl_vat, 0)
        Me.Controls.SetChildIndex(Me.lbl_refcust, 0)
        Me.Controls.SetChildIndex(Me.lbl_note, 0)
        Me.Controls.SetChildIndex(Me.lbl_deposit, 0)
        Me.Controls.SetChildIndex(Me.lbl_project, 0)
        Me.Controls.SetChildIndex(Me.lbl_term, 0)
        Me.Controls.SetChildIndex(Me.h_pnl, 0)
        Me.Controls.SetChildIndex(Me.h_dgv_ord, 0)
        Me.Controls.SetChildIndex(Me.txt_term, 0)
        Me.Controls.SetChildIndex(Me.lbl_free_txt, 0)
        Me.h_pnl.ResumeLayout(False)
        Me.h_pnl.PerformLayout()
        CType(Me.h_dgv_ord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents txt_note As System.Windows.Forms.TextBox
    Public WithEvents txt_refcust As System.Windows.Forms.TextBox
    Public WithEvents txt_project As System.Windows.Forms.TextBox
    Public WithEvents txt_object As System.Windows.Forms.TextBox
    Public WithEvents txt_date As System.Windows.Forms.TextBox
    Public WithEvents lst_term As System.Windows.Forms.ComboBox
    Public WithEvents lst_vat As System.Windows.Forms.ComboBox
    Public WithEvents txt_deposit As System.Windows.Forms.TextBox
    Friend WithEvents lbl_project As System.Windows.Forms.Label
    Friend WithEvents lbl_deposit As System.Windows.Forms.Label
    Friend WithEvents lbl_note As System.Windows.Forms.Label
    Friend WithEvents lbl_refcust As System.Windows.Forms.Label
    Friend WithEvents lbl_vat As System.Windows.Forms.Label
    Friend WithEvents lbl_object As System.Windows.Forms.Label
    Friend WithEvents lbl_date As System.Windows.Forms.Label
    Friend WithEvents lbl_term As System.Windows.Forms.Label
    Friend WithEvents h_pnl As System.Windows.Forms.Panel
    Friend WithEvents h_txt_nb As System.Windows.Forms.TextBox
    Friend WithEvents h_lbl_id_cust As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_faddr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_addr As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_ord As System.Windows.Forms.Label
    Friend WithEvents h_dgv_ord As System.Windows.Forms.DataGridView
    Friend WithEvents h_lbl_total As System.Windows.Forms.Label
    Friend WithEvents h_dgv_col_id_ord As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_dgv_col_ord_project As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_dgv_col_ord_refcust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_dgv_col_ord_object As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_dgv_col_ord_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_dgv_col_id_cust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_dgv_col_id_addr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_dgv_col_id_faddr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_dgv_col_id_inv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_lbl_total_ttc As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_acc As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_prs As System.Windows.Forms.Label
    Friend WithEvents h_lbl_id_terms As System.Windows.Forms.Label
    Public WithEvents txt_term As System.Windows.Forms.TextBox
    Friend WithEvents lbl_free_txt As System.Windows.Forms.Label
End Class
