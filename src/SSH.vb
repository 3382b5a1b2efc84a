' A Windows Forms form that drives two independent SSH sessions, a master and a remote device,
' each held in a Shared WeOnlyDo SSH client field. The nested MasterRadio and RemoteRadio classes
' mirror each other line for line. Connect pings the host, configures the client for blocking SSH2
' with ANSI stripping, connects and waits for the shell prompt. IsConnected reads the client
' state, and Disconnect and SendCommand act on that same client, so Connect must succeed before
' commands are sent. Button handlers pass text-box values in and write returned text to tbLog or
' set a checkbox, and every method logs "> name" on entry and "< name" on exit.
Imports WeOnlyDo.Client

Public Class SSH
    'visual studio app forms resources
    Private Shared WithEvents SSHMasterRadio As New WeOnlyDo.Client.SSH
    ''' <summary>
    ''' Kept separate from the master client so both devices can be connected at the same time.
    ''' </summary>
    Private Shared WithEvents SSHRemoteRadio As New WeOnlyDo.Client.SSH
    ''' <summary>
    ''' Shows the Log window before any button can trigger the Log.Add calls made by the nested
    ''' classes.
    ''' </summary>
    Private Sub SSH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Log.Show()
    End Sub
    ''' <summary>
    ''' Both clients are disconnected unconditionally here, without the IsConnected check the nested
    ''' Disconnect methods make; True matches the ignoreErrors flag those methods pass.
    ''' </summary>
    Private Sub SSH_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'ensure all applicable disconnected
        SSHMasterRadio.Disconnect(True)
        SSHRemoteRadio.Disconnect(True)
    End Sub
    '********************************************************** USER INTERFACE **********************************************************
    '************************************************************ SSH MASTER ************************************************************
    Class MasterRadio
        ''' <summary>
        ''' Returns the trimmed text read up to the prompt on a fresh connection, or 0 when the ping
        ''' fails, the client is already authenticated, or anything throws. Parameters are untyped,
        ''' so they arrive as Object.
        ''' </summary>
        Shared Function Connect(ByVal hostIP, ByVal user, ByVal password, ByVal prompt)

            ' Holds the WaitFor output; only used on the fresh-connection path.
            Dim retval = String.Empty
            Log.Add("> " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
            Try
                'check to be sure thier is a device at the given ip address on the network
                If Util.Ping(hostIP) Then
                    'set values to radio object properties for new device
                    SSHMasterRadio.LicenseKey = "YOUR-LICENSE-KEY"
                    ' The prompt set here is also the text WaitFor waits for below.
                    SSHMasterRadio.Prompt = prompt
                    SSHMasterRadio.Login = user
                    SSHMasterRadio.Password = password
                    SSHMasterRadio.Encryption = WeOnlyDo.Client.SSH.EncryptionMethods.TripleDES
                    SSHMasterRadio.Protocol = WeOnlyDo.Client.SSH.SupportedProtocols.SSH2
                    SSHMasterRadio.StripANSI = True
                    ' Blocking mode lets Connect, WaitFor and Execute run as plain sequential
                    ' calls that return their results.
                    SSHMasterRadio.Blocking = True

                    'connect to device
                    Log.Add("Trying to connecting to" + hostIP + vbCrLf)
                    ' Properties were already reassigned above, so when a session is live the new
                    ' values land on the open client but no reconnect happens.
                    If Not IsConnected() Then

                        SSHMasterRadio.Connect(hostIP)
                        ' WaitFor reads until the prompt text appears; the following Receive
                        ' result is discarded, so anything it reads is not part of the return
                        ' value.
                        retval = SSHMasterRadio.WaitFor(prompt)
                        SSHMasterRadio.Receive()
                        Log.Add("connected" + vbCrLf)
                        ' Example: a WaitFor result of a newline, a banner line and "radio# "
                        ' comes back without the leading newline and the trailing space.
                        retval = retval.Trim
                        Log.Add(retval + vbCrLf)
                        Return retval
                    Else
                        Log.Add("already connected" + vbCrLf)
                        ' The caller writes this into tbLog, which then shows "0".
                        Return 0
                    End If
                End If
                ' Reached only when Util.Ping returns false; no connection is attempted.
                Return 0
            Catch ex As Exception
                Log.Add("ERROR " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
                Log.Add(ex.StackTrace + vbCrLf)
                Log.Add(ex.Message + vbCrLf)
                ' Message is logged here in addition to the stack trace, unlike the other methods'
                ' handlers.
                Return 0
            Finally
                ' Finally runs after each Return above, so the exit line follows every outcome,
                ' including errors.
                Log.Add("< " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
            End Try
        End Function
        ''' <summary>
        ''' Only the Authenticated state counts; a client that is connected but not yet logged in
        ''' reports False.
        ''' </summary>
        Shared Function IsConnected() As Boolean
            Log.Add("> " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
            Try
                ' Reading State on a client that never connected is expected to yield a
                ' non-Authenticated state; any exception still maps to False.
                If (SSHMasterRadio.State = WeOnlyDo.Client.SSH.States.Authenticated) Then
                    Log.Add("SSH Connected" + vbCrLf)
                    Return True
                Else
                    Log.Add("SSH Not Connected" + vbCrLf)
                    Return False
                End If
            Catch ex As Exception
                Log.Add("ERROR " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
                Log.Add(ex.StackTrace & vbCrLf)
                Return False
            Finally
                Log.Add("< " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
            End Try
        End Function
        ''' <summary>
        ''' Because IsConnected requires Authenticated, a client left in an earlier state is not
        ''' disconnected by this method.
        ''' </summary>
        Shared Sub Disconnect()
            Dim ignoreErrors As Boolean = True
            Log.Add("> " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
            Try
                If IsConnected() = True Then
                    Log.Add("Disconnecting..")
                    ' The same ignoreErrors flag is passed by the form's close handler.
                    SSHMasterRadio.Disconnect(ignoreErrors)
                    Log.Add(".disconnected" + vbCrLf)
                Else
                    Log.Add("Not Connected" + vbCrLf)
                End If
            Catch ex As Exception
                Log.Add("ERROR " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
                Log.Add(ex.StackTrace & vbCrLf)
            Finally
                Log.Add("< " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
            End Try

        End Sub
        ''' <summary>
        ''' No state check is made first; if Execute throws, the error is logged and 0 is returned
        ''' instead of command output.
        ''' </summary>
        Shared Function SendCommand(ByVal command)
            Dim retval As String = String.Empty
            Log.Add("> " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
            Try
                ' CRLF is appended so the device receives a complete command line; Execute returns
                ' the output text.
                retval = SSHMasterRadio.Execute(command + vbCrLf)
                ' The Receive result is discarded; only Execute's output is returned.
                SSHMasterRadio.Receive()
                ' The command is logged after it runs, so a failed Execute leaves no record of the
                ' command text.
                Log.Add(command + vbCrLf)
                Return retval
            Catch ex As Exception
                Log.Add("ERROR " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
                Log.Add(ex.StackTrace & vbCrLf)
                Return 0
            Finally
                Log.Add("< " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
            End Try
        End Function
    End Class
    '********************************************************** REMOTE SSH **********************************************************
    Class RemoteRadio
        ''' <summary>
        ''' Mirrors MasterRadio.Connect on SSHRemoteRadio; a change to either copy needs matching in
        ''' the other to keep both sessions configured alike.
        ''' </summary>
        Shared Function Connect(ByVal hostIP, ByVal user, ByVal password, ByVal prompt)

            Dim retval = String.Empty
            Log.Add("> " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
            Try
                'check to be sure thier is a device at the given ip address on the network
                If Util.Ping(hostIP) Then
                    'set values to radio object properties for new device
                    SSHRemoteRadio.LicenseKey = "YOUR-LICENSE-KEY"
                    SSHRemoteRadio.Prompt = prompt
                    SSHRemoteRadio.Login = user
                    SSHRemoteRadio.Password = password
                    SSHRemoteRadio.Encryption = WeOnlyDo.Client.SSH.EncryptionMethods.TripleDES
                    SSHRemoteRadio.Protocol = WeOnlyDo.Client.SSH.SupportedProtocols.SSH2
                    SSHRemoteRadio.StripANSI = True
                    SSHRemoteRadio.Blocking = True

                    'connect to device
                    Log.Add("Trying to connecting to" + hostIP + vbCrLf)
                    ' As in the master copy, properties are reassigned before this check even when
                    ' a session is already live.
                    If Not IsConnected() Then

                        SSHRemoteRadio.Connect(hostIP)
                        ' Receive after WaitFor is discarded here as well.
                        retval = SSHRemoteRadio.WaitFor(prompt)
                        SSHRemoteRadio.Receive()
                        Log.Add("connected" + vbCrLf)
                        retval = retval.Trim
                        Log.Add(retval + vbCrLf)
                        Return retval
                    Else
                        Log.Add("already connected" + vbCrLf)
                        Return 0
                    End If
                End If
                Return 0
            Catch ex As Exception
                Log.Add("ERROR " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
                Log.Add(ex.StackTrace + vbCrLf)
                Log.Add(ex.Message + vbCrLf)
                Return 0
            Finally
                Log.Add("< " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
            End Try
        End Function
        ''' <summary>
        ''' True only in the Authenticated state of the remote client.
        ''' </summary>
        Shared Function IsConnected() As Boolean
            Log.Add("> " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
            Try
                If (SSHRemoteRadio.State = WeOnlyDo.Client.SSH.States.Authenticated) Then
                    Log.Add("SSH Connected" + vbCrLf)
                    Return True
                Else
                    Log.Add("SSH Not Connected" + vbCrLf)
                    Return False
                End If
            Catch ex As Exception
                Log.Add("ERROR " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
                Log.Add(ex.StackTrace & vbCrLf)
                Return False
            Finally
                Log.Add("< " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
            End Try
        End Function
        ''' <summary>
        ''' Skips clients that are not authenticated, so no error is raised for a session that never
        ''' connected.
        ''' </summary>
        Shared Sub Disconnect()
            Dim ignoreErrors As Boolean = True
            Log.Add("> " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
            Try
                If IsConnected() = True Then
                    Log.Add("Disconnecting..")
                    SSHRemoteRadio.Disconnect(ignoreErrors)
                    Log.Add(".disconnected" + vbCrLf)
                Else
                    Log.Add("Not Connected" + vbCrLf)
                End If
            Catch ex As Exception
                Log.Add("ERROR " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
                Log.Add(ex.StackTrace & vbCrLf)
            Finally
                Log.Add("< " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
            End Try

        End Sub
        ''' <summary>
        ''' Like the master SendCommand, it appends CRLF, returns Execute output, and returns 0 on
        ''' exception.
        ''' </summary>
        Shared Function SendCommand(ByVal command)
            Dim retval As String = String.Empty
            Log.Add("> " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
            Try
                retval = SSHRemoteRadio.Execute(command + vbCrLf)
                SSHRemoteRadio.Receive()
                Log.Add(command + vbCrLf)
                Return retval
            Catch ex As Exception
                Log.Add("ERROR " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
                Log.Add(ex.StackTrace & vbCrLf)
                Return 0
            Finally
                Log.Add("< " & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf)
            End Try
        End Function
    End Class
    '********************************************************** BUTTON HANDLERS **********************************************************
#Region "button handlers"
    'master
    Private Sub MasterConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasterConnect.Click
        ' Assigning Text replaces the whole log box with the connect output, or "0" on any failure
        ' path.
        tbLog.Text = (SSH.MasterRadio.Connect(tbMasterIP.Text, tbMasterUser.Text, tbMasterPass.Text, tbMasterPrompt.Text))
    End Sub
    Private Sub MasterIsConnected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasterIsConnected.Click
        ' The checkbox reflects state only at the moment of the click; it is not updated when a
        ' session drops.
        If SSH.MasterRadio.IsConnected() Then
            cbMasterIsConnected.Checked = True
        Else
            cbMasterIsConnected.Checked = False
        End If
    End Sub
    Private Sub MasterDisconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasterDisconnect.Click
        ' Does nothing visible in the form; the outcome goes only to Log.
        SSH.MasterRadio.Disconnect()
    End Sub
    Private Sub MasterSendCommand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasterSendCommand.Click
        ' AppendText adds output without clearing earlier results; a failed command appends "0".
        tbLog.AppendText(SSH.MasterRadio.SendCommand(tbMasterCommand.Text))
    End Sub
    'remote
    Private Sub RemoteConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteConnect.Click
        ' Replaces tbLog contents, discarding master output shown earlier.
        tbLog.Text = (SSH.RemoteRadio.Connect(tbRemoteIP.Text, tbRemoteUser.Text, tbRemotePass.Text, tbRemotePrompt.Text))
    End Sub
    Private Sub RemoteIsConnected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteIsConnected.Click
        ' Same click-time snapshot as the master checkbox.
        If SSH.RemoteRadio.IsConnected() Then
            cbRemoteIsConnected.Checked = True
        Else
            cbRemoteIsConnected.Checked = False
        End If
    End Sub
    Private Sub RemoteDisconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteDisconnect.Click
        SSH.RemoteRadio.Disconnect()
    End Sub
    Private Sub RemoteSendCommand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteSendCommand.Click
        ' Remote output is appended to the same tbLog used by the master, so the two streams
        ' interleave.
        tbLog.AppendText(SSH.RemoteRadio.SendCommand(tbRemoteCommand.Text))
    End Sub
#End Region
End Class
