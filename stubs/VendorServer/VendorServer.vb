' Stand-in for the vendor's web server (vendor.example, updates.example): files from its own folder; as licence server it always refuses.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module VendorServer

    ' the folder served: the program's own
    Private str_root As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>VendorServer.exe &lt;port&gt;: listens on 127.0.0.1 until killed.</summary>
    Sub Main(ByVal args As String())
        Dim lst As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        lst.Start()
        Console.WriteLine("VendorServer on 127.0.0.1:" & args(0) & " serving " & str_root)
        Do
            Dim cli As TcpClient = lst.AcceptTcpClient()
            ThreadPool.QueueUserWorkItem(Sub() sub_answer(cli))
        Loop
    End Sub

    ''' <summary>
    ''' One request, in origin form (GET /pub/pub_txt.txt) or proxy form
    ''' (GET http://vendor.example/pub/pub_txt.txt); the host is not looked at.
    ''' </summary>
    Private Sub sub_answer(ByVal cli As TcpClient)
        Try
            Using cli
                Dim stm As NetworkStream = cli.GetStream()
                Dim str_line As String = f_read_line(stm)
                Dim str_parts() As String = str_line.Split(" "c)
                Dim str_method As String = str_parts(0)
                Dim str_path As String = str_parts(1)
                If str_path.StartsWith("http://") Then str_path = New Uri(str_path).AbsolutePath

                ' headers: the body length, and a wish for 100 Continue
                Dim int_len As Integer = 0
                Dim bln_continue As Boolean = False
                Dim str_h As String = f_read_line(stm)
                Do While str_h <> ""
                    If str_h.ToLower.StartsWith("content-length:") Then int_len = CInt(str_h.Substring(15).Trim())
                    If str_h.ToLower.StartsWith("expect:") And str_h.ToLower.Contains("100-continue") Then bln_continue = True
                    str_h = f_read_line(stm)
                Loop
                If bln_continue Then sub_write(stm, Encoding.ASCII.GetBytes("HTTP/1.1 100 Continue" & vbCrLf & vbCrLf))
                Dim body(int_len - 1) As Byte
                Dim int_got As Integer = 0
                Do While int_got < int_len
                    Dim n As Integer = stm.Read(body, int_got, int_len - int_got)
                    If n = 0 Then Exit Do
                    int_got += n
                Loop
                Console.WriteLine(str_method & " " & str_line.Split(" "c)(1) & " " & Encoding.UTF8.GetString(body, 0, int_got))

                If str_method = "POST" And str_path = "/php/php_requests.php" Then
                    ' user=, lcnc=, payed=, appli_use=, counter=: nothing is known here
                    sub_reply(stm, "200 OK", Encoding.ASCII.GetBytes("0"))
                ElseIf str_method = "GET" And str_path = "/" Then
                    sub_reply(stm, "200 OK", Encoding.ASCII.GetBytes("Bralenix vendor server stand-in"))
                Else
                    Dim str_file As String = Path.GetFullPath(Path.Combine(str_root, Uri.UnescapeDataString(str_path).TrimStart("/"c)))
                    If str_method = "GET" And File.Exists(str_file) Then
                        sub_reply(stm, "200 OK", File.ReadAllBytes(str_file))
                    Else
                        sub_reply(stm, "404 Not Found", Encoding.ASCII.GetBytes("not found"))
                    End If
                End If
            End Using
        Catch ex As Exception
            Console.WriteLine("VendorServer: " & ex.Message)
        End Try
    End Sub

    ' A zip (the update) goes with its length, which the Updater's progress bar needs; texts run
    ' to the close of the connection, so that Mono frees it even where the caller never closes the stream.
    Private Sub sub_reply(ByVal stm As NetworkStream, ByVal a_status As String, ByVal a_body As Byte())
        Dim bln_zip As Boolean = a_body.Length > 1 AndAlso a_body(0) = 80 AndAlso a_body(1) = 75
        Dim str_head As String = "HTTP/1.1 " & a_status & vbCrLf & _
            If(bln_zip, "Content-Type: application/zip" & vbCrLf & "Content-Length: " & a_body.Length, "Content-Type: text/plain") & vbCrLf & _
            "Connection: close" & vbCrLf & vbCrLf
        sub_write(stm, Encoding.ASCII.GetBytes(str_head))
        sub_write(stm, a_body)
    End Sub

    Private Sub sub_write(ByVal stm As NetworkStream, ByVal a_bytes As Byte())
        stm.Write(a_bytes, 0, a_bytes.Length)
        stm.Flush()
    End Sub

    ' one header line, without its CR LF
    Private Function f_read_line(ByVal stm As NetworkStream) As String
        Dim sb As New StringBuilder
        Do
            Dim b As Integer = stm.ReadByte()
            If b = -1 Or b = 10 Then Exit Do
            If b <> 13 Then sb.Append(ChrW(b))
        Loop
        Return sb.ToString
    End Function

End Module
