''' <summary>
''' The installer's signal check: each Start button reads its radio's signal over SSH and shows it
''' in the box and on the gauge, with the lowest and highest reading since the screen opened.
''' </summary>
Public Class Install

    ''' <summary>
    ''' Both addresses come from the application settings when the form is created, so a changed
    ''' setting applies from the next instance of this screen on.
    ''' </summary>
    ReadOnly masterRadioIP As String = My.Settings.MasterRadioIP
    ReadOnly remoteRadioIP As String = My.Settings.RemoteRadioIP
    ''' <summary>
    ''' The same login goes to both radios, and "#" is passed to Connect as the prompt, the same
    ''' prompt WS5.Radio.Upgrade uses.
    ''' </summary>
    Dim user As String = "admin"
    Dim pass As String = "PASSWORD_PLACEHOLDER"
    Dim radioPrompt As String = "#"
    ''' <summary>
    ''' Nullable, so "no reading yet" differs from a reading of 0; they last as long as the form and
    ''' ShowSignal updates them by reference.
    ''' </summary>
    Dim masterLowest, masterHighest, remoteLowest, remoteHighest As Integer?

    Private Sub MasterRadioStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasterRadioStart.Click
        TUtil.Status.Text = "Master Radio Signal ..."
        ' A radio that doesn't answer one ping gets only the failure status and a message, with no
        ' SSH attempt.
        If Util.Ping(masterRadioIP) Then
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()
            btnMasterRadioStart.Enabled = False
            ' Repaints now, so the disabled button and status text show before the SSH calls
            ' below.
            Me.Update()
            SSH.MasterRadio.Connect(masterRadioIP, user, pass, radioPrompt)
            ' Signal reads mca-status over the session SSH.MasterRadio just opened, so it has to
            ' sit between Connect and Disconnect; a reply without the signal key gives "0".
            tbMasterRadioSignal.Text = WS5.Master.Info.Signal()
            SSH.MasterRadio.Disconnect()
            ShowSignal(tbMasterRadioSignal.Text, gaugeMasterRadio, masterLowest, masterHighest)
            btnMasterRadioStart.Enabled = True
            TUtil.StopWaitCursor()
            TUtil.StopProgressBar()
            TUtil.Status.Text = "Master Radio Signal ... done"
        Else
            TUtil.Status.Text = "Master Radio Signal ... failed"
            Util.Message("No response from Master Radio")
        End If
    End Sub

    Private Sub RemoteRadioStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteRadioStart.Click
        TUtil.Status.Text = "Remote Radio Signal ..."
        If Util.Ping(remoteRadioIP) Then
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()
            btnRemoteRadioStart.Enabled = False
            Me.Update()
            SSH.RemoteRadio.Connect(remoteRadioIP, user, pass, radioPrompt)
            tbRemoteRadioSignal.Text = WS5.Remote.Info.Signal()
            SSH.RemoteRadio.Disconnect()
            ' Remote keeps its own lowest and highest, apart from Master's.
            ShowSignal(tbRemoteRadioSignal.Text, gaugeRemoteRadio, remoteLowest, remoteHighest)
            btnRemoteRadioStart.Enabled = True
            TUtil.StopWaitCursor()
            TUtil.StopProgressBar()
            TUtil.Status.Text = "Remote Radio Signal ... done"
        Else
            TUtil.Status.Text = "Remote Radio Signal ... failed"
            Util.Message("No response from Remote Radio")
        End If
    End Sub

    ''' <summary>
    ''' A reading that is not a number leaves the gauge as it is.
    ''' </summary>
    Private Sub ShowSignal(ByVal reading As String, ByVal gauge As VLinearGaugeRRYG, ByRef lowest As Integer?, ByRef highest As Integer?)
        Dim level As Integer
        If Not Integer.TryParse(reading, level) Then Return
        ' Readings -70 then -65: the first sets both to -70, the second leaves lowest at -70 and
        ' raises highest to -65.
        If Not lowest.HasValue OrElse level < lowest Then lowest = level
        If Not highest.HasValue OrElse level > highest Then highest = level
        gauge.Level = level
        ' Value can't be empty here, as the two lines above set both on the first parsed reading.
        gauge.MinLevel = lowest.Value
        gauge.MaxLevel = highest.Value
        gauge.Update()
    End Sub

End Class
