''' <summary>
''' Exercises the ping, throughput and statistics screens: each test opens its screen from the menu,
''' clears old output where needed, clicks a button and reads the text boxes back.
''' WithMasterRadioRefusingLogins appends DenyUsers * to the master radio's sshd_config and has
''' Reload make sshd reread it. It then runs the action, and in Finally writes back the saved text
''' and reloads again, so later tests find logins working. The two tests that use it check that the
''' screen still finishes and leaves sensible values.
''' </summary>
<Collection("App")>
Public Class ExploreTests

    <Fact>
    Public Sub HostPingShowsRepliesByDeviceName()
        Ui(Sub()
               Forms.TUtil.tsExplorePing.PerformClick()
               ' tbPing is cleared so the assertions see only this run's output.
               Forms.ExploreTiming.tbPing.Clear()
               Forms.ExploreTiming.HostToMasterTelCount.Text = "2"
               Forms.ExploreTiming.btnHostToMasterTel.PerformClick()
           End Sub)
        Dim text As String = Ui(Function() Forms.ExploreTiming.tbPing.Text)
        Assert.Contains("2 packets transmitted, 2 received", text)
        Assert.Contains("from Master IP Tel", text)
    End Sub

    <Fact>
    Public Sub RadioToRadioPingRunsOnTheRadio()
        Ui(Sub()
               Forms.TUtil.tsExplorePing.PerformClick()
               Forms.ExploreTiming.tbPing.Clear()
               Forms.ExploreTiming.MasterRadioToRemoteRadioCount.Text = "3"
               Forms.ExploreTiming.btnMasterRadioToRemoteRadio.PerformClick()
           End Sub)
        Dim text As String = Ui(Function() Forms.ExploreTiming.tbPing.Text)
        Assert.Contains("PING Remote Radio", text)
        Assert.Contains("3 packets transmitted, 3 received", text)
        ' The ping output must name the remote radio and carry no text containing XS5.
        Assert.DoesNotContain("XS5", text)
    End Sub

    <Fact>
    Public Sub RadioToRadioPingOfARadioThatDoesNotLogInEnds()
        Dim text As String = WithMasterRadioRefusingLogins(Function()
                                                        Ui(Sub()
                                                               Forms.TUtil.tsExplorePing.PerformClick()
                                                               Forms.ExploreTiming.tbPing.Clear()
                                                               Forms.ExploreTiming.btnMasterRadioToRemoteRadio.PerformClick()
                                                           End Sub)
                                                        Return Ui(Function() Forms.ExploreTiming.tbPing.Text)
                                                    End Function)
        ' With logins refused, the ping box should hold nothing but 0 once surrounding whitespace
        ' is trimmed.
        Assert.Equal("0", text.Trim())
    End Sub

    ''' <summary>
    ''' Runs action while the master radio refuses every login: it answers pings, and its SSH
    ''' server (told to reread its config) denies each user.
    ''' </summary>
    Private Function WithMasterRadioRefusingLogins(Of T)(ByVal action As Func(Of T)) As T
        Dim config As String = DevicePath("radio-" & Settings.MasterRadioIP, "sshd_config")
        ' The whole file is saved before the append, so restoring it removes the DenyUsers line
        ' whatever the action did to the radio.
        Dim saved As String = IO.File.ReadAllText(config)
        IO.File.AppendAllText(config, "DenyUsers *" & vbLf)
        Reload()
        Try
            Return action()
        Finally
            IO.File.WriteAllText(config, saved)
            Reload()
        End Try
    End Function

    Private Sub Reload()
        ' kill -HUP sent to the pid recorded for the radio makes its SSH server reread the config;
        ' WaitForExit only waits for kill itself, so the one-second sleep gives sshd time to
        ' reload before the next login attempt.
        Process.Start("kill", "-HUP " & DeviceState("radio-" & Settings.MasterRadioIP, "sshd.pid")).WaitForExit()
        Threading.Thread.Sleep(1000)
    End Sub

    <Fact>
    Public Sub ThroughputFillsMinAverageAndMax()
        Ui(Sub()
               Forms.TUtil.tsExplorePing.PerformClick()
               Forms.ExploreTiming.btnICMPRemoteToMaster.PerformClick()
           End Sub)
        ' Parsing with the invariant culture reads a decimal point the same way whatever culture
        ' the machine runs under.
        Dim min As Double = Double.Parse(Ui(Function() Forms.ExploreTiming.RemoteToMasterMin.Text), Globalization.CultureInfo.InvariantCulture)
        Dim avg As Double = Double.Parse(Ui(Function() Forms.ExploreTiming.RemoteToMasterAvg.Text), Globalization.CultureInfo.InvariantCulture)
        Dim max As Double = Double.Parse(Ui(Function() Forms.ExploreTiming.RemoteToMasterMax.Text), Globalization.CultureInfo.InvariantCulture)
        ' Needs a positive minimum and the order min <= avg <= max; a box left empty would already
        ' fail in Double.Parse above.
        Assert.True(0 < min AndAlso min <= avg AndAlso avg <= max)
    End Sub

    <Fact>
    Public Sub StatisticsFillBothRadiosCounters()
        Ui(Sub()
               Forms.TUtil.tsExploreStatistics.PerformClick()
               Forms.ExploreStatistics.btnMasterUpdate.PerformClick()
               Forms.ExploreStatistics.btnRemoteUpdate.PerformClick()
           End Sub)
        ' The boxes are gathered in one Ui call, then each box's text is read in its own call and
        ' must be a non-empty run of digits.
        For Each box In Ui(Function() New TextBox() {Forms.ExploreStatistics.MasterLanRxBytes, Forms.ExploreStatistics.MasterWlanTxErrors, Forms.ExploreStatistics.RemoteLanTxPackets, Forms.ExploreStatistics.RemoteWlanRxBytes})
            Assert.Matches("^[0-9]+$", Ui(Function() box.Text))
        Next
        ' The update button must be enabled again once the updates are done.
        Assert.True(Ui(Function() Forms.ExploreStatistics.btnMasterUpdate.Enabled))
    End Sub

    <Fact>
    Public Sub StatisticsOfARadioThatDoesNotLogInEnd()
        WithMasterRadioRefusingLogins(Function()
                                   Ui(Sub()
                                          Forms.TUtil.tsExploreStatistics.PerformClick()
                                          Forms.ExploreStatistics.btnMasterUpdate.PerformClick()
                                      End Sub)
                                   Return True
                               End Function)
        Assert.True(Ui(Function() Forms.ExploreStatistics.btnMasterUpdate.Enabled))
        ' With logins refused, the master counters stay empty and the button is still re-enabled.
        Assert.Equal("", Ui(Function() Forms.ExploreStatistics.MasterLanRxBytes.Text))
    End Sub

    <Fact>
    Public Sub ResetEmptiesOnlyItsRadiosCounters()
        Ui(Sub()
               Forms.TUtil.tsExploreStatistics.PerformClick()
               Forms.ExploreStatistics.btnMasterUpdate.PerformClick()
               Forms.ExploreStatistics.btnRemoteUpdate.PerformClick()
               ' Reset runs after both updates, so the asserts can show it emptied the master
               ' boxes while the remote counts survived.
               Forms.ExploreStatistics.btnReset.PerformClick()
           End Sub)
        Assert.Equal("", Ui(Function() Forms.ExploreStatistics.MasterWlanRxBytes.Text))
        Assert.Matches("^[0-9]+$", Ui(Function() Forms.ExploreStatistics.RemoteWlanRxBytes.Text))
        ' Button1 is the one that empties the remote radio's boxes.
        Ui(Sub() Forms.ExploreStatistics.Button1.PerformClick())
        Assert.Equal("", Ui(Function() Forms.ExploreStatistics.RemoteLanTxErrors.Text))
    End Sub

End Class
