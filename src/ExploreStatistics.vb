' Reads LAN and WLAN traffic counters from two radios over SSH and shows them in labels on this
' form, one radio per button. A click pings the radio, clears its labels, sets up its SSH
' component with shared credentials and the "mca-status" command, connects, then waits in a loop
' until a per-radio done flag is set. The component's events arrive off the UI thread and are
' marshaled back. The data handler appends each chunk to a per-radio buffer and reparses the whole
' buffer into the labels. The update and disconnect handlers set the done flag that ends the
' click's wait loop, and every step is written to the session log and the text box.
Imports WeOnlyDo.Client

Public Class ExploreStatistics

    ''' <summary>
    ''' Both addresses are read once from application settings when the form is built, so a settings
    ''' change needs a new form instance to take effect.
    ''' </summary>
    Private ReadOnly masterRadioIP As String = My.Settings.MasterRadioIP
    Private ReadOnly remoteRadioIP As String = My.Settings.RemoteRadioIP

    ''' <summary>
    ''' One login and password pair serves both radios; each click copies them into its SSH
    ''' component before connecting.
    ''' </summary>
    Private user As String = "admin"
    Private pass As String = "YOUR_RADIO_PASSWORD"

    ''' <summary>
    ''' Passed to the component's Prompt property for both sessions.
    ''' </summary>
    Private radioPrompt As String = "#"

    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind to these fields; the bindings attach when the
    ''' Load handler assigns the components.
    ''' </summary>
    Private WithEvents MasterRadioSSH As WeOnlyDo.Client.SSH
    Private WithEvents RemoteRadioSSH As WeOnlyDo.Client.SSH

    ''' <summary>
    ''' Each flag ends its radio's wait loop in the matching click handler; it is cleared just
    ''' before Connect and set by the update or disconnect handler.
    ''' </summary>
    Private masterDone As Boolean
    Private remoteDone As Boolean
    ''' <summary>
    ''' Per-session text buffers: cleared before each Connect and grown by every received chunk, so
    ''' the parser always sees the whole reply so far.
    ''' </summary>
    Private masterReceived As String
    Private remoteReceived As String

    Private Sub ExploreStatistics_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Assigning the WithEvents fields here wires the Connected, DataReceived and Disconnected
        ' handlers, so the update buttons rely on Load having run.
        Me.MasterRadioSSH = New WeOnlyDo.Client.SSH
        Me.RemoteRadioSSH = New WeOnlyDo.Client.SSH
    End Sub

    Private Sub ExploreStatistics_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Util.Wait(1)
    End Sub

    Private Sub MasterUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasterUpdate.Click
        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        Try
            If Util.Ping(Me.masterRadioIP) Then
                ' Labels are blanked first so a reply missing some keys cannot leave values from
                ' an earlier run on screen.
                Me.MasterRadioReset()

                TUtil.Status.Text = "Master Radio Statistics ..."
                TUtil.StartProgressBar()
                TUtil.StartAppStartingCursor()
                ' The button stays disabled until the wait loop ends, which keeps a second click
                ' from restarting the session and resetting the buffer mid-reply.
                Me.btnMasterUpdate.Enabled = False

                Me.MasterRadioSSH.LicenseKey = "YOUR-WODSSH-LICENSE-KEY"
                Me.MasterRadioSSH.Login = Me.user
                Me.MasterRadioSSH.Password = Me.pass
                Me.MasterRadioSSH.Encryption = WeOnlyDo.Client.SSH.EncryptionMethods.Automatic
                Me.MasterRadioSSH.Protocol = WeOnlyDo.Client.SSH.SupportedProtocols.SSH2
                Me.MasterRadioSSH.Prompt = Me.radioPrompt

                ' The flag and buffer are reset before Connect, because events from the new
                ' session may start as soon as the connection opens.
                Me.masterDone = False
                Me.masterReceived = String.Empty
                Me.MasterRadioSSH.Command = "mca-status" & vbLf
                Me.MasterRadioSSH.Connect(Me.masterRadioIP)
                ' masterDone is set in the Finally of MasterRadioUpdate, so this loop runs until
                ' the first received data has been handed to that method, or until the session
                ' ends (a failed connect ends it too).
                While (Not Me.masterDone)
                    Util.Wait(0.1)
                End While
                ' The progress bar, cursor and button are restored only after the loop exits. The
                ' ping-failed branch below never changed them, so it restores nothing.
                TUtil.StopProgressBar()
                TUtil.StopWaitCursor()
                Me.btnMasterUpdate.Enabled = True
            Else
                Log.Add("Ping to " & Me.masterRadioIP & " not returned" & vbCrLf)
                TUtil.Status.Text = "Master Radio ping not returned"
            End If
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        End Try

    End Sub

    ''' <summary>
    ''' The signature matches the handler so the handler can queue itself onto the UI thread through
    ''' this delegate.
    ''' </summary>
    Delegate Sub ConnectedCallbackMasterRadioSSH(ByVal Sender As Object, ByVal Args As WeOnlyDo.Client.SSH.ConnectedArgs)
    Private Sub MasterRadioSSH_ConnectedEvent(ByVal Sender As Object, ByVal Args As WeOnlyDo.Client.SSH.ConnectedArgs) Handles MasterRadioSSH.ConnectedEvent
        'used to set the text from multiple threads
        If TextBox1.InvokeRequired Then
            Dim d As New ConnectedCallbackMasterRadioSSH(AddressOf MasterRadioSSH_ConnectedEvent)
            ' Invoke is synchronous: the component's thread waits here until the handler has run
            ' again on the UI thread, where InvokeRequired is False.
            Invoke(d, New Object() {Sender, Args})
        Else
            Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            ' On a connect error nothing is shown in the text box; the wait loop then ends through
            ' the disconnect handler's flag, as the click handler's comment says.
            If Args.Error Is Nothing Then
                AddToText("MasterRadioSSH CONNECTED" & vbCrLf)
                Log.Add("Master Radio Connected" & vbCrLf)
            End If
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        End If
    End Sub

    Private Sub MasterRadioSSH_DataReceived_Event(ByVal sender As Object, ByVal args As System.EventArgs) Handles MasterRadioSSH.DataReceivedEvent
        ' The received text goes to the session log; the parser reads all text received in this
        ' session, so a later chunk without the keys keeps the values.
        Dim s As String = Me.MasterRadioSSH.Receive()
        Me.AddToText(vbCrLf & "MasterRadioSSH: " & s)
        Me.masterReceived &= s
        Me.MasterRadioUpdate(Me.masterReceived)
    End Sub

    Private Delegate Sub UpdateMasterRadioDelegate(ByVal response As Object)
    ''' <summary>
    ''' Fills the twelve master labels from the text, each by its key with the trailing "=" and a
    ''' line feed as the end marker.
    ''' </summary>
    Private Sub MasterRadioUpdate(ByVal response As Object)
        Try
            If Me.InvokeRequired Then
                Dim d As New UpdateMasterRadioDelegate(AddressOf MasterRadioUpdate)
                ' BeginInvoke only queues the call. The Finally below then runs on the component's
                ' thread right away, so masterDone can become True before the labels change. The
                ' queued call sets it again when it runs.
                Me.BeginInvoke(d, New Object() {response})
            Else

                MasterLanRxBytes.Text = InfoFromString(response, "lanRxBytes=", vbLf)
                MasterLanRxPackets.Text = InfoFromString(response, "lanRxPackets=", vbLf)
                MasterLanRxErrors.Text = InfoFromString(response, "lanRxErrors=", vbLf)
                MasterLanTxBytes.Text = InfoFromString(response, "lanTxBytes=", vbLf)
                MasterLanTxPackets.Text = InfoFromString(response, "lanTxPackets=", vbLf)
                MasterLanTxErrors.Text = InfoFromString(response, "lanTxErrors=", vbLf)

                MasterWlanRxBytes.Text = InfoFromString(response, "wlanRxBytes=", vbLf)
                MasterWlanRxPackets.Text = InfoFromString(response, "wlanRxPackets=", vbLf)
                MasterWlanRxErrors.Text = InfoFromString(response, "wlanRxErrors=", vbLf)
                MasterWlanTxBytes.Text = InfoFromString(response, "wlanTxBytes=", vbLf)
                MasterWlanTxPackets.Text = InfoFromString(response, "wlanTxPackets=", vbLf)
                MasterWlanTxErrors.Text = InfoFromString(response, "wlanTxErrors=", vbLf)

                ' Forces a repaint, since the UI thread may be inside the click handler's wait
                ' loop rather than idle.
                Me.Update()

            End If
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            ' The flag is set even when parsing throws, so a bad reply still ends the wait loop
            ' instead of leaving it spinning.
            Me.masterDone = True
        End Try
    End Sub

    Delegate Sub DisconnectedCallbackMasterRadioSSH(ByVal Sender As Object, ByVal Args As System.EventArgs)
    ''' <summary>
    ''' Runs on both a normal and a failed session end, and it is the only place that releases the
    ''' wait loop when no data ever arrived.
    ''' </summary>
    Private Sub MasterRadioSSH_DisconnectedEvent(ByVal Sender As Object, ByVal Args As System.EventArgs) Handles MasterRadioSSH.DisconnectedEvent
        'used to set the text from multiple threads
        If TextBox1.InvokeRequired Then
            Dim d As New DisconnectedCallbackMasterRadioSSH(AddressOf MasterRadioSSH_DisconnectedEvent)
            Invoke(d, New Object() {Sender, Args})
        Else
            Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)

            Log.Add("Master Radio Disconnected" & vbCrLf)
            ' The flag is set before the text box is written, so the loop can end even while the
            ' closing message is still being added.
            Me.masterDone = True
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            AddToText(vbCrLf & "MasterRadioSSH DISCONNECTED")
        End If
    End Sub

    ''' <summary>
    ''' The same method serves as the Reset button's handler, which the parameterless signature
    ''' allows in VB, and as the first step of a master update.
    ''' </summary>
    Private Sub MasterRadioReset() Handles btnReset.Click
        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        Try
            MasterLanRxBytes.Text = String.Empty
            MasterLanRxPackets.Text = String.Empty
            MasterLanRxErrors.Text = String.Empty
            MasterLanTxBytes.Text = String.Empty
            MasterLanTxPackets.Text = String.Empty
            MasterLanTxErrors.Text = String.Empty

            MasterWlanRxBytes.Text = String.Empty
            MasterWlanRxPackets.Text = String.Empty
            MasterWlanRxErrors.Text = String.Empty
            MasterWlanTxBytes.Text = String.Empty
            MasterWlanTxPackets.Text = String.Empty
            MasterWlanTxErrors.Text = String.Empty

            ' Repaints so the blanked labels show before the connection work starts.
            Me.Update()

        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors MasterUpdate_Click for the remote radio, using remoteDone and RemoteRadioSSH.
    ''' </summary>
    Private Sub RemoteUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteUpdate.Click
        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        Try
            ' The same flow as the master click: ping, clear, configure, clear flag and buffer,
            ' connect, wait, then restore the UI.
            If Util.Ping(Me.remoteRadioIP) Then
                Me.RemoteRadioReset()

                TUtil.Status.Text = "Remote Radio Statistics ..."
                TUtil.StartProgressBar()
                TUtil.StartAppStartingCursor()
                Me.btnRemoteUpdate.Enabled = False

                Me.RemoteRadioSSH.LicenseKey = "YOUR-WODSSH-LICENSE-KEY"
                Me.RemoteRadioSSH.Login = Me.user
                Me.RemoteRadioSSH.Password = Me.pass
                Me.RemoteRadioSSH.Encryption = WeOnlyDo.Client.SSH.EncryptionMethods.Automatic
                Me.RemoteRadioSSH.Protocol = WeOnlyDo.Client.SSH.SupportedProtocols.SSH2
                Me.RemoteRadioSSH.Prompt = Me.radioPrompt

                ' Cleared before Connect for the same reason as the master flag: the session's
                ' events can begin as soon as Connect opens it.
                Me.remoteDone = False
                Me.remoteReceived = String.Empty
                Me.RemoteRadioSSH.Command = "mca-status" & vbLf
                Me.RemoteRadioSSH.Connect(Me.remoteRadioIP)
                ' remoteDone is set in the Finally of RemoteRadioUpdate, or when the session ends.
                While (Not Me.remoteDone)
                    Util.Wait(0.1)
                End While
                TUtil.StopProgressBar()
                TUtil.StopWaitCursor()
                Me.btnRemoteUpdate.Enabled = True
            Else
                Log.Add("Ping to " & Me.remoteRadioIP & " not returned" & vbCrLf)
                TUtil.Status.Text = "Remote Radio ping not returned"
            End If
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        End Try

    End Sub

    Delegate Sub ConnectedCallbackRemoteRadioSSH(ByVal Sender As Object, ByVal Args As WeOnlyDo.Client.SSH.ConnectedArgs)
    ''' <summary>
    ''' Same marshaling and error check as the master connect handler, but writes remote labels to
    ''' the text box and log.
    ''' </summary>
    Private Sub RemoteRadioSSH_ConnectedEvent(ByVal Sender As Object, ByVal Args As WeOnlyDo.Client.SSH.ConnectedArgs) Handles RemoteRadioSSH.ConnectedEvent
        'used to set the text from multiple threads
        If TextBox1.InvokeRequired Then
            Dim d As New ConnectedCallbackRemoteRadioSSH(AddressOf RemoteRadioSSH_ConnectedEvent)
            Invoke(d, New Object() {Sender, Args})
        Else
            Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            If Args.Error Is Nothing Then
                AddToText("RemoteRadioSSH CONNECTED" & vbCrLf)
                Log.Add("Remote Radio Connected" & vbCrLf)
            End If
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        End If
    End Sub

    Private Sub RemoteRadioSSH_DataReceived_Event(ByVal sender As Object, ByVal args As System.EventArgs) Handles RemoteRadioSSH.DataReceivedEvent
        ' Each chunk is appended to remoteReceived and the whole buffer is reparsed, so values
        ' from earlier chunks stay filled in.
        Dim s As String = Me.RemoteRadioSSH.Receive()
        Me.AddToText(vbCrLf & "RemoteRadioSSH: " & s)
        Me.remoteReceived &= s
        Me.RemoteRadioUpdate(Me.remoteReceived)
    End Sub

    Private Delegate Sub UpdateRemoteRadioDelegate(ByVal response As Object)
    ''' <summary>
    ''' Fills the twelve remote labels using the same keys and end marker as the master update.
    ''' </summary>
    Private Sub RemoteRadioUpdate(ByVal response As Object)
        Try
            If Me.InvokeRequired Then
                Dim d As New UpdateRemoteRadioDelegate(AddressOf RemoteRadioUpdate)
                ' As with the master update, the Finally sets remoteDone on this thread right
                ' after queuing, before the queued call changes the labels.
                Me.BeginInvoke(d, New Object() {response})
            Else

                RemoteLanRxBytes.Text = InfoFromString(response, "lanRxBytes=", vbLf)
                RemoteLanRxPackets.Text = InfoFromString(response, "lanRxPackets=", vbLf)
                RemoteLanRxErrors.Text = InfoFromString(response, "lanRxErrors=", vbLf)
                RemoteLanTxBytes.Text = InfoFromString(response, "lanTxBytes=", vbLf)
                RemoteLanTxPackets.Text = InfoFromString(response, "lanTxPackets=", vbLf)
                RemoteLanTxErrors.Text = InfoFromString(response, "lanTxErrors=", vbLf)

                RemoteWlanRxBytes.Text = InfoFromString(response, "wlanRxBytes=", vbLf)
                RemoteWlanRxPackets.Text = InfoFromString(response, "wlanRxPackets=", vbLf)
                RemoteWlanRxErrors.Text = InfoFromString(response, "wlanRxErrors=", vbLf)
                RemoteWlanTxBytes.Text = InfoFromString(response, "wlanTxBytes=", vbLf)
                RemoteWlanTxPackets.Text = InfoFromString(response, "wlanTxPackets=", vbLf)
                RemoteWlanTxErrors.Text = InfoFromString(response, "wlanTxErrors=", vbLf)

                Me.Update()

            End If
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            ' Set on success and on failure alike, so RemoteUpdate_Click never waits on a reply
            ' that could not be parsed.
            Me.remoteDone = True
        End Try
    End Sub

    Delegate Sub DisconnectedCallbackRemoteRadioSSH(ByVal Sender As Object, ByVal Args As System.EventArgs)
    ''' <summary>
    ''' This ends the remote wait loop when the session closes or the connection fails before any
    ''' data arrives.
    ''' </summary>
    Private Sub RemoteRadioSSH_DisconnectedEvent(ByVal Sender As Object, ByVal Args As System.EventArgs) Handles RemoteRadioSSH.DisconnectedEvent
        'used to set the text from multiple threads
        If TextBox1.InvokeRequired Then
            Dim d As New DisconnectedCallbackRemoteRadioSSH(AddressOf RemoteRadioSSH_DisconnectedEvent)
            Invoke(d, New Object() {Sender, Args})
        Else
            Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)

            Log.Add("Remote Radio Disconnected" & vbCrLf)
            Me.remoteDone = True
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            AddToText(vbCrLf & "RemoteRadioSSH DISCONNECTED")
        End If
    End Sub

    ''' <summary>
    ''' This handler is wired to Button1 and is also called at the start of each remote update.
    ''' </summary>
    Private Sub RemoteRadioReset() Handles Button1.Click
        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        Try
            RemoteLanRxBytes.Text = String.Empty
            RemoteLanRxPackets.Text = String.Empty
            RemoteLanRxErrors.Text = String.Empty
            RemoteLanTxBytes.Text = String.Empty
            RemoteLanTxPackets.Text = String.Empty
            RemoteLanTxErrors.Text = String.Empty

            RemoteWlanRxBytes.Text = String.Empty
            RemoteWlanRxPackets.Text = String.Empty
            RemoteWlanRxErrors.Text = String.Empty
            RemoteWlanTxBytes.Text = String.Empty
            RemoteWlanTxPackets.Text = String.Empty
            RemoteWlanTxErrors.Text = String.Empty

            Me.Update()

        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        End Try
    End Sub

    Delegate Sub AddToTextCallback(ByVal text As String)
    ''' <summary>
    ''' All handlers funnel their text through here, so text box output and log entries stay in the
    ''' same order.
    ''' </summary>
    Private Sub AddToText(ByVal Text As String)
        If Me.TextBox1.InvokeRequired Then
            Dim d As New AddToTextCallback(AddressOf AddToText)
            ' Invoke blocks the calling thread until the append has run on the UI thread, so
            ' chunks appear in the order they were received.
            Invoke(d, New Object() {Text})
        Else
            ' Text is appended unchanged; callers add their own line breaks, and the same text
            ' goes to the log.
            Me.TextBox1.AppendText(Text)
            Log.Add(Text)
        End If
    End Sub

End Class
