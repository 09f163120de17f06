' Stand-in for the servers that elnevio names by host, reached through http_proxy, on 127.0.0.1
' only: as http://updates.example/ it answers with the version in updatestring.txt of the served
' folder; as http://checkip.dyndns.org/ with the caller's address; any other address gets the file
' of that path in the served folder.
' Usage: Server.exe <port> <folder>
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Module Server

    Public Sub Main(ByVal args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Answer(client, args(1)))
        Loop
    End Sub

    Private Sub Answer(ByVal client As TcpClient, ByVal folder As String)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Dim reader As New StreamReader(stream, Encoding.ASCII)
            Dim request As String = reader.ReadLine()
            If request Is Nothing Then Return
            Dim target As String = request.Split(" "c)(1)
            Dim host As String = ""
            Dim line As String = reader.ReadLine()
            Do While line <> ""
                If line.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then host = line.Substring(5).Trim()
                line = reader.ReadLine()
            Loop
            ' Through a proxy the request line holds the whole address, else only the path.
            Dim address As New Uri(If(target.StartsWith("/"), "http://" & host & target, target))
            Dim status As String = "200 OK"
            Dim kind As String = "text/html"
            Dim body As Byte()
            Dim file As String = Path.Combine(folder, Uri.UnescapeDataString(address.AbsolutePath.TrimStart("/"c)))
            If address.Host = "updates.example" Then file = Path.Combine(folder, "updatestring.txt")
            If address.Host = "checkip.dyndns.org" Then
                Dim caller As IPAddress = CType(client.Client.RemoteEndPoint, IPEndPoint).Address
                body = Encoding.ASCII.GetBytes("<html><head><title>Current IP Check</title></head><body>Current IP Address: " & caller.ToString() & "</body></html>")
            ElseIf IO.File.Exists(file) Then
                body = IO.File.ReadAllBytes(file)
                Select Case Path.GetExtension(file).ToLowerInvariant()
                    Case ".html", ".htm"
                    Case ".txt"
                        kind = "text/plain"
                    Case Else
                        kind = "application/octet-stream"
                End Select
            Else
                status = "404 Not Found"
                body = Encoding.ASCII.GetBytes("Not found: " & address.ToString())
            End If
            Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.0 " & status & vbCrLf & "Content-Type: " & kind & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            stream.Write(head, 0, head.Length)
            stream.Write(body, 0, body.Length)
        End Using
    End Sub
End Module
