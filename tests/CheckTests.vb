''' <summary>
''' Checks the check screen, which is open at start as a child of the main window, and its scan
''' buttons, which set LEDs, text boxes and the status bar from what each device answers. Tests that
''' power a device off switch it back on in a Finally block, so a failed assertion does not leave it
''' off for later tests sharing the App collection.
''' </summary>
<Collection("App")>
Public Class CheckTests

    <Fact>
    Public Sub StartOpensTheCheckScreenInTheMainWindow()
        Assert.True(Ui(Function() Forms.Check.Visible AndAlso Forms.Check.MdiParent Is Forms.TUtil))
        Assert.Contains("= = = =", Ui(Function() Forms.Log.RichTextBox1.Text))
    End Sub

    <Fact>
    Public Sub SystemScanTurnsAnsweringDevicesGreenAndOthersRed()
        ' Only the remote tel is switched off, so the system scan should mark it alone red.
        Power(Settings.RemoteTelIP, False)
        Try
            Ui(Sub() Forms.Check.btnSystemScan.PerformClick())
            Assert.Equal(Color.Green, Ui(Function() Forms.Check.LedMasterRadio.Color))
            Assert.Equal(Color.Green, Ui(Function() Forms.Check.LedMasterTel.Color))
            Assert.Equal(Color.Green, Ui(Function() Forms.Check.LedRemoteRadio.Color))
            Assert.Equal(Color.Red, Ui(Function() Forms.Check.LedRemoteTel.Color))
        Finally
            Power(Settings.RemoteTelIP, True)
        End Try
    End Sub

    <Fact>
    Public Sub RadioScanReadsGroupIdSignalAndChannel()
        Ui(Sub() Forms.Check.btnRemoteRadioScan.PerformClick())
        Dim radio As String = "radio-" & Settings.RemoteRadioIP
        Assert.Equal(DeviceState(radio, "system.cfg", "wireless.1.ssid"), Ui(Function() Forms.Check.RemoteGroupID.Text))
        Assert.Equal(DeviceState(radio, "system.cfg", "channel"), Ui(Function() Forms.Check.RemoteChannel.Text))
        ' Expected RSSI is txpower plus 4 minus 85; a txpower of 17 gives 17 + 4 - 85 = -64, shown
        ' as the text -64.
        Assert.Equal((CInt(DeviceState(radio, "system.cfg", "txpower")) + 4 - 85).ToString(), Ui(Function() Forms.Check.RemoteRSSI.Text))
        Assert.Equal("Remote Radio Scan ... done", Ui(Function() Forms.TUtil.Status.Text))
    End Sub

    <Fact>
    Public Sub TelScansShowLineAndPhoneState()
        Ui(Sub() Forms.Check.btnMasterTelScan.PerformClick())
        Ui(Sub() Forms.Check.btnRemoteTelScan.PerformClick())
        Assert.Equal("FXO Line Connected", Ui(Function() Forms.Check.MasterLineState.Text))
        Assert.Equal("FXS On Hook", Ui(Function() Forms.Check.RemotePhoneState.Text))
    End Sub

    <Fact>
    Public Sub ScanOfARadioThatDoesNotAnswerTellsTheUser()
        Power(Settings.MasterRadioIP, False)
        Try
            ' Messages is cleared first so the Contains check can only match a message raised by
            ' this scan.
            Messages.Clear()
            Ui(Sub() Forms.Check.btnMasterRadioScan.PerformClick())
            Assert.Contains(Messages, Function(m) m.Contains("No response from Master Radio"))
            Assert.Equal("Master Radio Scan ... failed", Ui(Function() Forms.TUtil.Status.Text))
        Finally
            Power(Settings.MasterRadioIP, True)
        End Try
    End Sub

End Class
