''' <summary>
''' A Windows form whose buttons push firmware and configuration to the telephone and radio units at
''' each end of a link, reading addresses, credentials and file paths from the BuildInputs form.
''' Each device routine clears the ARP cache, pings the target and only then upgrades firmware and
''' uploads a configuration, logging each missing file instead of failing. ProgramSystem runs
''' ProgramLine then ProgramPhone, and each of those runs its telephone step before its radio step.
''' Every routine writes "&gt; name" and "&lt; name" markers to Log, so nested calls leave a
''' bracketed trace. Every routine also catches its own exceptions, so one failed step does not stop
''' the next.
''' </summary>
Public Class BuildConfig
    Inherits Form

    Private Const masterRadioIP = "169.254.4.11"
    Private Const masterTelIP = "169.254.3.11"
    Private Const remoteRadioIP = "169.254.2.11"
    Private Const remoteTelIP = "169.254.1.11"
    ''' <summary>
    ''' Subnet mask handed to HT503.UploadConfiguration by both telephone routines.
    ''' </summary>
    Private Const mask = "255.255.0.0"

    Private Const user = "admin"
    Private Const pass = "PASSWORD_PLACEHOLDER"

    Private Const radioPrompt = "#"
    Private Const telPrompt = ">"

    Dim done As Boolean

#Region "System"
    ''' <summary>
    ''' Button entry point for the whole build, delegating to ProgramSystem.
    ''' </summary>
    Private Sub ProgramSystem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProgramSystem.Click
        ProgramSystem()
    End Sub

    ''' <summary>
    ''' Runs the line end and then the phone end. Because each inner step catches its own
    ''' exceptions, this Catch only sees failures from the status, progress and cursor calls made
    ''' here.
    ''' </summary>
    Private Sub ProgramSystem()
        ' The method name comes from reflection, so renaming a routine changes its log markers
        ' without further edits.
        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
        Try
            TUtil.Status.Text = "Program System ..."
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()
            ProgramLine()
            ProgramPhone()
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
            ' Only the stack trace is logged, not ex.Message, so the error text itself does not
            ' appear in the log.
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            ' Runs on success and failure alike, so the indicators stop, the exit marker is
            ' written and the beep sounds even after an error.
            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
            TUtil.Status.Text = "Program System ... done"
            Util.TBeep(1)
        End Try
    End Sub
#End Region
#Region "Line"
    Private Sub ProgramLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProgramLine.Click
        ProgramLine()
    End Sub

    ''' <summary>
    ''' Programs the line end with the telephone unit first and the radio second; both share the
    ''' progress, cursor and log helpers started here.
    ''' </summary>
    Private Sub ProgramLine()
        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
        Try
            TUtil.Status.Text = "Program Line ..."
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()
            ProgramLineTel()
            ProgramLineRadio()
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
            TUtil.Status.Text = "Program Line ... done"
            Util.TBeep(1)
        End Try
    End Sub

    Private Sub ProgramLineTel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProgramLineTel.Click
        ProgramLineTel()
    End Sub

    ''' <summary>
    ''' Upgrades the line-end telephone's firmware, then uploads the configuration file chosen by
    ''' ModelSelector, using the Line* file names from BuildInputs.
    ''' </summary>
    Private Sub ProgramLineTel()
        Dim model As String = String.Empty
        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
        Try
            TUtil.Status.Text = "Line Tel Upgrade Firmware..."
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()

            ' The line and phone telephones are reached through the same BuildInputs device
            ' address, so a cached MAC from the previously connected unit is cleared before
            ' pinging.
            Network.ARP.Clear()

            ' Reachability is tested on the firmware device address only; the configuration upload
            ' later targets HT503CfgDeviceIP without its own ping.
            If Util.Ping(BuildInputs.HT503FwrDeviceIP.Text) Then

                ' Firmware is located by directory, not by a single file. If the directory is
                ' missing, the upgrade is skipped but configuration still proceeds.
                If IO.Directory.Exists(BuildInputs.HT503FwrFilePath.Text) Then
                    HT503.UpgradeFirmware(BuildInputs.HT503FwrServerIP.Text, BuildInputs.HT503FwrDeviceIP.Text, BuildInputs.HT503FwrPassword.Text, BuildInputs.HT503FwrFilePath.Text, BuildInputs.HT503FwrNewVersion.Text)
                Else
                    Log.Add("Directory " & BuildInputs.HT503FwrFilePath.Text & " does not exist" & vbCrLf)
                End If

                TUtil.Status.Text = "Line Tel Upload Config..."
                ' Both "VoiceFax" and "Voice/Fax" select the voice/fax file. Any other selector
                ' text gives an empty model name.
                Select Case ModelSelector.Text
                    Case "VoiceFax", "Voice/Fax"
                        model = BuildInputs.LineVoiceFaxFile.Text
                    Case "Modem"
                        model = BuildInputs.LineModemFile.Text
                    Case "RingDown"
                        model = BuildInputs.LineRingDownFile.Text
                    Case "PBX"
                        model = BuildInputs.LinePBXFile.Text
                    Case Else
                        model = String.Empty
                End Select
                ' The path is built by plain concatenation, so HT503CfgFilePath must end with a
                ' separator: "C:\cfg\" & "voice.txt" works. With an empty model, the check tests
                ' the folder itself, and File.Exists returns False for a directory, so the "does
                ' not exist" line is logged.
                If IO.File.Exists(BuildInputs.HT503CfgFilePath.Text & model) Then
                    ' The folder and the file name are passed separately, along with an output
                    ' file name and True.
                    HT503.UploadConfiguration(BuildInputs.HT503CfgServerIP.Text, BuildInputs.HT503CfgDeviceIP.Text, mask, BuildInputs.HT503CfgPassword.Text, BuildInputs.HT503CfgFilePath.Text, model, BuildInputs.HT503CfgOutfile.Text, True)
                Else
                    Log.Add("File " & BuildInputs.HT503CfgFilePath.Text & model & " does not exist" & vbCrLf)
                End If
            Else
                Log.Add("Ping to " & BuildInputs.HT503FwrDeviceIP.Text & " not returned" & vbCrLf)
                TUtil.Status.Text = "Line ping not returned"
            End If
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
            TUtil.Status.Text = "Line Tel...done"
            Util.TBeep(1)
        End Try
    End Sub

    Private Sub ProgramLineRadio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProgramLineRadio.Click
        ProgramLineRadio()
    End Sub

    ''' <summary>
    ''' Upgrades the line-end radio's firmware, then uploads its line configuration tagged with the
    ''' GroupID text.
    ''' </summary>
    Private Sub ProgramLineRadio()
        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
        Try
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()
            Network.ARP.Clear()

            ' The ping goes to the firmware device address; the configuration upload below uses
            ' WS5CfgDeviceIP.
            If Util.Ping(BuildInputs.WS5FwrDeviceIP.Text) Then
                ' Unlike the telephone path, the radio firmware is a single file that must exist.
                If IO.File.Exists(BuildInputs.WS5FwrFilePath.Text) Then
                    TUtil.Status.Text = "Line Radio Upgrade Firmware..."
                    WS5.Master.Firmware.Upgrade(BuildInputs.WS5FwrDeviceIP.Text, BuildInputs.WS5FwrUserName.Text, BuildInputs.WS5FwrPassword.Text, BuildInputs.WS5FwrFilePath.Text, BuildInputs.WS5FwrNewVersion.Text)
                Else
                    Log.Add("Directory " & BuildInputs.WS5FwrFilePath.Text & " does not exist" & vbCrLf)
                End If

                If IO.File.Exists(BuildInputs.WS5LineCfgFilePath.Text) Then
                    TUtil.Status.Text = "Line Radio Upload Config..."
                    ' GroupID.Text is passed unvalidated, so an empty box reaches the upload as an
                    ' empty string.
                    WS5.Master.Config.Upload(BuildInputs.WS5CfgDeviceIP.Text, BuildInputs.WS5CfgUserName.Text, BuildInputs.WS5CfgPassword.Text, BuildInputs.WS5LineCfgFilePath.Text, GroupID.Text)
                Else
                    Log.Add("File " & BuildInputs.WS5LineCfgFilePath.Text & " does not exist" & vbCrLf)
                End If
            Else
                Log.Add("Ping to " & BuildInputs.WS5FwrDeviceIP.Text & " not returned" & vbCrLf)
                TUtil.Status.Text = "Line Radio ping not returned"
            End If
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
            TUtil.Status.Text = "Line Radio...done"
            Util.TBeep(1)
        End Try
    End Sub
#End Region
#Region "Remote"
    ''' <summary>
    ''' Calls the two phone steps directly rather than through ProgramPhone, so that wrapper's
    ''' "Program Phone" status and log markers do not appear for this button.
    ''' </summary>
    Private Sub ProgramPhone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProgramPhone.Click
        ProgramPhoneTel()
        ProgramPhoneRadio()
    End Sub

    ''' <summary>
    ''' Phone-end counterpart of ProgramLine, run by ProgramSystem after the line end.
    ''' </summary>
    Private Sub ProgramPhone()
        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
        Try
            TUtil.Status.Text = "Program Phone ..."
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()
            ProgramPhoneTel()
            ProgramPhoneRadio()
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
            TUtil.Status.Text = "Program Phone ... done"
            Util.TBeep(1)
        End Try
    End Sub
    Private Sub ProgramPhoneTel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProgramPhoneTel.Click
        ProgramPhoneTel()
    End Sub

    ''' <summary>
    ''' Mirrors ProgramLineTel but picks the Phone* configuration file names. The firmware and
    ''' configuration addresses, credentials and folder are the same fields the line step uses.
    ''' </summary>
    Private Sub ProgramPhoneTel()
        Dim model As String = String.Empty
        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
        Try

            TUtil.Status.Text = "Phone Tel Upload Firmware..."
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()

            Network.ARP.Clear()

            ' When the ping fails, the status message is replaced by the Finally's "done" text, so
            ' the log is the lasting record of the failure.
            If Util.Ping(BuildInputs.HT503FwrDeviceIP.Text) Then

                If IO.Directory.Exists(BuildInputs.HT503FwrFilePath.Text) Then
                    HT503.UpgradeFirmware(BuildInputs.HT503FwrServerIP.Text, BuildInputs.HT503FwrDeviceIP.Text, BuildInputs.HT503FwrPassword.Text, BuildInputs.HT503FwrFilePath.Text, BuildInputs.HT503FwrNewVersion.Text)
                Else
                    Log.Add("Directory " & BuildInputs.HT503FwrFilePath.Text & " does not exist" & vbCrLf)
                End If

                TUtil.Status.Text = "Phone Tel Upload Config..."
                ' Same selector values as the line step, mapped to the phone-side file names;
                ' unknown text again yields an empty name.
                Select Case ModelSelector.Text
                    Case "VoiceFax", "Voice/Fax"
                        model = BuildInputs.PhoneVoiceFaxFile.Text
                    Case "Modem"
                        model = BuildInputs.PhoneModemFile.Text
                    Case "RingDown"
                        model = BuildInputs.PhoneRingDownFile.Text
                    Case "PBX"
                        model = BuildInputs.PhonePBXFile.Text
                    Case Else
                        model = String.Empty
                End Select
                ' As in the line step, HT503CfgFilePath needs a trailing separator for the
                ' concatenated path to name the file.
                If IO.File.Exists(BuildInputs.HT503CfgFilePath.Text & model) Then
                    HT503.UploadConfiguration(BuildInputs.HT503CfgServerIP.Text, BuildInputs.HT503CfgDeviceIP.Text, mask, BuildInputs.HT503CfgPassword.Text, BuildInputs.HT503CfgFilePath.Text, model, BuildInputs.HT503CfgOutfile.Text, True)
                Else
                    Log.Add("File " & BuildInputs.HT503CfgFilePath.Text & model & " does not exist" & vbCrLf)
                End If
            Else
                Log.Add("Ping to " & BuildInputs.HT503FwrDeviceIP.Text & " not returned" & vbCrLf)
                TUtil.Status.Text = "Phone ping not returned"
            End If
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
            TUtil.Status.Text = "Phone Tel...done"
            Util.TBeep(1)
        End Try
    End Sub

    Private Sub ProgramPhoneRadio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProgramPhoneRadio.Click
        ProgramPhoneRadio()
    End Sub

    ''' <summary>
    ''' Phone-end radio step using the WS5.Remote members instead of WS5.Master, with the phone
    ''' configuration file and the same GroupID.
    ''' </summary>
    Private Sub ProgramPhoneRadio()
        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
        Try
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()
            Network.ARP.Clear()

            If Util.Ping(BuildInputs.WS5FwrDeviceIP.Text) Then
                If IO.File.Exists(BuildInputs.WS5FwrFilePath.Text) Then
                    TUtil.Status.Text = "Phone Radio Upgrade Firmware..."
                    ' Uses the same firmware file, credentials and version text as the line-end
                    ' radio.
                    WS5.Remote.Firmware.Upgrade(BuildInputs.WS5FwrDeviceIP.Text, BuildInputs.WS5FwrUserName.Text, BuildInputs.WS5FwrPassword.Text, BuildInputs.WS5FwrFilePath.Text, BuildInputs.WS5FwrNewVersion.Text)
                Else
                    Log.Add("Directory " & BuildInputs.WS5FwrFilePath.Text & " does not exist" & vbCrLf)
                End If

                If IO.File.Exists(BuildInputs.WS5PhoneCfgFilePath.Text) Then
                    TUtil.Status.Text = "Phone Radio Upload Config..."
                    ' Only the configuration file path differs from the line-end upload; device
                    ' address, user and password come from the shared WS5Cfg fields.
                    WS5.Remote.Config.Upload(BuildInputs.WS5CfgDeviceIP.Text, BuildInputs.WS5CfgUserName.Text, BuildInputs.WS5CfgPassword.Text, BuildInputs.WS5PhoneCfgFilePath.Text, GroupID.Text)
                Else
                    Log.Add("File " & BuildInputs.WS5PhoneCfgFilePath.Text & " does not exist" & vbCrLf)
                End If
            Else
                Log.Add("Ping to " & BuildInputs.WS5FwrDeviceIP.Text & " not returned" & vbCrLf)
                TUtil.Status.Text = "Line Radio ping not returned"
            End If
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() & vbCrLf)
            TUtil.Status.Text = "Phone Radio...done"
            Util.TBeep(1)
        End Try
    End Sub
#End Region

End Class
