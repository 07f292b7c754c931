<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_rpt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_rpt))
        Me.rpv = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.SuspendLayout()
        '
        'rpv
        '
        Me.rpv.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.rpv.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.rpv.Cursor = System.Windows.Forms.Cursors.Default
        Me.rpv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rpv.LocalReport.EnableExternalImages = True
        Me.rpv.Location = New System.Drawing.Point(0, 0)
        Me.rpv.Margin = New System.Windows.Forms.Padding(0)
        Me.rpv.Name = "rpv"
        Me.rpv.ShowBackButton = False
        Me.rpv.ShowDocumentMapButton = False
        Me.rpv.ShowFindControls = False
        Me.rpv.ShowStopButton = False
        Me.rpv.Size = New System.Drawing.Size(338, 289)
        Me.rpv.TabIndex = 0
        '
        'frm_rpt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(338, 289)
        Me.Controls.Add(Me.rpv)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_rpt"
        Me.Text = "frm_rpt"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents rpv As Microsoft.Reporting.WinForms.ReportViewer
End Class
