' Checks the licence code function f_chk_rgst against the key computed for this machine, then runs
' registration end to end. A VendorServer process listens on a free local port, and the default
' web proxy sends the program's requests there. Clicking OK on frm_rgst must show the customer
' error and leave the saved status and customer unchanged. The Finally block restores the proxy
' and kills the process whatever the outcome.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports Bralenix
Imports Xunit

' The licence check of the start against the machine key, and registration against the vendor-server
' stand-in, which refuses every request.
Public Class LicenceTests

    ''' <summary>
    ''' This key is computed once per test instance, and the first test checks that it is not empty
    ''' before using it.
    ''' </summary>
    Private ReadOnly str_key As String = CStr(m_varsys.Fnc.f_rgst("Bralenix"))

    <Fact>
    Public Sub Saved_settings_against_the_machine_key_give_the_codes_A_to_E_and_never_0()
        Dim r As New jrmrgst.rgst
        Assert.NotEqual("", str_key)
        ' Cases by argument: A has nothing given and "0"; B and C have a user with the right key
        ' and "1" or "0"; D has the key with no user; E has a user with a wrong licence. An empty
        ' user and licence with "1" or "" gives "" rather than a code.
        Assert.Equal("A", r.f_chk_rgst("", "", "0", str_key))
        Assert.Equal("B", r.f_chk_rgst("ACME", str_key, "1", str_key))
        Assert.Equal("C", r.f_chk_rgst("ACME", str_key, "0", str_key))
        Assert.Equal("D", r.f_chk_rgst("", str_key, "1", str_key))
        Assert.Equal("E", r.f_chk_rgst("ACME", "0000-XXLS", "0", str_key))
        Assert.Equal("", r.f_chk_rgst("", "", "1", str_key))
        Assert.Equal("", r.f_chk_rgst("", "", "", str_key))
    End Sub

    <Fact>
    Public Sub Activation_with_the_machine_key_is_refused_by_the_vendor_server()
        ' the stand-in server from its build folder, reached as vendor.example through the proxy
        Dim lst As New TcpListener(IPAddress.Loopback, 0)
        ' Binding to port 0 lets the system pick a free port, which is released at once so the
        ' server can bind it.
        lst.Start() : Dim int_port As Integer = CType(lst.LocalEndpoint, IPEndPoint).Port : lst.Stop()
        Dim str_srv As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, _
            "../../../../../stubs/VendorServer/bin/Debug/net48/VendorServer.exe"))
        ' The server runs under mono and takes the port as its only argument.
        Dim srv As Process = Process.Start(New ProcessStartInfo("mono", """" & str_srv & """ " & int_port) With {.UseShellExecute = False})
        Dim prx As IWebProxy = WebRequest.DefaultWebProxy
        Try
            Dim t_end As Date = Now.AddSeconds(10)
            ' This polls every 100 ms for up to 10 seconds until the server accepts a connection,
            ' so the click does not race its start-up.
            Do Until Now > t_end
                Try
                    Using New TcpClient("127.0.0.1", int_port) : End Using
                    Exit Do
                Catch ex As SocketException
                    Threading.Thread.Sleep(100)
                End Try
            Loop
            ' Every web request the program makes now goes through the server on that port.
            WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & int_port)
            m_varsys.gstr_appli = "Bralenix"
            m_varsys.LNG.sub_txt_init("EN")
            Bralenix.My.MySettings.Default.st_appli_status = "notactivated"

            AnswerDialogs()
            Dim frm As frm_rgst = Bralenix.My.MyProject.Forms.frm_rgst
            frm.Show()
            frm.txt_user.Text = "ACME"
            frm.txt_licence.Text = str_key
            frm.bt_ok.PerformClick()
            Assert.Equal({m_varsys.LNG.str_rgst_cust_error}, Shown)
            ' The refusal changes no saved setting: the status stays as it was set before the
            ' click, and no customer is stored.
            Assert.Equal("notactivated", Bralenix.My.MySettings.Default.st_appli_status)
            Assert.Equal("", Bralenix.My.MySettings.Default.st_rgst_cust)
            frm.Close()
        Finally
            ' The proxy is restored before the process is killed, so later tests do not send
            ' requests to a dead port.
            WebRequest.DefaultWebProxy = prx
            srv.Kill()
        End Try
    End Sub

End Class
