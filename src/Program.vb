''' <summary>
''' Drives a Windows Forms window that reads settings from, and pushes configuration files to, four
''' networked devices: a master and a remote radio and a master and a remote tel unit, each at an
''' address taken from application settings. Each upload routine follows the same gated path: log
''' entry, start the busy indicators, clear the ARP cache, ping the device, find and decrypt a .tcfg
''' file into UserAppDataPath\config as a .cfg, require a host address starting with "169", then
''' hand the decrypted file to a device-specific upload call. Factory uploads pick a fixed file from
''' the combo-box choice, and for radios they first rewrite the channel and txpower lines into .tmp
''' copies. Custom uploads decrypt whatever .tcfg the matching Browse button put in a text box. The
''' radio Get buttons fill the Get boxes and copy the SSID into the Set box, which the factory radio
''' upload later sends, and each Get and upload routine ends in a Finally that stops the indicators
''' and logs a closing "&lt;" line.
''' </summary>
Public Class Program

#Region " Constants "

    ''' <summary>
    ''' Device addresses are read from My.Settings once, when the form instance is built, so
    ''' changing the settings while this form is open has no effect on it. Each routine uses one of
    ''' these four addresses for its ping, its connect or info calls and its upload call alike.
    ''' </summary>
    ReadOnly masterRadioIP As String = My.Settings.MasterRadioIP
    ReadOnly masterTelIP As String = My.Settings.MasterTelIP
    ReadOnly remoteRadioIP As String = My.Settings.RemoteRadioIP
    ReadOnly remoteTelIP As String = My.Settings.RemoteTelIP

    ''' <summary>
    ''' Passed only to the tel upload calls, next to this machine's address and the tel device
    ''' address; the radio paths never use it.
    ''' </summary>
    Const mask As String = "255.255.0.0"
    ''' <summary>
    ''' user and pass serve both device kinds: the radio connect and upload calls receive both,
    ''' while the tel upload calls receive only pass.
    ''' </summary>
    Const user As String = "admin"
    Const pass As String = "<device-password>"

    ''' <summary>
    ''' Passed as the last argument of both radio connect calls, after the address, user and pass.
    ''' </summary>
    Const radioPrompt As String = "#"
    Const telPrompt As String = ">"


    ''' <summary>
    ''' Encrypted tel factory files, looked up under UserAppDataPath\config by the tel factory
    ''' routines. The two Tel Master names serve the master combo's "VoiceFax" and "Modem" choices,
    ''' and the two Tel Remote names serve the remote combo's.
    ''' </summary>
    Const TelLineVoiceFaxFileEncrypted As String = "Tel Master VoiceFax 2.0.0.0.tcfg"
    Const TelLineModemFileEncrypted As String = "Tel Master Modem 2.0.0.0.tcfg"
    Const TelPhoneVoiceFaxFileEncrypted As String = "Tel Remote VoiceFax 2.0.0.0.tcfg"
    Const TelPhoneModemFileEncrypted As String = "Tel Remote Modem 2.0.0.0.tcfg"

    ''' <summary>
    ''' Encrypted radio factory files.
    ''' </summary>
    Const RadioMasterZipLine58FileEncrypted As String = "Radio Master ZipLine58 2.0.0.0.tcfg"
    ''' <summary>
    ''' Only the master factory upload reads the Master name and only the remote factory upload
    ''' reads the Remote name; each is the sole file behind the one choice those combos accept.
    ''' </summary>
    Const RadioRemoteZipLine58FileEncrypted As String = "Radio Remote ZipLine58 2.0.0.0.tcfg"

    ''' <summary>
    ''' Decrypted outputs written next to the encrypted files.
    ''' </summary>
    Const TelLineVoiceFaxFileDecrypted As String = "Tel Master VoiceFax 2.0.0.0.cfg"
    ''' <summary>
    ''' Each decrypted name is its encrypted counterpart with the extension "tcfg" turned into
    ''' "cfg", the same change the custom paths make with Replace("tcfg", outFileExt).
    ''' </summary>
    Const TelLineModemFileDecrypted As String = "Tel Master Modem 2.0.0.0.cfg"
    Const TelPhoneVoiceFaxFileDecrypted As String = "Tel Remote VoiceFax 2.0.0.0.cfg"
    Const TelPhoneModemFileDecrypted As String = "Tel Remote Modem 2.0.0.0.cfg"

    ''' <summary>
    ''' The decrypted radio files are overwritten on each factory upload and then serve as input for
    ''' the channel and txpower substitutions.
    ''' </summary>
    Const RadioMasterZipLine58FileDecrypted As String = "Radio Master ZipLine58 2.0.0.0.cfg"
    Const RadioRemoteZipLine58FileDecrypted As String = "Radio Remote ZipLine58 2.0.0.0.cfg"

    ''' <summary>
    ''' Used two ways: as the replacement text when a custom file name's "tcfg" becomes "cfg", and
    ''' as an argument to each tel upload call.
    ''' </summary>
    Const outFileExt As String = "cfg"

    Private done As Boolean

