<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> 
Partial Class frm_tbl_vat_except
    Inherits Bralenix.frm_01_cfg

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_tbl_vat_except))
        Me.pnl_b.SuspendLayout()
        Me.pnl_a.SuspendLayout()
        Me.lbl_main.SuspendLayout()
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl_b
        '
        Me.pnl_b.Location = New System.Drawing.Point(0, 515)
        Me.pnl_b.Size = New System.Drawing.Size(500, 0)
        '
        'lbl_type
        '
        Me.lbl_type.Location = New System.Drawing.Point(20, 5)
        Me.lbl_type.Size = New System.Drawing.Size(0, 13)
        Me.lbl_type.Text = ""
        '
        'pnl_a
        '
        Me.pnl_a.Location = New System.Drawing.Point(0, 0)
        Me.pnl_a.Size = New System.Drawing.Size(500, 0)
        '
        'lbl_subtitle
        '
        Me.lbl_subtitle.Location = New System.Drawing.Point(250, 48)
        Me.lbl_subtitle.Size = New System.Drawing.Size(230, 20)
        Me.lbl_subtitle.Text = ""
        '
        'lbl_title
        '
        Me.lbl_title.Location = New System.Drawing.Point(250, 20)
        Me.lbl_title.Size = New System.Drawing.Size(230, 25)
        '
        'pnl_c
        '
        Me.pnl_c.Location = New System.Drawing.Point(345, 130)
        Me.pnl_c.MinimumSize = New System.Drawing.Size(0, 375)
        Me.pnl_c.Size = New System.Drawing.Size(155, 375)
        '
        'lbl_counter
        '
        Me.lbl_counter.Location = New System.Drawing.Point(0, 0)
        Me.lbl_counter.Size = New System.Drawing.Size(325, 0)
        '
        'lbl_main
        '
        Me.lbl_main.Controls.Add(Me.lbl_counter)
        Me.lbl_main.Location = New System.Drawing.Point(20, 120)
        Me.lbl_main.Size = New System.Drawing.Size(325, 0)
        Me.lbl_main.Text = ""
        '
        'lbl_info
        '
        Me.lbl_info.Location = New System.Drawing.Point(20, 5)
        Me.lbl_info.Size = New System.Drawing.Size(325, 17)
        '
        'pct_help
        '
        Me.pct_help.Image = My.Resources.Resources.help
        Me.pct_help.Location = New System.Drawing.Point(462, 5)
        '
        'frm_tbl_vat_except
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(494, 571)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(700, 1200)
        Me.MinimumSize = New System.Drawing.Size(500, 600)
        Me.Name = "frm_tbl_vat_except"
        Me.Opacity = 0
        Me.Text = ""
        Me.pnl_b.ResumeLayout(False)
        Me.pnl_b.PerformLayout()
        Me.pnl_a.ResumeLayout(False)
        Me.lbl_main.ResumeLayout(False)
        CType(Me.pct_help, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
