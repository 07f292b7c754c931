<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_pwd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_pwd))
        Me.lbl_application = New System.Windows.Forms.Label()
        Me.pct_icon = New System.Windows.Forms.PictureBox()
        Me.lbl_pwd = New System.Windows.Forms.Label()
        Me.lbl_rest = New System.Windows.Forms.Label()
        Me.txt_pwd = New System.Windows.Forms.TextBox()
        Me.bt_ok = New System.Windows.Forms.Button()
        Me.h_lbl_pwd = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.pct_icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_application
        '
        Me.lbl_application.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_application.BackColor = System.Drawing.Color.Transparent
        Me.lbl_application.Font = New System.Drawing.Font("Microsoft Sans Serif", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_application.ForeColor = System.Drawing.Color.White
        Me.lbl_application.Location = New System.Drawing.Point(174, 49)
        Me.lbl_application.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_application.Name = "lbl_application"
        Me.lbl_application.Size = New System.Drawing.Size(247, 61)
        Me.lbl_application.TabIndex = 1
        Me.lbl_application.Text = "Application Title"
        Me.lbl_application.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'pct_icon
        '
        Me.pct_icon.ErrorImage = My.Resources.Resources.Application_img
        Me.pct_icon.Image = My.Resources.Resources.bralenix_img
        Me.pct_icon.InitialImage = My.Resources.Resources.Application_img
        Me.pct_icon.Location = New System.Drawing.Point(97, 59)
        Me.pct_icon.Name = "pct_icon"
        Me.pct_icon.Size = New System.Drawing.Size(75, 75)
        Me.pct_icon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_icon.TabIndex = 5
        Me.pct_icon.TabStop = False
        '
        'lbl_pwd
        '
        Me.lbl_pwd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_pwd.BackColor = System.Drawing.Color.Transparent
        Me.lbl_pwd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_pwd.ForeColor = System.Drawing.Color.White
        Me.lbl_pwd.Location = New System.Drawing.Point(184, 110)
        Me.lbl_pwd.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_pwd.Name = "lbl_pwd"
        Me.lbl_pwd.Size = New System.Drawing.Size(241, 20)
        Me.lbl_pwd.TabIndex = 9
        Me.lbl_pwd.Text = "lbl_pwd"
        Me.lbl_pwd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_rest
        '
        Me.lbl_rest.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_rest.BackColor = System.Drawing.Color.Transparent
        Me.lbl_rest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_rest.ForeColor = System.Drawing.Color.White
        Me.lbl_rest.Location = New System.Drawing.Point(107, 236)
        Me.lbl_rest.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_rest.Name = "lbl_rest"
        Me.lbl_rest.Size = New System.Drawing.Size(330, 21)
        Me.lbl_rest.TabIndex = 7
        Me.lbl_rest.Text = "lbl_rest"
        Me.lbl_rest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_pwd
        '
        Me.txt_pwd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pwd.Location = New System.Drawing.Point(107, 157)
        Me.txt_pwd.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_pwd.MaxLength = 8
        Me.txt_pwd.Name = "txt_pwd"
        Me.txt_pwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_pwd.Size = New System.Drawing.Size(100, 23)
        Me.txt_pwd.TabIndex = 1
        Me.txt_pwd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'bt_ok
        '
        Me.bt_ok.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt_ok.Location = New System.Drawing.Point(136, 195)
        Me.bt_ok.Name = "bt_ok"
        Me.bt_ok.Size = New System.Drawing.Size(49, 23)
        Me.bt_ok.TabIndex = 10
        Me.bt_ok.Text = "OK"
        Me.bt_ok.UseVisualStyleBackColor = True
        '
        'h_lbl_pwd
        '
        Me.h_lbl_pwd.AutoSize = True
        Me.h_lbl_pwd.Location = New System.Drawing.Point(303, 151)
        Me.h_lbl_pwd.Name = "h_lbl_pwd"
        Me.h_lbl_pwd.Size = New System.Drawing.Size(55, 13)
        Me.h_lbl_pwd.TabIndex = 11
        Me.h_lbl_pwd.Text = "h_lbl_pwd"
        Me.h_lbl_pwd.Visible = False
        '
        'Timer1
        '
        '
        'frm_pwd
        '
        Me.AcceptButton = Me.bt_ok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(440, 270)
        Me.ControlBox = False
        Me.Controls.Add(Me.h_lbl_pwd)
        Me.Controls.Add(Me.bt_ok)
        Me.Controls.Add(Me.txt_pwd)
        Me.Controls.Add(Me.lbl_pwd)
        Me.Controls.Add(Me.lbl_rest)
        Me.Controls.Add(Me.pct_icon)
        Me.Controls.Add(Me.lbl_application)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_pwd"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.pct_icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_application As System.Windows.Forms.Label
    Friend WithEvents pct_icon As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_pwd As System.Windows.Forms.Label
    Friend WithEvents lbl_rest As System.Windows.Forms.Label
    Public WithEvents txt_pwd As System.Windows.Forms.TextBox
    Friend WithEvents h_lbl_pwd As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents bt_ok As System.Windows.Forms.Button

End Class
