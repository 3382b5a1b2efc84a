<Collection("App")>
Public Class ExploreTests

    <Fact>
    Public Sub HostPingShowsRepliesByDeviceName()
        Ui(Sub()
               Forms.TUtil.tsExplorePing.PerformClick()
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
        Assert.DoesNotContain("XS5", text)
    End Sub

    <Fact>
    Public Sub ThroughputFillsMinAverageAndMax()
        Ui(Sub()
               Forms.TUtil.tsExplorePing.PerformClick()
               Forms.ExploreTiming.btnICMPRemoteToMaster.PerformClick()
           End Sub)
        Dim min As Double = Double.Parse(Ui(Function() Forms.ExploreTiming.RemoteToMasterMin.Text), Globalization.CultureInfo.InvariantCulture)
        Dim avg As Double = Double.Parse(Ui(Function() Forms.ExploreTiming.RemoteToMasterAvg.Text), Globalization.CultureInfo.InvariantCulture)
        Dim max As Double = Double.Parse(Ui(Function() Forms.ExploreTiming.RemoteToMasterMax.Text), Globalization.CultureInfo.InvariantCulture)
        Assert.True(0 < min AndAlso min <= avg AndAlso avg <= max)
    End Sub

    <Fact>
    Public Sub StatisticsFillBothRadiosCounters()
        Ui(Sub()
               Forms.TUtil.tsExploreStatistics.PerformClick()
               Forms.ExploreStatistics.btnMasterUpdate.PerformClick()
               Forms.ExploreStatistics.btnRemoteUpdate.PerformClick()
           End Sub)
        For Each box In Ui(Function() New TextBox() {Forms.ExploreStatistics.MasterLanRxBytes, Forms.ExploreStatistics.MasterWlanTxErrors, Forms.ExploreStatistics.RemoteLanTxPackets, Forms.ExploreStatistics.RemoteWlanRxBytes})
            Assert.Matches("^[0-9]+$", Ui(Function() box.Text))
        Next
        Assert.True(Ui(Function() Forms.ExploreStatistics.btnMasterUpdate.Enabled))
    End Sub

    <Fact>
    Public Sub ResetEmptiesOnlyItsRadiosCounters()
        Ui(Sub()
               Forms.TUtil.tsExploreStatistics.PerformClick()
               Forms.ExploreStatistics.btnMasterUpdate.PerformClick()
               Forms.ExploreStatistics.btnRemoteUpdate.PerformClick()
               Forms.ExploreStatistics.btnReset.PerformClick()
           End Sub)
        Assert.Equal("", Ui(Function() Forms.ExploreStatistics.MasterWlanRxBytes.Text))
        Assert.Matches("^[0-9]+$", Ui(Function() Forms.ExploreStatistics.RemoteWlanRxBytes.Text))
        Ui(Sub() Forms.ExploreStatistics.Button1.PerformClick())
        Assert.Equal("", Ui(Function() Forms.ExploreStatistics.RemoteLanTxErrors.Text))
    End Sub

End Class
