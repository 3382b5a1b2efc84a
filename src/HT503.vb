' Drives an HT503 device over a telnet session from a Windows form. The form's buttons call the
' nested HT503Telnet helpers one step at a time, while UpgradeFirmware and UploadConfiguration
' chain those steps into whole jobs. Each job pings the device, logs in, points the device's
' firmware or configuration server at this machine, commits, reboots and waits on ping, while a
' local HTTP server serves files from filePath; the server is stopped at the end. The telnet
' session is shared static state reached through Telnet and HT503Telnet, so a login must come
' before any command. Each routine brackets its work with "> name" and "< name" log lines, and the
' closing line is written in Finally so it appears even after an exception.
Imports System.IO
Imports System.Reflection
Imports System.Net
Imports System.Net.Sockets
Imports WeOnlyDo.Client
Imports com.grandstream.provision

Partial Public Class HT503
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label29 As System.Windows.Forms.Label

    Private WithEvents TelnetEvent As WeOnlyDo.Client.SSH

#Region "Events"

    ''' <summary>
    ''' Opens the log window as soon as the form loads, so the entry and exit lines every routine
    ''' writes are visible from the start; ShowLog_Click reopens it later.
    ''' </summary>
    Private Sub HT503_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Log.Show()
    End Sub

#End Region

