' Stand-in for the data server loto-data.example, which cannot be had here. It serves the files of
' one folder over HTTP on 127.0.0.1: a request for .../download/NAME gets the folder's NAME, anything
' else 404. LOTO6 reaches it as its proxy (http_proxy=http://127.0.0.1:PORT), so the request line
' carries the full URL and the program's URLs stay as they are.
' Usage: mono DataServer.exe [FOLDER] [PORT]   (default: the download folder beside it, 8080)
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Module DataServer

    Sub Main(ByVal args() As String)
        Dim folder As String = If(args.Length > 0, args(0), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "download"))
        Dim listener As TcpListener = Start(folder, If(args.Length > 1, CInt(args(1)), 8080))
        Console.WriteLine("serving " & folder & " on http://" & listener.LocalEndpoint.ToString & "/")
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Listens on 127.0.0.1 (port 0 takes a free one) and answers on a background thread.
    ''' </summary>
    Public Function Start(ByVal folder As String, ByVal port As Integer) As TcpListener
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim t As New Thread(Sub()
                                Do
                                    Using client As TcpClient = listener.AcceptTcpClient()
                                        Answer(client.GetStream(), folder)
                                    End Using
                                Loop
                            End Sub)
        t.IsBackground = True
        t.Start()
        Return listener
    End Function

    Private Sub Answer(ByVal stream As NetworkStream, ByVal folder As String)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim url As String = reader.ReadLine().Split(" "c)(1)
        Do While reader.ReadLine() <> ""
        Loop
        Dim name As String = url.Substring(url.LastIndexOf("/"c) + 1)
        Dim file As String = Path.Combine(folder, name)
        Dim status As String = "404 Not Found"
        Dim body() As Byte = Encoding.ASCII.GetBytes("not found")
        If url.Contains("/download/" & name) AndAlso name <> "" AndAlso IO.File.Exists(file) Then
            status = "200 OK"
            body = IO.File.ReadAllBytes(file)
        End If
        Dim head() As Byte = Encoding.ASCII.GetBytes("HTTP/1.0 " & status & vbCrLf & "Content-Type: application/octet-stream" & vbCrLf & _
                                                    "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub
End Module
