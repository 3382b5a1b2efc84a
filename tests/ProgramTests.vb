''' <summary>
''' Runs the Program screen's radio and adapter actions end to end through its controls and checks
''' the results against device state, log text and fetched config bytes. The Collection attribute
''' puts these tests in the xUnit "App" collection, so they never run in parallel with other tests
''' in that collection. Each test first clicks tsProgram. Radio tests compare text boxes with keys
''' in the radio's system.cfg. Adapter tests also decode the config bytes left on the adapter: a
''' 16-byte header, then an ASCII body.
''' </summary>
<Collection("App")>
Public Class ProgramTests

    Private ReadOnly masterRadio As String = "radio-" & Settings.MasterRadioIP
    Private ReadOnly remoteRadio As String = "radio-" & Settings.RemoteRadioIP

    ''' <summary>
    ''' xUnit builds a new instance for every test, so this click runs before each test.
    ''' </summary>
    Public Sub New()
        Ui(Sub() Forms.TUtil.tsProgram.PerformClick())
    End Sub

    ''' <summary>
    ''' Writes the plain text to a temp .txt file, has the Encryption form encrypt it into a .tcfg
    ''' beside it, and returns the .tcfg path. An existing file with the same name is overwritten.
    ''' </summary>
    Private Function Custom(ByVal name As String, ByVal plain As String) As String
        Dim plainFile As String = Path.Combine(Path.GetTempPath(), name & ".txt")
        Dim file As String = Path.Combine(Path.GetTempPath(), name & ".tcfg")
        IO.File.WriteAllText(plainFile, plain)
        Ui(Sub() Forms.Encryption.EncryptFile(plainFile, file))
        Return file
    End Function

    <Fact>
    Public Sub RadioCheckReadsGroupIdChannelAndPowerInDbm()
        Ui(Sub() Forms.Program.btnMasterRadioGet.PerformClick())
        ' The SSID box must match the radio's wireless.1.ssid. The next assertion then expects the
        ' Get click to also copy it into the Set box.
        Assert.Equal(DeviceState(masterRadio, "system.cfg", "wireless.1.ssid"), Ui(Function() Forms.Program.tbMasterRadioSSIDGet.Text))
        Assert.Equal(Ui(Function() Forms.Program.tbMasterRadioSSIDGet.Text), Ui(Function() Forms.Program.tbMasterRadioSSIDSet.Text))
        Assert.Equal(DeviceState(masterRadio, "system.cfg", "channel"), Ui(Function() Forms.Program.tbMasterRadioChannelGet.Text))
        ' The power box shows the radio's txpower plus 4. For example, a stored txpower of 16
        ' reads back as "20".
        Assert.Equal((CInt(DeviceState(masterRadio, "system.cfg", "txpower")) + 4).ToString(), Ui(Function() Forms.Program.tbMasterRadioPowerGet.Text))
    End Sub

    <Fact>
    Public Sub RadioFactoryUploadSetsChannelPowerAndGroupId()
        Dim log As String = Logged(Sub()
                                       Forms.Program.cbMasterRadioFactory.Text = "ZipLine58"
                                       Forms.Program.cbMasterRadioChannelSet.Text = "157"
                                       Forms.Program.cbMasterRadioPowerSet.Text = "20"
                                       Forms.Program.tbMasterRadioSSIDSet.Text = "Link-0042"
                                       Forms.Program.btnMasterRadioFactoryUpload.PerformClick()
                                   End Sub)
        Assert.Contains("Beep: success", log)
        Assert.Equal("157", DeviceState(masterRadio, "system.cfg", "channel"))
        ' The power box was set to "20", but the radio stores 16, which is the read offset of 4 in
        ' reverse.
        Assert.Equal("16", DeviceState(masterRadio, "system.cfg", "txpower"))
        Assert.Equal("Link-0042", DeviceState(masterRadio, "system.cfg", "wireless.1.ssid"))
        ' No control in this test sets this address, so it has to come from the chosen factory
        ' file.
        Assert.Equal("169.254.4.11", DeviceState(masterRadio, "system.cfg", "netconf.3.ip"))
    End Sub

    <Fact>
    Public Sub RadioCustomUploadKeepsTheRadiosGroupId()
        ' The SSID is read before the upload because the custom file below asks for "Other" and
        ' the radio is expected to ignore that.
        Dim ssid As String = DeviceState(remoteRadio, "system.cfg", "wireless.1.ssid")
        Dim file As String = Custom("Radio Remote Custom", "wireless.1.ssid=Other" & vbLf & "channel=161" & vbLf & "txpower=15" & vbLf & "netconf.3.ip=" & Settings.RemoteRadioIP & vbLf)
        Dim log As String = Logged(Sub()
                                       Forms.Program.tbRemoteRadioCustomFilename.Text = file
                                       Forms.Program.btnRemoteRadioCustomUpload.PerformClick()
                                   End Sub)
        Assert.Contains("Beep: success", log)
        Assert.Equal("161", DeviceState(remoteRadio, "system.cfg", "channel"))
        ' Unlike the factory path, a custom file's txpower is stored as written, with no offset of
        ' 4.
        Assert.Equal("15", DeviceState(remoteRadio, "system.cfg", "txpower"))
        Assert.Equal(ssid, DeviceState(remoteRadio, "system.cfg", "wireless.1.ssid"))
    End Sub

    <Fact>
    Public Sub UploadOfAMissingFileFailsAndSaysSo()
        Dim log As String = Logged(Sub()
                                       Forms.Program.tbMasterRadioCustomFilename.Text = "/nowhere/none.tcfg"
                                       Forms.Program.btnMasterRadioCustomUpload.PerformClick()
                                   End Sub)
        ' The log has to name the missing path and also report a failure beep.
        Assert.Contains("File /nowhere/none.tcfg does not exist", log)
        Assert.Contains("Beep: failure", log)
    End Sub

    <Fact>
    Public Sub BrowsePutsTheChosenFileInTheBox()
        ' Clearing first means only messages raised by this click can satisfy the "Open" check.
        Messages.Clear()
        Ui(Sub() Forms.Program.btnMasterTelBrowse.PerformClick())
        Assert.Contains(Messages, Function(m) m.Contains("Open"))
        ' The box is expected to hold the literal filter pattern.
        Assert.Equal("*.tcfg", Ui(Function() Forms.Program.tbMasterTelCustomFilename.Text))
    End Sub

    <Fact>
    Public Sub TelFactoryUploadSendsTheChosenFactoryFile()
        Dim tel As String = "tel-" & Settings.MasterTelIP
        Dim log As String = Logged(Sub()
                                       Forms.Program.cbMasterTelFactory.Text = "Modem"
                                       Forms.Program.btnMasterTelFactory.PerformClick()
                                   End Sub)
        Assert.Contains("Beep: success", log)
        Dim data As Byte() = IO.File.ReadAllBytes(FetchedConfig(tel))
        ' Skips the 16-byte header so that only the ASCII body is searched.
        Dim body As String = Text.Encoding.ASCII.GetString(data, 16, data.Length - 16)
        ' The body is a sequence of "P<number>=<value>" pairs joined by "&", and this test checks
        ' pairs from the chosen factory file.
        Assert.Contains("P9=169&P10=254&P11=3&P12=11&", body)
        Assert.Contains("&P228=1&", body)
        ' The adapter's own config key 228 has to match the value sent in the body.
        Assert.Equal("1", DeviceState(tel, "config", "228"))
    End Sub

    <Fact>
    Public Sub TelCustomUploadLeavesTheEncodedConfigOnTheAdapter()
        Dim tel As String = "tel-" & Settings.RemoteTelIP
        Dim octets As String() = Settings.RemoteTelIP.Split("."c)
        ' Each P pair goes on its own line, and P9 to P12 carry the four octets of the adapter's
        ' IP.
        Dim file As String = Custom("Tel Remote Custom", String.Format("P8=1{4}P9={0}{4}P10={1}{4}P11={2}{4}P12={3}{4}P50=0{4}", octets(0), octets(1), octets(2), octets(3), vbLf))
        Dim log As String = Logged(Sub()
                                       Forms.Program.tbRemoteTelCustomFilename.Text = file
                                       Forms.Program.btnRemoteTelCustomUpload.PerformClick()
                                   End Sub)
        Assert.Contains("Beep: success", log)
        Dim mac As String = DeviceState(tel, "mac")
        Dim data As Byte() = IO.File.ReadAllBytes(FetchedConfig(tel))
        ' The first four bytes, read big-endian, hold the file length in 16-bit words. For
        ' example, a 200-byte file starts with 100.
        Assert.Equal(data.Length \ 2, (data(0) << 24) + (data(1) << 16) + (data(2) << 8) + data(3))
        ' Bytes 6 to 11 must be the adapter's MAC without separators.
        Assert.Equal(mac.Replace(":", ""), BitConverter.ToString(data, 6, 6).Replace("-", ""))
        ' Bytes 12 to 15 are CR LF CR LF, which ends the header before the body at byte 16.
        Assert.Equal({13, 10, 13, 10}, data.Skip(12).Take(4).Select(Function(b) CInt(b)))
        Dim sum As Integer = 0
        ' Adds the big-endian 16-bit words modulo 65536, and a valid file sums to exactly zero.
        For i As Integer = 0 To data.Length - 1 Step 2
            sum = (sum + (CInt(data(i)) << 8) + data(i + 1)) And &HFFFF
        Next
        Assert.Equal(0, sum)
        ' The file's line breaks come back as "&" separators, followed directly by the gnkey pair.
        Assert.StartsWith("P8=1&P9=" & octets(0) & "&P10=" & octets(1) & "&P11=" & octets(2) & "&P12=" & octets(3) & "&P50=0&gnkey=0b82", Text.Encoding.ASCII.GetString(data, 16, data.Length - 16))
        Assert.Equal("0", DeviceState(tel, "config", "50"))
    End Sub

End Class
