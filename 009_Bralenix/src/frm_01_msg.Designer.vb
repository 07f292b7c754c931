<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_01_msg
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_01_msg))
        Me.pnl_a = New System.Windows.Forms.Panel
        Me.img_appli = New System.Windows.Forms.PictureBox
        Me.lbl_subtitle = New System.Windows.Forms.Label
        Me.lbl_title = New System.Windows.Forms.Label
        Me.bt_close = New System.Windows.Forms.Button
        Me.lbl_main = New System.Windows.Forms.Label
        Me.lbl_1 = New System.Windows.Forms.Label
        Me.pnl_a.SuspendLayout()
        CType(Me.img_appli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl_a
        '
        Me.pnl_a.Controls.Add(Me.img_appli)
        Me.pnl_a.Controls.Add(Me.lbl_subtitle)
        Me.pnl_a.Controls.Add(Me.lbl_title)
        Me.pnl_a.Location = New System.Drawing.Point(32, 23)
        Me.pnl_a.Name = "pnl_a"
        Me.pnl_a.Size = New System.Drawing.Size(178, 54)
        Me.pnl_a.TabIndex = 2
        '
        'img_appli
        '
        Me.img_appli.ErrorImage = Global.Bralenix.My.Resources.Resources.Application_img
        Me.img_appli.Image = Global.Bralenix.My.Resources.Resources.bralenix_img
        Me.img_appli.Location = New System.Drawing.Point(12, 8)
        Me.img_appli.Name = "img_appli"
        Me.img_appli.Size = New System.Drawing.Size(57, 32)
        Me.img_appli.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img_appli.TabIndex = 2
        Me.img_appli.TabStop = False
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.AutoSize = True
        Me.lbl_subtitle.Location = New System.Drawing.Point(112, 27)
        Me.lbl_subtitle.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_subtitle.Name = "lbl_subtitle"
        Me.lbl_subtitle.Size = New System.Drawing.Size(56, 13)
        Me.lbl_subtitle.TabIndex = 1
        Me.lbl_subtitle.Text = "lbl_subtitle"
        '
        'lbl_title
        '
        Me.lbl_title.AutoSize = True
        Me.lbl_title.Location = New System.Drawing.Point(122, 5)
        Me.lbl_title.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_title.Name = "lbl_title"
        Me.lbl_title.Size = New System.Drawing.Size(39, 13)
        Me.lbl_title.TabIndex = 0
        Me.lbl_title.Text = "lbl_title"
        '
        'bt_close
        '
        Me.bt_close.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_close.Location = New System.Drawing.Point(358, 26)
        Me.bt_close.Margin = New System.Windows.Forms.Padding(0)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(47, 15)
        Me.bt_close.TabIndex = 4
        Me.bt_close.Text = "bt_close"
        Me.bt_close.UseVisualStyleBackColor = True
        '
        'lbl_main
        '
        Me.lbl_main.Location = New System.Drawing.Point(237, 23)
        Me.lbl_main.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_main.Name = "lbl_main"
        Me.lbl_main.Size = New System.Drawing.Size(77, 18)
        Me.lbl_main.TabIndex = 42
        Me.lbl_main.Text = "lbl_main"
        Me.lbl_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_1
        '
        Me.lbl_1.AutoSize = True
        Me.lbl_1.Location = New System.Drawing.Point(237, 50)
        Me.lbl_1.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_1.Name = "lbl_1"
        Me.lbl_1.Size = New System.Drawing.Size(29, 13)
        Me.lbl_1.TabIndex = 43
        Me.lbl_1.Text = "lbl_1"
        '
        'frm_01_msg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(672, 289)
        Me.Controls.Add(Me.lbl_1)
        Me.Controls.Add(Me.lbl_main)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.pnl_a)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_01_msg"
        Me.Text = "frm_01_msg"
        Me.pnl_a.ResumeLayout(False)
        Me.pnl_a.PerformLayout()
        CType(Me.img_appli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents pnl_a As System.Windows.Forms.Panel
    Friend WithEvents img_appli As System.Windows.Forms.PictureBox
    Public WithEvents lbl_subtitle As System.Windows.Forms.Label
    Public WithEvents lbl_title As System.Windows.Forms.Label
    Public WithEvents bt_close As System.Windows.Forms.Button
    Public WithEvents lbl_main As System.Windows.Forms.Label
    Public WithEvents lbl_1 As System.Windows.Forms.Label
End Class
