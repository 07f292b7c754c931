<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_updt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_updt))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbl_updt = New System.Windows.Forms.Label()
        Me.lbl_txt_3 = New System.Windows.Forms.Label()
        Me.pbar = New System.Windows.Forms.ProgressBar()
        Me.bt_ok = New System.Windows.Forms.Button()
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
        'lbl_txt_3
        '
        Me.lbl_txt_3.AutoSize = True
        Me.lbl_txt_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_txt_3.Location = New System.Drawing.Point(50, 132)
        Me.lbl_txt_3.Name = "lbl_txt_3"
        Me.lbl_txt_3.Size = New System.Drawing.Size(52, 15)
        Me.lbl_txt_3.TabIndex = 4
        Me.lbl_txt_3.Text = "lbl_txt_3"
        '
        'pbar
        '
        Me.pbar.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.pbar.Location = New System.Drawing.Point(50, 187)
        Me.pbar.Name = "pbar"
        Me.pbar.Size = New System.Drawing.Size(385, 16)
        Me.pbar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.pbar.TabIndex = 5
        '
        'bt_ok
        '
        Me.bt_ok.Location = New System.Drawing.Point(201, 235)
        Me.bt_ok.Name = "bt_ok"
        Me.bt_ok.Size = New System.Drawing.Size(75, 23)
        Me.bt_ok.TabIndex = 6
        Me.bt_ok.Text = "OK"
        Me.bt_ok.UseVisualStyleBackColor = True
        '
        'frm_updt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(480, 300)
        Me.ControlBox = False
        Me.Controls.Add(Me.bt_ok)
        Me.Controls.Add(Me.pbar)
        Me.Controls.Add(Me.lbl_txt_3)
        Me.Controls.Add(Me.lbl_updt)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_updt"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Updater"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_updt As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_3 As System.Windows.Forms.Label
    Friend WithEvents pbar As System.Windows.Forms.ProgressBar
    Friend WithEvents bt_ok As System.Windows.Forms.Button
End Class
