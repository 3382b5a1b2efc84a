' Stand-in for WeOnlyDo's wodWebServer.NET component (WeOnlyDo.Server.WebServer), which no package
' registry serves. It serves the files under DocumentRoot over HTTP (GET and HEAD) on port 80 of
' every address, which is how the telephone adapters fetch their configuration files.
' LicenseKey is kept as a property; this stand-in makes no licence decision.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Namespace WeOnlyDo.Server

    Public Class WebServer

        Public Property LicenseKey As String
        Public Property DocumentRoot As String = ""
        Private Const Port As Integer = 80

        Private listener As TcpListener

        Public ReadOnly Property Activated As Boolean
            Get
                Return listener IsNot Nothing
            End Get
        End Property

        ' A port that can't be taken leaves the server not Activated, so the caller may try again.
        Public Sub Start()
            If listener IsNot Nothing Then Return
            Try
                Dim l As New TcpListener(IPAddress.Any, Port)
                l.Server.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)
                l.Start()
                listener = l
                Dim t As New Thread(Sub() AcceptLoop(l))
                t.IsBackground = True
                t.Start()
            Catch ex As SocketException
                listener = Nothing
            End Try
        End Sub

        Public Sub [Stop]()
            If listener IsNot Nothing Then listener.Stop()
            listener = Nothing
        End Sub

        Private Sub AcceptLoop(ByVal l As TcpListener)
            Try
                Do
                    Dim c As TcpClient = l.AcceptTcpClient()
                    Dim t As New Thread(Sub() Serve(c))
                    t.IsBackground = True
                    t.Start()
                Loop
            Catch ex As Exception
            End Try
        End Sub

        Private Sub Serve(ByVal c As TcpClient)
            Using c
                Dim stream As NetworkStream = c.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Dim request As String = reader.ReadLine()
                Do
                    Dim header As String = reader.ReadLine()
                    If String.IsNullOrEmpty(header) Then Exit Do
                Loop
                Dim parts As String() = If(request, "").Split(" "c)
                Dim body As Byte() = Nothing
                Dim status As String = "404 Not Found"
                If parts.Length >= 2 AndAlso (parts(0) = "GET" OrElse parts(0) = "HEAD") Then
                    Dim name As String = Uri.UnescapeDataString(parts(1).Split("?"c)(0)).TrimStart("/"c)
                    Dim path As String = DocumentRoot
                    If path <> "" AndAlso Not path.EndsWith("/") AndAlso Not path.EndsWith("\") Then path &= "/"
                    path &= name
                    If Not name.Contains("..") AndAlso File.Exists(path) Then
                        body = File.ReadAllBytes(path)
                        status = "200 OK"
                    End If
                End If
                If body Is Nothing Then body = Encoding.ASCII.GetBytes(status)
                Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.0 " & status & vbCrLf & "Content-Type: application/octet-stream" & vbCrLf &
                                                            "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                If parts.Length = 0 OrElse parts(0) <> "HEAD" Then stream.Write(body, 0, body.Length)
            End Using
        End Sub

    End Class

End Namespace
