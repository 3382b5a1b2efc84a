''' <summary>
''' Opens each screen from the Repair screen and checks that its tools reach the simulated radios,
''' adapters and local files. Every test is in the xUnit "App" collection, so none of them runs in
''' parallel with another test in that collection. Each test starts by clicking tsRepair, then uses
''' Open to click the button named "btn" plus the screen name. After that, the test drives the
''' opened form's controls and checks their text, checkbox state, files and log output.
''' </summary>
<Collection("App")>
Public Class RepairTests

    ''' <summary>
    ''' xUnit creates a new instance for every test, so the Repair screen is selected before each
    ''' one.
    ''' </summary>
    Public Sub New()
        Ui(Sub() Forms.TUtil.tsRepair.PerformClick())
    End Sub

    ''' <summary>
    ''' Looks up the button by its name in Repair's Controls. An unknown name makes the lookup
    ''' return Nothing, and the click then throws.
    ''' </summary>
    Private Sub Open(ByVal screen As String)
        Ui(Sub() CType(Forms.Repair.Controls("btn" & screen), Button).PerformClick())
    End Sub

    <Fact>
    Public Sub EachButtonOpensItsScreen()
        ' Each key doubles as the suffix of a Repair button name. The values are functions so that
        ' each form is read only after its button has been clicked.
        Dim screens As New Dictionary(Of String, Func(Of Form)) From {
            {"HT503", Function() Forms.HT503}, {"SSH", Function() Forms.SSH}, {"Telnet", Function() Forms.Telnet},
            {"SCP", Function() Forms.SCP}, {"HTTP", Function() Forms.HTTP}, {"Files", Function() Forms.Files},
            {"Encryption", Function() Forms.Encryption}, {"Sys", Function() Forms.Sys},
            {"ControlTest", Function() Forms.ControlTest}, {"Templates", Function() Forms.Templates}}
        For Each screen In screens
            Open(screen.Key)
            Dim opened As Func(Of Form) = screen.Value
            Assert.True(Ui(Function() opened().Visible), screen.Key)
        Next
        ' The Log form has to be visible once all ten screens have been opened.
        Assert.True(Ui(Function() Forms.Log.Visible))
    End Sub

    <Fact>
    Public Sub SshScreenSendsACommandToARadio()
        Open("SSH")
        Ui(Sub()
               Dim s = Forms.SSH
               s.tbRemoteIP.Text = Settings.RemoteRadioIP
               s.btnRemoteConnect.PerformClick()
               s.tbRemoteCommand.Text = "mca-status"
               s.btnRemoteSendCommand.PerformClick()
               s.btnRemoteIsConnected.PerformClick()
           End Sub)
        ' The log has to start with the reply to mca-status, and the next check expects the
        ' radio's firmware version in that reply.
        Assert.StartsWith("XS5", Ui(Function() Forms.SSH.tbLog.Text))
        Assert.Contains("firmwareVersion=" & DeviceState("radio-" & Settings.RemoteRadioIP, "version"), Ui(Function() Forms.SSH.tbLog.Text))
        Assert.True(Ui(Function() Forms.SSH.cbRemoteIsConnected.Checked))
        Ui(Sub()
               Forms.SSH.btnRemoteDisconnect.PerformClick()
               Forms.SSH.btnRemoteIsConnected.PerformClick()
           End Sub)
        Assert.False(Ui(Function() Forms.SSH.cbRemoteIsConnected.Checked))
    End Sub

    <Fact>
    Public Sub ScpScreenCopiesAFileToARadioAndBackUnchanged()
        Open("SCP")
        ' The array holds 5001 bytes, and the fixed seed of 7 makes its contents the same on every
        ' run.
        Dim data(5000) As Byte
        Call New Random(7).NextBytes(data)
        IO.File.WriteAllBytes("scp-out.bin", data)
        Ui(Sub()
               Dim s = Forms.SCP
               s.Text1.Text = "scp-out.bin"
               s.Text2.Text = "/tmp/copy.bin"
               s.Text3.Text = Settings.MasterRadioIP
               s.Text4.Text = "admin"
               s.Button2.PerformClick()
               ' Downloaded over a larger file.
               IO.File.WriteAllBytes("scp-back.bin", New Byte(9000) {})
               s.Text1.Text = "scp-back.bin"
               s.Button3.PerformClick()
           End Sub)
        Assert.Equal(data, IO.File.ReadAllBytes("scp-back.bin"))
    End Sub

    <Fact>
    Public Sub TelnetScreenConnectsToAnAdapter()
        Open("Telnet")
        Ui(Sub()
               Forms.Telnet.TextBox1.Text = Settings.MasterTelIP
               Forms.Telnet.Button1.PerformClick()
               ' In this test, Button1 connects and Button2 refreshes CheckBox1 from the
               ' connection state.
               Forms.Telnet.Button2.PerformClick()
           End Sub)
        Assert.True(Ui(Function() Forms.Telnet.CheckBox1.Checked))
        ' Logged in: the adapter answers a command.
        Assert.Equal(DeviceState("tel-" & Settings.MasterTelIP, "version"), Ui(Function() CStr(Global.TUtil.HT503.HT503Telnet.Status.Version())))
        Ui(Sub()
               Forms.Telnet.Button3.PerformClick()
               ' Button3 disconnects, and Button2 then updates the checkbox again.
               Forms.Telnet.Button2.PerformClick()
           End Sub)
        Assert.False(Ui(Function() Forms.Telnet.CheckBox1.Checked))
    End Sub

    <Fact>
    Public Sub HttpScreenServesAFolder()
        Open("HTTP")
        Dim folder As String = Path.Combine(Path.GetTempPath(), "served")
        Directory.CreateDirectory(folder)
        IO.File.WriteAllText(Path.Combine(folder, "cfg000B82000000"), "config")
        Ui(Sub()
               Forms.HTTP.TextBox1.Text = folder
               Forms.HTTP.Button1.PerformClick()
           End Sub)
        Try
            ' The file is requested from the master adapter's address, not from localhost.
            Assert.Equal("config", New Net.WebClient().DownloadString("http://" & Settings.MasterTelIP & "/cfg000B82000000"))
        Finally
            ' Stopping the server in Finally means a failed download still leaves no server
            ' running for later tests.
            Ui(Sub() Forms.HTTP.Button2.PerformClick())
        End Try
        ' Once the server is stopped, the same request has to fail with a WebException.
        Assert.Throws(Of Net.WebException)(Function() New Net.WebClient().DownloadString("http://" & Settings.MasterTelIP & "/cfg000B82000000"))
    End Sub

    <Fact>
    Public Sub FilesScreenReplacesTextAndEncryptsBothWays()
        Open("Files")
        IO.File.WriteAllText("replace-in.txt", "channel=149" & vbLf & "txpower=19" & vbLf)
        Dim log As String = Logged(Sub()
                                       Dim f = Forms.Files
                                       f.tbInFile.Text = "replace-in.txt"
                                       f.tbOutFile.Text = "replace-out.txt"
                                       f.tbInString.Text = "txpower=19"
                                       f.tbOutString.Text = "txpower=12"
                                       f.btnReplace.PerformClick()
                                       f.btnEncryptString.PerformClick()
                                       f.tbDecryptInString.Text = f.tbEncryptOutString.Text
                                       f.btnDecryptString.PerformClick()
                                       ' The diff of a second text with fewer lines.
                                       f.tbInString.Text = "txpower=19" & vbLf & "channel=149"
                                       f.tbOutString.Text = "txpower=12"
                                       f.Button2.PerformClick()
                                   End Sub)
        ' Only the matching line is replaced, and the other line and the trailing LF are kept.
        Assert.Equal("channel=149" & vbLf & "txpower=12" & vbLf, IO.File.ReadAllText("replace-out.txt"))
        Assert.Contains("Replaced: txpower=19", log)
        ' Only the second, two-line diff contains channel=149, so this log line proves that
        ' Button2 ran the diff.
        Assert.Contains("Replaced: channel=149", log)
        Assert.DoesNotContain("ERROR StringDiff", log)
        ' The encrypted text has to differ from the input, and decrypting it has to give the input
        ' back unchanged.
        Assert.NotEqual(Ui(Function() Forms.Files.tbEncryptInString.Text), Ui(Function() Forms.Files.tbEncryptOutString.Text))
        Assert.Equal(Ui(Function() Forms.Files.tbEncryptInString.Text), Ui(Function() Forms.Files.tbDecryptOutString.Text))
    End Sub

    <Fact>
    Public Sub SysScreenSaysTheProgramRunsAsAdministrator()
        Open("Sys")
        Ui(Sub() Forms.Sys.Button1.PerformClick())
        ' The test expects "Admin", so it only passes when the process runs elevated.
        Assert.Equal("Admin", Ui(Function() Forms.Sys.TextBox1.Text))
    End Sub

    <Fact>
    Public Sub TemplatesScreenLogsItsTemplateError()
        Open("Templates")
        ' Clicking Button1 on the Templates screen is expected to write an "ERROR TEMPLATE" line
        ' to the log.
        Assert.Contains("ERROR TEMPLATE", Logged(Sub() Forms.Templates.Button1.PerformClick()))
    End Sub

End Class
