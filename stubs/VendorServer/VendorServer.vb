' Stand-in for the vendor's web server (www.vendor-site.example) that cUpdater talks to. It
' listens on 127.0.0.1 only; the program reaches it through http_proxy, so requests arrive with
' the vendor's absolute URLs.
'   mono VendorServer.exe <port> [patch.zip]
' checkupdate.aspx answers nothing (no patch), or the URL of the patch file it was started with,
' which it then serves. GetPurchasedKey.aspx and ExtendKey.aspx always refuse with a <Message>:
' no licence key is ever made. Each request is written to standard output.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module VendorServer

    Private Const Refusal As String = "<License><Message>No licence key can be issued: this is a stand-in of the vendor's server.</Message></License>"
    Private mPatch As String

    Sub Main(args As String())
        If args.Length > 1 AndAlso args(1).Length > 0 Then mPatch = Path.GetFullPath(args(1))
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & args(0))
        Do
            Dim client = listener.AcceptTcpClient()
            Threading.ThreadPool.QueueUserWorkItem(Sub(o) Serve(client))
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Dim reader As New StreamReader(stream, Encoding.ASCII)
            Dim request = reader.ReadLine()
            If request Is Nothing Then Return
            Dim length = 0
            Dim expect = False
            Dim line = reader.ReadLine()
            Do While Not String.IsNullOrEmpty(line)
                If line.StartsWith("Content-Length:", StringComparison.OrdinalIgnoreCase) Then length = Integer.Parse(line.Substring(15).Trim())
                If line.StartsWith("Expect: 100-continue", StringComparison.OrdinalIgnoreCase) Then expect = True
                line = reader.ReadLine()
            Loop
            If expect Then Send(stream, "HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
            Dim body(length - 1) As Char
            Dim read = 0
            Do While read < length
                Dim n = reader.Read(body, read, length - read)
                If n = 0 Then Exit Do
                read += n
            Loop
            Console.WriteLine(request & " " & New String(body, 0, read))
            Console.Out.Flush()

            Dim target = request.Split(" "c)(1).Split("?"c)(0)
            Dim page = target.Substring(target.LastIndexOf("/"c) + 1)
            Select Case page.ToLowerInvariant()
                Case "checkupdate.aspx"
                    Answer(stream, "200 OK", Encoding.UTF8.GetBytes(If(mPatch Is Nothing, "", "http://www.vendor-site.example/patch/" & Path.GetFileName(mPatch))))
                Case "getpurchasedkey.aspx", "extendkey.aspx"
                    Answer(stream, "200 OK", Encoding.UTF8.GetBytes(Refusal))
                Case Else
                    If mPatch IsNot Nothing AndAlso page = Path.GetFileName(mPatch) Then
                        Answer(stream, "200 OK", File.ReadAllBytes(mPatch))
                    Else
                        Answer(stream, "404 Not Found", Encoding.UTF8.GetBytes("Not found"))
                    End If
            End Select
        End Using
    End Sub

    Private Sub Answer(stream As Stream, status As String, body As Byte())
        Send(stream, "HTTP/1.1 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(body, 0, body.Length)
    End Sub

    Private Sub Send(stream As Stream, text As String)
        Dim bytes = Encoding.ASCII.GetBytes(text)
        stream.Write(bytes, 0, bytes.Length)
    End Sub

End Module
