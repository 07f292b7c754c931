<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_msg_db
    Inherits Bralenix.frm_01_msg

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
        Me.lbl_2a = New System.Windows.Forms.Label
        Me.lbl_2b = New System.Windows.Forms.Label
        Me.lbl_3b = New System.Windows.Forms.Label
        Me.lbl_3a = New System.Windows.Forms.Label
        Me.lbl_5b = New System.Windows.Forms.Label
        Me.lbl_5a = New System.Windows.Forms.Label
        Me.lbl_4b = New System.Windows.Forms.Label
        Me.lbl_4a = New System.Windows.Forms.Label
        Me.lbl_7b = New System.Windows.Forms.Label
        Me.lbl_7a = New System.Windows.Forms.Label
        Me.lbl_6b = New System.Windows.Forms.Label
        Me.lbl_6a = New System.Windows.Forms.Label
        Me.pnl_a.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_a
        '
        Me.pnl_a.Location = New System.Drawing.Point(0, 0)
        Me.pnl_a.Size = New System.Drawing.Size(700, 0)
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.Location = New System.Drawing.Point(20, 40)
        '
        'lbl_title
        '
        Me.lbl_title.Location = New System.Drawing.Point(20, 17)
        '
        'bt_close
        '
        Me.bt_close.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.bt_close.FlatAppearance.BorderSize = 0
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_close.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.bt_close.Location = New System.Drawing.Point(575, 425)
        Me.bt_close.Size = New System.Drawing.Size(95, 25)
        '
        'lbl_main
        '
        Me.lbl_main.Location = New System.Drawing.Point(20, 30)
        Me.lbl_main.Size = New System.Drawing.Size(660, 5)
        Me.lbl_main.Text = ""
        '
        'lbl_1
        '
        Me.lbl_1.Location = New System.Drawing.Point(20, 45)
        Me.lbl_1.MaximumSize = New System.Drawing.Size(660, 50)
        '
        'lbl_2a
        '
        Me.lbl_2a.AutoSize = True
        Me.lbl_2a.Location = New System.Drawing.Point(501, 33)
        Me.lbl_2a.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_2a.Name = "lbl_2a"
        Me.lbl_2a.Size = New System.Drawing.Size(35, 13)
        Me.lbl_2a.TabIndex = 44
        Me.lbl_2a.Text = "lbl_2a"
        '
        'lbl_2b
        '
        Me.lbl_2b.AutoSize = True
        Me.lbl_2b.Location = New System.Drawing.Point(501, 55)
        Me.lbl_2b.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_2b.Name = "lbl_2b"
        Me.lbl_2b.Size = New System.Drawing.Size(35, 13)
        Me.lbl_2b.TabIndex = 45
        Me.lbl_2b.Text = "lbl_2b"
        '
        'lbl_3b
        '
        Me.lbl_3b.AutoSize = True
        Me.lbl_3b.Location = New System.Drawing.Point(501, 99)
        Me.lbl_3b.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_3b.Name = "lbl_3b"
        Me.lbl_3b.Size = New System.Drawing.Size(35, 13)
        Me.lbl_3b.TabIndex = 47
        Me.lbl_3b.Text = "lbl_3b"
        '
        'lbl_3a
        '
        Me.lbl_3a.AutoSize = True
        Me.lbl_3a.Location = New System.Drawing.Point(501, 77)
        Me.lbl_3a.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_3a.Name = "lbl_3a"
        Me.lbl_3a.Size = New System.Drawing.Size(35, 13)
        Me.lbl_3a.TabIndex = 46
        Me.lbl_3a.Text = "lbl_3a"
        '
        'lbl_5b
        '
        Me.lbl_5b.AutoSize = True
        Me.lbl_5b.Location = New System.Drawing.Point(572, 101)
        Me.lbl_5b.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_5b.Name = "lbl_5b"
        Me.lbl_5b.Size = New System.Drawing.Size(35, 13)
        Me.lbl_5b.TabIndex = 51
        Me.lbl_5b.Text = "lbl_5b"
        '
        'lbl_5a
        '
        Me.lbl_5a.AutoSize = True
        Me.lbl_5a.Location = New System.Drawing.Point(572, 79)
        Me.lbl_5a.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_5a.Name = "lbl_5a"
        Me.lbl_5a.Size = New System.Drawing.Size(35, 13)
        Me.lbl_5a.TabIndex = 50
        Me.lbl_5a.Text = "lbl_5a"
        '
        'lbl_4b
        '
        Me.lbl_4b.AutoSize = True
        Me.lbl_4b.Location = New System.Drawing.Point(572, 57)
        Me.lbl_4b.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_4b.Name = "lbl_4b"
        Me.lbl_4b.Size = New System.Drawing.Size(35, 13)
        Me.lbl_4b.TabIndex = 49
        Me.lbl_4b.Text = "lbl_4b"
        '
        'lbl_4a
        '
        Me.lbl_4a.AutoSize = True
        Me.lbl_4a.Location = New System.Drawing.Point(572, 35)
        Me.lbl_4a.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_4a.Name = "lbl_4a"
        Me.lbl_4a.Size = New System.Drawing.Size(35, 13)
        Me.lbl_4a.TabIndex = 48
        Me.lbl_4a.Text = "lbl_4a"
        '
        'lbl_7b
        '
        Me.lbl_7b.AutoSize = True
        Me.lbl_7b.Location = New System.Drawing.Point(631, 99)
        Me.lbl_7b.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_7b.Name = "lbl_7b"
        Me.lbl_7b.Size = New System.Drawing.Size(35, 13)
        Me.lbl_7b.TabIndex = 55
        Me.lbl_7b.Text = "lbl_7b"
        '
        'lbl_7a
        '
        Me.lbl_7a.AutoSize = True
        Me.lbl_7a.Location = New System.Drawing.Point(631, 77)
        Me.lbl_7a.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_7a.Name = "lbl_7a"
        Me.lbl_7a.Size = New System.Drawing.Size(35, 13)
        Me.lbl_7a.TabIndex = 54
        Me.lbl_7a.Text = "lbl_7a"
        '
        'lbl_6b
        '
        Me.lbl_6b.AutoSize = True
        Me.lbl_6b.Location = New System.Drawing.Point(631, 55)
        Me.lbl_6b.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_6b.Name = "lbl_6b"
        Me.lbl_6b.Size = New System.Drawing.Size(35, 13)
        Me.lbl_6b.TabIndex = 53
        Me.lbl_6b.Text = "lbl_6b"
        '
        'lbl_6a
        '
        Me.lbl_6a.AutoSize = True
        Me.lbl_6a.Location = New System.Drawing.Point(631, 33)
        Me.lbl_6a.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_6a.Name = "lbl_6a"
        Me.lbl_6a.Size = New System.Drawing.Size(35, 13)
        Me.lbl_6a.TabIndex = 52
        Me.lbl_6a.Text = "lbl_6a"
        '
        'frm_msg_db
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(694, 471)
        Me.Controls.Add(Me.lbl_7b)
        Me.Controls.Add(Me.lbl_7a)
        Me.Controls.Add(Me.lbl_6b)
        Me.Controls.Add(Me.lbl_6a)
        Me.Controls.Add(Me.lbl_5b)
        Me.Controls.Add(Me.lbl_5a)
        Me.Controls.Add(Me.lbl_4b)
        Me.Controls.Add(Me.lbl_4a)
        Me.Controls.Add(Me.lbl_3b)
        Me.Controls.Add(Me.lbl_3a)
        Me.Controls.Add(Me.lbl_2b)
        Me.Controls.Add(Me.lbl_2a)
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "frm_msg_db"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.lbl_2a, 0)
        Me.Controls.SetChildIndex(Me.pnl_a, 0)
        Me.Controls.SetChildIndex(Me.bt_close, 0)
        Me.Controls.SetChildIndex(Me.lbl_main, 0)
        Me.Controls.SetChildIndex(Me.lbl_1, 0)
        Me.Controls.SetChildIndex(Me.lbl_2b, 0)
        Me.Controls.SetChildIndex(Me.lbl_3a, 0)
        Me.Controls.SetChildIndex(Me.lbl_3b, 0)
        Me.Controls.SetChildIndex(Me.lbl_4a, 0)
        Me.Controls.SetChildIndex(Me.lbl_4b, 0)
        Me.Controls.SetChildIndex(Me.lbl_5a, 0)
        Me.Controls.SetChildIndex(Me.lbl_5b, 0)
        Me.Controls.SetChildIndex(Me.lbl_6a, 0)
        Me.Controls.SetChildIndex(Me.lbl_6b, 0)
        Me.Controls.SetChildIndex(Me.lbl_7a, 0)
        Me.Controls.SetChildIndex(Me.lbl_7b, 0)
        Me.pnl_a.ResumeLayout(False)
        Me.pnl_a.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_2a As System.Windows.Forms.Label
    Friend WithEvents lbl_2b As System.Windows.Forms.Label
    Friend WithEvents lbl_3b As System.Windows.Forms.Label
    Friend WithEvents lbl_3a As System.Windows.Forms.Label
    Friend WithEvents lbl_5b As System.Windows.Forms.Label
    Friend WithEvents lbl_5a As System.Windows.Forms.Label
    Friend WithEvents lbl_4b As System.Windows.Forms.Label
    Friend WithEvents lbl_4a As System.Windows.Forms.Label
    Friend WithEvents lbl_7b As System.Windows.Forms.Label
    Friend WithEvents lbl_7a As System.Windows.Forms.Label
    Friend WithEvents lbl_6b As System.Windows.Forms.Label
    Friend WithEvents lbl_6a As System.Windows.Forms.Label
End Class
