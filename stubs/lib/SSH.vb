' Stand-in for WeOnlyDo's wodSSH.NET client component (WeOnlyDo.Client.SSH), which no package
' registry serves. Only the members TUtil calls are here. SSH2 is handed on to the SSH.NET package:
' a shell (with a pty unless AllocatePty is False) for prompt work, or an exec channel when Command
' is set. Telnet is a plain TCP client that refuses every option the server offers.
' LicenseKey is kept as a property; this stand-in makes no licence decision.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Renci.SshNet

Namespace WeOnlyDo.Client

    Public Class SSH
        Implements IDisposable

        Public Enum SupportedProtocols
            Telnet = 1
            SSH2 = 4
        End Enum

        ' 0 leaves the cipher to the negotiation.
        Public Enum EncryptionMethods
            Automatic = 0
            TripleDES = 1
        End Enum

        Public Enum States
            Disconnected = 0
            Connected = 1
            Authenticated = 2
        End Enum

        Public Class ConnectedArgs
            Inherits EventArgs
            Public ReadOnly [Error] As Exception
            Public Sub New(ByVal err As Exception)
                [Error] = err
            End Sub
        End Class

        Public Event ConnectedEvent(ByVal sender As Object, ByVal args As ConnectedArgs)
        Public Event DataReceivedEvent(ByVal sender As Object, ByVal args As EventArgs)
        Public Event DisconnectedEvent(ByVal sender As Object, ByVal args As EventArgs)

        Public Property LicenseKey As String
        Public Property Hostname As String
        Public Property Port As Integer = 22
        Public Property Login As String
        Public Property Password As String = ""
        Public Property Prompt As String
        Public Property Command As String
        Public Property Protocol As SupportedProtocols = SupportedProtocols.SSH2
        Public Property Encryption As EncryptionMethods = EncryptionMethods.Automatic
        Public Property StripANSI As Boolean
        Public Property Blocking As Boolean
        Public Property AllocatePty As Boolean = True
        ' Seconds that WaitFor and Execute wait for their text.
        Private Timeout As Integer = 30

        Private _state As States = States.Disconnected
        Public ReadOnly Property State As States
            Get
                Return _state
            End Get
        End Property

        ' Sends are written through at once, so nothing is ever left waiting to go out.
        Public ReadOnly Property DataOut As Integer
            Get
                Return 0
            End Get
        End Property

        Private ReadOnly latin1 As Encoding = Encoding.GetEncoding(28591)
        Private ReadOnly buffer As New List(Of Byte)
        Private closed As Boolean
        ' Counts connections, so a reader left from an earlier one changes nothing.
        Private generation As Integer
        Private client As SshClient
        Private shell As ShellStream
        Private exec As SshCommand
        Private execRun As IAsyncResult
        Private input As Stream
        Private tcp As TcpClient
        Private tcpStream As NetworkStream

        Public Sub Connect(ByVal host As String)
            Hostname = host
            Connect()
        End Sub

        Public Sub Connect()
            SyncLock buffer
                buffer.Clear()
                closed = False
                generation += 1
            End SyncLock
            If Blocking Then
                Open()
            Else
                Dim t As New Thread(Sub()
                                        Dim failure As Exception = Nothing
                                        Try
                                            Open()
                                        Catch ex As Exception
                                            failure = ex
                                        End Try
                                        RaiseEvent ConnectedEvent(Me, New ConnectedArgs(failure))
                                        If failure IsNot Nothing Then RaiseEvent DisconnectedEvent(Me, EventArgs.Empty)
                                    End Sub)
                t.IsBackground = True
                t.Start()
            End If
        End Sub

        Private Sub Open()
            If Protocol = SupportedProtocols.Telnet Then
                tcp = New TcpClient()
                tcp.Connect(Hostname, Port)
                tcpStream = tcp.GetStream()
                _state = States.Connected
                StartReader(tcpStream, True)
                Return
            End If
            Dim info As New ConnectionInfo(Hostname, Port, Login, New PasswordAuthenticationMethod(Login, If(Password, "")))
            If Encryption = EncryptionMethods.TripleDES Then
                For Each name In New List(Of String)(info.Encryptions.Keys)
                    If name <> "3des-cbc" Then info.Encryptions.Remove(name)
                Next
            End If
            client = New SshClient(info)
            client.Connect()
            _state = States.Authenticated
            If Not String.IsNullOrEmpty(Command) Then
                exec = client.CreateCommand(Command.TrimEnd(ControlChars.Cr, ControlChars.Lf))
                execRun = exec.BeginExecute()
                input = exec.CreateInputStream()
                StartReader(exec.OutputStream, False)
            Else
                If AllocatePty Then
                    shell = client.CreateShellStream("vt100", 80, 24, 640, 480, 65536)
                Else
                    shell = client.CreateShellStreamNoTerminal(65536)
                End If
                input = shell
                StartReader(shell, False)
            End If
        End Sub

        Private Sub StartReader(ByVal source As Stream, ByVal telnet As Boolean)
            Dim current As Integer = generation
            Dim t As New Thread(Sub() ReadLoop(source, telnet, current))
            t.IsBackground = True
            t.Start()
        End Sub

        Private Sub ReadLoop(ByVal source As Stream, ByVal telnet As Boolean, ByVal current As Integer)
            Dim chunk(65535) As Byte
            Try
                Do
                    Dim n As Integer = source.Read(chunk, 0, chunk.Length)
                    If n <= 0 Then Exit Do
                    Dim data As Byte() = chunk.Take(n).ToArray()
                    If telnet Then data = Negotiate(data)
                    SyncLock buffer
                        If current <> generation Then Exit Do
                        buffer.AddRange(data)
                        Monitor.PulseAll(buffer)
                    End SyncLock
                    If Not Blocking AndAlso data.Length > 0 Then RaiseEvent DataReceivedEvent(Me, EventArgs.Empty)
                Loop
            Catch ex As Exception
            End Try
            Dim wasOpen As Boolean
            SyncLock buffer
                If current <> generation Then Return
                wasOpen = _state <> States.Disconnected
                closed = True
                _state = States.Disconnected
                Monitor.PulseAll(buffer)
            End SyncLock
            If wasOpen AndAlso Not Blocking Then RaiseEvent DisconnectedEvent(Me, EventArgs.Empty)
        End Sub

        ' Answers every telnet option request with a refusal and keeps only the data bytes.
        Private Function Negotiate(ByVal data As Byte()) As Byte()
            Const IAC As Byte = 255, DONT As Byte = 254, [DO] As Byte = 253, WONT As Byte = 252, WILL As Byte = 251
            Dim kept As New List(Of Byte)
            Dim i As Integer = 0
            While i < data.Length
                If data(i) = IAC AndAlso i + 1 < data.Length Then
                    Dim verb As Byte = data(i + 1)
                    If verb >= WILL AndAlso verb <= DONT AndAlso i + 2 < data.Length Then
                        If verb = [DO] Then tcpStream.Write(New Byte() {IAC, WONT, data(i + 2)}, 0, 3)
                        If verb = WILL Then tcpStream.Write(New Byte() {IAC, DONT, data(i + 2)}, 0, 3)
                        i += 3
                        Continue While
                    End If
                    If verb = IAC Then kept.Add(IAC)
                    i += 2
                    Continue While
                End If
                kept.Add(data(i))
                i += 1
            End While
            Return kept.ToArray()
        End Function

        Public Sub Disconnect(Optional ByVal ignoreErrors As Boolean = False)
            _state = States.Disconnected
            Try
                ' A command whose input has ended is let finish (scp -t writes its file) first.
                If exec IsNot Nothing AndAlso input Is Nothing Then execRun.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(Timeout))
                If tcp IsNot Nothing Then tcp.Close()
                If shell IsNot Nothing Then shell.Dispose()
                If exec IsNot Nothing Then exec.Dispose()
                If client IsNot Nothing Then client.Dispose()
            Catch ex As Exception
                If Not ignoreErrors Then Throw
            Finally
                tcp = Nothing : shell = Nothing : exec = Nothing : client = Nothing : input = Nothing
            End Try
        End Sub

        Public Sub Send(ByVal text As String)
            Send(latin1.GetBytes(text))
        End Sub

        Public Sub Send(ByVal data As Byte())
            Dim target As Stream = If(tcpStream IsNot Nothing AndAlso tcp IsNot Nothing, tcpStream, input)
            If target Is Nothing Then Throw New InvalidOperationException("Not connected")
            target.Write(data, 0, data.Length)
            target.Flush()
        End Sub

        ' Ends what is sent to the command, so an exec channel's program sees the end of its input.
        Public Sub SendEOF()
            If exec IsNot Nothing AndAlso input IsNot Nothing Then
                input.Dispose()
                input = Nothing
            ElseIf tcp IsNot Nothing Then
                tcp.Client.Shutdown(SocketShutdown.Send)
            End If
        End Sub

        ' Returns what arrived up to and including text; what came after stays for the next read.
        Public Function WaitFor(ByVal text As String) As String
            Dim wanted As Byte() = latin1.GetBytes(text)
            Dim deadline As DateTime = DateTime.Now.AddSeconds(Timeout)
            SyncLock buffer
                Do
                    Dim at As Integer = IndexOf(wanted)
                    If at >= 0 Then Return Take(at + wanted.Length)
                    Dim left As TimeSpan = deadline - DateTime.Now
                    If closed Then Throw New IOException("Connection closed before """ & text & """ arrived")
                    If left <= TimeSpan.Zero Then Throw New TimeoutException("Timed out waiting for """ & text & """")
                    Monitor.Wait(buffer, left)
                Loop
            End SyncLock
        End Function

        Public Function Execute(ByVal commandText As String, Optional ByVal promptText As String = Nothing, Optional ByVal seconds As Integer = 0) As String
            Dim saved As Integer = Timeout
            If seconds > 0 Then Timeout = seconds
            Try
                Send(commandText)
                Return WaitFor(If(promptText, Prompt))
            Finally
                Timeout = saved
            End Try
        End Function

        ' The text that has arrived so far; nothing is waited for.
        Public Function Receive() As String
            SyncLock buffer
                Return Take(buffer.Count)
            End SyncLock
        End Function

        ' The bytes that have arrived, waiting for the first ones when none are there yet.
        Public Function ReceiveData() As Byte()
            SyncLock buffer
                While buffer.Count = 0
                    If closed Then Throw New IOException("Connection closed")
                    If Not Monitor.Wait(buffer, TimeSpan.FromSeconds(Timeout)) Then Throw New TimeoutException("No data")
                End While
                Dim data As Byte() = buffer.ToArray()
                buffer.Clear()
                Return data
            End SyncLock
        End Function

        Private Function IndexOf(ByVal wanted As Byte()) As Integer
            For i As Integer = 0 To buffer.Count - wanted.Length
                Dim j As Integer = 0
                While j < wanted.Length AndAlso buffer(i + j) = wanted(j)
                    j += 1
                End While
                If j = wanted.Length Then Return i
            Next
            Return -1
        End Function

        Private Function Take(ByVal count As Integer) As String
            Dim text As String = latin1.GetString(buffer.GetRange(0, count).ToArray())
            buffer.RemoveRange(0, count)
            If StripANSI Then text = Regex.Replace(text, "\x1B\[[0-9;?]*[A-Za-z]", "")
            Return text
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Disconnect(True)
        End Sub

    End Class

End Namespace
