<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_open
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_open))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbl_updt = New System.Windows.Forms.Label()
        Me.bt_ok = New System.Windows.Forms.Button()
        Me.bt_cancel = New System.Windows.Forms.Button()
        Me.lbl_txt_1 = New System.Windows.Forms.Label()
        Me.lbl_txt_2 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Updater.My.Resources.Resources.bralenix
        Me.PictureBox1.Location = New System.Drawing.Point(90, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(75, 69)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'lbl_updt
        '
        Me.lbl_updt.AutoSize = True
        Me.lbl_updt.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_updt.Location = New System.Drawing.Point(171, 50)
        Me.lbl_updt.Name = "lbl_updt"
        Me.lbl_updt.Size = New System.Drawing.Size(213, 32)
        Me.lbl_updt.TabIndex = 1
        Me.lbl_updt.Text = "Update Bralenix"
        '
        'bt_ok
        '
        Me.bt_ok.Location = New System.Drawing.Point(142, 263)
        Me.bt_ok.Name = "bt_ok"
        Me.bt_ok.Size = New System.Drawing.Size(75, 23)
        Me.bt_ok.TabIndex = 2
        Me.bt_ok.Text = "OK"
        Me.bt_ok.UseVisualStyleBackColor = True
        '
        'bt_cancel
        '
        Me.bt_cancel.Location = New System.Drawing.Point(265, 263)
        Me.bt_cancel.Name = "bt_cancel"
        Me.bt_cancel.Size = New System.Drawing.Size(75, 23)
        Me.bt_cancel.TabIndex = 3
        Me.bt_cancel.Text = "Cancel"
        Me.bt_cancel.UseVisualStyleBackColor = True
        '
        'lbl_txt_1
        '
        Me.lbl_txt_1.AutoSize = True
        Me.lbl_txt_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_txt_1.Location = New System.Drawing.Point(50, 116)
        Me.lbl_txt_1.Name = "lbl_txt_1"
        Me.lbl_txt_1.Size = New System.Drawing.Size(52, 15)
        Me.lbl_txt_1.TabIndex = 4
        Me.lbl_txt_1.Text = "lbl_txt_1"
        '
        'lbl_txt_2
        '
        Me.lbl_txt_2.AutoSize = True
        Me.lbl_txt_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_txt_2.Location = New System.Drawing.Point(50, 190)
        Me.lbl_txt_2.Name = "lbl_txt_2"
        Me.lbl_txt_2.Size = New System.Drawing.Size(52, 15)
        Me.lbl_txt_2.TabIndex = 5
        Me.lbl_txt_2.Text = "lbl_txt_2"
        '
        'frm_open
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(480, 300)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl_txt_2)
        Me.Controls.Add(Me.lbl_txt_1)
        Me.Controls.Add(Me.bt_cancel)
        Me.Controls.Add(Me.bt_ok)
        Me.Controls.Add(Me.lbl_updt)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_open"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_updt As System.Windows.Forms.Label
    Friend WithEvents bt_ok As System.Windows.Forms.Button
    Friend WithEvents bt_cancel As System.Windows.Forms.Button
    Friend WithEvents lbl_txt_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_2 As System.Windows.Forms.Label
End Class
