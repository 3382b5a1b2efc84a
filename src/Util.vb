''' <summary>
''' Helpers every screen calls: a single ping, waits that keep the window handling its messages,
''' the success and failure beeps, user messages, and tag lookup in device replies.
''' </summary>
Public Module Util

    ''' <summary>
    ''' One ICMP echo with a short timeout. An address that doesn't answer, or text that is not an
    ''' address, gives False rather than an exception.
    ''' </summary>
    Public Function Ping(ByVal ip As Object) As Boolean
        Const PING_TIMEOUT = 1000
        Try
            Using p As New System.Net.NetworkInformation.Ping
                Return p.Send(CStr(ip), PING_TIMEOUT).Status = System.Net.NetworkInformation.IPStatus.Success
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Waits the given seconds while the window keeps handling its messages, so ping callbacks,
    ''' SSH events and repaints still run.
    ''' </summary>
    Public Sub Wait(ByVal seconds As Double)
        Dim until As DateTime = Now.AddSeconds(seconds)
        Do
            Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ''' <summary>
    ''' Waits the given seconds, adding a "." to the log every dotSeconds.
    ''' </summary>
    Public Sub WaitDot(ByVal seconds As Double, ByVal dotSeconds As Double)
        Dim until As DateTime = Now.AddSeconds(seconds)
        While Now < until
            Wait(Math.Min(dotSeconds, (until - Now).TotalSeconds))
            Log.Add(".")
        End While
        Log.Add(vbCrLf)
    End Sub

    ''' <summary>
    ''' Waits seconds, then pings ip, at most tries times, and returns as soon as it answers.
    ''' </summary>
    Public Sub WaitForPingFrom(ByVal ip As Object, ByVal seconds As Double, ByVal tries As Integer)
        WaitOnPing(ip, seconds, tries, True)
    End Sub

    ''' <summary>
    ''' Waits seconds, then pings ip, at most tries times, and returns as soon as a ping goes
    ''' unanswered.
    ''' </summary>
    Public Sub WaitWhilePingFrom(ByVal ip As Object, ByVal seconds As Double, ByVal tries As Integer)
        WaitOnPing(ip, seconds, tries, False)
    End Sub

    Private Sub WaitOnPing(ByVal ip As Object, ByVal seconds As Double, ByVal tries As Integer, ByVal answered As Boolean)
        Log.Add("> " & If(answered, "WaitForPingFrom ", "WaitWhilePingFrom ") & CStr(ip) & vbCrLf)
        Try
            For i As Integer = 1 To tries
                Wait(seconds)
                If Ping(ip) = answered Then
                    Log.Add(CStr(ip) & If(answered, " answered", " stopped answering") & vbCrLf)
                    Return
                End If
                Log.Add(".")
            Next
            Log.Add(CStr(ip) & If(answered, " did not answer", " still answers") & " after " & tries & " tries" & vbCrLf)
        Finally
            Log.Add("< " & If(answered, "WaitForPingFrom", "WaitWhilePingFrom") & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' 1 sounds the success beep, anything else the failure beep.
    ''' </summary>
    Public Sub TBeep(ByVal kind As Integer)
        If kind = 1 Then
            Log.Add("Beep: success" & vbCrLf)
            Console.Beep(1200, 150)
        Else
            Log.Add("Beep: failure" & vbCrLf)
            Console.Beep(400, 600)
        End If
    End Sub

    ''' <summary>
    ''' Tells the user in a message box and writes the same text to the log.
    ''' </summary>
    Public Sub Message(ByVal text As String)
        Log.Add(text & vbCrLf)
        MsgBox(text, MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, My.Application.Info.Title)
    End Sub

    ''' <summary>
    ''' The text after the first startTag up to the next endTag (or to the end), trimmed. "0" when
    ''' startTag isn't found or text isn't a string, as the callers expect.
    ''' </summary>
    Public Function InfoFromString(ByVal text As Object, ByVal startTag As String, ByVal endTag As String) As String
        If Not TypeOf text Is String Then Return "0"
        Dim s As String = text
        Dim first As Integer = s.IndexOf(startTag)
        If first < 0 Then Return "0"
        s = s.Substring(first + startTag.Length)
        Dim last As Integer = s.IndexOf(endTag)
        If last >= 0 Then s = s.Substring(0, last)
        Return s.Trim()
    End Function

End Module
