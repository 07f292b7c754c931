' Drives the Updater's opening and update forms inside the test process, with its command line set
' to a language and to a fresh application folder holding only a version file. Cancel and OK are
' checked on the opening form. The update form is checked against a zip served from a local folder
' through a file URI, and against a link where no zip exists. Each test instance gets its own
' folder from the constructor, and Dispose removes it.
Imports System.Collections.ObjectModel
Imports System.IO
Imports System.IO.Compression
Imports System.Reflection
Imports Xunit

' The Updater as Bralenix starts it: Updater.exe "<lng>" "<app folder>".
Public Class UpdaterTests
    Implements IDisposable

    ''' <summary>
    ''' A Guid-named temp folder, so no two tests share files.
    ''' </summary>
    Private ReadOnly str_app As String = Path.Combine(Path.GetTempPath(), "upd_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(str_app)
        File.WriteAllText(Path.Combine(str_app, "vrs.txt"), "01/01/2020")
        ' InternalCommandLine is not public, so reflection sets it. The Updater then reads the
        ' language and folder as if it had been started with them.
        GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.Instance Or BindingFlags.NonPublic) _
            .SetValue(Updater.My.MyProject.Application, New ReadOnlyCollection(Of String)({"EN", str_app}))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The delete is recursive because tests add a web folder, a zip or a program copy.
        Directory.Delete(str_app, True)
    End Sub

    <Fact>
    Public Sub Cancel_closes_the_updater_and_leaves_the_folder_as_it_was()
        Dim frm As Form = Updater.My.MyProject.Forms.frm_open
        frm.Show()
        ' The English caption shows that the language argument was taken.
        Assert.Equal("Cancel", frm.Controls("bt_cancel").Text)
        CType(frm.Controls("bt_cancel"), Button).PerformClick()
        Application.DoEvents()
        Assert.False(frm.Visible)
        ' Only the version file remains, and its text is unchanged.
        Assert.Equal({"vrs.txt"}, Directory.GetFiles(str_app).Select(AddressOf Path.GetFileName))
        Assert.Equal("01/01/2020", File.ReadAllText(Path.Combine(str_app, "vrs.txt")))
    End Sub

    <Fact>
    Public Sub Ok_ends_the_program_running_as_a_mono_process_of_Bralenix_exe()
        ' the program as it runs here: "mono <folder>/Bralenix.exe" (a copy of the Updater, waiting on its screen)
        ' (OK ends every such process of this host, as the Updater does)
        File.Copy(Path.Combine(AppContext.BaseDirectory, "Updater.exe"), Path.Combine(str_app, "Bralenix.exe"))
        ' Runs the copied Updater under mono with the same two arguments, each path quoted.
        ' MONO_PATH lets it load its libraries from the test output folder.
        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(str_app, "Bralenix.exe") & """ EN """ & str_app & """") With {.UseShellExecute = False}
        psi.EnvironmentVariables("MONO_PATH") = AppContext.BaseDirectory
        Using prcss As Process = Process.Start(psi)
            ' Two seconds let the process start, and it must still be running when OK is pressed.
            Threading.Thread.Sleep(2000)
            Assert.False(prcss.HasExited)
            Dim frm As Form = Updater.My.MyProject.Forms.frm_open
            frm.Show()
            CType(frm.Controls("bt_ok"), Button).PerformClick()
            ' Disposes the update form's default instance so it does not stay open into later
            ' tests.
            Updater.My.MyProject.Forms.frm_updt.Dispose()
            Dim b_ended As Boolean = prcss.WaitForExit(5000)
            ' The process is killed if it outlives the five-second wait, so none is left behind
            ' when the assert fails.
            If Not b_ended Then prcss.Kill()
            Assert.True(b_ended)
        End Using
    End Sub

    <Fact>
    Public Sub Update_downloads_the_zip_and_unpacks_it_over_the_existing_files()
        ' the update served from a folder (WebClient reads file:// as it reads http://updates.example)
        Dim str_src As String = Directory.CreateDirectory(Path.Combine(str_app, "web")).FullName
        ' The zip holds only a new version file, so the update's effect shows in that one file.
        Using zip As ZipArchive = ZipFile.Open(Path.Combine(str_src, "update.zip"), ZipArchiveMode.Create)
            Using w As New StreamWriter(zip.CreateEntry("vrs.txt").Open())
                w.Write("01/01/2021")
            End Using
        End Using
        Updater.m_variables.gstr_path = str_app
        ' A file URI of the web folder, ending in a slash.
        Updater.m_variables.gstr_link = New Uri(str_src & "/").AbsoluteUri
        Updater.m_variables.sub_lng_init("EN")

        AnswerDialogs()
        Dim frm As Form = Updater.My.MyProject.Forms.frm_updt
        frm.Show()
        Dim t_end As Date = Now.AddSeconds(20)
        ' Messages are pumped until the OK button appears or 20 seconds pass, so the download's
        ' events can run on this thread.
        Do Until frm.Controls("bt_ok").Visible Or Now > t_end
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.Equal("Your application has been updated with success!", frm.Controls("lbl_txt_3").Text)
        Assert.Equal("01/01/2021", File.ReadAllText(Path.Combine(str_app, "vrs.txt")))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub A_download_that_fails_shows_its_error_and_then_OK_to_close_the_updater()
        ' the update missing where the link points (as a server answering 404)
        Updater.m_variables.gstr_path = str_app
        ' This test never creates the web folder, so the download finds nothing and fails.
        Updater.m_variables.gstr_link = New Uri(Path.Combine(str_app, "web") & "/").AbsoluteUri
        Updater.m_variables.sub_lng_init("EN")

        AnswerDialogs()
        Dim frm As Form = Updater.My.MyProject.Forms.frm_updt
        frm.Show()
        Dim t_end As Date = Now.AddSeconds(20)
        Do Until frm.Controls("bt_ok").Visible Or Now > t_end
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(frm.Controls("bt_ok").Visible)
        ' Exactly one message box, the download error, was answered.
        Assert.Equal(1, Shown.Count)
        Assert.Equal("01/01/2020", File.ReadAllText(Path.Combine(str_app, "vrs.txt")))
        frm.Dispose()
    End Sub

End Class