#Region "Functions"
    ''' <summary>
    ''' Flashes firmware only when the reported version differs from newVersion. The test is plain
    ''' inequality, not ordering, so an older newVersion also triggers an upgrade. Parameters are
    ''' untyped and late-bound, fed from text boxes by UpgradeFirmware_Click. Every exception is
    ''' caught and logged, so callers are never told of a failure.
    ''' </summary>
    Sub UpgradeFirmware(ByVal serverIP, ByVal deviceIP, ByVal password, ByVal filePath, ByVal newVersion)
        ' Connect waits for this prompt after sending the password, and SendCommand uses the same
        ' ">" by default.
        Dim prompt As String = ">"
        Dim networkMode As String = "Static"
        ' The mask is fixed on this path; UploadConfiguration takes its mask from the caller
        ' instead.
        Dim mask As String = "255.255.255.0"
        Dim deviceMode As String = "Bridge"
        Dim syslogLevel As String = "DEBUG"

        Try
            Log.Add("> " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)
            ' Nothing is started, not even the HTTP server, unless the device answers a ping
            ' first.
            If Util.Ping(deviceIP) = True Then

                'login
                HT503Telnet.Connect(deviceIP, password, prompt)

                'check if version is different
                If HT503Telnet.Status.Version <> newVersion Then

                    'start http server 
                    HTTP.StartServer(filePath)

                    'config values
                    HT503Telnet.Config.NetworkMode = networkMode
                    ' Writes back the device's current address together with static mode, so the
                    ' device keeps deviceIP across the reboot; both ping waits below rely on that
                    ' address.
                    HT503Telnet.Config.IPAddress = deviceIP
                    HT503Telnet.Config.SubnetMask = mask
                    HT503Telnet.Config.DeviceMode = deviceMode
                    ' Syslog and firmware server both point at serverIP, where the HTTP server
                    ' started above serves filePath. The configuration server is cleared and
                    ' CheckFirmwareOnBoot is turned on for the reboot below.
                    HT503Telnet.Config.SyslogServer = serverIP
                    HT503Telnet.Config.SyslogLevel = syslogLevel
                    HT503Telnet.Config.FirmwareServerPath = serverIP
                    HT503Telnet.Config.ConfigurationServerPath = String.Empty
                    HT503Telnet.Config.CheckFirmwareOnBoot = True

                    'commit config change 
                    HT503Telnet.Config.Commit()

                    'reboot
                    HT503Telnet.Reboot(deviceIP)

                    'wait for device to go offline 
                    Util.WaitWhilePingFrom(deviceIP, 5, 5)

                    'wait for device upgrade 
                    Util.WaitForPingFrom(deviceIP, 5, 5)
                    ' The two ping waits bracket the reboot. The first runs until the device stops
                    ' answering and the second until it answers again, so the job does not treat
                    ' the still-running old firmware as back up. Util.Wait(20) then adds a fixed
                    ' extra pause before the HTTP server is stopped.
                    Util.Wait(20)

                    'stop http server
                    HTTP.StopServer()
                Else
                    ' The version already matches, so no settings change and no reboot happens,
                    ' but the session is still closed below.
                    Log.Add("Firmware Upgrade Skipped - Version is Current: " & newVersion.ToString & vbNewLine)
                End If

                'disconnect
                Telnet.Disconnect()
            Else
                ' A failed ping here gives only a beep and a log line; UploadConfiguration also
                ' shows a message box.
                Beep()
                Log.Add("Device Ping Failed: " & deviceIP.ToString & vbNewLine)
            End If
        Catch ex As Exception
            ' Only ex.StackTrace is logged, not ex.Message, so the log shows where the failure
            ' happened rather than its text.
            Log.Add("ERROR " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)
            Log.Add(ex.StackTrace & vbNewLine)
            ' A failed step still releases the HTTP server and the telnet session.
            HTTP.StopServer()
            Telnet.Disconnect()
        Finally
            Log.Add("< " & MethodBase.GetCurrentMethod().Name.ToString + vbNewLine)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a per-device configuration file and points the device at this machine to fetch it.
    ''' The order of steps matters. The HTTP server starts before login. The MAC is read over telnet
    ''' before the file is generated, because it becomes part of the output file name. The session
    ''' is closed right after Reboot, before any waiting.
    ''' </summary>
    Sub UploadConfiguration(ByVal serverIP, ByVal deviceIP, ByVal mask, ByVal password, ByVal filePath, ByVal inFile, ByVal outFile, ByVal encrypt)
        Dim prompt As String = ">"
        Dim networkMode As String = "Static"
        Dim deviceMode As String = "Bridge"
        Dim syslogLevel As String = "DEBUG"

        Try
            Log.Add("> " & MethodBase.GetCurrentMethod().Name.ToString + vbNewLine)

            If Util.Ping(deviceIP) = True Then

                'start http server 
                HTTP.StartServer(filePath)

                'login
                HT503Telnet.Connect(deviceIP, password, prompt)

                'get mac
                Dim macString As String = HT503Telnet.Status.Mac
                ' Colons are stripped before the MAC goes into a file name: "AA:BB:CC:DD:EE:FF"
                ' becomes "AABBCCDDEEFF".
                macString = macString.Replace(":", "")

                'generate config file
                GenerateConfigFile(filePath, inFile, outFile, macString, encrypt)

                'set values
                HT503Telnet.Config.NetworkMode = networkMode
                ' The mask comes from the caller (TextBox46 via the button). This time the
                ' configuration server, not the firmware server, is aimed at serverIP, and
                ' firmware checking on boot is switched off.
                HT503Telnet.Config.IPAddress = deviceIP
                HT503Telnet.Config.SubnetMask = mask
                HT503Telnet.Config.DeviceMode = deviceMode
                HT503Telnet.Config.SyslogServer = serverIP
                HT503Telnet.Config.SyslogLevel = syslogLevel
                HT503Telnet.Config.FirmwareServerPath = String.Empty
                HT503Telnet.Config.ConfigurationServerPath = serverIP
                HT503Telnet.Config.CheckFirmwareOnBoot = False

                'commit config change 
                HT503Telnet.Config.Commit()

                'reboot
                HT503Telnet.Reboot(deviceIP)
                ' After the reboot the job waits for the address that Files.IPFromTelConfigFile
                ' reads from the input template filePath + inFile, not for deviceIP, since the new
                ' configuration may move the device. Unlike UpgradeFirmware there is no
                ' wait-while-offline step and no fixed pause.
                Telnet.Disconnect()

                'wait for reboot using new config file
                Util.WaitForPingFrom(Files.IPFromTelConfigFile(filePath + inFile), 5, 10)

                'stop http server
                HTTP.StopServer()
            Else
                ' Nothing has been started on this path, so there is nothing to clean up. The
                ' modal message box blocks until it is dismissed.
                Beep()
                MsgBox("Device Ping Failed", MsgBoxStyle.OkOnly, "Error")
                Log.Add("Device Ping Failed: " & deviceIP.ToString & vbNewLine)
            End If

        Catch ex As Exception
            Log.Add("ERROR " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)
            Log.Add(ex.StackTrace & vbNewLine)
            ' A failed step still releases the HTTP server and the telnet session.
            HTTP.StopServer()
            Telnet.Disconnect()
        Finally
            Log.Add("< " & MethodBase.GetCurrentMethod().Name.ToString + vbNewLine)
        End Try
    End Sub

    ''' <summary>
    ''' Encodes filePath + inFile into filePath + outFile + mac through TextEncoder.Encode, passing
    ''' mac and the encrypt flag along. Paths are joined by plain concatenation, so filePath must
    ''' end with a separator: "C:\cfg\", "cfg" and "AABBCCDDEEFF" give "C:\cfg\cfgAABBCCDDEEFF".
    ''' </summary>
    Sub GenerateConfigFile(ByVal filePath, ByVal inFile, ByVal outFile, ByVal mac, ByVal encrypt)
        Log.Add("> " & MethodBase.GetCurrentMethod().Name.ToString + vbNewLine)
        Try
            ' A missing template only raises a message box and nothing is written. Exceptions are
            ' logged and swallowed too, so UploadConfiguration goes on to commit and reboot either
            ' way.
            If File.Exists(filePath + inFile) = True Then
                TextEncoder.Encode(filePath + inFile, filePath + outFile + mac, mac, encrypt)
                Log.Add("Config file saved to " + filePath + outFile + mac + vbNewLine)
            Else
                MsgBox("Config File Does Not Exist", MsgBoxStyle.OkOnly, "Exception")
            End If
        Catch ex As Exception
            Log.Add("ERROR " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)
            Log.Add(ex.StackTrace & vbNewLine)
        Finally
            Log.Add("< " & MethodBase.GetCurrentMethod().Name.ToString + vbNewLine)
        End Try
    End Sub
#End Region

#Region "Buttons"
    ''' <summary>
    ''' Logs in with the address, password and prompt typed into TextBox12, TextBox13 and TextBox47.
    ''' Connect skips the login when a session is already open.
    ''' </summary>
    Private Sub Connect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        HT503Telnet.Connect(TextBox12.Text, TextBox13.Text, TextBox47.Text)
    End Sub

    Private Sub Connected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ' Copies the session state into CheckBox5 at the moment of the click.
        If Telnet.IsConnected = True Then
            CheckBox5.Checked = True
        Else
            CheckBox5.Checked = False
        End If
    End Sub

    Private Sub Disconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Telnet.Disconnect()
    End Sub

    Private Sub EnterConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        HT503Telnet.Config.Enter()
    End Sub

    Private Sub ExitConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        HT503Telnet.Config.Leave()
    End Sub

    Private Sub EnterUpgrade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' Config.Enter/Leave and Upgrade.Enter/Leave move between device menus by hand; Mode_Click
        ' shows which menu is active.
        HT503Telnet.Upgrade.Enter()
    End Sub

    Private Sub ExitUpgrade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        HT503Telnet.Upgrade.Leave()
    End Sub

    Private Sub ConfigCommit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        HT503Telnet.Config.Commit()
    End Sub

    Private Sub Reboot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Reboot takes its address from TextBox20, which is separate from the login address in
        ' TextBox12; Reset likewise uses TextBox34.
        HT503Telnet.Reboot(TextBox20.Text)
    End Sub

    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        HT503Telnet.Reset(TextBox34.Text)
    End Sub

    Private Sub Status_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' The full status text goes to the log rather than to a text box.
        Log.Add(HT503Telnet.Status.GetStatus & vbNewLine)
    End Sub

    Private Sub SendCommand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' TextBox33 supplies the prompt to wait for, overriding SendCommand's ">" default; on
        ' failure the box shows "0".
        TextBox32.Text = HT503Telnet.SendCommand(TextBox14.Text, TextBox33.Text)
    End Sub

    Private Sub GetVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBox10.Text = HT503Telnet.Status.Version
    End Sub

    Private Sub GetMac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Shows the MAC unmodified, so any colons stay, unlike the stripped form
        ' UploadConfiguration uses.
        TextBox11.Text = HT503Telnet.Status.Mac
    End Sub

    Private Sub GetConfigServerPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        TextBox15.Text = HT503Telnet.Config.ConfigurationServerPath
    End Sub

    Private Sub SetConfigServerPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        HT503Telnet.Config.ConfigurationServerPath = TextBox16.Text
    End Sub

    Private Sub GetFirmwareServerPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        TextBox28.Text = HT503Telnet.Config.FirmwareServerPath
    End Sub

    Private Sub SetFirmwareServerPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        HT503Telnet.Config.FirmwareServerPath = TextBox22.Text
    End Sub

    Private Sub SetCheckFirmwareBoot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ' Writes the checkbox state straight to the device; CheckBox4 is the separate read-back
        ' box.
        HT503Telnet.Config.CheckFirmwareOnBoot = CheckBox3.Checked
    End Sub

    Private Sub GetCheckFirmwareOnBoot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        CheckBox4.Checked = HT503Telnet.Config.CheckFirmwareOnBoot
    End Sub

    Private Sub FXS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        TextBox17.Text = HT503Telnet.Status.FXS
    End Sub

    Private Sub FXO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        TextBox18.Text = HT503Telnet.Status.FXO
    End Sub

    Private Sub ShowLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Log.Show()
    End Sub

    Private Sub UpgradeFirmware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' The text boxes map in order: TextBox29 to serverIP, TextBox27 to deviceIP, TextBox26 to
        ' password, TextBox25 to filePath and TextBox24 to newVersion.
        UpgradeFirmware(TextBox29.Text, TextBox27.Text, TextBox26.Text, TextBox25.Text, TextBox24.Text)
    End Sub

    Private Sub GenerateConfigFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' TextBox9 is used as the MAC exactly as typed; nothing strips colons here, so any colons
        ' end up in the output file name.
        GenerateConfigFile(TextBox8.Text, TextBox7.Text, TextBox6.Text, TextBox9.Text, CheckBox2.Checked)
    End Sub

    Private Sub UploadConfiguration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The text boxes map in order: TextBox30 to serverIP, TextBox1 to deviceIP, TextBox46 to
        ' mask, TextBox2 to password, TextBox3 to filePath, TextBox4 to inFile and TextBox5 to
        ' outFile. CheckBox1 supplies encrypt.
        UploadConfiguration(TextBox30.Text, TextBox1.Text, TextBox46.Text, TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, CheckBox1.Checked)
    End Sub

    Private Sub StartHTTPServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Starts the same HTTP server the two jobs use, serving TextBox23's folder;
        ' CloseHTTPServer_Click stops it.
        HTTP.StartServer(TextBox23.Text)
    End Sub

    Private Sub CloseHTTPServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        HTTP.StopServer()
    End Sub

    Private Sub Mode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ' Shows "main", "config" or "upgrade", or "0" when the reply matched none of them or the
        ' command failed.
        TextBox31.Text = HT503Telnet.Mode
    End Sub
#End Region

#Region " HT503 Upgrade Mode "
    ''' <summary>
    ''' Button33 runs Upgrade.Commit; Button17, in the config group, is ConfigCommit_Click's.
    ''' </summary>
    Private Sub Commit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        HT503Telnet.Upgrade.Commit()
    End Sub
    Private Sub Upgrade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        HT503Telnet.Upgrade.Version(TextBox36.Text)
    End Sub
    Private Sub SetURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        HT503Telnet.Upgrade.URL = TextBox19.Text
    End Sub
    Private Sub GetURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        TextBox35.Text = HT503Telnet.Upgrade.URL
    End Sub
