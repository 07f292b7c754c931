''' <summary>The window of the Updater: the MDI container frm_open puts frm_updt in.</summary>
Public Class frm_mdi
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.IsMdiContainer = True
        Me.ClientSize = New System.Drawing.Size(484, 304)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Updater"
    End Sub

    Private Sub frm_mdi_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        frm_open.Show(Me)
    End Sub

End Class
