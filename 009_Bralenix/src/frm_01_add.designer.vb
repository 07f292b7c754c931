<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_01_add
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_01_add))
        Me.pnl_a = New System.Windows.Forms.Panel()
        Me.lbl_title = New System.Windows.Forms.Label()
        Me.pnl_b = New System.Windows.Forms.Panel()
        Me.lbl_type = New System.Windows.Forms.Label()
        Me.pnl_c = New System.Windows.Forms.Panel()
        Me.lbl_main = New System.Windows.Forms.Label()
        Me.bt_validate = New System.Windows.Forms.Button()
        Me.bt_cancel = New System.Windows.Forms.Button()
        Me.txt_1 = New System.Windows.Forms.TextBox()
        Me.pnl_a.SuspendLayout()
        Me.pnl_b.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_a
        '
        Me.pnl_a.Controls.Add(Me.lbl_title)
        Me.pnl_a.Location = New System.Drawing.Point(70, 23)
        Me.pnl_a.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_a.Name = "pnl_a"
        Me.pnl_a.Size = New System.Drawing.Size(194, 50)
        Me.pnl_a.TabIndex = 0
        '
        'lbl_title
        '
        Me.lbl_title.Location = New System.Drawing.Point(146, 5)
        Me.lbl_title.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_title.Name = "lbl_title"
        Me.lbl_title.Size = New System.Drawing.Size(39, 13)
        Me.lbl_title.TabIndex = 1
        Me.lbl_title.Text = "lbl_title"
        Me.lbl_title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnl_b
        '
        Me.pnl_b.Controls.Add(Me.lbl_type)
        Me.pnl_b.Location = New System.Drawing.Point(70, 85)
        Me.pnl_b.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_b.Name = "pnl_b"
        Me.pnl_b.Size = New System.Drawing.Size(194, 50)
        Me.pnl_b.TabIndex = 1
        '
        'lbl_type
        '
        Me.lbl_type.AutoSize = True
        Me.lbl_type.Location = New System.Drawing.Point(142, 18)
        Me.lbl_type.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_type.Name = "lbl_type"
        Me.lbl_type.Size = New System.Drawing.Size(43, 13)
        Me.lbl_type.TabIndex = 1
        Me.lbl_type.Text = "lbl_type"
        Me.lbl_type.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_c
        '
        Me.pnl_c.Location = New System.Drawing.Point(70, 152)
        Me.pnl_c.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_c.Name = "pnl_c"
        Me.pnl_c.Size = New System.Drawing.Size(202, 94)
        Me.pnl_c.TabIndex = 2
        '
        'lbl_main
        '
        Me.lbl_main.Location = New System.Drawing.Point(280, 23)
        Me.lbl_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_main.Name = "lbl_main"
        Me.lbl_main.Size = New System.Drawing.Size(77, 18)
        Me.lbl_main.TabIndex = 42
        Me.lbl_main.Text = "lbl_main"
        Me.lbl_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bt_validate
        '
        Me.bt_validate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_validate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_validate.Location = New System.Drawing.Point(283, 90)
        Me.bt_validate.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_validate.Name = "bt_validate"
        Me.bt_validate.Size = New System.Drawing.Size(47, 15)
        Me.bt_validate.TabIndex = 44
        Me.bt_validate.Text = "bt_validate"
        Me.bt_validate.UseVisualStyleBackColor = True
        '
        'bt_cancel
        '
        Me.bt_cancel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_cancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_cancel.Location = New System.Drawing.Point(283, 58)
        Me.bt_cancel.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_cancel.Name = "bt_cancel"
        Me.bt_cancel.Size = New System.Drawing.Size(47, 15)
        Me.bt_cancel.TabIndex = 43
        Me.bt_cancel.Text = "bt_cancel"
        Me.bt_cancel.UseVisualStyleBackColor = True
        '
        'txt_1
        '
        Me.txt_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_1.Location = New System.Drawing.Point(288, 124)
        Me.txt_1.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_1.Name = "txt_1"
        Me.txt_1.Size = New System.Drawing.Size(100, 13)
        Me.txt_1.TabIndex = 45
        Me.txt_1.TabStop = False
        Me.txt_1.Text = "TXT_1"
        '
        'frm_01_add
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(546, 338)
        Me.ControlBox = False
        Me.Controls.Add(Me.txt_1)
        Me.Controls.Add(Me.bt_validate)
        Me.Controls.Add(Me.bt_cancel)
        Me.Controls.Add(Me.lbl_main)
        Me.Controls.Add(Me.pnl_c)
        Me.Controls.Add(Me.pnl_b)
        Me.Controls.Add(Me.pnl_a)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_01_add"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.pnl_a.ResumeLayout(False)
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnl_a As System.Windows.Forms.Panel
    Friend WithEvents pnl_b As System.Windows.Forms.Panel
    Friend WithEvents pnl_c As System.Windows.Forms.Panel
    Public WithEvents lbl_title As System.Windows.Forms.Label
    Public WithEvents lbl_type As System.Windows.Forms.Label
    Public WithEvents lbl_main As System.Windows.Forms.Label
    Friend WithEvents bt_validate As System.Windows.Forms.Button
    Friend WithEvents bt_cancel As System.Windows.Forms.Button
    Public WithEvents txt_1 As System.Windows.Forms.TextBox
End Class
