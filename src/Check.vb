''' <summary>
''' Form that checks four networked devices: a master and a remote radio, and a master and a remote
''' telephone unit. The system scan only pings all four in turn and colours one LED per device green
''' or red. Each single-device scan pings first and stops with a message if there is no reply. If
''' the device answers, it connects (SSH for radios, HT503Telnet for telephone units), reads values
''' into text boxes and disconnects. All work runs on the UI thread, so scans bracket it with the
''' progress bar, wait cursor and disabled buttons, and call Me.Update to repaint between blocking
''' steps.
''' </summary>
Public Class Check

    ''' <summary>
    ''' Field initializers read these addresses from settings once, when the form is constructed;
    ''' settings changed later are not seen by this instance.
    ''' </summary>
    ReadOnly masterRadioIP As String = My.Settings.MasterRadioIP
    ReadOnly masterTelIP As String = My.Settings.MasterTelIP
    ReadOnly remoteRadioIP As String = My.Settings.RemoteRadioIP
    ReadOnly remoteTelIP As String = My.Settings.RemoteTelIP
    Dim user As String = "admin"
    Dim pass As String = "PASSWORD_PLACEHOLDER"
    ''' <summary>
    ''' Prompt strings are passed to each Connect call alongside the address and login; they are
    ''' public, so other code can change them before a scan.
    ''' </summary>
    Public radioPrompt As String = "#"
    Public telPrompt As String = ">"
    Private done As Boolean

    Private Sub Check_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Called before every connect or ping sequence so no second scan can start while one is
    ''' blocking; EnableButtons must run afterwards or the form stays locked.
    ''' </summary>
    Private Sub DisableButtons()
        btnSystemScan.Enabled = False
        btnMasterRadioScan.Enabled = False
        btnMasterTelScan.Enabled = False
        btnRemoteRadioScan.Enabled = False
        btnRemoteTelScan.Enabled = False
    End Sub

    Private Sub EnableButtons()
        btnSystemScan.Enabled = True
        btnMasterRadioScan.Enabled = True
        btnMasterTelScan.Enabled = True
        btnRemoteRadioScan.Enabled = True
        btnRemoteTelScan.Enabled = True
    End Sub

    Private Sub SystemScan_Click(sender As System.Object, e As System.EventArgs) Handles btnSystemScan.Click
        TUtil.Status.Text = "System Scan ..."
        TUtil.StartProgressBar()
        TUtil.StartWaitCursor()
        DisableButtons()
        ' Resetting all LEDs to gray first means a device whose ping is slow never keeps showing
        ' the previous scan's colour.
        LedMasterRadio.Color = Color.Gray
        LedMasterTel.Color = Color.Gray
        LedRemoteRadio.Color = Color.Gray
        LedRemoteTel.Color = Color.Gray
        Util.Wait(0.2)

        ' Pings run one after another; the Me.Update after each result repaints that LED
        ' immediately instead of only when all four are done.
        If (Util.Ping(masterRadioIP) = True) Then
            LedMasterRadio.Color = Color.Green
        Else
            LedMasterRadio.Color = Color.Red
        End If
        Me.Update()

        If (Util.Ping(masterTelIP) = True) Then
            LedMasterTel.Color = Color.Green
        Else
            LedMasterTel.Color = Color.Red
        End If
        Me.Update()

        If (Util.Ping(remoteRadioIP) = True) Then
            LedRemoteRadio.Color = Color.Green
        Else
            LedRemoteRadio.Color = Color.Red
        End If
        Me.Update()

        If (Util.Ping(remoteTelIP) = True) Then
            LedRemoteTel.Color = Color.Green
        Else
            LedRemoteTel.Color = Color.Red
        End If
        Me.Update()
        EnableButtons()
        TUtil.StopWaitCursor()
        TUtil.StopProgressBar()
        TUtil.Status.Text = "System Scan ... done"
    End Sub

    Private Sub MasterRadioScan_Click(sender As System.Object, e As System.EventArgs) Handles btnMasterRadioScan.Click
        TUtil.Status.Text = "Master Radio Scan ..."
        ' On no reply the else branch starts no progress bar or wait cursor and leaves buttons
        ' enabled; the radio fields are cleared only after a successful ping, so a failed scan
        ' keeps the previous values.
        If (Util.Ping(masterRadioIP) = True) Then
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()
            DisableButtons()
            Me.Update()
            ' Connect must come before the WS5.Master.Info reads, which are made between Connect
            ' and Disconnect.
            SSH.MasterRadio.Connect(masterRadioIP, user, pass, radioPrompt)
            MasterGroupID.Clear()
            MasterRSSI.Clear()
            MasterChannel.Clear()
            MasterGroupID.Text = WS5.Master.Info.SSID()
            Me.Update()
            MasterRSSI.Text = WS5.Master.Info.Signal()
            Me.Update()
            MasterChannel.Text = WS5.Master.Info.Channel()
            Me.Update()
            SSH.MasterRadio.Disconnect()
            EnableButtons()
            TUtil.StopWaitCursor()
            TUtil.StopProgressBar()
            TUtil.Status.Text = "Master Radio Scan ... done"
        Else
            TUtil.Status.Text = "Master Radio Scan ... failed"
            Util.Message("No response from Master Radio")
        End If

    End Sub

    Private Sub MasterTelScan_Click(sender As System.Object, e As System.EventArgs) Handles btnMasterTelScan.Click
        TUtil.Status.Text = "Master Tel Scan ..."
        ' Unlike the radio scans, this field is cleared before the ping, so a failed scan leaves
        ' it empty.
        MasterLineState.Clear()
        If (Util.Ping(masterTelIP) = True) Then
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()
            DisableButtons()
            Me.Update()
            ' The telephone login passes only the password, not the user name used for the radios.
            HT503.HT503Telnet.Connect(masterTelIP, pass, telPrompt)
            ' The master unit reports its FXO state, while the remote scan reads FXS.
            MasterLineState.Text = HT503.HT503Telnet.Status.FXO()
            Me.Update()
            HT503.HT503Telnet.Disconnect()
            EnableButtons()
            TUtil.StopWaitCursor()
            TUtil.StopProgressBar()
            TUtil.Status.Text = "Master Tel Scan ... done"
        Else
            TUtil.Status.Text = "Master Tel Scan ... failed"
            Util.Message("No response from Master Tel")

        End If
    End Sub

    Private Sub RemoteRadioScan_Click(sender As System.Object, e As System.EventArgs) Handles btnRemoteRadioScan.Click
        TUtil.Status.Text = "Remote Radio Scan ..."
        If (Util.Ping(remoteRadioIP) = True) Then
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()
            DisableButtons()
            Me.Update()
            ' Mirrors the master radio scan but uses the SSH.RemoteRadio session and WS5.Remote
            ' readers.
            SSH.RemoteRadio.Connect(remoteRadioIP, user, pass, radioPrompt)
            RemoteGroupID.Clear()
            RemoteRSSI.Clear()
            RemoteChannel.Clear()
            RemoteGroupID.Text = WS5.Remote.Info.SSID()
            Me.Update()
            RemoteRSSI.Text = WS5.Remote.Info.Signal()
            Me.Update()
            RemoteChannel.Text = WS5.Remote.Info.Channel()
            Me.Update()
            SSH.RemoteRadio.Disconnect()
            EnableButtons()
            TUtil.StopWaitCursor()
            TUtil.StopProgressBar()
            TUtil.Status.Text = "Remote Radio Scan ... done"
        Else
            TUtil.Status.Text = "Remote Radio Scan ... failed"
            Util.Message("No response from Remote Radio")
        End If
    End Sub

    Private Sub RemoteTelScan_Click(sender As System.Object, e As System.EventArgs) Handles btnRemoteTelScan.Click
        TUtil.Status.Text = "Remote Tel Scan ..."
        RemotePhoneState.Clear()
        If (Util.Ping(remoteTelIP) = True) Then
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()
            DisableButtons()
            Me.Update()
            ' Both telephone scans use the same HT503Telnet object; the disabled buttons keep the
            ' two scans from overlapping on it.
            HT503.HT503Telnet.Connect(remoteTelIP, pass, telPrompt)
            RemotePhoneState.Text = HT503.HT503Telnet.Status.FXS()
            Me.Update()
            HT503.HT503Telnet.Disconnect()
            EnableButtons()
            TUtil.StopWaitCursor()
            TUtil.StopProgressBar()
            TUtil.Status.Text = "Remote Tel Scan ... done"
        Else
            TUtil.Status.Text = "Remote Tel Scan ... failed"
            Util.Message("No response from Remote Tel")
        End If
    End Sub

End Class
