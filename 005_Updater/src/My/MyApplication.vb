Namespace My

    ' The start: frm_mdi holds the update screens and opens frm_open over itself.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Updater.frm_mdi
        End Sub
    End Class

End Namespace
