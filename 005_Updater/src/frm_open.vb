''' <summary>
''' Start screen of the updater. On load it reads the language code and the install folder from the
''' command line, then fills the module strings and the labels. OK ends every running Bralenix
''' process and hands over to the update form inside the MDI parent.
''' </summary>
Public Class frm_open

    Private Sub frm_open_Load(sender As Object, e As EventArgs) Handles Me.Load
        gstr_lng = "EN"
        ' Argument 0 is the language and argument 1 the install folder. With no arguments the
        ' language stays EN and gstr_path keeps its empty default.
        If My.Application.CommandLineArgs.Count > 0 Then gstr_lng = My.Application.CommandLineArgs.Item(0)
        If My.Application.CommandLineArgs.Count > 1 Then gstr_path = My.Application.CommandLineArgs.Item(1)
        ' sub_lng_init must run before sub_txt_open, because sub_txt_open only copies the strings
        ' it sets.
        sub_lng_init(gstr_lng)
        sub_txt_open()
    End Sub

    Private Sub frm_open_Shown(sender As Object, e As EventArgs) Handles Me.Shown

    End Sub

    Private Sub bt_ok_Click(sender As Object, e As EventArgs) Handles bt_ok.Click
        Dim a_prcss As System.Diagnostics.Process
        For Each a_prcss In Process.GetProcessesByName("Bralenix")
            a_prcss.Kill()
        Next
        ' Mono host fault: there the program runs as a mono process whose command line names Bralenix.exe
        For Each a_prcss In Process.GetProcesses()
            If a_prcss.ProcessName.StartsWith("mono") AndAlso IO.File.ReadAllText("/proc/" & a_prcss.Id & "/cmdline") _
                .Split(ChrW(0)).Any(Function(a_arg) IO.Path.GetFileName(a_arg) = "Bralenix.exe") Then
                a_prcss.Kill()
            End If
        Next


        Dim a_c_frm As New Form
        a_c_frm = frm_updt
        a_c_frm.MdiParent = frm_mdi
        a_c_frm.Dock = DockStyle.Fill
        a_c_frm.Show()
        Me.Close()
    End Sub

    Private Sub bt_cancel_Click(sender As Object, e As EventArgs) Handles bt_cancel.Click
        Application.Exit()
    End Sub

End Class