#End Region

#Region " HT503 Config Mode "
    Private Sub GetIPAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        ' Clears the box and repaints the form before the telnet read, so the old value is not
        ' left on screen while the call waits for the device; every Get handler in this region
        ' does the same.
        TextBox37.Text = String.Empty
        Me.Update()
        TextBox37.Text = HT503Telnet.Config.IPAddress
    End Sub
    Private Sub SetIPAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        HT503Telnet.Config.IPAddress = TextBox38.Text
    End Sub

    Private Sub GetSubnetMask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        TextBox40.Text = String.Empty
        Me.Update()
        TextBox40.Text = HT503Telnet.Config.SubnetMask
    End Sub
    Private Sub SetSubnetMask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        HT503Telnet.Config.SubnetMask = TextBox39.Text
    End Sub

    Private Sub GetNetworkMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        TextBox41.Text = String.Empty
        Me.Update()
        TextBox41.Text = HT503Telnet.Config.NetworkMode
    End Sub
    Private Sub SetNetworkMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        ' The Set handlers here send the combo or text value exactly as typed, with no check
        ' against allowed values.
        HT503Telnet.Config.NetworkMode = ComboBox1.Text
    End Sub

    Private Sub GetDeviceMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        TextBox42.Text = String.Empty
        Me.Update()
        TextBox42.Text = HT503Telnet.Config.DeviceMode
    End Sub
    Private Sub SetDeviceMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        HT503Telnet.Config.DeviceMode = ComboBox2.Text
    End Sub

    Private Sub GetSyslogServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        TextBox45.Text = String.Empty
        Me.Update()
        TextBox45.Text = HT503Telnet.Config.SyslogServer
    End Sub
    Private Sub SetSyslogServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        HT503Telnet.Config.SyslogServer = TextBox44.Text
    End Sub

    Private Sub GetSyslogLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        TextBox43.Text = String.Empty
        Me.Update()
        TextBox43.Text = HT503Telnet.Config.SyslogLevel
    End Sub
    Private Sub SetSyslogLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        HT503Telnet.Config.SyslogLevel = ComboBox3.Text
    End Sub
