''' <summary>
''' A form for timing and throughput checks between the host PC, two radios and two telephones. The
''' four host buttons run the local ping tool through Ping with the count typed in their box. The
''' radio buttons first check that the host can reach the radio, then log in over SSH, run ping or
''' speedicmp on the radio and disconnect. Ping replies from either path have the four known
''' addresses swapped for role names and are appended to tbPing, while speedicmp replies are split
''' into min, average and max boxes. Each handler blocks the UI thread, so Update calls repaint the
''' status and boxes before the long call starts.
''' </summary>
Public Class ExploreTiming

    ''' <summary>
    ''' The four addresses are read from the application settings once, when the form is
    ''' constructed, so a setting changed later only takes effect in a new instance of the form.
    ''' They serve both as ping targets and as the text that is swapped for role labels in results.
    ''' </summary>
    Private ReadOnly masterRadioIP As String = My.Settings.MasterRadioIP
    Private ReadOnly remoteRadioIP As String = My.Settings.RemoteRadioIP
    Private ReadOnly masterTelIP As String = My.Settings.MasterTelIP
    Private ReadOnly remoteTelIP As String = My.Settings.RemoteTelIP

    ''' <summary>
    ''' The login name, password and prompt are passed to Connect for both radios.
    ''' </summary>
    Private Const radioUser As String = "admin"
    Private Const radiopass As String = "<radio-password>"
    Private Const radioPrompt As String = "#"

    ''' <summary>
    ''' Each host handler follows the same steps: busy cursor and progress bar on, a status message,
    ''' and an Update so the status paints before Ping blocks, then all of it is reset. The count is
    ''' passed as raw text, unlike the radio handlers, which run it through Val.
    ''' </summary>
    Private Sub HostToMasterRadio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHostToMasterRadio.Click
        TUtil.StartAppStartingCursor()
        TUtil.StartProgressBar()
        TUtil.Status.Text = "Ping Host to Master Radio ..."
        TUtil.Update()
        Ping(masterRadioIP, HostToMasterRadioCount.Text)
        TUtil.StopWaitCursor()
        TUtil.StopProgressBar()
        TUtil.Status.Text = "Ping Host to Master Radio ... done"
    End Sub

    Private Sub HostToMasterTel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHostToMasterTel.Click
        TUtil.StartAppStartingCursor()
        TUtil.StartProgressBar()
        TUtil.Status.Text = "Ping Host to Master Tel ..."
        TUtil.Update()
        Ping(masterTelIP, HostToMasterTelCount.Text)
        TUtil.StopWaitCursor()
        TUtil.StopProgressBar()
        TUtil.Status.Text = "Ping Host to Master Tel ... done"
    End Sub

    Private Sub HostToRemoteRadio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHostToRemoteRadio.Click
        TUtil.StartAppStartingCursor()
        TUtil.StartProgressBar()
        TUtil.Status.Text = "Ping Host to Remote Radio ..."
        TUtil.Update()
        Ping(remoteRadioIP, HostToRemoteRadioCount.Text)
        TUtil.StopWaitCursor()
        TUtil.StopProgressBar()
        TUtil.Status.Text = "Ping Host to Remote Radio ... done"
    End Sub

    Private Sub HostToRemoteTel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHostToRemoteTel.Click
        TUtil.StartAppStartingCursor()
        TUtil.StartProgressBar()
        TUtil.Status.Text = "Ping Host to Remote Tel ..."
        TUtil.Update()
        Ping(remoteTelIP, HostToRemoteTelCount.Text)
        TUtil.StopWaitCursor()
        TUtil.StopProgressBar()
        TUtil.Status.Text = "Ping Host to Remote Tel ... done"
    End Sub

    Private Sub MasterRadioToRemoteRadio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasterRadioToRemoteRadio.Click
        TUtil.Status.Text = "Ping Master Radio to Remote Radio ..."
        ' The host must reach the radio before an SSH login is tried. If it cannot, the status
        ' shows failed, a message appears, and no connection is made.
        If Util.Ping(masterRadioIP) = True Then
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()
            Update()
            Dim str As String

            SSH.MasterRadio.Connect(masterRadioIP, radioUser, radiopass, radioPrompt)

            ' Val turns the box text into a number, so "5x" gives 5, while an empty box or "abc"
            ' gives 0, which sends "ping -c 0" followed by the remote address.
            str = SSH.MasterRadio.SendCommand("ping -c " & Val(MasterRadioToRemoteRadioCount.Text).ToString() & " " & remoteRadioIP)

            ' Everything from the first "XS5" to the end of the reply is cut off. A reply without
            ' "XS5" (a timeout or failed login) is shown as it is.
            If str.IndexOf("XS5") >= 0 Then str = str.Remove(str.IndexOf("XS5"), str.Length - str.IndexOf("XS5"))
            ' Addresses are swapped for role labels in the same order as in the host Ping, so
            ' results from both paths read alike in tbPing.
            str = str.Replace(masterRadioIP, "Master Radio")
            str = str.Replace(masterTelIP, "Master IP Tel")
            str = str.Replace(remoteRadioIP, "Remote Radio")
            str = str.Replace(remoteTelIP, "Remote Tel")
            ' Each result is preceded by a new line, so successive runs stack in tbPing instead of
            ' running together.
            tbPing.AppendText(vbNewLine + str)
            tbPing.Update()
            TUtil.StopWaitCursor()
            TUtil.StopProgressBar()
            ' The session is closed only after the result is shown, so each click opens and closes
            ' its own session on SSH.MasterRadio, the same object the throughput handler uses.
            SSH.MasterRadio.Disconnect()
            TUtil.Status.Text = "Ping Master Radio to Remote Radio ... done"
        Else
            TUtil.Status.Text = "Ping Master Radio to Remote Radio ... failed"
            Util.Message("No response from Master Radio")
        End If
    End Sub

    ''' <summary>
    ''' This mirrors the master-to-remote handler with the roles swapped: it checks and logs into
    ''' the remote radio and pings the master address.
    ''' </summary>
    Private Sub RemoteRadioToMasterRadio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteRadioToMasterRadio.Click
        TUtil.Status.Text = "Ping Remote Radio to Master Radio ..."
        If Util.Ping(remoteRadioIP) = True Then
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()
            Update()

            Dim str As String

            SSH.RemoteRadio.Connect(remoteRadioIP, radioUser, radiopass, radioPrompt)

            str = SSH.RemoteRadio.SendCommand("ping -c " & Val(RemoteRadioToMasterRadioCount.Text).ToString() & " " & masterRadioIP)

            If str.IndexOf("XS5") >= 0 Then str = str.Remove(str.IndexOf("XS5"), str.Length - str.IndexOf("XS5"))
            str = str.Replace(masterRadioIP, "Master Radio")
            str = str.Replace(masterTelIP, "Master IP Tel")
            str = str.Replace(remoteRadioIP, "Remote Radio")
            str = str.Replace(remoteTelIP, "Remote Tel")
            tbPing.AppendText(vbNewLine + str)
            tbPing.Update()
            TUtil.StopWaitCursor()
            TUtil.StopProgressBar()
            SSH.RemoteRadio.Disconnect()
            TUtil.Status.Text = "Ping Remote Radio to Master Radio ... done"
        Else
            TUtil.Status.Text = "Ping Remote Radio to Master Radio ... failed"
            Util.Message("No response from Remote Radio")
        End If
    End Sub

    ''' <summary>
    ''' Runs speedicmp on the master radio against the remote address. The three boxes are cleared
    ''' first so that old values are not shown while the command runs.
    ''' </summary>
    Private Sub ICMPMasterToRemote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnICMPMasterToRemote.Click
        TUtil.Status.Text = "Master Radio Throughput ..."
        If Util.Ping(masterRadioIP) = True Then
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()
            MasterToRemoteMin.Clear()
            MasterToRemoteAvg.Clear()
            MasterToRemoteMax.Clear()
            Update()
            Dim str As String

            SSH.MasterRadio.Connect(masterRadioIP, radioUser, radiopass, radioPrompt)

            str = SSH.MasterRadio.SendCommand("speedicmp " & remoteRadioIP)

            ' Each box gets what Util.InfoFromString returns for the reply, given a label ("min:
            ' ", "average: ", "max: ") and a single space. These label strings are the only tie
            ' between this code and the wording of the speedicmp reply.
            MasterToRemoteMin.Text = Util.InfoFromString(str, "min: ", " ")
            MasterToRemoteAvg.Text = Util.InfoFromString(str, "average: ", " ")
            MasterToRemoteMax.Text = Util.InfoFromString(str, "max: ", " ")
            Update()
            TUtil.StopWaitCursor()
            TUtil.StopProgressBar()
            SSH.MasterRadio.Disconnect()
            TUtil.Status.Text = "Master Radio Throughput ... done"
        Else
            TUtil.Status.Text = "Master Radio Throughput ... failed"
            Util.Message("No response from Master Radio")
        End If
    End Sub

    ''' <summary>
    ''' The same as the master throughput handler, run from the remote radio toward the master
    ''' address and filling the RemoteToMaster boxes.
    ''' </summary>
    Private Sub ICMPRemoteToMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnICMPRemoteToMaster.Click
        TUtil.Status.Text = "Remote Radio Throughput ..."
        If Util.Ping(remoteRadioIP) = True Then
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()
            RemoteToMasterMin.Clear()
            RemoteToMasterAvg.Clear()
            RemoteToMasterMax.Clear()
            Update()

            Dim str As String

            SSH.RemoteRadio.Connect(remoteRadioIP, radioUser, radiopass, radioPrompt)

            str = SSH.RemoteRadio.SendCommand("speedicmp " & masterRadioIP)

            RemoteToMasterMin.Text = Util.InfoFromString(str, "min: ", " ")
            RemoteToMasterAvg.Text = Util.InfoFromString(str, "average: ", " ")
            RemoteToMasterMax.Text = Util.InfoFromString(str, "max: ", " ")
            Update()
            TUtil.StopWaitCursor()
            TUtil.StopProgressBar()
            SSH.RemoteRadio.Disconnect()
            TUtil.Status.Text = "Remote Radio Throughput ... done"
        Else
            TUtil.Status.Text = "Remote Radio Throughput ... failed"
            Util.Message("No response from Remote Radio")
        End If
    End Sub

    ''' <summary>
    ''' Runs the local ping tool hidden, with its output captured, then appends the relabelled
    ''' output to tbPing. Any exception is logged with its stack trace and not rethrown, so a failed
    ''' start leaves tbPing unchanged. The Finally entry closes the log bracket opened by the first
    ''' Log.Add on every path.
    ''' </summary>
    Private Sub Ping(ByVal ip As Object, ByVal count As Object)
        Dim proc As Process
        Dim output As String = String.Empty

        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString & vbNewLine)

        Try
            proc = New Process
            Log.Add(">Ping IP " + ip + vbNewLine)

            proc.StartInfo.UseShellExecute = False
            proc.StartInfo.CreateNoWindow = True
            proc.StartInfo.RedirectStandardInput = True
            proc.StartInfo.RedirectStandardOutput = True
            proc.StartInfo.RedirectStandardError = True
            proc.StartInfo.FileName = "ping"
            ' With a count of "4", the arguments become "-n 4 " followed by the address.
            proc.StartInfo.Arguments = "-n " + count + " " + ip
            proc.Start()
            ' The output is read before the wait, so a long run cannot fill the pipe and stall ping.
            output = proc.StandardOutput.ReadToEnd()
            proc.WaitForExit()
            output = output.Replace(vbLf, vbNewLine)
            output = output.Replace(masterRadioIP, "Master Radio")
            output = output.Replace(masterTelIP, "Master IP Tel")
            output = output.Replace(remoteRadioIP, "Remote Radio")
            output = output.Replace(remoteTelIP, "Remote Tel")
            tbPing.AppendText(output)
            tbPing.Update()
            ' The process is closed only after WaitForExit, when its output has been fully read.
            proc.Close()
            Log.Add("<Ping IP" & vbNewLine)
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString & vbNewLine)
            Log.Add(ex.StackTrace & vbNewLine)
        Finally
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString & vbNewLine)
        End Try
    End Sub


End Class
