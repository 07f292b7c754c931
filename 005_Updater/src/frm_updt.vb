' Downloads the update archive from gstr_link into gstr_path, unpacks it over the install folder
' with the Windows Shell, and restarts Bralenix when the form closes. Load hides the form and sets
' its label. Shown makes it visible and starts an asynchronous WebClient download, whose events
' drive the progress bar and then the unzip step. OK appears only after an error or after
' unzipping.
Imports Shell32
Imports System.IO
Imports System.Net


Public Class frm_updt

    ''' <summary>
    ''' Closing removes update.zip if it is present and starts Bralenix.exe from gstr_path, whether
    ''' or not the update succeeded.
    ''' </summary>
    Private Sub frm_updt_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If My.Computer.FileSystem.FileExists(gstr_path + "\update.zip") Then
            My.Computer.FileSystem.DeleteFile(gstr_path + "\update.zip")
        End If
        Process.Start(Path.Combine(gstr_path, "Bralenix.exe"))
    End Sub

    Private Sub frm_updt_Load(sender As Object, e As EventArgs) Handles Me.Load
        sub_txt_updt()
        Me.Opacity = 0
        bt_ok.Visible = False
        pbar.BackColor = Me.BackColor
        pbar.ForeColor = Color.LightSteelBlue
    End Sub

    Private Sub frm_updt_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.Opacity = 1
        Try
            ' downloads file
            downloadFile(gstr_link + "update.zip", gstr_path + "\update.zip")
        Catch ex As Exception
            MsgBox(Err.Description)
            Application.Exit()
            Process.Start(Path.Combine(gstr_path, "Bralenix.exe"))
        End Try

    End Sub

    Private Sub bt_ok_Click(sender As Object, e As EventArgs) Handles bt_ok.Click
        Me.Close()
        Application.Exit()
    End Sub

    Private Sub downloadFile(srcPath As String, destPath As String)
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        Dim wb As New WebClient()
        AddHandler wb.DownloadProgressChanged, AddressOf downloadFile_ProgressChanged
        AddHandler wb.DownloadFileCompleted, AddressOf downloadFile_Completed
        wb.DownloadFileAsync(New Uri(srcPath), destPath)
    End Sub

    Private Sub downloadFile_ProgressChanged(sender As Object, e As DownloadProgressChangedEventArgs)
        If e.TotalBytesToReceive() > 0 Then
            ' Maximum is reset on each event to the total size, so a 2,000,000-byte file gives
            ' Maximum 2000000 and Value follows the bytes received. Without a length from the
            ' server the bar stays untouched.
            pbar.Maximum = CInt(e.TotalBytesToReceive())
            pbar.Value = CInt(e.BytesReceived)
        End If

        Application.DoEvents()
    End Sub

    Private Sub downloadFile_Completed(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            bt_ok.Visible = True
        Else
            sub_unzipp()
        End If
    End Sub

    Private Sub sub_unzipp()
        ' unzip
        Try
            Dim sc As New Shell32.Shell
            Dim folderdst As Shell32.Folder
            Dim folderzip As Shell32.Folder

            folderdst = sc.NameSpace(gstr_path + "\")
            folderzip = sc.NameSpace(gstr_path + "\update.zip")
            ' Flag 16 answers Yes to All for any prompt, so files already in gstr_path are
            ' overwritten.
            folderdst.CopyHere(folderzip.Items, 16)

            lbl_txt_3.Text = gstr_updt_succes
            bt_ok.Visible = True
        Catch ex As Exception
            MsgBox(Err.Description)
            bt_ok.Visible = True
        End Try
    End Sub

End Class