#End Region

    Private Sub TEST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Shows the address Files.IPFromTelConfigFile extracts from a fixed file, the same lookup
        ' UploadConfiguration uses for its post-reboot wait.
        MsgBox(Files.IPFromTelConfigFile("C:\valmezo\cfg\ZipLine58\P1L1\HT503\1.0.5.5\Line VoiceFax 2.0.0.1.txt"))
    End Sub

    Partial Public Class HT503Telnet
#Region " HT503 Telnet Access Functions "
        'Login
        Public Shared Sub Connect(ByVal hostIP, ByVal password, ByVal prompt)

            ' Login is skipped when Telnet.IsConnected reports an open session, so a repeat call
            ' never re-sends the password. Otherwise it waits for "Password:", sends the password
            ' with a newline and blocks in Execute until prompt appears. Failures are only logged,
            ' and callers are not told.
            Dim response As String = String.Empty

            Log.Add("> " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)
            Try
                If Telnet.IsConnected = False Then
                    Telnet.Connect(hostIP)

                    'Send password
                    Telnet.wodTelnet.WaitFor("Password:")
                    response = Telnet.wodTelnet.Execute(password + vbNewLine, prompt)
                    Log.Add("connected" & vbNewLine)
                Else
                    Log.Add("Already connected" & vbNewLine)
                End If
            Catch ex As Exception
                Log.Add("ERROR " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)
                Log.Add(ex.StackTrace & vbNewLine)
            Finally
                Log.Add("< " & MethodBase.GetCurrentMethod().Name.ToString + vbNewLine)
            End Try
        End Sub


        'Telnet Connection Status
        Public Shared Function IsConnected() As Boolean
            ' Returns True only when wodTelnet.State equals States.Connected; an exception while
            ' reading the state also counts as not connected.
            Log.Add("> " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)

            Try
                If Telnet.wodTelnet.State = WeOnlyDo.Client.SSH.States.Connected Then
                    Log.Add("Telnet Connected" & vbNewLine)
                    Return True
                Else
                    Log.Add("Telnet Not Connected" & vbNewLine)
                    Return False
                End If
            Catch ex As Exception
                Log.Add("ERROR " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)
                Log.Add(ex.StackTrace & vbNewLine)
                Return False
            Finally
                Log.Add("< " & MethodBase.GetCurrentMethod().Name.ToString + vbNewLine)
            End Try
        End Function


        'Logout
        Public Shared Sub Disconnect()
            ' forced is passed as True to wodTelnet.Disconnect. When no session is open, only "Not
            ' Connected" is logged.
            Dim forced As Boolean = True
            Log.Add("> " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)

            Try
                If Telnet.IsConnected = True Then
                    Log.Add("Disconnecting..")
                    Telnet.wodTelnet.Disconnect(forced)
                    Log.Add(".disconnected" & vbNewLine)
                Else
                    Log.Add("Not Connected" & vbNewLine)
                End If
            Catch ex As Exception
                Log.Add("ERROR " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)
                Log.Add(ex.StackTrace & vbNewLine)
            Finally
                Log.Add("< " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)
            End Try
        End Sub


        'Send HT503 Command and get Response 
        Public Shared Function SendCommand(ByVal command, Optional ByVal prompt = ">")

            ' Appends a newline to command and blocks in wodTelnet.Execute until prompt shows,
            ' then returns what Execute returned. The return type is implicitly Object: success
            ' gives the response string, and failure gives the Integer 0 instead.
            Dim response As String = String.Empty

            Log.Add("> " & MethodBase.GetCurrentMethod().Name.ToString + vbNewLine)

            Try
                Log.Add("Send command " + command + vbNewLine)
                response = Telnet.wodTelnet.Execute(command + vbNewLine, prompt)
                Return response
            Catch ex As Exception
                Log.Add("ERROR " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)
                Log.Add(ex.StackTrace & vbNewLine)
                Return 0
            Finally
                Log.Add("< " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)
            End Try
        End Function

        ''' <summary>
        ''' wodTelnet.Send returns without waiting for any prompt, so no reply is read or returned.
        ''' </summary>
        Public Shared Sub SendCommandNoReply(ByVal command)
            Log.Add("> " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)

            Try
                Log.Add("Send command " + command + vbNewLine)
                Telnet.wodTelnet.Send(command + vbNewLine)
            Catch ex As Exception
                Log.Add("ERROR " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)
                Log.Add(ex.StackTrace & vbNewLine)
            Finally
                Log.Add("< " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)
            End Try
        End Sub


        'Get Device Mode
        Public Shared Function Mode() As String
            ' Select Case True takes the first matching Case, so the order matters: a reply
            ' containing both "GS" and "CONFIG" is reported as "main". A failed SendCommand
            ' assigns "0" to response, which matches no case. Unmatched replies and errors return
            ' 0, which the String return type turns into "0".
            Dim response As String = String.Empty

            Log.Add("> " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)

            Try
                response = SendCommand("GetMode")

                Select Case True
                    Case response.Contains("GS")
                        Log.Add("Mode: Main" & vbNewLine)
                        Return "main"
                    Case response.Contains("CONFIG")
                        Log.Add("Mode: Config" & vbNewLine)
                        Return "config"
                    Case response.Contains("UPGRADE")
                        Log.Add("Mode: Upgrade" & vbNewLine)
                        Return "upgrade"
                    Case Else
                        Return 0
                End Select
            Catch ex As Exception
                Log.Add("ERROR " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)
                Log.Add(ex.StackTrace & vbNewLine)
                Return 0
            Finally
                Log.Add("< " & MethodBase.GetCurrentMethod().Name.ToString & vbNewLine)
            End Try
        End Function
#End Region

    End Class
End Class
