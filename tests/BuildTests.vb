''' <summary>
''' Drives the build screens end to end, with Profile opening the build-profile form, letting each
''' test fill its fields and then opening the build-config form, so profile values are in place
''' before any build button is clicked. Each test first writes the firmware image or config file the
''' profile points at. It then clicks a build or tools button and checks the result through
''' DeviceState, the log text captured by Logged, or the files written. The line-radio test clicks
''' its button twice to show that the second run sees the new version and skips the upgrade.
''' </summary>
<Collection("App")>
Public Class BuildTests

    ''' <summary>
    ''' The order matters: the profile screen is opened before fill writes its fields and the config
    ''' screen after, so the config screen is the one showing when the caller clicks build buttons;
    ''' all three steps run inside one Ui call.
    ''' </summary>
    Private Sub Profile(ByVal fill As Action(Of Global.TUtil.BuildInputs))
        Ui(Sub()
               Forms.TUtil.tsBuildProfile.PerformClick()
               fill(Forms.BuildInputs)
               Forms.TUtil.tsBuildConfig.PerformClick()
           End Sub)
    End Sub

    <Fact>
    Public Sub LineRadioStepUpgradesFirmwareAndUploadsTheConfig()
        ' Device key for DeviceState, built from the radio prefix and the master radio address.
        Dim radio As String = "radio-" & Settings.MasterRadioIP
        ' The image text carries version 3.6.2, the same version WS5FwrNewVersion names below.
        IO.File.WriteAllText("c:\WispStation5-v3.6.2.bin", "image XS5.ar2316.v3.6.2.5012 ")
        ' Lines are joined with a bare line feed; channel=153 should survive onto the radio, while
        ' ssid x is expected to be replaced by the group ID typed on the config screen.
        IO.File.WriteAllText("c:\Radio Master Site.cfg", "wireless.1.ssid=x" & vbLf & "channel=153" & vbLf & "txpower=17" & vbLf & "netconf.3.ip=" & Settings.MasterRadioIP & vbLf)
        Profile(Sub(p)
                    p.WS5FwrDeviceIP.Text = Settings.MasterRadioIP
                    p.WS5FwrUserName.Text = "admin"
                    p.WS5FwrFilePath.Text = "c:\WispStation5-v3.6.2.bin"
                    p.WS5FwrNewVersion.Text = "3.6.2"
                    p.WS5CfgDeviceIP.Text = Settings.MasterRadioIP
                    p.WS5CfgUserName.Text = "admin"
                    p.WS5LineCfgFilePath.Text = "c:\Radio Master Site.cfg"
                End Sub)
        ' GroupID is typed before the click, and the assertions expect it to end up as the radio's
        ' wireless.1.ssid in place of the x from the uploaded file.
        Ui(Sub()
               Forms.BuildConfig.GroupID.Text = "Line-77"
               Forms.BuildConfig.btnProgramLineRadio.PerformClick()
           End Sub)
        Assert.Equal("3.6.2", DeviceState(radio, "version"))
        Assert.Equal("153", DeviceState(radio, "system.cfg", "channel"))
        Assert.Equal("Line-77", DeviceState(radio, "system.cfg", "wireless.1.ssid"))
        ' The radio now runs 3.6.2, so a second run leaves its firmware alone.
        Assert.Contains("Firmware Upgrade Skipped - Version is Current: 3.6.2", Logged(Sub() Forms.BuildConfig.btnProgramLineRadio.PerformClick()))
    End Sub

    <Fact>
    Public Sub PhoneTelStepUploadsTheModelsConfig()
        Dim tel As String = "tel-" & Settings.RemoteTelIP
        Dim folder As String = Path.GetFullPath("buildcfg") & "/"
        Directory.CreateDirectory(folder)
        Dim octets As String() = Settings.RemoteTelIP.Split("."c)
        IO.File.WriteAllText(folder & "Phone Modem.txt", String.Format("P9={0}{4}P10={1}{4}P11={2}{4}P12={3}{4}P228=1{4}", octets(0), octets(1), octets(2), octets(3), vbLf))
        ' The earlier fetched copy is removed so the read below can only see a file written during
        ' this run.
        IO.File.Delete(FetchedConfig(tel))
        Profile(Sub(p)
                    p.HT503FwrDeviceIP.Text = Settings.RemoteTelIP
                    p.HT503FwrFilePath.Text = folder
                    ' The new version is set to the adapter's current one, which is why the log
                    ' must report the firmware upgrade as skipped.
                    p.HT503FwrNewVersion.Text = DeviceState(tel, "version")
                    p.HT503CfgServerIP.Text = "169.254.0.1"
                    p.HT503CfgDeviceIP.Text = Settings.RemoteTelIP
                    p.HT503CfgFilePath.Text = folder
                    p.PhoneModemFile.Text = "Phone Modem.txt"
                End Sub)
        Dim log As String = Logged(Sub()
                                       ' The model is chosen inside the same Logged call as the
                                       ' click, so the step's log lines are captured.
                                       Forms.BuildConfig.ModelSelector.Text = "Modem"
                                       Forms.BuildConfig.btnProgramPhoneTel.PerformClick()
                                   End Sub)
        Assert.Contains("Firmware Upgrade Skipped", log)
        Dim data As Byte() = IO.File.ReadAllBytes(FetchedConfig(tel))
        ' The fetched file should hold the key lines joined by & with gnkey=0b82 after them, the
        ' same form the generate test in HT503Tests checks.
        Assert.Contains("&P228=1&gnkey=0b82", Text.Encoding.ASCII.GetString(data))
        Assert.Equal("1", DeviceState(tel, "config", "228"))
    End Sub

    <Fact>
    Public Sub ForcedResetUnlocksAndRestoresTheAdapter()
        Dim tel As String = "tel-" & Settings.MasterTelIP
        Dim config As String = DevicePath(tel, "config")
        ' Rewrites the adapter's config so key 88 appears exactly once, as 1 (any earlier 88 line
        ' dropped), and adds a 207 entry, giving the forced reset values to undo.
        IO.File.WriteAllLines(config, IO.File.ReadAllLines(config).Where(Function(l) Not l.StartsWith("88=")).Concat({"88=1", "207=10.0.0.9"}))
        Dim log As String = Logged(Sub()
                                       Forms.TUtil.tsBuildTools.PerformClick()
                                       Forms.BuildTools.ForcedResetIP.Text = Settings.MasterTelIP
                                       Forms.BuildTools.Button5.PerformClick()
                                   End Sub)
        ' The comparison with the factory copy is only meaningful once the adapter has come back
        ' from its reset.
        AwaitRestart(Settings.MasterTelIP)
        Assert.Contains("set 88 0", log)
        Assert.Equal(DeviceState(tel, "factory"), DeviceState(tel, "config"))
        Assert.Equal("Forced Reset...done", Ui(Function() Forms.TUtil.Status.Text))
    End Sub

    <Fact>
    Public Sub ToolsEncryptAndDecryptAFile()
        ' The plain file holds one key line; it must not appear in the encrypted output but must
        ' round-trip exactly, trailing line feed included.
        IO.File.WriteAllText("plain.cfg", "P9=169" & vbLf)
        Ui(Sub()
               Forms.TUtil.tsBuildTools.PerformClick()
               Dim t = Forms.BuildTools
               t.tbEncryptInFile.Text = "plain.cfg"
               t.tbEncryptOutFile.Text = "plain.tcfg"
               t.btnEncryptFile.PerformClick()
               t.tbDecryptInFile.Text = "plain.tcfg"
               t.tbDecryptOutFile.Text = "again.cfg"
               t.btnDecryptFile.PerformClick()
               ' A file that is not encrypted gives no output file.
               IO.File.Delete("bad.cfg")
               t.tbDecryptInFile.Text = "plain.cfg"
               t.tbDecryptOutFile.Text = "bad.cfg"
               t.btnDecryptFile.PerformClick()
           End Sub)
        Assert.DoesNotContain("P9=169", IO.File.ReadAllText("plain.tcfg"))
        Assert.Equal("P9=169" & vbLf, IO.File.ReadAllText("again.cfg"))
        Assert.False(IO.File.Exists("bad.cfg"))
    End Sub

End Class