#End Region

    ' RADIOS

    Private Sub MasterRadioGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasterRadioGet.Click


        ' Reads SSID, channel and power from the master radio into the Get boxes and copies the
        ' SSID into the Set box. The log entry is bracketed by "> " here and "< " in Finally, each
        ' with the method name found through reflection, so every run shows where it started and
        ' ended even after an error.
        Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        Try

            TUtil.Status.Text = "Master Radio Get Info..."
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()

            ' Clear current info
            tbMasterRadioSSIDGet.Clear()
            tbMasterRadioChannelGet.Clear()
            tbMasterRadioPowerGet.Clear()

            ' Forces a repaint so the cleared boxes show empty while the remaining steps run on
            ' the UI thread inside this click handler.
            Me.Update()

            ' Remove all arp entries
            Network.ARP.Clear()

            ' If the ping fails, the boxes stay empty and the failure goes to the log and status
            ' bar; unlike the upload handlers, no beep is given.
            If Util.Ping(masterRadioIP) Then

                ' Connect
                SSH.MasterRadio.Connect(masterRadioIP, user, pass, radioPrompt)

                ' Grab info and put it in appropriate boxes
                tbMasterRadioSSIDGet.Text = WS5.Master.Info.SSID()
                ' Copying the read SSID into the Set box is what lets a later factory upload
                ' resend the same SSID unless the user edits it first.
                tbMasterRadioSSIDSet.Text = tbMasterRadioSSIDGet.Text
                tbMasterRadioChannelGet.Text = WS5.Master.Info.Channel()
                tbMasterRadioPowerGet.Text = WS5.Master.Info.Power()

                ' Disconnect
                SSH.MasterRadio.Disconnect()

                ' Reached only if connect and all three info calls return; if any of them throws,
                ' the Catch runs instead and the status keeps its "Get Info..." text.
                TUtil.Status.Text = "Master Radio Get Info...done"

            Else

                Log.Add("Device Ping Failed: " + masterRadioIP.ToString + ControlChars.NewLine)
                TUtil.Status.Text = "Master Radio Ping not Returned"

            End If

        Catch ex As Exception

            ' Only the method name and stack trace are logged, not ex.Message, and the status bar
            ' is not updated here, so it still shows the text set at the start.
            Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)
            Log.Add(ex.StackTrace + ControlChars.NewLine)

        Finally

            ' Finally runs after success, after a handled failure branch and after an exception,
            ' so the busy indicators stop and the closing "< " line pairs with the entry line in
            ' every case.
            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        End Try

    End Sub

    ''' <summary>
    ''' Uploads the master radio's factory configuration. The chosen encrypted file is decrypted to
    ''' a .cfg, its channel and txpower lines are rewritten from the Set controls into two .tmp
    ''' files in turn, and the second .tmp is uploaded with the SSID from the Set box. A failed gate
    ''' (ping, file or host address) logs, sets the status and beeps with 0; reaching the upload
    ''' beeps with 1.
    ''' </summary>
    Private Sub MasterRadioFactoryUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasterRadioFactoryUpload.Click

        Dim file As String = String.Empty
        Dim myIP As String
        Dim ssid As String = String.Empty
        Dim power As String = String.Empty
        ' The two temp files form a chain: the decrypted .cfg feeds channelfile, channelfile feeds
        ' channelpowerfile, and only channelpowerfile is uploaded. Both are rewritten on each run.
        Dim channelfile As String = Application.UserAppDataPath + "\config\MasterFileChannel.tmp"
        Dim channelpowerfile As String = Application.UserAppDataPath + "\config\MasterFileChannelPower.tmp"

        Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        Try

            TUtil.Status.Text = "Master Radio Upload Factory Config..."
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()

            ' Remove all arp entries
            Network.ARP.Clear()

            ' Is the device pingable?
            If Util.Ping(masterRadioIP) Then

                ' Where is the file?
                Select Case cbMasterRadioFactory.Text

                    ' The only accepted choice, and the encrypted file name for it is built here;
                    ' any other combo text, including an empty one, falls to Case Else.
                    Case "ZipLine58"

                        ' Master config file
                        file = Application.UserAppDataPath + "\config\" + RadioMasterZipLine58FileEncrypted

                    ' File.Exists returns False for an empty path, so an unknown choice ends in
                    ' the "does not exist" branch with an empty file name in the message.
                    Case Else

                        file = String.Empty

                End Select

                ' Does the file exist?
                If System.IO.File.Exists(file) Then

                    ' Decrypt the file
                    Encryption.DecryptFile(Application.UserAppDataPath + "\config\" + RadioMasterZipLine58FileEncrypted, Application.UserAppDataPath + "\config\" + RadioMasterZipLine58FileDecrypted)
                    ' The .cfg output is overwritten on every run.
                    file = Application.UserAppDataPath + "\config\" + RadioMasterZipLine58FileDecrypted

                    ' Check the IP
                    myIP = Network.MyIP

                    ' Is it 169.254.*.*
                    If myIP.Substring(0, 3) = "169" Then

                        ' Reached only when the first three characters of this machine's address
                        ' are "169". An address beginning "192" yields "192" and goes to the Else
                        ' branch, and one shorter than three characters makes Substring throw into
                        ' the Catch. The SSID sent is whatever the Set box holds: the last Get's
                        ' value or the user's edit.
                        ssid = tbMasterRadioSSIDSet.Text
                        ' Replaces the text channel=149 from the decrypted file with the combo's
                        ' choice and writes the result to channelfile; choosing 157, for example,
                        ' gives channel=157.
                        Files.ReplaceStringInFile(file, channelfile, "channel=149", "channel=" + cbMasterRadioChannelSet.Text)
                        ' The chosen power is lowered by 4 before it is written: a choice of 23
                        ' gives txpower=19, and 17 gives txpower=13. Non-numeric text, or a value
                        ' outside the Int16 range, makes Convert.ToInt16 throw into the Catch
                        ' after channelfile is written but before anything is uploaded.
                        power = Convert.ToString(Convert.ToInt16(cbMasterRadioPowerSet.Text) - 4)
                        ' Reads channelfile rather than the decrypted file, so the channel change
                        ' from the line above carries into channelpowerfile along with the new
                        ' txpower.
                        Files.ReplaceStringInFile(channelfile, channelpowerfile, "txpower=19", "txpower=" + power)

                        ' The upload call is given the address and credentials directly; this path
                        ' makes no connect call of its own first.
                        WS5.Master.Config.Upload(masterRadioIP, user, pass, channelpowerfile, ssid)

                        TUtil.Status.Text = "Master Radio Upload Factory Config...done"
                        ' TBeep(1) marks the one success end of each upload routine and each
                        ' failure branch calls TBeep(0); an exception that reaches the Catch gives
                        ' no beep.
                        Util.TBeep(1)

                    Else

                        ' By this point the file has already been decrypted, so a wrong host
                        ' address still leaves a fresh .cfg in the config folder.
                        Log.Add("Bad host IP " + myIP + ControlChars.NewLine)
                        TUtil.Status.Text = "Bad host IP " + myIP
                        Util.TBeep(0)

                    End If

                Else

                    Log.Add("File " + file + " does not exist" + ControlChars.NewLine)
                    TUtil.Status.Text = "Master Radio " + file + " does not exist"
                    Util.TBeep(0)

                End If

            Else

                Log.Add("Ping to " + masterRadioIP + " not returned" + ControlChars.NewLine)
                TUtil.Status.Text = "Master Radio ping not returned"
                Util.TBeep(0)

            End If

        Catch ex As Exception

            Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)
            Log.Add(ex.StackTrace + ControlChars.NewLine)

        Finally

            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        End Try

    End Sub

    ''' <summary>
    ''' Fills the master radio custom box from Files.BrowseFilename, started at c:\ with a *.tcfg
    ''' filter. The custom upload reads only that box, so a path typed by hand works the same way.
    ''' </summary>
    Private Sub MasterRadioBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasterRadioBrowse.Click

        TUtil.StartAppStartingCursor()
        TUtil.StartProgressBar()
        TUtil.Status.Text = "Browse Master Radio Config File ..."
        TUtil.Update()

        tbMasterRadioCustomFilename.Text = Files.BrowseFilename("c:\", "*.tcfg")

        TUtil.StopWaitCursor()
        TUtil.StopProgressBar()
        TUtil.Status.Text = "Browse Master Radio Config File ... done"

    End Sub

    ''' <summary>
    ''' Uploads a user-chosen encrypted file to the master radio. The file named in the custom box
    ''' is decrypted into UserAppDataPath\config under the same name with "tcfg" replaced by "cfg",
    ''' the radio's current SSID is read over a short session, and the decrypted copy is uploaded
    ''' with that SSID. No channel or power substitution is done on this path.
    ''' </summary>
    Private Sub MasterRadioCustomUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasterRadioCustomUpload.Click

        Dim file As String = String.Empty
        Dim myIP As String
        ' Ends up as the decrypted file's bare name: "D:\cfgs\Site A.tcfg" becomes "Site A.tcfg"
        ' and then "Site A.cfg". Replace changes every occurrence, so "tcfg-old.tcfg" becomes
        ' "cfg-old.cfg", and a name without "tcfg" keeps its name in the config folder.
        Dim file2upload As String = String.Empty
        Dim ssid As String = String.Empty

        Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        Try

            TUtil.Status.Text = "Master Radio Upload Custom Config..."
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()

            ' Remove all arp entries
            Network.ARP.Clear()

            ' Is the device pingable?
            If Util.Ping(masterRadioIP) Then

                ' Where is the file?
                ' For custom config file operation, variable file is set with the user-entered information on the form
                file = tbMasterRadioCustomFilename.Text

                ' Does the file exist?
                If System.IO.File.Exists(file) Then

                    ' We need only the filename last item before the last "\" beyond the path
                    ' This file name is then populated with the correct extension and file is then set to copy to temp
                    file2upload = System.IO.Path.GetFileName(tbMasterRadioCustomFilename.Text)

                    ' After the correct filename is determined the path is prepended as well as the correct extension appended
                    file2upload = file2upload.Replace("tcfg", outFileExt)

                    ' Decrypt the file, replacing extension tcfg with cfg before specifying output copy destination
                    Encryption.DecryptFile(file, System.Windows.Forms.Application.UserAppDataPath + "\config\" + file2upload)

                    ' Finally the correct local path, file name and and extension is set
                    file = System.Windows.Forms.Application.UserAppDataPath + "\config\" + file2upload

                    ' Check the IP
                    myIP = Network.MyIP

                    ' Is it 169.254.*.*
                    If myIP.Substring(0, 3) = "169" Then


                        ' Connect
                        SSH.MasterRadio.Connect(masterRadioIP, user, pass, radioPrompt)

                        ' The SSID comes from the radio itself, not from the Set box, so the
                        ' upload receives the SSID the device reports now. The session is closed
                        ' again before the upload call.
                        ssid = WS5.Master.Info.SSID()

                        ' Disconnect
                        SSH.MasterRadio.Disconnect()


                        ' Receives the full path of the decrypted copy in the config folder, not
                        ' the user's original .tcfg.
                        WS5.Master.Config.Upload(masterRadioIP, user, pass, file, ssid)

                        TUtil.Status.Text = "Master Radio Upload Custom Config...done"
                        Util.TBeep(1)

                    Else

                        Log.Add("Bad host IP " + myIP + ControlChars.NewLine)
                        TUtil.Status.Text = "Bad host IP " + myIP
                        Util.TBeep(0)

                    End If

                Else

                    ' If the custom box is empty or names a missing file, this branch reports the
                    ' box text exactly as entered.
                    Log.Add("File " + file + " does not exist" + ControlChars.NewLine)
                    TUtil.Status.Text = "Master Radio " + file + " does not exist"
                    Util.TBeep(0)

                End If

            Else

                Log.Add("Ping to " + masterRadioIP + " not returned" + ControlChars.NewLine)
                TUtil.Status.Text = "Master Radio ping not returned"
                Util.TBeep(0)

            End If

        Catch ex As Exception

            Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)
            Log.Add(ex.StackTrace + ControlChars.NewLine)

        Finally

            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        End Try

    End Sub

    ''' <summary>
    ''' Same steps as the master Get, against the remote radio's address and its own connection and
    ''' info calls; the read SSID is likewise copied into the remote Set box for the remote factory
    ''' upload.
    ''' </summary>
    Private Sub RemoteRadioGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteRadioGet.Click


        Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        Try

            TUtil.Status.Text = "Remote Radio Get Info..."
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()

            ' Clear current info
            tbRemoteRadioSSIDGet.Clear()
            tbRemoteRadioChannelGet.Clear()
            tbRemoteRadioPowerGet.Clear()
            Me.Update()

            ' Remove all arp entries
            Network.ARP.Clear()


            ' As in the master Get, a failed ping only logs and sets the status, with no beep.
            If Util.Ping(remoteRadioIP) Then

                ' Connect
                SSH.RemoteRadio.Connect(remoteRadioIP, user, pass, radioPrompt)

                ' Grab info and put it in appropriate boxes
                tbRemoteRadioSSIDGet.Text = WS5.Remote.Info.SSID()
                tbRemoteRadioSSIDSet.Text = tbRemoteRadioSSIDGet.Text
                tbRemoteRadioChannelGet.Text = WS5.Remote.Info.Channel()
                tbRemoteRadioPowerGet.Text = WS5.Remote.Info.Power()

                ' Disconnect
                SSH.RemoteRadio.Disconnect()

                TUtil.Status.Text = "Remote Radio Get Info...done"

            Else

                Log.Add("Device Ping Failed: " + remoteRadioIP.ToString + ControlChars.NewLine)
                TUtil.Status.Text = "Remote Radio Ping not Returned"

            End If

        Catch ex As Exception

            Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)
            Log.Add(ex.StackTrace + ControlChars.NewLine)

        Finally

            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        End Try

    End Sub

    ''' <summary>
    ''' Uploads the remote radio factory file. Unlike the master path, only the txpower line is
    ''' rewritten, so the channel value in the decrypted file is uploaded as it stands. The one temp
    ''' file, channelfile, holds the copy with the new power value.
    ''' </summary>
    Private Sub RemoteRadioFactoryUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteRadioFactoryUpload.Click

        Dim file As String = String.Empty
        Dim myIP As String
        Dim ssid As String = String.Empty
        Dim power As String = String.Empty
        ' Overwritten on each run; its contents are what the upload sends.
        Dim channelfile As String = Application.UserAppDataPath + "\config\RemoteFileChannelPower.tmp"

        Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        Try

            TUtil.Status.Text = "Remote Radio Upload Factory Config..."
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()

            ' Remove all arp entries
            Network.ARP.Clear()

            ' Is the device pingable?
            If Util.Ping(remoteRadioIP) Then

                ' Where is the file?
                Select Case cbRemoteRadioFactory.Text

                    ' The only accepted choice; any other combo text falls to Case Else and ends
                    ' in the "does not exist" branch with an empty name.
                    Case "ZipLine58"

                        ' Remote config file
                        file = Application.UserAppDataPath + "\config\" + RadioRemoteZipLine58FileEncrypted

                    Case Else

                        file = String.Empty

                End Select

                ' Does the file exist?
                If System.IO.File.Exists(file) Then

                    ' Decrypt the file
                    Encryption.DecryptFile(Application.UserAppDataPath + "\config\" + RadioRemoteZipLine58FileEncrypted, Application.UserAppDataPath + "\config\" + RadioRemoteZipLine58FileDecrypted)
                    ' The decrypted output is overwritten on every run, as on the master side.
                    file = Application.UserAppDataPath + "\config\" + RadioRemoteZipLine58FileDecrypted

                    ' Check the IP
                    myIP = Network.MyIP

                    ' Is it 169.254.*.*
                    If myIP.Substring(0, 3) = "169" Then

                        ssid = tbRemoteRadioSSIDSet.Text
                        ' Same offset as the master path: a choice of 20 gives txpower=16. A
                        ' non-numeric choice throws into the Catch before channelfile is written.
                        power = Convert.ToString(Convert.ToInt16(cbRemoteRadioPowerSet.Text) - 4)
                        Files.ReplaceStringInFile(file, channelfile, "txpower=19", "txpower=" + power)

                        ' Uploads channelfile, the only copy that carries the new power value.
                        WS5.Remote.Config.Upload(remoteRadioIP, user, pass, channelfile, ssid)

                        TUtil.Status.Text = "Remote Radio Upload Factory Config...done"
                        Util.TBeep(1)

                    Else

                        Log.Add("Bad host IP " + myIP + ControlChars.NewLine)
                        TUtil.Status.Text = "Bad host IP " + myIP
                        Util.TBeep(0)

                    End If

                Else

                    Log.Add("File " + file + " does not exist" + ControlChars.NewLine)
                    TUtil.Status.Text = "Remote Radio " + file + " does not exist"
                    Util.TBeep(0)

                End If

            Else

                Log.Add("Ping to " + remoteRadioIP + " not returned" + ControlChars.NewLine)
                TUtil.Status.Text = "Remote Radio ping not returned"
                Util.TBeep(0)

            End If

        Catch ex As Exception

            Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)
            Log.Add(ex.StackTrace + ControlChars.NewLine)

        Finally

            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        End Try

    End Sub

    ''' <summary>
    ''' Same as the master radio browse, but it fills the remote radio custom box.
    ''' </summary>
    Private Sub RemoteRadioBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteRadioBrowse.Click

        TUtil.StartAppStartingCursor()
        TUtil.StartProgressBar()
        TUtil.Status.Text = "Browse Remote Radio Config File ..."
        TUtil.Update()

        tbRemoteRadioCustomFilename.Text = Files.BrowseFilename("c:\", "*.tcfg")

        TUtil.StopWaitCursor()
        TUtil.StopProgressBar()
        TUtil.Status.Text = "Browse Remote Radio Config File ... done"

    End Sub

    ''' <summary>
    ''' Remote mirror of the master custom radio upload. It decrypts the chosen file into the config
    ''' folder under its name with "cfg", reads the SSID from the remote radio, then uploads the
    ''' decrypted copy with it.
    ''' </summary>
    Private Sub RemoteRadioCustomUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteRadioCustomUpload.Click

        Dim file As String = String.Empty
        Dim myIP As String
        Dim file2upload As String = String.Empty
        Dim ssid As String = String.Empty

        Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        Try

            TUtil.Status.Text = "Remote Radio Upload Custom Config..."
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()

            ' Remove all arp entries
            Network.ARP.Clear()

            ' Is the device pingable?
            If Util.Ping(remoteRadioIP) Then

                ' Where is the file?
                ' For custom config file operation, variable file is set with the user-entered information on the form
                file = tbRemoteRadioCustomFilename.Text

                ' Does the file exist?
                If System.IO.File.Exists(file) Then

                    ' We need only the filename last item before the last "\" beyond the path
                    ' This file name is then populated with the correct extension and file is then set to copy to temp
                    file2upload = System.IO.Path.GetFileName(tbRemoteRadioCustomFilename.Text)

                    ' After the correct filename is determined the path is prepended as well as the correct extension appended
                    file2upload = file2upload.Replace("tcfg", outFileExt)

                    ' Decrypt the file, replacing extension tcfg with cfg before specifying output copy destination
                    Encryption.DecryptFile(file, System.Windows.Forms.Application.UserAppDataPath + "\config\" + file2upload)

                    ' Finally the correct local path, file name and and extension is set
                    file = System.Windows.Forms.Application.UserAppDataPath + "\config\" + file2upload

                    ' Check the IP
                    myIP = Network.MyIP

                    ' Is it 169.254.*.*
                    If myIP.Substring(0, 3) = "169" Then

                        ' Connect
                        SSH.RemoteRadio.Connect(remoteRadioIP, user, pass, radioPrompt)

                        ' Read from the device, so the upload receives the SSID the remote radio
                        ' reports now, not the remote Set box value.
                        ssid = WS5.Remote.Info.SSID()

                        ' Disconnect
                        SSH.RemoteRadio.Disconnect()

                        ' Receives the decrypted copy's full path in the config folder.
                        WS5.Remote.Config.Upload(remoteRadioIP, user, pass, file, ssid)

                        TUtil.Status.Text = "Remote Radio Upload Custom Config...done"
                        Util.TBeep(1)

                    Else

                        Log.Add("Bad host IP " + myIP + ControlChars.NewLine)
                        TUtil.Status.Text = "Bad host IP " + myIP
                        Util.TBeep(0)

                    End If

                Else

                    Log.Add("File " + file + " does not exist" + ControlChars.NewLine)
                    TUtil.Status.Text = "Remote Radio " + file + " does not exist"
                    Util.TBeep(0)

                End If

            Else

                Log.Add("Ping to " + remoteRadioIP + " not returned" + ControlChars.NewLine)
                TUtil.Status.Text = "Remote Radio ping not returned"
                Util.TBeep(0)

            End If

        Catch ex As Exception

            Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)
            Log.Add(ex.StackTrace + ControlChars.NewLine)

        Finally

            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        End Try

    End Sub

    ' TELS

    Private Sub MasterFactory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasterTelFactory.Click

        ' Delegates to the routine below, which takes no event arguments; the other three tel
        ' buttons are wired the same way.
        ProgramMasterTelFactory()

    End Sub

    ''' <summary>
    ''' Uploads a master tel factory file chosen by the combo ("VoiceFax" or "Modem"). The encrypted
    ''' file is decrypted only if it exists, after which file holds the decrypted name. Folder and
    ''' name are kept apart and passed separately to the tel upload call, together with this
    ''' machine's address, the device address, the mask, pass and outFileExt.
    ''' </summary>
    Private Sub ProgramMasterTelFactory()

        Dim pathToConfigFiles As String = String.Empty
        Dim file As String = String.Empty
        Dim myIP As String

        Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        Try

            TUtil.Status.Text = "Master Tel Upload Factory Config..."
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()

            ' Remove all arp entries
            Network.ARP.Clear()

            ' Is the device pingable?
            If Util.Ping(masterTelIP) Then

                ' Where is the file?
                Select Case cbMasterTelFactory.Text

                    Case "VoiceFax"

                        ' Master config file
                        pathToConfigFiles = Application.UserAppDataPath + "\config\"
                        ' file starts as the encrypted name; if that file is missing it keeps that
                        ' name, and the later existence check fails with the .tcfg name in the
                        ' message.
                        file = TelLineVoiceFaxFileEncrypted
                        If System.IO.File.Exists(pathToConfigFiles + file) = True Then

                            Encryption.DecryptFile(Application.UserAppDataPath + "\config\" + TelLineVoiceFaxFileEncrypted, Application.UserAppDataPath + "\config\" + TelLineVoiceFaxFileDecrypted)
                            ' From here on the later existence check applies to the decrypted
                            ' output, so a decryption that returns without writing the file still
                            ' ends in "does not exist".
                            file = TelLineVoiceFaxFileDecrypted

                        End If

                    Case "Modem"

                        ' Master config file
                        pathToConfigFiles = Application.UserAppDataPath + "\config\"
                        file = TelLineModemFileEncrypted
                        If System.IO.File.Exists(pathToConfigFiles + file) = True Then

                            Encryption.DecryptFile(Application.UserAppDataPath + "\config\" + TelLineModemFileEncrypted, Application.UserAppDataPath + "\config\" + TelLineModemFileDecrypted)
                            ' Same switch to the decrypted name as in the VoiceFax case.
                            file = TelLineModemFileDecrypted

                        End If

                    Case Else

                        ' Empty folder and name make the combined path empty, which File.Exists
                        ' reports as False.
                        pathToConfigFiles = String.Empty
                        file = String.Empty

                End Select

                ' Does the file exist?
                If System.IO.File.Exists(pathToConfigFiles + file) Then

                    ' Check the IP
                    myIP = Network.MyIP

                    ' Is it 169.254.*.*
                    If myIP.Substring(0, 3) = "169" Then

                        ' Upload the configuration
                        HT503.UploadConfiguration(myIP, masterTelIP, mask, pass, pathToConfigFiles, file, outFileExt, True)

                        ' The tel upload received this machine's address as its first argument, so
                        ' the value that passed the "169" check is the one it used.
                        TUtil.Status.Text = "Master Tel Upload Factory Config...done"
                        Util.TBeep(1)

                    Else

                        Log.Add("Bad host IP " + myIP + ControlChars.NewLine)
                        TUtil.Status.Text = "Bad host IP " + myIP
                        Util.TBeep(0)

                    End If

                Else

                    ' file is whichever name the Select left: the encrypted name if that was
                    ' missing, the decrypted name if decryption ran, or empty for an unknown
                    ' choice.
                    Log.Add("File " + file + " does not exist" + ControlChars.NewLine)
                    TUtil.Status.Text = "Master Tel " + file + " does not exist"
                    Util.TBeep(0)

                End If

            Else

                Log.Add("Ping to " + masterTelIP + " not returned" + ControlChars.NewLine)
                TUtil.Status.Text = "Master Tel ping not returned"
                Util.TBeep(0)

            End If

        Catch ex As Exception

            Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)
            Log.Add(ex.StackTrace + ControlChars.NewLine)

        Finally

            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        End Try

    End Sub

    ''' <summary>
    ''' Fills the master tel custom box, using the same browse start folder and filter as the radio
    ''' buttons.
    ''' </summary>
    Private Sub MasterTelBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasterTelBrowse.Click

        TUtil.StartAppStartingCursor()
        TUtil.StartProgressBar()
        TUtil.Status.Text = "Browse Master Tel Config File ..."
        TUtil.Update()

        tbMasterTelCustomFilename.Text = Files.BrowseFilename("c:\", "*.tcfg")

        TUtil.StopWaitCursor()
        TUtil.StopProgressBar()
        TUtil.Status.Text = "Browse Master Tel Config File ... done"

    End Sub

    Private Sub MasterCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasterTelCustomUpload.Click

        ' Delegates to the routine below.
        ProgramMasterTelCustom()

    End Sub

    ''' <summary>
    ''' Uploads a user-chosen encrypted file to the master tel unit. The box's file is decrypted
    ''' into the config folder under its name with "tcfg" replaced by "cfg". The tel upload call
    ''' then gets that folder and that bare name as separate arguments, with the other arguments as
    ''' in the factory routine.
    ''' </summary>
    Private Sub ProgramMasterTelCustom()

        Dim file As String = String.Empty
        Dim myIP As String
        Dim file2upload As String = String.Empty
        Dim pathToConfigFiles As String = String.Empty

        Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        Try

            TUtil.Status.Text = "Master Tel Upload Custom Config..."
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()

            ' Remove all arp entries
            Network.ARP.Clear()

            ' Is the device pingable?
            If Util.Ping(masterTelIP) Then

                ' Where is the file?
                ' For custom config file operation, variable file is set with the user-entered information on the form
                file = tbMasterTelCustomFilename.Text

                ' Does the file exist?
                If System.IO.File.Exists(file) Then

                    ' Decrypt the file
                    ' We need only the filename last item before the last "\" beyond the path
                    ' This file name is then populated with the correct extension and file is then set to copy to temp
                    file2upload = System.IO.Path.GetFileName(tbMasterTelCustomFilename.Text)

                    ' After the correct filename is determined the path is prepended as well as the correct extension appended
                    file2upload = file2upload.Replace("tcfg", outFileExt)

                    ' Decrypt the file, replacing extension tcfg with cfg before specifying output copy destination
                    Encryption.DecryptFile(file, System.Windows.Forms.Application.UserAppDataPath + "\config\" + file2upload)

                    ' Finally the correct local path, file name and and extension is set
                    pathToConfigFiles = System.Windows.Forms.Application.UserAppDataPath + "\config\"

                    ' Check the IP
                    myIP = Network.MyIP

                    ' Is it 169.254.*.*
                    If myIP.Substring(0, 3) = "169" Then

                        ' Upload the configuration
                        HT503.UploadConfiguration(myIP, masterTelIP, mask, pass, pathToConfigFiles, file2upload, outFileExt, True)

                        ' Success is reported only after the upload call returns; if it throws,
                        ' the Catch logs the stack trace and no beep is given.
                        TUtil.Status.Text = "Master Tel Upload Custom Config...done"
                        Util.TBeep(1)

                    Else

                        Log.Add("Bad host IP " + myIP + ControlChars.NewLine)
                        TUtil.Status.Text = "Bad host IP " + myIP
                        Util.TBeep(0)

                    End If

                Else

                    Log.Add("File " + file + " does not exist" + ControlChars.NewLine)
                    TUtil.Status.Text = "Master Tel " + file + " does not exist"
                    Util.TBeep(0)

                End If

            Else

                Log.Add("Ping to " + masterTelIP + " not returned" + ControlChars.NewLine)
                TUtil.Status.Text = "Master Tel ping not returned"
                Util.TBeep(0)

            End If

        Catch ex As Exception

            Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)
            Log.Add(ex.StackTrace + ControlChars.NewLine)

        Finally

            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        End Try

    End Sub


    Private Sub RemoteFactory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteTelFactory.Click

        ' Delegates to the routine below.
        ProgramRemoteTelFactory()

    End Sub

    ''' <summary>
    ''' Remote mirror of the master tel factory routine, using the Tel Remote files and the remote
    ''' tel address with the same mask, pass and outFileExt.
    ''' </summary>
    Private Sub ProgramRemoteTelFactory()

        Dim pathToConfigFiles As String = String.Empty
        Dim file As String = String.Empty
        Dim myIP As String

        Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        Try

            TUtil.Status.Text = "Remote Tel Upload Factory Config..."
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()

            ' Remove all arp entries
            Network.ARP.Clear()

            ' Is the device pingable?
            If Util.Ping(remoteTelIP) Then

                ' Where is the file?
                Select Case cbRemoteTelFactory.Text

                    Case "VoiceFax"

                        ' Remote config file
                        pathToConfigFiles = Application.UserAppDataPath + "\config\"
                        file = TelPhoneVoiceFaxFileEncrypted
                        ' As on the master side, decryption runs only if the encrypted file
                        ' exists, and file switches to the decrypted name only then.
                        If System.IO.File.Exists(pathToConfigFiles + file) = True Then

                            Encryption.DecryptFile(Application.UserAppDataPath + "\config\" + TelPhoneVoiceFaxFileEncrypted, Application.UserAppDataPath + "\config\" + TelPhoneVoiceFaxFileDecrypted)
                            file = TelPhoneVoiceFaxFileDecrypted

                        End If

                    Case "Modem"

                        ' Remote config file
                        pathToConfigFiles = Application.UserAppDataPath + "\config\"
                        file = TelPhoneModemFileEncrypted
                        If System.IO.File.Exists(pathToConfigFiles + file) = True Then

                            Encryption.DecryptFile(Application.UserAppDataPath + "\config\" + TelPhoneModemFileEncrypted, Application.UserAppDataPath + "\config\" + TelPhoneModemFileDecrypted)
                            file = TelPhoneModemFileDecrypted

                        End If

                    Case Else

                        pathToConfigFiles = String.Empty
                        file = String.Empty

                End Select

                ' Does the file exist?
                If System.IO.File.Exists(pathToConfigFiles + file) Then

                    ' Check the IP
                    myIP = Network.MyIP

                    ' Is it 169.254.*.*
                    If myIP.Substring(0, 3) = "169" Then

                        ' Upload the configuration
                        HT503.UploadConfiguration(myIP, remoteTelIP, mask, pass, pathToConfigFiles, file, outFileExt, True)

                        ' This machine's address was checked against "169" just before and is
                        ' passed as the first argument of the upload above.
                        TUtil.Status.Text = "Remote Tel Upload Factory Config...done"
                        Util.TBeep(1)

                    Else

                        Log.Add("Bad host IP " + myIP + ControlChars.NewLine)
                        TUtil.Status.Text = "Bad host IP " + myIP
                        Util.TBeep(0)

                    End If

                Else

                    Log.Add("File " + file + " does not exist" + ControlChars.NewLine)
                    TUtil.Status.Text = "Remote Tel " + file + " does not exist"
                    Util.TBeep(0)

                End If

            Else

                Log.Add("Ping to " + remoteTelIP + " not returned" + ControlChars.NewLine)
                TUtil.Status.Text = "Remote Tel ping not returned"
                Util.TBeep(0)

            End If

        Catch ex As Exception

            Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)
            Log.Add(ex.StackTrace + ControlChars.NewLine)

        Finally

            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        End Try

    End Sub

    ''' <summary>
    ''' Fills the remote tel custom box, using the same browse start folder and filter as the other
    ''' Browse buttons.
    ''' </summary>
    Private Sub RemoteTelBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteTelBrowse.Click

        TUtil.StartAppStartingCursor()
        TUtil.StartProgressBar()
        TUtil.Status.Text = "Browse Remote Tel Config File ..."
        TUtil.Update()

        tbRemoteTelCustomFilename.Text = Files.BrowseFilename("c:\", "*.tcfg")

        TUtil.StopWaitCursor()
        TUtil.StopProgressBar()
        TUtil.Status.Text = "Browse Remote Tel Config File ... done"

    End Sub


    Private Sub RemoteCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteTelCustomUpload.Click

        ' Delegates to the routine below.
        ProgramRemoteTelCustom()

    End Sub

    ''' <summary>
    ''' Remote mirror of the master tel custom routine: it decrypts the remote tel box's file into
    ''' the config folder under its name with "tcfg" replaced by "cfg", then passes folder and bare
    ''' name to the tel upload call for the remote tel address.
    ''' </summary>
    Private Sub ProgramRemoteTelCustom()

        Dim file As String = String.Empty
        Dim myIP As String
        Dim file2upload As String = String.Empty
        Dim pathToConfigFiles As String = String.Empty

        Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        Try

            TUtil.Status.Text = "Remote Tel Upload Custom Config..."
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()

            ' Remove all arp entries
            Network.ARP.Clear()

            ' Is the device pingable?
            If Util.Ping(remoteTelIP) Then

                ' Where is the file?
                ' For custom config file operation, variable file is set with the user-entered information on the form
                file = tbRemoteTelCustomFilename.Text

                ' Does the file exist?
                If System.IO.File.Exists(file) Then

                    ' Decrypt the file
                    ' We need only the filename last item before the last "\" beyond the path
                    ' This file name is then populated with the correct extension and file is then set to copy to temp
                    file2upload = System.IO.Path.GetFileName(tbRemoteTelCustomFilename.Text)

                    ' After the correct filename is determined the path is prepended as well as the correct extension appended
                    file2upload = file2upload.Replace("tcfg", outFileExt)

                    ' Decrypt the file, replacing extension tcfg with cfg before specifying output copy destination
                    Encryption.DecryptFile(file, System.Windows.Forms.Application.UserAppDataPath + "\config\" + file2upload)

                    ' Finally the correct local path, file name and and extension is set
                    pathToConfigFiles = System.Windows.Forms.Application.UserAppDataPath + "\config\"

                    ' Check the IP
                    myIP = Network.MyIP

                    ' Is it 169.254.*.*
                    If myIP.Substring(0, 3) = "169" Then

                        ' Upload the configuration
                        HT503.UploadConfiguration(myIP, remoteTelIP, mask, pass, pathToConfigFiles, file2upload, outFileExt, True)

                        ' Reached only after the upload call returns; an exception from it lands
                        ' in the Catch, which logs the stack trace and gives no beep.
                        TUtil.Status.Text = "Remote Tel Upload Custom Config...done"
                        Util.TBeep(1)

                    Else

                        Log.Add("Bad host IP " + myIP + ControlChars.NewLine)
                        TUtil.Status.Text = "Bad host IP " + myIP
                        Util.TBeep(0)

                    End If

                Else

                    Log.Add("File " + file + " does not exist" + ControlChars.NewLine)
                    TUtil.Status.Text = "Remote Tel " + file + " does not exist"
                    Util.TBeep(0)

                End If

            Else

                Log.Add("Ping to " + remoteTelIP + " not returned" + ControlChars.NewLine)
                TUtil.Status.Text = "Remote Tel ping not returned"
                Util.TBeep(0)

            End If

        Catch ex As Exception

            Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)
            Log.Add(ex.StackTrace + ControlChars.NewLine)

        Finally

            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + ControlChars.NewLine)

        End Try

    End Sub

End Class
