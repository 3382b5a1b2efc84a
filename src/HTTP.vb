' Hosts a web server that serves files from a folder typed into the form. Start and stop buttons
' switch their enabled states so that only one of the two actions is offered at a time. Every step
' is reported to the Log form: each method writes a '>' line on entry and a '<' line in its
' Finally block, and the log uses these to indent nested calls. StartServer must run before
' StopServer, because the server object is created only in StartServer.
Imports WeOnlyDo

Public Class HTTP

    Private WithEvents web1 As WeOnlyDo.Server.WebServer

    ''' <summary>
    ''' Start HTTP Server
    ''' </summary>
    Public Sub StartServer(ByVal filePath)
        Dim cnt%
        Dim max% = 6
        Log.Add("> " & System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString & vbCrLf)
        Try

            web1 = New WeOnlyDo.Server.WebServer()
            web1.LicenseKey = "YOUR-LICENSE-KEY"
            web1.DocumentRoot = filePath

            If web1.Activated = True Then web1.Stop()
            ' With cnt starting at 1 and max at 6, the loop makes at most five Start attempts,
            ' calling Util.Wait(1) after each one, and it ends as soon as Activated turns true.
            cnt = 1
            Do While Not web1.Activated And cnt < max
                Log.Add("Start HTTP Server...try " & cnt.ToString & vbCrLf)
                web1.Start()
                Util.Wait(1)
                cnt += 1
            Loop
            ' No result is returned to the caller, so the user learns the outcome only through the
            ' log.
            If web1.Activated = True Then
                Log.Add("HTTP Server Started" & vbCrLf)
            Else
                Log.Add("HTTP Server Failed to Start" & vbCrLf)
            End If

        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
            Log.Add(ex.Message & vbCrLf)
        Finally
            Log.Add("< " & System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString & vbCrLf)
        End Try

    End Sub

    Public Sub StopServer()
        Log.Add("> " & System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString & vbCrLf)
        Try
            ' If StartServer has never run, web1 is Nothing, and the exception this raises is
            ' caught and logged.
            web1.Stop()
            Log.Add("Stop HTTP Server" & vbCrLf)
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            Log.Add("< " & System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString & vbCrLf)
        End Try
    End Sub

    Private Sub HTTP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Showing the log window together with the main form lets each later Log.Add appear as
        ' soon as it is written.
        Log.Show()
    End Sub

    Private Sub StartServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.StartServer(TextBox1.Text)
        ' The buttons are switched whether or not the server actually started.
        Me.Button1.Enabled = False
        Me.Button2.Enabled = True
    End Sub

    Private Sub StopServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.StopServer()
        Me.Button1.Enabled = True
        Me.Button2.Enabled = False
    End Sub

    Private Sub HTTP_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
    End Sub

End Class
